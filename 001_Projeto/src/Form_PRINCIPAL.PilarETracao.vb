' Computes design resistances of steel members and writes each step as a text report to
' RichTextBox_CALCULOS. The column button reads lengths, E and Fy from text boxes. It computes the
' compression resistance about each axis and keeps the smaller one, then the bending resistance
' and design moment about each axis. It shows these in result labels and passes them to the
' interaction check. Section properties, buckling factors and applied loads are not read here; the
' handler uses whatever the class holds when the button is clicked. FUN_Nrd_Tracao works only from
' its parameters and returns the smallest of gross yielding, net-section rupture and block shear.
Imports System.Math

Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''DADOS PERFIL''''''''''''''''''''''''''''''''

    '''''''''''''''''''''''''''DADOS PILAR''''''''''''''''''''''''''''''''

    Public Sub Button_PILAR_CALCULAR_Click(sender As Object, e As EventArgs) Handles Button_PILAR_CALCULAR.Click
        ' Only these five values and the restraint flag come from the form. Kx, Rx, Ag, Wx, Ix,
        ' Nsd_Compressao and the other section or load values passed below are not declared here,
        ' so their current class values are used.
        Dim Lb, Modulo_E, Contencao_Lateral, Fy, Lx, Ly As Double
        ' Text is converted to Double implicitly with the current culture. Empty or non-numeric
        ' text shows a message and stops the click before any report line is written.
        If Not IsNumeric(TextBox_PILAR_LB.Text) Or Not IsNumeric(TextBox_PILAR_E.Text) Or Not IsNumeric(TextBox_PILAR_FY.Text) Or Not IsNumeric(TextBox_PILAR_LX.Text) Or Not IsNumeric(TextBox_PILAR_LY.Text) Then
            ' Reached when any of the five texts fails IsNumeric; Or evaluates every test, so Lx
            ' and Ly are checked too even though the message names only three fields.
            MsgBox("Preencha comprimento, módulo E e Fy com valores numéricos válidos.")
            Exit Sub
        End If
        Lb = TextBox_PILAR_LB.Text
        Modulo_E = TextBox_PILAR_E.Text
        Fy = TextBox_PILAR_FY.Text
        Lx = TextBox_PILAR_LX.Text
        Ly = TextBox_PILAR_LY.Text
        ' FUN_Mrd receives lateral restraint as a numeric flag, 1 when the box is ticked and 0
        ' otherwise, rather than as a Boolean.
        If CheckBox_PILAR_CONTENCAO_LATERAL.Checked Then
            Contencao_Lateral = 1
        Else
            Contencao_Lateral = 0
        End If

        Dim Nrdx, Nrdy, Nrd As Double
        Dim MRdx, Msdx, MRdy, MSdy As Double
        Dim Equacao_Interacao As Double

        ' The report box is only appended to here and never cleared, so each click adds a new
        ' section after the earlier output.
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "                        Para Eixo X" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        ' Each axis uses its own K, length and radius of gyration (Kx, Lx, Rx here; Ky, Ly, Ry
        ' below); all other section arguments are shared.
        Nrdx = FUN_Nrd_Compressao(Kx, Lx, Rx, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw)
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "                        Para Eixo Y" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        Nrdy = FUN_Nrd_Compressao(Ky, Ly, Ry, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw)
        ' The governing axial resistance is the weaker axis, e.g. Nrdx 850 and Nrdy 620 give Nrd
        ' 620.
        Nrd = Math.Min(Nrdx, Nrdy)
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "                        Para Eixo X" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        ' Sub_Momento_Pilar gets this axis's top and bottom moments and length right before
        ' FUN_Mrd is called with Mmax, Ma, Mb and Mc. Those four are not locals, so FUN_Mrd
        ' receives the values they hold at that moment, and the y axis repeats the same call
        ' order.
        Call Sub_Momento_Pilar(Msdx_Sup, Msdx_Inf, Lx)
        MRdx = FUN_Mrd(Contencao_Lateral, Modulo_E, Fy, Wx, Zx, ya1, h, bf, tw, Tipo, Mmax, Ma, Mb, Mc, Lb, Ry, Iy)
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "                        Para Eixo Y" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" + System.Environment.NewLine
        Call Sub_Momento_Pilar(Msdy_Sup, Msdy_Inf, Ly)
        ' The y-axis check passes Wy and Zy. All other arguments, Ry and Iy for the lateral-torsional
        ' buckling among them, are the same as for the x axis.
        MRdy = FUN_Mrd(Contencao_Lateral, Modulo_E, Fy, Wy, Zy, ya1, h, bf, tw, Tipo, Mmax, Ma, Mb, Mc, Lb, Ry, Iy)
        ' Design moments are computed only after both resistances, each with Nsd_Compressao and
        ' that axis's inertia, K and length (Ix, Kx, Lx for x; Iy, Ky, Ly for y).
        Msdx = FUN_Msd_Final(Msdx_Inf, Msdx_Sup, Nsd_Compressao, Modulo_E, Ix, Kx, Lx)
        MSdy = FUN_Msd_Final(Msdy_Inf, Msdy_Sup, Nsd_Compressao, Modulo_E, Iy, Ky, Ly)

        Me.Label_PILAR_NRDX_RESULTADO.Visible = True
        Me.Label_PILAR_NRDY_RESULTADO.Visible = True
        Me.Label_PILAR_NRD_RESULTADO.Visible = True
        Me.Label_PILAR_MRDX_RESULTADO.Visible = True
        Me.Label_PILAR_MRDY_RESULTADO.Visible = True
        Me.Label_PILAR_MSDX_RESULTADO.Visible = True
        Me.Label_PILAR_MSDY_RESULTADO.Visible = True

        ' Axial results are shown exactly as returned, while the moments below are rounded.
        Me.Label_PILAR_NRDX_RESULTADO.Text = Nrdx & " KN"
        Me.Label_PILAR_NRDY_RESULTADO.Text = Nrdy & " KN"
        Me.Label_PILAR_NRD_RESULTADO.Text = Nrd & " KN"
        ' Moments are divided by 100 and rounded to 2 places before being labelled KN.m, e.g.
        ' 12345.678 becomes 123.46.
        Me.Label_PILAR_MRDX_RESULTADO.Text = Math.Round((MRdx / 100), 2) & " KN.m"
        Me.Label_PILAR_MRDY_RESULTADO.Text = Math.Round((MRdy / 100), 2) & " KN.m"
        Me.Label_PILAR_MSDX_RESULTADO.Text = Math.Round((Msdx / 100), 2) & " KN.m"
        Me.Label_PILAR_MSDY_RESULTADO.Text = Math.Round((MSdy / 100), 2) & " KN.m"
        ' The interaction check gets the smaller axial resistance Nrd together with both design
        ' moment and resistance pairs; its result is kept in Equacao_Interacao.
        Equacao_Interacao = FUN_EQUACAO_INTERACAO(Nsd_Compressao, Nrd, Msdx, MRdx, MSdy, MRdy)
    End Sub

    ''' <summary>
    ''' Declared without an As clause, so it returns an Object holding the Double assigned at the
    ''' end. Every parameter is ByRef, but none is assigned here. The report labels areas in cm² and
    ''' forces in KN, so Fy and Fu are taken per cm².
    ''' </summary>
    Public Function FUN_Nrd_Tracao(ByRef Ag As Double, ByRef tw As Double, ByRef bf As Double, ByRef D_Furo As Double, ByRef NPX As Integer, ByRef NPY As Integer, ByRef Xg As Double, ByRef DPX As Double, ByRef DPY As Double, ByRef DPB As Double, ByRef Fy As Double, ByRef Fu As Double, ByRef ya1 As Double, ByRef ya2 As Double, ByRef Cts As Double)

        Dim AL, FRA, ALE, At, Av, Abt, Avt, Resistencia_Cis_Bloco_Tr_A, Resistencia_Cis_Bloco_Tr_B, Resistencia_Cis_Bloco_Tr As Double
        Dim Resistencia_Escoamento, Resistencia_Ruptura_Liquida, Resistencia_Final As Double
        ' Net area removes NPY holes of diameter D_Furo through thickness tw, e.g. Ag 20, tw 0.8,
        ' D_Furo 2, NPY 2 gives 20 - 3.2 = 16.8.
        AL = Round((Ag - tw * D_Furo * NPY), 2)

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Área Liquida:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Liquida =  Ag - (tw * Diametro Furo * NPY)" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Liquida = " & AL & " cm²" + System.Environment.NewLine

        ' Connection length is (NPX - 1) * DPX, and the ratio is rounded to 2 places before it is
        ' subtracted from 1. Example: Xg 2.5, NPX 3, DPX 7.5 gives 2.5 / 15 = 0.1667, rounded to
        ' 0.17, so FRA = 0.83. With NPX = 1 the divisor is zero. A positive Xg then yields
        ' -Infinity, which the clamp below lifts to 0.6. Xg = 0 yields NaN, which is likewise set
        ' to 0.6.
        FRA = (1 - (Round(Xg / ((NPX - 1) * DPX), 2)))

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Área Liquida Efetiva:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Fator Redutor de Área = 1 - (Excentricidade / ((NPX - 1) * DPX))" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Fator Redutor de Área = " & FRA & System.Environment.NewLine

        ' Keeps FRA within 0.6 to 0.9. The explicit NaN test is needed because any comparison with
        ' NaN is False, so NaN would otherwise pass through both branches. Values already in range
        ' stay unchanged and add no report line.
        If FRA < 0.6 Or Double.IsNaN(FRA) Then
            FRA = 0.6

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Fator Redutor de Área Minimo = " & FRA & System.Environment.NewLine
        ElseIf FRA > 0.9 Then
            FRA = 0.9

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Fator Redutor de Área Maximo = " & FRA & System.Environment.NewLine
        End If

        ' Continuing the examples, 0.83 * 16.8 = 13.944 gives an effective net area of 13.94.
        ALE = Round(FRA * AL, 2)

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Liquida Efetiva = Fator Redutor Area * Área Liquida" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Liquida Efetiva = " & ALE & " cm²" + System.Environment.NewLine

        ' Gross-section yielding uses Ag, not the net area, e.g. 20 * (25 / 1.1) = 454.545,
        ' rounded to 454.55.
        Resistencia_Escoamento = Round((Ag * (Fy / ya1)), 2)

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Resistência ao Escoamento da Seção Bruta:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Escoamento da Seção Bruta = Ag * (Fy / ya1)" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Resistência à Escoamento da Seção Bruta = " & Resistencia_Escoamento & " KN" + System.Environment.NewLine

        ' Net rupture uses the clamped effective area, e.g. 13.94 * (40 / 1.35) = 413.037, rounded
        ' to 413.04.
        Resistencia_Ruptura_Liquida = Round((ALE * (Fu / ya2)), 2)

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Resistência à Ruptura da Seção Liquida:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Ruptura Seção Liquida = Área Liquida Efetiva * (Fu / ya2)" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Resistência à Ruptura da Seção Liquida = " & Resistencia_Ruptura_Liquida & " KN" + System.Environment.NewLine

        '''''''''''''''''''''''''''''
        'Cisalhamento de Bloco de Tração
        '''''''''''''''''''''''''''''''

        Abt = (tw * ((DPX * (NPX - 1)) + DPB))
        ' Abt is the gross shear area along one bolt line: NPX - 1 spacings plus the end distance
        ' DPB. Avt removes NPX - 0.5 holes from it. Example: tw 0.8, DPX 7.5, NPX 3, DPB 3.5 gives
        ' Abt 14.8 and Avt 14.8 - 4 = 10.8.
        Avt = Abt - (tw * D_Furo * (NPX - 0.5))

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Resistência ao Cisalhamento de Bloco:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = tw * (DPX * (NPX - 1) + DPB)" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = " & Round(Abt, 2) & " cm²" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Liquida Cisalhada = Área Bruta Cisalhada - tw * Diametro Furo * (NPX - 0.5)" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = " & Round(Avt, 2) & " cm²" + System.Environment.NewLine

        ' With two or more bolts across, both shear areas are doubled as two shear lines, e.g.
        ' 14.8 and 10.8 become 29.6 and 21.6. NPY of 1 or less keeps a single line.
        If NPY >= 2 Then
            Abt = 2 * Abt
            Avt = 2 * Avt

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Para Numero Parafuso em Y >= 2:" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = 2 * Área Bruta Cisalhada" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = " & Round(Abt, 2) & " cm²" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Liquida Cisalhada = 2 *  Área Liquida Cisalhada" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = " & Round(Avt, 2) & " cm²" + System.Environment.NewLine
        End If

        ' At is the net tension area. With one bolt across, it runs from the hole to half the
        ' flange width. Otherwise it is the NPY - 1 gaps between bolts, each reduced by one hole
        ' diameter, e.g. NPY 2, DPY 6, D_Furo 2, tw 0.8 gives 3.2. NPY of 0 or less also takes the
        ' Else branch.
        If NPY = 1 Then
            At = ((bf / 2) - (D_Furo * 0.5)) * tw

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Para Numero Parafuso em Y = 1:" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Liquida Tracionada = ((bf / 2) - Diametro Furo * 0.5) * tw" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = " & Round(At, 2) & " cm²" + System.Environment.NewLine
        Else
            At = (((NPY - 1) * (DPY)) - ((NPY - 1) * D_Furo)) * tw

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Para Numero Parafuso em Y >= 2:" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Liquida Tracionada = ((NPY - 1) * (DPY) - (NPY - 1) * Diametro Furo) * tw" + System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Área Bruta Cisalhada = " & Round(At, 2) & " cm²" + System.Environment.NewLine
        End If

        '''''''''''''''''''

        Resistencia_Cis_Bloco_Tr_A = Round(((1 / ya2) * (((0.6 * Fu) * Avt) + (Cts * Fu * At))), 2)
        ' A pairs net shear area with Fu, and B pairs gross shear area with Fy; both add Cts * Fu
        ' * At and divide by ya2. With Fu 40, Fy 25, Cts 1, ya2 1.35 and the areas above, A =
        ' 646.4 / 1.35 = 478.81 and B = 572 / 1.35 = 423.7.
        Resistencia_Cis_Bloco_Tr_B = Round(((1 / ya2) * (((0.6 * Fy) * Abt) + (Cts * Fu * At))), 2)
        ' The smaller value governs, and on a tie B is taken, which has the same value; here it is
        ' 423.7.
        If Resistencia_Cis_Bloco_Tr_A < Resistencia_Cis_Bloco_Tr_B Then
            Resistencia_Cis_Bloco_Tr = Resistencia_Cis_Bloco_Tr_A
        Else
            Resistencia_Cis_Bloco_Tr = Resistencia_Cis_Bloco_Tr_B
        End If

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Verificação 1:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cisalhamento Bloco A = (1 / ya2 * (0.6 * Fu * Área Liquida Cisalhada + Cts * Fu * Área Liquida Tracionada))" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Resistência ao Cisalhamento de Bloco A = " & Resistencia_Cis_Bloco_Tr_A & " KN" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Verificação 2:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cisalhamento Bloco B = (1 / ya2 * (0.6 * Fy * Área Liquida Cisalhada + Cts * Fu * Área Liquida Tracionada))" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Resistência ao Cisalhamento de Bloco B = " & Resistencia_Cis_Bloco_Tr_B & " KN" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "O Menor Entre a Verificação 1 e 2 será a Resistência ao Cisalhamento de Bloco Adotada:" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Resistência ao Cisalhamento de Bloco = " & Resistencia_Cis_Bloco_Tr & " KN" + System.Environment.NewLine

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "======================================================" + System.Environment.NewLine
        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Cálculo da Resistência à Tração:" + System.Environment.NewLine

        ' Picks the smallest of the three; ties favour yielding first, then rupture. With 454.55,
        ' 413.04 and 423.7, yielding fails the first test, and 413.04 <= 423.7 selects net
        ' rupture.
        If Resistencia_Escoamento <= Resistencia_Ruptura_Liquida And Resistencia_Escoamento <= Resistencia_Cis_Bloco_Tr Then
            Resistencia_Final = Resistencia_Escoamento
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Menor Resistência: Escoamento da Seção Bruta." + System.Environment.NewLine
        ElseIf Resistencia_Ruptura_Liquida <= Resistencia_Cis_Bloco_Tr Then
            Resistencia_Final = Resistencia_Ruptura_Liquida
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Menor Resistência: Ruptura da Seção Liquida." + System.Environment.NewLine
        Else
            Resistencia_Final = Resistencia_Cis_Bloco_Tr
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Menor Resistência: Cisalhamento de Bloco." + System.Environment.NewLine
        End If

        RichTextBox_CALCULOS.Text += System.Environment.NewLine
        RichTextBox_CALCULOS.Text += "Resistência à Tração = " & Resistencia_Final & " KN" + System.Environment.NewLine

        ' Each candidate was already rounded to 2 places, so the returned value matches the figure
        ' printed in the report.
        FUN_Nrd_Tracao = Resistencia_Final

    End Function

End Class
