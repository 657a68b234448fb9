' Reads and checks the truss and beam inputs, writes each accepted value into RichTextBox_CALCULOS
' as a running log, and handles choices made on the beam and column tabs. The FUN_Verificacao
' routines parse text boxes into ByRef Doubles, so the caller receives the parsed values. A box
' that fails IsNumeric raises a message box and leaves the caller's variable as it was. The
' handlers share class-level values with the rest of the form (Rmin, Ix, Rx, Ry, Kx, Ky,
' Deslocamento_Maximo, Deslocamento_Limite), so their results depend on whatever code set those
' values before them.
Imports System.Math

Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

#Region "Escolha das Opções"
    ''' <summary>
    ''' Fills Carga_Compressao, E, L and K through ByRef, logging each one as it is read. Every
    ''' field is checked on its own, so one bad box does not stop the others from being parsed. The
    ''' blank line appended first separates this block from earlier output in the log.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_TRELICA_COMPRESSAO(ByRef Carga_Compressao As Double, ByRef E As Double, ByRef L As Double, ByRef K As Double)

        Dim Lmax As Double
        RichTextBox_CALCULOS.Text &= Environment.NewLine

        If Not IsNumeric(TextBox_TRELICA_CARGA_COMPRESSAO.Text) Then
            MsgBox("Entrar com a Carga Solicitante Compressão")
        Else
            Carga_Compressao = CDbl(TextBox_TRELICA_CARGA_COMPRESSAO.Text)
            RichTextBox_CALCULOS.Text &= "Carga Solicitante Compressão = " & Carga_Compressao & " KN" & Environment.NewLine
        End If

        If Not IsNumeric(TextBox_TRELICA_E.Text) Then
            MsgBox("Entrar com o Módulo de Elasticidade - E")
        Else
            E = CDbl(TextBox_TRELICA_E.Text)
            RichTextBox_CALCULOS.Text &= "Módulo de Elasticidade - E = " & E & " KN/cm²" & Environment.NewLine
        End If

        If Not IsNumeric(TextBox_TRELICA_L.Text) Then
            MsgBox("Entrar com o Comprimento - L")
        Else
            ' K is read from the result box rather than typed by the user here. Rmin must already
            ' hold a value before this point, or Lmax is computed from whatever it currently
            ' contains.
            K = CDbl(TextBox_TRELICA_K_RESULTADO.Text)
            ' Worked case: Rmin = 2 and K = 1 give Lmax = 200 * 2 / 1 = 400. An L of 450 would
            ' then trigger the warning below.
            Lmax = Math.Round(200 * Rmin / K, 2)
            L = CDbl(TextBox_TRELICA_L.Text)
            RichTextBox_CALCULOS.Text &= "Coeficiente de Flambagem por Flexão - K = " & K & Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Comprimento - L = " & L & " cm" & Environment.NewLine

            ' Exceeding Lmax only warns the user; L is still returned to the caller and stays in
            ' the log.
            If L > Lmax Then
                MsgBox("O Comprimento - L está maior que o permitido")
            End If

        End If

        ' Runs after the individual checks and adds one summary line to the log.
        ' TextBox_TRELICA_FY is included in this test even though this routine never parses it.
        If Not IsNumeric(TextBox_TRELICA_CARGA_COMPRESSAO.Text) Or Not IsNumeric(TextBox_TRELICA_E.Text) Or Not IsNumeric(TextBox_TRELICA_L.Text) Or Not IsNumeric(TextBox_TRELICA_FY.Text) Then
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Entrar com os dados que forão indicados!" & Environment.NewLine
        End If

    End Sub
    ''' <summary>
    ''' Only shows message boxes; none of the ByRef arguments is assigned here. The load message
    ''' appears only when all four moments are exactly zero, so a single nonzero moment is enough to
    ''' pass.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_2(ByRef Ma As Double, ByRef Mb As Double, ByRef Mc As Double, ByRef Mmax As Double, ByRef Deslocamento_Maximo As Double)

        If Ma = 0 And Mmax = 0 And Mb = 0 And Mc = 0 Then
            MsgBox("Entrar com o Carregamento")
        End If
        ' This test is separate from the moment test, so both messages can appear in one call.
        If Deslocamento_Maximo = 0 Then
            MsgBox("Entrar com o Deslocamento Maximo")
        End If

    End Sub
    ''' <summary>
    ''' Same pattern as the truss routine: E, Fy, Fu and Lb are each parsed and logged on their own.
    ''' The stiffener spacing a is then chosen from the list box state.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_VIGA(ByRef E As Double, ByRef Fy As Double, ByRef Fu As Double, ByRef Lb As Double, ByRef a As Double)

        RichTextBox_CALCULOS.Text &= Environment.NewLine

        If Not IsNumeric(TextBox_VIGA_E.Text) Then
            MsgBox("Entrar com Módulo de Elasticidade - E")
        Else
            E = CDbl(TextBox_VIGA_E.Text)
            RichTextBox_CALCULOS.Text &= "Módulo de Elasticidade - E = " & E & " KN/cm²" & Environment.NewLine
        End If

        If Not IsNumeric(TextBox_VIGA_FY.Text) Then
            MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
        Else
            Fy = CDbl(TextBox_VIGA_FY.Text)
            RichTextBox_CALCULOS.Text &= "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        End If

        If Not IsNumeric(TextBox_VIGA_FU.Text) Then
            MsgBox("Entrar com a Tensão de Ruptura do Aço - Fu ou Escolher o Tipo de Aço")
        Else
            Fu = CDbl(TextBox_VIGA_FU.Text)
            RichTextBox_CALCULOS.Text &= "Tensão de Ruptura do Aço - Fu = " & Fu & " KN/cm²" & Environment.NewLine
        End If

        If Not IsNumeric(TextBox_VIGA_LB.Text) Then
            MsgBox("Entrar com o Comprimento Destravado da Barra - Lb")
        Else
            Lb = CDbl(TextBox_VIGA_LB.Text)
            RichTextBox_CALCULOS.Text &= "Comprimento Destravado da Barra - Lb = " & Lb & " cm" & Environment.NewLine
        End If

        ' With no stiffener option chosen, the first list item is selected and a is forced to 0.
        ' SetSelected raises ListBox_VIGA_ENRIJECEDORES_SelectedIndexChanged, which shows or hides
        ' the spacing box to match that first item.
        If ListBox_VIGA_ENRIJECEDORES.Text = "" Then
            ListBox_VIGA_ENRIJECEDORES.SetSelected(0, True)
            a = 0
        ElseIf ListBox_VIGA_ENRIJECEDORES.Text = "Com Enrijecedores" Then
            If Not IsNumeric(TextBox_VIGA_DIST_ENRIJECEDORES.Text) Then
                MsgBox("Entrar com a Distancia Entre Enrijecedores Transversais - a")
            Else
                a = CDbl(TextBox_VIGA_DIST_ENRIJECEDORES.Text)
                RichTextBox_CALCULOS.Text &= "Distancia Entre Enrijecedores Transversais - a = " & a & " cm" & Environment.NewLine
            End If
        End If


        ' The stiffener spacing is not part of this summary check; a missing spacing only raises
        ' the message box above.
        If Not IsNumeric(TextBox_VIGA_LB.Text) Or Not IsNumeric(TextBox_VIGA_FU.Text) Or Not IsNumeric(TextBox_VIGA_E.Text) Or Not IsNumeric(TextBox_VIGA_FY.Text) Then
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Entrar com os dados que forão indicados!" & Environment.NewLine
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Choosing "Carregamentos Comuns" opens Form_CARREGAMENTOS only when Fy, E and Lb are all
    ''' numeric. Each missing value raises its own message first.
    ''' </summary>
    Public Sub ListBox_VIGA_CARREGAMENTOS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_VIGA_CARREGAMENTOS.SelectedIndexChanged

        If ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Carregamentos Comuns" Then
            If Not IsNumeric(TextBox_VIGA_FY.Text) Then
                MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
            End If
            If Not IsNumeric(TextBox_VIGA_E.Text) Then
                MsgBox("Entrar com Módulo de Elasticidade - E")
            End If
            If Not IsNumeric(TextBox_VIGA_LB.Text) Then
                MsgBox("Entrar com o Comprimento Destravado da Barra - Lb")
            End If
            If IsNumeric(TextBox_VIGA_FY.Text) And IsNumeric(TextBox_VIGA_E.Text) And IsNumeric(TextBox_VIGA_LB.Text) Then
                ' The length, Ix and E are copied into the loading form before Show, so that form
                ' opens with them already filled in. Show is modeless, and this handler returns at
                ' once.
                Form_CARREGAMENTOS.TextBox_L.Text = TextBox_VIGA_LB.Text
                Form_CARREGAMENTOS.TextBox_I.Text = Ix
                Form_CARREGAMENTOS.TextBox_E.Text = TextBox_VIGA_E.Text
                Form_CARREGAMENTOS.Show()
            End If
        End If

        ' The manual option opens its form without checking any inputs.
        If ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Entrada Manual dos Momentos e Deslocamento Maximo" Then
            Form_CARREGAMENTOS_MANUAL.Show()
        End If

    End Sub

    ''' <summary>
    ''' Sets Deslocamento_Limite as Lb divided by the ratio for the chosen beam type, logs it, and
    ''' warns when Deslocamento_Maximo exceeds it. Deslocamento_Maximo must already be set, or the
    ''' handler stops at the message box.
    ''' </summary>
    Public Sub ComboBox_VIGA_DESLOCAMENTO_LIMITE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedIndexChanged

        Dim Tipo_Viga As String
        Dim Lb As Double

        If Not IsNumeric(TextBox_VIGA_LB.Text.ToString) Then
            MsgBox("Entrar com o Comprimento Destravado da Barra - Lb")
        End If
        ' Deslocamento_Maximo is a Double, so in practice only the zero test rejects it here.
        If Not IsNumeric(Deslocamento_Maximo) Or Deslocamento_Maximo = 0 Then
            MsgBox("Entrar com o Deslocamento Maximo")
        End If
        If IsNumeric(TextBox_VIGA_LB.Text) And IsNumeric(Deslocamento_Maximo) And Not Deslocamento_Maximo = 0 Then

            ' Tipo_Viga is compared against five exact strings. Any other text leaves
            ' Deslocamento_Limite at its previous value, yet the result line below is still
            ' logged.
            Tipo_Viga = ComboBox_VIGA_DESLOCAMENTO_LIMITE.Text
            Lb = CDbl(TextBox_VIGA_LB.Text)

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Tipo de Viga: " & Tipo_Viga & Environment.NewLine
            ' Worked case for "Piso": Lb = 600 cm gives 600 / 350 = 1.714285..., rounded to 1.7143
            ' cm.
            If Tipo_Viga = "Cobertura" Then
                Deslocamento_Limite = Math.Round(Lb / 250, 4)
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Deslocamento Limite = L / 250" & Environment.NewLine
            End If
            If Tipo_Viga = "Piso" Then
                Deslocamento_Limite = Math.Round(Lb / 350, 4)
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Deslocamento Limite = L / 350" & Environment.NewLine
            End If
            If Tipo_Viga = "Suportam Pilares" Then
                Deslocamento_Limite = Math.Round(Lb / 500, 4)
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Deslocamento Limite = L / 500" & Environment.NewLine
            End If
            If Tipo_Viga = "Rolamento 1" Then
                Deslocamento_Limite = Math.Round(Lb / 600, 4)
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Deslocamento Limite = L / 600" & Environment.NewLine
            End If
            If Tipo_Viga = "Rolamento 2" Then
                Deslocamento_Limite = Math.Round(Lb / 800, 4)
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Deslocamento Limite = L / 800" & Environment.NewLine
            End If
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Deslocamento Limite = " & Math.Round(Deslocamento_Limite, 4) & " cm" & Environment.NewLine
            ' In the example above, a Deslocamento_Maximo of 2.0 cm exceeds 1.7143, so "Contra
            ' Flecha Necessária" is logged and also shown in a message box.
            If Deslocamento_Maximo > Deslocamento_Limite Then
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Se Deslocamento Maximo > Deslocamento Limite então:" & Environment.NewLine
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Contra Flecha Necessária" & Environment.NewLine
                MsgBox("Contra Flecha Necessária")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the spacing label and box only for "Com Enrijecedores". Any other text leaves their
    ''' visibility unchanged.
    ''' </summary>
    Public Sub ListBox_VIGA_ENRIJECEDORES_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_VIGA_ENRIJECEDORES.SelectedIndexChanged

        Select Case ListBox_VIGA_ENRIJECEDORES.Text
            Case "Com Enrijecedores"
                Label_VIGA_DIST_ENRIJECEDORES.Visible = True
                TextBox_VIGA_DIST_ENRIJECEDORES.Visible = True
            Case "Sem Enrijecedores"
                Label_VIGA_DIST_ENRIJECEDORES.Visible = False
                TextBox_VIGA_DIST_ENRIJECEDORES.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Together with the next handler, this keeps at most one of the two K checkboxes checked.
    ''' Unchecking the other box raises its handler, but that handler sees its own box as unchecked
    ''' and does nothing, so the calls do not loop.
    ''' </summary>
    Public Sub CheckBox_PILAR_K_TEORICO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_PILAR_K_TEORICO.CheckedChanged

        If CheckBox_PILAR_K_TEORICO.Checked And CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
            CheckBox_PILAR_K_RECOMENDADO.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the handler above, for the other checkbox.
    ''' </summary>
    Public Sub CheckBox_PILAR_K_RECOMENDADO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_PILAR_K_RECOMENDADO.CheckedChanged

        If CheckBox_PILAR_K_RECOMENDADO.Checked And CheckBox_PILAR_K_TEORICO.Checked = True Then
            CheckBox_PILAR_K_TEORICO.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Each of the six column buttons sets Kx and/or Ky, depending on which radio button is
    ''' checked, to that button's theoretical or recommended value. It then shows the factor and the
    ''' limit 200 * R / K, rounded to 2 decimals. This button uses 0.5 (theoretical) or 0.65
    ''' (recommended).
    ''' </summary>
    Public Sub Button_PILAR_KXKY1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_KXKY1.Click

        If RadioButton_PILAR_KX.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Kx = 0.5
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Kx = 0.65
            End If
            ' If neither checkbox is checked, Kx keeps its earlier value and the labels simply
            ' redisplay it.
            Label_PILAR_KX_RESULTADO.Text = Kx
            ' Worked case: Rx = 3 with Kx = 0.65 gives 200 * 3 / 0.65 = 923.0769..., shown as
            ' 923.08.
            Label_PILAR_L_LIM_X_RESULTADO.Text = (Math.Round(200 * Rx / Kx, 2))
        End If
        If RadioButton_PILAR_KY.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Ky = 0.5
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Ky = 0.65
            End If
            Label_PILAR_KY_RESULTADO.Text = Ky
            Label_PILAR_L_LIM_Y_RESULTADO.Text = (Math.Round(200 * Ry / Ky, 2))
        End If


    End Sub

    ''' <summary>
    ''' Same flow as the first button, using 0.7 (theoretical) or 0.8 (recommended).
    ''' </summary>
    Public Sub Button_PILAR_KXKY2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_KXKY2.Click

        If RadioButton_PILAR_KX.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Kx = 0.7
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Kx = 0.8
            End If
            Label_PILAR_KX_RESULTADO.Text = Kx
            Label_PILAR_L_LIM_X_RESULTADO.Text = (Math.Round(200 * Rx / Kx, 2))
        End If
        If RadioButton_PILAR_KY.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Ky = 0.7
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Ky = 0.8
            End If
            Label_PILAR_KY_RESULTADO.Text = Ky
            Label_PILAR_L_LIM_Y_RESULTADO.Text = (Math.Round(200 * Ry / Ky, 2))
        End If

    End Sub

    ''' <summary>
    ''' Same flow, using 1 (theoretical) or 1.2 (recommended).
    ''' </summary>
    Public Sub Button_PILAR_KXKY3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_KXKY3.Click

        If RadioButton_PILAR_KX.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Kx = 1
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Kx = 1.2
            End If
            Label_PILAR_KX_RESULTADO.Text = Kx
            Label_PILAR_L_LIM_X_RESULTADO.Text = (Math.Round(200 * Rx / Kx, 2))
        End If
        If RadioButton_PILAR_KY.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Ky = 1
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Ky = 1.2
            End If
            Label_PILAR_KY_RESULTADO.Text = Ky
            Label_PILAR_L_LIM_Y_RESULTADO.Text = (Math.Round(200 * Ry / Ky, 2))
        End If

    End Sub

    ''' <summary>
    ''' Same flow; both checkbox choices give 1, so the result depends only on which radio button is
    ''' checked and on Rx or Ry.
    ''' </summary>
    Public Sub Button_PILAR_KXKY4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_KXKY4.Click

        If RadioButton_PILAR_KX.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Kx = 1
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Kx = 1
            End If
            Label_PILAR_KX_RESULTADO.Text = Kx
            Label_PILAR_L_LIM_X_RESULTADO.Text = (Math.Round(200 * Rx / Kx, 2))
        End If
        If RadioButton_PILAR_KY.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Ky = 1
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Ky = 1
            End If
            Label_PILAR_KY_RESULTADO.Text = Ky
            Label_PILAR_L_LIM_Y_RESULTADO.Text = (Math.Round(200 * Ry / Ky, 2))
        End If

    End Sub

    ''' <summary>
    ''' Same flow, using 2 (theoretical) or 2.1 (recommended).
    ''' </summary>
    Public Sub Button_PILAR_KXKY5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_KXKY5.Click

        If RadioButton_PILAR_KX.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Kx = 2
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Kx = 2.1
            End If
            Label_PILAR_KX_RESULTADO.Text = Kx
            Label_PILAR_L_LIM_X_RESULTADO.Text = (Math.Round(200 * Rx / Kx, 2))
        End If
        If RadioButton_PILAR_KY.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Ky = 2
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Ky = 2.1
            End If
            Label_PILAR_KY_RESULTADO.Text = Ky
            Label_PILAR_L_LIM_Y_RESULTADO.Text = (Math.Round(200 * Ry / Ky, 2))
        End If

    End Sub

    ''' <summary>
    ''' Same flow; both checkbox choices give 2.
    ''' </summary>
    Public Sub Button_PILAR_KXKY6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_KXKY6.Click

        If RadioButton_PILAR_KX.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Kx = 2
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Kx = 2
            End If
            Label_PILAR_KX_RESULTADO.Text = Kx
            Label_PILAR_L_LIM_X_RESULTADO.Text = (Math.Round(200 * Rx / Kx, 2))
        End If
        If RadioButton_PILAR_KY.Checked = True Then
            If CheckBox_PILAR_K_TEORICO.Checked = True Then
                Ky = 2
            End If
            If CheckBox_PILAR_K_RECOMENDADO.Checked = True Then
                Ky = 2
            End If
            Label_PILAR_KY_RESULTADO.Text = Ky
            Label_PILAR_L_LIM_Y_RESULTADO.Text = (Math.Round(200 * Ry / Ky, 2))
        End If

    End Sub

    ''' <summary>
    ''' Opens the column loading form without passing any values to it.
    ''' </summary>
    Public Sub Button_PILAR_CARREGAMENTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_CARREGAMENTO.Click

        Form_CARREGAMENTO_PILAR.Show()

    End Sub

End Class
