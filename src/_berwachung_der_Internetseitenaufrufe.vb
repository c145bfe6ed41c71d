''' <summary>
''' Takes one URL from the command line, shows its query string as editable parameter/value rows in
''' a grid, and on confirmation rebuilds the URL from the grid and opens it in the browser set in
''' the application settings. Load parses and checks the argument and exits the application on a bad
''' argument count or a malformed query. The Yes button and a double-click on the domain label both
''' open their URL through SeiteImBrowserÖffnen, which also closes the form. Load and the Yes button
''' share the grid columns "Parameter" and "Wert".
''' </summary>
Public Class ÜberwachungDerInternetseitenaufrufe

#Region "Programmablauf"

    Private Sub ÜberwachungDerInternetseitenaufrufe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.B_Ja.Select()
        Dim Titel As String = "Überwachung der Internetseitenaufrufe"

        Select Case My.Application.CommandLineArgs.Count

            Case 0
                MsgBox("Es wurden keine Kommandozeilenparameter mitgeteilt!", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, Titel)
                Application.Exit()

            Case 1
                ' "a.com/p?x=1&y=2" splits into "a.com/p" and "x=1&y=2"; one part means no query,
                ' more than two parts means the URI is rejected.
                Dim URI_Anfang() As String = Split(My.Application.CommandLineArgs(0), "?")
                L_Domain.Text = URI_Anfang(0)

                Dim NeueDataTable As New DataTable
                NeueDataTable.Columns.Add("Parameter")
                NeueDataTable.Columns.Add("Wert")

                If URI_Anfang.Count = 2 Then
                    Dim Anfrage() As String = Split(URI_Anfang(1), "&")
                    For Each zeile As String In Anfrage
                        ' Each pair must split into exactly two parts, so "x" or "x=1=2" ends the
                        ' application.
                        Dim spalte() As String = Split(zeile, "=")
                        If spalte.Count <> 2 Then
                            MsgBox("URI Fehler! Es wurde kein Paremeter und Wert getrennt ducht ein ""=""-Zeichen entdeckt!", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, Titel)
                            Application.Exit()
                            Exit Sub
                        End If
                        NeueDataTable.Rows.Add(spalte(0), spalte(1))
                    Next
                ElseIf URI_Anfang.Count > 2 Then
                    MsgBox("URI Fehler! Es wurden zu viele ""?""-Zeichen entdeckt!", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, Titel)
                    Application.Exit()
                End If

                DGV_Daten.DataSource = NeueDataTable
                DGV_Daten.ClearSelection()

            Case Else
                Dim Fehlermeldung As String = "Es wurden zu viele Kommandozeilenparameter mitgeteilt!" & vbNewLine & "Folgende Zeilenparameter wurden erkannt:" & vbNewLine
                For Each Zeile As String In My.Application.CommandLineArgs
                    Fehlermeldung = Fehlermeldung & vbNewLine & Zeile
                Next
                MsgBox(Fehlermeldung, Microsoft.VisualBasic.MsgBoxStyle.Exclamation, Titel)
                Application.Exit()
        End Select
    End Sub

#End Region

#Region "Button Ja"

    Private Sub B_Ja_Click(sender As Object, e As EventArgs) Handles B_Ja.Click
        If My.Application.CommandLineArgs.Count <> 0 Then
            Dim URI As String = L_Domain.Text
            Dim Trenner As String = "?"

            ' The separator becomes "&" only after a row has been taken, so rows (x,1),(y,2) give
            ' "a.com/p?x=1&y=2" even if earlier rows were skipped.
            Dim ZeileÜbernommen As Boolean = False
            For Each Zeile As DataGridViewRow In DGV_Daten.Rows
                If ZeileÜbernommen = True Then
                    Trenner = "&"
                End If
                Dim Parameter As String = Zeile.Cells("Parameter").Value.ToString
                Dim Wert As String = Zeile.Cells("Wert").Value.ToString
                ' Rows with an empty field or with "&" or "=" in either field are dropped without
                ' notice, since they would break the query structure.
                If Parameter <> "" And Wert <> "" And
                    InStr(Parameter, "&") = 0 And
                    InStr(Parameter, "=") = 0 And
                    InStr(Wert, "&") = 0 And
                    InStr(Wert, "=") = 0 Then
                    URI = URI & Trenner & Parameter & "=" & Wert
                    ZeileÜbernommen = True
                End If
            Next

            SeiteImBrowserÖffnen(URI)
        End If
        ' The form closes whether or not a page was opened.
        Me.Close()
    End Sub

#End Region

#Region "Button Nein"

    Private Sub B_Nein_Click(sender As Object, e As EventArgs) Handles B_Nein.Click
        Me.Close()
    End Sub

#End Region

#Region "Label Domain - DoubleClick"

    Private Sub L_Domain_DoubleClick(sender As Object, e As EventArgs) Handles L_Domain.DoubleClick
        SeiteImBrowserÖffnen(L_Domain.Text)
    End Sub

#End Region

#Region "Eigenfunktion, die Seite im Browser öffnet"

    Private Sub SeiteImBrowserÖffnen(URI As String)

        Dim Browserstart As New ProcessStartInfo

        Browserstart.FileName = My.Settings.BrowserURL
        ' Inner double quotes become %22 so the whole URL reaches the browser as one quoted
        ' argument after the configured extra parameter.
        Browserstart.Arguments = My.Settings.PrivatParameter & " " & """" & URI.Replace("""", "%22") & """"
        Browserstart.UseShellExecute = True
        Process.Start(Browserstart)
        Me.Close()
    End Sub

#End Region
End Class
