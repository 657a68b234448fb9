Imports Xunit
Imports Projeto

'Projeto: cada teste passa pelo Form_PRINCIPAL como o programa o cria (My.Forms)
<Collection("Forms")>
Public Class ProjetoTests
    Implements IDisposable

    ''' <summary>
    ''' One Form_PRINCIPAL per test. xUnit builds a new ProjetoTests for every test, so this field
    ''' is read again before each one and is never shared between tests.
    ''' </summary>
    Private ReadOnly Janela As Form_PRINCIPAL

    ''' <summary>
    ''' Reading the My.Forms property creates the default instance when none exists. Showing it
    ''' makes the Visible checks meaningful and lets the child forms the program opens report
    ''' Visible.
    ''' </summary>
    Public Sub New()
        Janela = Projeto.My.MyProject.Forms.Form_PRINCIPAL
        Janela.Show()
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after every test. Setting a My.Forms default instance to Nothing
    ''' disposes that form. The next read then builds a fresh one, so typed values, selected tabs
    ''' and log text never leak into the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Projeto.My.MyProject.Forms.Form_CUSTOM = Nothing
        Projeto.My.MyProject.Forms.Form_CARREGAMENTOS = Nothing
        Projeto.My.MyProject.Forms.Form_CARREGAMENTOS_MANUAL = Nothing
        Projeto.My.MyProject.Forms.Form_CARREGAMENTO_PILAR = Nothing
        Projeto.My.MyProject.Forms.Form_PRINCIPAL = Nothing
    End Sub

    'Aba, tipo e linha do catálogo, combinação Normais (ya1 1.1, ya2 1.35) e aço
    Private Sub Escolhe(ByVal Aba As TabPage, ByVal Combo As ComboBox, ByVal Tipo As String, ByVal Nome As String, ByVal Aco As String)
        ' The order matters. The tab is selected first, then the profile type, which filters
        ' DataGridView_PERFIS. Only then is the row looked up, because it must be searched among
        ' the filtered rows.
        Janela.TabControl.SelectedTab = Aba
        Combo.SelectedItem = Tipo
        ' The row is matched on column 1 (the profile name). FirstOrDefault gives Nothing when no
        ' row matches, for example the empty name the custom-profile case passes.
        Dim Linha = Janela.DataGridView_PERFIS.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(L) L.Cells(1).Value = Nome)
        ' When nothing matches, no row is clicked and the current section stays as it was.
        If Linha IsNot Nothing Then Grade.ClicaCabecalhoLinha(Janela.DataGridView_PERFIS, Linha.Index)
        ' The divisors 1.1 and 1.35 in the hand calculations below rely on this "Normais"
        ' selection.
        Janela.ListBox_TIPO_ACOES.SelectedItem = "Normais"
        Janela.ComboBox_TIPO_ACO.SelectedItem = Aco
    End Sub

    ''' <summary>
    ''' The dimensions go in D, BF, TW, TF order. Worked example: h = 20 - 2 × 1 = 18, which the
    ''' custom-profile tests expect back from the form.
    ''' </summary>
    Private Sub Preenche_Custom(ByVal Formulario As Form_CUSTOM)
        Formulario.TextBox_D.Text = "20"
        Formulario.TextBox_BF.Text = "10"
        Formulario.TextBox_TW.Text = "0.6"
        Formulario.TextBox_TF.Text = "1"
        Formulario.Button_PERFIL_CUSTOM.PerformClick()
    End Sub

    ''' <summary>
    ''' Checking NotEmpty first matters because Assert.All passes on an empty sequence. Without it,
    ''' a grid emptied by the filter would pass as if correctly filtered.
    ''' </summary>
    Private Sub Tipos_Na_Tabela(ByVal Tipo As String)
        Assert.NotEmpty(Janela.DataGridView_PERFIS.Rows)
        ' Column 0 holds the type text, so every remaining row must carry exactly the chosen type.
        Assert.All(Janela.DataGridView_PERFIS.Rows.Cast(Of DataGridViewRow), Sub(Linha) Assert.Equal(Tipo, Linha.Cells(0).Value))
    End Sub

    '=== Programa ===

    <Fact>
    Public Sub Abre_Com_As_Abas()
        Assert.True(Janela.Visible)
        ' Captions are trimmed because only the visible words and their order are compared.
        Assert.Equal({"Início", "Tirante", "Escora", "Treliça", "Viga", "Pilar"}, Janela.TabControl.TabPages.Cast(Of TabPage).Select(Function(A) A.Text.Trim).ToArray)
    End Sub

    <Fact>
    Public Sub Tipo_De_Aco_Preenche_Fy_E_Fu()
        ' One steel selection fills fields on several tabs at once. The strings show the MPa
        ' figure divided by 10: 415 gives "41.5" for fy and 520 gives "52" for fu.
        Janela.ComboBox_TIPO_ACO.SelectedItem = "AR415"
        Assert.Equal("41.5", Janela.TextBox_TIRANTE_FY.Text)
        Assert.Equal("41.5", Janela.TextBox_PILAR_FY.Text)
        Assert.Equal("52", Janela.TextBox_VIGA_FU.Text)
        Assert.Contains("(4) Tipo de Aço: AR415", Janela.RichTextBox_CALCULOS.Text)
        'CFR 400: fy 250 MPa e fu 380 MPa
        Janela.ComboBox_TIPO_ACO.SelectedItem = "CFR 400"
        ' A second selection overwrites the first. 250 MPa gives "25", here read from the escora
        ' box.
        Assert.Equal("25", Janela.TextBox_ESCORA_FY.Text)
    End Sub

    <Fact>
    Public Sub Combinacao_De_Acoes_E_Coeficiente_De_Tensao()
        ' The combination choice drives the two coefficient boxes, while the stress-distribution
        ' choice sets Cts and appends it to the log.
        Janela.ListBox_TIPO_ACOES.SelectedItem = "Excepcionais"
        Janela.ListBox_COEFICIENTE_TENSAO.SelectedItem = "Não Uniforme"
        Assert.Equal("1", Janela.TextBox_Ya1.Text)
        Assert.Equal("1.15", Janela.TextBox_Ya2.Text)
        Assert.Equal(0.5, Janela.Cts)
        Assert.Contains("Cts: 0.5", Janela.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Tipo_De_Perfil_Filtra_A_Tabela_E_Custom_Abre_Form_CUSTOM()
        ' The tab is selected before each type so the matching combo is the one in use.
        Janela.TabControl.SelectedTab = Janela.TabPage_TIRANTE
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedItem = "Perfil U"
        Tipos_Na_Tabela("Perfil U")
        Assert.NotNull(Janela.PictureBox_PERFIL.Image)
        Janela.TabControl.SelectedTab = Janela.TabPage_ESCORA
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = "Perfil CS"
        Tipos_Na_Tabela("Perfil CS")
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = "Custom Perfil I Soldado"
        ' Reading the default instance here returns the form the type selection opened. It is not
        ' a new one, because the same My.Forms property backs both.
        Dim Custom = Projeto.My.MyProject.Forms.Form_CUSTOM
        Assert.True(Custom.Visible)
        'I soldado 20 x 10 x 0,6 x 1: h = 18, Ag = 2 * 10 * 1 + 18 * 0,6 = 30,8 cm², 24,178 kg/m
        Preenche_Custom(Custom)
        ' The name joins d = 20 with the mass rounded to one decimal (24.178 becomes 24.2).
        Assert.Equal("20x24.2", Janela.Nome)
        Assert.Equal(30.8, Janela.Ag)
        Assert.Equal(18.0, Janela.h)
        ' Worked value: web 0.6 × 18³ / 12 = 291.6, plus two flanges at 10/12 + 10 × 9.5² = 903.33
        ' each, where 9.5 = (20 - 1) / 2. The total, 2098.27, is rounded to 2 places.
        Assert.Equal(Math.Round(0.6 * 18 ^ 3 / 12 + 2 * (10 / 12 + 9.5 ^ 2 * 10), 2), Janela.Ix)
        Assert.Contains("Nome: 20x24.2", Janela.RichTextBox_CALCULOS.Text)
        ' Confirming the custom form is expected to hide it again.
        Assert.False(Custom.Visible)
    End Sub

    <Fact>
    Public Sub Custom_Zy_Soma_Mesas_E_Alma()
        'I soldado 20 x 10 x 0,6 x 1: Zy = bf² tf / 2 + h tw² / 4 com h = 18
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = "Custom Perfil I Soldado"
        Preenche_Custom(Projeto.My.MyProject.Forms.Form_CUSTOM)
        ' Worked value: 100 × 1 / 2 + 18 × 0.36 / 4 = 50 + 1.62 = 51.62.
        Assert.Equal(Math.Round(10 ^ 2 * 1 / 2 + 18 * 0.6 ^ 2 / 4, 2), Janela.Zy)
    End Sub

    <Fact>
    Public Sub Clique_Na_Linha_Le_A_Secao_E_O_Comprimento_Limite()
        Escolhe(Janela.TabPage_ESCORA, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "Perfil W Tipo HP", "310x93", "G-35")
        Assert.Equal(119.2, Janela.Ag)
        Assert.Equal(27.68, Janela.h)
        Assert.Contains("Nome: 310x93", Janela.RichTextBox_CALCULOS.Text)
        ' 1464 equals 200 × 7.32, the r used in Nrd_W310. The truss's 400 below equals 200 × 2,
        ' the r implied by KL/r = 100/2 in the truss test.
        Assert.Equal("1464", Janela.Label_ESCORA_L_LIM_RESULTADO.Text)
        Escolhe(Janela.TabPage_TRELICA, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA, "Cantoneira Abas Iguais", "102x102x14,6", "MR250")
        Assert.Equal("400", Janela.Label_TRELICA_L_LIM_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Troca_De_Aba_Recomeca_O_Registro()
        ' The seeded "antes" must vanish. That shows a tab change replaces the log rather than
        ' appending to it.
        Janela.RichTextBox_CALCULOS.Text = "antes"
        Janela.TabControl.SelectedTab = Janela.TabPage_PILAR
        Assert.Equal("Verificação de Resistência do Pilar" & Environment.NewLine, Janela.RichTextBox_CALCULOS.Text)
        ' The stress-distribution list is hidden on the Pilar tab and shown again on Treliça.
        Assert.False(Janela.ListBox_COEFICIENTE_TENSAO.Visible)
        Janela.TabControl.SelectedTab = Janela.TabPage_TRELICA
        Assert.True(Janela.ListBox_COEFICIENTE_TENSAO.Visible)
    End Sub

    'L 102 x 14,6 (Ag 18,45, bf 10,2, t 0,95, xg 2,9), MR250, furo 1,6 + 0,35; 3 parafusos a 3,5 em X
    Private Sub Tirante(ByVal Aba As TabPage, ByVal Prefixo As String, ByVal NPY As Integer)
        ' Any tab other than TabPage_TIRANTE gets the truss combo, so only these two tabs are
        ' valid callers.
        Dim Combo = If(Aba Is Janela.TabPage_TIRANTE, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA)
        Escolhe(Aba, Combo, "Cantoneira Abas Iguais", "102x102x14,6", "MR250")
        Janela.ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"
        ' Each entry is "Field=Value". With prefix TIRANTE, "NPX=3" fills TextBox_TIRANTE_NPX.
        ' D_PARAFUSO 16 yields the 1.95 hole used in the hand figures.
        For Each Campo In {"CARGA_TRACAO=200", "NPX=3", "NPY=" & NPY, "DPX=3.5", "DPY=5", "DPB=3.5", "D_PARAFUSO=16"}
            Dim Partes = Campo.Split("="c)
            ' Controls(name) searches only the selected tab's direct children. A box moved into a
            ' panel would come back Nothing and the Text assignment would throw.
            Janela.TabControl.SelectedTab.Controls("TextBox_" & Prefixo & "_" & Partes(0)).Text = Partes(1)
        Next
    End Sub

    <Fact>
    Public Sub Calcular_Tirante_Confere_Com_Calculo_A_Mao()
        Tirante(Janela.TabPage_TIRANTE, "TIRANTE", 1)
        Janela.Button_TIRANTE_CALCULAR.PerformClick()
        'An = 18,45 - 0,95 * 1,95 = 16,6; Ct = 1 - 2,9 / 7 = 0,59 sobe a 0,6; Ae = 9,96
        Assert.Contains("Área Liquida Efetiva = 9.96 cm²", Janela.RichTextBox_CALCULOS.Text)
        ' Worked value: 9.96 × 40 / 1.35 = 295.11.
        Assert.Contains("Resistência à Ruptura da Seção Liquida = " & Math.Round(9.96 * 40 / 1.35, 2), Janela.RichTextBox_CALCULOS.Text)
        'Bloco: Anv = 0,95 * 10,5 - 0,95 * 1,95 * 2,5, Ant = (10,2 / 2 - 1,95 / 2) * 0,95 (uma linha em Y)
        Dim Anv = 0.95 * 10.5 - 0.95 * 1.95 * 2.5
        Dim Ant = (5.1 - 0.975) * 0.95
        ' Worked value: Anv = 5.34375 and Ant = 3.91875, so (128.25 + 156.75) / 1.35 = 211.11.
        ' This is below the 295.11 rupture and 419.32 yield values, and above the 200 load, hence
        ' "RESISTE".
        Dim Bloco = Math.Round((0.6 * 40 * Anv + 40 * Ant) / 1.35, 2)
        Assert.Equal(Bloco & " KN", Janela.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Text)
        Assert.Equal("RESISTE AO ESFORÇO", Janela.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Tirante_Escoamento_Da_Secao_Bruta_Usa_Fy()
        Tirante(Janela.TabPage_TIRANTE, "TIRANTE", 1)
        Janela.Button_TIRANTE_CALCULAR.PerformClick()
        'Escoamento = Ag fy / ya1 (MR250: fy 25)
        Assert.Contains("Resistência à Escoamento da Seção Bruta = " & Math.Round(18.45 * 25 / 1.1, 2) & " KN", Janela.RichTextBox_CALCULOS.Text)
    End Sub

    'Compressão com Q = 1 e ya1 = 1,1: lambda0 = KL/r (fy / pi² E)^1/2, chi = 0,658^(lambda0²), Nrd = chi fy Ag / ya1
    Private Function Nrd(ByVal KL_r As Double, ByVal Fy As Double, ByVal Ag As Double) As String
        ' Young's modulus is fixed at 20000. KL/r is rounded to 2 places and chi to 4 before the
        ' product, so the hand value matches the label to the cent. Math.Round uses banker's
        ' rounding, which is the same on both sides.
        Dim Lambda0 = Math.Round(KL_r, 2) * Math.Sqrt(Fy / (Math.PI ^ 2 * 20000))
        Return Math.Round(Math.Round(0.658 ^ (Lambda0 ^ 2), 4) * Fy * Ag / 1.1, 2) & " KN"
    End Function

    'W 310 x 93 (Ag 119,2, r 7,32), G-35, L 500, K 1
    Private Function Nrd_W310() As String
        ' 500 / 7.32 = 68.31 gives lambda0 ≈ 0.903 and chi ≈ 0.711, so Nrd comes to about 2657 KN.
        ' That is below the 3000 load in the escora test.
        Return Nrd(500 / 7.32, 34.5, 119.2)
    End Function

    <Fact>
    Public Sub Calcular_Escora_Confere_Com_Calculo_A_Mao()
        Escolhe(Janela.TabPage_ESCORA, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "Perfil W Tipo HP", "310x93", "G-35")
        Janela.TextBox_ESCORA_CARGA_COMPRESSAO.Text = "3000"
        Janela.TextBox_ESCORA_E.Text = "20000"
        Janela.TextBox_ESCORA_L.Text = "500"
        Janela.Button_ESCORA_CALCULAR.PerformClick()
        Assert.Equal(Nrd_W310(), Janela.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text)
        Assert.Equal("NÃO RESISTE AO ESFORÇO", Janela.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Compressao_Com_Alma_Esbelta_Usa_A_Espessura_Da_Alma()
        'VS h 100, tw 0,5, tf 1,5, Ag 140: h / tw = 200 passa de 1,49 (E/fy)^1/2; bef = 1,92 tw (E/fy)^1/2 (1 - 0,34 / 200 (E/fy)^1/2)
        Janela.FUN_Nrd_Compressao(1, 100, 5, 100, "Perfil VS", 20000, 25, 140, 30, 1.5, 103, 0.5)
        Dim Raiz = Math.Sqrt(20000 / 25)
        Dim Bef = 1.92 * 0.5 * Raiz * (1 - 0.34 / 200 * Raiz)
        Assert.Contains("Lambda AA = 200" & Environment.NewLine, Janela.RichTextBox_CALCULOS.Text)
        Assert.Contains("Qa = " & Math.Round((140 - (100 - Bef) * 0.5) / 140, 2) & Environment.NewLine, Janela.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Calcular_Trelica_Da_A_Tracao_Do_Tirante_E_A_Compressao()
        'Duas linhas em Y: NPX e NPY diferentes têm de chegar à tração na ordem do tirante
        Tirante(Janela.TabPage_TIRANTE, "TIRANTE", 2)
        Janela.Button_TIRANTE_CALCULAR.PerformClick()
        ' The label is captured before Tirante switches to the Treliça tab, so the comparison is
        ' against the tension result the tirante tab produced.
        Dim Tracao = Janela.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Text
        Tirante(Janela.TabPage_TRELICA, "TRELICA", 2)
        Janela.TextBox_TRELICA_CARGA_COMPRESSAO.Text = "100"
        Janela.TextBox_TRELICA_E.Text = "20000"
        Janela.TextBox_TRELICA_L.Text = "100"
        Janela.Button_TRELICA_CALCULAR.PerformClick()
        Assert.Equal(Tracao, Janela.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Text)
        'Cantoneira: Q = 1 (b/t = 10,74 < 0,45 (E/fy)^1/2 = 12,73), KL/r = 100 / 2
        Assert.Equal(Nrd(50, 25, 18.45), Janela.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Text)
    End Sub

    'I 203 x 27,3, MR250, Lb 300
    Private Sub Viga()
        ' Both beam tests start from this section and Lb, then pick a loading mode.
        Escolhe(Janela.TabPage_VIGA, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA, "Perfil I", "203x27,3", "MR250")
        Janela.TextBox_VIGA_LB.Text = "300"
    End Sub

    <Fact>
    Public Sub Viga_Carregamentos_Flecha_Enrijecedores_E_Calcular()
        Viga()
        Janela.ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Carregamentos Comuns"
        Dim Cargas = Projeto.My.MyProject.Forms.Form_CARREGAMENTOS
        Dim Ix = Janela.Ix
        Assert.Equal(CStr(Ix), Cargas.TextBox_I.Text)
        Cargas.TextBox_P.Text = "10"
        Cargas.TextBox_Q.Text = "2"
        Cargas.TextBox_M.Text = "0"
        Cargas.RadioButtonA.Checked = True
        Cargas.Button_OK.PerformClick()
        'Biapoiada: Mmax = q L² / 8 + p L / 4 com q = 0,02 kN/cm
        Assert.Equal(0.02 * 300 ^ 2 / 8 + 10 * 300 / 4, Janela.Mmax, 9)
        Assert.Equal(5 / 384 * 0.02 * 300 ^ 4 / (20000 * Ix) + 10 * 300 ^ 3 / (48 * 20000 * Ix), Janela.Deslocamento_Maximo, 9)
        Janela.ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedItem = "Piso"
        ' 0.8571 = 300 / 350 rounded to 4 places.
        Assert.Contains("Deslocamento Limite = 0.8571 cm", Janela.RichTextBox_CALCULOS.Text)
        Janela.ListBox_VIGA_ENRIJECEDORES.SelectedItem = "Com Enrijecedores"
        Assert.True(Janela.TextBox_VIGA_DIST_ENRIJECEDORES.Visible)
        Janela.TextBox_VIGA_DIST_ENRIJECEDORES.Text = "27"
        Janela.Button_VIGA_CALCULAR.PerformClick()
        'Sem contenção lateral: FLT com Cb = 12,5 Mmax / (2,5 Mmax + 3 Ma + 4 Mb + 3 Mc), Ma = Mc = 3 q L² / 32 + p L / 8 nos quartos do vão
        Dim Quarto = 3 * 0.02 * 300 ^ 2 / 32 + 10 * 300 / 8
        ' The 6.5 Mmax term is 2.5 Mmax plus 4 Mb, with Mb equal to Mmax at midspan. Worked value:
        ' 12187.5 / (6337.5 + 3262.5) = 1.27.
        Assert.Contains("Cb = " & Math.Round(12.5 * Janela.Mmax / (6.5 * Janela.Mmax + 6 * Quarto), 2) & Environment.NewLine, Janela.RichTextBox_CALCULOS.Text)
        Assert.True(Janela.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Visible)
        Assert.EndsWith(" KN.m", Janela.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Text)
        'a / h = 27 / 18,16: kv = 5 + 5 / (a / h)²
        Assert.Contains("Kv = " & Math.Round(5 + 5 / (27 / 18.16) ^ 2, 2), Janela.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Viga_Entrada_Manual_Dos_Momentos()
        Viga()
        Janela.ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Entrada Manual dos Momentos e Deslocamento Maximo"
        Dim Manual = Projeto.My.MyProject.Forms.Form_CARREGAMENTOS_MANUAL
        Manual.TextBox_MA.Text = "1"
        Manual.TextBox_MB.Text = "2"
        Manual.TextBox_MC.Text = "3"
        Manual.TextBox_MMAX.Text = "4"
        Manual.TextBox_DESLOCAMENTO.Text = "0.5"
        Manual.Button_CARREGAMENTOS.PerformClick()
        ' The moments typed as 1 to 4 come back multiplied by 100, while the displacement 0.5 is
        ' unchanged. The log still shows Mmax as 4 KN.m.
        Assert.Equal({100.0, 200, 300, 400, 0.5}, {Janela.Ma, Janela.Mb, Janela.Mc, Janela.Mmax, Janela.Deslocamento_Maximo})
        Assert.Contains("Mmax = 4 KN.m", Janela.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Viga_De_Alma_Esbelta_Usa_O_Kpg_Do_Anexo_H()
        'h / tw = 200 passa de 5,7 (E/fy)^1/2; ar = h tw / (bf tf) = 1,11; mesa compacta (b / 2t = 10): Mrd = Kpg W fy / ya1
        Janela.tf = 1.5
        ' Worked value: ar = 50 / 45 = 1.11, and 5.7 × 28.28 = 161.2, so Kpg = 1 - 0.000724 × 38.8
        ' ≈ 0.972.
        Dim Kpg = 1 - 1.11 / (1200 + 300 * 1.11) * (200 - 5.7 * Math.Sqrt(20000 / 25))
        Assert.Equal(Kpg * 5000 * 25 / 1.1, CDbl(Janela.FUN_Mrd(1, 20000, 25, 5000, 5500, 1.1, 100, 30, 0.5, "Perfil VS", 0, 0, 0, 0, 300, 5, 1000)), 6)
        'Sem contenção lateral governa a FLT do anexo H: rt da mesa e de um terço da alma, λ = Lb / rt entre λp e λr, Cb = 1
        Janela.d = 103
        ' Worked value: √(40504.2 / 740) ≈ 7.40, so Lb / rt = 300 / 7.40 ≈ 40.6. This lies between
        ' Lp ≈ 31.1 and Lr ≈ 106.2.
        Dim Rt = Math.Sqrt((30 ^ 3 * 1.5 + 0.5 ^ 3 * 100 / 3) / (12 * (1.5 * 30 + 0.5 * 100 / 3)))
        Dim Lp = 1.1 * Math.Sqrt(20000 / 25), Lr = Math.PI * Math.Sqrt(20000 / (0.7 * 25))
        Dim FLT = Kpg * (1 - 0.3 * (300 / Rt - Lp) / (Lr - Lp)) * 5000 * 25 / 1.1
        ' This call differs from the first in its leading 0 and the four 10 arguments. The
        ' expected value is lower by the factor 1 - 0.3 × 9.4 / 75.1 ≈ 0.962 and is rounded to 2
        ' places.
        Assert.Equal(Math.Round(FLT, 2), CDbl(Janela.FUN_Mrd(0, 20000, 25, 5000, 5500, 1.1, 100, 30, 0.5, "Perfil VS", 10, 10, 10, 10, 300, 5, 1000)), 6)
    End Sub

    <Fact>
    Public Sub Viga_Com_Mrd_Menor_Que_Mmax_Nao_Resiste()
        'Exemplos > Viga 1: mesa esbelta, Mrd = 0,9 E kc W / 20² / ya1 contra Mmax = 120 kN.m
        Janela.Viga1ToolStripMenuItem.PerformClick()
        Janela.Button_VIGA_CALCULAR.PerformClick()
        ' Worked value: kc = 4 / √98 = 0.404, so about 2450 kN·cm. The test asserts this against
        ' 120 × 100 = 12000, confirming the example truly fails before the label is checked.
        Assert.True(0.9 * 20000 * (4 / Math.Sqrt(29.4 / 0.3)) / 20 ^ 2 * 148.21 / 1.1 < 120 * 100)
        Assert.Equal("NÃO RESISTE AO ESFORÇO", Janela.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text)
        Assert.Equal(Color.Red, Janela.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.ForeColor)
    End Sub

    <Fact>
    Public Sub Viga_Sem_Contencao_Lateral_FLT_Usa_Iy()
        Viga()
        Janela.ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Entrada Manual dos Momentos e Deslocamento Maximo"
        Dim Manual = Projeto.My.MyProject.Forms.Form_CARREGAMENTOS_MANUAL
        ' Four equal moments make Cb = 12.5 × 10 / (25 + 30 + 40 + 30) = 1, as the hand
        ' calculation assumes.
        For Each Momento In {Manual.TextBox_MA, Manual.TextBox_MB, Manual.TextBox_MC, Manual.TextBox_MMAX}
            Momento.Text = "10"
        Next
        Manual.TextBox_DESLOCAMENTO.Text = "0.5"
        Manual.Button_CARREGAMENTOS.PerformClick()
        Janela.Button_VIGA_CALCULAR.PerformClick()
        'I 203 x 27,3: d 20,32, bf 10,16, tw 0,686, tf 1,08, h 18,16, Iy 189,3, ry 2,346, Wx 233,8, Zx 267,7; Cb = 1
        'FLA e FLM compactas; FLT com lambda = Lb / ry entre lambda p e lambda r governa
        Dim J = (2 * 10.16 * 1.08 ^ 3 + 18.16 * 0.686 ^ 3) / 3
        Dim Beta = 0.7 * 25 * 233.8 / (20000 * J)
        Dim Cw = 189.3 * (20.32 - 1.08) ^ 2 / 4
        Dim LambdaP = 1.76 * Math.Sqrt(20000 / 25)
        Dim LambdaR = 1.38 * Math.Sqrt(189.3 * J) / (2.346 * J * Beta) * Math.Sqrt(1 + Math.Sqrt(1 + 27 * Cw * Beta ^ 2 / 189.3))
        Dim Mpl = 267.7 * 25
        ' Worked value: Mpl = 6692.5 and the residual moment is 4091.5, so Mrd ≈ (6692.5 - 2601 ×
        ' 0.526) / 1.1 ≈ 4841 kN·cm, about 48.4 KN.m against Mmax 10.
        Dim Mrd = (Mpl - (Mpl - 0.7 * 25 * 233.8) * (300 / 2.346 - LambdaP) / (LambdaR - LambdaP)) / 1.1
        Assert.Contains("Cw = " & Math.Round(Cw, 2) & Environment.NewLine, Janela.RichTextBox_CALCULOS.Text)
        Assert.Equal(Math.Round(Mrd / 100, 2) & " KN.m", Janela.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Text)
        Assert.Equal("RESISTE AO ESFORÇO", Janela.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text)
    End Sub

    'Clica os seis botões de condição de apoio e devolve o K de cada um
    Private Function Botoes_K(ByVal K As Func(Of Double)) As Double()
        ' The buttons are listed in order 1 to 6, matching the expected K arrays.
        Dim Botoes = {Janela.Button_PILAR_KXKY1, Janela.Button_PILAR_KXKY2, Janela.Button_PILAR_KXKY3, Janela.Button_PILAR_KXKY4, Janela.Button_PILAR_KXKY5, Janela.Button_PILAR_KXKY6}
        ' Each element clicks its button and then reads K, so every value belongs to its own
        ' click. ToArray forces the clicks to run here, in order, rather than lazily.
        Return Botoes.Select(Function(Botao)
                                 Botao.PerformClick()
                                 Return K()
                             End Function).ToArray
    End Function

    <Fact>
    Public Sub Pilar_K_Carregamento_E_Calcular()
        Escolhe(Janela.TabPage_PILAR, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR, "Perfil W Tipo H", "200x46,1", "MR250")
        Janela.CheckBox_PILAR_K_RECOMENDADO.Checked = True
        ' Checking the recommended box is expected to clear the theoretical one, so only one K
        ' table is active at a time.
        Assert.True(Janela.CheckBox_PILAR_K_RECOMENDADO.Checked)
        Assert.False(Janela.CheckBox_PILAR_K_TEORICO.Checked)
        Assert.Equal({0.65, 0.8, 1.2, 1, 2.1, 2}, Botoes_K(Function() Janela.Kx))
        Janela.CheckBox_PILAR_K_TEORICO.Checked = True
        Janela.RadioButton_PILAR_KY.Checked = True
        Assert.Equal({0.5, 0.7, 1, 1, 2, 2}, Botoes_K(Function() Janela.Ky))
        ' After the loop the last button leaves Ky = 2. Worked value: 200 × 5.157 / 2 = 515.7.
        Assert.Equal(Math.Round(200 * 5.157 / 2, 2).ToString, Janela.Label_PILAR_L_LIM_Y_RESULTADO.Text)
        ' The third theoretical value is 1, so clicking button 3 for each axis sets Kx = Ky = 1,
        ' as the later comment assumes.
        Janela.Button_PILAR_KXKY3.PerformClick()
        Janela.RadioButton_PILAR_KX.Checked = True
        Janela.Button_PILAR_KXKY3.PerformClick()
        Janela.Button_PILAR_CARREGAMENTO.PerformClick()
        Dim Cargas = Projeto.My.MyProject.Forms.Form_CARREGAMENTO_PILAR
        For Each Momento In {Cargas.TextBox_PILAR_Msdx_Sup, Cargas.TextBox_PILAR_Msdx_Inf, Cargas.TextBox_PILAR_Msdy_Sup, Cargas.TextBox_PILAR_Msdy_Inf}
            Momento.Text = "10"
        Next
        ' Confirming the loading form is expected to set the main form's loading label to "OK".
        Cargas.Button1.PerformClick()
        Assert.Equal("OK", Janela.Label_PILAR_CARREGAMENTO.Text)
        Janela.Button_PILAR_CALCULAR.PerformClick()
        'Momentos iguais nas pontas: Cm = 0,2, B1 = 1, Msd = 10 kN.m
        Assert.Equal("10 KN.m", Janela.Label_PILAR_MSDX_RESULTADO.Text)
        'W 200 x 46,1: Ag 57,69, rx 8,808, ry 5,157; Kx = Ky = 1, Lx = Ly = 100; governa o eixo Y
        Assert.Equal(Nrd(100 / 8.808, 25, 57.69), Janela.Label_PILAR_NRDX_RESULTADO.Text)
        ' KL/r is 11.35 about X but 19.39 about Y. Y therefore yields the smaller resistance, and
        ' the overall label must equal it.
        Assert.Equal(Nrd(100 / 5.157, 25, 57.69), Janela.Label_PILAR_NRDY_RESULTADO.Text)
        Assert.Equal(Janela.Label_PILAR_NRDY_RESULTADO.Text, Janela.Label_PILAR_NRD_RESULTADO.Text)
        'Nsd / Nrd < 0,2: Nsd / 2 Nrd + Msdx / Mrdx + Msdy / Mrdy = 0,02 + 10 / 110,84 + 10 / 52,05 < 1
        Assert.Contains("Pilar Resiste", Janela.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Pilar_Amplifica_O_Maior_Momento_Das_Pontas()
        Escolhe(Janela.TabPage_PILAR, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR, "Perfil W Tipo H", "200x46,1", "MR250")
        ' Button 4 gives K = 1 in both the recommended and theoretical tables. The result
        ' therefore does not depend on which table is active.
        For Each Eixo In {Janela.RadioButton_PILAR_KX, Janela.RadioButton_PILAR_KY}
            Eixo.Checked = True
            Janela.Button_PILAR_KXKY4.PerformClick()
        Next
        Janela.TextBox_PILAR_LX.Text = "1000"
        Janela.Button_PILAR_CARREGAMENTO.PerformClick()
        Dim Cargas = Projeto.My.MyProject.Forms.Form_CARREGAMENTO_PILAR
        Cargas.TextBox_PILAR_CARGA_COMPRESSAO.Text = "600"
        Cargas.TextBox_PILAR_Msdx_Sup.Text = "40"
        Cargas.TextBox_PILAR_Msdx_Inf.Text = "20"
        Cargas.Button1.PerformClick()
        Janela.Button_PILAR_CALCULAR.PerformClick()
        'Cm = 0,6 - 0,4 M1 / M2 com M1 = 20 (menor) e M2 = 40 (maior); Ne = pi² E Ix / (Kx Lx)², Ix 4476,2; Msd = B1 M2
        Dim Ne = Math.Round(Math.PI ^ 2 * 20000 * 4476.2 / 1000 ^ 2, 2)
        ' Worked value: Cm = 0.6 - 0.2 = 0.4, so B1 = 0.4 / (1 - 0.679) ≈ 1.25 and Msd = 1.25 × 40
        ' = 50 KN.m.
        Dim B1 = Math.Round(Math.Round(0.6 - 0.4 * 20 / 40, 2) / (1 - 600 / Ne), 2)
        Assert.Equal(Math.Round(B1 * 40, 2) & " KN.m", Janela.Label_PILAR_MSDX_RESULTADO.Text)
    End Sub

    '=== Regras ===

    <Fact>
    Public Sub Compressao_Nao_Altera_A_Largura_Da_Mesa()
        'CS 300 x 62 em G-45: mesa esbelta (15 / 0,95 > 0,64 (E/fy)^1/2 kc^1/2); repetir o cálculo dá o mesmo Nrd
        Escolhe(Janela.TabPage_ESCORA, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "Perfil CS", "300x62", "G-45")
        Janela.TextBox_ESCORA_CARGA_COMPRESSAO.Text = "100"
        Janela.TextBox_ESCORA_E.Text = "20000"
        Janela.TextBox_ESCORA_L.Text = "300"
        Janela.Button_ESCORA_CALCULAR.PerformClick()
        Dim Primeiro = Janela.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text
        ' A second calculation must give the same text. The bf check then confirms the form still
        ' holds 30 after both runs.
        Janela.Button_ESCORA_CALCULAR.PerformClick()
        Assert.Equal(Primeiro, Janela.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text)
        Assert.Equal(30.0, Janela.bf)
    End Sub

    <Theory>
    <InlineData("Perfil W Tipo H", "150x22,5", "Para Perfis Tipo Laminados")>
    <InlineData("Custom Perfil I Soldado", "", "Para Perfis Tipo Soldados")>
    Public Sub Flambagem_Local_Da_Mesa_Conhece_O_Tipo(ByVal Tipo As String, ByVal Nome As String, ByVal Grupo As String)
        Escolhe(Janela.TabPage_ESCORA, Janela.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, Tipo, Nome, "MR250")
        ' The custom case passes an empty name, so no row is clicked and the section comes from
        ' Form_CUSTOM instead.
        If Nome = "" Then Preenche_Custom(Projeto.My.MyProject.Forms.Form_CUSTOM)
        Janela.TextBox_ESCORA_CARGA_COMPRESSAO.Text = "100"
        Janela.TextBox_ESCORA_E.Text = "20000"
        Janela.TextBox_ESCORA_L.Text = "200"
        Janela.Button_ESCORA_CALCULAR.PerformClick()
        Assert.Contains(Grupo, Janela.RichTextBox_CALCULOS.Text)
        ' Qs = 1 must be logged for both the rolled and the welded section.
        Assert.Contains("Qs = 1" & Environment.NewLine, Janela.RichTextBox_CALCULOS.Text)
        Assert.Equal("RESISTE AO ESFORÇO", Janela.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text)
    End Sub

    '=== Menus e botões ===

    <Fact>
    Public Sub Tipo_De_Perfil_Da_Trelica_Viga_E_Pilar_Filtra_A_Tabela()
        ' No tab is selected first, so each combo filters the shared grid whichever tab is active.
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.SelectedItem = "Perfil U"
        Tipos_Na_Tabela("Perfil U")
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedItem = "Perfil I"
        Tipos_Na_Tabela("Perfil I")
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.SelectedItem = "Perfil W Tipo H"
        Tipos_Na_Tabela("Perfil W Tipo H")
        Assert.Equal("Perfil W Tipo H", Janela.Tipo)
        ' The Pilar selection is expected to both set the form's Tipo and write step (1) of the
        ' log.
        Assert.Contains("(1) Escolha o Tipo de Perfil: " & Environment.NewLine & "Tipo: Perfil W Tipo H", Janela.RichTextBox_CALCULOS.Text)
        Janela.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.SelectedItem = "Custom Perfil I Soldado"
        Assert.True(Projeto.My.MyProject.Forms.Form_CUSTOM.Visible)
    End Sub

    <Fact>
    Public Sub Limpar_Esvazia_O_Registro()
        Janela.RichTextBox_CALCULOS.Text = "cálculos"
        ' The button and the menu item are each checked against freshly seeded text, so each must
        ' clear the box independently.
        Janela.Button_CALCULOS_LIMPAR.PerformClick()
        Assert.Equal("", Janela.RichTextBox_CALCULOS.Text)
        Janela.RichTextBox_CALCULOS.Text = "cálculos"
        Janela.LimparToolStripMenuItem.PerformClick()
        Assert.Equal("", Janela.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Salvar_Grava_O_Registro_No_Arquivo_Escolhido()
        Dim Arquivo = IO.Path.Combine(IO.Path.GetTempPath(), "projeto-calculos.doc")
        ' File.Delete does nothing when the file is absent. Removing any old copy ensures the
        ' assertion reads what this save wrote.
        IO.File.Delete(Arquivo)
        Janela.RichTextBox_CALCULOS.Text = "Verificação de Resistência do Tirante" & vbLf & "Área: 18.45 cm²"
        ' The name is preset, so accepting the dialog saves to the temp file without any typing.
        Janela.SaveFileDialog1.FileName = Arquivo
        'O nome já está no diálogo: Enter (o botão de aceitar) grava
        Dialogs.Fechando(Sub() Janela.Button_CALCULOS_SALVAR.PerformClick(), Responde:=Sub(Dialogo) Dialogo.AcceptButton.PerformClick())
        ' The file is compared with the box's text rather than the literal, so how the box stores
        ' the line break does not matter.
        Assert.Equal(Janela.RichTextBox_CALCULOS.Text, IO.File.ReadAllText(Arquivo))
    End Sub

    <Fact>
    Public Sub About_Diz_O_Que_E_O_Programa_E_A_Versao()
        ' Assert.Single fails unless exactly one message is returned, and it hands that message
        ' back for the checks below.
        Dim Mensagem = Assert.Single(Dialogs.Fechando(Sub() Janela.AboutToolStripMenuItem1.PerformClick()))
        Assert.StartsWith("Verificação de Resistência de Elementos de Estrutura Metálica", Mensagem)
        Assert.Contains("Programa: Belnetor", Mensagem)
        Assert.Contains("Versão: 1.0.0.0", Mensagem)
    End Sub

    <Fact>
    Public Sub Exemplos_Deixam_A_Aba_Pronta_Para_Calcular()
        Janela.Tirante1ToolStripMenuItem.PerformClick()
        ' A menu example also switches to its tab, not just loading the data.
        Assert.Same(Janela.TabPage_TIRANTE, Janela.TabControl.SelectedTab)
        Assert.Equal("381x50,4", Janela.Nome)
        Janela.Button_TIRANTE_CALCULAR.PerformClick()
        'U 381 (tw 1,02), 2 x 4 parafusos de 22 (furo 2,55): bloco B = (0,6 fy 2 Agv + fu Ant) / ya2
        Dim Agv = 1.02 * (7.5 + 7.5)
        Dim Ant = (3 * 8.5 - 3 * 2.55) * 1.02
        Assert.Equal(Math.Round((0.6 * 25 * 2 * Agv + 40 * Ant) / 1.35, 2) & " KN", Janela.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Text)

        Janela.Escora1ToolStripMenuItem.PerformClick()
        Assert.Equal("310x93", Janela.Nome)
        Janela.Button_ESCORA_CALCULAR.PerformClick()
        ' The escora example must reproduce the same result as the manual escora test, about 2657
        ' KN.
        Assert.Equal(Nrd_W310(), Janela.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text)

        Janela.Viga1ToolStripMenuItem.PerformClick()
        Assert.Same(Janela.TabPage_VIGA, Janela.TabControl.SelectedTab)
        Assert.Equal("30x12.6", Janela.Nome)
        ' The beam example already supplies the 2.0 displacement, so Calcular can run straight
        ' away.
        Assert.Equal(2.0, Janela.Deslocamento_Maximo)
        Janela.Button_VIGA_CALCULAR.PerformClick()
        'Mesa esbelta (bf / 2tf = 20) governa: Mrd = 0,9 E kc W / 20² / ya1, kc = 4 / (h / tw)^1/2, W = 148,21
        Dim Mcr = 0.9 * 20000 * (4 / Math.Sqrt(29.4 / 0.3)) / 20 ^ 2 * 148.21
        ' Mcr / 1.1 ≈ 2449.88 is rounded to 2 places, then divided by 100 and rounded again,
        ' giving about 24.5 KN.m.
        Assert.Equal(Math.Round(Math.Round(Mcr / 1.1, 2) / 100, 2) & " KN.m", Janela.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Text)
    End Sub

End Class
