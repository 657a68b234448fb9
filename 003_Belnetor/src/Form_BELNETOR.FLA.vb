' Computes a beam's design bending resistance for one limit state and writes the working to two
' text boxes. FUN_FLA classifies the section from the ratio h / tw against two limits that scale
' with Sqrt(E / Fy). It then picks the matching resistance formula and returns the result. The
' detailed box on this form receives formulas and values, while Form_RESUMO's box gets only values
' and the classification. Both boxes are appended to with +=, so whatever the caller wrote earlier
' stays above this block.
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.ComTypes
Imports System.Math

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Of the arguments, only E, Fy, W, ya1, h, tw and Z are read. The result is returned unscaled,
    ''' in the same units as Z * Fy; only the displayed values are divided by 100.
    ''' </summary>
    Public Function FUN_FLA(ByRef E As Double, ByRef Fy As Double, ByRef W As Double, ByRef ya1 As Double, ByRef h As Double, ByRef bf As Double, ByRef tw As Double, ByRef Tipo As String, ByRef Z As Double)

        ' This slenderness ratio alone decides which branch runs below.
        Dim L As Double = h / tw
        ' Example: with E = 20000 and Fy = 25, Sqrt(800) ≈ 28.28, so LP ≈ 106.35 and LR ≈ 161.22.
        ' Both limits depend only on the material, not on the section.
        Dim LP As Double = 3.76 * Sqrt(E / Fy)
        Dim LR As Double = 5.7 * Sqrt(E / Fy)
        ' The plastic moment is the upper bound used in both the compact and the intermediate
        ' branch.
        Dim MPLA As Double = (Z) * Fy
        ' The elastic moment is the lower end of the interpolation in the intermediate branch.
        Dim MRA As Double = W * Fy
        ' This is left unassigned in the slender branch, so the function returns the Double
        ' default of 0 there.
        Dim MRDA As Double

        ' The detailed box gets a separator and a heading before any branch-specific lines, so
        ' every call starts a visually distinct block.
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLA:" + Environment.NewLine

        ' The summary box gets the same heading but no separator.
        Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text += "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLA:" + Environment.NewLine

        ' The three conditions together cover every real L, because L <= LP, then LP < L <= LR,
        ' then L > LR are checked in order.
        If L <= LP Then

            ' For a compact section, the full plastic moment is used and reduced only by the
            ' resistance factor ya1.
            MRDA = MPLA / ya1

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = h / tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = " & Round((L), 2) & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " & Round(L, 2) & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = 3.76 * (E / Fy)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = " & Round((LP), 2) & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " & Round(LP, 2) & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda <= Lambda P então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Compacta" + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Compacta" + Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mpl = Z * Fy" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            ' In this branch the value is divided by 100 before rounding, so two decimals are
            ' shown in the displayed unit.
            RichTextBox_CALCULOS.Text += "Mpl = " & Round(MPLA / 100, 2) & " KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mpl = " & Round(MPLA / 100, 2) & " KN.m" & Environment.NewLine


            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = Mpl / ya1" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " & Round(MRDA / 100, 2) & " KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Round(MRDA / 100, 2) & " KN.m" & Environment.NewLine

        ElseIf LP < L And L <= LR Then
            ' This interpolates linearly from Mpl at L = LP down to Mr at L = LR, then divides by
            ' ya1. Example: with LP ≈ 106.35, LR ≈ 161.22, L = 130, Mpl = 1000, Mr = 800 and ya1 =
            ' 1.1, the fraction is ≈ 0.431, so 1000 - 200 * 0.431 ≈ 913.8, and 913.8 / 1.1 ≈
            ' 830.7.
            MRDA = (1 / ya1) * (MPLA - (MPLA - MRA) * ((L - LP) / (LR - LP)))

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = h / tw" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda = " & Round((L), 2) & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda = " & Round(L, 2) & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = 3.76 * (E / Fy)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda P = " & Round((LP), 2) & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda P = " & Round(LP, 2) & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = 5.7 * (E / Fy)^1/2" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Lambda R = " & Round((LR), 2) & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Lambda R = " & Round(LR, 2) & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda P < Lambda e Lambda <= Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Semicompacta" + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Semicompacta" + Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mpl = Z * Fy" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            ' Here rounding happens before the division by 100, so the shown value can carry up to
            ' four decimals.
            RichTextBox_CALCULOS.Text += "Mpl = " & Round(MPLA, 2) / 100 & " KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mpl = " & Round(MPLA, 2) / 100 & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mr = W * Fy" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mr = " & Round(MRA, 2) / 100 & " KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mr = " & Round(MRA, 2) / 100 & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = (1 / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Mrd = " & Round(MRDA, 2) / 100 & " KN.m" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd = " & Round(MRDA, 2) / 100 & " KN.m" & Environment.NewLine


        ElseIf L > LR Then

            ' The slender case only reports the classification and the "Anexo H" reference. No
            ' lambda values or moments are printed, and no resistance is computed.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Se Lambda > Lambda R então:" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Seção Esbelta" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Anexo H" + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "Seção Esbelta" + Environment.NewLine

        End If

        ' Callers get 0 for a slender section. Otherwise they get the design moment in unscaled
        ' units, which still has to be divided by 100 to match the displayed figures.
        Return MRDA


    End Function


End Class
