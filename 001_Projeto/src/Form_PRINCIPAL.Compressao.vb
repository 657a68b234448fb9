Imports System.Math
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

#Region "VARIAVEIS GLOBAIS"

#End Region

#Region "FUNCOES COMPRESSAO"
    ''' <summary>
    ''' Runs the whole column check and appends each step to RichTextBox_CALCULOS without clearing
    ''' it first. Inputs must share one unit system. The report prints cm, cm² and KN, so E and Fy
    ''' are in kN/cm² and Ag in cm², which makes Nrd come out in kN. With no As clause the return
    ''' type is Object: the rounded Nrd when L &lt;= Lmax, otherwise 0.
    ''' </summary>
    Function FUN_Nrd_Compressao(ByRef K As Double, _
                                ByRef L As Double, _
                                ByRef rmin As Double, _
                                ByRef h As Double, _
                                ByRef Tipo As String, _
                                ByRef E As Double, _
                                ByRef Fy As Double, _
                                ByRef Ag As Double, _
                                ByVal bf As Double, _
                                ByRef tf As Double, _
                                ByRef d As Double, _
                                ByRef tw As Double)

        ' Aef and Bef are set only when the web is slender enough to need a reduction. On every
        ' other path they keep the default 0 and are never printed. The body never assigns any
        ' ByRef parameter, so the caller's variables come back unchanged. Only bf, which is ByVal,
        ' is altered, and only locally.
        Dim Aef As Double
        Dim Bef As Double
        ' kc gets a value only in the welded branch of the flange-limit step. It is read again
        ' only in the welded branch of the Qs step, so no other type ever sees its default 0.
        Dim kc As Double
        Dim Lambda_AA As Double
        Dim Lambda_AA_lim As Double
        Dim Lambda_AL As Double
        Dim Lambda_AL_lim As Double
        Dim Lambda_0 As Double
        Dim chi As Double
        ' On the L <= Lmax path, Qa is assigned on every branch: 1 for the angle, 1 within the
        ' limit, Aef / Ag after a reduction, or 1 when Bef exceeds h. The product Qa * Qs
        ' therefore depends only on whether Qs was reached.
        Dim Qa As Double
        Dim Qs As Double
        Dim Q As Double
        ' Nrd is what both Return statements hand back, boxed as Object. It is assigned only at
        ' the final step of the L <= Lmax path.
        Dim Nrd As Double

        ' This is the length at which K * L / rmin reaches 200. Example: rmin 2.5 cm and K 1 give
        ' 500 cm. The value is rounded to 2 decimals before the comparison with L. K and rmin must
        ' be nonzero, because Double division by zero yields Infinity or NaN instead of throwing.
        Dim Lmax As Double = Round((200 * rmin) / K, 2)

        ' Every append rebuilds the whole Text string, and the order of the appends sets the order
        ' of the report.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        ' This same separator string opens and closes each section of the report (slenderness,
        ' web, flange, Q, global buckling, resistance). This lets a reader of the text box split
        ' the appended output into blocks.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cálculo do Indice Limite de Esbeltez:" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        ' The 200 printed here is a literal in the text, separate from the 200 inside the Lmax
        ' expression. The same holds for every formula string below. Changing a coefficient in a
        ' calculation does not change its printed formula, so both must be edited together.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Indice de Esbeltez Maximo = 200" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lmax = (200 * rmin) / K" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        ' Concatenating a Double with & formats it with the current culture. The decimal separator
        ' in the report therefore follows the machine's regional settings. Math.Round, used
        ' throughout, rounds exact midpoints to the even digit by default.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lmax = " & Lmax & " cm" & Environment.NewLine

        ' Unrounded L is compared with the rounded Lmax, and equality passes. Example: K 1 and
        ' rmin 2.5 give Lmax 500, so L 500 proceeds and L 500.01 falls to the rejection branch.
        ' With K 0.65 and rmin 2.5, Lmax is 769.23. An L of 769.231 is rejected even though K * L
        ' / rmin exceeds 200 only in the fourth decimal.
        If L <= Lmax Then
            ' The slenderness is rounded to 2 decimals, and that rounded value is what feeds
            ' Lambda_0.
            Dim K_L_r As Double = Round((K * L) / rmin, 2)

            ' Example for the value printed below: K 1, L 250 and rmin 2.5 give K_L_r = 100.00.
            ' This is the figure used in the Lambda_0 example further down.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se L <= Lmax Então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Limite Indice Esbeltez = (K * L) / rmin" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Limite Indice Esbeltez = " & K_L_r & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cálculo da Flambagem Local da Alma:" & Environment.NewLine

            ' This is computed for every type but read only in the non-angle branch; equal-leg
            ' angles always get Qa = 1.
            Lambda_AA = h / tw

            ' Tipo is matched against exact literals here and again in the flange steps. Renaming
            ' a section type means changing every comparison. A spelling that matches none of them
            ' is handled as a non-angle web and as a halved flange.
            If Tipo = "Cantoneira Abas Iguais" Then
                Qa = 1

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Para Tipo igual à Cantoneira Abas Iguais então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qa = " & Qa & Environment.NewLine
            Else
                ' Example: E 20000 and Fy 25 give (E / Fy)^1/2 = 28.28, so the limit is 1.49 *
                ' 28.28 = 42.14.
                Lambda_AA_lim = 1.49 * Sqrt(E / Fy)

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Para Todos os Perfis Exceto Cantoneira de Abas Iguais:" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AA = h / tw" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AA = " & Round(Lambda_AA, 2) & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AA Limite = 1.49 * (E / Fy)^1/2" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AA Limite = " & Round(Lambda_AA_lim, 2) & Environment.NewLine

                ' Equality counts as compact, so a web exactly at the limit keeps Qa = 1 and skips
                ' the effective-width step.
                If Lambda_AA <= Lambda_AA_lim Then
                    Qa = 1

                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AA <= Lambda AA Limite então:" & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qa = " & Qa & Environment.NewLine
                Else
                    ' Example: tw 0.5, E 20000, Fy 25 and h 25 give Lambda_AA 50, above the 42.14
                    ' limit. Bef is 1.92 * 0.5 * 28.28 * (1 - 0.34 / 50 * 28.28) = 27.15 * 0.8077
                    ' = 21.93 cm. The unrounded Bef is used in the comparison and in Aef; only the
                    ' printout is rounded.
                    Bef = 1.92 * tw * Sqrt(E / Fy) * (1 - (0.34 / Lambda_AA) * Sqrt(E / Fy))

                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AA > Lambda AA Limite então:" & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Bef = 1.92 * Tw * Math.Sqrt(E / Fy) * (1 - (0.34 / Lambda_AA) * Math.Sqrt(E / Fy))" & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Bef = " & Round(Bef, 2) & " cm" & Environment.NewLine

                    'Atenção
                    If Bef <= h Then
                        ' The width beyond Bef is treated as ineffective and its area, (h - Bef) *
                        ' tw, is removed from Ag. Qa is rounded to 2 decimals.
                        Aef = Ag - (h - Bef) * tw

                        ' Continuing the example: Ag 20 gives Aef = 20 - (25 - 21.93) * 0.5 =
                        ' 18.47. Qa is then 18.47 / 20 = 0.92, and that value enters Q.
                        Qa = Round(Aef / Ag, 2)

                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        ' The report text names the web width b, while the value compared and
                        ' subtracted in the code is h.
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Bef <= b então:" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Aef = Ag - (b - Bef) * tw" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Aef = " & Round(Aef, 2) & " cm²" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qa = Aef / Ag" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qa = " & Qa & Environment.NewLine
                    Else
                        ' An effective width larger than the element width means the full element
                        ' counts, so there is no reduction.
                        Qa = 1

                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Bef > b então:" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qa = " & Qa & Environment.NewLine
                    End If
                End If
            End If

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cálculo da Flambagem Local da Mesa:" & Environment.NewLine

            ' Both comparisons are always evaluated. Every Tipo other than the equal-leg angle and
            ' the U is halved here, including a name that none of the later branches recognise.
            If Tipo <> "Cantoneira Abas Iguais" And Tipo <> "Perfil U" Then
                ' bf is ByVal, so only this call's copy is halved. Only the I, H, W and welded
                ' types are halved; the angle and U keep the full width.
                bf = bf / 2

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Para Perfis Tipo I, W, HP, H, CS, CVS, VS" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "bf = bf / 2" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "bf = " & Round(bf, 2) & " cm" & Environment.NewLine
            End If

            Lambda_AL = bf / tf

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL = bf / tf" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL = " & Round(Lambda_AL, 2) & Environment.NewLine

            ' The three groups of names do not overlap, so at most one limit branch runs. The same
            ' three groups are repeated in the Qs step, and that step must stay in step with this
            ' one.
            If Tipo = "Cantoneira Abas Iguais" Then
                ' Example: with (E / Fy)^1/2 = 28.28 the limit is 12.73.
                Lambda_AL_lim = 0.45 * Sqrt(E / Fy)

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Para Perfis Tipo Cantoneira de Abas Iguais" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL Limite = 0.45 * (E / Fy)^1/2" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL Limite = " & Round(Lambda_AL_lim, 2) & Environment.NewLine
            ElseIf Tipo = "Perfil U" Or Tipo = "Perfil I" Or _
            Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or _
            Tipo = "Perfil W Tipo H" Then
                ' Example: with (E / Fy)^1/2 = 28.28 the limit is 15.84.
                Lambda_AL_lim = 0.56 * Sqrt(E / Fy)

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Para Perfis Tipo Laminados" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL Limite = 0.56 * (E / Fy)^1/2" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL Limite = " & Round(Lambda_AL_lim, 2) & Environment.NewLine
            ElseIf Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or _
            Tipo = "Perfil VS" Or Tipo = "Custom Perfil I Soldado" Then
                ' Example: h / tw = 40 gives kc = 4 / 6.32 = 0.632, which lies inside the bounds.
                ' h / tw = 200 gives 0.283, which is raised to 0.35, and h / tw = 16 gives 1.0,
                ' which is cut to 0.76.
                kc = 4 / Sqrt(h / tw)

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Para Perfis Tipo Soldados" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "kc = 4 / ((h / tw)^1/2)" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "kc = " & Round(kc, 2) & Environment.NewLine

                ' Both bounds are inclusive: kc exactly 0.35 or 0.76 is left as is and no extra
                ' line is printed. The unclamped kc has already been printed above, so a clamped
                ' case shows both values in the report.
                If kc < 0.35 Then
                    kc = 0.35

                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "kc Minimo = " & kc & Environment.NewLine
                ElseIf kc > 0.76 Then
                    kc = 0.76

                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                    RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "kc Maximo = " & kc & Environment.NewLine
                End If

                ' Example: kc 0.632 and (E / Fy)^1/2 = 28.28 give 0.64 * 28.28 * 0.795 = 14.39.
                Lambda_AL_lim = 0.64 * Sqrt(E / Fy) * Sqrt(kc)

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL Limite = 0.64 * (E / Fy)^1/2 * kc^1/2" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda AL Limite = " & Round(Lambda_AL_lim, 2) & Environment.NewLine
            End If

            ' If Tipo equals none of the names tested above, Lambda_AL_lim stays 0 and none of the
            ' Qs branches below runs. Qs then stays 0, so Q and Nrd come out 0.
            If Lambda_AL <= Lambda_AL_lim Then
                ' A flange exactly at its limit counts as non-slender and gets no reduction.
                Qs = 1

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Labda AL <= Lambda AL Limite:" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = " & Round(Qs, 2) & Environment.NewLine
            Else
                ' This heading is printed before the type is tested. For a Tipo outside the three
                ' groups it is the last flange line written, and Qs stays 0.
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AL > Lambda AL Limite:" & Environment.NewLine

                If Tipo = "Cantoneira Abas Iguais" Then
                    ' With (E / Fy)^1/2 = 28.28, this threshold is 25.73. Example: Lambda_AL 20
                    ' falls between 12.73 and 25.73 and gives Qs = 1.34 - 0.76 * 20 / 28.28 =
                    ' 0.80.
                    If Lambda_AL <= 0.91 * Sqrt(E / Fy) Then
                        ' At the limit 0.45 * (E / Fy)^1/2 this gives 1.34 - 0.342, about 1.00. At
                        ' 0.91 * (E / Fy)^1/2 it gives 0.648, against 0.640 from the other
                        ' formula, so the steps stay close.
                        Qs = 1.34 - 0.76 * Lambda_AL * (1 / Sqrt(E / Fy))

                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AL <= (0.91 * (E / Fy)^1/2): " & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = 1.34 - 0.76 * Lambda AL * (1 / (E / Fy)^1/2)" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = " & Round(Qs, 2) & Environment.NewLine
                    Else
                        ' bf / tf here equals Lambda_AL, which is already based on the halved
                        ' width for the I, H and welded types.
                        Qs = (0.53 * E) / (Fy * (bf / tf) ^ 2)

                        ' Example: Lambda_AL 30, above 25.73, gives Qs = 0.53 * 20000 / (25 * 900)
                        ' = 0.47.
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AL > (0.91 * (E / Fy)^1/2): " & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = (0.53 * E) / (Fy * (bf / tf)^2)" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = " & Round(Qs, 2) & Environment.NewLine
                    End If
                ElseIf Tipo = "Perfil U" Or Tipo = "Perfil I" Or _
               Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or _
               Tipo = "Perfil W Tipo H" Then
                    ' With (E / Fy)^1/2 = 28.28, this threshold is 29.13. Example: Lambda_AL 20
                    ' gives Qs = 1.415 - 0.74 * 20 / 28.28 = 0.89.
                    If Lambda_AL <= 1.03 * Sqrt(E / Fy) Then
                        ' At 0.56 * (E / Fy)^1/2 this gives about 1.00. At 1.03 * (E / Fy)^1/2 it
                        ' gives 0.653, against 0.650 from the elastic formula.
                        Qs = 1.415 - 0.74 * Lambda_AL * (1 / Sqrt(E / Fy))

                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AL <= (1.03 * (E / Fy)^1/2): " & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = 1.415 - 0.74 * Lambda AL * (1 / (E / Fy)^1/2)" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = " & Round(Qs, 2) & Environment.NewLine
                    Else
                        ' Example: Lambda_AL 35, above 29.13, gives Qs = 0.69 * 20000 / (25 *
                        ' 1225) = 0.45. The (bf / tf) ^ 2 binds before the multiplication by Fy
                        ' because ^ has higher precedence.
                        Qs = (0.69 * E) / (Fy * (bf / tf) ^ 2)

                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AL > (1.03 * (E / Fy)^1/2): " & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = (0.69 * E) / (Fy * (bf / tf)^2)" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = " & Round(Qs, 2) & Environment.NewLine
                    End If
                ElseIf Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or _
                Tipo = "Perfil VS" Or Tipo = "Custom Perfil I Soldado" Then
                    ' This threshold uses the clamped kc. Example: kc 0.632 and (E / Fy)^1/2 =
                    ' 28.28 give 1.17 * 28.28 * 0.795 = 26.30.
                    If Lambda_AL <= 1.17 * (Sqrt(E / Fy) * Sqrt(kc)) Then
                        ' kc is assigned only in the welded branch of the limit step, and only
                        ' welded types reach here, so kc is always set at this point.
                        Qs = 1.415 - 0.65 * Lambda_AL * (1 / Sqrt(E / Fy)) * (1 / Sqrt(kc))

                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AL <= 1.17 * (E / Fy)^1/2 * kc^1/2: " & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = 1.415 - 0.65 * Lambda AL * (1 /(E / Fy)^1/2) * (1/(kc^1/2))" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = " & Round(Qs, 2) & Environment.NewLine
                    Else
                        ' Example: Lambda_AL 30 with kc 0.632 gives Qs = 0.9 * 20000 * 0.632 / (25
                        ' * 900) = 0.51. Qs itself is not rounded; only its printout is.
                        Qs = (0.9 * E * kc) / (Fy * (bf / tf) ^ 2)

                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda AL > 1.17 * (E / Fy)^1/2 * kc^1/2: " & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = (0.9 * E * kc) / (Fy * (bf / tf)^2)" & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Qs = " & Round(Qs, 2) & Environment.NewLine
                    End If
                End If
            End If

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cálculo da Flambagem Local:" & Environment.NewLine

            ' Q is rounded to 2 decimals before it enters Lambda_0 and Nrd.
            Q = Round(Qa * Qs, 2)

            ' Example: Qa 0.92 and Qs 0.89 give Q = 0.8188, stored and printed as 0.82. An unknown
            ' Tipo gives Qs 0 and so Q 0 here. That makes Lambda_0 0, and it then takes the chi =
            ' 1 branch below.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Q = Qa * Qs" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Q = " & Q & Environment.NewLine

            ' This uses the rounded K_L_r and Q, not the exact values. Example: K_L_r 100, Q 1, Fy
            ' 25, E 20000 gives 100 * (25 / 197392)^0.5 = 1.125.
            Lambda_0 = K_L_r * Sqrt((Q * Fy) / (PI ^ 2 * E))

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cálculo da Flambagem Global:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda 0 = Lambda * ((Q * Fy) / (PI^2 * E))^1/2" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda 0 = " & Round(Lambda_0, 2) & Environment.NewLine

            ' Equality uses the exponential curve, so Lambda_0 exactly 1.5 gives chi about 0.390
            ' rather than the second formula.
            If Lambda_0 <= 1.5 Then
                ' The two curves meet near 0.39 at Lambda 0 = 1.5 (0.658^2.25 is about 0.390 and
                ' 0.877 / 2.25 is about 0.390). Example: Lambda 0 1.125 gives chi 0.589. chi is
                ' kept to 4 decimals but printed to 2.
                chi = Round(0.658 ^ (Lambda_0 ^ 2), 4)

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda 0 <= 1.5 então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "x = 0.658^((Lambda 0)^2)" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "x = " & Round(chi, 2) & Environment.NewLine
            Else
                ' ^ binds before /, so this is 0.877 divided by Lambda_0 squared. Example:
                ' Lambda_0 2.5 gives 0.877 / 6.25 = 0.1403.
                chi = Round(((0.877 / Lambda_0 ^ 2)), 4)

                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda 0 > 1.5 então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "x = 0.877 / ((Lambda 0)^2)" & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "x = " & Round(chi, 2) & Environment.NewLine
            End If

            ' ya1 comes from the class field, not from a parameter, so it must be set before the
            ' call; a zero ya1 gives Infinity. Example: chi 0.589, Q 1, Fy 25, Ag 20, ya1 1.1
            ' gives 0.589 * 1 * 25 * 20 / 1.1 = 267.7 kN.
            Nrd = Round((chi * Q * Fy * Ag) / ya1, 2)

            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cálculo da Resistência a Compressão:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Nrd = (x * Q * Fy * Ag) / Ya1" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            ' The printed Nrd is the same rounded value that is returned, so the report and the
            ' caller agree to 2 decimals.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Nrd = " & Nrd & " KN" & Environment.NewLine

            ' Returning here ends the function. None of the rejection lines below are written on
            ' this path.
            Return Nrd
        Else
            ' This branch skips every local and global buckling step, so the report shows only the
            ' Lmax section followed by the rejection text.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se L > Lmax Então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "O Comprimento (L) Está Maior Que o Limite!!!" & Environment.NewLine

            ' The dialog blocks until the user closes it. This path appends no Nrd to the report
            ' and returns Nrd unassigned (zero).
            MsgBox("Comprimento Maior que o Limite")
            ' The caller receives 0 both here and for an unknown Tipo on the other path. A zero
            ' result alone does not show which of the two happened.
            Return Nrd
        End If
    End Function
#End Region

End Class
