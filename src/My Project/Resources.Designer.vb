Namespace My.Resources

    'Liefert die Ressourcen des Programms aus "Resources.resx".
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ÜberwachungDerInternetseitenaufrufe.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property hintergrund() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hintergrund"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
