' Computes the amplified design moment of a member under axial force and bending, and its
' axial–bending interaction ratio, logging each step as text. FUN_Msd_Final derives Cm from the
' two end moments, then the elastic buckling force Ne, then the amplifier B1, and returns B1 times
' the larger end moment. FUN_EQUACAO_INTERACAO picks one of two interaction formulas by the ratio
' Nsd/Nrd, shows the rounded result on Label11 and returns it. Both methods append to this form's
' detailed RichTextBox_CALCULOS and to the shorter one on Form_RESUMO, so the logs follow call
' order. Moments are printed divided by 100 with a KN.m label.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

#Region "CALCULO MSD FINAL"
    ''' <summary>
    ''' The parameters are ByRef but none is assigned, so the caller's variables are left unchanged.
    ''' The result is a Double returned as Object, in the same units as the moments passed in.
    ''' </summary>
    Function FUN_Msd_Final(ByRef Aux_Msd_Inf As Double, ByRef Aux_Msd_Sup As Double, ByRef Nsd As Double, ByRef E As Double, ByRef I As Double, ByRef K As Double, ByRef L As Double) As Object


        '******************
        Dim Aux_M1 As Double
        Dim Aux_M2 As Double

        ' M2 is the end moment of larger magnitude and M1 is the other one, both keeping their
        ' signs. If M2 is zero, M1 / M2 is infinite or NaN, and so is Cm.
        Aux_M1 = If(Math.Abs(Aux_Msd_Inf) < Math.Abs(Aux_Msd_Sup), Aux_Msd_Inf, Aux_Msd_Sup)
        Aux_M2 = If(Math.Abs(Aux_Msd_Inf) < Math.Abs(Aux_Msd_Sup), Aux_Msd_Sup, Aux_Msd_Inf)

        Dim Cm As Double
        ' Cm is rounded to two decimals before B1 uses it. Inf = -2000 and Sup = 4000 give M1 / M2
        ' = -0.5 and Cm = 0.8. Inf = 2000 and Sup = 4000 give +0.5 and Cm = 0.4.
        Cm = Math.Round(0.6 - 0.4 * (Aux_M1 / Aux_M2), 2)

        ' Each line is added by reassigning Text to the old text plus the new piece.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cálculo do Coeficiente Cm: " & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "M1 Menor Momento Entre Msd Inferior e Msd Superior = " & Aux_M1 / 100 & " KN.m" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "M2 Maior Momento Entre Msd Inferior e Msd Superior = " & Aux_M2 / 100 & " KN.m" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cm = 0.6 - 0.4 * (M1 / M2)" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cm: " & Cm & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Cálculo do Coeficiente Cm: " & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Cm: " & Cm & Environment.NewLine

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine

        '******************
        Dim Ne As Double
        ' Ne is rounded to two decimals. With E = 20000, I = 1000, K = 1 and L = 300: π² · 2e7 /
        ' 90000 ≈ 2193.24. A zero K or L divides by zero and gives an infinite Ne.
        Ne = Math.Round((Math.PI ^ 2 * E * I / ((K * L) ^ 2)), 2)

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Força Axial de Flambagem Elástica:" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ne = ((PI^2) * E * I) / (K * L)^2" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ne = " & Ne & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Força Axial de Flambagem Elástica:" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Ne = " & Ne & " KN" & Environment.NewLine

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine

        '************************
        Dim B1 As Double
        ' B1 grows without bound as Nsd approaches Ne. When Nsd exceeds Ne the column is unstable
        ' and B1 is taken as infinite.
        B1 = Math.Round(Cm / (1 - Nsd / Ne), 2)
        ' Nsd exactly equal to Ne fails this test. There the division by zero above gives a
        ' positive infinite B1 for positive Cm, and NaN for Cm = 0.
        If Nsd > Ne Then B1 = Double.PositiveInfinity

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cálculo do Coeficiente Amplificador B1:" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "B1 = Cm / (Nsd1 / Ne)" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "B1: " & Math.Round(B1, 4) & Environment.NewLine

        ' B1 has a floor of 1, so the moment is never reduced. For example, Cm = 0.4, Nsd = 500
        ' and Ne = 2000 give 0.4 / 0.75 ≈ 0.53, which becomes 1. A NaN B1 fails this test and
        ' passes through unchanged.
        If B1 < 1 Then

            B1 = 1

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se B1 < 1 então" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "B1: " & Math.Round(B1, 4) & Environment.NewLine

        End If

        ' The summary box gets only the final B1, after the floor has been applied.
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Cálculo do Coeficiente Amplificador B1:" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "B1: " & Math.Round(B1, 4) & Environment.NewLine

        '*********************
        Dim Msd_Final As Double
        ' Only the larger end moment is amplified, taken by its magnitude.
        Msd_Final = Math.Round(B1 * Math.Abs(Aux_M2), 2)

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Msd Final = B1 * Msd" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' Only the printed value is divided by 100. Msd_Final itself keeps the scale of the input
        ' moments.
        RichTextBox_CALCULOS.Text &= "Msd Final = " & Math.Round(Msd_Final / 100, 2) & " KN.m" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Msd Final = " & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Msd Final = " & Math.Round(Msd_Final / 100, 2) & " KN.m" & Environment.NewLine

        Return Msd_Final

    End Function
#End Region

#Region "EQUAÇÃO DE INTERAÇÃO"
    ''' <summary>
    ''' There is no As clause, so the result is a Double returned as Object. Exactly one branch runs
    ''' for a finite Nsd/Nrd, and a ratio of exactly 0.2 takes the first one. If Nsd and Nrd are
    ''' both zero the ratio is NaN: neither branch runs, Label11 is left as it was, and 0 is
    ''' returned.
    ''' </summary>
    Function FUN_EQUACAO_INTERACAO(ByRef Nsd As Double,
                                   ByRef Nrd As Double,
                                   ByRef Msdx As Double,
                                   ByRef Mrdx As Double,
                                   ByRef Msdy As Double,
                                   ByRef Mrdy As Double)

        ' Starts at 0, and keeps that value when neither branch below applies.
        Dim EquacaoInteracao As Double

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Verificação Nsd/Nrd:" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Verificação Nsd/Nrd = Nsd / Nrd" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Verificação Nsd/Nrd = " & Math.Round(Nsd / Nrd, 2) & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Verificação Nsd/Nrd:" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Verificação Nsd/Nrd = " & Math.Round(Nsd / Nrd, 2) & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Equação de Interação:" & Environment.NewLine

        If Nsd / Nrd >= 0.2 Then

            ' For example, Nsd = 300, Nrd = 1000, Msdx / Mrdx = 0.4 and Msdy / Mrdy = 0.2 give 0.3
            ' + 8/9 · 0.6 ≈ 0.83. Moments are used with their signs, so the two moment ratios can
            ' offset each other.
            EquacaoInteracao = Nsd / Nrd + ((8 / 9) * ((Msdx / Mrdx) + (Msdy / Mrdy)))

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se Nsd/Nrd >= 2 então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Equação de Interação = Nsd / Nrd + 8 / 9 * (Msdx / Mrdx + Msdy / Mrdy)" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Equação de Interação = " & Math.Round(EquacaoInteracao, 2) & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Equação de Interação = " & Math.Round(EquacaoInteracao, 2) & Environment.NewLine

            Label11.Visible = True
            ' The returned value is not rounded; only the displayed value is.
            Label11.Text = Math.Round(EquacaoInteracao, 2)

        End If

        If Nsd / Nrd < 0.2 Then

            ' For example, Nsd = 100, Nrd = 1000 and the same moment ratios 0.4 and 0.2 give 100 /
            ' 2000 + 0.4 + 0.2 = 0.65.
            EquacaoInteracao = (Nsd / (2 * Nrd)) + (Msdx / Mrdx) + (Msdy / Mrdy)

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se Nsd/Nrd < 2 Então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Equação de Interação = Nsd / (2*Nrd) + (Msdx / Mrdx + Msdy / Mrdy)" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Equação de Interação = " & Math.Round(EquacaoInteracao, 2) & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Equação de Interação = " & Math.Round(EquacaoInteracao, 2) & Environment.NewLine

            Label11.Visible = True
            Label11.Text = Math.Round(EquacaoInteracao, 2)

        End If

        ' The value returned is unrounded and is whichever branch ran last.
        Return EquacaoInteracao

    End Function
#End Region

End Class
