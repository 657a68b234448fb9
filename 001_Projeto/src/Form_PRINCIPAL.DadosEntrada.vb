' Checks and reads the form's input fields for three member types: a tension member (TIRANTE), a
' compression member (ESCORA) and a truss tension member (TRELICA). It also computes column
' moments at quarter points. Each verification routine parses its text boxes into ByRef parameters
' and echoes every accepted value into RichTextBox_CALCULOS as a running calculation log. A
' non-numeric field shows a message box and leaves the caller's variable as it was, and a closing
' combined check appends one reminder line. Processing never stops here, so the caller must decide
' whether to continue. Sub_Momento_Pilar stores its results in the form-level fields Mmax, Ma, Mb
' and Mc, and the ESCORA check reads the form-level Rmin, which must be set before it runs.
Partial Public Class Form_PRINCIPAL
    Inherits Form

    ''' <summary>
    ''' Treats the moment as varying linearly along the column from Msd_Sup at the top to -Msd_Inf
    ''' at the bottom, and samples its absolute value at L/4, L/2 and 3L/4. Example: Msd_Sup=1000,
    ''' Msd_Inf=600, L=300 gives Declividade=5.333, Ma=|1000-400|=600, Mb=200, Mc=|1000-1200|=200
    ''' and Mmax=1000.
    ''' </summary>
    Sub Sub_Momento_Pilar(ByRef Msd_Sup As Double, ByRef Msd_Inf As Double, ByRef L As Double)

        Dim Declividade As Double

        ' Slope of the moment line per unit length; at x=L the line reaches
        ' Msd_Sup-(Msd_Inf+Msd_Sup) = -Msd_Inf. An L of zero makes this Double infinite or NaN
        ' rather than raising an error.
        Declividade = (Msd_Inf + Msd_Sup) / (L)

        ' Mmax compares only the two end moments; the quarter-point values are kept separately in
        ' Ma, Mb and Mc.
        Mmax = Math.Max(Math.Abs(Msd_Inf), Math.Abs(Msd_Sup))
        Ma = Math.Abs(Msd_Sup - Declividade * 1 / 4 * (L))
        Mb = Math.Abs(Msd_Sup - Declividade * 2 / 4 * (L))
        Mc = Math.Abs(Msd_Sup - Declividade * 3 / 4 * (L))

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mmax = Maximo |(Msd_Inf),(Msd_Sup)|)" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        ' Moments are divided by 100 before being labelled KN.m, so they are expected in KN.cm;
        ' 1000 prints as 10.
        RichTextBox_CALCULOS.Text += "Mmax: " & Math.Round(Mmax / 100, 2) & " KN.m" & Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Ma = Msd Superior - (Msd Inferior + Msd Superior) / L * 1 / 4 * L" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Ma: " & Math.Round(Ma / 100, 2) & " KN.m" & Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mb = Msd Superior - (Msd Inferior + Msd Superior) / L * 2 / 4 * L" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mb: " & Math.Round(Mb / 100, 2) & " KN.m" & Environment.NewLine

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mc = Msd Superior - (Msd Inferior + Msd Superior) / L * 3 / 4 * L" & Environment.NewLine
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "Mc: " & Math.Round(Mc / 100, 2) & " KN.m" & Environment.NewLine

    End Sub

    ''' <summary>
    ''' Only warns; it reads nothing and returns nothing, so an empty profile name (the form-level
    ''' Nome) or an empty action combination does not stop the caller.
    ''' </summary>
    Sub FUN_Verificacao_Dados_Entrada()

        If Nome = "" Then
            MsgBox("Entrar com o Nome do Perfil")
        End If

        If ListBox_TIPO_ACOES.Text = "" Then
            MsgBox("Entrar com a Combinação de Ações")
        End If

    End Sub
    ''' <summary>
    ''' Fills each ByRef argument from its TIRANTE text box and logs it. A field that fails
    ''' IsNumeric triggers a message and leaves that argument unchanged, so the caller sees its
    ''' earlier value or zero.
    ''' </summary>
    Sub FUN_Verificacao_Dados_Entrada_TIRANTE(ByRef Carga_Tracao As Double, ByRef NPY As Double, ByRef NPX As Double, ByRef DPX As Double, ByRef DPY As Double, ByRef DPB As Double, ByRef Fu As Double, ByRef Fy As Double, ByRef D_Parafuso As Double, ByRef D_Furo As Double)

        RichTextBox_CALCULOS.Text += Environment.NewLine

        If IsNumeric(TextBox_TIRANTE_CARGA_TRACAO.Text) = False Then
            MsgBox("Entrar com a Carga Solicitante Tração")
        Else
            Carga_Tracao = CDbl(TextBox_TIRANTE_CARGA_TRACAO.Text)
            RichTextBox_CALCULOS.Text += "Carga Solicitante Tração = " & Carga_Tracao & " KN" & Environment.NewLine
        End If

        If IsNumeric(TextBox_TIRANTE_NPY.Text) = False Then
            MsgBox("Entrar com o Numero de Parafuso em Y")
        Else
            NPY = CDbl(TextBox_TIRANTE_NPY.Text)
            RichTextBox_CALCULOS.Text += "Numeros de Parafusos em Y - NPY = " & NPY & Environment.NewLine
        End If

        If IsNumeric(TextBox_TIRANTE_NPX.Text) = False Then
            MsgBox("Entrar com o Numero de Parafuso em X")
        Else
            NPX = CDbl(TextBox_TIRANTE_NPX.Text)
            RichTextBox_CALCULOS.Text += "Numeros de Parafusos em X - NPX = " & NPX & Environment.NewLine
        End If

        If IsNumeric(TextBox_TIRANTE_DPX.Text) = False Then
            MsgBox("Entrar com a Distância Entre Parafusos em X - DPX")
        Else
            DPX = CDbl(TextBox_TIRANTE_DPX.Text)
            RichTextBox_CALCULOS.Text += "Distância Entre Parafusos em X - DPX = " & DPX & " cm" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TIRANTE_DPY.Text) = False Then
            MsgBox("Entrar com a Distância Entre Parafusos em Y - DPY")
        Else
            DPY = CDbl(TextBox_TIRANTE_DPY.Text)
            RichTextBox_CALCULOS.Text += "Distância Entre Parafusos em Y - DPY = " & DPY & " cm" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TIRANTE_DPB.Text) = False Then
            MsgBox("Entrar com a Distância dos Parafusos à Borda - DPB")
        Else
            DPB = CDbl(TextBox_TIRANTE_DPB.Text)
            RichTextBox_CALCULOS.Text += "Distância dos Parafusos à Borda - DPB = " & DPB & " cm" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TIRANTE_FU.Text) = False Then
            MsgBox("Entrar com a Tensão de Ruptura do Aço - Fu ou Escolher o Tipo de Aço")
        Else
            Fu = CDbl(TextBox_TIRANTE_FU.Text)
            RichTextBox_CALCULOS.Text += "Tensão de Ruptura do Aço - Fu = " & Fu & " KN/cm²" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TIRANTE_FY.Text) = False Then
            MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
        Else
            Fy = CDbl(TextBox_TIRANTE_FY.Text)
            RichTextBox_CALCULOS.Text += "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        End If

        If IsNumeric(TextBox_TIRANTE_D_PARAFUSO.Text) = False Then
            MsgBox("Entrar com o Diametro do Parafuso")
        Else
            ' The bolt diameter is typed in millimetres and divided by 10 so it is stored and
            ' logged in cm.
            D_Parafuso = (CDbl(TextBox_TIRANTE_D_PARAFUSO.Text)) / 10
            RichTextBox_CALCULOS.Text += "Diametro do Parafuso = " & D_Parafuso & " cm" & Environment.NewLine

            ' The hole diameter adds 0.35 cm to the bolt diameter; a 16 mm bolt gives 1.6 + 0.35 =
            ' 1.95 cm, which is also shown in the result label.
            D_Furo = D_Parafuso + 0.35
            Label_TIRANTE_D_FURO_RESULTADO.Visible = True
            ' The Double is assigned to Text through VB's implicit conversion, so it uses the
            ' current culture's decimal separator.
            Label_TIRANTE_D_FURO_RESULTADO.Text = D_Furo

        End If

        ' The coefficient list is only checked for a selection here; its value is read elsewhere.
        If ListBox_COEFICIENTE_TENSAO.Text = "" Then
            MsgBox("Entrar com o Coeficiente de Tensão")
        End If


        ' Uses Or, not OrElse, so every IsNumeric call runs. The coefficient list is not part of
        ' this check, and the reminder is appended once however many fields failed.
        If IsNumeric(TextBox_TIRANTE_CARGA_TRACAO.Text) = False Or IsNumeric(TextBox_TIRANTE_NPY.Text) = False Or IsNumeric(TextBox_TIRANTE_NPX.Text) = False Or IsNumeric(TextBox_TIRANTE_DPX.Text) = False Or IsNumeric(TextBox_TIRANTE_DPY.Text) = False Or IsNumeric(TextBox_TIRANTE_DPB.Text) = False Or IsNumeric(TextBox_TIRANTE_FU.Text) = False Or IsNumeric(TextBox_TIRANTE_FY.Text) = False Or IsNumeric(TextBox_TIRANTE_D_PARAFUSO.Text) = False Then

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Entrar com os dados que forão indicados!" & Environment.NewLine

        End If

    End Sub
    ''' <summary>
    ''' Reads the load, E, Fy and L for a compression member and warns when L exceeds the length
    ''' allowed by a slenderness limit of 200.
    ''' </summary>
    Sub FUN_Verificacao_Dados_Entrada_ESCORA(ByRef Carga_Compressao As Double, ByRef E As Double, ByRef L As Double, ByRef Fy As Double, ByRef K As Double)

        Dim n As Double

        RichTextBox_CALCULOS.Text += Environment.NewLine

        If IsNumeric(TextBox_ESCORA_CARGA_COMPRESSAO.Text) = False Then
            MsgBox("Entrar com a Carga Solicitante Compressão")
        Else
            Carga_Compressao = CDbl(TextBox_ESCORA_CARGA_COMPRESSAO.Text)
            RichTextBox_CALCULOS.Text += "Carga Solicitante Compressão = " & Carga_Compressao & " KN" & Environment.NewLine
        End If

        If IsNumeric(TextBox_ESCORA_E.Text) = False Then
            MsgBox("Entrar com o Módulo de Elasticidade - E")
        Else
            E = CDbl(TextBox_ESCORA_E.Text)
            RichTextBox_CALCULOS.Text += "Módulo de Elasticidade - E = " & E & " KN/cm²" & Environment.NewLine
        End If

        If IsNumeric(TextBox_ESCORA_FY.Text) = False Then
            MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
        Else
            Fy = CDbl(TextBox_ESCORA_FY.Text)
            RichTextBox_CALCULOS.Text += "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        End If

        If IsNumeric(TextBox_ESCORA_L.Text) = False Then
            MsgBox("Entrar com o Comprimento - L")
        Else
            ' K is read from the result box without an IsNumeric check, so that box must already
            ' hold a number when this runs.
            K = CDbl(TextBox_ESCORA_K_RESULTADO.Text)
            ' n is the largest L for which K*L/Rmin stays at or below 200; Rmin=2 and K=1 give
            ' n=400 cm, so L=450 triggers the warning below.
            n = Math.Round((200 * Rmin) / K, 2)
            L = CDbl(TextBox_ESCORA_L.Text)
            RichTextBox_CALCULOS.Text += "Coeficiente de Flambagem por Flexão - K = " & K & Environment.NewLine
            RichTextBox_CALCULOS.Text += "Comprimento - L = " & L & " cm" & Environment.NewLine
            ' This only warns: L is still stored in the ByRef argument and logged.
            If L > n Then
                MsgBox("O Comprimento - L está maior que o permitido")
            End If
        End If

        ' The K result box is not part of this combined check; only the four typed inputs are.
        If IsNumeric(TextBox_ESCORA_CARGA_COMPRESSAO.Text) = False Or IsNumeric(TextBox_ESCORA_E.Text) = False Or IsNumeric(TextBox_ESCORA_L.Text) = False Or IsNumeric(TextBox_ESCORA_FY.Text) = False Then

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Entrar com os dados que forão indicados!" & Environment.NewLine

        End If

    End Sub
    ''' <summary>
    ''' Uses the same steps and units as the TIRANTE routine, but reads the TRELICA text boxes and
    ''' shows the hole diameter in the TRELICA label.
    ''' </summary>
    Sub FUN_Verificacao_Dados_Entrada_TRELICA_TRACAO(ByRef Carga_Tracao As Double, ByRef NPY As Double, ByRef NPX As Double, ByRef DPX As Double, ByRef DPY As Double, ByRef DPB As Double, ByRef Fu As Double, ByRef Fy As Double, ByRef D_Parafuso As Double, ByRef D_Furo As Double)

        RichTextBox_CALCULOS.Text += Environment.NewLine

        If IsNumeric(TextBox_TRELICA_CARGA_TRACAO.Text) = False Then
            MsgBox("Entrar com a Carga Solicitante Tração")
        Else
            Carga_Tracao = CDbl(TextBox_TRELICA_CARGA_TRACAO.Text)
            RichTextBox_CALCULOS.Text += "Carga Solicitante Tração = " & Carga_Tracao & " KN" & Environment.NewLine
        End If

        If IsNumeric(TextBox_TRELICA_NPY.Text) = False Then
            MsgBox("Entrar com o Numero de Parafuso em Y")
        Else
            NPY = CDbl(TextBox_TRELICA_NPY.Text)
            RichTextBox_CALCULOS.Text += "Numeros de Parafusos em Y - NPY = " & NPY & Environment.NewLine
        End If

        If IsNumeric(TextBox_TRELICA_NPX.Text) = False Then
            MsgBox("Entrar com o Numero de Parafuso em X")
        Else
            NPX = CDbl(TextBox_TRELICA_NPX.Text)
            RichTextBox_CALCULOS.Text += "Numeros de Parafusos em X - NPX = " & NPX & Environment.NewLine
        End If

        If IsNumeric(TextBox_TRELICA_DPX.Text) = False Then
            MsgBox("Entrar com a Distância Entre Parafusos em X - DPX")
        Else
            DPX = CDbl(TextBox_TRELICA_DPX.Text)
            RichTextBox_CALCULOS.Text += "Distância Entre Parafusos em X - DPX = " & DPX & " cm" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TRELICA_DPY.Text) = False Then
            MsgBox("Entrar com a Distância Entre Parafusos em Y - DPY")
        Else
            DPY = CDbl(TextBox_TRELICA_DPY.Text)
            RichTextBox_CALCULOS.Text += "Distância Entre Parafusos em Y - DPY = " & DPY & " cm" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TRELICA_DPB.Text) = False Then
            MsgBox("Entrar com a Distância dos Parafusos à Borda - DPB")
        Else
            DPB = CDbl(TextBox_TRELICA_DPB.Text)
            RichTextBox_CALCULOS.Text += "Distância dos Parafusos à Borda - DPB = " & DPB & " cm" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TRELICA_FU.Text) = False Then
            MsgBox("Entrar com a Tensão de Ruptura do Aço - Fu ou Escolher o Tipo de Aço")
        Else
            Fu = CDbl(TextBox_TRELICA_FU.Text)
            RichTextBox_CALCULOS.Text += "Tensão de Ruptura do Aço - Fu = " & Fu & " KN/cm²" & Environment.NewLine
        End If
        If IsNumeric(TextBox_TRELICA_FY.Text) = False Then
            MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
        Else
            Fy = CDbl(TextBox_TRELICA_FY.Text)
            RichTextBox_CALCULOS.Text += "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        End If

        If IsNumeric(TextBox_TRELICA_D_PARAFUSO.Text) = False Then
            MsgBox("Entrar com o Diametro do Parafuso")
        Else
            ' Millimetres to centimetres, as in the TIRANTE routine.
            D_Parafuso = (CDbl(TextBox_TRELICA_D_PARAFUSO.Text)) / 10
            RichTextBox_CALCULOS.Text += "Diametro do Parafuso = " & D_Parafuso & " cm" & Environment.NewLine

            ' Uses the same 0.35 cm hole allowance; a 20 mm bolt gives 2.0 + 0.35 = 2.35 cm.
            D_Furo = D_Parafuso + 0.35
            Label_TRELICA_D_FURO_RESULTADO.Visible = True
            Label_TRELICA_D_FURO_RESULTADO.Text = D_Furo

        End If


        ' Checks the same shared coefficient list as the TIRANTE routine, and likewise only warns.
        If ListBox_COEFICIENTE_TENSAO.Text = "" Then
            MsgBox("Entrar com o Coeficiente de Tensão")
        End If

        ' All nine TRELICA fields are evaluated, because the Or operator does not short-circuit.
        ' Any single failure appends the reminder once, after the individual message boxes.
        If IsNumeric(TextBox_TRELICA_CARGA_TRACAO.Text) = False _
            Or IsNumeric(TextBox_TRELICA_NPY.Text) = False _
            Or IsNumeric(TextBox_TRELICA_NPX.Text) = False _
            Or IsNumeric(TextBox_TRELICA_DPX.Text) = False _
            Or IsNumeric(TextBox_TRELICA_DPY.Text) = False _
            Or IsNumeric(TextBox_TRELICA_DPB.Text) = False _
            Or IsNumeric(TextBox_TRELICA_FU.Text) = False _
            Or IsNumeric(TextBox_TRELICA_FY.Text) = False _
            Or IsNumeric(TextBox_TRELICA_D_PARAFUSO.Text) = False Then

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Entrar com os dados que forão indicados!" & Environment.NewLine

        End If

    End Sub

End Class
