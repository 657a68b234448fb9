Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

#Region "DataGridView - Perfis (Mono)"

    'O WinForms do Mono não dispara RowHeaderMouseClick: o clique no cabeçalho da linha chega por aqui
    Public Sub DataGridView_PERFIS_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView_PERFIS.MouseClick
        ' Type.GetType("Mono.Runtime") returns a type only under Mono, so on other runtimes this
        ' handler does nothing; HitTest then lets through only clicks whose point falls in a row
        ' header.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso DataGridView_PERFIS.HitTest(e.X, e.Y).Type = DataGridViewHitTestType.RowHeader Then
            ' The MouseEventArgs is passed on as it came; SUB_Escolhe_Perfil calls the same
            ' handler with EventArgs.Empty instead.
            DataGridView_PERIS_RowHeaderMouseClick(sender, e)
        End If
    End Sub

#End Region

#Region "Salvar e Limpar"

    Public Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click, Button_CALCULOS_SALVAR.Click
        ' The log is written as plain UTF-8 text, accents kept, whatever the extension.
        SaveFileDialog1.DefaultExt = "*.doc"
        SaveFileDialog1.Filter = "Doc Arquivos|*.doc"
        ' And evaluates both sides even after Cancel; the length test keeps an empty file name
        ' from reaching the write.
        If SaveFileDialog1.ShowDialog = DialogResult.OK _
        And SaveFileDialog1.FileName.Length > 0 Then
            ' False overwrites an existing file rather than appending, and only the box's Text is
            ' written, so any rich formatting is not kept.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, RichTextBox_CALCULOS.Text, False)
        End If
    End Sub

    Public Sub LimparToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimparToolStripMenuItem.Click, Button_CALCULOS_LIMPAR.Click
        ' FUN_Mrd only appends to this box, so its reports pile up across runs until this clears
        ' them.
        RichTextBox_CALCULOS.Text = ""
    End Sub

#End Region

#Region "Help"

    Public Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' The program name comes from the form caption and the version from the assembly
        ' information.
        MsgBox("Verificação de Resistência de Elementos de Estrutura Metálica:" + vbCrLf + _
               "Tirante, Escora, Treliça, Viga e Pilar" + vbCrLf + vbCrLf + _
               "Programa: " + Me.Text + vbCrLf + _
               "Versão: " + My.Application.Info.Version.ToString, MsgBoxStyle.Exclamation, "About")
    End Sub

#End Region

#Region "Exemplos"

    ''' <summary>
    ''' Selects the catalogue row of that name in the grid, as a row-header click does.
    ''' </summary>
    Public Sub SUB_Escolhe_Perfil(ByVal Nome_Perfil As String)
        For Each Linha As DataGridViewRow In DataGridView_PERFIS.Rows
            ' Assigning the comparison result selects the matching rows and deselects every other
            ' one; the match is on the text of column 1, exact and case-sensitive. If no row
            ' matches, nothing stays selected, but the handler below still runs.
            Linha.Selected = (Linha.Cells(1).Value.ToString = Nome_Perfil)
        Next
        ' The grid is passed as sender so the handler sees the same source as a real header click.
        DataGridView_PERIS_RowHeaderMouseClick(DataGridView_PERFIS, EventArgs.Empty)
    End Sub

    Public Sub Tirante1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tirante1ToolStripMenuItem.Click
        TabControl.SelectedTab = TabPage_TIRANTE
        ' The profile type is set before SUB_Escolhe_Perfil, so the name is searched among the
        ' rows the grid holds at that point.
        ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedItem = "Perfil U"
        SUB_Escolhe_Perfil("381x50,4")

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "MR250"
        ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"

        TextBox_TIRANTE_CARGA_TRACAO.Text = 1000
        TextBox_TIRANTE_NPX.Text = 2
        TextBox_TIRANTE_NPY.Text = 4
        ' Numbers assigned to Text are converted with the current culture, so 7.5 shows with that
        ' culture's decimal separator, such as 7,5 under Portuguese settings.
        TextBox_TIRANTE_DPX.Text = 7.5
        TextBox_TIRANTE_DPY.Text = 8.5
        TextBox_TIRANTE_DPB.Text = 7.5
        TextBox_TIRANTE_D_PARAFUSO.Text = 22
    End Sub

    Public Sub Escora1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Escora1ToolStripMenuItem.Click
        TabControl.SelectedTab = TabPage_ESCORA
        ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = "Perfil W Tipo HP"
        SUB_Escolhe_Perfil("310x93")

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "G-35"

        TextBox_ESCORA_CARGA_COMPRESSAO.Text = 1918
        TextBox_ESCORA_E.Text = 20000
        TextBox_ESCORA_L.Text = 500
    End Sub

    Public Sub Viga1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Viga1ToolStripMenuItem.Click
        TabControl.SelectedTab = TabPage_VIGA
        ' The combo opens Form_CUSTOM; 30 x 12 x 0.3 x 0.3 cm gives 16.02 cm², so the name 30x12.6.
        ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedItem = "Custom Perfil I Soldado"
        Form_CUSTOM.TextBox_D.Text = 30
        Form_CUSTOM.TextBox_BF.Text = 12
        Form_CUSTOM.TextBox_TW.Text = 0.3
        Form_CUSTOM.TextBox_TF.Text = 0.3
        ' The four dimensions are written first because PerformClick runs the button's handler at
        ' once with whatever the boxes hold.
        Form_CUSTOM.Button_PERFIL_CUSTOM.PerformClick()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "AR350-COR"
        TextBox_VIGA_LB.Text = 600
        CheckBox_VIGA_CONTENCAO_LATERAL.Checked = True
        ListBox_VIGA_CARREGAMENTOS.SelectedItem = "Entrada Manual dos Momentos e Deslocamento Maximo"

        Form_CARREGAMENTOS_MANUAL.TextBox_MA.Text = 0
        Form_CARREGAMENTOS_MANUAL.TextBox_MB.Text = 0
        Form_CARREGAMENTOS_MANUAL.TextBox_MC.Text = 0
        Form_CARREGAMENTOS_MANUAL.TextBox_MMAX.Text = 120
        Form_CARREGAMENTOS_MANUAL.TextBox_DESLOCAMENTO.Text = 2
        ' Same order here: the three moments, Mmax and the displacement are filled in before the
        ' click reads them.
        Form_CARREGAMENTOS_MANUAL.Button_CARREGAMENTOS.PerformClick()

        ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedItem = "Cobertura"
        ListBox_VIGA_ENRIJECEDORES.SelectedItem = "Sem Enrijecedores"
    End Sub

#End Region

End Class
