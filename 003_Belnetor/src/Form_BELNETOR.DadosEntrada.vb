' Reads and checks the input fields for three member designs (a bolted tension tie, a compression
' strut and a bolted truss member in tension). Each numeric text box becomes a Double handed back
' through ByRef parameters, and each accepted value is echoed with its unit onto the shared
' RichTextBox_CALCULOS report. Each routine walks its fields in order and never stops early: an
' invalid field only raises a message box and leaves the matching parameter holding whatever the
' caller passed in. A closing test appends one reminder line when any checked field is
' non-numeric, so the caller gets a full parameter set either way and has to decide for itself
' whether to go on. Two class-level values are also read: folga for the hole clearance and Rmin
' for the strut length limit.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

#Region "Definindo Variáveis"
#End Region

#Region "Funçãos"
    ''' <summary>
    ''' Tension-tie version. The caller's variables are overwritten only for fields that pass
    ''' IsNumeric, so earlier values survive a bad entry. Text is turned into Double by implicit
    ''' conversion, which compiles only with Option Strict off.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_TIRANTE(ByRef Carga_Tracao As Double, ByRef NPY As Double, ByRef NPX As Double, ByRef DPX As Double, ByRef DPY As Double, ByRef DPB As Double, ByRef Fu As Double, ByRef Fy As Double, ByRef D_Parafuso As Double, ByRef D_Furo As Double)

        '===== Definir Carga Solicitante TRAÇÃO NSD (KN) =====
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        If Not IsNumeric(TextBox_TIRANTE_CARGA_TRACAO.Text) Then
            ' A missing load only warns. Execution falls through to the next field and
            ' Carga_Tracao keeps its incoming value.
            MsgBox("Entrar com a Carga Solicitante Tração")
        Else
            Carga_Tracao = TextBox_TIRANTE_CARGA_TRACAO.Text
            ' The label and unit are appended after the value, so the report grows on every call.
            ' Nothing in this routine clears it.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Carga Solicitante Tração - Nsd = " & Carga_Tracao & " KN" & Environment.NewLine
        End If

        '===== Número de Parafusos em Y =====
        If Not IsNumeric(TextBox_TIRANTE_NPY.Text) Then
            MsgBox("Entrar com o Número de Parafusos em Y")
        Else
            ' Any numeric text is accepted here, including zero, negatives and fractions. Of all
            ' the fields, only NPX gets a range rule.
            NPY = TextBox_TIRANTE_NPY.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Número de Parafusos em Y - NPY = " & NPY & Environment.NewLine
        End If

        '===== Número de Parafuso em X =====
        If Not IsNumeric(TextBox_TIRANTE_NPX.Text) Then
            MsgBox("Entrar com o Número de Parafuso em X")
        Else
            ' The text is compared with 1 numerically through late binding, so an entry of 2 is
            ' stored while 1 or less shows the message and leaves NPX untouched. Because such a
            ' value is still numeric, the closing reminder is not written for it.
            If TextBox_TIRANTE_NPX.Text > 1 Then
                NPX = TextBox_TIRANTE_NPX.Text
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Numeros de Parafusos em X - NPX = " & NPX & Environment.NewLine
            Else
                MsgBox("Número de Parafuso em X > 1")
            End If
        End If

        '===== Distância Entre Parafuso em X =====
        If Not IsNumeric(TextBox_TIRANTE_DPX.Text) Then
            MsgBox("Entrar com a Distância Entre Parafusos em X - DPX")
        Else
            DPX = TextBox_TIRANTE_DPX.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Distância Entre Parafusos em X - DPX = " & DPX & " cm" & Environment.NewLine
        End If

        '===== Distância Entre Parafuso em Y =====
        If Not IsNumeric(TextBox_TIRANTE_DPY.Text) Then
            MsgBox("Entrar com a Distância Entre Parafusos em Y - DPY")
        Else
            DPY = TextBox_TIRANTE_DPY.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Distância Entre Parafusos em Y - DPY = " & DPY & " cm" & Environment.NewLine
        End If

        '===== Distância dos Parafusos à Borda =====
        If Not IsNumeric(TextBox_TIRANTE_DPB.Text) Then
            MsgBox("Entrar com a Distância dos Parafusos à Borda - DPB")
        Else
            DPB = TextBox_TIRANTE_DPB.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Distância dos Parafusos à Borda - DPB = " & DPB & " cm" & Environment.NewLine
        End If

        '===== Tensão de Ruptura do Aço - Fu =====
        If Not IsNumeric(TextBox_TIRANTE_FU.Text) Then
            MsgBox("Entrar com a Tensão de Ruptura do Aço - Fu ou Escolher o Tipo de Aço")
        Else
            Fu = TextBox_TIRANTE_FU.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Tensão de Ruptura do Aço - Fu = " & Fu & " KN/cm²" & Environment.NewLine
        End If

        '===== Tensão de Escoamento do Aço - Fy =====
        If Not IsNumeric(TextBox_TIRANTE_FY.Text) Then
            MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
        Else
            Fy = TextBox_TIRANTE_FY.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        End If

        '===== Diametro do Parafuso =====
        If Not IsNumeric(TextBox_TIRANTE_D_PARAFUSO.Text) Then
            MsgBox("Entrar com o Diametro do Parafuso")
        Else
            ' The entry is divided by 10 to give the centimetre value the report labels it with,
            ' so 16 entered becomes 1.6 cm.
            D_Parafuso = TextBox_TIRANTE_D_PARAFUSO.Text / 10
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Diametro do Parafuso = " & D_Parafuso & " cm" & Environment.NewLine

            ' The hole diameter is the bolt diameter plus the class-level clearance folga, so 16
            ' entered gives 1.6 plus folga. Both values are set only when the diameter text is
            ' numeric.
            D_Furo = D_Parafuso + folga
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Diametro do Furo = " & D_Furo & " cm" & Environment.NewLine
        End If

        '===== Coeficiente de Tensão =====
        If ListBox_COEFICIENTE_TENSAO.Text = "" Then
            ' The stress coefficient list is checked only for an empty selection. Nothing is read
            ' from it here, and it is not part of the closing test below.
            MsgBox("Entrar com o Coeficiente de Tensão")
        End If
        '===== Verificação de Entrada de Todos os Dados =====
        If Not IsNumeric(TextBox_TIRANTE_CARGA_TRACAO.Text) Or Not IsNumeric(TextBox_TIRANTE_NPY.Text) Or Not IsNumeric(TextBox_TIRANTE_NPX.Text) Or Not IsNumeric(TextBox_TIRANTE_DPX.Text) Or Not IsNumeric(TextBox_TIRANTE_DPY.Text) Or Not IsNumeric(TextBox_TIRANTE_DPB.Text) Or Not IsNumeric(TextBox_TIRANTE_FU.Text) Or Not IsNumeric(TextBox_TIRANTE_FY.Text) Or Not IsNumeric(TextBox_TIRANTE_D_PARAFUSO.Text) Then
            ' Or evaluates every IsNumeric call without short-circuiting. The reminder is written
            ' once no matter how many fields failed.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Entrar com os dados que forão indicados!" & Environment.NewLine
        End If
    End Sub

    ''' <summary>
    ''' Compression-strut version with the same fall-through behaviour. K and L are set together,
    ''' and only inside the branch for a numeric length.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_ESCORA(ByRef Carga_Compressao As Double, ByRef E As Double, ByRef L As Double, ByRef Fy As Double, ByRef K As Double)

        '===== Definir Carga Solicitante COMPRESSÃO NSD (KN) =====
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' Same pattern as the tie: warn, skip the assignment and continue with the next field.
        If Not IsNumeric(TextBox_ESCORA_CARGA_COMPRESSAO.Text) Then
            MsgBox("Entrar com a Carga Solicitante Compressão")
        Else
            Carga_Compressao = TextBox_ESCORA_CARGA_COMPRESSAO.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Carga Solicitante Compressão - Nsd = " & Carga_Compressao & " KN" & Environment.NewLine
        End If

        '===== Módulo de Elasticidade =====
        If Not IsNumeric(TextBox_ESCORA_E.Text) Then
            MsgBox("Entrar com o Módulo de Elasticidade - E")
        Else
            ' E is taken as entered in kN/cm² with no range rule, so any numeric value is
            ' accepted.
            E = TextBox_ESCORA_E.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Módulo de Elasticidade - E = " & E & " KN/cm²" & Environment.NewLine
        End If

        '===== Tensão de Escoamento do Aço - Fy =====
        If Not IsNumeric(TextBox_ESCORA_FY.Text) Then
            MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
        Else
            Fy = TextBox_ESCORA_FY.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        End If

        '===== Comprimento ========
        Dim Lp As Double

        If Not IsNumeric(TextBox_ESCORA_L.Text) Then
            MsgBox("Entrar com o Comprimento - L")
        Else
            ' K comes from the buckling-coefficient result box rather than a value typed for this
            ' check. It is read before L so the length limit can be derived from it.
            K = TextBox_ESCORA_K_RESULTADO.Text
            ' Lp is the largest length that keeps K·L/Rmin at or below 200, rounded to two
            ' decimals. With Rmin = 2 and K = 1, Lp = 400 cm, so an L of 450 would be flagged.
            Lp = Math.Round(200 * Rmin / K, 2)
            L = TextBox_ESCORA_L.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Coeficiente de Flambagem por Flexão - K = " & K & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "L = " & L & " cm" & Environment.NewLine

            ' Going past Lp only warns. L has already been written to the report and is still
            ' returned to the caller.
            If L > Lp Then
                MsgBox("O Comprimento - L está maior que o permitido")
            End If
        End If

        '===== Verificação de Entrada de Todos os Dados =====
        If Not IsNumeric(TextBox_ESCORA_CARGA_COMPRESSAO.Text) Or Not IsNumeric(TextBox_ESCORA_E.Text) Or Not IsNumeric(TextBox_ESCORA_L.Text) Or Not IsNumeric(TextBox_ESCORA_FY.Text) Then
            ' The closing test covers load, E, length and Fy only. The K result box is not part of
            ' it.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Entrar com os dados que forão indicados!" & Environment.NewLine
        End If
    End Sub

    ''' <summary>
    ''' Truss-member tension version that mirrors the tie routine field for field but reads the
    ''' TRELICA text boxes. It shares the coefficient list and folga with the tie routine, so a
    ''' change to one check usually belongs in both.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_TRELICA_TRACAO(ByRef Carga_Tracao As Double, ByRef NPY As Double, ByRef NPX As Double, ByRef DPX As Double, ByRef DPY As Double, ByRef DPB As Double, ByRef Fu As Double, ByRef Fy As Double, ByRef D_Parafuso As Double, ByRef D_Furo As Double)

        '===== Definir Carga Solicitante TRAÇÃO NSD (KN) =====
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' A missing load warns and leaves Carga_Tracao as passed in, exactly as in the tie
        ' routine.
        If Not IsNumeric(TextBox_TRELICA_CARGA_TRACAO.Text) Then
            MsgBox("Entrar com a Carga Solicitante Tração")
        Else
            Carga_Tracao = TextBox_TRELICA_CARGA_TRACAO.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Carga Solicitante Tração = " & Carga_Tracao & " KN" & Environment.NewLine
        End If

        '===== Número de Parafusos em Y =====
        If Not IsNumeric(TextBox_TRELICA_NPY.Text) Then
            MsgBox("Entrar com o Numero de Parafuso em Y")
        Else
            NPY = TextBox_TRELICA_NPY.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Numeros de Parafusos em Y - NPY = " & NPY & Environment.NewLine
        End If

        '===== Número de Parafuso em X =====
        If Not IsNumeric(TextBox_TRELICA_NPX.Text) Then
            MsgBox("Entrar com o Numero de Parafuso em X")
        Else
            ' Same numeric greater-than-one test as for the tie. A count of 1 or less warns and
            ' leaves NPX as the caller supplied it.
            If TextBox_TRELICA_NPX.Text > 1 Then
                NPX = TextBox_TRELICA_NPX.Text
                RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Numeros de Parafusos em X - NPX = " & NPX & Environment.NewLine
            Else
                MsgBox("Número de Parafuso em X > 1")
            End If
        End If

        '===== Distância Entre Parafuso em X =====
        If Not IsNumeric(TextBox_TRELICA_DPX.Text) Then
            MsgBox("Entrar com a Distância Entre Parafusos em X - DPX")
        Else
            DPX = TextBox_TRELICA_DPX.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Distância Entre Parafusos em X - DPX = " & DPX & " cm" & Environment.NewLine
        End If

        '===== Distância Entre Parafuso em Y =====
        If Not IsNumeric(TextBox_TRELICA_DPY.Text) Then
            MsgBox("Entrar com a Distância Entre Parafusos em Y - DPY")
        Else
            DPY = TextBox_TRELICA_DPY.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Distância Entre Parafusos em Y - DPY = " & DPY & " cm" & Environment.NewLine
        End If

        '===== Distância dos Parafusos à Borda =====
        If Not IsNumeric(TextBox_TRELICA_DPB.Text) Then
            MsgBox("Entrar com a Distância dos Parafusos à Borda - DPB")
        Else
            DPB = TextBox_TRELICA_DPB.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Distância dos Parafusos à Borda - DPB = " & DPB & " cm" & Environment.NewLine
        End If

        '===== Tensão de Ruptura do Aço - Fu =====
        If Not IsNumeric(TextBox_TRELICA_FU.Text) Then
            MsgBox("Entrar com a Tensão de Ruptura do Aço - Fu ou Escolher o Tipo de Aço")
        Else
            Fu = TextBox_TRELICA_FU.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Tensão de Ruptura do Aço - Fu = " & Fu & " KN/cm²" & Environment.NewLine
        End If

        '===== Tensão de Escoamento do Aço - Fy =====
        If Not IsNumeric(TextBox_TRELICA_FY.Text) Then
            MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
        Else
            Fy = TextBox_TRELICA_FY.Text
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        End If

        '===== Diametro do Parafuso =====
        If Not IsNumeric(TextBox_TRELICA_D_PARAFUSO.Text) Then
            MsgBox("Entrar com o Diametro do Parafuso")
        Else
            ' Again divided by 10, so 20 entered is reported as 2 cm.
            D_Parafuso = TextBox_TRELICA_D_PARAFUSO.Text / 10
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Diametro do Parafuso = " & D_Parafuso & " cm" & Environment.NewLine

            ' Uses the same folga clearance as the tie routine, so both member types get identical
            ' hole sizes for the same bolt.
            D_Furo = D_Parafuso + folga
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Diametro do Furo = " & D_Furo & " cm" & Environment.NewLine
        End If

        '===== Coeficiente de Tensão =====
        If ListBox_COEFICIENTE_TENSAO.Text = "" Then
            ' As in the tie routine, an empty coefficient selection only warns and does not
            ' trigger the closing reminder.
            MsgBox("Entrar com o Coeficiente de Tensão")
        End If
        '===== Verificação de Entrada de Todos os Dados =====
        If Not IsNumeric(TextBox_TRELICA_CARGA_TRACAO.Text) Or Not IsNumeric(TextBox_TRELICA_NPY.Text) Or Not IsNumeric(TextBox_TRELICA_NPX.Text) Or Not IsNumeric(TextBox_TRELICA_DPX.Text) Or Not IsNumeric(TextBox_TRELICA_DPY.Text) Or Not IsNumeric(TextBox_TRELICA_DPB.Text) Or Not IsNumeric(TextBox_TRELICA_FU.Text) Or Not IsNumeric(TextBox_TRELICA_FY.Text) Or Not IsNumeric(TextBox_TRELICA_D_PARAFUSO.Text) Then
            ' The reminder is appended once if any of the nine TRELICA boxes is non-numeric.
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Entrar com os dados que forão indicados!" & Environment.NewLine
        End If
    End Sub
#End Region
End Class
