' Computes the design compressive strength of a steel column section and writes a step-by-step
' derivation into the form's calculation text box, while appending a shorter digest of results to
' the summary form's text box. FUN_Compressao checks the member length against the length limit
' that follows from a slenderness of 200, computes the slenderness, then chains the web and flange
' local-buckling factors, their combination, the global buckling stress and the final resistance.
' FUN_Flambagem_Local_Alma supplies the web factor Qa from the ratio h/tw. Both text boxes are
' shared by every step and are appended to, so the order of calls fixes the order of sections in
' each report.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'Variáveis públicas e acessales por todo form, para agilizar o processamento;

#Region "FUNÇÕES PILAR"

    ''' <summary>
    ''' Returns Nrd when L is within Lmax. Eixo only chooses which symbols (rmin, rx or ry) appear
    ''' in the printed formulas; the numbers always come from K, L and rmin. The function has no As
    ''' clause, so its result is returned as Object.
    ''' </summary>
    Function FUN_Compressao(ByRef K As Double, ByRef L As Double, ByRef rmin As Double, ByRef h As Double, ByRef Tipo As String, ByRef E As Double, ByRef Fy As Double, ByRef Ag As Double, ByRef bf As Double, ByRef tf As Double, ByRef d As Double, ByRef tw As Double, ByRef Eixo As Integer)

        Dim Lmax, Lamb, Q, Qa, Qs, Fcr, Nrd As Double
        ' Keeping K*L/rmin ≤ 200 is the same as keeping L ≤ 200*rmin/K. For example, rmin = 2.5
        ' and K = 1 give Lmax = 500 cm. The value is rounded to two decimals before it is shown
        ' and compared.
        Lmax = Math.Round(200 * rmin / K, 2)

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cálculo do Comprimento Limite (Lmax):" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Limite Indice Esbeltez = 200" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine

        ' Eixo values 0, 1 and 2 each print their own formula label; any other value prints none,
        ' but the calculation still runs.
        If Eixo = 0 Then
            RichTextBox_CALCULOS.Text &= "Lmax = (200 * rmin) / K" & Environment.NewLine
        ElseIf Eixo = 1 Then
            RichTextBox_CALCULOS.Text &= "Lmax = (200 * rx) / Kx" & Environment.NewLine
        ElseIf Eixo = 2 Then
            RichTextBox_CALCULOS.Text &= "Lmax = (200 * ry) / Ky" & Environment.NewLine
        End If
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Lmax = " & Lmax & " cm" & Environment.NewLine

        ' The summary window gets only the resulting number, not the formula.
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Comprimento Limite (Lmax):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Lmax = " & Lmax & " cm" & Environment.NewLine

        ' The comparison uses the rounded Lmax. For example, rmin = 2 and K = 1.2 give an exact
        ' 333.333 that becomes 333.33, so L = 333.332 goes to the rejection branch.
        If L <= Lmax Then

            ' Slenderness is rounded to two decimals, and that rounded value is what reaches the
            ' global-buckling step. For example, K = 1, L = 300 and rmin = 2.5 give 120.
            Lamb = Math.Round(K * L / rmin, 2)

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se L <= Lmax então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Cálculo do Indice de Esbeltez:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            If Eixo = 0 Then
                RichTextBox_CALCULOS.Text &= "Indice Esbeltez = (K * L) / rmin" & Environment.NewLine
            ElseIf Eixo = 1 Then
                RichTextBox_CALCULOS.Text &= "Indice Esbeltez = (Kx * Lx) / rx" & Environment.NewLine
            ElseIf Eixo = 2 Then
                RichTextBox_CALCULOS.Text &= "Indice Esbeltez = (Ky * Ly) / ry" & Environment.NewLine
            End If
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Indice Esbeltez = " & Lamb & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Indice de Esbeltez:" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Indice de Esbeltez = " & Lamb & Environment.NewLine

            ' The order is fixed. Each call appends its own section to the reports, Q needs both
            ' local results, Fcr needs Q, and Nrd needs Fcr and Q.
            Qa = FUN_Flambagem_Local_Alma(h, tw, Tipo, E, Fy, Ag)
            Qs = FUN_Flambagem_Local_Mesa(bf, tf, Tipo, E, Fy, d, tw, h)
            Q = FUN_Flambagem_Local(Qa, Qs)
            Fcr = FUN_Flambagem_Global(Lamb, Fy, Q, E)
            ' ya1 is not a parameter; it is read from the enclosing class at call time.
            Nrd = FUN_Nrd_Compressao(Fcr, Q, Fy, Ag, ya1)

            Return Nrd
        Else
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se L > Lmax Então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "O comprimento (L) está maior que o comprimento limite!" & Environment.NewLine
            ' This branch shows a message and returns Nrd unassigned (zero), and the summary window
            ' gets no entry for it.
            MsgBox("O comprimento (L) está maior que o comprimento limite!")
            Return Nrd
        End If
    End Function

    ''' <summary>
    ''' Returns the web reduction factor Qa, which is 1 when the web needs no reduction and Aef/Ag
    ''' otherwise. Like FUN_Compressao, it has no As clause, so the value comes back as Object.
    ''' </summary>
    Function FUN_Flambagem_Local_Alma(ByRef h As Double, ByRef tw As Double, ByRef Tipo As String, ByRef E As Double, ByRef Fy As Double, ByRef Ag As Double)

        Dim Bef, LambdaAA, Aef, LambdaAALimite, Qa As Double

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' The heading depends on which tab is active. With the pillar tab selected, the element is
        ' labelled AA; otherwise it is labelled as web local buckling. The arithmetic that follows
        ' is the same in both cases.
        If TabControl.SelectedTab Is TabPage_PILAR Then
            RichTextBox_CALCULOS.Text &= "Cálculo do Elemento AA - (Qa):" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Elemento AA - (Qa):" & Environment.NewLine
        Else
            RichTextBox_CALCULOS.Text &= "Cálculo da Flambagem Local da Alma - (Qa):" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Flambagem Local da Alma - (Qa):" & Environment.NewLine
        End If

        ' The ratio is computed before the type check but is used only on the non-angle path.
        LambdaAA = h / tw

        ' Only a Tipo equal to this text skips the width-thickness check and takes Qa = 1
        ' outright.
        If Tipo = "Cantoneira Abas Iguais" Then

            Qa = 1
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se Tipo = Cantoneira Abas Iguais então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine

        Else

            ' For example, E/Fy = 800 gives sqrt(E/Fy) = 28.28 and a limit of 1.49 * 28.28 ≈
            ' 42.14.
            LambdaAALimite = 1.49 * Math.Sqrt(E / Fy)

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Para todos os perfis exceto cantoneira de abas iguais:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Lambda AA = h / tw" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Lambda AA = " & Math.Round(LambdaAA, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Lambda AA = " & Math.Round(LambdaAA, 2) & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Lambda AA Limite = 1.49 * (E / Fy)^1/2" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Lambda AA Limite = " & Math.Round(LambdaAALimite, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Lambda AA Limite = " & Math.Round(LambdaAALimite, 2) & Environment.NewLine

            ' A ratio exactly at the limit counts as a stocky web, so Qa = 1 with no
            ' effective-width step.
            If LambdaAA <= LambdaAALimite Then

                Qa = 1
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Se Lambda AA <= Lambda AA limite então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine

            Else

                ' This branch runs only when h/tw exceeds 1.49 * sqrt(E/Fy), so the bracket stays
                ' above 1 - 0.34/1.49 ≈ 0.77 and Bef stays positive. For example, tw = 0.8,
                ' sqrt(E/Fy) = 28.28 and Lambda AA = 50 give Bef ≈ 35.09 cm.
                Bef = 1.92 * tw * Math.Sqrt(E / Fy) * (1 - (0.34 / LambdaAA) * Math.Sqrt(E / Fy))

                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Se Lambda AA > Lambda AA limite então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Bef = 1.92 * tw * (E / Fy)^1/2 * (1 - (0.34 / Lambda AA) * (E / Fy)^1/2 )" & Environment.NewLine
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Bef = " & Math.Round(Bef, 2) & " cm" & Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text &= "Bef = " & Math.Round(Bef, 2) & " cm" & Environment.NewLine

                ' The reports call this width b, but the code compares Bef with h. Continuing the
                ' example above with h = 50 * 0.8 = 40, Bef = 35.09 is within h, so the web is
                ' reduced.
                If Bef <= h Then

                    ' Only the ineffective strip (h - Bef) of thickness tw is taken off the gross
                    ' area. In the example, (40 - 35.09) * 0.8 ≈ 3.93, so Ag = 20 leaves Aef ≈
                    ' 16.07.
                    Aef = Ag - (h - Bef) * tw
                    ' Because Bef ≤ h here, Aef never exceeds Ag. The ratio is rounded to two
                    ' decimals, giving 0.80 in the example, and that rounded value is what
                    ' FUN_Flambagem_Local later receives.
                    Qa = Math.Round(Aef / Ag, 2)
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Se Bef <= b então:" & Environment.NewLine
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Aef = Ag - (b - Bef) * tw" & Environment.NewLine
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Aef = " & Math.Round(Aef, 2) & " cm²" & Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text &= "Aef = " & Math.Round(Aef, 2) & " cm²" & Environment.NewLine

                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Qa = Aef / Ag" & Environment.NewLine
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine

                Else

                    Qa = 1
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Se Bef > b então:" & Environment.NewLine
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text &= "Qa = " & Qa & Environment.NewLine

                End If
            End If
        End If

        ' Every branch above assigns Qa before it reaches this line.
        Return Qa

    End Function
#End Region

End Class
