' Computes the design shear resistance of a plate web from its height, thickness, stiffener
' spacing and material values, and checks that a profile name and an action combination were
' entered. The shear function appends each step to two places as it goes: a full trace with
' formulas to this form's RichTextBox_CALCULOS, and only the numeric values to Form_RESUMO's
' RichTextBox_CALCULOS. Both boxes are only appended to, so the order of calls sets the order of
' their text. The shear steps form a fixed chain: slenderness, then the coefficient Kv, then two
' limits built from Kv, then the plastic shear. The two limits pick which of three reductions
' applies. The input check only raises message boxes.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    ' ============================================================================================================================================================== 
    '           FORÇA CORTANTE CISALHANTE
    ' ============================================================================================================================================================== 

    Public Function FUN_Cisalhamento(ByRef h As Double, ByRef tw As Double, ByRef E As Double, ByRef Fy As Double, ByRef a As Double, ByRef d As Double, ByRef ya1 As Double)

        ' Lambda is the web slenderness, and LambdaP and LambdaR split it into three ranges that
        ' choose the formula for Vrd.
        Dim Lambda As Double
        Dim Kv As Double
        Dim LambdaP As Double
        Dim LambdaR As Double
        Dim Aw As Double
        Dim Vpl As Double
        Dim Vrd As Double

        ' Slenderness is height over thickness, so h = 50 and tw = 0.5 give 100. Because these are
        ' Doubles, a zero tw gives infinity rather than an error.
        Lambda = h / tw

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Inicio do Cálculo da Força Cortante Cisalhante:" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = h / tw" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = " & Math.Round(Lambda, 2) & Environment.NewLine

        ' The summary form gets only the value, without the formula text written to this form's
        ' box.
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Inicio do Cálculo da Força Cortante Cisalhante:" + Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " & Math.Round(Lambda, 2) & Environment.NewLine

        ' Kv depends on the stiffener spacing a, and a = 0 stands for no transverse stiffeners,
        ' which takes the base value 5.
        If a = 0 Then
            Kv = 5
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Sem Enrijecedores Transversais" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = " & Math.Round(Kv, 2) & Environment.NewLine
        ElseIf a / h > 3 Or a / h > ((260 / (h / tw)) ^ 2) Then
            Kv = 5
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se a / h > 3 ou a / h > (260 / (h / tw))^2 então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = " & Math.Round(Kv, 2) & Environment.NewLine
        ElseIf a <> 0 Then
            ' With a = 100 and h = 50, a/h = 2 is below both 3 and 6.76, so Kv = 5 + 5/4 = 6.25.
            Kv = 5 + (5 / ((a / h) ^ 2))
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se a / h <= 3 ou a / h <= 260 / (h / tw)^2 então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = 5 + (5 / (a / h)^2)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = " & Math.Round(Kv, 2) & Environment.NewLine
        End If

        ' Kv is echoed to the summary once, after the branch, whichever case set it.
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Kv = " & Math.Round(Kv, 2) & Environment.NewLine

        ' Both limits scale with the square root of Kv*E/Fy. With Kv = 5, E = 20000 and Fy = 25
        ' the root is sqrt(4000) ≈ 63.25, so LambdaP ≈ 69.57 and LambdaR ≈ 86.65.
        LambdaP = 1.1 * Math.Sqrt((Kv * E) / Fy)
        LambdaR = 1.37 * Math.Sqrt((Kv * E) / Fy)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = 1.1 * ((Kv * E) / Fy)^1/2" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = " & Math.Round(LambdaP, 2) & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda R = 1.37 * ((Kv * E) / Fy)^1/2" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambdaR, 2) & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " & Math.Round(LambdaP, 2) & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambdaR, 2) & Environment.NewLine

        ' Shear area and plastic shear are computed once, before the branch, because all three
        ' cases use the same Vpl. With d = 52, tw = 0.5 and Fy = 25, Aw = 26 and Vpl = 0.6*26*25 =
        ' 390.
        Aw = d * tw
        Vpl = 0.6 * Aw * Fy

        ' The ranges meet at their bounds: Lambda equal to LambdaP takes this case, and Lambda
        ' equal to LambdaR takes the middle one. If Lambda is NaN (h and tw both zero), no
        ' comparison holds and Vrd stays at its default 0.
        If Lambda <= LambdaP Then
            ' A compact web takes the full plastic shear divided by the resistance factor ya1, so
            ' Vpl = 390 and ya1 = 1.1 give Vrd ≈ 354.55.
            Vrd = Vpl / ya1

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda <= Lambda P então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = d * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Aw = " & Math.Round(Aw, 2) & " cm²") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = 0.6 * Aw * Fy" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Vpl = " & Math.Round(Vpl, 2) & " KN") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = Vpl / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Vrd = " & Math.Round(Vrd, 2) & " KN") + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Aw = " & Math.Round(Aw, 2) & " cm²") + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Vpl = " & Math.Round(Vpl, 2) & " KN") + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Vrd = " & Math.Round(Vrd, 2) & " KN") + Environment.NewLine


        ElseIf LambdaP < Lambda And Lambda <= LambdaR Then
            ' In the middle range Vpl is scaled down by LambdaP/Lambda. That ratio is 1 at the
            ' lower bound, so the result joins the compact case there.
            Vrd = LambdaP / Lambda * Vpl / ya1

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = d * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Aw = " & Math.Round(Aw, 2) & " cm²") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = 0.6 * Aw * Fy" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Vpl = " & Math.Round(Vpl, 2) & " KN") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = Lambda P / Lambda * Vpl / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Vrd = " & Math.Round(Vrd, 2) & " KN") + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Aw = " & Math.Round(Aw, 2) & " cm²") + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Vpl = " & Math.Round(Vpl, 2) & " KN") + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Vrd = " & Math.Round(Vrd, 2) & " KN") + Environment.NewLine

        ElseIf Lambda > LambdaR Then
            ' In the slender range the ratio is squared and multiplied by 1.24. With Lambda = 100,
            ' LambdaP ≈ 69.57, Vpl = 390 and ya1 = 1.1, this gives 1.24*0.484*354.55 ≈ 212.8.
            Vrd = 1.24 * (LambdaP / Lambda) ^ 2 * Vpl / ya1

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda > Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = d * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Aw = " & Math.Round(Aw, 2) & " cm²") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = 0.6 * Aw * Fy" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Vpl = " & Math.Round(Vpl, 2) & " KN") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = 1.24 * (Lambda P / Lambda * Vpl)^2 / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Vrd = " & Math.Round(Vrd, 2) & " KN") + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Aw = " & Math.Round(Aw, 2) & " cm²") + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Vpl = " & Math.Round(Vpl, 2) & " KN") + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Vrd = " & Math.Round(Vrd, 2) & " KN") + Environment.NewLine

        End If

        ' Vrd is rounded to two decimals so the returned value matches the one printed in both
        ' boxes. The function has no declared return type, so the Double comes back as Object.
        Vrd = Math.Round(Vrd, 2)

        Return Vrd

    End Function

    ''' <summary>
    ''' Each test is separate, so with both fields empty the user sees two message boxes in turn.
    ''' Nothing is returned and no field is changed.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada()

        If Nome = "" Then
            MsgBox("Entrar com o Nome do Perfil")
        End If

        ' The list box's Text is the text of the selected item, so having no selection reads as
        ' empty here.
        If ListBox_TIPO_ACOES.Text = "" Then
            MsgBox("Entrar com a Combinação de Ações")
        End If

    End Sub

End Class
