Partial Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView_PERFIS = New System.Windows.Forms.DataGridView()
        Me.TipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MassaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ÁreaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RminDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RmaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PerfisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerfilDataSet = New Belnetor.PerfilDataSet()
        Me.Button_TIRANTE_CALCULAR = New System.Windows.Forms.Button()
        Me.ListBox_TIPO_ACOES = New System.Windows.Forms.ListBox()
        Me.Label_TIRANTE_NPX = New System.Windows.Forms.Label()
        Me.Label_TIRANTE_NPY = New System.Windows.Forms.Label()
        Me.TextBox_TIRANTE_NPX = New System.Windows.Forms.TextBox()
        Me.TextBox_TIRANTE_NPY = New System.Windows.Forms.TextBox()
        Me.Label_TIRANTE_D_PARAFUSO = New System.Windows.Forms.Label()
        Me.TextBox_TIRANTE_D_PARAFUSO = New System.Windows.Forms.TextBox()
        Me.Label_TIRANTE_D_FURO = New System.Windows.Forms.Label()
        Me.Label_TIRANTE_D_FURO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_Ya1 = New System.Windows.Forms.Label()
        Me.Label_Ya2 = New System.Windows.Forms.Label()
        Me.Label_TIRANTE_FU = New System.Windows.Forms.Label()
        Me.TextBox_TIRANTE_FU = New System.Windows.Forms.TextBox()
        Me.TextBox_TIRANTE_FY = New System.Windows.Forms.TextBox()
        Me.Label_TIRANTE_FY = New System.Windows.Forms.Label()
        Me.TextBox_TIRANTE_DPX = New System.Windows.Forms.TextBox()
        Me.Label_TIRANTE_DPX = New System.Windows.Forms.Label()
        Me.Label_TIRANTE_DPY = New System.Windows.Forms.Label()
        Me.TextBox_TIRANTE_DPY = New System.Windows.Forms.TextBox()
        Me.Label_TIRANTE_DPB = New System.Windows.Forms.Label()
        Me.TextBox_TIRANTE_DPB = New System.Windows.Forms.TextBox()
        Me.Label_TIRANTE_RESISTENCIA_TRACAO = New System.Windows.Forms.Label()
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_COEFICIENTE_TENSAO = New System.Windows.Forms.Label()
        Me.ListBox_COEFICIENTE_TENSAO = New System.Windows.Forms.ListBox()
        Me.Label_COMBINACAO_ACOES = New System.Windows.Forms.Label()
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE = New System.Windows.Forms.Label()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_INICIO = New System.Windows.Forms.TabPage()
        Me.TabPage_TIRANTE = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_TIRANTE_RESULTADOS = New System.Windows.Forms.Label()
        Me.TextBox_TIRANTE_CARGA_TRACAO = New System.Windows.Forms.TextBox()
        Me.Label_TIRANTE_CARGA_TRACAO = New System.Windows.Forms.Label()
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage_ESCORA = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO = New System.Windows.Forms.Label()
        Me.Label_ESCORA_RESULTADOS = New System.Windows.Forms.Label()
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO = New System.Windows.Forms.Label()
        Me.TextBox_ESCORA_K_RESULTADO = New System.Windows.Forms.TextBox()
        Me.TextBox_ESCORA_CARGA_COMPRESSAO = New System.Windows.Forms.TextBox()
        Me.Label_ESCORA_CARGA_COMPRESSAO = New System.Windows.Forms.Label()
        Me.Label_ESCORA_L_LIM = New System.Windows.Forms.Label()
        Me.Label_ESCORA_L_LIM_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_ESCORA_K = New System.Windows.Forms.Label()
        Me.TextBox_ESCORA_FY = New System.Windows.Forms.TextBox()
        Me.Label_ESCORA_FY = New System.Windows.Forms.Label()
        Me.TextBox_ESCORA_E = New System.Windows.Forms.TextBox()
        Me.Label_ESCORA_E = New System.Windows.Forms.Label()
        Me.TextBox_ESCORA_L = New System.Windows.Forms.TextBox()
        Me.Label_ESCORA_L = New System.Windows.Forms.Label()
        Me.Button_ESCORA_CALCULAR = New System.Windows.Forms.Button()
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA = New System.Windows.Forms.ComboBox()
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA = New System.Windows.Forms.Label()
        Me.TabPage_TRELICA = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label_TRELICA_RESISTENCIA_TRACAO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_TRACAO_VALIDACAO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_K_RESULTADO = New System.Windows.Forms.TextBox()
        Me.TextBox_TRELICA_CARGA_COMPRESSAO = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_MAXIMA_COMPRESSAO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_L_LIM = New System.Windows.Forms.Label()
        Me.Label_TRELICA_L_LIM_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_K = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_E = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_E = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_L = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_L = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_CARGA_TRACAO = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_MAXIMA_TRACAO = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_DPB = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_DPB = New System.Windows.Forms.Label()
        Me.Button_TRELICA_CALCULAR = New System.Windows.Forms.Button()
        Me.TextBox_TRELICA_DPY = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_D_PARAFUSO = New System.Windows.Forms.Label()
        Me.Label_TRELICA_NPY = New System.Windows.Forms.Label()
        Me.Label_TRELICA_FU = New System.Windows.Forms.Label()
        Me.Label_TRELICA_DPY = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_FY = New System.Windows.Forms.TextBox()
        Me.TextBox_TRELICA_NPX = New System.Windows.Forms.TextBox()
        Me.TextBox_TRELICA_FU = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_NPX = New System.Windows.Forms.Label()
        Me.Label_TRELICA_FY = New System.Windows.Forms.Label()
        Me.Label_TRELICA_DPX = New System.Windows.Forms.Label()
        Me.Label_TRELICA_D_FURO_RESULTADO = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_NPY = New System.Windows.Forms.TextBox()
        Me.Label_TRELICA_D_FURO = New System.Windows.Forms.Label()
        Me.TextBox_TRELICA_D_PARAFUSO = New System.Windows.Forms.TextBox()
        Me.TextBox_TRELICA_DPX = New System.Windows.Forms.TextBox()
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA = New System.Windows.Forms.ComboBox()
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA = New System.Windows.Forms.Label()
        Me.PictureBox_TRELICA_PERFIL = New System.Windows.Forms.PictureBox()
        Me.TabPage_VIGA = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_VIGA_MOMENTO_RESISTENTE = New System.Windows.Forms.Label()
        Me.Label_VIGA_MOMENTO_VALIDACAO = New System.Windows.Forms.Label()
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_VIGA_CISALHAMENTO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_VIGA_DIST_ENRIJECEDORES = New System.Windows.Forms.TextBox()
        Me.Label_VIGA_DIST_ENRIJECEDORES = New System.Windows.Forms.Label()
        Me.ListBox_VIGA_ENRIJECEDORES = New System.Windows.Forms.ListBox()
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE = New System.Windows.Forms.ComboBox()
        Me.Label_VIGA_DESLOCAMENTO_LIMITE = New System.Windows.Forms.Label()
        Me.Label_VIGA_CARREGAMENTOS = New System.Windows.Forms.Label()
        Me.ListBox_VIGA_CARREGAMENTOS = New System.Windows.Forms.ListBox()
        Me.CheckBox_VIGA_CONTENCAO_LATERAL = New System.Windows.Forms.CheckBox()
        Me.TextBox_VIGA_LB = New System.Windows.Forms.TextBox()
        Me.Label_VIGA_LB = New System.Windows.Forms.Label()
        Me.TextBox_VIGA_E = New System.Windows.Forms.TextBox()
        Me.Label_VIGA_E = New System.Windows.Forms.Label()
        Me.Button_VIGA_CALCULAR = New System.Windows.Forms.Button()
        Me.Label_VIGA_FU = New System.Windows.Forms.Label()
        Me.TextBox_VIGA_FU = New System.Windows.Forms.TextBox()
        Me.TextBox_VIGA_FY = New System.Windows.Forms.TextBox()
        Me.Label_VIGA_FY = New System.Windows.Forms.Label()
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA = New System.Windows.Forms.ComboBox()
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA = New System.Windows.Forms.Label()
        Me.TabPage_PILAR = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label_PILAR_RESULTADO = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_PILAR_NRDX_RESULTADO = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_PILAR_MSDX_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_PILAR_NRD_RESULTADO = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_PILAR_MSDY_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_PILAR_NRDY_RESULTADO = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_PILAR_MRDX_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_PILAR_MRDY_RESULTADO = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_PILAR_K_RECOMENDADO = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PILAR_K_TEORICO = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_PILAR_LY = New System.Windows.Forms.Label()
        Me.Label_PILAR_LX = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button_PILAR_KXKY6 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button_PILAR_KXKY5 = New System.Windows.Forms.Button()
        Me.Button_PILAR_KXKY4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Button_PILAR_KXKY3 = New System.Windows.Forms.Button()
        Me.Button_PILAR_KXKY1 = New System.Windows.Forms.Button()
        Me.Button_PILAR_KXKY2 = New System.Windows.Forms.Button()
        Me.Label_PILAR_L_LIM_X = New System.Windows.Forms.Label()
        Me.Label_PILAR_L_LIM_X_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_PILAR_L_LIM_Y_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_PILAR_L_LIM_Y = New System.Windows.Forms.Label()
        Me.CheckBox_PILAR_CONTENCAO_LATERAL = New System.Windows.Forms.CheckBox()
        Me.Button_PILAR_CARREGAMENTO = New System.Windows.Forms.Button()
        Me.Label_PILAR_FU = New System.Windows.Forms.Label()
        Me.TextBox_PILAR_FU = New System.Windows.Forms.TextBox()
        Me.TextBox_PILAR_FY = New System.Windows.Forms.TextBox()
        Me.Label_PILAR_FY = New System.Windows.Forms.Label()
        Me.TextBox_PILAR_LB = New System.Windows.Forms.TextBox()
        Me.Label_PILAR_LB = New System.Windows.Forms.Label()
        Me.TextBox_PILAR_E = New System.Windows.Forms.TextBox()
        Me.Label_PILAR_E = New System.Windows.Forms.Label()
        Me.Button_PILAR_CALCULAR = New System.Windows.Forms.Button()
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR = New System.Windows.Forms.ComboBox()
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportarDadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportarDadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiranteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tirante1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tirante2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Escora1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Escora2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrelicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Trelica1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Trelica2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VigaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Viga1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Viga2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PilarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pilar1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pilar2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FecharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcoesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurarPáginaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisualizaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpressãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimparToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CálculadoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolgaDiametroFuroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE = New System.Windows.Forms.Label()
        Me.PerfisTableAdapter = New Belnetor.PerfilDataSetTableAdapters.PerfisTableAdapter()
        Me.Label_TIPO_ACO = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ComboBox_TIPO_ACO = New System.Windows.Forms.ComboBox()
        Me.TextBox_Ya1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Ya2 = New System.Windows.Forms.TextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox_PERFIL = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox_CALCULOS = New Belnetor.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        CType(Me.DataGridView_PERFIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfilDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPage_TIRANTE.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_ESCORA.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage_TRELICA.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox_TRELICA_PERFIL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_VIGA.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage_PILAR.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_PERFIL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView_PERFIS
        '
        Me.DataGridView_PERFIS.AllowUserToAddRows = False
        Me.DataGridView_PERFIS.AllowUserToDeleteRows = False
        Me.DataGridView_PERFIS.AllowUserToOrderColumns = True
        Me.DataGridView_PERFIS.AutoGenerateColumns = False
        Me.DataGridView_PERFIS.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView_PERFIS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_PERFIS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoDataGridViewTextBoxColumn, Me.NomeDataGridViewTextBoxColumn, Me.MassaDataGridViewTextBoxColumn, Me.ÁreaDataGridViewTextBoxColumn, Me.DDataGridViewTextBoxColumn, Me.BfDataGridViewTextBoxColumn, Me.TwDataGridViewTextBoxColumn, Me.TfDataGridViewTextBoxColumn, Me.IxDataGridViewTextBoxColumn, Me.WxDataGridViewTextBoxColumn, Me.ZxDataGridViewTextBoxColumn, Me.RxDataGridViewTextBoxColumn, Me.IyDataGridViewTextBoxColumn, Me.WyDataGridViewTextBoxColumn, Me.ZyDataGridViewTextBoxColumn, Me.RyDataGridViewTextBoxColumn, Me.RminDataGridViewTextBoxColumn, Me.RmaxDataGridViewTextBoxColumn, Me.XgDataGridViewTextBoxColumn, Me.YgDataGridViewTextBoxColumn})
        Me.DataGridView_PERFIS.DataSource = Me.PerfisBindingSource
        Me.DataGridView_PERFIS.Location = New System.Drawing.Point(931, 52)
        Me.DataGridView_PERFIS.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView_PERFIS.Name = "DataGridView_PERFIS"
        Me.DataGridView_PERFIS.ReadOnly = True
        Me.DataGridView_PERFIS.RowTemplate.Height = 24
        Me.DataGridView_PERFIS.Size = New System.Drawing.Size(327, 132)
        Me.DataGridView_PERFIS.TabIndex = 0
        '
        'TipoDataGridViewTextBoxColumn
        '
        Me.TipoDataGridViewTextBoxColumn.DataPropertyName = "Tipo"
        Me.TipoDataGridViewTextBoxColumn.HeaderText = "Tipo"
        Me.TipoDataGridViewTextBoxColumn.Name = "TipoDataGridViewTextBoxColumn"
        Me.TipoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TipoDataGridViewTextBoxColumn.Visible = False
        Me.TipoDataGridViewTextBoxColumn.Width = 150
        '
        'NomeDataGridViewTextBoxColumn
        '
        Me.NomeDataGridViewTextBoxColumn.DataPropertyName = "Nome"
        Me.NomeDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NomeDataGridViewTextBoxColumn.Name = "NomeDataGridViewTextBoxColumn"
        Me.NomeDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomeDataGridViewTextBoxColumn.Width = 150
        '
        'MassaDataGridViewTextBoxColumn
        '
        Me.MassaDataGridViewTextBoxColumn.DataPropertyName = "Massa"
        Me.MassaDataGridViewTextBoxColumn.HeaderText = "Massa"
        Me.MassaDataGridViewTextBoxColumn.Name = "MassaDataGridViewTextBoxColumn"
        Me.MassaDataGridViewTextBoxColumn.ReadOnly = True
        Me.MassaDataGridViewTextBoxColumn.Width = 60
        '
        'ÁreaDataGridViewTextBoxColumn
        '
        Me.ÁreaDataGridViewTextBoxColumn.DataPropertyName = "Área"
        Me.ÁreaDataGridViewTextBoxColumn.HeaderText = "Área"
        Me.ÁreaDataGridViewTextBoxColumn.Name = "ÁreaDataGridViewTextBoxColumn"
        Me.ÁreaDataGridViewTextBoxColumn.ReadOnly = True
        Me.ÁreaDataGridViewTextBoxColumn.Width = 50
        '
        'DDataGridViewTextBoxColumn
        '
        Me.DDataGridViewTextBoxColumn.DataPropertyName = "d"
        Me.DDataGridViewTextBoxColumn.HeaderText = "d"
        Me.DDataGridViewTextBoxColumn.Name = "DDataGridViewTextBoxColumn"
        Me.DDataGridViewTextBoxColumn.ReadOnly = True
        Me.DDataGridViewTextBoxColumn.Width = 50
        '
        'BfDataGridViewTextBoxColumn
        '
        Me.BfDataGridViewTextBoxColumn.DataPropertyName = "bf"
        Me.BfDataGridViewTextBoxColumn.HeaderText = "bf"
        Me.BfDataGridViewTextBoxColumn.Name = "BfDataGridViewTextBoxColumn"
        Me.BfDataGridViewTextBoxColumn.ReadOnly = True
        Me.BfDataGridViewTextBoxColumn.Width = 50
        '
        'TwDataGridViewTextBoxColumn
        '
        Me.TwDataGridViewTextBoxColumn.DataPropertyName = "tw"
        Me.TwDataGridViewTextBoxColumn.HeaderText = "tw"
        Me.TwDataGridViewTextBoxColumn.Name = "TwDataGridViewTextBoxColumn"
        Me.TwDataGridViewTextBoxColumn.ReadOnly = True
        Me.TwDataGridViewTextBoxColumn.Width = 50
        '
        'TfDataGridViewTextBoxColumn
        '
        Me.TfDataGridViewTextBoxColumn.DataPropertyName = "tf"
        Me.TfDataGridViewTextBoxColumn.HeaderText = "tf"
        Me.TfDataGridViewTextBoxColumn.Name = "TfDataGridViewTextBoxColumn"
        Me.TfDataGridViewTextBoxColumn.ReadOnly = True
        Me.TfDataGridViewTextBoxColumn.Width = 50
        '
        'IxDataGridViewTextBoxColumn
        '
        Me.IxDataGridViewTextBoxColumn.DataPropertyName = "Ix"
        Me.IxDataGridViewTextBoxColumn.HeaderText = "Ix"
        Me.IxDataGridViewTextBoxColumn.Name = "IxDataGridViewTextBoxColumn"
        Me.IxDataGridViewTextBoxColumn.ReadOnly = True
        Me.IxDataGridViewTextBoxColumn.Width = 50
        '
        'WxDataGridViewTextBoxColumn
        '
        Me.WxDataGridViewTextBoxColumn.DataPropertyName = "Wx"
        Me.WxDataGridViewTextBoxColumn.HeaderText = "Wx"
        Me.WxDataGridViewTextBoxColumn.Name = "WxDataGridViewTextBoxColumn"
        Me.WxDataGridViewTextBoxColumn.ReadOnly = True
        Me.WxDataGridViewTextBoxColumn.Width = 50
        '
        'ZxDataGridViewTextBoxColumn
        '
        Me.ZxDataGridViewTextBoxColumn.DataPropertyName = "Zx"
        Me.ZxDataGridViewTextBoxColumn.HeaderText = "Zx"
        Me.ZxDataGridViewTextBoxColumn.Name = "ZxDataGridViewTextBoxColumn"
        Me.ZxDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZxDataGridViewTextBoxColumn.Width = 50
        '
        'RxDataGridViewTextBoxColumn
        '
        Me.RxDataGridViewTextBoxColumn.DataPropertyName = "rx"
        Me.RxDataGridViewTextBoxColumn.HeaderText = "rx"
        Me.RxDataGridViewTextBoxColumn.Name = "RxDataGridViewTextBoxColumn"
        Me.RxDataGridViewTextBoxColumn.ReadOnly = True
        Me.RxDataGridViewTextBoxColumn.Width = 50
        '
        'IyDataGridViewTextBoxColumn
        '
        Me.IyDataGridViewTextBoxColumn.DataPropertyName = "Iy"
        Me.IyDataGridViewTextBoxColumn.HeaderText = "Iy"
        Me.IyDataGridViewTextBoxColumn.Name = "IyDataGridViewTextBoxColumn"
        Me.IyDataGridViewTextBoxColumn.ReadOnly = True
        Me.IyDataGridViewTextBoxColumn.Width = 50
        '
        'WyDataGridViewTextBoxColumn
        '
        Me.WyDataGridViewTextBoxColumn.DataPropertyName = "Wy"
        Me.WyDataGridViewTextBoxColumn.HeaderText = "Wy"
        Me.WyDataGridViewTextBoxColumn.Name = "WyDataGridViewTextBoxColumn"
        Me.WyDataGridViewTextBoxColumn.ReadOnly = True
        Me.WyDataGridViewTextBoxColumn.Width = 50
        '
        'ZyDataGridViewTextBoxColumn
        '
        Me.ZyDataGridViewTextBoxColumn.DataPropertyName = "Zy"
        Me.ZyDataGridViewTextBoxColumn.HeaderText = "Zy"
        Me.ZyDataGridViewTextBoxColumn.Name = "ZyDataGridViewTextBoxColumn"
        Me.ZyDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZyDataGridViewTextBoxColumn.Width = 50
        '
        'RyDataGridViewTextBoxColumn
        '
        Me.RyDataGridViewTextBoxColumn.DataPropertyName = "ry"
        Me.RyDataGridViewTextBoxColumn.HeaderText = "ry"
        Me.RyDataGridViewTextBoxColumn.Name = "RyDataGridViewTextBoxColumn"
        Me.RyDataGridViewTextBoxColumn.ReadOnly = True
        Me.RyDataGridViewTextBoxColumn.Width = 50
        '
        'RminDataGridViewTextBoxColumn
        '
        Me.RminDataGridViewTextBoxColumn.DataPropertyName = "rmin"
        Me.RminDataGridViewTextBoxColumn.HeaderText = "rmin"
        Me.RminDataGridViewTextBoxColumn.Name = "RminDataGridViewTextBoxColumn"
        Me.RminDataGridViewTextBoxColumn.ReadOnly = True
        Me.RminDataGridViewTextBoxColumn.Width = 50
        '
        'RmaxDataGridViewTextBoxColumn
        '
        Me.RmaxDataGridViewTextBoxColumn.DataPropertyName = "rmax"
        Me.RmaxDataGridViewTextBoxColumn.HeaderText = "rmax"
        Me.RmaxDataGridViewTextBoxColumn.Name = "RmaxDataGridViewTextBoxColumn"
        Me.RmaxDataGridViewTextBoxColumn.ReadOnly = True
        Me.RmaxDataGridViewTextBoxColumn.Width = 50
        '
        'XgDataGridViewTextBoxColumn
        '
        Me.XgDataGridViewTextBoxColumn.DataPropertyName = "xg"
        Me.XgDataGridViewTextBoxColumn.HeaderText = "xg"
        Me.XgDataGridViewTextBoxColumn.Name = "XgDataGridViewTextBoxColumn"
        Me.XgDataGridViewTextBoxColumn.ReadOnly = True
        Me.XgDataGridViewTextBoxColumn.Visible = False
        Me.XgDataGridViewTextBoxColumn.Width = 50
        '
        'YgDataGridViewTextBoxColumn
        '
        Me.YgDataGridViewTextBoxColumn.DataPropertyName = "yg"
        Me.YgDataGridViewTextBoxColumn.HeaderText = "yg"
        Me.YgDataGridViewTextBoxColumn.Name = "YgDataGridViewTextBoxColumn"
        Me.YgDataGridViewTextBoxColumn.ReadOnly = True
        Me.YgDataGridViewTextBoxColumn.Visible = False
        Me.YgDataGridViewTextBoxColumn.Width = 50
        '
        'PerfisBindingSource
        '
        Me.PerfisBindingSource.DataMember = "Perfis"
        Me.PerfisBindingSource.DataSource = Me.PerfilDataSet
        '
        'PerfilDataSet
        '
        Me.PerfilDataSet.DataSetName = "PerfilDataSet"
        Me.PerfilDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button_TIRANTE_CALCULAR
        '
        Me.Button_TIRANTE_CALCULAR.Location = New System.Drawing.Point(43, 415)
        Me.Button_TIRANTE_CALCULAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_TIRANTE_CALCULAR.Name = "Button_TIRANTE_CALCULAR"
        Me.Button_TIRANTE_CALCULAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_TIRANTE_CALCULAR.TabIndex = 1
        Me.Button_TIRANTE_CALCULAR.Text = "CALCULAR"
        Me.Button_TIRANTE_CALCULAR.UseVisualStyleBackColor = True
        '
        'ListBox_TIPO_ACOES
        '
        Me.ListBox_TIPO_ACOES.FormattingEnabled = True
        Me.ListBox_TIPO_ACOES.Items.AddRange(New Object() {"Normais", "Especiais", "Excepcionais"})
        Me.ListBox_TIPO_ACOES.Location = New System.Drawing.Point(938, 215)
        Me.ListBox_TIPO_ACOES.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox_TIPO_ACOES.Name = "ListBox_TIPO_ACOES"
        Me.ListBox_TIPO_ACOES.Size = New System.Drawing.Size(114, 43)
        Me.ListBox_TIPO_ACOES.TabIndex = 5
        '
        'Label_TIRANTE_NPX
        '
        Me.Label_TIRANTE_NPX.AutoSize = True
        Me.Label_TIRANTE_NPX.Location = New System.Drawing.Point(8, 96)
        Me.Label_TIRANTE_NPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_NPX.Name = "Label_TIRANTE_NPX"
        Me.Label_TIRANTE_NPX.Size = New System.Drawing.Size(172, 13)
        Me.Label_TIRANTE_NPX.TabIndex = 6
        Me.Label_TIRANTE_NPX.Text = "Numeros de Parafusos em X - NPX:"
        '
        'Label_TIRANTE_NPY
        '
        Me.Label_TIRANTE_NPY.AutoSize = True
        Me.Label_TIRANTE_NPY.Location = New System.Drawing.Point(8, 119)
        Me.Label_TIRANTE_NPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_NPY.Name = "Label_TIRANTE_NPY"
        Me.Label_TIRANTE_NPY.Size = New System.Drawing.Size(171, 13)
        Me.Label_TIRANTE_NPY.TabIndex = 7
        Me.Label_TIRANTE_NPY.Text = "Numeros de Parafusos em Y - NPY:"
        '
        'TextBox_TIRANTE_NPX
        '
        Me.TextBox_TIRANTE_NPX.Location = New System.Drawing.Point(354, 96)
        Me.TextBox_TIRANTE_NPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_NPX.Name = "TextBox_TIRANTE_NPX"
        Me.TextBox_TIRANTE_NPX.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_NPX.TabIndex = 8
        '
        'TextBox_TIRANTE_NPY
        '
        Me.TextBox_TIRANTE_NPY.Location = New System.Drawing.Point(354, 119)
        Me.TextBox_TIRANTE_NPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_NPY.Name = "TextBox_TIRANTE_NPY"
        Me.TextBox_TIRANTE_NPY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_NPY.TabIndex = 9
        '
        'Label_TIRANTE_D_PARAFUSO
        '
        Me.Label_TIRANTE_D_PARAFUSO.AutoSize = True
        Me.Label_TIRANTE_D_PARAFUSO.Location = New System.Drawing.Point(8, 50)
        Me.Label_TIRANTE_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_D_PARAFUSO.Name = "Label_TIRANTE_D_PARAFUSO"
        Me.Label_TIRANTE_D_PARAFUSO.Size = New System.Drawing.Size(124, 13)
        Me.Label_TIRANTE_D_PARAFUSO.TabIndex = 10
        Me.Label_TIRANTE_D_PARAFUSO.Text = "Diametro Parafuso (mm):"
        '
        'TextBox_TIRANTE_D_PARAFUSO
        '
        Me.TextBox_TIRANTE_D_PARAFUSO.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_TIRANTE_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_D_PARAFUSO.Name = "TextBox_TIRANTE_D_PARAFUSO"
        Me.TextBox_TIRANTE_D_PARAFUSO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_D_PARAFUSO.TabIndex = 11
        '
        'Label_TIRANTE_D_FURO
        '
        Me.Label_TIRANTE_D_FURO.AutoSize = True
        Me.Label_TIRANTE_D_FURO.Location = New System.Drawing.Point(8, 73)
        Me.Label_TIRANTE_D_FURO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_D_FURO.Name = "Label_TIRANTE_D_FURO"
        Me.Label_TIRANTE_D_FURO.Size = New System.Drawing.Size(161, 13)
        Me.Label_TIRANTE_D_FURO.TabIndex = 12
        Me.Label_TIRANTE_D_FURO.Text = "Diametro Furo - Dp + Folga (cm):"
        '
        'Label_TIRANTE_D_FURO_RESULTADO
        '
        Me.Label_TIRANTE_D_FURO_RESULTADO.AutoSize = True
        Me.Label_TIRANTE_D_FURO_RESULTADO.Location = New System.Drawing.Point(354, 73)
        Me.Label_TIRANTE_D_FURO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_D_FURO_RESULTADO.Name = "Label_TIRANTE_D_FURO_RESULTADO"
        Me.Label_TIRANTE_D_FURO_RESULTADO.Size = New System.Drawing.Size(0, 13)
        Me.Label_TIRANTE_D_FURO_RESULTADO.TabIndex = 18
        '
        'Label_Ya1
        '
        Me.Label_Ya1.AutoSize = True
        Me.Label_Ya1.Location = New System.Drawing.Point(1125, 218)
        Me.Label_Ya1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Ya1.Name = "Label_Ya1"
        Me.Label_Ya1.Size = New System.Drawing.Size(28, 13)
        Me.Label_Ya1.TabIndex = 19
        Me.Label_Ya1.Text = "Ya1:"
        '
        'Label_Ya2
        '
        Me.Label_Ya2.AutoSize = True
        Me.Label_Ya2.Location = New System.Drawing.Point(1125, 245)
        Me.Label_Ya2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Ya2.Name = "Label_Ya2"
        Me.Label_Ya2.Size = New System.Drawing.Size(28, 13)
        Me.Label_Ya2.TabIndex = 21
        Me.Label_Ya2.Text = "Ya2:"
        '
        'Label_TIRANTE_FU
        '
        Me.Label_TIRANTE_FU.AutoSize = True
        Me.Label_TIRANTE_FU.Location = New System.Drawing.Point(8, 234)
        Me.Label_TIRANTE_FU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_FU.Name = "Label_TIRANTE_FU"
        Me.Label_TIRANTE_FU.Size = New System.Drawing.Size(198, 13)
        Me.Label_TIRANTE_FU.TabIndex = 26
        Me.Label_TIRANTE_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        '
        'TextBox_TIRANTE_FU
        '
        Me.TextBox_TIRANTE_FU.Location = New System.Drawing.Point(354, 234)
        Me.TextBox_TIRANTE_FU.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_FU.Name = "TextBox_TIRANTE_FU"
        Me.TextBox_TIRANTE_FU.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_FU.TabIndex = 27
        '
        'TextBox_TIRANTE_FY
        '
        Me.TextBox_TIRANTE_FY.Location = New System.Drawing.Point(354, 211)
        Me.TextBox_TIRANTE_FY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_FY.Name = "TextBox_TIRANTE_FY"
        Me.TextBox_TIRANTE_FY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_FY.TabIndex = 28
        '
        'Label_TIRANTE_FY
        '
        Me.Label_TIRANTE_FY.AutoSize = True
        Me.Label_TIRANTE_FY.Location = New System.Drawing.Point(8, 211)
        Me.Label_TIRANTE_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_FY.Name = "Label_TIRANTE_FY"
        Me.Label_TIRANTE_FY.Size = New System.Drawing.Size(218, 13)
        Me.Label_TIRANTE_FY.TabIndex = 29
        Me.Label_TIRANTE_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'TextBox_TIRANTE_DPX
        '
        Me.TextBox_TIRANTE_DPX.Location = New System.Drawing.Point(354, 142)
        Me.TextBox_TIRANTE_DPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_DPX.Name = "TextBox_TIRANTE_DPX"
        Me.TextBox_TIRANTE_DPX.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_DPX.TabIndex = 30
        '
        'Label_TIRANTE_DPX
        '
        Me.Label_TIRANTE_DPX.AutoSize = True
        Me.Label_TIRANTE_DPX.Location = New System.Drawing.Point(8, 142)
        Me.Label_TIRANTE_DPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_DPX.Name = "Label_TIRANTE_DPX"
        Me.Label_TIRANTE_DPX.Size = New System.Drawing.Size(210, 13)
        Me.Label_TIRANTE_DPX.TabIndex = 31
        Me.Label_TIRANTE_DPX.Text = "Distância Entre Parafusos em X - DPX (cm):"
        '
        'Label_TIRANTE_DPY
        '
        Me.Label_TIRANTE_DPY.AutoSize = True
        Me.Label_TIRANTE_DPY.Location = New System.Drawing.Point(8, 165)
        Me.Label_TIRANTE_DPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_DPY.Name = "Label_TIRANTE_DPY"
        Me.Label_TIRANTE_DPY.Size = New System.Drawing.Size(210, 13)
        Me.Label_TIRANTE_DPY.TabIndex = 32
        Me.Label_TIRANTE_DPY.Text = "Distância Entre Parafusos em Y - DPY (cm):"
        '
        'TextBox_TIRANTE_DPY
        '
        Me.TextBox_TIRANTE_DPY.Location = New System.Drawing.Point(354, 165)
        Me.TextBox_TIRANTE_DPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_DPY.Name = "TextBox_TIRANTE_DPY"
        Me.TextBox_TIRANTE_DPY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_DPY.TabIndex = 33
        '
        'Label_TIRANTE_DPB
        '
        Me.Label_TIRANTE_DPB.AutoSize = True
        Me.Label_TIRANTE_DPB.Location = New System.Drawing.Point(8, 188)
        Me.Label_TIRANTE_DPB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_DPB.Name = "Label_TIRANTE_DPB"
        Me.Label_TIRANTE_DPB.Size = New System.Drawing.Size(213, 13)
        Me.Label_TIRANTE_DPB.TabIndex = 34
        Me.Label_TIRANTE_DPB.Text = "Distância dos Parafusos à Borda - DPB (cm):"
        '
        'TextBox_TIRANTE_DPB
        '
        Me.TextBox_TIRANTE_DPB.Location = New System.Drawing.Point(354, 188)
        Me.TextBox_TIRANTE_DPB.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_DPB.Name = "TextBox_TIRANTE_DPB"
        Me.TextBox_TIRANTE_DPB.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_DPB.TabIndex = 35
        '
        'Label_TIRANTE_RESISTENCIA_TRACAO
        '
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.AutoSize = True
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Location = New System.Drawing.Point(9, 15)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Name = "Label_TIRANTE_RESISTENCIA_TRACAO"
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Size = New System.Drawing.Size(175, 14)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.TabIndex = 38
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Text = "Resistência à Tração - Nrd (KN):"
        '
        'Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO
        '
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.AutoSize = True
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.ForeColor = System.Drawing.Color.Black
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Location = New System.Drawing.Point(244, 15)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Name = "Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO"
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.TabIndex = 39
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Text = "Resultado"
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Visible = False
        '
        'Label_COEFICIENTE_TENSAO
        '
        Me.Label_COEFICIENTE_TENSAO.AutoSize = True
        Me.Label_COEFICIENTE_TENSAO.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_COEFICIENTE_TENSAO.Location = New System.Drawing.Point(1101, 284)
        Me.Label_COEFICIENTE_TENSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_COEFICIENTE_TENSAO.Name = "Label_COEFICIENTE_TENSAO"
        Me.Label_COEFICIENTE_TENSAO.Size = New System.Drawing.Size(67, 12)
        Me.Label_COEFICIENTE_TENSAO.TabIndex = 40
        Me.Label_COEFICIENTE_TENSAO.Text = "Tensão (Cts):"
        Me.Label_COEFICIENTE_TENSAO.Visible = False
        '
        'ListBox_COEFICIENTE_TENSAO
        '
        Me.ListBox_COEFICIENTE_TENSAO.FormattingEnabled = True
        Me.ListBox_COEFICIENTE_TENSAO.Items.AddRange(New Object() {"Uniforme", "Não Uniforme"})
        Me.ListBox_COEFICIENTE_TENSAO.Location = New System.Drawing.Point(1104, 304)
        Me.ListBox_COEFICIENTE_TENSAO.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox_COEFICIENTE_TENSAO.Name = "ListBox_COEFICIENTE_TENSAO"
        Me.ListBox_COEFICIENTE_TENSAO.Size = New System.Drawing.Size(114, 30)
        Me.ListBox_COEFICIENTE_TENSAO.TabIndex = 41
        Me.ListBox_COEFICIENTE_TENSAO.Visible = False
        '
        'Label_COMBINACAO_ACOES
        '
        Me.Label_COMBINACAO_ACOES.AutoSize = True
        Me.Label_COMBINACAO_ACOES.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_COMBINACAO_ACOES.Location = New System.Drawing.Point(935, 192)
        Me.Label_COMBINACAO_ACOES.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_COMBINACAO_ACOES.Name = "Label_COMBINACAO_ACOES"
        Me.Label_COMBINACAO_ACOES.Size = New System.Drawing.Size(118, 12)
        Me.Label_COMBINACAO_ACOES.TabIndex = 42
        Me.Label_COMBINACAO_ACOES.Text = "Combinação de Ações:"
        '
        'Label_ESCOLHA_TIPO_PERFIL_TIRANTE
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Name = "Label_ESCOLHA_TIPO_PERFIL_TIRANTE"
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Size = New System.Drawing.Size(124, 12)
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.TabIndex = 43
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Text = "Escolha o Tipo de Perfil:"
        '
        'TabControl
        '
        Me.TabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl.Controls.Add(Me.TabPage_INICIO)
        Me.TabControl.Controls.Add(Me.TabPage_TIRANTE)
        Me.TabControl.Controls.Add(Me.TabPage_ESCORA)
        Me.TabControl.Controls.Add(Me.TabPage_TRELICA)
        Me.TabControl.Controls.Add(Me.TabPage_VIGA)
        Me.TabControl.Controls.Add(Me.TabPage_PILAR)
        Me.TabControl.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(430, 26)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.ShowToolTips = True
        Me.TabControl.Size = New System.Drawing.Size(500, 617)
        Me.TabControl.TabIndex = 45
        '
        'TabPage_INICIO
        '
        Me.TabPage_INICIO.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_INICIO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage_INICIO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_INICIO.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_INICIO.Name = "TabPage_INICIO"
        Me.TabPage_INICIO.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_INICIO.Size = New System.Drawing.Size(492, 588)
        Me.TabPage_INICIO.TabIndex = 5
        Me.TabPage_INICIO.Text = "Início"
        '
        'TabPage_TIRANTE
        '
        Me.TabPage_TIRANTE.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_TIRANTE.Controls.Add(Me.GroupBox8)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_CARGA_TRACAO)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_CARGA_TRACAO)
        Me.TabPage_TIRANTE.Controls.Add(Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_DPB)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_DPB)
        Me.TabPage_TIRANTE.Controls.Add(Me.Button_TIRANTE_CALCULAR)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_DPY)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_D_PARAFUSO)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_NPY)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_FU)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_DPY)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_FY)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_NPX)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_FU)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_NPX)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_FY)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_DPX)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_D_FURO_RESULTADO)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_NPY)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_D_FURO)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_D_PARAFUSO)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_DPX)
        Me.TabPage_TIRANTE.Controls.Add(Me.PictureBox1)
        Me.TabPage_TIRANTE.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage_TIRANTE.ForeColor = System.Drawing.Color.Black
        Me.TabPage_TIRANTE.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_TIRANTE.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_TIRANTE.Name = "TabPage_TIRANTE"
        Me.TabPage_TIRANTE.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage_TIRANTE.Size = New System.Drawing.Size(492, 588)
        Me.TabPage_TIRANTE.TabIndex = 0
        Me.TabPage_TIRANTE.Text = "Tirante"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label_TIRANTE_RESISTENCIA_TRACAO)
        Me.GroupBox8.Controls.Add(Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO)
        Me.GroupBox8.Controls.Add(Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO)
        Me.GroupBox8.Controls.Add(Me.Label_TIRANTE_RESULTADOS)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 530)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(412, 56)
        Me.GroupBox8.TabIndex = 117
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Resultado"
        '
        'Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO
        '
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(244, 31)
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Name = "Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO"
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.TabIndex = 48
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_TIRANTE_RESULTADOS
        '
        Me.Label_TIRANTE_RESULTADOS.AutoSize = True
        Me.Label_TIRANTE_RESULTADOS.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
