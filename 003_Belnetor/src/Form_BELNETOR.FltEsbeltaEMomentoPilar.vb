' Computes a design bending resistance Mrd for an I-shaped section given by flange and web
' dimensions, plus the end and quarter-point moments that feed its Cb factor. Each formula and
' result is appended to this form's RichTextBox_CALCULOS, and a shorter version goes to
' Form_RESUMO's RichTextBox_CALCULOS. Sub_Momento_Pilar derives Mmax, Ma, Mb and Mc from the two
' end moments and stores them in class members instead of returning them. FUN_FLT_Esbelta takes
' moments with the same names as arguments, turns them into Cb, picks one of three slenderness
' ranges and returns Mrd. Both methods only append text, so repeated calls accumulate output. The
' displayed moments are divided by 100, but stored and returned values are not.
Imports System.Math

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

#Region "PERFIL W HP"



    ''' <summary>
    ''' Every argument is ByRef, but none is reassigned here, so the caller's variables stay
    ''' unchanged. The returned Mrd has the units of W*Fy/ya1, since only the displayed text divides
    ''' it by 100.
    ''' </summary>
    Public Function FUN_FLT_Esbelta(ByRef Mmax As Double, ByRef Ma As Double, ByRef Mb As Double, ByRef Mc As Double, ByRef bf As Double, ByRef tf As Double, ByRef tw As Double, ByRef Lb As Double, ByRef E As Double, ByRef Fy As Double, ByRef W As Double, ByRef ya1 As Double, ByRef ar As Double, ByRef d As Double, ByRef h As Double)
        Dim Mrd, Cb, lambda, ryt As Double

        ' Cb is rounded to two decimals before any branch uses it. For example, Mmax=Ma=Mb=Mc=100
        ' gives 1250/1250 = 1.0, and Mmax=100, Ma=75, Mb=50, Mc=25 gives 1250/750 = 1.67. If all
        ' four moments are 0, the result is 0/0 = NaN. In the two non-compact branches that NaN
        ' then makes Mrd NaN, both cap tests are false, no Mrd line reaches Form_RESUMO, and NaN
        ' is returned.
        Cb = Round((12.5 * Mmax) / ((2.5 * (Mmax)) + (3 * Ma) + (4 * Mb) + (3 * Mc)), 2)

        ryt = Sqrt((((bf ^ 3 * tf) + (tw ^ 3 * h / 3)) / (12 * ((tf * bf) + (tw * h / 3)))))
        lambda = Lb / ryt
        ' Both limits depend only on E/Fy. For example, E=20000 and Fy=25 give lambdaP =
        ' 1.1*Sqrt(800) = 31.11, and lambdaR = PI*Sqrt(1142.86) = 106.2.
        Dim lambdaP As Double = 1.1 * Sqrt(E / Fy)
        Dim lambdaR As Double = PI * Sqrt(E / (0.7 * Fy))
        ' Kpg is computed once and used by every branch. When h/tw is below 5.7*Sqrt(E/Fy), Kpg
        ' comes out above 1.
        Dim Kpg As Double = 1 - (ar / (1200 + (300 * ar))) * ((h / tw) - (5.7 * Sqrt(E / Fy)))
        ' The main log gets every formula text together with its value. The Form_RESUMO block
        ' further down gets values only, and lambdaR is shown only inside the branches that use
        ' it.
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Calculo do Cb:" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cb = (12.5 * Mmax) / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc)" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cb = " & Cb & Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLT (ANEXO H)" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "ryt = (bf^3 * tf + tw^3 * h / 3) / (12 * (tf * bf + tw * h / 3)))^1/2" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "ryt = " & Round(ryt, 2) & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = Lb / ryt" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = " & Round(lambda, 2) & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = 1.1 * (E / Fy)^1/2" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = " & Round(lambdaP, 2) & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLT (ANEXO H)" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "ryt = " & Round(ryt, 2) & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " & Round(lambda, 2) & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " & Round(lambdaP, 2) & Environment.NewLine

        ' If lambda is NaN, no branch matches, Mrd keeps its initial 0, and the function returns 0
        ' without writing any Mrd line.
        If lambda <= lambdaP Then
            ' The compact branch ignores Cb. This value, Kpg*W*Fy/ya1, is also the upper bound
            ' that the other two branches are capped at.
            Mrd = Kpg * W * Fy / ya1
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda <= Lambda P então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Compacta" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (Kpg * W * Fy) / ya1" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Compacta" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine

        ElseIf lambdaP < lambda And lambda <= lambdaR Then
            ' Mrd falls linearly from Cb*Kpg*W*Fy/ya1 at lambdaP to 0.7 times that at lambdaR. For
            ' example, a lambda halfway between the two limits gives a factor of 1 - 0.3*0.5 =
            ' 0.85.
            Mrd = ((1 / ya1) * Cb * Kpg * (1 - (0.3 * ((lambda - lambdaP) / (lambdaR - lambdaP)))) * W * Fy)
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = PI * (E / (0.7 * Fy))^1/2" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = " & Round(lambdaR, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Semicompacta" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = " & Round(Kpg, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * Cb * Kpg * (1 - 0.3 * ((Lambda - Lambda P) / (Lambda R - Lambda P))) * W * Fy" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Round(lambdaR, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Semicompacta" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Kpg = " & Round(Kpg, 2) & Environment.NewLine

            ' Cb can exceed 1 (2.27 for equal end moments of the same sign), so the interpolated
            ' value can exceed the compact bound. The summary gets exactly one Mrd line: this one
            ' when the value stays within the bound, or the capped one below. The main log keeps
            ' the uncapped line and adds the capped result after it.
            If Mrd <= (Kpg * W * Fy / ya1) Then
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine
            End If


            If Mrd > (Kpg * W * Fy / ya1) Then
                Mrd = Kpg * W * Fy / ya1
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Mrd > ((Kpg * W * Fy) / ya1) Então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = (Kpg * W * Fy) / ya1" & Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine
            End If

        ElseIf lambda > lambdaR Then
            ' Because lambdaR^2 = PI^2*E/(0.7*Fy), at lambda = lambdaR this equals
            ' 0.7*Cb*Kpg*W*Fy/ya1, which is the end value of the middle branch, so Mrd is
            ' continuous across lambdaR. When lambda is infinite (ryt = 0 with Lb > 0), this gives
            ' 0.
            Mrd = ((1 / ya1) * (Cb * Kpg * (PI ^ 2) * E * W) / (lambda ^ 2))

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = PI * (E / (0.7 * Fy))^1/2" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = " & Round(lambdaR, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda > Lambda R então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Esbelta" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = " & Round(Kpg, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * (Cb * Kpg * PI^2 * E * W) / Lambda^2)" & Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Round(lambdaR, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Esbelta" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Kpg = " & Round(Kpg, 2) & Environment.NewLine

            ' The same cap and single-summary-line rule as the middle branch applies, because a
            ' large Cb can lift this elastic value above Kpg*W*Fy/ya1.
            If Mrd <= (Kpg * W * Fy / ya1) Then

                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine
            End If
            If Mrd > (Kpg * W * Fy / ya1) Then
                Mrd = Kpg * W * Fy / ya1
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Mrd > ((Kpg * W * Fy) / ya1) Então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = (Kpg * W * Fy) / ya1" & Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Round(Mrd / 100, 2) & "KN.m" & Environment.NewLine
            End If

        End If
        ' The rounding applies to the unscaled value. The text lines rounded Mrd/100 instead, so
        ' the shown figure can differ in its last digit from the returned value divided by 100.
        Mrd = Round(Mrd, 2)
        Return Mrd
    End Function


#End Region

#Region "Sub_Momento_Pilar"

    ''' <summary>
    ''' Results go to the members Mmax, Ma, Mb and Mc, not to the arguments, which are left
    ''' unchanged. Eixo only selects the label of the Mmax formula line.
    ''' </summary>
    Public Sub Sub_Momento_Pilar(ByRef Msd_Sup As Double, ByRef Msd_Inf As Double, ByRef L As Double, ByRef Eixo As Integer)
        Dim Msd_meio As Double
        ' Msd_meio is the slope of a straight moment line whose value at distance x from the top
        ' is Msd_Sup - Msd_meio*x. At x = L it equals -Msd_Inf, so Msd_Inf is read with the sign
        ' opposite to that line. With L = 0, Ma, Mb and Mc all become NaN, because the products
        ' evaluate to Infinity*0 or NaN*0.
        Msd_meio = (Msd_Inf + Msd_Sup) / L
        Mmax = Max(Abs(Msd_Inf), Abs(Msd_Sup)) 'CALCULA O MOMENTO MAXIMO
        ' Worked case: Msd_Sup=100, Msd_Inf=100, L=400 gives a slope of 0.5, so Ma=|100-50|=50,
        ' Mb=|100-100|=0 and Mc=|100-150|=50. With Mmax=100 this leads to Cb = 1250/550 = 2.27.
        ' With Msd_Inf=-100 the slope is 0, all three equal 100, and Cb = 1.0.
        Ma = Abs(Msd_Sup - ((Msd_meio) * 1 / 4 * L))
        Mb = Abs(Msd_Sup - ((Msd_meio) * 2 / 4 * L))
        Mc = Abs(Msd_Sup - ((Msd_meio) * 3 / 4 * L))
        RichTextBox_CALCULOS.Text += Environment.NewLine
        ' For any Eixo other than 1 or 2, no formula label is written, but the blank line and all
        ' values that follow still are.
        If Eixo = 1 Then
            RichTextBox_CALCULOS.Text += "Mmax = Maximo |Msdx Inferior,Msdx Superior|)" & Environment.NewLine
        ElseIf Eixo = 2 Then
            RichTextBox_CALCULOS.Text += "Mmax = Maximo |Msdy Inferior,Msdy Superior|)" & Environment.NewLine
        End If
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mmax = " & Round(Mmax / 100, 2) & " KN.m" & Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Ma = Msd Superior - (Msd Inferior + Msd Superior) / L * 1 / 4 * L" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Ma = " & Round(Ma / 100, 2) & " KN.m" & Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mb = Msd Superior - (Msd Inferior + Msd Superior) / L * 2 / 4 * L" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mb = " & Round(Mb / 100, 2) & " KN.m" & Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mc = Msd Superior - (Msd Inferior + Msd Superior) / L * 3 / 4 * L" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mc = " & Round(Mc / 100, 2) & " KN.m" & Environment.NewLine


        ' The summary repeats only the four values, with no blank lines between them.
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Mmax = " & Round(Mmax / 100, 2) & " KN.m" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Ma = " & Round(Ma / 100, 2) & " KN.m" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Mb = " & Round(Mb / 100, 2) & " KN.m" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Mc = " & Round(Mc / 100, 2) & " KN.m" & Environment.NewLine

    End Sub
#End Region

End Class
