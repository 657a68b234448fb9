Imports Xunit
Imports Belnetor

'Belnetor: os cálculos (tirante, escora, treliça, viga, pilar, exemplos) e as regras em que se apoiam, pelo
'Form_BELNETOR como o programa o cria (My.Forms); os valores esperados são calculados à mão no próprio teste
<Collection("Forms")>
Public Class BelnetorCalculoTests
    Implements IDisposable

    Private ReadOnly Belnetor As Form_BELNETOR
    Private Const E As Double = 20000

    Public Sub New()
        Belnetor = Global.Belnetor.My.MyProject.Forms.Form_BELNETOR
        Dialogs.Fechando(Sub() Belnetor.Show())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        With Global.Belnetor.My.MyProject.Forms
            .Form_BELNETOR = Nothing
            .Form_RESUMO = Nothing
            .Form_PERFIL_CUSTOM = Nothing
            .Form_CARREGAMENTOS_VIGA = Nothing
            .Form_CARREGAMENTOS_VIGA_MANUAL = Nothing
            .Form_CARREGAMENTO_PILAR = Nothing
        End With
    End Sub

    'Escolhe o tipo no combo da aba e clica no cabeçalho da linha do perfil, como o usuário
    Private Sub Escolhe(ByVal Aba As TabPage, ByVal Combo As ComboBox, ByVal Tipo As String, ByVal Nome As String)
        Belnetor.TabControl.SelectedTab = Aba
        Combo.SelectedItem = Tipo
        Grade.ClicaCabecalhoLinha(Belnetor.DataGridView_PERFIS, Belnetor.DataGridView_PERFIS.Rows.Cast(Of DataGridViewRow)().First(Function(Linha) CStr(Linha.Cells(1).Value) = Nome).Index)
    End Sub

    Private Sub Aco(ByVal Tipo As String)
        Belnetor.ListBox_TIPO_ACOES.SelectedItem = "Normais"
        Belnetor.ComboBox_TIPO_ACO.SelectedItem = Tipo
    End Sub

    Private Shared Function Clica(ByVal Botao As Button) As List(Of String)
        Return Dialogs.Fechando(Sub() Botao.PerformClick())
    End Function

    'Número do rótulo, sem a unidade
    Private Shared Function Valor(ByVal Rotulo As Label) As Double
        Return CDbl(Rotulo.Text.Split(" "c)(0))
    End Function

    'Viga: entrada manual de Ma = Mb = Mc = Mmax = 100 kN.m (Cb = 1), flecha 1 cm e Vsd 50 kN
    Private Sub Momentos_Manuais()
        Belnetor.ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Entrada Manual do Momento, Cortante e Deslocamento Maximo"
        With Global.Belnetor.My.MyProject.Forms.Form_CARREGAMENTOS_VIGA_MANUAL
            .TextBox_MA.Text = 100 : .TextBox_MB.Text = 100 : .TextBox_MC.Text = 100 : .TextBox_MMAX.Text = 100
            .TextBox_DESLOCAMENTO.Text = 1 : .TextBox_VIGA_VSD.Text = 50
            .Button_CARREGAMENTOS.PerformClick()
        End With
    End Sub

    'Fator de redução de flambagem global para λ0 <= 1,5
    Private Shared Function Qui(ByVal Esbeltez As Double, ByVal Fy As Double) As Double
        Dim Lambda0 = Esbeltez * Math.Sqrt(Fy / (Math.PI ^ 2 * E))
        Return Math.Round(0.658 ^ (Lambda0 ^ 2), 4)
    End Function

    <Fact>
    Public Sub Tirante_Resistencia_Do_Perfil_Escolhido()
        'L 102x102x14,6 (Ag 18,45; t 0,95; b 10,2), MR250; 3 parafusos de 16 mm numa linha, a 3,5 cm e 3,5 cm da borda
        Escolhe(Belnetor.TabPage_TIRANTE, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE, "Cantoneira Abas Iguais", "102x102x14,6")
        Aco("MR250")
        Belnetor.ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"
        With Belnetor
            .TextBox_TIRANTE_CARGA_TRACAO.Text = 200 : .TextBox_TIRANTE_D_PARAFUSO.Text = 16
            .TextBox_TIRANTE_NPX.Text = 3 : .TextBox_TIRANTE_NPY.Text = 1
            .TextBox_TIRANTE_DPX.Text = 3.5 : .TextBox_TIRANTE_DPY.Text = 0 : .TextBox_TIRANTE_DPB.Text = 3.5
        End With
        Assert.Empty(Clica(Belnetor.Button_TIRANTE_CALCULAR))
        'Cisalhamento de bloco (ruptura + ruptura) fica abaixo do escoamento (419,32) e da ruptura da seção líquida (301,04)
        Dim Anv = 0.95 * (3.5 * 2 + 3.5) - 0.95 * 1.6 * 2.5
        Dim Ant = (10.2 / 2 - 1.6 / 2) * 0.95
        Assert.Equal(Math.Round((0.6 * 40 * Anv + 40 * Ant) / 1.35, 2), Valor(Belnetor.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO), 6)
        Assert.Equal("RESISTE AO ESFORÇO", Belnetor.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text)
        Assert.Contains("Menor Resistência: Cisalhamento de Bloco.", Global.Belnetor.My.MyProject.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Escora_Resistencia_Do_Perfil_Escolhido()
        'HP 310x93 (Ag 119,2; rmin 7,32; alma e mesas compactas, Q = 1), G-35 (fy 34,5), L = 500 cm, K = 1
        Escolhe(Belnetor.TabPage_ESCORA, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "Perfil W Tipo HP", "310x93")
        Assert.Equal(200 * 7.32, CDbl(Belnetor.Label_ESCORA_L_LIM_RESULTADO.Text), 6)
        Aco("G-35")
        Belnetor.TextBox_ESCORA_CARGA_COMPRESSAO.Text = 2700
        Belnetor.TextBox_ESCORA_E.Text = E
        Belnetor.TextBox_ESCORA_L.Text = 500
        Assert.Empty(Clica(Belnetor.Button_ESCORA_CALCULAR))
        Assert.Equal(Math.Round(Qui(Math.Round(500 / 7.32, 2), 34.5) * 34.5 * 119.2 / 1.1, 2), Valor(Belnetor.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO), 6)
        Assert.Equal("NÃO RESISTE AO ESFORÇO", Belnetor.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Trelica_Resistencias_Do_Perfil_Escolhido()
        'L 203x203x71,6 (Ag 91,1; t 2,38; xg 5,94; rmin 3,96), MR250; 2 x 3 parafusos de 16 mm; L = 250 cm
        Escolhe(Belnetor.TabPage_TRELICA, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA, "Cantoneira Abas Iguais", "203x203x71,6")
        Assert.Equal(200 * 3.96, CDbl(Belnetor.Label_TRELICA_L_LIM_RESULTADO.Text), 6)
        Aco("MR250")
        Belnetor.ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"
        With Belnetor
            .TextBox_TRELICA_CARGA_TRACAO.Text = 350 : .TextBox_TRELICA_CARGA_COMPRESSAO.Text = 1700
            .TextBox_TRELICA_D_PARAFUSO.Text = 16 : .TextBox_TRELICA_NPX.Text = 2 : .TextBox_TRELICA_NPY.Text = 3
            .TextBox_TRELICA_DPX.Text = 12 : .TextBox_TRELICA_DPY.Text = 7 : .TextBox_TRELICA_DPB.Text = 3
            .TextBox_TRELICA_E.Text = E : .TextBox_TRELICA_L.Text = 250
        End With
        Assert.Empty(Clica(Belnetor.Button_TRELICA_CALCULAR))
        'Ct = 1 - 5,94 / 12 = 0,5 sobe ao mínimo 0,6; a ruptura da seção líquida governa a tração
        Dim Ae = Math.Round(0.6 * Math.Round(91.1 - 2.38 * 1.6 * 3, 2), 2)
        Assert.Equal(Math.Round(Ae * 40 / 1.35, 2), Valor(Belnetor.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO), 6)
        Assert.Equal("RESISTE AO ESFORÇO", Belnetor.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Text)
        Assert.Equal(Math.Round(Qui(Math.Round(250 / 3.96, 2), 25) * 25 * 91.1 / 1.1, 2), Valor(Belnetor.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO), 6)
        Assert.Equal("NÃO RESISTE AO ESFORÇO", Belnetor.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Viga_Com_Carregamento_Comum_Enrijecedores_E_Contencao()
        'VS 500x61 (d 50; bf 25; tw 0,63; tf 0,95; h 48,1; Ix 34416,1; Wx 1376,6; Zx 1529,3), MR250, biapoiada de 5 m, q = 60 kN/m
        Escolhe(Belnetor.TabPage_VIGA, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA, "Perfil VS", "500x61")
        Aco("MR250")
        Belnetor.TextBox_VIGA_LB.Text = 500
        Assert.Contains("Não será verificado a flambagem lateral com torção - FLT", Dialogs.Fechando(Sub() Belnetor.CheckBox_VIGA_CONTENCAO_LATERAL.Checked = True))
        Belnetor.ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Carregamentos Comuns"
        With Global.Belnetor.My.MyProject.Forms.Form_CARREGAMENTOS_VIGA
            .RadioButtonA.Checked = True
            .TextBox_P.Text = 0 : .TextBox_Q.Text = 60 : .TextBox_M.Text = 0
            .Button_OK.PerformClick()
        End With
        Assert.Equal(0.6 * 500 ^ 2 / 8, Belnetor.Msd_VIGA, 6)
        Assert.Equal(0.6 * 500 / 2, Belnetor.Vsd_VIGA, 6)
        'Flecha 5qL^4/384EI = 0,709 cm passa de L/800 = 0,625 cm
        Assert.Equal(5 / 384 * 0.6 * 500 ^ 4 / (E * 34416.1), Belnetor.Deslocamento_Maximo, 6)
        Assert.Contains("Contra Flecha Necessária", Dialogs.Fechando(Sub() Belnetor.ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedItem = "Rolamento 2"))
        Assert.Equal(500 / 800, Belnetor.Deslocamento_Limite, 6)
        Belnetor.ListBox_VIGA_ENRIJECEDORES.SelectedItem = "Com Enrijecedores"
        Belnetor.TextBox_VIGA_DIST_ENRIJECEDORES.Text = 50
        Assert.Empty(Clica(Belnetor.Button_VIGA_CALCULAR))
        'Alma compacta (48,1 / 0,63 = 76,3 < 106,3); mesa soldada semicompacta (13,2 entre 10,7 e λr): a FLM governa
        Dim Mpl = 1529.3 * 25, Mr = 0.7 * 25 * 1376.6, Kc = 4 / Math.Sqrt(48.1 / 0.63)
        Dim Lamb = 25 / (2 * 0.95), LambP = 0.38 * Math.Sqrt(E / 25), LambR = 0.95 * Math.Sqrt(E / (0.7 * 25 / Kc))
        Dim Flm = Math.Round((Mpl - (Mpl - Mr) * (Lamb - LambP) / (LambR - LambP)) / 1.1, 2)
        Assert.True(Flm < Mpl / 1.1)
        Assert.Equal(Math.Round(Flm / 100, 2), Valor(Belnetor.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO), 6)
        Assert.Equal("RESISTE AO ESFORÇO", Belnetor.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text)
        'Com enrijecedores a 50 cm, kv = 5 + 5 / (50 / 48,1)^2 deixa λ = 76,3 abaixo de λp: Vrd = 0,6 d tw fy / 1,1
        Assert.True(48.1 / 0.63 <= 1.1 * Math.Sqrt((5 + 5 / (50 / 48.1) ^ 2) * E / 25))
        Assert.Equal(Math.Round(0.6 * 50 * 0.63 * 25 / 1.1, 2), Valor(Belnetor.Label_VIGA_CISALHAMENTO_RESULTADO), 6)
        Assert.Equal("RESISTE AO ESFORÇO", Belnetor.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Pilar_Com_Coeficientes_K_Cargas_E_Equacao_De_Interacao()
        'HP 310x93 (Ag 119,2; rx 12,85; ry 7,32; Ix 19682), AR350 (fy 35), Lb = 400 cm
        Escolhe(Belnetor.TabPage_PILAR, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR, "Perfil W Tipo HP", "310x93")
        Aco("AR350")
        Belnetor.TextBox_PILAR_LB.Text = 400
        'Valores recomendados: K = 2,1 nos dois eixos; em y, 840 cm passa do limite 200 ry / K
        Belnetor.RadioButton_PILAR_K_RECOMENDADO.Checked = True
        Assert.Empty(Dialogs.Fechando(Sub() Belnetor.RadioButton5.Checked = True))
        Assert.Equal("840 cm", Belnetor.Label_PILAR_LX.Text)
        Assert.Equal(Math.Round(200 * 12.85 / 2.1, 2) & " cm", Belnetor.Label_PILAR_L_LIM_X_RESULTADO.Text)
        Assert.Equal({"Comprimento em Y está maior que o limite"}, Dialogs.Fechando(Sub() Belnetor.RadioButton11.Checked = True))
        Assert.Equal(Math.Round(200 * 7.32 / 2.1, 2) & " cm", Belnetor.Label_PILAR_L_LIM_Y_RESULTADO.Text)
        Assert.Equal(Color.Red, Belnetor.Label_PILAR_LY.ForeColor)
        'Valores teóricos: K = 1 nos dois eixos
        Belnetor.RadioButton_PILAR_K_TEORICO.Checked = True
        Belnetor.RadioButton4.Checked = True
        Belnetor.RadioButton10.Checked = True
        Assert.Equal("400 cm", Belnetor.Label_PILAR_LY.Text)
        Assert.Equal(Color.Blue, Belnetor.Label_PILAR_LY.ForeColor)
        Belnetor.Button_PILAR_CARREGAMENTO.PerformClick()
        With Global.Belnetor.My.MyProject.Forms.Form_CARREGAMENTO_PILAR
            .TextBox_PILAR_CARGA_COMPRESSAO.Text = 1000
            .TextBox_PILAR_Msdx_Sup.Text = 54 : .TextBox_PILAR_Msdx_Inf.Text = -34
            .TextBox_PILAR_Msdy_Sup.Text = 4 : .TextBox_PILAR_Msdy_Inf.Text = 32
            .Button1.PerformClick()
        End With
        Assert.Equal(-3400, Belnetor.Msdx_Inf, 6)
        Assert.Empty(Clica(Belnetor.Button_PILAR_CALCULAR))
        'O eixo y governa a compressão; Ne fica muito acima de Nsd, então B1 = 1 e Msd é o maior momento de extremidade
        Dim Nrd = Math.Round(Qui(Math.Round(400 / 7.32, 2), 35) * 35 * 119.2 / 1.1, 2)
        Assert.Equal(Nrd, Valor(Belnetor.Label_PILAR_NRD_RESULTADO), 6)
        Assert.Equal(Nrd, Valor(Belnetor.Label_PILAR_NRDY_RESULTADO), 6)
        Assert.Equal("54 KN.m", Belnetor.Label_PILAR_MSDX_RESULTADO.Text)
        Assert.Equal("32 KN.m", Belnetor.Label_PILAR_MSDY_RESULTADO.Text)
        'Nsd / Nrd = 0,33 >= 0,2: Nsd / Nrd + 8/9 (Msdx / Mrdx + Msdy / Mrdy)
        Dim Interacao = 1000 / Nrd + 8 / 9 * (54 / Valor(Belnetor.Label_PILAR_MRDX_RESULTADO) + 32 / Valor(Belnetor.Label_PILAR_MRDY_RESULTADO))
        Assert.Equal(Interacao, CDbl(Belnetor.Label11.Text), 2)
        Assert.Equal("RESISTE AO ESFORÇO", Belnetor.Label_PILAR_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Pilar_Aplica_Cada_K_Uma_Vez_Ao_Comprimento()
        'CVS 300x47,5 (Ag 60; rx 12,5; Q = 1), MR250, Lb = 400 cm, Kx = 0,7: λx = K Lb / rx = 22,4
        Escolhe(Belnetor.TabPage_PILAR, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR, "Perfil CVS", "300x47,5")
        Aco("MR250")
        Belnetor.TextBox_PILAR_LB.Text = 400
        Belnetor.RadioButton_PILAR_K_TEORICO.Checked = True
        Belnetor.RadioButton2.Checked = True
        Belnetor.RadioButton10.Checked = True
        Belnetor.Button_PILAR_CARREGAMENTO.PerformClick()
        With Global.Belnetor.My.MyProject.Forms.Form_CARREGAMENTO_PILAR
            .TextBox_PILAR_CARGA_COMPRESSAO.Text = 100
            .TextBox_PILAR_Msdx_Sup.Text = 10 : .TextBox_PILAR_Msdx_Inf.Text = 5
            .TextBox_PILAR_Msdy_Sup.Text = 2 : .TextBox_PILAR_Msdy_Inf.Text = 1
            .Button1.PerformClick()
        End With
        Assert.Empty(Clica(Belnetor.Button_PILAR_CALCULAR))
        Assert.Contains("Indice Esbeltez = " & 0.7 * 400 / 12.5 & Environment.NewLine, Belnetor.RichTextBox_CALCULOS.Text)
        Assert.Equal(Math.Round(Qui(0.7 * 400 / 12.5, 25) * 25 * 60 / 1.1, 2), Valor(Belnetor.Label_PILAR_NRDX_RESULTADO), 6)
    End Sub

    <Fact>
    Public Sub Exemplos_Preenchem_A_Aba_E_Calcular_Roda()
        Dim Exemplos = {
            (Belnetor.Tirante1ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE, "Perfil U", Belnetor.Button_TIRANTE_CALCULAR, Belnetor.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO, 911.2),
            (Belnetor.Tirante2ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE, "Cantoneira Abas Iguais", Belnetor.Button_TIRANTE_CALCULAR, Belnetor.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO, 230.81),
            (Belnetor.Escora1ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "Perfil W Tipo HP", Belnetor.Button_ESCORA_CALCULAR, Belnetor.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO, 2657.36),
            (Belnetor.Escora2ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "Perfil CVS", Belnetor.Button_ESCORA_CALCULAR, Belnetor.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO, 551.18),
            (Belnetor.Trelica1ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA, "Cantoneira Abas Iguais", Belnetor.Button_TRELICA_CALCULAR, Belnetor.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO, 1416.59),
            (Belnetor.Trelica2ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA, "Perfil U", Belnetor.Button_TRELICA_CALCULAR, Belnetor.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO, 320.59),
            (Belnetor.Viga1ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA, "Custom Perfil I Soldado", Belnetor.Button_VIGA_CALCULAR, Belnetor.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO, 216.61),
            (Belnetor.Viga2ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA, "Custom Perfil I Laminado", Belnetor.Button_VIGA_CALCULAR, Belnetor.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO, 485.61),
            (Belnetor.Pilar1ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR, "Perfil W Tipo HP", Belnetor.Button_PILAR_CALCULAR, Belnetor.Label_PILAR_NRD_RESULTADO, 3039.11),
            (Belnetor.Pilar2ToolStripMenuItem, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR, "Custom Perfil I Laminado", Belnetor.Button_PILAR_CALCULAR, Belnetor.Label_PILAR_NRD_RESULTADO, 442.42)}
        For Each Exemplo In Exemplos
            'O usuário limpa o registro e fecha o resumo entre um exemplo e outro
            Belnetor.LimparToolStripMenuItem.PerformClick()
            Global.Belnetor.My.MyProject.Forms.Form_RESUMO.Close()
            Dialogs.Fechando(Sub() Exemplo.Item1.PerformClick())
            Assert.True(Exemplo.Item2.Parent Is Belnetor.TabControl.SelectedTab, Exemplo.Item1.Text)
            Assert.Equal(Exemplo.Item3, Exemplo.Item2.Text)
            Assert.Equal(Exemplo.Item3, Belnetor.Tipo)
            Assert.Empty(Clica(Exemplo.Item4))
            Assert.Equal(Exemplo.Item6, Valor(Exemplo.Item5), 6)
        Next
    End Sub

    <Fact>
    Public Sub Alma_Compacta_Semicompacta_E_Esbelta_Na_Flexao()
        'fy 25: λp = 3,76 (E/fy)^1/2 = 106,3 e λr = 5,7 (E/fy)^1/2 = 161,2; W 1000, Z 1100, γa1 1,1
        Dim Lp = 3.76 * Math.Sqrt(E / 25), Lr = 5.7 * Math.Sqrt(E / 25)
        Assert.Equal(1100 * 25 / 1.1, CDbl(Belnetor.FUN_FLA(E, 25, 1000, 1.1, 100, 20, 1, "Perfil VS", 1100)), 6)
        Assert.Equal((1100 * 25 - 100 * 25 * (130 - Lp) / (Lr - Lp)) / 1.1, CDbl(Belnetor.FUN_FLA(E, 25, 1000, 1.1, 130, 20, 1, "Perfil VS", 1100)), 6)
        Belnetor.RichTextBox_CALCULOS.Clear()
        Assert.Equal(0.0, CDbl(Belnetor.FUN_FLA(E, 25, 1000, 1.1, 200, 20, 1, "Perfil VS", 1100)))
        Assert.Contains("Seção Esbelta", Belnetor.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Mesa_Compacta_Semicompacta_E_Esbelta_Na_Flexao_E_Na_Compressao()
        'Perfil W Tipo H laminado, fy 25, tf 1: λ = b / 2t = 10, 20 e 30 na flexão (λp 10,7; λr 28,1), b / t = 10, 20 e 35 na compressão
        Dim Mpl = 1100 * 25, Mr = 0.7 * 25 * 1000
        Dim Lp = 0.38 * Math.Sqrt(E / 25), Lr = 0.83 * Math.Sqrt(E / (0.7 * 25))
        Dim FLM = Function(Bf As Double) CDbl(Belnetor.FUN_FLM(E, 25, 1000, 1.1, 1, Bf, 1, 40, "Perfil W Tipo H", 1100, 38))
        Assert.Equal(Math.Round(Mpl / 1.1, 2), FLM(20), 6)
        Assert.Equal(Math.Round((Mpl - (Mpl - Mr) * (20 - Lp) / (Lr - Lp)) / 1.1, 2), FLM(40), 6)
        Assert.Equal(Math.Round(0.69 * E / 30 ^ 2 * 1000 / 1.1, 2), FLM(60), 6)
        Dim Qs = Function(Bf As Double) CDbl(Belnetor.FUN_Flambagem_Local_Mesa(Bf, 1, "Perfil W Tipo H", E, 25, 40, 1, 38))
        Assert.Equal(1.0, Qs(20))
        Assert.Equal(Math.Round(1.415 - 0.74 * 20 * Math.Sqrt(25 / E), 2), Qs(40), 6)
        Assert.Equal(Math.Round(0.69 * E / (25 * 35 ^ 2), 2), Qs(70), 6)
    End Sub

    <Fact>
    Public Sub Alma_Esbelta_Na_Compressao_Usa_A_Espessura_Da_Alma()
        'h 100, tw 0,5, Ag 140: h / tw = 200 passa de 1,49 (E/fy)^1/2; bef = 1,92 tw (E/fy)^1/2 (1 - 0,34 / 200 (E/fy)^1/2)
        Dim Raiz = Math.Sqrt(E / 25)
        Dim Bef = 1.92 * 0.5 * Raiz * (1 - 0.34 / 200 * Raiz)
        Assert.Equal(Math.Round((140 - (100 - Bef) * 0.5) / 140, 2), CDbl(Belnetor.FUN_Flambagem_Local_Alma(100, 0.5, "Perfil VS", E, 25, 140)), 6)
    End Sub

    <Fact>
    Public Sub Carregamento_Caso_C_Da_O_Momento_Com_L_Ao_Quadrado()
        'Caso C, q = 60 kN/m em 5 m: Mmax = |-q L² / 12 + (q L / 2) L / 2 - q L² / 8| = q L² / 24
        Escolhe(Belnetor.TabPage_VIGA, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA, "Perfil VS", "500x61")
        Aco("MR250")
        Belnetor.TextBox_VIGA_LB.Text = 500
        Belnetor.ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Carregamentos Comuns"
        With Global.Belnetor.My.MyProject.Forms.Form_CARREGAMENTOS_VIGA
            .RadioButtonC.Checked = True
            .TextBox_P.Text = 0 : .TextBox_Q.Text = 60 : .TextBox_M.Text = 0
            .Button_OK.PerformClick()
        End With
        Assert.Equal(0.6 * 500 ^ 2 / 24, Belnetor.Msd_VIGA, 6)
    End Sub

    <Fact>
    Public Sub Pilar_Amplifica_O_Maior_Momento_Em_Modulo()
        'Pontas -1 e -3 kN.m: M2 = -3, Cm = 0,6 - 0,4 / 3 = 0,47; Nsd pequeno dá B1 = 1 e Msd = 3 kN.m
        Assert.Equal(300.0, CDbl(Belnetor.FUN_Msd_Final(-100, -300, 1, E, 1000, 1, 300)), 6)
        'Nsd acima de Ne = π² E I / (K L)²: a coluna é instável e B1 é infinito
        Assert.True(Double.IsPositiveInfinity(CDbl(Belnetor.FUN_Msd_Final(100, 300, 10000, E, 1000, 1, 300))))
    End Sub

    <Fact>
    Public Sub Viga_Custom_Laminada_Com_Mesa_Semicompacta()
        'I laminado 40 x 30 x 1 x 1 cm, MR250, contida: alma compacta (38 < 106,3); mesa λ = 15 entre λp 10,7 e λr 28,1 (laminados): a FLM governa
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_VIGA
        Aco("MR250")
        Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedItem = "Custom Perfil I Laminado"
        With Global.Belnetor.My.MyProject.Forms.Form_PERFIL_CUSTOM
            .TextBox_D.Text = 40 : .TextBox_BF.Text = 30 : .TextBox_TW.Text = 1 : .TextBox_TF.Text = 1
            .Button_PERFIL_CUSTOM.PerformClick()
        End With
        Belnetor.TextBox_VIGA_LB.Text = 500
        Dialogs.Fechando(Sub() Belnetor.CheckBox_VIGA_CONTENCAO_LATERAL.Checked = True)
        Momentos_Manuais()
        Assert.Empty(Clica(Belnetor.Button_VIGA_CALCULAR))
        Dim Wx = (30 * 40 ^ 3 - 29 * 38 ^ 3) / (6 * 40), Zx = 30 * 1 * 39 + 1 * 38 ^ 2 / 4
        Dim Mpl = Zx * 25, Mr = 0.7 * 25 * Wx, LambP = 0.38 * Math.Sqrt(E / 25), LambR = 0.83 * Math.Sqrt(E / (0.7 * 25))
        Assert.Equal((Mpl - (Mpl - Mr) * (15 - LambP) / (LambR - LambP)) / 1.1 / 100, Valor(Belnetor.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO), 2)
    End Sub

    <Fact>
    Public Sub Tracao_Limita_Ct_Dobra_O_Bloco_E_Adota_O_Menor_Estado_Limite()
        'Ct = 1 - 1 / (3 x 20) = 0,98 cai ao máximo 0,9; uma linha de parafusos: o escoamento da seção bruta governa
        Dim Nrd = CDbl(Belnetor.FUN_Nrd_Tracao(20, 0.5, 30, 1.6, 4, 1, 1, 20, 0, 5, 25, 40, 1.1, 1.35, 1))
        Dim Agv = 0.5 * (20 * 3 + 5), Anv = Agv - 0.5 * 1.6 * 3.5, Ant = (30 / 2 - 1.6 / 2) * 0.5
        Assert.True(Math.Round(0.9 * Math.Round(20 - 0.5 * 1.6, 2), 2) * 40 / 1.35 > Nrd)
        Assert.True((0.6 * 25 * Agv + 40 * Ant) / 1.35 > Nrd And (0.6 * 40 * Anv + 40 * Ant) / 1.35 > Nrd)
        Assert.Equal(Math.Round(20 * 25 / 1.1, 2), Nrd, 6)
        Assert.Contains("Ct Maximo = 0.9", Belnetor.RichTextBox_CALCULOS.Text)
        Assert.Contains("Menor Resistência: Escoamento da Seção Bruta.", Belnetor.RichTextBox_CALCULOS.Text)
        'Duas linhas (NPY = 2): Agv e Anv contam dois planos, Ant é o trecho entre furos; o cisalhamento de bloco governa
        Belnetor.RichTextBox_CALCULOS.Clear()
        Nrd = CDbl(Belnetor.FUN_Nrd_Tracao(20, 0.8, 10, 2, 3, 2, 2.5, 3, 8, 4, 25, 40, 1.1, 1.35, 1))
        Agv = 2 * 0.8 * (3 * 2 + 4) : Anv = Agv - 2 * 0.8 * 2 * 2.5 : Ant = (8 - 2) * 0.8
        Assert.True(Math.Round(0.6 * Math.Round(20 - 0.8 * 2 * 2, 2), 2) * 40 / 1.35 > Nrd)
        Assert.Equal(Math.Round((0.6 * 40 * Anv + 40 * Ant) / 1.35, 2), Nrd, 6)
        Assert.Contains("Agv = 2 * Agv", Belnetor.RichTextBox_CALCULOS.Text)
        Assert.Contains("Menor Resistência: Cisalhamento de Bloco.", Belnetor.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Viga_Sem_Contencao_Com_Cargas_Manuais_Governa_A_FLT()
        'W 310x32,7 (d 31,3; bf 10,2; tw 0,66; tf 1,08; h 29,14; Iy 191,7; ry 2,155; Zx 473), MR250, Lb = 500 cm, momento uniforme (Cb = 1)
        Escolhe(Belnetor.TabPage_VIGA, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA, "Perfil W Tipo I", "310x32,7")
        Aco("MR250")
        Belnetor.TextBox_VIGA_LB.Text = 500
        Momentos_Manuais()
        Assert.Equal(10000, Belnetor.Msd_VIGA, 6)
        Assert.Empty(Clica(Belnetor.Button_VIGA_CALCULAR))
        'λ = 500 / 2,155 = 232 passa de λr (160): viga longa, Mrd = Mcr / γa1, abaixo de FLA e FLM (Zx fy / γa1 = 107,5 kN.m)
        Dim J = (2 * 10.2 * 1.08 ^ 3 + 29.14 * 0.66 ^ 3) / 3, Cw = 191.7 * (31.3 - 1.08) ^ 2 / 4
        Dim Mcr = Math.PI ^ 2 * E * 191.7 / 500 ^ 2 * Math.Sqrt(Cw / 191.7 * (1 + 0.039 * J * 500 ^ 2 / Cw))
        Assert.Equal(Math.Round(Mcr / 1.1 / 100, 2), Valor(Belnetor.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO), 6)
        Assert.Contains("Viga Longa", Global.Belnetor.My.MyProject.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text)
        Assert.Equal("NÃO RESISTE AO ESFORÇO", Belnetor.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text)
        'Alma esbelta (h / tw = 200, ar = h tw / (bf tf) = 1,11, ry 5): a FLT do anexo H usa o Kpg de ar, com rt da mesa e de um terço da alma
        Belnetor.tf = 1.5 : Belnetor.d = 103
        Dim Kpg = 1 - 1.11 / (1200 + 300 * 1.11) * (200 - 5.7 * Math.Sqrt(E / 25))
        Dim Rt = Math.Sqrt((30 ^ 3 * 1.5 + 0.5 ^ 3 * 100 / 3) / (12 * (1.5 * 30 + 0.5 * 100 / 3)))
        Dim Lp = 1.1 * Math.Sqrt(E / 25), Lr = Math.PI * Math.Sqrt(E / (0.7 * 25))
        Dim Mrd As Double
        Assert.Empty(Dialogs.Fechando(Sub() Mrd = CDbl(Belnetor.FUN_Mrd(0, E, 25, 5000, 5500, 1.1, 100, 30, 0.5, "Perfil VS", 10, 10, 10, 10, 600, 5, 1000, 1000))))
        Assert.Equal(Math.Round(Kpg * (1 - 0.3 * (600 / Rt - Lp) / (Lr - Lp)) * 5000 * 25 / 1.1, 2), Mrd, 6)
    End Sub

    <Fact>
    Public Sub Esbeltez_Acima_De_200_E_Flambagem_Elastica()
        'L 51x51x4,75: rmin 0,9935, limite 200 rmin / K = 198,7 cm; com L = 250 cm a escora é recusada
        Escolhe(Belnetor.TabPage_ESCORA, Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "Cantoneira Abas Iguais", "51x51x4,75")
        Aco("MR250")
        Belnetor.TextBox_ESCORA_CARGA_COMPRESSAO.Text = 10
        Belnetor.TextBox_ESCORA_E.Text = E
        Belnetor.TextBox_ESCORA_L.Text = 250
        Assert.Equal({"O Comprimento - L está maior que o permitido", "O comprimento (L) está maior que o comprimento limite!"}, Clica(Belnetor.Button_ESCORA_CALCULAR))
        Assert.Equal("NÃO RESISTE AO ESFORÇO", Belnetor.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text)
        'λ0 > 1,5: χ = 0,877 / λ0²
        Dim Lambda0 = 150 * Math.Sqrt(25 / (Math.PI ^ 2 * E))
        Assert.Equal(Math.Round(0.877 / Lambda0 ^ 2, 4), CDbl(Belnetor.FUN_Flambagem_Global(150, 25, 1, E)), 6)
    End Sub

    <Fact>
    Public Sub Equacao_De_Interacao_Nos_Dois_Ramos()
        'Nsd / Nrd >= 0,2: Nsd / Nrd + 8/9 (Mx + My); abaixo: Nsd / 2Nrd + (Mx + My)
        Assert.Equal(0.5 + 8 / 9 * (0.3 + 0.2), CDbl(Belnetor.FUN_EQUACAO_INTERACAO(500, 1000, 30, 100, 20, 100)), 6)
        Assert.Equal(0.2 + 8 / 9 * (0.3 + 0.2), CDbl(Belnetor.FUN_EQUACAO_INTERACAO(200, 1000, 30, 100, 20, 100)), 6)
        Assert.Equal(0.05 + 0.3 + 0.2, CDbl(Belnetor.FUN_EQUACAO_INTERACAO(100, 1000, 30, 100, 20, 100)), 6)
        Assert.Equal("0.55", Belnetor.Label11.Text)
    End Sub

    <Fact>
    Public Sub Dados_Que_Faltam_Param_O_Calculo()
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_TIRANTE
        Dim Mensagens = Clica(Belnetor.Button_TIRANTE_CALCULAR)
        Assert.Equal({"Entrar com o Nome do Perfil", "Entrar com a Combinação de Ações", "Entrar com a Carga Solicitante Tração"}, Mensagens.Take(3))
        Assert.Contains("Entrar com o Coeficiente de Tensão", Mensagens)
        Assert.False(Belnetor.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Visible)
        'Com todos os dados do exemplo, um só parafuso em X ainda para o cálculo
        Dialogs.Fechando(Sub() Belnetor.Tirante2ToolStripMenuItem.PerformClick())
        Belnetor.TextBox_TIRANTE_NPX.Text = 1
        Assert.Equal({"Número de Parafuso em X > 1"}, Clica(Belnetor.Button_TIRANTE_CALCULAR))
        Assert.False(Belnetor.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Visible)
        'Viga sem Lb
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_VIGA
        Assert.Equal({"Entrar com o Comprimento Destravado da Barra - Lb"}, Clica(Belnetor.Button_VIGA_CALCULAR))
        Assert.False(Belnetor.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Visible)
    End Sub

End Class
