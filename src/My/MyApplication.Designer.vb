Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.VarApp.Applicazione
        End Sub
    End Class

End Namespace
