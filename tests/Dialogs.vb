Imports System.Reflection

'Fecha os diálogos modais (MsgBox, ShowDialog) que uma ação abre, para que nenhum teste fique parado neles
Public Module Dialogs

    'Executa a ação respondendo Resposta a cada diálogo modal (ou passando-o a Responde); devolve o texto das mensagens (ou o título de outros diálogos)
    Public Function Fechando(ByVal Acao As Action, Optional ByVal Resposta As DialogResult = DialogResult.OK, Optional ByVal Responde As Action(Of Form) = Nothing) As List(Of String)
        Dim Mensagens As New List(Of String)
        Dim Relogio As New Timer With {.Interval = 50}
        AddHandler Relogio.Tick,
            Sub()
                For Each Dialogo As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Dialogo.Modal AndAlso Dialogo.Visible Then
                        Dim Texto = Dialogo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        Mensagens.Add(If(Texto Is Nothing, Dialogo.Text, CStr(Texto.GetValue(Dialogo))))
                        If Responde Is Nothing Then Dialogo.DialogResult = Resposta Else Responde(Dialogo)
                    End If
                Next
            End Sub
        Relogio.Start()
        Try
            Acao()
        Finally
            Relogio.Dispose()
        End Try
        Return Mensagens
    End Function

    'Resposta (para Responde) que num diálogo de arquivo escreve o nome Arquivo e clica no botão de aceitar; a outro diálogo responde OK
    Public Function EscolheArquivo(ByVal Arquivo As String) As Action(Of Form)
        Return Sub(Dialogo)
                   Dim Nome = Dialogo.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(Caixa) Caixa.DropDownStyle = ComboBoxStyle.DropDown)
                   If Nome Is Nothing Then
                       Dialogo.DialogResult = DialogResult.OK
                   Else
                       Nome.Text = Arquivo
                       Dialogo.AcceptButton.PerformClick()
                   End If
               End Sub
    End Function

End Module
