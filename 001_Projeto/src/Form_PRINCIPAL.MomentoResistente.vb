' Computes the design resisting bending moment of an I-section at the ultimate limit state and
' writes a step-by-step calculation report into RichTextBox_CALCULOS as it goes. Web local
' buckling (FLA) is checked first, and its classification chooses the route. A compact or
' semicompact web goes on to flange local buckling (FLM) and, when Contencao_Lateral is 0,
' lateral-torsional buckling (FLT) with a Cb factor. A slender web takes the annex H route
' instead: it checks ar and h/tw limits, then computes tension-flange yielding, flange buckling
' with Kpg, and FLT through FUN_FLT_Esbelta. The three results are held in FLA_Mrd, FLM_Mrd and
' FLT_Mrd, and the smallest one that applies is returned.
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

#Region "//  MRD  // ESTADO LIMITE ÚLTIMO"

    ''' <summary>
    ''' Reads section properties (Z, W, h, bf, tw, I, R), material (E, Fy), the resistance factor
    ''' ya1, unbraced length Lb, the four moments Mmax, Ma, Mb and Mc, and the profile family string
    ''' Tipo. None of these parameters is assigned, so ByRef passes nothing back. tf and d are not
    ''' in the list and are resolved outside it. With no As clause the declared return type is
    ''' Object, and the value returned is the Double Mrd. Contencao_Lateral is compared only with 0
    ''' and 1; any other value leaves Mrd unassigned, and the function returns 0.
    ''' </summary>
    Function FUN_Mrd(ByRef Contencao_Lateral As Integer, ByRef E As Double, ByRef Fy As Double, ByRef W As Double, ByRef Z As Double, _
                     ByRef ya1 As Double, ByRef h As Double, ByRef bf As Double, ByRef tw As Double, ByRef Tipo As String, ByRef Mmax As Double, ByRef Ma As Double, _
                     ByRef Mb As Double, ByRef Mc As Double, ByRef Lb As Double, ByRef R As Double, ByRef I As Double)

        'CÁLCULOS FLÂMBAGEM LOCAL DA ALMA (FLA)
        Dim FLA_Classificacao As String = ""
        ' FLA_lambda is the web slenderness h/tw, placed against the bounds lambdaP and lambdaR to
        ' pick one of three classifications.
        Dim FLA_lambda As Double
        Dim FLA_lambdaP As Double
        Dim FLA_lambdaR As Double
        Dim FLA_Mpl As Double
        Dim FLA_Mr As Double
        ' FLA_Mrd starts at 0 and stays 0 when the web is slender and the annex rejects the
        ' profile; the final comparison then selects that 0.
        Dim FLA_Mrd As Double

        ' Every report line is appended to the existing Text and nothing here clears it, so
        ' successive calls pile their reports one after another.
        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

        Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

        Me.RichTextBox_CALCULOS.Text &= "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLA:" & System.Environment.NewLine

        'Identifica o Tipo de seção para o perfil escolhido
        FLA_lambda = h / tw
        ' Worked example with E = 20000 and Fy = 25: sqrt(E / Fy) = sqrt(800) = 28.28, so lambdaP
        ' = 106.35 and lambdaR (next line) = 161.22. A web with h/tw = 120 is therefore
        ' semicompact.
        FLA_lambdaP = 3.76 * Math.Sqrt(E / Fy)
        FLA_lambdaR = 5.7 * Math.Sqrt(E / Fy)

        'Momento Fletor Plástico
        FLA_Mpl = Z * Fy
        'Momento de Escoamento
        FLA_Mr = W * Fy

        ' Mpl and Mr are in the units of Z * Fy. The report divides them by 100 to label them
        ' kN.m, while the Mrd values kept for the final choice stay undivided.
        If FLA_lambda <= FLA_lambdaP Then
            FLA_Classificacao = "Compacta"
            ' A compact web takes the full plastic moment over ya1, unrounded; the FLM results
            ' below are rounded to 2 decimals instead.
            FLA_Mrd = FLA_Mpl / ya1

            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

            Me.RichTextBox_CALCULOS.Text &= "Lambda = h / tw" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(FLA_lambda, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda P = 3.76 * (E / Fy)^1/2" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(FLA_lambdaP, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Se Lambda <= Lambda P então:" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Seção Compacta" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mpl = Z * Fy" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            ' Here the value is divided by 100 before rounding, giving at most 2 decimals. The
            ' semicompact branch rounds first and divides afterwards, so 1234.56 / 100 prints as
            ' 12.3456.
            Me.RichTextBox_CALCULOS.Text &= "Mpl = " & Math.Round(FLA_Mpl / 100, 2) & " KN.m" & System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mrd = Mpl / ya1" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLA_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()

        ElseIf FLA_lambdaP < FLA_lambda And FLA_lambda <= FLA_lambdaR Then
            FLA_Classificacao = "Semicompacta"
            ' Linear interpolation from Mpl at lambdaP to Mr at lambdaR, divided by ya1. Example:
            ' Mpl = 1000, Mr = 800, lambda halfway gives 1000 - 200 * 0.5 = 900, and with ya1 =
            ' 1.1 the result is 818.18. At lambda = lambdaP it equals the compact result.
            FLA_Mrd = (1 / ya1) * (FLA_Mpl - (FLA_Mpl - FLA_Mr) * ((FLA_lambda - FLA_lambdaP) / (FLA_lambdaR - FLA_lambdaP)))

            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

            Me.RichTextBox_CALCULOS.Text &= "Lambda = h / tw" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(FLA_lambda, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda P = 3.76 * (E / Fy)^1/2" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(FLA_lambdaP, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda R = 5.7 * (E / Fy)^1/2" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLA_lambdaR, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Se Lambda P < Lambda e Lambda <= Lambda R então:" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Seção Semicompacta" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mpl = Z * Fy" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mpl = " & Math.Round(FLA_Mpl, 2) / 100 & " KN.m" & System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mr = W * Fy" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mr = " & Math.Round(FLA_Mr, 2) / 100 & " KN.m" & System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mrd = (1 / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLA_Mrd, 2) / 100 & " KN.m" & System.Environment.NewLine()

        ElseIf FLA_lambda > FLA_lambdaR Then
            ' A slender web assigns no FLA_Mrd here. This classification sends execution to the
            ' annex branch below, which sets FLA_Mrd only if its ar and h/tw checks pass.
            FLA_Classificacao = "Esbelta"

            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

            Me.RichTextBox_CALCULOS.Text &= "Lambda = h / tw" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(FLA_lambda, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda R = 5.7 * (E / Fy)^1/2" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLA_lambdaR, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Se Lambda > Lambda R então:" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Seção Esbelta" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            ' The report only points to the annex; the annex calculations themselves follow in the
            ' Else of the classification test below.
            Me.RichTextBox_CALCULOS.Text &= "Anexo H" & System.Environment.NewLine
        End If

        'CÁLCULOS FLÂMBAGEM LOCAL DA MESA (FLM)
        Dim FLM_lambda As Double
        Dim FLM_lambdaP As Double
        ' FLM_lambdaR starts as the web lambdaR and is replaced only when Tipo matches one of the
        ' two family lists. For any other Tipo it keeps the web value and Mcr stays 0, so a
        ' slender flange then gets FLM_Mrd = 0.
        Dim FLM_lambdaR As Double = FLA_lambdaR
        Dim FLM_Mpl As Double
        Dim FLM_Mr As Double
        Dim FLM_Mrd As Double

        ' Kc, Mcr and Cb are shared by the FLM, FLT and annex steps. Mcr is overwritten in the FLT
        ' block, so the flange value does not reach the FLT result.
        Dim Kc As Double
        Dim Mcr As Double
        Dim Cb As Double
        ' FLT_Mrd has no initial value, so it is 0 on every path that does not reach an FLT
        ' check (Contencao_Lateral = 1, or an annex profile rejected by its ar or h / tw limit).
        Dim FLT_Mrd As Double

        ' Only a compact or semicompact web follows the regular FLM and FLT checks. If h and tw
        ' are both zero, lambda is NaN, no branch above matches, and the empty classification also
        ' goes to the annex.
        If FLA_Classificacao = "Compacta" Or FLA_Classificacao = "Semicompacta" Then

            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

            Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

            Me.RichTextBox_CALCULOS.Text &= "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLM:" & System.Environment.NewLine

            'Identifica o Tipo de seção para o perfil escolhido
            FLM_lambda = bf / (2 * tf)
            ' Flange bounds for the same example: lambdaP = 0.38 * 28.28 = 10.75. FLM_Mr below
            ' uses Fy - 0.3 * Fy, which is 0.7 * Fy = 17.5 for Fy = 25.
            FLM_lambdaP = 0.38 * Math.Sqrt(E / Fy)

            'Momento Fletor Plástico
            FLM_Mpl = Z * Fy
            'Momento de Escoamento
            FLM_Mr = (Fy - 0.3 * Fy) * W

            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

            Me.RichTextBox_CALCULOS.Text &= "Lambda = bf / (2 * tf)" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(FLM_lambda, 2) & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda P = 0.38 * (E / Fy)^1/2" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(FLM_lambdaP, 2) & System.Environment.NewLine

            ' Rolled families: lambdaR = 0.83 * sqrt(E / (0.7 * Fy)), which is 0.83 * sqrt(20000 /
            ' 17.5) = 0.83 * 33.81 = 28.06 in the example. Mcr is then 0.69 * E * W / lambda².
            If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Then
                FLM_lambdaR = 0.83 * Math.Sqrt(E / (Fy - 0.3 * Fy))
                Mcr = ((0.69 * E) / FLM_lambda ^ 2) * W

            ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then
                ' Welded families: Kc = 4 / sqrt(h / tw), clamped to the range 0.35 to 0.76. For
                ' h/tw = 50, Kc = 4 / 7.07 = 0.566 and stays. For h/tw = 200 it is 0.283 and is
                ' raised to 0.35. For h/tw = 16 it is 1.0 and is lowered to 0.76.
                Kc = 4 / Math.Sqrt(h / tw)

                If Kc < 0.35 Then
                    Kc = 0.35
                ElseIf Kc > 0.76 Then
                    Kc = 0.76
                End If

                ' E / ((0.7 * Fy) / Kc) equals E * Kc / (0.7 * Fy). With Kc = 0.566 this is
                ' sqrt(20000 * 0.566 / 17.5) = 25.43, times 0.95 = 24.16.
                FLM_lambdaR = 0.95 * Math.Sqrt(E / ((Fy - 0.3 * Fy) / Kc))
                Mcr = ((0.9 * E * Kc) / FLM_lambda ^ 2) * W
            End If

            ' All three flange cases compute FLM_Mrd here, rounded to 2 decimals. Only the compact
            ' case reports at once; the other two are reported by the second If chain below, which
            ' reads these values, so this computation must come first.
            If FLM_lambda <= FLM_lambdaP Then
                FLM_Mrd = Math.Round(FLM_Mpl / ya1, 2)

                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= "Se Lambda <= Lambda P então:" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Seção Compacta" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Mpl = Z * Fy" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Mpl = " & Math.Round(FLM_Mpl / 100, 2) & " KN.m" & System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Mrd = Mpl / ya1" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLM_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()

            ElseIf FLM_lambdaP < FLM_lambda And FLM_lambda <= FLM_lambdaR Then
                ' Same interpolation as for the web, but Mr uses 0.7 * Fy * W. Example: Mpl =
                ' 1000, Mr = 700, lambda halfway gives 850, and over ya1 = 1.1 that is 772.73.
                FLM_Mrd = Math.Round((1 / ya1) * (FLM_Mpl - (FLM_Mpl - FLM_Mr) * ((FLM_lambda - FLM_lambdaP) / (FLM_lambdaR - FLM_lambdaP))), 2)

            ElseIf FLM_lambda > FLM_lambdaR Then
                ' A slender flange takes Mcr from the family split above, divided by ya1 and not
                ' capped at Mpl.
                FLM_Mrd = Math.Round(Mcr / ya1, 2)

            End If

            ' The first branch is empty because the compact flange was reported in the first
            ' chain. The later branches repeat the same tests and only print.
            If FLM_lambda <= FLM_lambdaP Then
            ElseIf FLM_lambdaP < FLM_lambda And FLM_lambda <= FLM_lambdaR Then

                If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Then
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Se Tipo Perfil = I, W, HP, H então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = 0.83 * (E / (Fy -  0.3 * Fy))^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLM_lambdaR, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Se Lambda P < Lambda e Lambda <= Lambda R então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Seção Semicompacta" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = Z * Fy" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = " & Math.Round(FLM_Mpl / 100, 2) & " KN.m" & System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mr = (Fy - 0.3 * Fy) * W" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mr = " & Math.Round(FLM_Mr / 100, 2) & " KN.m" & System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = (1 / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLM_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()

                ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then
                    ' Kc is recomputed and clamped again here only for the report. The same clamp
                    ' was applied before FLM_lambdaR was built, so the printed value matches the
                    ' one used.
                    Kc = 4 / Math.Sqrt(h / tw)
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Se Tipo Perfil = Perfil Soldado então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Kc = 4 / (h / tw)^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Kc = " & Math.Round(Kc, 2) & System.Environment.NewLine

                    If Kc < 0.35 Then
                        Kc = 0.35
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Kc Minimo = " & Kc & System.Environment.NewLine
                    ElseIf Kc > 0.76 Then
                        Kc = 0.76
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Kc Maximo = " & Kc & System.Environment.NewLine
                    End If

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = 0.95 * (E / (Fy - 0.3 * Fy) / Kc)^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    ' Prints FLM_lambdaR as computed in the first chain; this block does not
                    ' change it.
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLM_lambdaR, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Se Lambda P < Lambda e Lambda <= Lambda R então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Seção Semicompacta" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = Z * Fy" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = " & Math.Round(FLM_Mpl / 100, 2) & " KN.m" & System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mr = (Fy - 0.3 * Fy) * W" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mr = " & Math.Round(FLM_Mr / 100, 2) & " KN.m" & System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = (1 / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLM_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()
                End If

            ElseIf FLM_lambda > FLM_lambdaR Then
                If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Then
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Se Tipo Perfil = I, W, HP, H então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = 0.83 * (E / (Fy -  0.3 * Fy))^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLM_lambdaR, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then
                    ' As in the semicompact report: Kc is recomputed only to print it, matching
                    ' the clamped value already inside FLM_lambdaR and Mcr.
                    Kc = 4 / Math.Sqrt(h / tw)
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Se Tipo Perfil = Perfil Soldado então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Kc = 4 / (h / tw)^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Kc = " & Math.Round(Kc, 2) & System.Environment.NewLine

                    If Kc < 0.35 Then
                        Kc = 0.35
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Kc Minimo = " & Kc & System.Environment.NewLine
                    ElseIf Kc > 0.76 Then
                        Kc = 0.76
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Kc Maximo = " & Kc & System.Environment.NewLine
                    End If

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = 0.95 * (E / (Fy - 0.3 * Fy) / Kc)^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLM_lambdaR, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                End If

                ' This part of the slender-flange report is the same for both families.
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= "Se Lambda > Lambda R então:" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Seção Esbelta" & System.Environment.NewLine

                ' Mcr itself was computed in the family split earlier; this block only prints it
                ' by family.
                If Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Then
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Mcr = ((0.9 * E * Kc) / Lambda^2) * W" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mcr = " & Math.Round(Mcr / 100, 2) & " KN.m" & System.Environment.NewLine
                ElseIf Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Mcr = ((0.69 * E) / Lambda^2) * W" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mcr = " & Math.Round(Mcr / 100, 2) & " KN.m" & System.Environment.NewLine
                End If

                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= "Mrd = Mcr / ya1" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                ' FLM_Mrd was already rounded to 2 decimals, so this division by 100 gives at most
                ' 4 decimals before the second rounding.
                Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLM_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()
            End If


            'TERCEIRO: CÁLCULOS FLÂMBAGEM LATERAL COM TORÇÃO (FLT)
            'CONTENÇÃO LATERAL CONTINUA NÃO CONSIDERA, OU SEJA, SERÁ ANALISADO SOMENTE COM CONTENÇÃO LATERAL DESCONTINUA (Análise Apartir de uma viga de I fletida em torno do eixo de MAIOR INERCIA)

            Dim FLT_lambda As Double
            Dim FLT_lambdaP As Double
            Dim FLT_lambdaR As Double
            Dim FLT_Mpl As Double
            Dim FLT_Mr As Double

            'Decleração das Variáveis:
            Dim Beta As Double
            Dim J As Double
            Dim Cw As Double

            ' The FLT check runs only when Contencao_Lateral is 0. With 1, FLT_Mrd stays 0, and
            ' the final choice for 1 ignores it.
            If Contencao_Lateral = 0 Then

                'Cálculo do Cb:
                Cb = Math.Round((12.5 * Mmax) / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc), 3)

                ' Cb above is rounded to 3 decimals; the annex rounds it to 2. For a linear moment
                ' diagram with Mmax = 1, Ma = 0.75, Mb = 0.5 and Mc = 0.25: 12.5 / (2.5 + 2.25 + 2
                ' + 0.75) = 12.5 / 7.5 = 1.667. If all four moments are 0 the quotient is NaN.
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

                Me.RichTextBox_CALCULOS.Text &= "Calculo do Cb:" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Cb = (12.5 * Mmax) / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc)" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                ' Cb is stored with 3 decimals but printed with 2.
                Me.RichTextBox_CALCULOS.Text &= "Cb = " & Math.Round(Cb, 2) & System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

                Me.RichTextBox_CALCULOS.Text &= "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLT:" & System.Environment.NewLine

                'Momento Fletor Plástico
                FLT_Mpl = Z * Fy
                'Momento de Escoamento
                FLT_Mr = (Fy - 0.3 * Fy) * W

                'Identifica o Tipo de seção para o perfil escolhido
                FLT_lambda = Lb / R
                ' lambdaP = 1.76 * 28.28 = 49.78 in the example. With Lb = 300 and R = 4, lambda =
                ' 75, which lies past lambdaP, so the result depends on lambdaR.
                FLT_lambdaP = 1.76 * Math.Sqrt(E / Fy)

                ' J adds the two flanges and the web as thin rectangles. With bf = 20, tf = 1, h =
                ' 40, tw = 0.8: (40 + 40 * 0.512) / 3 = 60.48 / 3 = 20.16.
                J = (1 / 3) * ((2 * bf * tf ^ 3) + (h * tw ^ 3))
                ' Beta = 0.7 * Fy * W / (E * J). With W = 1000 and the J above: 17500 / (20000 *
                ' 20.16) = 0.0434.
                Beta = ((Fy - 0.3 * Fy) * W) / (E * J)
                ' Cw uses d, which is not a parameter and comes from outside the list, together
                ' with tf and I.
                Cw = (I * (d - tf) ^ 2) / 4

                ' lambdaR and Mcr are computed for every braced-length run, even when the compact
                ' branch below ends up using neither.
                FLT_lambdaR = ((1.38 * Math.Sqrt(I * J)) / (R * J * Beta)) * Math.Sqrt(1 + Math.Sqrt(1 + (27 * Cw * Beta ^ 2) / I))

                ' Elastic critical moment scaled by Cb. The slender branch divides it by ya1
                ' directly.
                Mcr = ((Cb * Math.PI ^ 2 * E * I) / Lb ^ 2) * Math.Sqrt((Cw / I) * (1 + 0.039 * (J * Lb ^ 2) / Cw))

                If FLT_lambda <= FLT_lambdaP Then
                    ' A compact FLT case takes Mpl / ya1, unrounded and without Cb.
                    FLT_Mrd = FLT_Mpl / ya1

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                    Me.RichTextBox_CALCULOS.Text &= "Lambda = Lb / Ry" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(FLT_lambda, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda P = 1.76 * (E / Fy)^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(FLT_lambdaP, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Se Lambda <= Lambda P então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Seção Compacta" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = Z * Fy" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = " & Math.Round(FLT_Mpl / 100, 2) & " KN.m" & System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = Mpl / ya1" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLT_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()

                ElseIf FLT_lambdaP < FLT_lambda And FLT_lambda <= FLT_lambdaR Then
                    ' Unlike FLA and FLM, the interpolated moment here is scaled by Cb, and capped
                    ' at Mpl / ya1. With Cb = 1.136 at λ = λp the result is the cap.
                    FLT_Mrd = Math.Min((Cb / ya1) * (FLT_Mpl - (FLT_Mpl - FLT_Mr) * ((FLT_lambda - FLT_lambdaP) / (FLT_lambdaR - FLT_lambdaP))), FLT_Mpl / ya1)

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                    Me.RichTextBox_CALCULOS.Text &= "Lambda = Lb / R" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(FLT_lambda, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda P = 1.76 * (E / Fy)^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(FLT_lambdaP, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "J = 1 / 3 * (2 * bf * tf^3 + h * tw^3)" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "J = " & Math.Round(J, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Beta = ((Fy - 0.3 * Fy) * W) / (E * J)" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    ' Beta is printed with 8 decimals, while the other values use 2.
                    Me.RichTextBox_CALCULOS.Text &= "Beta = " & Math.Round(Beta, 8) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Cw = (I * (d - tf^2)) / 4" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Cw = " & Math.Round(Cw, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = ((1.38 * (I * J)^1/2) / (R * J * Beta)) * (1 + (1 + (27 * Cw * Beta^2)^1/2) / Iy)^1/2))" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLT_lambdaR, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Se Lambda P < Lambda e Lambda <= Lambda R então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Seção Semicompacta" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = Z * Fy" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mpl = " & Math.Round(FLT_Mpl / 100, 2) & " KN.m" & System.Environment.NewLine()


                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mr = (Fy - 0.3 * Fy) * W" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mr = " & Math.Round(FLT_Mr / 100, 2) & " KN.m" & System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = (Cb / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLT_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()

                ElseIf FLT_lambda > FLT_lambdaR Then
                    ' A slender FLT case takes Mcr / ya1 with no cap at Mpl, so Cb can raise it
                    ' directly.
                    FLT_Mrd = Mcr / ya1

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                    Me.RichTextBox_CALCULOS.Text &= "Lambda = Lb / Ry" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(FLT_lambda, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda P = 1.76 * (E / Fy)^1/2" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(FLT_lambdaP, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "J = 1 / 3 * (2 * bf * tf^3 + h * tw^3)" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "J = " & Math.Round(J, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Beta = ((Fy - 0.3 * Fy) * W) / (E * J)" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Beta = " & Math.Round(Beta, 8) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Cw = (I * (d - tf^2)) / 4" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Cw = " & Math.Round(Cw, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = ((1.38 * (I * J)^1/2) / (Ry * J * Beta)) * (1 + (1 + (27 * Cw * Beta^2)^1/2) / Iy)^1/2))" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(FLT_lambdaR, 2) & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Se Lambda > Lambda R então:" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Seção Esbelta" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mcr = ((Cb * PI^2 * E * I) / Lb^2 * Math.Sqrt((Cw / I) * (1 + 0.039 * (J * Lb^2) / Cw))" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mcr = " & Math.Round(Mcr / 100, 2) & " KN.m" & System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = Mcr / ya1" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLT_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()
                End If
            End If

        Else
            'ANEXO

            'VERIFICAR SE ÁREA DA ALMA É MENOR OU IGUAL DO QUE 10, CASO CONTRÁRIO O PERFIL DEVERÁ SER IGNORADO
            Dim ar As Double = Math.Round((h * tw) / (bf * tf), 2)

            ' ar above is rounded to 2 decimals before the test. Example: h = 100, tw = 0.8 gives
            ' 80; bf = 20, tf = 1 gives 20; so ar = 4.0.
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

            Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

            Me.RichTextBox_CALCULOS.Text &= "ANEXO H - H.1.3 - B) Relação da área da alma e da mesa comprimida não pode exceder 10" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

            Me.RichTextBox_CALCULOS.Text &= "ar = (h * tw) / (bf * tf)" & System.Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
            Me.RichTextBox_CALCULOS.Text &= "ar = " & ar & System.Environment.NewLine

            ' The test is strict, so ar exactly 10 goes to the rejection branch.
            If ar < 10 Then

                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= "Se ar < 10: (OK)" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

                'VERIFICAR SE h / tw é maior que 260
                Dim h_tw As Double = Math.Round(h / tw, 2)

                ' h_tw is rounded to 2 decimals and then compared inclusively, so 260.004 rounds
                ' to 260 and passes.
                Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

                Me.RichTextBox_CALCULOS.Text &= "ANEXO H - H.1.3 - C) Relação h / tw não pode exceder 260 cm" & System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Validação = h / tw" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Validação = " & h_tw & System.Environment.NewLine

                If h_tw <= 260 Then

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Se h_tw <= 260: (OK)" & System.Environment.NewLine

                    ' On the annex path FLA_Mrd holds the tension-flange yielding moment W * Fy /
                    ' ya1, rounded to 2 decimals. The final choice therefore treats it as the FLA
                    ' entry.
                    FLA_Mrd = Math.Round((W * Fy) / ya1, 2)

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                    Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

                    Me.RichTextBox_CALCULOS.Text &= "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo Escoamento Mesa Tracionada (ANEXO H)" & System.Environment.NewLine

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = (W * Fy) / ya1" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLA_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine

                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

                    Me.RichTextBox_CALCULOS.Text &= "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLM (ANEXO H)" & System.Environment.NewLine

                    'Identifica o Tipo de seção para o perfil escolhido
                    Dim H_FLM_lambda As Double = bf / (2 * tf)
                    ' Same flange lambdaP as the regular path, 10.75 in the example.
                    Dim H_FLM_lambdaP As Double = 0.38 * Math.Sqrt(E / Fy)
                    ' The ElseIf tests below select their branch using this flange λr, built
                    ' from the same clamped Kc formula that the two upper branches recompute
                    ' for their formulas and report.
                    Dim H_FLM_lambdaR As Double = 0.95 * Math.Sqrt((Math.Min(0.76, Math.Max(0.35, 4 / Math.Sqrt(h / tw))) * E) / (0.7 * Fy))

                    ' Kpg is computed once and used by all three flange cases. Example: ar = 2,
                    ' h/tw = 200, E/Fy = 800: 200 - 161.22 = 38.78; 2 / 1800 = 0.00111; product
                    ' 0.0431; Kpg = 0.957. On the slender-web path h/tw exceeds 5.7 * sqrt(E /
                    ' Fy), so the bracket is positive and Kpg is below 1.
                    Dim Kpg As Double = 1 - ((ar / (1200 + (300 * ar))) * ((h / tw) - 5.7 * Math.Sqrt(E / Fy)))

                    If H_FLM_lambda <= H_FLM_lambdaP Then
                        ' A compact flange in the annex takes Kpg * W * Fy / ya1, unrounded.
                        FLM_Mrd = Kpg * W * Fy / ya1

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= "Lambda = bf / (2 * tf)" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(H_FLM_lambda, 2) & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda P = 0.38 * (E / Fy)^1/2" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(H_FLM_lambdaP, 2) & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Se Lambda <= Lambda P então:" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Seção Compacta" & System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Kpg = " & Math.Round(Kpg, 2) & System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Mrd = (Kpg * W * Fy) / ya1" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLM_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine

                    ElseIf H_FLM_lambdaP < H_FLM_lambda And H_FLM_lambda <= H_FLM_lambdaR Then
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= "Lambda = bf / (2 * tf)" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(H_FLM_lambda, 2) & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda P = 0.38 * (E / Fy)^1/2" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(H_FLM_lambdaP, 2) & System.Environment.NewLine

                        'CALCULOS PARA H_FLM_lambdaP < H_FLM_lambda And H_FLM_lambda <= H_FLM_lambdaR
                        Kc = 4 / Math.Sqrt(h / tw)

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Kc = 4 / (h / tw)^1/2" & System.Environment.NewLine

                        If Kc < 0.35 Then
                            Kc = 0.35

                            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                            Me.RichTextBox_CALCULOS.Text &= "Kc Minimo = " & Kc & System.Environment.NewLine
                        ElseIf Kc > 0.76 Then
                            Kc = 0.76

                            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                            Me.RichTextBox_CALCULOS.Text &= "Kc Maximo = " & Kc & System.Environment.NewLine
                        End If

                        H_FLM_lambdaR = 0.95 * Math.Sqrt((Kc * E) / (0.7 * Fy))

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Lambda R = 0.95 * ((Kc * E) / (0.7 * Fy))^1/2" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(H_FLM_lambdaR, 2) & System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Kpg = " & Kpg & System.Environment.NewLine

                        ' Interpolates from Kpg * W * Fy at lambdaP down to 0.7 times that at
                        ' lambdaR. Halfway the factor is 1 - 0.3 * 0.5 = 0.85.
                        FLM_Mrd = (1 / ya1) * Kpg * (1 - 0.3 * ((H_FLM_lambda - H_FLM_lambdaP) / (H_FLM_lambdaR - H_FLM_lambdaP))) * W * Fy

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Se Lambda P < Lambda e Lambda <= Lambda R então:" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Seção Semicompacta" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Mrd = (1 / ya1) * Kpg * (1 - 0.3 * ((Lambda - Lambda P) / (Lambda R - Lambda_P))) * W * Fy" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLM_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine

                    ElseIf H_FLM_lambda > H_FLM_lambdaR Then
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= "Lambda = bf / (2 * tf)" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda = " & Math.Round(H_FLM_lambda, 2) & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda P = 0.38 * (E / Fy)^1/2" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda P = " & Math.Round(H_FLM_lambdaP, 2) & System.Environment.NewLine

                        ' Same Kc recomputation and clamp as in the semicompact case, needed
                        ' because the slender formula below uses Kc directly.
                        Kc = 4 / Math.Sqrt(h / tw)

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Kc = 4 / (h / tw)^1/2" & System.Environment.NewLine

                        If Kc < 0.35 Then
                            Kc = 0.35

                            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                            Me.RichTextBox_CALCULOS.Text &= "Kc Minimo = " & Kc & System.Environment.NewLine
                        ElseIf Kc > 0.76 Then
                            Kc = 0.76

                            Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                            Me.RichTextBox_CALCULOS.Text &= "Kc Maximo = " & Kc & System.Environment.NewLine
                        End If

                        H_FLM_lambdaR = 0.95 * Math.Sqrt((Kc * E) / (0.7 * Fy))

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= "Lambda R = 0.95 * ((Kc * E) / (0.7 * Fy))^1/2" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Lambda R = " & Math.Round(H_FLM_lambdaR, 2) & System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Kpg = 1 - ar / (1200 + 300 * ar) * ((h / tw) - 5.7 * (E / Fy)^1/2)" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Kpg = " & Math.Round(Kpg, 2) & System.Environment.NewLine

                        ' The slender-flange moment falls with lambda²: doubling lambda quarters
                        ' FLM_Mrd.
                        FLM_Mrd = (1 / ya1) * (0.9 * Kpg * E * Kc * W) / H_FLM_lambda ^ 2

                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Se Lambda <= Lambda P então:" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Seção Esbelta" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Mrd = 1 / ya1 * (0.9 * Kpg * E * Kc * W) / Lambda^2" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Mrd = " & Math.Round(FLM_Mrd / 100, 2) & " KN.m" & System.Environment.NewLine
                    End If

                    ' Without continuous bracing the annex path reports Cb and takes FLT_Mrd from
                    ' the annex H lateral-torsional buckling check.
                    If Contencao_Lateral = 0 Then
                        'Cálculo do Cb:
                        Cb = Math.Round(((12.5 * (Mmax)) / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc)), 2)

                        ' Cb is rounded to 2 decimals and used only in the report. FUN_FLT_Esbelta
                        ' receives the four moments, not Cb.
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                        Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()

                        Me.RichTextBox_CALCULOS.Text &= "Calculo do Cb:" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Cb = (12.5 * Mmax) / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc)" & System.Environment.NewLine
                        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                        Me.RichTextBox_CALCULOS.Text &= "Cb = " & Cb & System.Environment.NewLine

                        ' FLT_Mrd comes from FUN_FLT_Esbelta, which receives ar and d along with
                        ' the section and material values. With Contencao_Lateral = 1 the call is
                        ' skipped and FLT_Mrd stays 0.
                        FLT_Mrd = FUN_FLT_Esbelta(Mmax, Ma, Mb, Mc, bf, tf, tw, Lb, E, Fy, W, ya1, ar, d)
                    End If
                Else
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= "Se Validação > 260" & System.Environment.NewLine
                    Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                    ' A profile rejected here, or by the ar test below, assigns none of FLA_Mrd,
                    ' FLM_Mrd or FLT_Mrd. All stay 0, so the returned Mrd is 0.
                    Me.RichTextBox_CALCULOS.Text &= "Escolha Outro Perfil : Relação h / tw excedeu 260 cm" & System.Environment.NewLine
                End If

            Else
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= "Se ar > 10" & System.Environment.NewLine
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
                Me.RichTextBox_CALCULOS.Text &= "Escolha Outro Perfil: ar > 10" & System.Environment.NewLine
            End If
        End If

        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

        Me.RichTextBox_CALCULOS.Text &= "======================================================" & System.Environment.NewLine
        ' Mrd defaults to 0 and is returned as 0 if no selection below assigns it.
        Dim Mrd As Double

        ' With continuous bracing the result is the smaller of FLA and FLM, and FLA wins a tie.
        If Contencao_Lateral = 1 Then
            If FLA_Mrd <= FLM_Mrd Then
                Mrd = FLA_Mrd
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLA" & System.Environment.NewLine
            Else
                Mrd = FLM_Mrd
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM." & System.Environment.NewLine
            End If
        End If

        If Contencao_Lateral = 0 Then
            ' FLA wins any tie, and FLM wins a tie with FLT. The separate FLT test below can only
            ' succeed when neither branch of this chain did, so it never overrides a choice made
            ' here.
            If FLA_Mrd <= FLM_Mrd And FLA_Mrd <= FLT_Mrd Then
                Mrd = FLA_Mrd
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLA." & System.Environment.NewLine
            ElseIf FLM_Mrd < FLA_Mrd And FLM_Mrd <= FLT_Mrd Then
                Mrd = FLM_Mrd
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM." & System.Environment.NewLine
            End If

            ' The test needs FLT to be strictly below both. Example: FLA = 500, FLM = 600, FLT =
            ' 450. The chain above picks nothing, because 500 <= 450 fails and 600 < 500 fails, so
            ' FLT is chosen here. If any value is NaN every comparison fails and Mrd stays 0.
            If FLT_Mrd < FLA_Mrd And FLT_Mrd < FLM_Mrd Then
                Mrd = FLT_Mrd
                Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine

                Me.RichTextBox_CALCULOS.Text &= "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLT." & System.Environment.NewLine
            End If
        End If

        Me.RichTextBox_CALCULOS.Text &= System.Environment.NewLine()
        ' The report divides by 100 to show kN.m, but the returned Mrd stays undivided, in the
        ' units of Z * Fy.
        Me.RichTextBox_CALCULOS.Text &= "Mrd: " & Math.Round(Mrd / 100, 2) & " KN.m" & System.Environment.NewLine()

        ' The unrounded Mrd is returned, except on the annex and FLM paths, where the chosen value
        ' was already rounded to 2 decimals.
        Return Mrd

    End Function

#End Region

End Class
