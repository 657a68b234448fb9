Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports Xunit
Imports Belnetor

'Belnetor: cada teste passa pelo Form_BELNETOR como o programa o cria (My.Forms)
<Collection("Forms")>
Public Class BelnetorTests
    Implements IDisposable

    Private ReadOnly Belnetor As Form_BELNETOR
    ''' <summary>
    ''' Messages captured while the form was first shown, checked by the startup test.
    ''' </summary>
    Private ReadOnly Abertura As List(Of String)
    Private ReadOnly Arquivo As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".doc")

    Public Sub New()
        Belnetor = Global.Belnetor.My.MyProject.Forms.Form_BELNETOR
        Abertura = Dialogs.Fechando(Sub() Belnetor.Show())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting each My.Forms default instance to Nothing disposes it, so the next test's access
        ' creates a fresh form; the three secondary forms are opened by some tests.
        With Global.Belnetor.My.MyProject.Forms
            .Form_BELNETOR = Nothing
            .Form_PERFIL_CUSTOM = Nothing
            .Form_FOLGA = Nothing
            .Form_RESUMO = Nothing
        End With
        File.Delete(Arquivo)
    End Sub

    Private ReadOnly Property Log As String
        Get
            Return Belnetor.RichTextBox_CALCULOS.Text
        End Get
    End Property

    'O Tipo de cada linha que a grade mostra
    Private Function Tipos() As String()
        ' Column 0 of the grid holds the profile type; LinhaDe matches the name in column 1.
        Return Belnetor.DataGridView_PERFIS.Rows.Cast(Of DataGridViewRow)().Select(Function(Linha) CStr(Linha.Cells(0).Value)).ToArray()
    End Function

    Private Function LinhaDe(ByVal Nome As String) As Integer
        ' First throws when no row has that name, which fails the test immediately instead of
        ' clicking a wrong row.
        Return Belnetor.DataGridView_PERFIS.Rows.Cast(Of DataGridViewRow)().First(Function(Linha) CStr(Linha.Cells(1).Value) = Nome).Index
    End Function

    'Escolhe o perfil soldado no Combo e escreve d, bf, tw e tf no Form_PERFIL_CUSTOM que ele abre
    Private Function PerfilCustom(ByVal Combo As ComboBox, ByVal d As String, ByVal bf As String, ByVal tw As String, ByVal tf As String) As Form_PERFIL_CUSTOM
        ' Selecting this item opens Form_PERFIL_CUSTOM, whose default instance is then filled in.
        Combo.SelectedItem = "Custom Perfil I Soldado"
        Dim Custom = Global.Belnetor.My.MyProject.Forms.Form_PERFIL_CUSTOM
        Custom.TextBox_D.Text = d
        Custom.TextBox_BF.Text = bf
        Custom.TextBox_TW.Text = tw
        Custom.TextBox_TF.Text = tf
        Return Custom
    End Function

    <Fact>
    Public Sub Abre_Com_A_Mensagem_De_Carga()
        ' Assert.Single also proves only one modal message appeared while the form opened.
        Assert.Contains("Programa: Belnetor", Assert.Single(Abertura))
        Assert.True(Belnetor.Visible)
    End Sub

    <Fact>
    Public Sub Tipo_De_Aco_Preenche_Fy_E_Fu_De_Todas_As_Abas()
        Belnetor.ComboBox_TIPO_ACO.SelectedItem = "AR350"
        With Belnetor
            ' Values are in kN/cm², so AR350 gives 35; the Escora tab has no Fu box in this list.
            Assert.All({ .TextBox_TIRANTE_FY, .TextBox_ESCORA_FY, .TextBox_TRELICA_FY, .TextBox_PILAR_FY, .TextBox_VIGA_FY}, Sub(Caixa) Assert.Equal("35", Caixa.Text))
            Assert.All({ .TextBox_TIRANTE_FU, .TextBox_TRELICA_FU, .TextBox_PILAR_FU, .TextBox_VIGA_FU}, Sub(Caixa) Assert.Equal("45", Caixa.Text))
        End With
        Assert.Contains("(4) Tipo de Aço: AR350", Log)
        Assert.Contains("Fu: 45 KN/cm²", Log)
    End Sub

    <Fact>
    Public Sub Combinacao_De_Acoes_E_Coeficiente_De_Tensao()
        Belnetor.ListBox_TIPO_ACOES.SelectedItem = "Excepcionais"
        Belnetor.ListBox_COEFICIENTE_TENSAO.SelectedItem = "Não Uniforme"
        Assert.Equal("1", Belnetor.TextBox_Ya1.Text)
        ' CStr formats 1.15 with the current culture, matching how the form writes the number.
        Assert.Equal(CStr(1.15), Belnetor.TextBox_Ya2.Text)
        Assert.Equal(0.5, Belnetor.Cts)
        Assert.Contains("(3) Combinação de Ações: Excepcionais", Log)
        Assert.Contains("Cts: " & 0.5, Log)
        Belnetor.ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"
        Assert.Equal(1, Belnetor.Cts)
    End Sub

    <Fact>
    Public Sub Tipo_De_Perfil_Filtra_A_Grade_E_Os_Custom_Abrem_O_Formulario()
        ' Clearing the picture first means the NotNull check proves the selection loaded a new
        ' image.
        Belnetor.PictureBox_PERFIL.Image = Nothing
        Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedItem = "Perfil U"
        Assert.True(Tipos().Length >= 2)
        Assert.All(Tipos(), Sub(Tipo) Assert.Equal("Perfil U", Tipo))
        Assert.NotNull(Belnetor.PictureBox_PERFIL.Image)
        Assert.Contains("Tipo: Perfil U", Log)

        Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedItem = "Custom Perfil I Laminado"
        ' Custom types have no catalog rows, so the grid empties.
        Assert.Empty(Tipos())
        Assert.True(Global.Belnetor.My.MyProject.Forms.Form_PERFIL_CUSTOM.Visible)
    End Sub

    <Fact>
    Public Sub Clique_No_Cabecalho_Da_Linha_Carrega_A_Secao_E_O_Limite_Da_Escora()
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_ESCORA
        Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = "Perfil W Tipo HP"
        ' A row-header click loads the section; a cell click does not (see the cell-click test).
        Grade.ClicaCabecalhoLinha(Belnetor.DataGridView_PERFIS, LinhaDe("310x93"))
        Assert.Equal("310x93", Belnetor.Nome)
        Assert.Equal(7.32, Belnetor.Rmin)
        Assert.Equal(27.68, Belnetor.h)
        Assert.Contains("Nome: 310x93", Log)
        ' 1464 is 200 × 7.32, the Rmin asserted above, the same 200 × Rmin rule the Treliça test
        ' checks.
        Assert.Equal("1464", Belnetor.Label_ESCORA_L_LIM_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Perfil_Custom_Leva_As_Propriedades_Ao_Formulario_E_Ao_Log()
        Dim Custom = PerfilCustom(Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA, "30", "20", CStr(0.8), CStr(0.95))
        Custom.Button_PERFIL_CUSTOM.PerformClick()
        'h = 30 - 2 x 0,95; Ag = 2 x 20 x 0,95 + 28,1 x 0,8
        Assert.Equal(28.1, Belnetor.h)
        Assert.Equal(60.48, Belnetor.Ag)
        Assert.Equal(4.58, Belnetor.Rmin)
        Assert.Contains("Área: " & 60.48 & " cm²", Log)
        ' Applying the custom profile closes and disposes its form.
        Assert.True(Custom.IsDisposed)
    End Sub

    <Fact>
    Public Sub Troca_De_Aba_Comeca_O_Log_E_Segue_O_Tipo_Da_Aba()
        Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.SelectedItem = "Perfil CVS"
        Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedItem = "Perfil U"
        ' Cleared after the Tirante selection so the tab change itself must load the Pilar
        ' picture.
        Belnetor.PictureBox_PERFIL.Image = Nothing
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_PILAR
        ' The log restarts on tab change: it begins with the Pilar heading and drops the earlier
        ' Perfil U entry.
        Assert.StartsWith("Verificação da Resistência do Pilar", Log)
        Assert.DoesNotContain("Perfil U", Log)
        Assert.NotEmpty(Tipos())
        Assert.All(Tipos(), Sub(Tipo) Assert.Equal("Perfil CVS", Tipo))
        Assert.NotNull(Belnetor.PictureBox_PERFIL.Image)
    End Sub

    <Fact>
    Public Sub Diametro_Do_Parafuso_Da_O_Furo_Com_A_Folga_Do_Menu()
        ' Form_FOLGA opens non-modally, so no Fechando is needed; its box starts at 0.
        Belnetor.FolgaDiametroFuroToolStripMenuItem.PerformClick()
        Dim Folga = Global.Belnetor.My.MyProject.Forms.Form_FOLGA
        Assert.Equal("0", Folga.TextBox1.Text)
        Folga.TextBox1.Text = CStr(0.35)
        Folga.Button1.PerformClick()
        Belnetor.TextBox_TIRANTE_D_PARAFUSO.Text = "19"
        Belnetor.TextBox_TRELICA_D_PARAFUSO.Text = "19"
        ' 19 mm gives 1,9 cm plus the 0,35 folga = 2,25, in both the Tirante and Treliça tabs.
        Assert.Equal(CStr(2.25), Belnetor.Label_TIRANTE_D_FURO_RESULTADO.Text)
        Assert.Equal(CStr(2.25), Belnetor.Label_TRELICA_D_FURO_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Resumo_Salva_No_Arquivo_E_Limpa()
        Dialogs.Fechando(Sub() Belnetor.Escora1ToolStripMenuItem.PerformClick())
        ' Calculating the loaded Escora example opens Form_RESUMO with the calculation text.
        Dialogs.Fechando(Sub() Belnetor.Button_ESCORA_CALCULAR.PerformClick())
        Dim Resumo = Global.Belnetor.My.MyProject.Forms.Form_RESUMO
        Assert.True(Resumo.Visible)
        Assert.StartsWith("Inicio do Cálculo da Resistencia à Compressão:", Resumo.RichTextBox_CALCULOS.Text)

        Dialogs.Fechando(Sub() Resumo.Button_CALCULOS_SALVAR.PerformClick(), Responde:=Dialogs.EscolheArquivo(Arquivo))
        ' The .doc holds exactly the box's plain text.
        Assert.Equal(Resumo.RichTextBox_CALCULOS.Text, File.ReadAllText(Arquivo))

        Resumo.Button_CALCULOS_LIMPAR.PerformClick()
        Assert.Equal("", Resumo.RichTextBox_CALCULOS.Text)
    End Sub

    <Fact>
    Public Sub Opcoes_Salvar_Escreve_O_Log_E_Limpar_O_Apaga()
        Belnetor.ComboBox_TIPO_ACO.SelectedItem = "MR250"
        Dialogs.Fechando(Sub() Belnetor.SalvarToolStripMenuItem.PerformClick(), Responde:=Dialogs.EscolheArquivo(Arquivo))
        Assert.Contains("Fy: 25 KN/cm²", File.ReadAllText(Arquivo))
        Assert.Equal(Log, File.ReadAllText(Arquivo))

        Belnetor.LimparToolStripMenuItem.PerformClick()
        Assert.Equal("", Log)
    End Sub

    'Páginas que a prévia do PrintPreviewDialog1 desenhou (0 enquanto não a gerou)
    Private Function Paginas_Da_Previa() As Integer
        ' Reads PrintPreviewControl's private page_infos field by name through reflection; it
        ' stays Nothing until a preview has been rendered.
        Dim Paginas = GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Belnetor.PrintPreviewDialog1.PrintPreviewControl)
        Return If(Paginas Is Nothing, 0, CType(Paginas, Array).Length)
    End Function

    'Com uma impressora instalada (o Mono a exige até para a prévia), mas a impressão vai para um PreviewPrintController do teste
    <Fact>
    Public Sub Visualizar_E_Imprimir_Em_Qualquer_Ordem_Desenham_As_Paginas_Do_Log()
        ' 200 lines force the log onto several pages.
        Belnetor.RichTextBox_CALCULOS.Text = String.Join(Environment.NewLine, Enumerable.Range(1, 200).Select(Function(Linha) "Linha " & Linha))
        ' PreviewPrintController keeps printed pages in memory, so Impressão can be counted
        ' without any real output.
        Dim Impressora As New PreviewPrintController()
        Belnetor.PrintDocument1.PrintController = Impressora
        Dim Previas As New List(Of Integer)
        Dim Visualizar = Sub()
                             ' Counts timer ticks (50 ms each in Dialogs); Responde runs on every
                             ' tick while the preview stays open, so the preview gets time to
                             ' render before it is closed.
                             Dim Espera = 0
                             Dialogs.Fechando(Sub() Belnetor.VisualizaçãoToolStripMenuItem.PerformClick(), Responde:=
                                 Sub(Dialogo)
                                     Espera += 1
                                     ' After about 100 ticks the count is recorded even if 0, so a
                                     ' preview that never renders fails the assert instead of
                                     ' hanging the test.
                                     If Paginas_Da_Previa() > 0 OrElse Espera > 100 Then Previas.Add(Paginas_Da_Previa()) : Dialogo.DialogResult = DialogResult.OK
                                 End Sub)
                         End Sub
        Visualizar()
        Dialogs.Fechando(Sub() Belnetor.ImpressãoToolStripMenuItem.PerformClick(), Responde:=Sub(Dialogo) Dialogo.AcceptButton.PerformClick())
        Dim Impressas = Impressora.GetPreviewPageInfo().Length
        ' Previewing again after printing checks that printing leaves no position behind for the
        ' next run.
        Visualizar()
        ' At least 2 pages confirms the log really spans pages.
        Assert.InRange(Impressas, 2, 99)
        'Cada impressão recomeça do início do log
        Assert.Equal({Impressas, Impressas}, Previas)
    End Sub

    'Pela impressora de verdade (o controlador padrão, para um arquivo PostScript que o Ghostscript lê): cada caractere do log, uma vez e em ordem, com as linhas longas quebradas
    <Fact>
    Public Sub Imprimir_Na_Impressora_Leva_Cada_Caractere_Do_Log()
        ' Every tenth line gets 30 extra words, long enough to need wrapping.
        Belnetor.RichTextBox_CALCULOS.Text = String.Join(Environment.NewLine, Enumerable.Range(1, 150).Select(Function(Linha) "Linha " & Linha & If(Linha Mod 10 = 0, String.Concat(Enumerable.Repeat(" palavra" & Linha, 30)), "")))
        Dim Saida = Path.ChangeExtension(Arquivo, ".ps")
        Belnetor.PrintDocument1.PrintController = New StandardPrintController()
        ' With the standard controller and PrintToFile the installed printer writes PostScript to
        ' Saida.
        Belnetor.PrintDocument1.PrinterSettings.PrintToFile = True
        Belnetor.PrintDocument1.PrinterSettings.PrintFileName = Saida
        Dialogs.Fechando(Sub() Belnetor.ImpressãoToolStripMenuItem.PerformClick())
        ' Ghostscript's txtwrite device prints the text on that PostScript to standard output; gs
        ' must be on the PATH.
        Dim Texto = Process.Start(New ProcessStartInfo("gs", "-q -dNOPAUSE -dBATCH -sDEVICE=txtwrite -sOutputFile=- """ & Saida & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        File.Delete(Saida)
        ' All whitespace is removed on both sides, so line wrapping and page breaks do not count,
        ' but any lost, repeated or reordered character fails.
        Assert.Equal(String.Concat(Log.Where(Function(C) Not Char.IsWhiteSpace(C))), String.Concat(Texto.Where(Function(C) Not Char.IsWhiteSpace(C))))
    End Sub

    <Fact>
    Public Sub About_Mostra_A_Caixa_E_Fechar_Fecha()
        Assert.Contains("Programa: Belnetor", Assert.Single(Dialogs.Fechando(Sub() Belnetor.AboutToolStripMenuItem1.PerformClick())))
        ' Fechar disposes the form rather than only hiding it.
        Belnetor.FecharToolStripMenuItem.PerformClick()
        Assert.True(Belnetor.IsDisposed)
    End Sub

    '--- Regras em que os trabalhos se apoiam ---

    <Fact>
    Public Sub Todo_Aco_Oferecido_Tem_Fy_E_Fu()
        For Each Aco As String In Belnetor.ComboBox_TIPO_ACO.Items
            Belnetor.ComboBox_TIPO_ACO.SelectedItem = Aco
            ' Every offered steel must give a positive fy and an fu no smaller than fy; the steel
            ' name is the failure message.
            Assert.True(CDbl(Belnetor.TextBox_VIGA_FY.Text) > 0 AndAlso CDbl(Belnetor.TextBox_VIGA_FU.Text) >= CDbl(Belnetor.TextBox_VIGA_FY.Text), Aco)
        Next
        'CFR 400: fy 250 MPa e fu 380 MPa
        Belnetor.ComboBox_TIPO_ACO.SelectedItem = "CFR 400"
        Assert.Equal("25", Belnetor.TextBox_VIGA_FY.Text)
    End Sub

    <Fact>
    Public Sub Cada_Tipo_Do_Catalogo_Tem_Linhas_E_Figura()
        For Each Tipo As String In Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Items
            ' Custom entries are skipped since they have no catalog rows or fixed picture.
            If Tipo.StartsWith("Custom") Then Continue For
            Belnetor.PictureBox_PERFIL.Image = Nothing
            Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = Tipo
            Assert.True(Tipos().Length >= 2 AndAlso Tipos().All(Function(Linha) Linha = Tipo), Tipo)
            Assert.NotNull(Belnetor.PictureBox_PERFIL.Image)
        Next
    End Sub

    <Fact>
    Public Sub Clique_Na_Celula_Nao_Carrega_E_O_Limite_Segue_A_Aba()
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_TRELICA
        Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.SelectedItem = "Cantoneira Abas Iguais"
        ' Clicking a cell in column 1 instead of the header must not load a section, so Nome stays
        ' Nothing.
        Grade.ClicaCabecalhoLinha(Belnetor.DataGridView_PERFIS, 0, Coluna:=1)
        Assert.Null(Belnetor.Nome)

        Grade.ClicaCabecalhoLinha(Belnetor.DataGridView_PERFIS, 0)
        ' The Treliça limit is 200 × Rmin rounded to 2 places, and only the current tab's limit
        ' label is filled.
        Assert.Equal(CStr(Math.Round(200 * Belnetor.Rmin, 2)), Belnetor.Label_TRELICA_L_LIM_RESULTADO.Text)
        Assert.Equal("", Belnetor.Label_ESCORA_L_LIM_RESULTADO.Text)
    End Sub

    <Fact>
    Public Sub Aba_Inicio_Limpa_O_Log_E_Cts_So_Nas_Abas_De_Tracao()
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_TRELICA
        ' The stress coefficient list shows on Treliça but is hidden on Viga.
        Assert.True(Belnetor.ListBox_COEFICIENTE_TENSAO.Visible)
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_VIGA
        Assert.False(Belnetor.ListBox_COEFICIENTE_TENSAO.Visible)
        Belnetor.TabControl.SelectedTab = Belnetor.TabPage_INICIO
        Assert.Equal("", Log)
    End Sub

    <Fact>
    Public Sub Perfil_Custom_Pede_Os_Dados_Que_Faltam_E_Usa_O_h_Digitado()
        Dim Custom = PerfilCustom(Belnetor.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR, "30", "20", "", "1")
        ' Empty tw gives exactly one message naming it; the custom form stays open and no section
        ' is loaded.
        Assert.Equal({"Entrar com a tw (cm)"}, Dialogs.Fechando(Sub() Custom.Button_PERFIL_CUSTOM.PerformClick()))
        Assert.Null(Belnetor.Nome)
        Assert.True(Custom.Visible)

        Custom.TextBox_TW.Text = "1"
        Custom.TextBox_H.Text = "20"
        Custom.Button_PERFIL_CUSTOM.PerformClick()
        Assert.Equal(20, Belnetor.h)
        ' Typed h = 20 replaces 30 − 2 × 1 = 28: Ag = 2 × 20 × 1 + 20 × 1 = 60.
        Assert.Equal(60, Belnetor.Ag)
    End Sub

    <Fact>
    Public Sub Folga_E_Diametro_Nao_Numericos_Nao_Mudam_Nada()
        Belnetor.TextBox_TIRANTE_D_PARAFUSO.Text = "16"
        Belnetor.TextBox_TIRANTE_D_PARAFUSO.Text = "16a"
        ' "16" gives 1,6 with folga 0; the non-numeric "16a" leaves that result unchanged.
        Assert.Equal(CStr(1.6), Belnetor.Label_TIRANTE_D_FURO_RESULTADO.Text)

        Belnetor.FolgaDiametroFuroToolStripMenuItem.PerformClick()
        Dim Folga = Global.Belnetor.My.MyProject.Forms.Form_FOLGA
        Folga.TextBox1.Text = "x"
        ' A non-numeric folga keeps the form open and leaves folga at 0.
        Folga.Button1.PerformClick()
        Assert.True(Folga.Visible)
        Assert.Equal(0, Belnetor.folga)
    End Sub

    <Fact>
    Public Sub Salvar_Cancelado_Nao_Escreve_Arquivo()
        ' Both save paths get Cancel, from the main menu and from Form_RESUMO, and neither may
        ' create the file.
        Dialogs.Fechando(Sub() Belnetor.SalvarToolStripMenuItem.PerformClick(), DialogResult.Cancel)
        Dim Resumo = Global.Belnetor.My.MyProject.Forms.Form_RESUMO
        ' Form_RESUMO is shown by hand because no calculation opened it in this test.
        Resumo.Show()
        Dialogs.Fechando(Sub() Resumo.Button_CALCULOS_SALVAR.PerformClick(), DialogResult.Cancel)
        Assert.False(File.Exists(Arquivo))
    End Sub

End Class
