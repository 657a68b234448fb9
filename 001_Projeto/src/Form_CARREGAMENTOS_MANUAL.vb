''' <summary>
''' Copies five numeric entries onto Form_PRINCIPAL, runs its Carregamentos with case 5, then
''' closes; the four M values are multiplied by 100, but the displacement is not.
''' </summary>
Public Class Form_CARREGAMENTOS_MANUAL
    Dim Caso As Integer
    Sub Button_CARREGAMENTOS_Click(sender As Object, e As EventArgs) Handles Button_CARREGAMENTOS.Click

        ' If any box is not numeric, nothing is stored and the form stays open.
        If IsNumeric(TextBox_MA.Text) And IsNumeric(TextBox_MB.Text) And IsNumeric(TextBox_MC.Text) And IsNumeric(TextBox_MMAX.Text) And IsNumeric(TextBox_DESLOCAMENTO.Text) Then
            Caso = 5
            ' For example, an entry of 2.5 is stored as 250.
            Form_PRINCIPAL.Ma = TextBox_MA.Text * 100
            Form_PRINCIPAL.Mb = TextBox_MB.Text * 100
            Form_PRINCIPAL.Mc = TextBox_MC.Text * 100
            Form_PRINCIPAL.Mmax = TextBox_MMAX.Text * 100
            Form_PRINCIPAL.Deslocamento_Maximo = TextBox_DESLOCAMENTO.Text
            Form_PRINCIPAL.Carregamentos(Caso)
            Me.Close()
        End If

    End Sub

End Class
