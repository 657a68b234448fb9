' Computes a member's global buckling reduction factor and its design compressive resistance. Each
' step's formula and result is appended to this form's RichTextBox_CALCULOS, and a shorter version
' with headings and results only goes to Form_RESUMO's RichTextBox_CALCULOS. FUN_Flambagem_Global
' returns the factor that FUN_Nrd_Compressao takes as x, together with the same Q and Fy. Called
' in that order, the two text boxes read in calculation order. Neither function clears either text
' box, so repeated runs keep adding text.
Imports System.Math

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'dados gerais

    ''==============================================================================================================
    ''==============================================================================================================
    ''==============================================================================================================
    ''==============================================================================================================
    ''==============================================================================================================
    '' Funções
    ''==============================================================================================================
    ''==============================================================================================================
    ''==============================================================================================================
    ''==============================================================================================================
    ''==============================================================================================================

    'Flambagem Global - (x)
    Function FUN_Flambagem_Global(ByRef Indice_Esbeltez As Double, ByRef Fy As Double, ByRef Q As Double, ByRef E As Double)

        Dim Lambda_0 As Double
        ' Reduced slenderness, the slenderness index times sqrt(Q*Fy/(π²E)). For example, index
        ' 100, Q=1, Fy=250 and E=200000 give 100*sqrt(250/1973920.9), which is about 1.125. Fy and
        ' E must be in the same units.
        Lambda_0 = Indice_Esbeltez * Sqrt((Q * Fy) / ((PI ^ 2) * E))
        Dim X As Double

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Flambagem Global - (x):" + Environment.NewLine

        ' The summary box gets only the heading and the results, never the formula lines.
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Flambagem Global - (x):" + Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Lambda 0 = (Indice Esbeltez) * ((Q * Fy) / (PI^2 * E))^1/2" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        ' Only the displayed value is rounded to 2 decimals; X below uses the unrounded Lambda_0.
        RichTextBox_CALCULOS.Text += "Lambda 0 = " & Math.Round(Lambda_0, 2) & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda 0 = " & Math.Round(Lambda_0, 2) & Environment.NewLine

        ' The value 1.5 itself takes the exponential branch. The two curves nearly meet there:
        ' 0.658^2.25 is about 0.3900 and 0.877/2.25 is about 0.3898.
        If Lambda_0 <= 1.5 Then

            ' Continuing the example, 0.658^(1.125²) is about 0.5885. Rounding to 4 decimals
            ' happens before logging, so the returned and displayed values match.
            X = (Math.Round((0.658 ^ (Lambda_0 ^ 2)), 4))

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda 0 <= 1.5 então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "x = 0.658^((Lambda 0)^2)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "x = " & X & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "x = " & X & Environment.NewLine

        Else

            ' For slender members the factor falls with the square of Lambda_0. For example,
            ' Lambda_0 = 3 gives 0.877/9, which is 0.0974.
            X = Math.Round(0.877 / (Lambda_0 ^ 2), 4)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda 0 > 1.5 então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "x = 0.877 / ((Lambda 0)^2)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "x = " & X & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "x = " & X & Environment.NewLine

        End If

        Return X

    End Function

    'Cálculo da Resistência a Compressão - (Nrd)
    Function FUN_Nrd_Compressao(ByRef x As Double, ByRef Q As Double, ByRef Fy As Double, ByRef Ag As Double, ByRef ya1 As Double)

        Dim Nrd As Double
        ' The result is rounded to 2 decimals before it is shown and returned. For example,
        ' x=0.5885, Q=1, Fy=25, Ag=10 and ya1=1.1 give 147.125/1.1, which is 133.75.
        Nrd = Math.Round(((x * Q * Fy * Ag) / (ya1)), 2)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Resistência a Compressão - (Nrd):" + Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Cálculo da Resistência a Compressão - (Nrd):" + Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Nrd = (x * Q * Fy * Ag) / Ya1" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        ' The KN label is fixed text, so Fy and Ag must be given in units whose product is
        ' kilonewtons, such as kN/cm² and cm².
        RichTextBox_CALCULOS.Text += "Nrd = " & Nrd & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Nrd = " & Nrd & " KN" & Environment.NewLine

        Return Nrd

    End Function

End Class
