' Validates the truss and beam input boxes, echoes the accepted values into RichTextBox_CALCULOS,
' and computes column effective lengths against their limits. Each check tests a TextBox with
' IsNumeric, shows a MsgBox when the value is not numeric, and otherwise converts it into a ByRef
' argument or class-level field and appends a labelled line to the log. The list and combo
' handlers open the load forms, set the deflection limit and show or hide the stiffener inputs.
' The K radio buttons carry numeric captions that become Kx, which PILAR_Kx turns into Lx and
' Lx_Lim. Rmin, Rx, Ry, Ix and Deslocamento_Maximo must already hold values when these routines
' run.
Imports System.Math, System.IO, System.Text
Imports System.Data.OleDb, System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the truss compression inputs into the caller's variables. A field that fails IsNumeric
    ''' only raises a message, so the caller's variable keeps whatever it held before.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_TRELICA_COMPRESSAO(ByRef Carga_Compressao As Double, ByRef E As Double, ByRef L As Double, ByRef K As Double)
        Dim KL As Double

        RichTextBox_CALCULOS.Text += Environment.NewLine

        If IsNumeric(TextBox_TRELICA_CARGA_COMPRESSAO.Text) = False Then MsgBox("Entrar com a Carga Solicitante Compressão") Else Carga_Compressao = TextBox_TRELICA_CARGA_COMPRESSAO.Text : RichTextBox_CALCULOS.Text += "Carga Solicitante Compressão = " & Carga_Compressao & " KN" & Environment.NewLine
        If IsNumeric(TextBox_TRELICA_E.Text) = False Then MsgBox("Entrar com o Módulo de Elasticidade - E") Else E = TextBox_TRELICA_E.Text : RichTextBox_CALCULOS.Text += "Módulo de Elasticidade - E = " & E & " KN/cm²" & Environment.NewLine
        ' K comes from the K result box with no numeric check of its own, so this branch relies on
        ' that box holding a number. KL = 200·Rmin/K, and L is compared with it directly. For
        ' example, Rmin = 2.5 and K = 0.8 give KL = 625, so L = 700 cm triggers the warning.
        If IsNumeric(TextBox_TRELICA_L.Text) = False Then MsgBox("Entrar com o Comprimento - L") Else K = TextBox_TRELICA_K_RESULTADO.Text : KL = Math.Round((200 * Rmin) / K, 2) : L = TextBox_TRELICA_L.Text : RichTextBox_CALCULOS.Text += "Coeficiente de Flambagem por Flexão - K = " & K & Environment.NewLine : RichTextBox_CALCULOS.Text += "Comprimento - L = " & L & " cm" & Environment.NewLine : If L > KL Then MsgBox("O Comprimento - L está maior que o permitido")
        ' Appends one summary reminder when any of the four fields is non-numeric. Fy is part of
        ' this test even though this method never reads it.
        If IsNumeric(TextBox_TRELICA_CARGA_COMPRESSAO.Text) = False Or IsNumeric(TextBox_TRELICA_E.Text) = False Or IsNumeric(TextBox_TRELICA_L.Text) = False Or IsNumeric(TextBox_TRELICA_FY.Text) = False Then RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Entrar com os dados que forão indicados!" & Environment.NewLine
    End Sub
    ''' <summary>
    ''' Only inspects the values passed in and changes none of them. The load prompt fires only when
    ''' all four moments are exactly zero, so any single non-zero moment counts as a load being
    ''' entered.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_2(ByRef Ma As Double, ByRef Mb As Double, ByRef Mc As Double, ByRef Mmax As Double, ByRef Deslocamento_Maximo As Double)
        If Ma = 0 And Mmax = 0 And Mb = 0 And Mc = 0 Then MsgBox("Entrar com o Carregamento")
        If Deslocamento_Maximo = 0 Then MsgBox("Entrar com o Deslocamento Maximo")
    End Sub
    ''' <summary>
    ''' Beam counterpart of the truss check. It fills E, Fy, Fu, Lb and a from the text boxes and
    ''' echoes each accepted value with its unit.
    ''' </summary>
    Public Sub FUN_Verificacao_Dados_Entrada_VIGA(ByRef E As Double, ByRef Fy As Double, ByRef Fu As Double, ByRef Lb As Double, ByRef a As Double)
        RichTextBox_CALCULOS.Text += Environment.NewLine

        If IsNumeric(TextBox_VIGA_E.Text) = False Then MsgBox("Entrar com Módulo de Elasticidade - E") Else E = TextBox_VIGA_E.Text : RichTextBox_CALCULOS.Text += "Módulo de Elasticidade - E = " & E & " KN/cm²" & Environment.NewLine
        If IsNumeric(TextBox_VIGA_FY.Text) = False Then MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço") Else Fy = TextBox_VIGA_FY.Text : RichTextBox_CALCULOS.Text += "Tensão de Escoamento do Aço - Fy = " & Fy & " KN/cm²" & Environment.NewLine
        If IsNumeric(TextBox_VIGA_FU.Text) = False Then MsgBox("Entrar com a Tensão de Ruptura do Aço - Fu ou Escolher o Tipo de Aço") Else Fu = TextBox_VIGA_FU.Text : RichTextBox_CALCULOS.Text += "Tensão de Ruptura do Aço - Fu = " & Fu & " KN/cm²" & Environment.NewLine
        If IsNumeric(TextBox_VIGA_LB.Text) = False Then MsgBox("Entrar com o Comprimento Destravado da Barra - Lb") Else Lb = TextBox_VIGA_LB.Text : RichTextBox_CALCULOS.Text += "Comprimento Destravado da Barra - Lb = " & Lb & " cm" & Environment.NewLine
        ' The nested single-line Ifs bind each Else to the nearest If. With no selection, the
        ' first item is selected and a is set to 0. SetSelected also raises the list's
        ' SelectedIndexChanged handler, which updates the visibility of the stiffener inputs. With
        ' "Sem Enrijecedores", a is left untouched. With "Com Enrijecedores", a is read only when
        ' the distance box is numeric.
        If ListBox_VIGA_ENRIJECEDORES.Text = "" Then ListBox_VIGA_ENRIJECEDORES.SetSelected(0, True) : a = 0 Else If ListBox_VIGA_ENRIJECEDORES.Text = "Com Enrijecedores" Then If IsNumeric(TextBox_VIGA_DIST_ENRIJECEDORES.Text) = False Then MsgBox("Entrar com a Distancia Entre Enrijecedores Transversais - a") Else a = TextBox_VIGA_DIST_ENRIJECEDORES.Text : RichTextBox_CALCULOS.Text += "Distancia Entre Enrijecedores Transversais - a = " & a & " cm" & Environment.NewLine
        ' Stiffener distance is not part of this reminder test, so a bad distance shows only its
        ' own MsgBox.
        If IsNumeric(TextBox_VIGA_LB.Text) = False Or IsNumeric(TextBox_VIGA_FU.Text) = False Or IsNumeric(TextBox_VIGA_E.Text) = False Or IsNumeric(TextBox_VIGA_FY.Text) = False Then RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Entrar com os dados que forão indicados!" & Environment.NewLine
    End Sub
    ''' <summary>
    ''' Compares SelectedItem against the exact item captions, so each branch runs only for those
    ''' texts.
    ''' </summary>
    Public Sub ListBox_VIGA_CARREGAMENTOS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_VIGA_CARREGAMENTOS.SelectedIndexChanged
        If ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Carregamentos Comuns" Then

            If IsNumeric(TextBox_VIGA_FY.Text) = False Then MsgBox("Entrar com a Tensão de Escoamento do Aço - Fy ou Escolher o Tipo de Aço")
            If IsNumeric(TextBox_VIGA_E.Text) = False Then MsgBox("Entrar com Módulo de Elasticidade - E")
            If IsNumeric(TextBox_VIGA_LB.Text) = False Then MsgBox("Entrar com o Comprimento Destravado da Barra - Lb")

            ' The load form is filled and shown only when Fy, E and Lb are all numeric. It
            ' receives Lb as its span, along with the class-level Ix and E. Fy is checked here but
            ' not passed on.
            If IsNumeric(TextBox_VIGA_FY.Text) = True And IsNumeric(TextBox_VIGA_E.Text) = True And IsNumeric(TextBox_VIGA_LB.Text) = True Then
                Form_CARREGAMENTOS_VIGA.TextBox_L.Text = TextBox_VIGA_LB.Text
                Form_CARREGAMENTOS_VIGA.TextBox_I.Text = Ix
                Form_CARREGAMENTOS_VIGA.TextBox_E.Text = TextBox_VIGA_E.Text
                Form_CARREGAMENTOS_VIGA.Show()
            End If
        End If
        ' The manual-entry option opens its form without any input checks.
        If ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Entrada Manual do Momento, Cortante e Deslocamento Maximo" Then
            Form_CARREGAMENTOS_VIGA_MANUAL.Show()
        End If

    End Sub
    ''' <summary>
    ''' Sets Deslocamento_Limite to Lb divided by a divisor chosen by beam type, then compares it
    ''' with Deslocamento_Maximo.
    ''' </summary>
    Public Sub ComboBox_VIGA_DESLOCAMENTO_LIMITE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedIndexChanged
        Dim Lb As Double
        Dim Tipo As String

        If IsNumeric(TextBox_VIGA_LB.Text.ToString()) = False Then MsgBox("Entrar com o Comprimento Destravado da Barra - Lb")
        ' Zero is treated as "not entered", so a true zero maximum deflection also blocks the
        ' check.
        If IsNumeric(Deslocamento_Maximo) = False Or Deslocamento_Maximo = 0 Then MsgBox("Entrar com o Deslocamento Maximo")

        If IsNumeric(TextBox_VIGA_LB.Text) = True And IsNumeric(Deslocamento_Maximo) = True And Deslocamento_Maximo <> 0 Then
            Tipo = ComboBox_VIGA_DESLOCAMENTO_LIMITE.Text
            Lb = TextBox_VIGA_LB.Text
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "Tipo de Viga: " & Tipo & Environment.NewLine
            ' Worked values for this chain of types: Lb = 600 cm gives 2.4 cm for Cobertura and
            ' 1.7143 cm for Piso (600/350 rounded to 4 places). The five type tests are
            ' independent, so at most one matches. An unmatched caption leaves Deslocamento_Limite
            ' with its previous value.
            If Tipo = "Cobertura" Then Deslocamento_Limite = Math.Round(Lb / 250, 4) : RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Deslocamento Limite = L / 250" & Environment.NewLine
            If Tipo = "Piso" Then Deslocamento_Limite = Math.Round(Lb / 350, 4) : RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Deslocamento Limite = L / 350" & Environment.NewLine
            If Tipo = "Suportam Pilares" Then Deslocamento_Limite = Math.Round(Lb / 500, 4) : RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Deslocamento Limite = L / 500" & Environment.NewLine
            If Tipo = "Rolamento 1" Then Deslocamento_Limite = Math.Round(Lb / 600, 4) : RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Deslocamento Limite = L / 600" & Environment.NewLine
            If Tipo = "Rolamento 2" Then Deslocamento_Limite = Math.Round(Lb / 800, 4) : RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Deslocamento Limite = L / 800" & Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Deslocamento Limite = " & Math.Round(Deslocamento_Limite, 4) & " cm" & Environment.NewLine

            ' Camber is flagged only when the maximum deflection strictly exceeds the limit. An
            ' exactly equal value passes.
            If Deslocamento_Maximo > Deslocamento_Limite Then RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Se Deslocamento Maximo > Deslocamento Limite então:" & Environment.NewLine : RichTextBox_CALCULOS.Text += Environment.NewLine : RichTextBox_CALCULOS.Text += "Contra Flecha Necessária" & Environment.NewLine : MsgBox("Contra Flecha Necessária")


        End If


    End Sub
    ''' <summary>
    ''' Shows the distance label and box only for "Com Enrijecedores". Any other text leaves their
    ''' visibility as it was.
    ''' </summary>
    Public Sub ListBox_VIGA_ENRIJECEDORES_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_VIGA_ENRIJECEDORES.SelectedIndexChanged
        Select Case ListBox_VIGA_ENRIJECEDORES.Text
            Case "Com Enrijecedores" : Label_VIGA_DIST_ENRIJECEDORES.Visible = True : TextBox_VIGA_DIST_ENRIJECEDORES.Visible = True
            Case "Sem Enrijecedores" : Label_VIGA_DIST_ENRIJECEDORES.Visible = False : TextBox_VIGA_DIST_ENRIJECEDORES.Visible = False
        End Select
    End Sub
    Public Sub Button_PILAR_CARREGAMENTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PILAR_CARREGAMENTO.Click
        Form_CARREGAMENTO_PILAR.Show()

    End Sub
    ''' <summary>
    ''' Loads the theoretical K values into the twelve option captions, with buttons 7–12 repeating
    ''' the 1–6 set. Changing Text does not raise CheckedChanged, so an option that is already
    ''' checked keeps its old Kx until it is selected again.
    ''' </summary>
    Public Sub RadioButton_PILAR_K_TEORICO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_PILAR_K_TEORICO.CheckedChanged
        If RadioButton_PILAR_K_TEORICO.Checked = True Then

            RadioButton1.Text = 0.5
            RadioButton2.Text = 0.7
            RadioButton3.Text = 1
            RadioButton4.Text = 1
            RadioButton5.Text = 2
            RadioButton6.Text = 2
            RadioButton7.Text = 0.5
            RadioButton8.Text = 0.7
            RadioButton9.Text = 1
            RadioButton10.Text = 1
            RadioButton11.Text = 2
            RadioButton12.Text = 2

        End If


    End Sub
    ''' <summary>
    ''' Same layout as the theoretical set, using the recommended K values.
    ''' </summary>
    Public Sub RadioButton_PILAR_K_RECOMENDADO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_PILAR_K_RECOMENDADO.CheckedChanged
        If RadioButton_PILAR_K_RECOMENDADO.Checked = True Then

            RadioButton1.Text = 0.65
            RadioButton2.Text = 0.8
            RadioButton3.Text = 1.2
            RadioButton4.Text = 1
            RadioButton5.Text = 2.1
            RadioButton6.Text = 2
            RadioButton7.Text = 0.65
            RadioButton8.Text = 0.8
            RadioButton9.Text = 1.2
            RadioButton10.Text = 1
            RadioButton11.Text = 2.1
            RadioButton12.Text = 2

        End If
    End Sub
    ''' <summary>
    ''' Computes Lx = Lb·Kx and Lx_Lim = 200·Rx/Kx, and writes both to labels and class fields. For
    ''' example, Rx = 5 and Kx = 0.65 give Lx_Lim = 1538.46 cm, and Lb = 300 gives Lx = 195 cm,
    ''' which is within the limit.
    ''' </summary>
    Public Sub PILAR_Kx()

        Dim N_Lb As Double
        Dim Color As System.Drawing.Color

        ' The limit is calculated and displayed before Lb is checked, so the limit label still
        ' updates when Lb is missing.
        Lx_Lim = Math.Round((200 * Rx) / Kx, 2)

        Label_PILAR_L_LIM_X_RESULTADO.Text = Lx_Lim & " cm"

        If IsNumeric(TextBox_PILAR_LB.Text) = True Then
            N_Lb = TextBox_PILAR_LB.Text
            Lx = Math.Round((N_Lb * Kx), 2)

            Label_PILAR_LX.Text = Lx & " cm"

            ' A length over the limit turns the label red and skips the log. Only lengths within
            ' the limit are recorded in RichTextBox_CALCULOS.
            If Lx > Lx_Lim Then
                MsgBox("Comprimento em X está maior que o limite")
                Label_PILAR_LX.ForeColor = Color.Red
            Else
                Label_PILAR_LX.ForeColor = Color.Blue
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Kx = " & Kx & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lb = " & N_Lb & " cm" & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lx = Lb * Kx" & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lx = " & Lx & " cm" & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lx Limite = " & Lx_Lim & " cm" & Environment.NewLine
            End If
        Else
            ' On a non-numeric Lb the label shows ERRO, but the Lx field keeps its previous value.
            MsgBox("Entrar Com o Comprimento Destravado - Lb (cm)")
            Label_PILAR_LX.Text = "ERRO"
        End If
    End Sub
    ''' <summary>
    ''' Performs the same steps as PILAR_Kx for the Y axis, using Ry and Ky to set Ly and Ly_Lim.
    ''' </summary>
    Public Sub PILAR_Ky()

        Dim N_Lb As Double
        Dim Color As System.Drawing.Color

        Ly_Lim = Math.Round((200 * Ry) / Ky, 2)

        Label_PILAR_L_LIM_Y_RESULTADO.Text = Ly_Lim & " cm"

        If IsNumeric(TextBox_PILAR_LB.Text) = True Then
            N_Lb = TextBox_PILAR_LB.Text
            Ly = Math.Round((N_Lb * Ky), 2)

            Label_PILAR_LY.Text = Ly & " cm"

            If Ly > Ly_Lim Then
                MsgBox("Comprimento em Y está maior que o limite")
                Label_PILAR_LY.ForeColor = Color.Red
            Else
                Label_PILAR_LY.ForeColor = Color.Blue
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Ky = " & Ky & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Lb = " & N_Lb & " cm" & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Ly = Lb * Ky" & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Ly = " & Ly & " cm" & Environment.NewLine
                RichTextBox_CALCULOS.Text += "Ly Limite = " & Ly_Lim & " cm" & Environment.NewLine
            End If

        Else
            MsgBox("Entrar Com o Comprimento Destravado - Lb (cm)")
            Label_PILAR_LY.Text = "ERRO"
        End If



    End Sub
    ''' <summary>
    ''' CheckedChanged fires both for the option being cleared and for the one being checked. The
    ''' Checked guard makes only the newly selected option set Kx and recompute, and CDbl turns its
    ''' caption back into the K value.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Kx = CDbl(RadioButton1.Text)
            PILAR_Kx()
        End If
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Kx = CDbl(RadioButton2.Text)
            PILAR_Kx()
        End If
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            Kx = CDbl(RadioButton3.Text)
            PILAR_Kx()
        End If
    End Sub

End Class
