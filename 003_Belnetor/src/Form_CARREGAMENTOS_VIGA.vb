''' <summary>
''' Load-case dialog: reads the section and span from read-only boxes, computes deflection, moments
''' and shear for the chosen case, writes them to Form_BELNETOR and appends the worked steps to
''' its report.
''' </summary>
Public Class Form_CARREGAMENTOS_VIGA
    ''' <summary>
    ''' Point load in KN, used as entered.
    ''' </summary>
    Public p As Double
    ''' <summary>
    ''' Distributed load stored per centimetre: the KN/m entry is divided by 100, and the report
    ''' multiplies by 100 to show KN/m again.
    ''' </summary>
    Public q As Double
    Public Aux_E As Double
    Public L As Double
    Public I As Double
    ''' <summary>
    ''' Applied moment stored in KN.cm: the KN.m entry is multiplied by 100. Every moment result is
    ''' divided by 100 when it is reported.
    ''' </summary>
    Public Momento As Double
    ''' <summary>
    ''' Declared but not assigned in this class. The load case comes from the radio buttons instead.
    ''' </summary>
    Public Caso As Double
    Public Deslocamento_Maximo As Double
    ''' <summary>
    ''' Maximum moment in KN.cm. Form_BELNETOR receives it both as Mmax and as Msd_VIGA.
    ''' </summary>
    Public Mmax As Double
    ''' <summary>
    ''' Ma, Mb and Mc are absolute moments in KN.cm. Each case either computes them or mirrors them
    ''' from Mmax and Ma.
    ''' </summary>
    Public Ma As Double
    Public Mb As Double
    Public Mc As Double

    Sub Button_CARREGAMENTOS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Each of the three load boxes gets its own message. The calculation below runs only if
        ' all three are numeric, so one click can show up to three messages and then do nothing.
        If IsNumeric(TextBox_P.Text) = False Then
            MsgBox("Entrar com a p (KN)")
        End If

        If IsNumeric(TextBox_Q.Text) = False Then
            MsgBox("Entrar com a Q (KN/m)")
        End If

        If IsNumeric(TextBox_M.Text) = False Then
            MsgBox("Entrar com a Momento (KN.m)")
        End If
        If IsNumeric(TextBox_P.Text) And IsNumeric(TextBox_Q.Text) And IsNumeric(TextBox_M.Text) Then
            p = TextBox_P.Text
            q = TextBox_Q.Text / 100
            Momento = TextBox_M.Text * 100
            ' I, E and L come from boxes that are not checked here. They are converted from text
            ' implicitly. L must be in centimetres to match the per-cm q and the KN.cm moment.
            I = TextBox_I.Text
            Aux_E = TextBox_E.Text
            L = TextBox_L.Text
            ' Each case block is a separate If, not an ElseIf, and each ends with Close. A case
            ' that computes its results writes them to Form_BELNETOR before closing, and in most
            ' cases also appends formulas and numbers to its report.
            If RadioButtonA.Checked = True Then

                ' Superposes the uniform-load and point-load deflections. M does not enter this
                ' case's deflection. Abs makes the value a magnitude.
                Deslocamento_Maximo = Math.Abs(5 / 384 * ((q * L ^ 4) / (Aux_E * I)) + 1 / 48 * ((p * L ^ 3) / (Aux_E * I)))
                ' Adds or subtracts half of M and keeps the larger, so the sign of M does not
                ' change the result. For example, q entered as 10 and L = 400 with no p or M gives
                ' 0.1*160000/8 = 2000 KN.cm, reported as 20 KN.m.
                Mmax = Math.Abs(Math.Max((q * L ^ 2) / 8 + (p * L) / 4 - Momento / 2, (q * L ^ 2) / 8 + (p * L) / 4 + Momento / 2))
                ' With the same inputs, 3*0.1*160000/32 = 1500 KN.cm, reported as 15 KN.m.
                Ma = Math.Abs((3 * q * L ^ 2) / 32 + (p * L) / 8 - Momento / 4)
                ' Mb and Mc copy Mmax and Ma, so this case's moment values are symmetric.
                Mb = Mmax
                Mc = Ma
                ' The report is built by appending to Text line by line. Earlier content is kept,
                ' and each run adds a new block.
                With Form_BELNETOR.RichTextBox_CALCULOS
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "p = " & Math.Round(p, 2) & " KN" & Environment.NewLine
                    .Text = .Text & "q = " & Math.Round(q * 100, 2) & " KN/m" & Environment.NewLine
                    .Text = .Text & "M = " & Math.Round(Momento / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Deslocamento Maximo = Abs( 5 / 384 * (q * L^4) / (E * I)  + 1 / 48 * (p * L^3) / (E * I) )" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Deslocamento Maximo = " & Math.Round(Deslocamento_Maximo, 3) & " cm" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mmax  = Abs( Maximo( [(q * L^2) / 8 + (p * L) / 4 - M/2],[(q * L^2) / 8 + (p * L) / 4 + M/2] ) )" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mmax = " & Math.Round(Mmax / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Ma  = Abs( (3 * q * L^2) / 32 + (p * L) / 8 - M/4)" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Ma = " & Math.Round(Ma / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mb  = Mmax" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mb = " & Math.Round(Mb / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mc  = Ma" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mc = " & Math.Round(Mc / 100, 2) & " KN.m" & Environment.NewLine
                End With
                Form_BELNETOR.Deslocamento_Maximo = Deslocamento_Maximo
                Form_BELNETOR.Msd_VIGA = Mmax
                ' Shear is the sum of three magnitudes, so the terms never cancel each other. With
                ' q = 0.1 and L = 400 alone, it gives 20 KN.
                Form_BELNETOR.Vsd_VIGA = Math.Abs(q * L / 2) + Math.Abs((p) / 2) + Math.Abs((Momento) / L)
                Form_BELNETOR.Mmax = Mmax
                Form_BELNETOR.Ma = Ma
                Form_BELNETOR.Mb = Mb
                Form_BELNETOR.Mc = Mc
                With Form_BELNETOR.RichTextBox_CALCULOS
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Vsd = Abs(q * L / 2) + Abs(p / 2) + Abs(M / L)" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Vsd = " & Math.Round(Form_BELNETOR.Vsd_VIGA, 2) & " KN" & Environment.NewLine

                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Msd = Mmax = " & Math.Round(Form_BELNETOR.Msd_VIGA / 100, 2) & " KN.m" & Environment.NewLine
                End With
                ' Close is called after all the Form_BELNETOR fields and the report are written.
                ' Those values are therefore in place before the dialog goes away.
                Close()
            End If

            If RadioButtonB.Checked = True Then

                ' Deflection adds the terms for q, p and M, each over E*I, and then takes the
                ' absolute value.
                Deslocamento_Maximo = Math.Abs(q * L ^ 4 / (8 * Aux_E * I) + p * L ^ 3 / (3 * Aux_E * I) + Momento * L ^ 2 / (2 * Aux_E * I))
                ' The sum qL²/2 + pL + M carries M at full value. With q = 0.1 and L = 400 alone,
                ' it gives 8000 KN.cm, reported as 80 KN.m.
                Mmax = Math.Abs(q * L ^ 2 / 2 + p * L + Momento)
                ' Ma, Mb and Mc use smaller fractions of the q and p terms (9/32 and 3/4, 1/8 and
                ' 1/2, 1/32 and 1/4). Each one still adds the full M.
                Ma = Math.Abs(9 * q * L ^ 2 / 32 + 3 * p * L / 4 + Momento)
                Mb = Math.Abs(q * L ^ 2 / 8 + p * L / 2 + Momento)
                Mc = Math.Abs(q * L ^ 2 / 32 + p * L / 4 + Momento)
                ' Unlike case A, this block opens with a "Carregamentos" heading before listing
                ' the loads.
                With Form_BELNETOR.RichTextBox_CALCULOS
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Carregamentos" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "p = " & Math.Round(p, 2) & " KN" & Environment.NewLine
                    .Text = .Text & "q = " & Math.Round(q * 100, 2) & " KN/m" & Environment.NewLine
                    .Text = .Text & "M = " & Math.Round(Momento / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Deslocamento Maximo = Abs(((q * L^4) / (8 * E * I)) + ((p * L^3) / (3 * E * I)) + ((M * L^2) / (2 * E * I))" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Deslocamento Maximo = " & Math.Round(Deslocamento_Maximo, 3) & " cm" & Environment.NewLine
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Mmax = Abs((q * L^2) / 2 + (p * L) + M)" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mmax = " & Math.Round(Mmax / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Ma = Abs((9 * q * L^2) / 32 + (3 * p * L) / 4 + M)" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Ma = " & Math.Round(Ma / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Mb = Abs((q * L^2) / 8 + (p * L) / 2 + M)" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mb = " & Math.Round(Mb / 100, 2) & " KN.m" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mc = Abs((q * L^2) / 32 + (p * L) / 4 + M)" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Mc = " & Math.Round(Mc / 100, 2) & " KN.m" & Environment.NewLine
                End With
                Form_BELNETOR.Deslocamento_Maximo = Deslocamento_Maximo
                Form_BELNETOR.Msd_VIGA = Mmax
                ' Shear is qL + p without Abs and without an M term. With q = 0.1 and L = 400, it
                ' gives 40 KN.
                Form_BELNETOR.Vsd_VIGA = q * L + p
                Form_BELNETOR.Mmax = Mmax
                Form_BELNETOR.Ma = Ma
                Form_BELNETOR.Mb = Mb
                Form_BELNETOR.Mc = Mc
                With Form_BELNETOR.RichTextBox_CALCULOS
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Vsd = q * L + p" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Vsd = " & Math.Round(Form_BELNETOR.Vsd_VIGA, 2) & " KN" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Msd = Mmax = " & Math.Round(Form_BELNETOR.Msd_VIGA / 100, 2) & " KN.m" & Environment.NewLine
                End With
                Close()
            End If
            If RadioButtonC.Checked = True Then
                ' The deflection for this case is the constant 1, and no deflection formula is
                ' written to the report.
                Deslocamento_Maximo = Math.Abs(1)
                ' Mmax takes a starting value from the q, p and M terms, adds the shear term times
                ' L/2, and subtracts qL²/8.
                Mmax = Math.Abs(-q * L ^ 2 / 12 - p * L / 8 + Momento / 4 + (q * L / 2 + p / 2 - (3 * Momento) / (2 * L)) * L / 2 - q * L ^ 2 / 8)
                ' Uses the same start and shear term as Mmax, but takes the shear term over L/4
                ' and subtracts qL²/32.
                Ma = Math.Abs(-q * L ^ 2 / 12 - p * L / 8 + Momento / 4 + (q * L / 2 + p / 2 - (3 * Momento) / (2 * L)) * L / 4 - q * L ^ 2 / 32)
                Mb = Mmax
                Mc = Ma
                Form_BELNETOR.Deslocamento_Maximo = Deslocamento_Maximo
                Form_BELNETOR.Msd_VIGA = Mmax
                ' Uses the same structure as case A, but the moment contributes 3M/(2L) instead of
                ' M/L.
                Form_BELNETOR.Vsd_VIGA = Math.Abs(q * L / 2) + Math.Abs((p) / 2) + Math.Abs((3 * Momento) / (2 * L))
                Form_BELNETOR.Mmax = Mmax
                Form_BELNETOR.Ma = Ma
                Form_BELNETOR.Mb = Mb
                Form_BELNETOR.Mc = Mc
                ' Only the shear and Msd are reported for this case. The loads, deflection, Ma and
                ' Mc are not written to the report.
                With Form_BELNETOR.RichTextBox_CALCULOS
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Vsd = Abs(q * L / 2) + Abs(p / 2) + Abs((3 * M) / (2 * L))" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Vsd = " & Math.Round(Form_BELNETOR.Vsd_VIGA, 2) & " KN" & Environment.NewLine
                    .Text = .Text & Environment.NewLine

                    .Text = .Text & "Msd = Mmax" & Environment.NewLine
                    .Text = .Text & Environment.NewLine
                    .Text = .Text & "Msd = " & Math.Round(Form_BELNETOR.Msd_VIGA / 100, 2) & " KN.m" & Environment.NewLine
                End With
                Close()
            End If
            ' Nothing is computed here. The deflection and moment fields are sent to Form_BELNETOR
            ' as they already stand on this instance, shear is set to 1, and no report text is
            ' added.
            If RadioButtonD.Checked = True Then
                Form_BELNETOR.Deslocamento_Maximo = Deslocamento_Maximo
                Form_BELNETOR.Msd_VIGA = Mmax
                Form_BELNETOR.Vsd_VIGA = 1
                Form_BELNETOR.Mmax = Mmax
                Form_BELNETOR.Ma = Ma
                Form_BELNETOR.Mb = Mb
                Form_BELNETOR.Mc = Mc
                Close()
            End If

        End If
    End Sub

    Private Sub Form_CARREGAMENTOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
