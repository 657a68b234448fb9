' Works out and logs the design tensile resistance of a bolted steel part as the smallest of three
' limit states: gross-section yielding, net-section rupture and block shear. The one function
' reads its inputs and computes the net area, the reduction factor Ct, the effective area, the
' shear areas and the tension area in order. Each later step reuses an earlier result. As it goes,
' it appends each step to two text boxes: this form's RichTextBox_CALCULOS gets the formulas and
' values, and Form_RESUMO's box gets a shorter summary. Neither box is cleared here, so each call
' adds to the text already in both boxes.
Partial Public Class Form_BELNETOR
    Inherits Form

    ''' <summary>
    ''' Returns Nrd, the lowest of Nrd_A, Nrd_B and Nrd_Bloco. Every parameter is ByRef, but none is
    ''' assigned in this body, so the caller's variables come back unchanged. The intermediate
    ''' values are rounded to two decimals with Math.Round, which uses the .NET default to-even rule
    ''' at midpoints. Agv, Anv and Ant are the exceptions: they are rounded only for display and
    ''' enter the block-shear formulas unrounded.
    ''' </summary>
    Public Function FUN_Nrd_Tracao(ByRef Ag As Double, ByRef tw As Double, ByRef bf As Double, ByRef D_Furo As Double, ByRef NPX As Integer, ByRef NPY As Integer, ByRef Xg As Double, ByRef DPX As Double, ByRef DPY As Double, ByRef DPB As Double, ByRef Fy As Double, ByRef Fu As Double, ByRef ya1 As Double, ByRef ya2 As Double, ByRef Cts As Double)

        '%% Cisalhamento de Bloco 1 %%%%%%
        Dim NrdA As Double
        '%% Cisalhamento de Bloco 2 %%%%%%
        Dim NrdB As Double
        '%% Adotado %%%%%%
        Dim Nrd As Double
        '%% Area Bruta Cisalandada %%%%%%
        Dim Agv As Double
        '%% Area Liquida Cisalandada %%%%%%
        Dim Anv As Double
        '%% Area Liquida Tracionada %%%%%%
        Dim Ant As Double
        '%% Fator de Redução de Area %%%%%%
        Dim Ct As Double
        '%% Area Liquida %%%%%%
        Dim An As Double
        '%% Area Liquida Efetiva %%%%%%
        Dim Ae As Double

        '%% Resistencia ao Escoamento da Seção Bruta a Tração (N) %%%%%%
        Dim Nrd_A As Double
        '%% Resistencia á Ruptura da Seção Liquida á Tração (N) %%%%%%
        Dim Nrd_B As Double
        '%% Resistencia ao Cisalhamento em Bloco (N) %%%%%%
        Dim Nrd_Bloco As Double


        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '%% Calculo Area Liquida (An) %%
        '%% Item 5.2.2 da norma %%
        '%% Q1 = At - A_Furos
        An = Math.Round(Ag - (tw * D_Furo * NPY), 2)
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%

        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' An, computed just above, removes one hole of width D_Furo through thickness tw for each
        ' of the NPY bolts across the section. Example: Ag = 10, tw = 0.5, D_Furo = 2, NPY = 2
        ' gives 10 - 2 = 8. Appending to Text with &= rebuilds the whole string each time, and
        ' numbers are turned into text in the current culture's format.
        Me.RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Cálculo da Área Liquida - (An):" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "An =  Ag - (tw * Dfuro * NPY)" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "An = " & An & " cm²" & Environment.NewLine

        ' Form_RESUMO is used through its form name, which in VB is the form's default instance.
        ' Its box gets only the labelled results, without the formula lines shown in the detailed
        ' box.
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Área Liquida - (An):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "An = " & An & " cm²" & Environment.NewLine

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '%% Método Formula com os Furos Alternados (0 <= S <= Sy) %%
        '%% Item 5.2.2.1 da norma %%
        '%% Calculo Formula (Ct) %%
        '%% Fator de Redução de Area %%
        '%% 1 - Xg / ((NPX - 1) * DPX)) %%
        Ct = 1 - Math.Round(Xg / ((NPX - 1) * DPX), 2)

        ' Ct is built by rounding the ratio Xg / ((NPX - 1) * DPX) to two decimals before
        ' subtracting it from 1, so the logged Ct has at most two decimals. Example: Xg = 2, NPX =
        ' 3, DPX = 5 gives 2 / 10 = 0.2 and Ct = 0.8, which falls inside the limits below and is
        ' kept as is.
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Cálculo do Fator Redutor de Área - (Ct):" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Ct = 1 - (Xg / ((NPX - 1) * DPX))" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Ct = " & Ct & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Fator Redutor de Área - (Ct):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Ct = " & Ct & Environment.NewLine

        ' Ct is held within 0.6 to 0.9 only after the raw value is logged, so the log shows both.
        ' Example: NPX = 2, DPX = 5, Xg = 3 gives 1 - 0.6 = 0.4, which is raised to 0.6. With NPX
        ' = 1 the divisor is zero. If Xg is above zero, Ct becomes minus infinity and is raised to
        ' 0.6. If Xg is zero, Ct is NaN and is likewise set to 0.6.
        If Ct < 0.6 Or Double.IsNaN(Ct) Then
            Ct = 0.6

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Ct Minimo = " & Ct & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Ct Minimo = " & Ct & Environment.NewLine
        ElseIf Ct > 0.9 Then
            ' Upper limit. Example: Xg = 0.5, NPX = 3, DPX = 5 gives a ratio of 0.05 and a raw Ct
            ' of 0.95, which is lowered to 0.9. Both the raw value and the limited value are
            ' logged.
            Ct = 0.9

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Ct Maximo = " & Ct & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Ct Maximo = " & Ct & Environment.NewLine
        End If

        '%% Ct * An %%
        Ae = Math.Round(Ct * An, 2)

        ' Ae, computed just above, uses Ct after the 0.6 to 0.9 limits have been applied. Example:
        ' Ct = 0.8 and An = 8 give Ae = 6.4. Nrd_B below is derived from this value.
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Cálculo da Área Liquida Efetiva - (Ae):" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Ae =Ct * An" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Áe = " & Ae & " cm²" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Área Liquida Efetiva - (Ae):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Ae = " & Ae & " cm²" & Environment.NewLine
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '	Figura 5.3.1.1.-
        '	Estado limite: Escoamento da seção bruta
        Nrd_A = Math.Round(Ag * (Fy / ya1), 2)

        ' Nrd_A, computed above, uses the gross area Ag with Fy and ya1 and does not depend on any
        ' of the hole data. Example: Ag = 10, Fy = 25, ya1 = 1.1 gives 10 * 22.727... = 227.27
        ' after rounding.
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Cálculo da Resistência ao Escoamento da Seção Bruta - (Nrd):" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd = Ag * (Fy / ya1)" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd_A & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Resistência ao Escoamento da Seção Bruta - (Nrd):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd_A & " KN" & Environment.NewLine
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%



        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '	Figura 5.3.1.2.-
        '	Estado limite: Ruptura da seção liquida
        Nrd_B = Math.Round(Ae * (Fu / ya2), 2)

        ' Nrd_B, computed above, uses the effective area Ae with Fu and ya2. Example: Ae = 6.4, Fu
        ' = 40, ya2 = 1.35 gives 256 / 1.35 = 189.63 after rounding.
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Cálculo da Resistência à Ruptura da Seção Liquida - (Nrd):" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd = Ae * (Fu / ya2)" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd_B & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Resistência à Ruptura da Seção Liquida - (Nrd):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd_B & " KN" & Environment.NewLine
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%


        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '%% Calculo Area Cisalhada (Agv) e (Anv) (5.4.3) %%
        '%% Figura 5.4.3.1 %%
        '%% Calculo Area Bruta Cisalhada (Agv) %%
        Agv = tw * ((DPX * (NPX - 1) + DPB))

        '%% Calculo Area Liquida Cisalhada (Anv) %%
        Anv = Agv - (tw * D_Furo * (NPX - 0.5))

        ' Agv covers the (NPX - 1) bolt spacings plus the end distance DPB through tw. Anv then
        ' removes NPX - 0.5 holes from it. Anv is taken from Agv before Agv may be doubled below.
        ' Example: tw = 0.5, DPX = 7.5, NPX = 3, DPB = 4, D_Furo = 2 gives Agv = 0.5 * 19 = 9.5
        ' and Anv = 9.5 - 0.5 * 2 * 2.5 = 7.
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Calculo da Área Bruta Cisalhada - (Agv):" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Agv = tw * (DPX * (NPX - 1) + DPB)" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Agv = " & Math.Round(Agv, 2) & " cm²" & Environment.NewLine

        ' Any NPY below 2, zero or negative included, keeps the single value. In that case the
        ' detailed box has already shown it, so only the summary line is added.
        If NPY < 2 Then
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Área Bruta Cisalhada - (Agv):" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Agv = " & Math.Round(Agv, 2) & " cm²" & Environment.NewLine
        Else
            ' Doubles Agv in place when NPY is 2 or more, for example from 9.5 to 19. Anv has
            ' already been derived from the single value and is doubled on its own further down.
            ' If Anv's calculation were moved below this line, it would subtract the holes once
            ' from the doubled area and then be doubled again.
            Agv = 2 * Agv

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Se Numero de Parafuso no Eixo Y >= 2 então:" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Agv = 2 * Agv" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Agv = " & Math.Round(Agv, 2) & " cm²" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Área Bruta Cisalhada - (Agv):" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Agv = " & Math.Round(Agv, 2) & " cm²" & Environment.NewLine
        End If
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '%% Area Liquida Cisalhada (Anv) %%
        '%% Figura 5.4.3.1 %%

        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Calculo da Área Liquida Cisalhada - (Anv):" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Anv = Agv - tw * Dfuro * (NPX - 0.5)" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Anv = " & Math.Round(Anv, 2) & " cm²" & Environment.NewLine


        ' This is the same test as for Agv, so Agv and Anv are always both single or both doubled.
        ' Example: Anv = 7 becomes 14 when NPY = 2.
        If NPY < 2 Then
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Calculo da Área Liquida Cisalhada - (Anv):" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Anv = " & Math.Round(Anv, 2) & " cm²" & Environment.NewLine
        Else
            Anv = 2 * Anv

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Se Numero de Parafuso no Eixo Y >= 2 então:" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Anv = 2 *  Anv" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Anv = " & Math.Round(Anv, 2) & " cm²" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Calculo da Área Liquida Cisalhada - (Anv):" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Anv = " & Math.Round(Anv, 2) & " cm²" & Environment.NewLine

        End If
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '%% Calculo Area Liquida Tração (Ant) %%
        '%% Figura 5.4.3.1 %%
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Calculo da Área Liquida Tracionada - (Ant):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Área Liquida Tracionada - (Ant):" & Environment.NewLine


        ' Only NPY exactly equal to 1 uses the half-flange formula. Every other value, including 0
        ' or a negative NPY, goes to the spacing formula, where NPY - 1 is then zero or negative.
        ' Example for NPY = 1: bf = 10, D_Furo = 2, tw = 0.5 gives (5 - 1) * 0.5 = 2.
        If NPY = 1 Then
            Ant = (((bf / 2) - (D_Furo * 0.5)) * tw)

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Se Numero de Parafuso no Eixo Y = 1 então:" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Ant = ((bf / 2) - Dfuro * 0.5) * tw" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Ant = " & Math.Round(Ant, 2) & " cm²" & Environment.NewLine


            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Ant = " & Math.Round(Ant, 2) & " cm²" & Environment.NewLine
        Else
            ' Counts NPY - 1 spacings across the bolts and removes one hole width for each.
            ' Example: NPY = 3, DPY = 6, D_Furo = 2, tw = 0.5 gives (12 - 4) * 0.5 = 4.
            Ant = (((NPY - 1) * DPY) - ((NPY - 1) * D_Furo)) * tw

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Se Numero de Parafuso no Eixo Y >= 2 então:" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Ant = ((NPY - 1) * (DPY) - (NPY - 1) * Dfuro) * tw" & Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Ant = " & Math.Round(Ant, 2) & " cm²" & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Ant = " & Math.Round(Ant, 2) & " cm²" & Environment.NewLine
        End If
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        '%% Cisalhamento em bloco (Nrd_Bloco) (5.4.3.1)%%
        '%% Ruptura por cisalhamento combinada com ruptura por tração%%
        NrdA = Math.Round((1 / ya2) * (0.6 * Fu * Anv + Cts * Fu * Ant), 2)
        '%% Escoamento por cisalhamento combinada com ruptura por tração%%
        NrdB = Math.Round((1 / ya2) * (0.6 * Fy * Agv + Cts * Fu * Ant), 2)

        ' NrdA uses Fu on the net shear area Anv, and NrdB uses Fy on the gross shear area Agv.
        ' Both add the same tension term Cts * Fu * Ant and are divided by ya2. Example: Fu = 40,
        ' Fy = 25, Cts = 1, ya2 = 1.35, Anv = 7, Agv = 9.5, Ant = 2 gives NrdA = 248 / 1.35 =
        ' 183.7 and NrdB = 222.5 / 1.35 = 164.81, so NrdB is taken. On a tie the Else branch picks
        ' NrdB, which has the same value.
        If NrdA < NrdB Then
            Nrd_Bloco = NrdA
        Else
            Nrd_Bloco = NrdB
        End If
        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%

        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Cálculo da Resistência ao Cisalhamento de Bloco - (Nrd):" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Resistência ao Cisalhamento de Bloco - (Nrd):" & Environment.NewLine

        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Verificação 1:" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd,A = (1 / ya2) * (0.6 * Fu * Anv + Cts * Fu * Ant)" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd,A = " & NrdA & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Nrd,A = " & NrdA & " KN" & Environment.NewLine

        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Verificação 2:" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd,B = (1 / ya2) * (0.6 * Fy * Agv + Cts * Fu * Ant)" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd,B = " & NrdB & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Nrd,B = " & NrdB & " KN" & Environment.NewLine

        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' Nrd_Bloco is shown in both boxes before the final comparison, so the summary lists all
        ' three limit states ahead of the one that governs.
        Me.RichTextBox_CALCULOS.Text &= "O Menor Entre a Verificação 1 e 2 será a Resistência ao Cisalhamento de Bloco Adotada:" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd_Bloco & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd_Bloco & " KN" & Environment.NewLine


        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Resistência à Tração - (Nrd):" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Resistência à Tração - (Nrd):" & Environment.NewLine


        ' Picks the smallest of the three resistances. Ties favour gross-section yielding first
        ' and net-section rupture second. Example: Nrd_A = 227.27, Nrd_B = 189.63, Nrd_Bloco =
        ' 164.81 fails the first test because 227.27 exceeds 189.63. It also fails the second test
        ' because 189.63 exceeds 164.81, so block shear governs. The message written in each
        ' branch names the limit state that was chosen.
        If Nrd_A <= Nrd_B And Nrd_A <= Nrd_Bloco Then
            Nrd = Nrd_A

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Menor Resistência: Escoamento da Seção Bruta." & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Menor Resistência: Escoamento da Seção Bruta." & Environment.NewLine
        ElseIf Nrd_B <= Nrd_Bloco Then
            Nrd = Nrd_B

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Menor Resistência: Ruptura da Seção Liquida." & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Menor Resistência: Ruptura da Seção Liquida." & Environment.NewLine
        Else
            Nrd = Nrd_Bloco

            Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Me.RichTextBox_CALCULOS.Text &= "Menor Resistência: Cisalhamento de Bloco." & Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text &= "Menor Resistência: Cisalhamento de Bloco." & Environment.NewLine
        End If

        ' The value logged here is the same Nrd that becomes the function's result in the final
        ' assignment. The result is set only after every log line has been written.
        Me.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Me.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd & " KN" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text &= "Nrd = " & Nrd & " KN" & Environment.NewLine

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        'Define Tensão de Resistência
        FUN_Nrd_Tracao = Nrd

    End Function
End Class
