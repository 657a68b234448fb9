' Computes a design bending resistance governed by the flange width-to-thickness slenderness of
' I-type sections, and appends a step-by-step trace of the calculation to two rich text boxes.
' FUN_FLM first derives the slenderness, its limits and the candidate moments from the section and
' material inputs. It then picks one of three resistance formulas by slenderness range. Only after
' that does it write the report, re-testing the same ranges so the printed text matches the branch
' that produced the result. The box on this form gets formulas and values, and the box on
' Form_RESUMO gets a shorter values-only subset. The exact string in Tipo decides between the
' rolled-section and welded-section formulas for the upper limit and the critical moment.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Belnetor.RichTextBoxPrintCtrl
Imports Belnetor.DataGridViewAutoFilterColumnHeader
Imports Belnetor.DataGridViewAutoFilterTextBoxColumn
Imports Belnetor.KeyboardHook
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns MRD in the same units as Z*Fy, rounded to two decimals; only the printed values are
    ''' divided by 100 and labelled KN.m. There is no As clause, so under Option Strict Off the
    ''' return type is Object holding a Double. The ByRef parameters are read but never assigned. d
    ''' is not used in the calculation.
    ''' </summary>
    Public Function FUN_FLM(ByRef E As Double, ByRef Fy As Double, ByRef W As Double, ByRef ya1 As Double, ByRef tf As Double, ByRef bf As Double, ByRef tw As Double, ByRef d As Double, ByRef Tipo As String, ByRef Z As Double, ByRef h As Double)
        ' All eight locals are Double and start at 0. When Tipo matches neither profile list,
        ' LambR, Mcr and Kc therefore stay 0.
        Dim Lamb, LambP, Kc, Mpl, LambR, Mr, Mcr, MRD As Double

        ' The two boxes are only appended to, never cleared here, so repeated calls accumulate
        ' their traces one after another.
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" & System.Environment.NewLine

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo do Momento Fletor Resistente Para Estado Limite Ultimo FLM:" & System.Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Momento Fletor Resistente Para Estado Limite Ultimo FLM:" & System.Environment.NewLine

        ' Flange slenderness is half the flange width over its thickness; for example, bf = 20 and
        ' tf = 1 give Lamb = 10. A tf of 0 makes Lamb infinite, which drops into the slender
        ' branch.
        Lamb = bf / (2 * tf)
        ' Compact limit, the same for every profile family. For example, E = 20000 and Fy = 25
        ' give 0.38 * sqrt(800) ≈ 10.75, so the Lamb = 10 example above is compact.
        LambP = 0.38 * Math.Sqrt(E / Fy)
        ' Plastic moment, used by the compact and intermediate branches.
        Mpl = Z * Fy
        ' Fy - 0.3*Fy equals 0.7*Fy, so Mr is the elastic section modulus W times 70% of yield. It
        ' is the moment the interpolation reaches at Lamb = LambR.
        Mr = (Fy - 0.3 * Fy) * W

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = bf / (2 * tf)" & System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda = " & Math.Round(Lamb, 2) & System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = 0.38 * (E / Fy)^1/2" & System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda P = " & Math.Round(LambP, 2) & System.Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " & Math.Round(Lamb, 2) & System.Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " & Math.Round(LambP, 2) & System.Environment.NewLine

        ' String matches are exact and case-sensitive. This list marks the rolled families, and
        ' the ElseIf list below marks the welded ones.
        If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Laminado" Then

            ' Rolled upper limit; with E = 20000 and Fy = 25 it is 0.83 * sqrt(20000/17.5) ≈
            ' 28.06.
            LambR = 0.83 * Math.Sqrt(E / (Fy - 0.3 * Fy))
            ' Elastic critical moment, used only when Lamb > LambR. It falls with the square of
            ' Lamb.
            Mcr = (0.69 * E / (Lamb ^ 2)) * W

        ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then

            ' Welded families use a coefficient from web slenderness h/tw. For example, h/tw = 100
            ' gives 4/10 = 0.4.
            Kc = 4 / Math.Sqrt(h / tw)

            ' Kc is clamped to [0.35, 0.76]. h/tw = 16 gives 1.0, which is raised past the cap and
            ' set to 0.76. h/tw = 196 gives about 0.286, which is set to 0.35.
            If Kc < 0.35 Then

                Kc = 0.35

            ElseIf Kc > 0.76 Then

                Kc = 0.76

            End If

            ' Dividing 0.7*Fy by Kc is the same as multiplying E by Kc. With Kc = 0.4, E = 20000
            ' and Fy = 25 this gives 0.95 * sqrt(457.14) ≈ 20.31, so a smaller Kc lowers the
            ' limit.
            LambR = 0.95 * Math.Sqrt(E / ((Fy - 0.3 * Fy) / Kc))

            ' Welded critical moment, using the clamped Kc.
            Mcr = ((0.9 * E * Kc) / Lamb ^ 2) * W

        End If

        ' The boundaries are inclusive on the lower side of each range. Lamb equal to LambP is
        ' compact, and Lamb equal to LambR is intermediate. If Lamb is NaN (bf = 0 and tf = 0),
        ' none of the three tests holds and MRD stays 0.
        If Lamb <= LambP Then

            ' Compact case: the full plastic moment divided by the resistance factor ya1. A ya1 of
            ' 0 yields an infinite MRD rather than an exception, since the math is Double.
            MRD = Math.Round(Mpl / ya1, 2)

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda <= Lambda P então:" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Compacta" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mpl = Z * Fy" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            ' Only the printed values are divided by 100. MRD itself was already rounded before
            ' this second rounding for display.
            RichTextBox_CALCULOS.Text += "Mpl = " & Math.Round(Mpl / 100, 2) & " KN.m" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = Mpl / ya1" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Compacta" & System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mpl = " & Math.Round(Mpl / 100, 2) & " KN.m" & System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

        ElseIf LambP < Lamb And Lamb <= LambR Then

            ' Linear interpolation between Mpl at LambP and Mr at LambR. With LambP = 10, LambR =
            ' 20, Lamb = 15, Mpl = 1000, Mr = 700 and ya1 = 1.1, the fraction is 0.5, so MRD =
            ' (1000 - 150) / 1.1 = 772.73.
            MRD = Math.Round(1 / ya1 * (Mpl - (Mpl - Mr) * ((Lamb - LambP) / (LambR - LambP))), 2)

        ElseIf Lamb > LambR Then

            ' Slender case uses the critical moment of whichever family matched. For an unlisted
            ' Tipo, LambR is 0, so every non-compact Lamb lands here with Mcr = 0 and MRD = 0.
            MRD = Math.Round((Mcr / ya1), 2)

        End If

        ' This second chain repeats the range tests only to write the report. The compact case was
        ' already reported above, so its branch is left empty to avoid printing it twice.
        If Lamb <= LambP Then

        ElseIf LambP < Lamb And Lamb <= LambR Then

            ' The rolled report prints LambR and every intermediate value. LambR is shown only for
            ' non-compact sections.
            If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Laminado" Then

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Tipo Perfil = I, W, HP, H então:" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lambda R = 0.83 * (E / (Fy -  0.3 * Fy))^1/2" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Seção Semicompacta" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mpl = Z * Fy" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mpl = " & Math.Round(Mpl / 100, 2) & " KN.m" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mr = (Fy - 0.3 * Fy) * W" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mr = " & Math.Round(Mr / 100, 2) & " KN.m" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Semicompacta" & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mpl = " & Math.Round(Mpl / 100, 2) & " KN.m" & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mr = " & Math.Round(Mr / 100, 2) & " KN.m" & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

            ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then

                ' Kc is recomputed from h/tw so the report can show the raw value before clamping.
                ' The clamp below reproduces the value already used for LambR and Mcr.
                Kc = 4 / Math.Sqrt(h / tw)

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Tipo Perfil = Perfil Soldado então:" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc = 4 / (h / tw)^1/2" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc = " & Math.Round(Kc, 2) & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc = " & Math.Round(Kc, 2) & System.Environment.NewLine

                ' These are the same bounds as the calculation block. The clamped value is printed
                ' only when a bound actually applies.
                If Kc < 0.35 Then

                    Kc = 0.35

                    RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Kc Minimo = " & Kc & System.Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Minimo = " & Kc & System.Environment.NewLine

                ElseIf Kc > 0.76 Then

                    Kc = 0.76

                    RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Kc Maximo = " & Kc & System.Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Maximo = " & Kc & System.Environment.NewLine

                End If

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lambda R = 0.95 * (E / (Fy - 0.3 * Fy) / Kc)^1/2" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                ' LambR was computed earlier from the clamped Kc. Only the printed text is
                ' produced here.
                RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Seção Semicompacta" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mpl = Z * Fy" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mpl = " & Math.Round(Mpl / 100, 2) & " KN.m" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mr = (Fy - 0.3 * Fy) * W" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mr = " & Math.Round(Mr / 100, 2) & " KN.m" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Semicompacta" & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mpl = " & Math.Round(Mpl / 100, 2) & " KN.m" & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mr = " & Math.Round(Mr / 100, 2) & " KN.m" & System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

            End If

        ElseIf Lamb > LambR Then

            ' In the slender case, LambR is reported per family first. The shared "Seção Esbelta"
            ' lines follow, and then the family-specific Mcr formula.
            If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Laminado" Then

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Tipo Perfil = I, W, HP, H então:" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lambda R = 0.83 * (E / (Fy -  0.3 * Fy))^1/2" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine

            ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then

                ' Same raw-then-clamped Kc reporting as in the intermediate branch, needed because
                ' Mcr for welded sections depends on it.
                Kc = 4 / Math.Sqrt(h / tw)

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se Tipo Perfil = Perfil Soldado então:" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc = 4 / (h / tw)^1/2" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kc = " & Math.Round(Kc, 2) & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc = " & Math.Round(Kc, 2) & System.Environment.NewLine

                If Kc < 0.35 Then

                    Kc = 0.35

                    RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Kc Minimo = " & Kc & System.Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Minimo = " & Kc & System.Environment.NewLine

                ElseIf Kc > 0.76 Then

                    Kc = 0.76

                    RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Kc Maximo = " & Kc & System.Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Kc Maximo = " & Kc & System.Environment.NewLine

                End If

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lambda R = 0.95 * (E / (Fy - 0.3 * Fy) / Kc)^1/2" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Math.Round(LambR, 2) & System.Environment.NewLine

            End If

            ' These lines are written for any Tipo, including an unlisted one, for which no LambR
            ' or Mcr line appears but the Mrd line below still does.
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda > Lambda R então:" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Esbelta" & System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Esbelta" & System.Environment.NewLine

            ' Formula text and Mcr are printed per family, because the two families use different
            ' constants (0.69 versus 0.9 * Kc).
            If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Laminado" Then

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mcr = ((0.69 * E) / Lambda^2) * W" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mcr = " & Math.Round(Mcr / 100, 2) & " KN.m" & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mcr = " & Math.Round(Mcr / 100, 2) & " KN.m" & System.Environment.NewLine

            ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then

                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mcr = ((0.9 * E * Kc) / Lambda^2) * W" & System.Environment.NewLine
                RichTextBox_CALCULOS.Text += System.Environment.NewLine
                RichTextBox_CALCULOS.Text += "Mcr = " & Math.Round(Mcr / 100, 2) & " KN.m" & System.Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Mcr = " & Math.Round(Mcr / 100, 2) & " KN.m" & System.Environment.NewLine

            End If

            ' The printed Mrd is the value chosen by the first chain, divided by 100 for display.
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = Mcr / ya1" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += System.Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Math.Round(MRD / 100, 2) & " KN.m" & System.Environment.NewLine

        End If

        ' Returns the unscaled MRD. Callers comparing it with applied moments must use the same
        ' units as Z*Fy, not the KN.m shown in the text.
        Return MRD

    End Function

End Class
