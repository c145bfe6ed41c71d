Namespace My

    'Der Start: My.Application öffnet das Formular als Hauptformular; wird es geschlossen, endet das Programm.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ÜberwachungDerInternetseitenaufrufe.ÜberwachungDerInternetseitenaufrufe
        End Sub
    End Class
End Namespace
