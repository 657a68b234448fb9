Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            ' The application framework opens the default Form_PRINCIPAL instance at startup.
            Me.MainForm = Global.Projeto.Form_PRINCIPAL
        End Sub

    End Class

End Namespace
