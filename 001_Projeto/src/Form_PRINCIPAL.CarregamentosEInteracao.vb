' Builds the calculation report for a beam or column check by appending formulas and computed
' values as text to RichTextBox_CALCULOS, so each call adds its block below whatever earlier calls
' left there. Carregamentos only prints results it reads from outside the method (displacement and
' the moments Mmax, Ma, Mb, Mc) for one of five support and load cases. FUN_Msd_Final takes the
' two end moments, an axial force and buckling data, derives Cm, Ne and B1, and returns the
' amplified design moment. FUN_EQUACAO_INTERACAO combines axial and bending ratios into one check
' value, prints whether the column passes and returns that value.
Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

    '=====================================================
    '                   VARIAVEIS PUBLICAS
    '=====================================================


    '====================================================================
    ' PROCEDURE DE EQUAÇÕES DOS CLASÇOS DE CARREGAMENTOS E CONTIUNIDADE
    '====================================================================
    Public Sub Carregamentos(ByRef Caso As Integer)

        'BIAPOIADA, BALANÇO, BIENGASTADA e ENGASTADA - APOIADA

        If (Caso = 1) Then
            ' Case 1 prints each quantity as a formula line, a blank line and a value line; the
            ' formula strings are only labels, so editing them changes no number, since every
            ' value printed comes from Deslocamento_Maximo, Mmax, Ma, Mb and Mc, which must
            ' already hold results before this method is called.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = 5 / 384 * ((q * L^4) / (E * I)) + 1 / 48 * ((p * L^3) / (E * I))" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            ' The displacement is rounded to 4 decimals and labelled in cm with no unit
            ' conversion, unlike the moments below.
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & CStr(Math.Round(Deslocamento_Maximo, 4)) & " cm" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = (q * L^2) / 8 + (p * L) / 4" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            ' Moments are rounded to 2 decimals first and only then divided by 100 for the KN.m
            ' label, so up to 4 decimals can appear: 1234.567 rounds to 1234.57 and prints as
            ' 12.3457.
            RichTextBox_CALCULOS.Text &= "Mmax = " & CStr(Math.Round((Mmax), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = -Momento / 2 + (p * L) / 4 + (q * L^2) / 8" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = " & CStr(Math.Round((Ma), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = (q * L^2) / 8 + (p * L) / 4" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = " & CStr(Math.Round((Mb), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = Momento / 2 + (p * L) / 4 + (q * L^2) / 8" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = " & CStr(Math.Round((Mc), 2) / 100) & " KN.m" & Environment.NewLine
        End If

        '_p__q__Mt__________________________
        'L|_________________________________|L
        'L|____________|
        '  L_____________+

        If (Caso = 2) Then

            ' Case 2 uses the same layout as case 1, with the formula lines for this case; the
            ' numbers again come from the stored values, not from these strings.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = ((q * L^4) / (8 * E * I)) + ((p * L^3) / (3 * E * I)) + ((Momento * L^2) / (2 * E * I))" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & CStr(Math.Round(Deslocamento_Maximo, 4)) & " cm" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = Momento + p * L + (q * L^2) / 2" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = " & CStr(Math.Round((Mmax), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = Momento + (3 / 4) * p * L + (9 / 32) * q * L^2" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = " & CStr(Math.Round((Ma), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = Momento + (1 / 2) * p * L + (1 / 8) * q * L^2" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = " & CStr(Math.Round((Mb), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = Momento + (1 / 4) * p * L + (1 / 32) * q * L^2" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = " & CStr(Math.Round((Mc), 2) / 100) & " KN.m" & Environment.NewLine

        End If

        'ENGASTADA - LIVRE (BALANÇO NEGATIVO)
        If (Caso = 3) Then

            ' Cases 3 and 4 print each label followed by an empty formula line, then the rounded
            ' value, so the report still shows all five quantities in the same order.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & CStr(Math.Round(Deslocamento_Maximo, 4)) & " cm" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = " & CStr(Math.Round((Mmax), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = " & CStr(Math.Round((Ma), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = " & CStr(Math.Round((Mb), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = " & CStr(Math.Round((Mc), 2) / 100) & " KN.m" & Environment.NewLine
        End If

        'SEM CARGAS

        If (Caso = 4) Then

            ' Each case is a separate If rather than ElseIf, but since Caso is compared with
            ' distinct constants at most one block runs; a value outside 1 to 5 appends nothing.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & CStr(Math.Round(Deslocamento_Maximo, 4)) & " cm" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = " & CStr(Math.Round((Mmax), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = " & CStr(Math.Round((Ma), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = " & CStr(Math.Round((Mb), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = " & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = " & CStr(Math.Round((Mc), 2) / 100) & " KN.m" & Environment.NewLine
        End If

        'ENGASTADA - ENGASTADA

        If (Caso = 5) Then

            ' Case 5 prints only the value lines, each preceded by one blank line, with the same
            ' rounding and division by 100 as the other cases.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & CStr(Math.Round(Deslocamento_Maximo, 4)) & " cm" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mmax = " & CStr(Math.Round((Mmax), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Ma = " & CStr(Math.Round((Ma), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mb = " & CStr(Math.Round((Mb), 2) / 100) & " KN.m" & Environment.NewLine

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Mc = " & CStr(Math.Round((Mc), 2) / 100) & " KN.m" & Environment.NewLine
        End If

    End Sub

    '==============================================================================================================================================
    '                CALCULO DO MOMENTO SOLICITANTE DE CÁLCULO PELA EQUAÇÃO AMPLIFICADORA CONFORME NBR 8800/2008 - 5.4.1.1 - 5.4.1.2
    '==============================================================================================================================================

    Public Function FUN_Msd_Final(ByRef Aux_Msd_Inf As Double, ByRef Aux_Msd_Sup As Double, ByRef Nsd As Double, ByRef E As Double, ByRef I As Double, ByRef K As Double, ByRef L As Double)

        ' The amplified moment stays in the same unit as the two input moments; only the text
        ' shown in the report is divided by 100.
        Dim Msd_Final As Double  '------> VARIÁVEL PARA ARMAZENAR O VALOR DO MOMENTO DE CÁLCULO AMPLIFICADO
        Dim M1 As Double    '------> VARIÁVEL PARA ARMAZENAR O MENOR MOMENTO SOLICITANTE DO PERFIL (EM VALOR ABSOLUTO)
        Dim M2 As Double    '------> VARIÁVEL PARA ARMAZENAR O MAIOR MOMENTO SOLICITANTE DO PERFIL (EM VALOR ABSOLUTO)
        Dim Cm As Double    '------> VARIÁVEL PARA ARMAZENAR O CÁLCULO DO COEFICIENTE Cm
        Dim B1 As Double    '------> VARIÁVEL PARA ARMAZENAR O CÁLCULO DO COEFICIENTE B1
        Dim Ne As Double    '------> VARIÁVEL PARA ARMAZENAR O CÁLCULO DO ESFORÇO CRÍTICO ELÁSTICO NE

        '=====================================================================================================================================
        '           CÁLCULO DO MOMENTO DE CÁLCULO B1 * Msd COFORME NBR8800:2008 - 5.4.1.1 - 5.4.1.2
        '=====================================================================================================================================

        M1 = System.Math.Min(System.Math.Abs(Aux_Msd_Inf), System.Math.Abs(Aux_Msd_Sup))
        ' Taking absolute values drops the signs of both end moments, so M2, and the moment
        ' returned later, is never negative while B1 is a real number.
        M2 = System.Math.Max(System.Math.Abs(Aux_Msd_Inf), System.Math.Abs(Aux_Msd_Sup))

        ' M1 is the smaller absolute end moment, so M1 / M2 is at most 1 and Cm is at least 0.2.
        ' For example, equal end moments give 0.6 - 0.4 * 1 = 0.2. If M2 is zero, both are, the
        ' Double division yields NaN, and Cm follows. Cm is rounded to 2
        ' decimals here, and that rounded value is what feeds B1.
        Cm = Math.Round(0.6 - 0.4 * (M1 / M2), 2)

        ' The Cm block shows M1 and M2 unrounded (divided by 100), while Cm is shown with the 2
        ' decimals it was rounded to.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cálculo do Coeficiente Cm: " & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "M1 Menor Momento Entre Msd Inferior e Msd Superior: " & CStr(M1 / 100) & " KN.m" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "M2 Maior Momento Entre Msd Inferior e Msd Superior: " & CStr(M2 / 100) & " KN.m" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cm = 0.6 - 0.4 * (M1 / M2)" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cm: " & CStr(Cm) & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine

        '===================================================================================================================================
        '  CÁLCULO DO ESFORÇO CRÍTICO DE FLAMBAGEM ELÁSTICO Ne DE CÁLCULO PELA EQUAÇÃO DE EULER CONFORME NBR 8800/2008 - ANEXO H - [H.1-1]
        '===================================================================================================================================
        Ne = Math.Round(((System.Math.PI ^ 2) * E * I) / ((K * L) ^ 2), 2)

        ' Ne, rounded to 2 decimals on the line above, is what B1 divides by. If K or L is zero,
        ' Ne is Infinity, Nsd / Ne becomes 0 and B1 reduces to Cm before the clamp below. The
        ' value is printed with a KN label and no division by 100.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ne:" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ne = ((PI^2) * E * I) / (K * L)^2" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ne = " & CStr(Ne) & " KN" & Environment.NewLine

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine

        '==================================================================================================================================
        '                     CÁLCULO DO COEFICIENTE AMPLIFICADOR B1 CONFORME NBR 8800/2008 - 5.4.1.2.2 [ 5.4-2 ]
        '==================================================================================================================================


        B1 = Math.Round(Cm / (1 - (Nsd / Ne)), 2)  '----> CÁLCULO DO MOMENTO AMPLIFICADOR B1 -> [ 5.4-2 ]

        ' B1 is kept at least 1, so the moment is never reduced. Example: Cm = 0.2 with Nsd / Ne =
        ' 0.5 gives 0.2 / 0.5 = 0.4, raised to 1; Cm = 0.6 with Nsd / Ne = 0.6 gives 0.6 / 0.4 =
        ' 1.5, kept. When Nsd exceeds Ne the denominator is negative and the clamp yields 1; when
        ' Nsd equals Ne the Double division gives Infinity, which passes the test unchanged; a NaN
        ' B1 also fails the comparison and stays NaN.
        If B1 < 1 Then
            B1 = 1
        End If

        ' The B1 text shows only the clamped, rounded value that actually multiplies M2.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cálculo do Coeficiente Amplificador B1:" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "B1 = Cm / (Nsd1 / Ne)" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "B1: " & CStr(B1) & Environment.NewLine

        '===================================================================================================================================
        '                                   CÁLCULO DO MOMENTO DE CÁLCULO AMPLIFICADO B1 * Msd
        '===================================================================================================================================

        Msd_Final = Math.Round((B1 * M2), 2)

        ' Msd_Final is B1 times the larger absolute end moment, rounded to 2 decimals: B1 = 1.5
        ' with M2 = 2000 gives 3000, shown as 30 KN.m.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Msd Final = B1 * Msd" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Msd Final = " & CStr(Math.Round(Msd_Final / 100, 2)) & " KN.m" & Environment.NewLine

        ' With no As clause the function returns Object, so the caller receives the boxed Double
        ' in the input moment unit, not the value divided by 100.
        Return Msd_Final

    End Function

    '==================================================================================================================================
    '     CÁLCULO DA EQUAÇÃO DE INTERAÇÃO FLEXÃO / FLEXÃO / COMPRESSÃO - NBR 8800/2008 - EQUAÇÃO 5.41 - 5.42
    '==================================================================================================================================

    Public Function FUN_EQUACAO_INTERACAO(ByRef Nsd As Double, ByRef Nrd As Double, ByRef Msdx As Double, ByRef Mrdx As Double, _
                                          ByRef Msdy As Double, ByRef Mrdy As Double)

        ' Eqt starts at 0. If Nsd / Nrd is NaN (both zero), neither branch below assigns it, so
        ' the report prints the passing message and 0 is returned.
        Dim Eqt As Double

        ' The check block is appended after whatever the report already contains, so calling this
        ' after FUN_Msd_Final places the check below the amplification steps.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Verificação 1:" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Verificação 1 = Nsd / Nrd" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' The ratio is shown rounded to 2 decimals, but the branch tests below use the unrounded
        ' ratio: 0.197 shows as 0.2 yet takes the second branch.
        RichTextBox_CALCULOS.Text &= "Verificação 1 = " & CStr(Math.Round(Nsd / Nrd, 2)) & Environment.NewLine

        ' High-axial branch: Nsd / Nrd = 0.5, Msdx / Mrdx = 0.3 and Msdy / Mrdy = 0.15 give 0.5 +
        ' 8 / 9 * 0.45 = 0.9. The moment ratios are used with their signs as given, with no
        ' absolute value applied.
        If Nsd / Nrd >= 0.2 Then
            Eqt = ((Nsd / Nrd) + (8 / 9) * ((Msdx / Mrdx) + (Msdy / Mrdy)))

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se Nsd/Nrd >= 2 Então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Verificação 2 = Nsd / Nrd + 8 / 9 * (Msdx / Mrdx + Msdy / Mrdy)" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Verificação 2 = " & CStr(Math.Round(Eqt, 2)) & Environment.NewLine

        End If

        ' Low-axial branch: the axial term is halved and the moment ratios are added without the 8
        ' / 9 factor; Nsd / Nrd = 0.1 with ratios 0.6 and 0.3 gives 0.05 + 0.9 = 0.95.
        If Nsd / Nrd < 0.2 Then
            Eqt = ((Nsd / (2 * Nrd)) + ((Msdx / Mrdx) + (Msdy / Mrdy)))

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se Nsd/Nrd < 2 Então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Verificação 2 = Nsd / (2*Nrd) + (Msdx / Mrdx + Msdy / Mrdy)" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Verificação 2 = " & CStr(Math.Round(Eqt, 2)) & Environment.NewLine

        End If

        ' The pass decision uses the unrounded Eqt, so 1.004 prints as 1 above yet is reported as
        ' not resisting.
        If Eqt <= 1 Then
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se Verificação <= 1 então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Pilar Resiste" & Environment.NewLine
        Else
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Se Verificação > 1 então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Pilar Não Resiste" & Environment.NewLine
        End If

        ' Eqt is returned unrounded and, with no As clause, as Object; the caller can compare it
        ' to 1 to reach the same verdict printed here.
        Return Eqt

    End Function


End Class
