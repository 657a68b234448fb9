' Computes the local buckling reduction factors of a steel section and writes each step as text to
' two rich text boxes: the detailed RichTextBox_CALCULOS on this form and a shorter log on
' Form_RESUMO. FUN_Flambagem_Local_Mesa takes the flange width and thickness, E, Fy, the web ratio
' h / tw and a section type name. It returns the flange factor Qs, choosing the slenderness limit
' and the reduction formula by exact matches on that name. FUN_Flambagem_Local multiplies a
' supplied Qa by a supplied Qs, such as the one the first function returns, to give Q. Both only
' append text, so the report grows with every call and reads in the order the functions are
' called.
Partial Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns Qs rounded to two decimals, typed as Object because the Function has no As clause.
    ''' None of the ByRef arguments is assigned, so the caller's variables keep their values. E and
    ''' Fy must be in the same units, since only their ratio enters the formulas. h and tw are read
    ''' only in the welded-section branch.
    ''' </summary>
    Public Function FUN_Flambagem_Local_Mesa(ByRef bf1 As Double, ByRef tf As Double, ByRef Tipo As String, ByRef E As Double, ByRef Fy As Double, ByRef d As Double, ByRef tw As Double, ByRef h As Double)

        Dim bf As Double
        Dim Lambda_AL As Double
        Dim Lambda_ALLimite As Double
        Dim Qs As Double
        Dim kc As Double

        'SEÇÃO I: VERIFICAÇÃO - FLAMBAGEM LOCAL - MESAS
        RichTextBox_CALCULOS.Text += Environment.NewLine
        ' Nothing here clears either box, so the text of earlier calls stays above this section.
        RichTextBox_CALCULOS.Text += ("======================================================") + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine

        ' Only the heading depends on whether TabPage_PILAR is the selected tab; the calculation
        ' below is the same in both cases.
        If TabControl.SelectedTab Is TabPage_PILAR Then

            RichTextBox_CALCULOS.Text += "Cálculo do Elemento AL - (Qs):" + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Elemento AL - (Qs):" + Environment.NewLine
        Else
            RichTextBox_CALCULOS.Text += "Cálculo da Flambagem Local da Mesa - (Qs):" + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Flambagem Local da Mesa - (Qs):" + Environment.NewLine
        End If

        'Período - Verificação da Flambagem Local das Mesas

        If Tipo <> "Cantoneira Abas Iguais" And Tipo <> "Perfil U" Then

            ' For every type except equal-leg angle and U section, the width used is half of bf1;
            ' for example, bf1 = 20 cm gives bf = 10 cm.
            bf = bf1 / 2

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Para Perfis Tipo: I, W, HP, H, CS, CVS, VS") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("bf = bf / 2") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("bf = ") + CStr(System.Math.Round(bf, 2)) + " cm" + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("bf = ") + CStr(System.Math.Round(bf, 2)) + " cm" + Environment.NewLine

        Else

            ' Equal-leg angles and U sections use bf1 whole. In this case only the summary box
            ' gets a bf line; the detailed box shows no bf step.
            bf = bf1
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("bf = ") + CStr(System.Math.Round(bf, 2)) + " cm" + Environment.NewLine

        End If

        ' Slenderness of the flange, compared below with a limit that depends on Tipo; bf = 10 and
        ' tf = 0.6 give 16.67.
        Lambda_AL = bf / tf

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += ("Lambda AL = bf / tf") + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += ("Lambda AL = ") + CStr(Math.Round(Lambda_AL, 2)) + Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += ("Lambda AL = ") + CStr(Math.Round(Lambda_AL, 2)) + Environment.NewLine

        ' The limit is picked by exact string matches on Tipo. If Tipo matches none of the listed
        ' names, Lambda_ALLimite keeps its default 0, so a positive Lambda_AL goes to the
        ' reduction part, where no formula matches either, and the function returns 0.
        If Tipo = "Cantoneira Abas Iguais" Then

            '4.2.Q - p.63
            Lambda_ALLimite = 0.45 * Math.Sqrt(E / Fy)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Para elementos do Grupo 3: ") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Abas de cantoneiras simples.") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Lambda AL Limite = 0.45 * (E / Fy)^1/2") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Lambda AL Limite = ") + CStr(Math.Round(Lambda_ALLimite, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Lambda AL Limite = ") + CStr(Math.Round(Lambda_ALLimite, 2)) + Environment.NewLine

        ElseIf Tipo = "Perfil U" Or Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" _
                Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Laminado" Then

            '4.2.Q - p.65
            Lambda_ALLimite = 0.56 * Math.Sqrt(E / Fy)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Para elementos do Grupo 4: ") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Mesas de seções I,H,T ou U laminadas.") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Lambda AL Limite = 0.56 * (E / Fy)^1/2") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Lambda AL Limite = ") + CStr(Math.Round(Lambda_ALLimite, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Lambda AL Limite = ") + CStr(Math.Round(Lambda_ALLimite, 2)) + Environment.NewLine

        ElseIf Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Or Tipo = "Custom Perfil I Soldado" Then

            '4.2.Q - p.73
            kc = 4 / Math.Sqrt(h / tw)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Para elementos do Grupo 5: ") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Mesas de seções I,H,T ou U soldadas.") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("kc = 4 / ((h / tw)^1/2)") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("kc = ") + CStr(Math.Round(kc, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("kc = ") + CStr(Math.Round(kc, 2)) + Environment.NewLine

            ' kc = 4 / sqrt(h / tw) is held between 0.35 and 0.76 before use. For example, h / tw
            ' = 100 gives 0.4, which is kept; h / tw = 200 gives 0.28, raised to 0.35; h / tw = 16
            ' gives 1.0, lowered to 0.76. The clamped value is printed unrounded and is reused by
            ' the welded reduction formulas further down.
            If kc < 0.35 Then
                kc = 0.35

                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += ("kc Minimo = ") + CStr(kc) + Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += ("kc Minimo = ") + CStr(kc) + Environment.NewLine


            ElseIf kc > 0.76 Then
                kc = 0.76

                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += ("kc Maximo = ") + CStr(kc) + Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += ("kc Maximo = ") + CStr(kc) + Environment.NewLine

            End If

            ' Dividing Fy by kc is the same as multiplying E by kc. With E = 20000, Fy = 25 and kc
            ' = 0.4, the limit is 0.64 * sqrt(320), about 11.45.
            Lambda_ALLimite = 0.64 * Math.Sqrt(E / (Fy / kc))

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Lambda AL Limite = 0.64 * (E / (Fy / kc))^1/2") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Lambda AL Limite = ") + CStr(Math.Round(Lambda_ALLimite, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Lambda AL Limite = ") + CStr(Math.Round(Lambda_ALLimite, 2)) + Environment.NewLine

        End If

        ' A slenderness equal to the limit still counts as within it and gives Qs = 1, meaning no
        ' reduction.
        If Lambda_AL <= Lambda_ALLimite Then

            Qs = 1

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Se Lambda AL <= Lambda AL Limite então:") + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine

        Else

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += ("Se Lambda AL > Lambda AL Limite então:") + Environment.NewLine

            ' The formula is chosen again from Tipo using the same name groups as the limit, so a
            ' type matched above reaches its own group here.
            If Tipo = "Cantoneira Abas Iguais" Then

                ' For angles, the linear reduction covers 0.45 to 0.91 times sqrt(E / Fy); with E
                ' / Fy = 800 that is about 12.73 to 25.74. At exactly 0.91 this branch wins
                ' because it tests <=, so the >= in the next branch only applies above that point.
                If Lambda_AL > 0.45 * Math.Sqrt(E / Fy) And Lambda_AL <= 0.91 * Math.Sqrt(E / Fy) Then

                    '4.2.Q - c - p.64
                    Qs = 1.34 - 0.76 * Lambda_AL * Math.Sqrt(Fy / E)

                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Se Lambda AL > (0.45 * (E / Fy)^1/2) e Lambda AL <= (0.91 * (E / Fy)^1/2) então: ") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = 1.34 - 0.76 * Lambda AL * (Fy / E)^1/2") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
                ElseIf Lambda_AL >= 0.91 * Math.Sqrt(E / Fy) Then

                    '4.2.Q - d - p.64
                    Qs = 0.53 * E / (Fy * (bf / tf) ^ (2))

                    ' bf / tf equals Lambda_AL, so the elastic formula falls with its square; for
                    ' example, Lambda_AL = 30 gives 0.53 * 20000 / (25 * 900), about 0.47.
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Se Lambda AL > (0.91 * (E / Fy)^1/2) então: ") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = (0.53 * E) / (Fy * (bf / tf)^2)") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine


                End If

            ElseIf Tipo = "Perfil U" Or Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" _
            Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Laminado" Then

                ' Rolled sections use 0.56 to 1.03 times sqrt(E / Fy). With E = 20000, Fy = 25 and
                ' Lambda_AL = 16.67, the value lies between 15.84 and 29.13, so Qs = 1.415 - 0.74
                ' * 16.67 * 0.03536, about 0.98.
                If Lambda_AL > 0.56 * Math.Sqrt(E / Fy) And Lambda_AL <= 1.03 * Math.Sqrt(E / Fy) Then

                    '4.2.Q - c - p.66
                    Qs = 1.415 - 0.74 * Lambda_AL * Math.Sqrt(Fy / E)

                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Se Lambda AL > (0.56 * (E / Fy)^1/2) e Lambda AL <= (1.03 * (E / Fy)^1/2) então: ") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = 1.415 - 0.74 * Lambda AL * (Fy / E)^1/2") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine

                ElseIf Lambda_AL > 1.03 * Math.Sqrt(E / Fy) Then

                    '4.2.Q - d - p.66
                    Qs = (0.69 * E) / (Fy * (bf / tf) ^ (2))

                    ' Above 1.03 * sqrt(E / Fy), the elastic formula uses the squared slenderness
                    ' with coefficient 0.69.
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Se Lambda AL > (1.03 * (E / Fy)^1/2): ") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = (0.69 * E) / (Fy * (bf / tf)^2)") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine

                End If

            ElseIf Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Or Tipo = "Custom Perfil I Soldado" Then

                'Mesas: Soldadas - 4.2.Q - p.74
                Dim Lambda_AL_1 As Double
                Dim Lambda_AL_2 As Double

                'OBSERVAÇÃO: o Kc já foi verificado no incio do procedimento.
                '4.2.Q - c.5 - p.75
                Lambda_AL_1 = 0.64 * Math.Sqrt(E / (Fy * kc))
                ' Upper end of the linear band for welded flanges, equal to 1.17 * sqrt(E * kc /
                ' Fy) (about 20.93 for kc = 0.4). The lower end is Lambda_ALLimite, computed above
                ' with the same clamped kc.
                Lambda_AL_2 = 1.17 * Math.Sqrt(E / (Fy / kc))

                ' For finite values, the first test repeats the outer check that led here, so
                ' Lambda_AL_2 decides between the linear and the elastic formula.
                If Lambda_AL > Lambda_ALLimite And Lambda_AL <= Lambda_AL_2 Then

                    '4.2.Q - c.5 - p.75
                    Qs = 1.415 - 0.65 * Lambda_AL * Math.Sqrt(Fy / (kc * E))

                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Se Lambda AL > 0.64 * (E / (Fy / kc))^1/2 e Lambda AL <= 1.17 * (E / (Fy / kc))^1/2 então: ") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = 1.415 - 0.65 * Lambda AL * (Fy / (kc * E))^1/2") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine

                ElseIf Lambda_AL > Lambda_AL_2 Then

                    '4.2.Q - d - p.75
                    Qs = (0.9 * E * kc) / (Fy * (bf / tf) ^ (2))

                    ' Beyond Lambda_AL_2 the elastic formula grows with kc; for example, Lambda_AL
                    ' = 25 and kc = 0.4 give 0.9 * 20000 * 0.4 / (25 * 625), about 0.46.
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Se Lambda AL > 1.17 * (E / Fy)^1/2 * kc^1/2 então: ") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = (0.9 * E * kc) / (Fy * (bf / tf)^2)") + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += ("Qs = ") + CStr(Math.Round(Qs, 2)) + Environment.NewLine

                End If
            End If

        End If

        ' Rounding here makes the returned Qs equal to the two-decimal value printed above, so any
        ' product built from it uses the displayed figure.
        Qs = Math.Round(Qs, 2)

        Return Qs

    End Function
    ''' <summary>
    ''' Q is Qa * Qs rounded to two decimals before it is printed or returned; for example, Qa =
    ''' 0.95 and Qs = 0.98 give 0.931, shown and returned as 0.93. Like the flange function, this
    ''' returns Object, leaves its ByRef arguments unchanged and only appends to both text boxes.
    ''' </summary>
    Public Function FUN_Flambagem_Local(ByRef Qa As Double, ByRef Qs As Double)

        Dim Q As Double = Math.Round((Qa * Qs), 2)

        'SEÇÃO I: VERIFICAÇÃO - FLAMBAGEM LOCAL
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += ("======================================================") + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += ("Cálculo da Flambagem Local - (Q):") + Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += ("Cálculo da Flambagem Local - (Q):") + Environment.NewLine
        ' The blank line before the formula goes only to the detailed box; the summary receives
        ' just the heading and the result.
        RichTextBox_CALCULOS.Text += Environment.NewLine

        RichTextBox_CALCULOS.Text += ("Q = Qa * Qs") + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += ("Q = ") + CStr(Q) + Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += ("Q = ") + CStr(Q) + Environment.NewLine

        Return Q
    End Function


End Class
