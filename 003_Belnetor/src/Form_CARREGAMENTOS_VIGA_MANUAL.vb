''' <summary>
''' Takes beam loads typed in by hand, stores them in shared fields of Form_BELNETOR, appends a
''' summary to its calculation log and then closes. Moments are stored at a hundred times the typed
''' value, and that factor is divided back out when they are printed.
''' </summary>
Public Class Form_CARREGAMENTOS_VIGA_MANUAL


    Public Sub Button_CARREGAMENTOS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CARREGAMENTOS.Click

        ' If any of the six fields is not numeric, nothing is stored or logged and the form stays
        ' open.
        If IsNumeric(TextBox_MA.Text) And IsNumeric(TextBox_MB.Text) And _
        IsNumeric(TextBox_MC.Text) And IsNumeric(TextBox_MMAX.Text) And IsNumeric(TextBox_DESLOCAMENTO.Text) _
        And IsNumeric(TextBox_VIGA_VSD.Text) Then

            ' For example, typing 12.5 stores 1250, and the log below prints 12.5 KN.m.
            Form_BELNETOR.Ma = TextBox_MA.Text * 100
            Form_BELNETOR.Mb = TextBox_MB.Text * 100
            Form_BELNETOR.Mc = TextBox_MC.Text * 100
            Form_BELNETOR.Mmax = TextBox_MMAX.Text * 100
            ' Displacement and shear force are stored as typed, without the factor of 100.
            Form_BELNETOR.Deslocamento_Maximo = TextBox_DESLOCAMENTO.Text
            Form_BELNETOR.Vsd_VIGA = TextBox_VIGA_VSD.Text
            ' The beam's Msd is set to the maximum moment, so both of those log lines show the
            ' same value.
            Form_BELNETOR.Msd_VIGA = Form_BELNETOR.Mmax

            ' Text is appended, so earlier content in the calculation log is kept.
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & Math.Round(Form_BELNETOR.Deslocamento_Maximo, 3) & " cm" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= "Força Cortante Solicitante - Vsd = " & Math.Round(Form_BELNETOR.Vsd_VIGA, 2) & " KN" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= Environment.NewLine

            Form_BELNETOR.RichTextBox_CALCULOS.Text &= "Msd = " & Math.Round(Form_BELNETOR.Msd_VIGA / 100, 2) & " KN.m" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= "Mmax = " & Math.Round(Form_BELNETOR.Mmax / 100, 2) & " KN.m" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= "Ma = " & Math.Round(Form_BELNETOR.Ma / 100, 2) & " KN.m" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= "Mb = " & Math.Round(Form_BELNETOR.Mb / 100, 2) & " KN.m" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text &= "Mc = " & Math.Round(Form_BELNETOR.Mc / 100, 2) & " KN.m" & Environment.NewLine

            ' The form closes only after valid input has been stored.
            Me.Close()
        End If

    End Sub
End Class
