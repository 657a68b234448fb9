' Loads ready-made worked examples into the calculator and keeps the two bolt-hole labels in step
' with their diameter boxes. Each menu handler selects a tab and a profile type. It then either
' fills Form_PERFIL_CUSTOM and clicks its button, or writes section properties straight into the
' shared fields (Tipo, Nome, Ag, Ix and the rest) and calls SUB_Mostra_Valores_Textbox. After that
' it sets the steel, action and geometry controls, and for beams and columns it fills a loading
' form and clicks its confirm button. Each form's fields are written before its button is clicked,
' so the click handler reads the example values.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'Centro de gravidade

    Private Sub TextBox_TIRANTE_D_PARAFUSO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TIRANTE_D_PARAFUSO.TextChanged
        ' IsNumeric guards CDbl, so empty or partial text typed midway leaves the label at its
        ' last value instead of throwing. The diameter is divided by 10 and folga is added: 16
        ' gives 1.6 plus folga, and the sum is converted to text for the label.
        If IsNumeric(TextBox_TIRANTE_D_PARAFUSO.Text) Then
            Label_TIRANTE_D_FURO_RESULTADO.Text = CDbl(TextBox_TIRANTE_D_PARAFUSO.Text) / 10 + folga
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule as the rod hole, and also runs when a truss example writes into
    ''' TextBox_TRELICA_D_PARAFUSO.
    ''' </summary>
    Private Sub TextBox_TRELICA_D_PARAFUSO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TRELICA_D_PARAFUSO.TextChanged
        If IsNumeric(TextBox_TRELICA_D_PARAFUSO.Text) Then
            Label_TRELICA_D_FURO_RESULTADO.Text = CDbl(TextBox_TRELICA_D_PARAFUSO.Text) / 10 + folga
        End If
    End Sub

    Public Sub Viga1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Viga1ToolStripMenuItem.Click

        'Script para colocar valores automaticamente na calculadora

        TabControl.SelectedTab = TabPage_VIGA

        ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedItem = "Custom Perfil I Soldado"

        ' Numbers assigned to Text are converted with the current culture, so 0.8 becomes the same
        ' decimal text that CDbl later parses on that machine.
        Form_PERFIL_CUSTOM.TextBox_D.Text = 30
        Form_PERFIL_CUSTOM.TextBox_BF.Text = 20
        Form_PERFIL_CUSTOM.TextBox_TW.Text = 0.8
        Form_PERFIL_CUSTOM.TextBox_TF.Text = 0.95
        Form_PERFIL_CUSTOM.Button_PERFIL_CUSTOM.PerformClick()

        ' Each SelectedItem string must match an item's text exactly for the selection to take.
        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "AR350-COR"
        TextBox_VIGA_LB.Text = 600
        CheckBox_VIGA_CONTENCAO_LATERAL.Checked = True
        ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Entrada Manual do Momento, Cortante e Deslocamento Maximo"

        ' All three moments are 0 here, and only the maximum moment, displacement and shear carry
        ' values. They are all written before Button_CARREGAMENTOS is clicked.
        Form_CARREGAMENTOS_VIGA_MANUAL.TextBox_MA.Text = 0
        Form_CARREGAMENTOS_VIGA_MANUAL.TextBox_MB.Text = 0
        Form_CARREGAMENTOS_VIGA_MANUAL.TextBox_MC.Text = 0
        Form_CARREGAMENTOS_VIGA_MANUAL.TextBox_MMAX.Text = 120
        Form_CARREGAMENTOS_VIGA_MANUAL.TextBox_DESLOCAMENTO.Text = 2
        Form_CARREGAMENTOS_VIGA_MANUAL.TextBox_VIGA_VSD.Text = 200
        Form_CARREGAMENTOS_VIGA_MANUAL.Button_CARREGAMENTOS.PerformClick()

        ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedItem = "Cobertura"
        ListBox_VIGA_ENRIJECEDORES.SelectedItem = "Sem Enrijecedores"

    End Sub

    Public Sub Viga2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Viga2ToolStripMenuItem.Click

        'Script para colocar valores automaticamente na calculadora

        TabControl.SelectedTab = TabPage_VIGA

        ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedItem = "Custom Perfil I Laminado"

        Form_PERFIL_CUSTOM.TextBox_D.Text = 98.6
        Form_PERFIL_CUSTOM.TextBox_BF.Text = 35
        Form_PERFIL_CUSTOM.TextBox_TW.Text = 0.8
        Form_PERFIL_CUSTOM.TextBox_TF.Text = 0.8
        Form_PERFIL_CUSTOM.Button_PERFIL_CUSTOM.PerformClick()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "Q-45"
        TextBox_VIGA_LB.Text = 500
        ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Carregamentos Comuns"

        ' Loading case B is picked before P, Q and M are written, and Button_OK then applies them.
        Form_CARREGAMENTOS_VIGA.RadioButtonB.PerformClick()
        Form_CARREGAMENTOS_VIGA.TextBox_P.Text = 100
        Form_CARREGAMENTOS_VIGA.TextBox_Q.Text = 56
        Form_CARREGAMENTOS_VIGA.TextBox_M.Text = 0
        Form_CARREGAMENTOS_VIGA.Button_OK.PerformClick()

        ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedItem = "Cobertura"
        ListBox_VIGA_ENRIJECEDORES.SelectedItem = "Sem Enrijecedores"

    End Sub


    ''' <summary>
    ''' Loads an equal-leg angle example whose section properties are hard-coded instead of passing
    ''' through Form_PERFIL_CUSTOM.
    ''' </summary>
    Public Sub Trelica1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trelica1ToolStripMenuItem.Click

        'Script para colocar valores automaticamente na calculadora

        TabControl.SelectedTab = TabPage_TRELICA

        ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.SelectedItem = "Cantoneira Abas Iguais"

        ' These shared fields are written after the profile type is selected, so they are the
        ' values in place when SUB_Mostra_Valores_Textbox runs.
        Tipo = "Cantoneira Abas Iguais"
        Nome = "203x203x71,6"
        Massa = 71.6
        Ag = 91.1

        d = 20.3
        bf = 20.3
        tw = 2.38
        tf = 2.38
        ' h is the depth between flanges: 20.3 - 2 × 2.38 = 15.54.
        h = d - 2 * tf

        Ix = 3508.8 'cm4
        Wx = 244.3 'cm3
        ' The plastic moduli are left at 0 for this angle.
        Zx = 0 'cm3
        Rx = 6.21 'cm

        Iy = 3508.8 'cm4
        Wy = 244.3 'cm3
        Zy = 0 'cm3
        Ry = 6.21 'cm

        ' Rmin is below both Rx and Ry (6.21), so it is set on its own rather than taken as the
        ' smaller of the two.
        Rmin = 3.96
        Rmax = 7.84

        'Centro de gravidade
        Xg = 5.94
        Yg = 5.94

        SUB_Mostra_Valores_Textbox()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "MR250"
        ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"
        TextBox_TRELICA_CARGA_TRACAO.Text = 350
        TextBox_TRELICA_NPX.Text = 2
        TextBox_TRELICA_NPY.Text = 3
        TextBox_TRELICA_DPX.Text = 12
        TextBox_TRELICA_DPY.Text = 7
        TextBox_TRELICA_DPB.Text = 3
        ' Setting this text raises the TextChanged handler above, which updates
        ' Label_TRELICA_D_FURO_RESULTADO to 1.6 plus folga.
        TextBox_TRELICA_D_PARAFUSO.Text = 16
        TextBox_TRELICA_CARGA_COMPRESSAO.Text = 400
        TextBox_TRELICA_E.Text = 20000
        TextBox_TRELICA_L.Text = 250

    End Sub


    Public Sub Trelica2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trelica2ToolStripMenuItem.Click

        'Script para colocar valores automaticamente na calculadora

        TabControl.SelectedTab = TabPage_TRELICA

        ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.SelectedItem = "Perfil U"

        Tipo = "Perfil U"
        Nome = "152x23,1"
        Massa = 23.1
        Ag = 29.4

        d = 15.24
        bf = 5.79
        tw = 1.42
        tf = 0.87
        ' h is written as a literal here, and it equals the flange formula's result: 15.24 - 2 ×
        ' 0.87 = 13.5.
        h = 13.5
        Ix = 815   'cm4
        Wx = 107    'cm3
        Zx = 0     'cm3
        Rx = 5.27  'cm
        Iy = 52.4 'cm4
        Wy = 11.9  'cm3
        Zy = 0     'cm3
        Ry = 1.33 'cm
        Rmin = 1.33
        Rmax = 5.26
        Xg = 1.38
        ' Only Xg is offset for this channel, and Yg stays 0.
        Yg = 0

        SUB_Mostra_Valores_Textbox()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "MR250"

        ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"

        TextBox_TRELICA_CARGA_TRACAO.Text = 250
        TextBox_TRELICA_NPX.Text = 2
        TextBox_TRELICA_NPY.Text = 4
        TextBox_TRELICA_DPX.Text = 3
        TextBox_TRELICA_DPY.Text = 4
        TextBox_TRELICA_DPB.Text = 3
        ' Through the same handler, 20 gives a hole of 2 plus folga.
        TextBox_TRELICA_D_PARAFUSO.Text = 20
        TextBox_TRELICA_CARGA_COMPRESSAO.Text = 200
        TextBox_TRELICA_E.Text = 20000
        TextBox_TRELICA_L.Text = 200

    End Sub


    ''' <summary>
    ''' Loads a rolled HP column example with hard-coded section data and end moments.
    ''' </summary>
    Public Sub Pilar1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pilar1ToolStripMenuItem.Click

        'Script para colocar valores automaticamente na calculadora

        TabControl.SelectedTab = TabPage_PILAR

        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.SelectedItem = "Perfil W Tipo HP"

        Tipo = "Perfil W Tipo HP"
        Nome = "310x93"
        Massa = 93
        Ag = 119.2

        d = 30.3
        bf = 30.8
        tw = 1.31
        tf = 1.31
        ' 30.3 - 2 × 1.31 = 27.68.
        h = d - 2 * tf

        Ix = 19682    'cm4
        Wx = 1299.1   'cm3
        Zx = 1450.3   'cm3
        Rx = 12.85  'cm
        Iy = 6387   'cm4
        Wy = 414.7  'cm3
        Zy = 635.5  'cm3
        Ry = 7.32   'cm
        Rmin = 7.32
        Rmax = 12.85
        ' Both centroid offsets are 0 for this doubly symmetric section.
        Xg = 0
        Yg = 0

        SUB_Mostra_Valores_Textbox()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "AR350"
        TextBox_PILAR_LB.Text = 400
        TextBox_PILAR_E.Text = 20000

        ' These options are set before Button_PILAR_CARREGAMENTO is clicked, so they are already
        ' in place when its handler runs.
        RadioButton_PILAR_K_TEORICO.Checked = True
        Me.RadioButton4.Checked = True
        Me.RadioButton10.Checked = True

        Button_PILAR_CARREGAMENTO.PerformClick()

        ' The loading form's fields are filled only after Button_PILAR_CARREGAMENTO is clicked,
        ' and they are read when Button1 is clicked last. The negative lower moment is passed with
        ' its sign as typed.
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_CARGA_COMPRESSAO.Text = 200
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdx_Sup.Text = 54
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdy_Sup.Text = 4
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdx_Inf.Text = -34
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdy_Inf.Text = 32

        Form_CARREGAMENTO_PILAR.Button1.PerformClick()

    End Sub


    ''' <summary>
    ''' Follows the same sequence as the first column example, but the dimensions go through
    ''' Form_PERFIL_CUSTOM instead of the shared fields.
    ''' </summary>
    Public Sub Pilar2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pilar2ToolStripMenuItem.Click

        'Script para colocar valores automaticamente na calculadora

        TabControl.SelectedTab = TabPage_PILAR

        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.SelectedItem = "Custom Perfil I Laminado"

        Form_PERFIL_CUSTOM.TextBox_D.Text = 26.6
        Form_PERFIL_CUSTOM.TextBox_BF.Text = 14.8
        Form_PERFIL_CUSTOM.TextBox_TW.Text = 0.76
        Form_PERFIL_CUSTOM.TextBox_TF.Text = 1.3
        Form_PERFIL_CUSTOM.Button_PERFIL_CUSTOM.PerformClick()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "MR250"
        TextBox_PILAR_LB.Text = 500
        TextBox_PILAR_E.Text = 20000

        RadioButton_PILAR_K_TEORICO.Checked = True
        Me.RadioButton4.Checked = True
        Me.RadioButton10.Checked = True

        Button_PILAR_CARREGAMENTO.PerformClick()

        ' These values overwrite whatever the loading form held, and Button1 then reads them.
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_CARGA_COMPRESSAO.Text = 20
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdx_Sup.Text = 84
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdy_Sup.Text = 11.2
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdx_Inf.Text = -100
        Form_CARREGAMENTO_PILAR.TextBox_PILAR_Msdy_Inf.Text = 8

        Form_CARREGAMENTO_PILAR.Button1.PerformClick()

    End Sub

End Class
