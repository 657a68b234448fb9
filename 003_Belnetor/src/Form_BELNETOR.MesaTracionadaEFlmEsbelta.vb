' Computes design resisting bending moments for a steel section under two limit states: yielding
' of the tension flange, and flange local buckling (FLM). Each function computes Mrd from the
' values passed in and appends a step-by-step record of formulas and numbers to this form's
' RichTextBox_CALCULOS. It also appends a shorter record of the numbers alone to Form_RESUMO's
' RichTextBox_CALCULOS. Both boxes are only ever appended to, so each call adds a new block under
' whatever earlier calls wrote. Mrd is returned in the units of W times Fy, while the text shows
' it divided by 100 and labelled kN.m, which fits W in cm³ and Fy in kN/cm² giving Mrd in kN.cm.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns W * Fy / ya1 rounded to two decimals and logs the result to both text boxes. The
    ''' ByRef parameters are only read, never assigned. With no As clause the Double result comes
    ''' back as Object. For example, W = 1000, Fy = 25 and ya1 = 1.1 give 22727.27, which is shown
    ''' as 227.27 KN.m. A ya1 of zero makes the division yield Infinity rather than raise an error,
    ''' because these are Doubles.
    ''' </summary>
    Function FUN_Escoamento_Mesa_Tracionada(ByRef W As Double, ByRef Fy As Double, ByRef ya1 As Double)

        '======================================================================
        ' DADOS DE ENTRADA
        '----------------------------------------------------------------------
        '   W   = Modulo Resistente Elastico
        '   Fy  = Tensão de Escoamento do Aço
        '   ya1 = Coeficiente de Ponderação das Resistencias

        '======================================================================
        ' DADOS DE SAIDA
        '----------------------------------------------------------------------
        ' Retorna o Momento Fletor Resistente

        Dim Mrd As Double

        ' Rounding happens here, before the value is returned, so callers get a two-decimal Mrd in
        ' kN.cm. The display below rounds a second time after the /100 conversion.
        Mrd = System.Math.Round(((W * Fy) / ya1), 2)
        ' The full log shows a separator, a title, the formula and the value. The summary form
        ' further down gets only the title and the value.
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo Escoamento Mesa Tracionada (ANEXO H)" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mrd = (W * Fy) / ya1" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine
        ' Form_RESUMO is reached through its default instance, so this text lands on whatever
        ' instance the application holds for that form.
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo Escoamento Mesa Tracionada (ANEXO H)" + Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine

        ' The returned value is the unconverted Mrd, not the /100 figure shown in the text.
        Return Mrd

    End Function


    ''' <summary>
    ''' Classifies the compressed flange by its slenderness against the limits LambP and LambR. It
    ''' then applies one of three Mrd formulas, each scaled by the factor Kpg. The section is
    ''' compact when Lamb &lt;= LambP, semicompact when LambP &lt; Lamb &lt;= LambR, and slender
    ''' when Lamb &gt; LambR. Kpg, LambP, Kc and LambR are computed once before the branch is
    ''' chosen, because LambR is needed to pick the branch. The semicompact and slender branches
    ''' recompute Kc and LambR with the same formulas so they can log each step. The returned value
    ''' stays unrounded in every branch.
    ''' </summary>
    Function FUN_FLM_Esbelta(ByRef W As Double, ByRef Fy As Double, ByRef ya1 As Double, ByRef ar As Double, ByRef tw As Double, _
                             ByRef E As Double, ByRef d As Double, ByRef tf As Double, ByRef h As Double)

        '======================================================================
        ' DADOS DE ENTRADA
        '----------------------------------------------------------------------
        '   W   = Modulo Resistente Elastico
        '   Fy  = Tensão de Escoamento do Aço
        '   ya1 = Coeficiente de Ponderação das Resistencias
        '   ar  = Razão alma-mesa comprimida
        '   tw  = Espessura da alma
        '   E   = Modulo de Elasticidade
        '   d   = Altura do Perfil
        '   h   = Altura livre da alma

        '======================================================================
        ' DADOS DE SAIDA
        '----------------------------------------------------------------------
        ' Retorna o Momento Fletor Resistente


        Dim Kpg As Double
        ' Kc is capped to the range 0.35 to 0.76 before use, and LambR depends on that capped
        ' value.
        Dim Kc As Double
        Dim Lamb As Double
        Dim LambP As Double
        Dim LambR As Double
        ' Mrd stays 0 if none of the three branches matches, which can happen when Lamb or a limit
        ' is NaN.
        Dim Mrd As Double

        ' The header goes to both boxes before classification; each branch then adds its own
        ' details.
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLM (ANEXO H)" + Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLM (ANEXO H)" + Environment.NewLine

        '------------------------------------------------------
        ' VERIFICAR O ESTADO DA SEÇÃO TRANSVERSAL
        '----------------------------------------------------------------------

        Lamb = bf / (2 * tf)
        ' Lamb, computed just above, uses bf, which is neither a parameter nor a local here and so
        ' comes from the enclosing class. For example, E = 20000 and Fy = 25 give sqrt(800) =
        ' 28.28, so LambP = 10.75.
        LambP = 0.38 * Math.Sqrt(E / Fy)
        ' Kpg reduces the moment as the web slenderness h/tw grows past 5.7 * sqrt(E/Fy). For
        ' example, with E/Fy = 800 the threshold is 161.2, and ar = 1 with h/tw = 200 gives 1 -
        ' (1/1500) * 38.8 = 0.974. Below the threshold the bracket turns negative and Kpg comes
        ' out above 1, since nothing here caps it.
        Kpg = 1 - ((ar / (1200 + (300 * ar))) * (((h / tw) - (5.7 * Math.Sqrt(E / Fy)))))

        ' Kc is rounded to two decimals before clamping. For example, h/tw = 100 gives 4/10 =
        ' 0.40, which is kept as is.
        Kc = Math.Round((4 / Math.Sqrt(h / tw)), 2)
        ' Clamping works like this: h/tw = 200 gives 0.28, which becomes 0.35, and h/tw = 25 gives
        ' 0.80, which becomes 0.76.
        If (Kc < 0.35) Then
            Kc = 0.35
        ElseIf (Kc > 0.76) Then
            Kc = 0.76
        End If
        ' With Kc = 0.35, E = 20000 and Fy = 25 this is 0.95 * sqrt(7000/17.5) = 0.95 * 20 = 19.
        ' This preliminary LambR decides which branch runs.
        LambR = 0.95 * Math.Sqrt((Kc * E) / (0.7 * Fy))
        '----------------------------------------------------------------------
        If (Lamb <= LambP) Then
            ' Seção Compacta


            Mrd = Kpg * W * Fy / ya1

            ' In the compact branch, set just above, the full moment W * Fy / ya1 is reduced only
            ' by Kpg, so with Kpg = 0.974 the moment is 97.4% of yield. Kc and LambR are not
            ' logged in this branch.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = bf / (2 * tf)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = " + CStr(Math.Round(Lamb, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = 0.38 * (E / Fy)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = " + CStr(Math.Round(LambP, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda <= Lambda P então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Compacta" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = " + CStr(Math.Round(Kpg, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (Kpg * W * Fy) / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " + CStr(Math.Round(Lamb, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " + CStr(Math.Round(LambP, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Compacta" + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Kpg = " + CStr(Math.Round(Kpg, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine
            '----------------------------------------------------------------------
        ElseIf ((LambP < Lamb) And (Lamb <= LambR)) Then
            ' Seção Semicompacta

            RichTextBox_CALCULOS.Text += Environment.NewLine
            ' The semicompact branch logs Lamb and LambP the same way the compact branch does
            ' before adding its Kc and LambR steps.
            RichTextBox_CALCULOS.Text += "Lambda = bf / (2 * tf)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = " + CStr(Math.Round(Lamb, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = 0.38 * (E / Fy)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = " + CStr(Math.Round(LambP, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " + CStr(Math.Round(Lamb, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " + CStr(Math.Round(LambP, 2)) + Environment.NewLine

            ' Anexo F
            Kc = Math.Round((4 / Math.Sqrt(h / tw)), 2)

            ' This recomputes Kc with the same formula as before the branch, so its value matches
            ' the one used to choose this branch. The unclamped value is logged first.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kc = 4 / (h / tw)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kc = " + CStr(Kc) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc = " + CStr(Kc) + Environment.NewLine

            ' A "Minimo" or "Maximo" line is logged only when clamping actually changes Kc.
            If (Kc < 0.35) Then
                Kc = 0.35
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc Minimo = " + CStr(Kc) + Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Minimo = " + CStr(Kc) + Environment.NewLine
            ElseIf (Kc > 0.76) Then
                Kc = 0.76
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc Maximo = " + CStr(Kc) + Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Maximo = " + CStr(Kc) + Environment.NewLine
            End If

            ' LambR is rebuilt from the clamped Kc, giving the same value that put Lamb in this
            ' range.
            LambR = 0.95 * Math.Sqrt((Kc * E) / (0.7 * Fy))

            ' This interpolates linearly between the yield moment at Lamb = LambP and 70% of it at
            ' Lamb = LambR. For example, LambP = 10.75, LambR = 19 and Lamb = 15 give 1 - 0.3 *
            ' 4.25/8.25 = 0.845. LambR - LambP cannot be zero here because this branch needs LambP
            ' < Lamb <= LambR.
            Mrd = ((1 / ya1) * Kpg) * (1 - (0.3 * ((Lamb - LambP) / (LambR - LambP)))) * W * Fy

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = 0.95 * ((Kc * E) / (0.7 * Fy))^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = " + CStr(Math.Round(LambR, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            ' Kpg is logged here without rounding, unlike in the compact and slender branches.
            RichTextBox_CALCULOS.Text += "Kpg = " + CStr(Kpg) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Semicompacta" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * Kpg * (1 - 0.3 * ((Lambda - Lambda P) / (Lambda R - Lambda_P))) * W * Fy" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " + CStr(Math.Round(LambR, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Kpg = " + CStr(Kpg) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Semicompacta" + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine
            '----------------------------------------------------------------------
        ElseIf (Lamb > LambR) Then
            ' Seção Esbelta

            RichTextBox_CALCULOS.Text += Environment.NewLine
            ' The slender branch logs Lamb and LambP and recomputes Kc exactly as the semicompact
            ' branch does.
            RichTextBox_CALCULOS.Text += "Lambda = bf / (2 * tf)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = " + CStr(Math.Round(Lamb, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = 0.38 * (E / Fy)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = " + CStr(Math.Round(LambP, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " + CStr(Math.Round(Lamb, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " + CStr(Math.Round(LambP, 2)) + Environment.NewLine

            ' Anexo F
            Kc = Math.Round((4 / Math.Sqrt(h / tw)), 2)

            ' Kc is logged before clamping, then again below if it is clamped.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kc = 4 / (h / tw)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kc = " + CStr(Kc) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc = " + CStr(Kc) + Environment.NewLine

            If (Kc < 0.35) Then
                Kc = 0.35
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc Minimo = " + CStr(Kc) + Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Minimo = " + CStr(Kc) + Environment.NewLine
            ElseIf (Kc > 0.76) Then
                Kc = 0.76
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc Maximo = " + CStr(Kc) + Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Maximo = " + CStr(Kc) + Environment.NewLine
            End If

            ' LambR is recomputed here only for the log, since Mrd below does not use it.
            LambR = 0.95 * Math.Sqrt((Kc * E) / (0.7 * Fy))

            ' The elastic buckling moment falls with the square of the slenderness and does not
            ' depend on Fy. For example, Kpg = 0.974, E = 20000, Kc = 0.35, W = 1000, Lamb = 20
            ' and ya1 = 1.1 give 13946, shown as 139.46 KN.m. If tf is 0, Lamb becomes Infinity
            ' and lands in this branch, giving Mrd = 0.
            Mrd = (1 / ya1) * (0.9 * Kpg * E * Kc * W) / (Lamb ^ 2)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = 0.95 * ((Kc * E) / (0.7 * Fy))^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = " + CStr(Math.Round(LambR, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Kpg = " + CStr(Math.Round(Kpg, 2)) + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda > Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Esbelta" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = 1 / ya1 * (0.9 * Kpg * E * Kc * W) / Lambda^2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " + CStr(Math.Round(LambR, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Kpg = " + CStr(Math.Round(Kpg, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Esbelta" + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " + CStr(Math.Round((Mrd / 100), 2)) + " KN.m" + Environment.NewLine
        End If

        ' The result is returned unrounded in kN.cm. Only the displayed text is divided by 100.
        Return Mrd

    End Function


End Class
