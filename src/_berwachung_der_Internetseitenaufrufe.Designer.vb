<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ÜberwachungDerInternetseitenaufrufe
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ÜberwachungDerInternetseitenaufrufe))
        Me.L_Info = New System.Windows.Forms.Label()
        Me.L_Frage = New System.Windows.Forms.Label()
        Me.TLP_Tabelle = New System.Windows.Forms.TableLayoutPanel()
        Me.B_Ja = New System.Windows.Forms.Button()
        Me.B_Nein = New System.Windows.Forms.Button()
        Me.L_Domain = New System.Windows.Forms.Label()
        Me.L_Parameter = New System.Windows.Forms.Label()
        Me.DGV_Daten = New System.Windows.Forms.DataGridView()
        Me.TLP_Tabelle.SuspendLayout()
        CType(Me.DGV_Daten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_Info
        '
        Me.L_Info.AutoSize = True
        Me.L_Info.BackColor = System.Drawing.Color.Transparent
        Me.L_Info.ForeColor = System.Drawing.Color.Yellow
        Me.L_Info.Location = New System.Drawing.Point(12, 9)
        Me.L_Info.Name = "L_Info"
        Me.L_Info.Size = New System.Drawing.Size(219, 13)
        Me.L_Info.TabIndex = 0
        Me.L_Info.Text = "Es wird versucht eine Internetseite zu öffnen:"
        '
        'L_Frage
        '
        Me.L_Frage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L_Frage.AutoSize = True
        Me.L_Frage.BackColor = System.Drawing.Color.Transparent
        Me.L_Frage.ForeColor = System.Drawing.Color.Yellow
        Me.L_Frage.Location = New System.Drawing.Point(12, 214)
        Me.L_Frage.Name = "L_Frage"
        Me.L_Frage.Size = New System.Drawing.Size(344, 13)
        Me.L_Frage.TabIndex = 1
        Me.L_Frage.Text = "Soll die Internetseite geöffnet und die Informationen übermittelt werden?"
        '
        'TLP_Tabelle
        '
        Me.TLP_Tabelle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLP_Tabelle.ColumnCount = 2
        Me.TLP_Tabelle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_Tabelle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_Tabelle.Controls.Add(Me.B_Ja, 0, 0)
        Me.TLP_Tabelle.Controls.Add(Me.B_Nein, 1, 0)
        Me.TLP_Tabelle.Location = New System.Drawing.Point(12, 230)
        Me.TLP_Tabelle.Name = "TLP_Tabelle"
        Me.TLP_Tabelle.RowCount = 1
        Me.TLP_Tabelle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLP_Tabelle.Size = New System.Drawing.Size(410, 41)
        Me.TLP_Tabelle.TabIndex = 10
        '
        'B_Ja
        '
        Me.B_Ja.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_Ja.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_Ja.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B_Ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Ja.Location = New System.Drawing.Point(3, 3)
        Me.B_Ja.Name = "B_Ja"
        Me.B_Ja.Size = New System.Drawing.Size(199, 35)
        Me.B_Ja.TabIndex = 0
        Me.B_Ja.Text = "Ja"
        Me.B_Ja.UseVisualStyleBackColor = False
        '
        'B_Nein
        '
        Me.B_Nein.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_Nein.BackColor = System.Drawing.Color.Red
        Me.B_Nein.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.B_Nein.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B_Nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Nein.Location = New System.Drawing.Point(208, 3)
        Me.B_Nein.Name = "B_Nein"
        Me.B_Nein.Size = New System.Drawing.Size(199, 35)
        Me.B_Nein.TabIndex = 1
        Me.B_Nein.Text = "Nein"
        Me.B_Nein.UseVisualStyleBackColor = False
        '
        'L_Domain
        '
        Me.L_Domain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L_Domain.BackColor = System.Drawing.Color.Transparent
        Me.L_Domain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L_Domain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Domain.ForeColor = System.Drawing.Color.White
        Me.L_Domain.Location = New System.Drawing.Point(12, 32)
        Me.L_Domain.Name = "L_Domain"
        Me.L_Domain.Size = New System.Drawing.Size(410, 20)
        Me.L_Domain.TabIndex = 4
        Me.L_Domain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Parameter
        '
        Me.L_Parameter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L_Parameter.AutoSize = True
        Me.L_Parameter.BackColor = System.Drawing.Color.Transparent
        Me.L_Parameter.ForeColor = System.Drawing.Color.Yellow
        Me.L_Parameter.Location = New System.Drawing.Point(9, 61)
        Me.L_Parameter.Name = "L_Parameter"
        Me.L_Parameter.Size = New System.Drawing.Size(267, 13)
        Me.L_Parameter.TabIndex = 5
        Me.L_Parameter.Text = "Es wird versucht folgende Informationen zu übermitteln:"
        '
        'DGV_Daten
        '
        Me.DGV_Daten.AllowUserToAddRows = False
        Me.DGV_Daten.AllowUserToResizeRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Daten.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Daten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Daten.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_Daten.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Daten.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Daten.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Olive
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Daten.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Daten.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.DGV_Daten.GridColor = System.Drawing.Color.Silver
        Me.DGV_Daten.Location = New System.Drawing.Point(12, 77)
        Me.DGV_Daten.Name = "DGV_Daten"
        Me.DGV_Daten.RowHeadersVisible = False
        Me.DGV_Daten.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV_Daten.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Daten.ShowCellErrors = False
        Me.DGV_Daten.ShowCellToolTips = False
        Me.DGV_Daten.ShowEditingIcon = False
        Me.DGV_Daten.ShowRowErrors = False
        Me.DGV_Daten.Size = New System.Drawing.Size(410, 134)
        Me.DGV_Daten.TabIndex = 11
        '
        'ÜberwachungDerInternetseitenaufrufe
        '
        Me.AcceptButton = Me.B_Ja
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.hintergrund
        Me.CancelButton = Me.B_Nein
        Me.ClientSize = New System.Drawing.Size(434, 275)
        Me.Controls.Add(Me.DGV_Daten)
        Me.Controls.Add(Me.L_Parameter)
        Me.Controls.Add(Me.L_Domain)
        Me.Controls.Add(Me.TLP_Tabelle)
        Me.Controls.Add(Me.L_Frage)
        Me.Controls.Add(Me.L_Info)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 200)
        Me.Name = "ÜberwachungDerInternetseitenaufrufe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Überwachung der Internetseitenaufrufe ©Ixlano Jalnero"
        Me.TopMost = True
        Me.TLP_Tabelle.ResumeLayout(False)
        CType(Me.DGV_Daten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents L_Info As Label
    Friend WithEvents L_Frage As Label
    Friend WithEvents TLP_Tabelle As TableLayoutPanel
    Friend WithEvents B_Ja As Button
    Friend WithEvents B_Nein As Button
    Friend WithEvents L_Domain As Label
    Friend WithEvents L_Parameter As Label
    Friend WithEvents DGV_Daten As DataGridView
End Class
