Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The application framework calls this at startup to pick the form shown first.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Projeto_003.Janela
        End Sub

    End Class

End Namespace
