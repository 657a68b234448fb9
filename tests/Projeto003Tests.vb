Imports Xunit
Imports Projeto_003

'Projeto003: cada teste passa pela Janela como o programa a cria (My.Forms)
<Collection("Forms")>
Public Class Projeto003Tests
    Implements IDisposable

    Private ReadOnly Janela As Janela

    Public Sub New()
        Janela = Projeto_003.My.MyProject.Forms.Janela
        Janela.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Projeto_003.My.MyProject.Forms.Janela = Nothing
    End Sub

    Private Sub EscolheCantoneira(ByVal Linha As Integer)
        Grade.ClicaCabecalhoLinha(Janela.DataGridView1, Linha)
    End Sub

    <Fact>
    Public Sub Abre_E_Preenche_Tabela_Do_Arquivo()
        Assert.Equal(7, Janela.PerfilDataSet.Cantoneira_Abas_Iguais.Rows.Count)
        Assert.Equal("Cantoneira Abas Iguais", Janela.DataGridView1.Rows(0).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub Combinacao_De_Acoes_Define_Ya1_Ya2()
        Janela.ListBox_TIPO_ACOES.SelectedItem = "Excepcionais"
        Assert.Equal("1", Janela.Label_Ya1_RESULTADO.Text)
        Assert.Equal("1.15", Janela.Label_Ya2_RESULTADO.Text)
        Janela.ListBox_TIPO_ACOES.SelectedItem = "Normais"
        Assert.Equal("1.1", Janela.Label_Ya1_RESULTADO.Text)
        Assert.Equal("1.35", Janela.Label_Ya2_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Clique_Na_Linha_Acrescenta_Valores()
        EscolheCantoneira(2)
        Assert.Contains("Altura (mm): 50.8", Janela.TextBox_RESULTADOS.Text)
        Assert.Contains("Área Bruta (mm²): 605", Janela.TextBox_RESULTADOS.Text)
        Assert.Contains("Excentricidade (mm): 15", Janela.TextBox_RESULTADOS.Text)
    End Sub

    <Fact>
    Public Sub Calcular_Confere_Com_Calculo_A_Mao()
        'L 2 x 1/4: t = 6,35 mm, Ag = 605 mm², ec = 15 mm; 3 parafusos de 9,5 mm a 50 mm, borda 30 mm, uma linha
        EscolheCantoneira(2)
        Janela.ListBox_TIPO_ACOES.SelectedItem = "Normais"
        Janela.ListBox_COEFICIENTE_TENSAO.SelectedItem = "Não Uniforme"
        Janela.Button_CALCULAR.PerformClick()
        Dim An = 605 - 6.35 * 13 * 1
        Dim Ae = (1 - 15 / 100) * An
        Assert.Equal(13.0, CDbl(Janela.Label_DIAMETRO_FURO_RESULTADO.Text))
        Assert.Equal(An, CDbl(Janela.Label_AREA_LIQUIDA_RESULTADO.Text), 6)
        Assert.Equal(Ae, CDbl(Janela.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Text), 6)
        Assert.Equal(Ae * 400 / 1.35 / 1000, CDbl(Janela.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.Text), 6)
        Assert.Equal(605 * 250 / 1.1 / 1000, CDbl(Janela.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.Text), 6)
        'Uma linha em Y: só o caminho 2 (largura da aba 50,8, espaçamento Y 0)
        Dim B2 = (2 * 50 + 30) * 6.35
        Dim C2 = B2 - 2.5 * 13 * 6.35
        Dim F2 = (0 + 50.8 / 2 - 0.5 * 13) * 6.35
        Dim H2 = 400 / 1.35 * (0.6 * C2 + 0.5 * F2) / 1000
        Dim I2 = (0.6 * 250 * B2 + 0.5 * 400 * F2) / 1.35 / 1000
        Assert.Equal(Math.Min(H2, I2), CDbl(Janela.Label_CISALHAMENTO_BLOCO_RESULTADO.Text), 6)
        'Uma caixa vazia para o cálculo com uma mensagem
        Janela.TextBox_DIAMETRO_PARAFUSO.Text = ""
        Assert.Equal({"Preencha os dados de entrada com valores numéricos."}, Dialogs.Fechando(Sub() Janela.Button_CALCULAR.PerformClick()))
    End Sub

    Private Function Cisalhamento(ByVal NPX As String, ByVal NPY As String, ByVal DistY As String, ByVal Tensao As String) As Double
        EscolheCantoneira(2)
        Janela.ListBox_TIPO_ACOES.SelectedItem = "Normais"
        Janela.ListBox_COEFICIENTE_TENSAO.SelectedItem = Tensao
        Janela.TextBox_NPX.Text = NPX
        Janela.TextBox_NPY.Text = NPY
        Janela.TextBox_DISTANCIA_PARAFUSO_Y.Text = DistY
        Janela.Button_CALCULAR.PerformClick()
        Return CDbl(Janela.Label_CISALHAMENTO_BLOCO_RESULTADO.Text)
    End Function

    'Bloco pelo caminho k: B = n (lc + borda) t, C = B - n (nx - 0,5) df t, G = min(fu/ya2 (0,6 C + Ct F), (0,6 fy B + Ct fu F)/ya2)
    Private Function Caminho(ByVal N As Integer, ByVal NPX As Integer, ByVal F As Double, ByVal Ct As Double) As Double
        Dim B = N * ((NPX - 1) * 50 + 30) * 6.35
        Dim C = B - N * (NPX - 0.5) * 13 * 6.35
        Return Math.Min(400 / 1.35 * (0.6 * C + Ct * F) / 1000, (0.6 * 250 * B + Ct * 400 * F) / 1.35 / 1000)
    End Function

    <Fact>
    Public Sub Coeficiente_De_Tensao_Nao_Uniforme_0_5_Outro_1()
        Dim F2 = (0 + 50.8 / 2 - 0.5 * 13) * 6.35
        Dim Nao_Uniforme = Cisalhamento("3", "1", "0", "Não Uniforme")
        Assert.Equal(Caminho(1, 3, F2, 0.5), Nao_Uniforme, 6)
        Assert.Equal(Caminho(1, 3, F2, 1), Cisalhamento("3", "1", "0", "Uniforme"), 6)
        'Com a largura da aba a área tracionada é positiva: Ct maior dá bloco maior
        Assert.True(CDbl(Janela.Label_CISALHAMENTO_BLOCO_RESULTADO.Text) > Nao_Uniforme)
    End Sub

    <Fact>
    Public Sub Ct_Tem_Minimo_De_0_6()
        'Um parafuso em X: lc = 0 e Ct = 1 - ec/0 cai para 0,6
        Cisalhamento("1", "1", "0", "Uniforme")
        Assert.Equal(0.6 * (605 - 6.35 * 13), CDbl(Janela.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Text), 6)
    End Sub

    <Fact>
    Public Sub Ct_Tem_Maximo_De_0_9()
        'Cinco parafusos em X: Ct = 1 - 15 / 200 = 0,925 cai para 0,9
        Cisalhamento("5", "1", "0", "Uniforme")
        Assert.Equal(0.9 * (605 - 6.35 * 13), CDbl(Janela.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Text), 6)
    End Sub

    <Fact>
    Public Sub Duas_Linhas_Em_Y_Usam_O_Menor_Caminho()
        'Duas linhas a 25 mm: o menor dos caminhos 1 (n = 2, F1 = (25 - 13) t) e 2
        Dim F1 = (25 - 13) * 6.35
        Dim F2 = (25 + (50.8 - 25) / 2 - 1.5 * 13) * 6.35
        Dim Esperado = Math.Min(Caminho(2, 3, F1, 1), Caminho(1, 3, F2, 1))
        Assert.Equal(Esperado, Cisalhamento("3", "2", "25", "Uniforme"), 6)
    End Sub

End Class
