' Computes two design resistances of an I-section on the main form: the lateral-torsional buckling
' moment of a beam with a slender web, and the web shear resistance. Each function takes section
' dimensions, material constants and a resistance factor, compares a slenderness with two limits,
' picks one of three formulas, and returns the result rounded to two decimals. Both append a
' step-by-step report to RichTextBox_CALCULOS as they go, so the order in which callers invoke
' them sets the order of sections in that text. Neither function reassigns its ByRef arguments, so
' the caller's variables keep their values.
Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moment resistance for lateral-torsional buckling. It first builds Cb from the moment
    ''' diagram, then compares the slenderness Lb / rt with Lambda P and Lambda R to choose the
    ''' compact, intermediate or elastic formula, each scaled by the web factor Kpg. The returned
    ''' value is not divided; only the report shows it divided by 100 and labelled KN.m.
    ''' </summary>
    Public Function FUN_FLT_Esbelta(ByRef Mmax As Double,
                                    ByRef Ma As Double,
                                    ByRef Mb As Double,
                                    ByRef Mc As Double,
                                    ByRef bf As Double,
                                    ByRef tf As Double,
                                    ByRef tw As Double,
                                    ByRef Lb As Double,
                                    ByRef E As Double,
                                    ByRef Fy As Double,
                                    ByRef W As Double,
                                    ByRef ya1 As Double,
                                    ByRef ar As Double,
                                    ByRef d As Double)

        'VARIAVEIS COM DOUBLE
        Dim Mrd_FLT_ESB As Double
        ' LambdaAux1 and LambdaAux2 are the limits the report calls Lambda P and Lambda R.
        Dim LambdaAux1, LambdaAux2 As Double
        Dim Ht, rt, Lambda_Rot, Kpg As Double

        'AUXILIAR DE CALCULO
        Dim Cb As Double

        ' Cb is built from the peak moment and three section moments. For uniform moment
        ' (all four equal to 100) it is 1250 / 1250 = 1.00. Rounding happens first, so Mrd uses
        ' the two-decimal value. All four moments at zero give 0 / 0, which is NaN for Double
        ' rather than an exception.
        Cb = Math.Round(12.5 * Mmax / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc), 2)

        ' Each line is appended to the whole Text property, so earlier report content is kept and
        ' the report grows in call order.
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Calculo do Cb:" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cb = (12.5 * Mmax) / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc)" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cb = " & Cb & Environment.NewLine

        'DETERMINAR OS PARÂMETROS RESISTENTES ESTÁTICOS DO MATERIAL
        Ht = d - 2 * tf
        ' Ht is the web height between the flanges. rt treats the flange plus one third of that
        ' web height as a tee and takes its radius of gyration about the web axis: inertia (bf³·tf
        ' + tw³·Ht/3) / 12 over the area tf·bf + tw·Ht/3.
        rt = Math.Sqrt(((bf ^ 3) * tf + (tw ^ 3) * Ht / 3) / (12 * (tf * bf + tw * Ht / 3))) 'RAIO GIRO COMPONENTE FLANGE EM RELACAO AO EIXO DE SIMETRIA DA ALMA - cm
        ' Lb must use the same length unit as the section dimensions for this ratio to be
        ' dimensionless.
        Lambda_Rot = Lb / rt

        'DETERMINANDO A ESBELTES DA ALMA
        LambdaAux1 = 1.1 * Math.Sqrt(E / Fy)
        ' Example with E = 20000 and Fy = 34.5: Lambda P = 1.1 × 24.08 = 26.48 and Lambda R = π ×
        ' sqrt(20000 / 24.15) = π × 28.78 = 90.41.
        LambdaAux2 = Math.PI * Math.Sqrt(E / (0.7 * Fy))
        ' Kpg drops below 1 only when Ht / tw exceeds 5.7·sqrt(E / Fy). Example: ar = 1, Ht / tw =
        ' 100 and 5.7 × 24.08 = 137.2 give Kpg = 1 − (1 / 1500) × (−37.2) = 1.0248.
        Kpg = 1 - (ar / (1200 + 300 * ar)) * ((Ht / tw) - 5.7 * Math.Sqrt(E / Fy))

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine

        'MOMENTO NECESSÁRIO
        Mrd_FLT_ESB = 0

        RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLT (ANEXO H)" + Environment.NewLine

        ' If Lambda_Rot is NaN (all dimensions zero), none of the three branches matches and the
        ' function returns the 0 set above. The compact branch does not use Cb.
        If Lambda_Rot <= LambdaAux1 Then
            'TO COMPACTADO
            Mrd_FLT_ESB = (Kpg * W * Fy) / ya1  ' N.cm

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda <= Lambda P então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Compacta" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (Kpg * W * Fy) / ya1" + Environment.NewLine
        ElseIf (LambdaAux1 < Lambda_Rot And Lambda_Rot <= LambdaAux2) Then
            'TO SEMI_COMPACTADO
            Mrd_FLT_ESB = (1 / ya1) * Cb * Kpg * (1 - 0.3 * ((Lambda_Rot - LambdaAux1) / (LambdaAux2 - LambdaAux1))) * W * Fy

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Semicompacta" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * Cb * Kpg * (1 - 0.3 * ((Lambda - Lambda P) / (Lambda R - Lambda P))) * W * Fy" + Environment.NewLine

            ' The reduction factor runs from 1 at Lambda P to 0.7 at Lambda R. Multiplied by a Cb
            ' above 1 it can exceed the compact value, so the result is capped there. Example:
            ' Lambda midway between the limits with Cb = 1.5 gives 1.5 × 0.85 = 1.275 times the
            ' cap, so the cap applies.
            If Mrd_FLT_ESB > (Kpg * W * Fy) / ya1 Then
                Mrd_FLT_ESB = (Kpg * W * Fy) / ya1

                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Mrd > ((Kpg * W * Fy) / ya1) então:" + Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = (Kpg * W * Fy) / ya1" + Environment.NewLine
            End If

        ElseIf Lambda_Rot > LambdaAux2 Then
            'TO ESBELTA
            Mrd_FLT_ESB = (1 / ya1) * (Cb * Kpg * Math.PI ^ 2 * E * W) / (Lambda_Rot ^ 2)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda > Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Esbelta" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * (Cb * Kpg * PI^2 * E * W) / Lambda^2)" + Environment.NewLine

            ' Elastic buckling falls with 1 / Lambda², so doubling Lambda quarters Mrd. The same
            ' cap keeps a large Cb from lifting the result above the compact value.
            If Mrd_FLT_ESB > (Kpg * W * Fy) / ya1 Then
                Mrd_FLT_ESB = (Kpg * W * Fy) / ya1

                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Mrd > ((Kpg * W * Fy) / ya1) então:" + Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = (Kpg * W * Fy) / ya1" + Environment.NewLine

            End If
        End If

        ' Rounding happens before display and return, so the report and the caller see the same
        ' figure. The extra Math.Round in the report line below changes nothing.
        Mrd_FLT_ESB = Math.Round(Mrd_FLT_ESB, 2)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        ' The division by 100 is for display only; the returned value stays undivided.
        RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(Mrd_FLT_ESB, 2) / 100 & " KN.m" + Environment.NewLine

        Return Mrd_FLT_ESB

    End Function

    ''' <summary>
    ''' Web shear resistance. The web slenderness h / tw is compared with limits that depend on the
    ''' buckling coefficient kv, which follows from the stiffener spacing Aux_a. Vpl = 0.6 · d · tw
    ''' · Fy is then kept, reduced in proportion to the slenderness ratio, or reduced with its
    ''' square.
    ''' </summary>
    Public Function FUN_Cisalhamento(ByRef Aux_h As Double,
                                     ByRef Aux_tw As Double,
                                     ByRef Aux_E As Double,
                                     ByRef Aux_Fy As Double,
                                     ByRef Aux_a As Double,
                                     ByRef Aux_d As Double,
                                     ByRef Aux_ya1 As Double)

        Dim Vpl, Aw, kv As Double
        Dim Lambda, LambdaAux1, LambdaAux2 As Double
        Dim Vrd_cisalhamento As Double

        'DETERMINANDO O VALOR DE KV
        Lambda = Aux_h / Aux_tw

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Verificação de Cisalhamento" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = h / tw" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = " & Math.Round(Lambda, 2) & Environment.NewLine

        ' Aux_a = 0 marks a web without transverse stiffeners and fixes kv at 5. Because this case
        ' is tested first, the last branch only ever sees a nonzero Aux_a, so kv is always
        ' assigned.
        If Aux_a = 0 Then
            'SEM ENRIJECEDORES
            kv = 5

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Sem Enrijecedores Transversais" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = " & Math.Round(kv, 2) & Environment.NewLine
        ElseIf (((Aux_a / Aux_h) > 3) Or ((Aux_a / Aux_h) > (260 / (Aux_h / Aux_tw)) ^ 2)) Then
            'COM ENRIJECEDORES
            kv = 5

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se a / h > 3 ou a / h > (260 / (h / tw))^2 então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = " & Math.Round(kv, 2) & Environment.NewLine
        ElseIf Aux_a <> 0 Then
            ' Closely spaced stiffeners raise kv. Example: a / h = 1 and h / tw = 100 give (260 /
            ' 100)² = 6.76. Since 1 exceeds neither 3 nor 6.76, kv = 5 + 5 / 1 = 10.
            kv = 5 + (5 / (Aux_a / Aux_h) ^ 2)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se a / h <= 3 ou a / h <= 260 / (h / tw)^2 então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = 5 + (5 / (a / h)^2)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kv = " & Math.Round(kv, 2) & Environment.NewLine
        End If

        'DETERMINANDO A ESBELTES DA ALMA
        LambdaAux1 = 1.1 * Math.Sqrt((kv * Aux_E) / Aux_Fy)
        ' Example with kv = 5, E = 20000 and Fy = 34.5: sqrt(5 × 20000 / 34.5) = 53.84, so Lambda
        ' P = 59.22 and Lambda R = 73.76. A higher kv raises both limits in proportion to its
        ' square root.
        LambdaAux2 = 1.37 * Math.Sqrt((kv * Aux_E) / Aux_Fy)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = 1.1 * ((Kv * E) / Fy)^1/2" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = " & Math.Round(LambdaAux1, 2) & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda R = 1.37 * ((Kv * E) / Fy)^1/2" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambdaAux2, 2) & Environment.NewLine

        'VALOR DE Vpl Vrd
        Aw = Aux_d * Aux_tw

        'NA REVISAO DE 2016 DA ABNT MUDOU O Vpl = 0.6 * Aw * Fy
        Vpl = 0.6 * Aw * Aux_Fy

        ' Aw uses the full depth d, not h. Vrd_cisalhamento is only assigned inside a branch. When
        ' Lambda is NaN (h and tw both zero), none matches and the function returns 0.
        If Lambda <= LambdaAux1 Then
            'TO PLASTICO
            Vrd_cisalhamento = Vpl / Aux_ya1

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda <= Lambda P então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = d * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = " & Math.Round(Aw, 2) & " cm²" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = 0.6 * Aw * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = " & Math.Round(Vpl, 2) & " KN" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = Vpl / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = " & Math.Round(Vrd_cisalhamento, 2) & " KN" + Environment.NewLine

        ElseIf (LambdaAux1 < Lambda) And (Lambda <= LambdaAux2) Then
            'TO INTERMEDIARIA
            Vrd_cisalhamento = ((LambdaAux1 / Lambda) * Vpl) / Aux_ya1

            ' Between the limits the resistance falls in proportion to Lambda P / Lambda. Example:
            ' Lambda = 66 with Lambda P = 59.22 keeps 0.897 of Vpl before dividing by ya1.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = d * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = " & Math.Round(Aw, 2) & " cm²" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = 0.6 * Aw * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = " & Math.Round(Vpl, 2) & " KN" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = Lambda P / Lambda * Vpl / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = " & Math.Round(Vrd_cisalhamento, 2) & " KN" + Environment.NewLine
        ElseIf (Lambda > LambdaAux2) Then
            'TO ESBELTA
            Vrd_cisalhamento = (1.24 * ((LambdaAux1 / Lambda) ^ 2) * Vpl) / Aux_ya1

            ' Beyond Lambda R the ratio is squared and scaled by 1.24. With Lambda P = 59.22 and
            ' Lambda = 100 that gives 1.24 × 0.3507 = 0.435 of Vpl.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda > Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = d * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Aw = " & Math.Round(Aw, 2) & " cm²" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = 0.6 * Aw * tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vpl = " & Math.Round(Vpl, 2) & " KN" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = 1.24 * (Lambda P / Lambda * Vpl)^2 / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Vrd = " & Math.Round(Vrd_cisalhamento, 2) & " KN" + Environment.NewLine
        End If

        ' Rounding the returned value to two decimals matches the figure already printed in the
        ' report.
        Vrd_cisalhamento = Math.Round(Vrd_cisalhamento, 2)

        Return (Vrd_cisalhamento)

    End Function

End Class
