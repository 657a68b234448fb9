Partial Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_PRINCIPAL))
        Me.DataGridView_PERFIS = New System.Windows.Forms.DataGridView
        Me.TipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MassaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ÁreaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RminDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RmaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.XgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PerfisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerfilDataSet = New Projeto.PerfilDataSet
        Me.Button_TIRANTE_CALCULAR = New System.Windows.Forms.Button
        Me.ListBox_TIPO_ACOES = New System.Windows.Forms.ListBox
        Me.Label_TIRANTE_NPX = New System.Windows.Forms.Label
        Me.Label_TIRANTE_NPY = New System.Windows.Forms.Label
        Me.TextBox_TIRANTE_NPX = New System.Windows.Forms.TextBox
        Me.TextBox_TIRANTE_NPY = New System.Windows.Forms.TextBox
        Me.Label_TIRANTE_D_PARAFUSO = New System.Windows.Forms.Label
        Me.TextBox_TIRANTE_D_PARAFUSO = New System.Windows.Forms.TextBox
        Me.Label_TIRANTE_D_FURO = New System.Windows.Forms.Label
        Me.Label_TIRANTE_D_FURO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_Ya1 = New System.Windows.Forms.Label
        Me.Label_Ya2 = New System.Windows.Forms.Label
        Me.Label_TIRANTE_FU = New System.Windows.Forms.Label
        Me.TextBox_TIRANTE_FU = New System.Windows.Forms.TextBox
        Me.TextBox_TIRANTE_FY = New System.Windows.Forms.TextBox
        Me.Label_TIRANTE_FY = New System.Windows.Forms.Label
        Me.TextBox_TIRANTE_DPX = New System.Windows.Forms.TextBox
        Me.Label_TIRANTE_DPX = New System.Windows.Forms.Label
        Me.Label_TIRANTE_DPY = New System.Windows.Forms.Label
        Me.TextBox_TIRANTE_DPY = New System.Windows.Forms.TextBox
        Me.Label_TIRANTE_DPB = New System.Windows.Forms.Label
        Me.TextBox_TIRANTE_DPB = New System.Windows.Forms.TextBox
        Me.Label_TIRANTE_RESISTENCIA_TRACAO = New System.Windows.Forms.Label
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_COEFICIENTE_TENSAO = New System.Windows.Forms.Label
        Me.ListBox_COEFICIENTE_TENSAO = New System.Windows.Forms.ListBox
        Me.Label_COMBINACAO_ACOES = New System.Windows.Forms.Label
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE = New System.Windows.Forms.Label
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPage_INICIO = New System.Windows.Forms.TabPage
        Me.TabPage_TIRANTE = New System.Windows.Forms.TabPage
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label
        Me.TextBox_TIRANTE_CARGA_TRACAO = New System.Windows.Forms.TextBox
        Me.Label_TIRANTE_CARGA_TRACAO = New System.Windows.Forms.Label
        Me.Label_TIRANTE_RESULTADOS = New System.Windows.Forms.Label
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE = New System.Windows.Forms.ComboBox
        Me.PictureBox_TIRANTE_PERFIL = New System.Windows.Forms.PictureBox
        Me.TabPage_ESCORA = New System.Windows.Forms.TabPage
        Me.TextBox_ESCORA_K_RESULTADO = New System.Windows.Forms.TextBox
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_ESCORA_RESULTADOS = New System.Windows.Forms.Label
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO = New System.Windows.Forms.Label
        Me.TextBox_ESCORA_CARGA_COMPRESSAO = New System.Windows.Forms.TextBox
        Me.Label_ESCORA_CARGA_COMPRESSAO = New System.Windows.Forms.Label
        Me.Label_ESCORA_L_LIM = New System.Windows.Forms.Label
        Me.Label_ESCORA_L_LIM_RESULTADO = New System.Windows.Forms.Label
        Me.Label_ESCORA_K = New System.Windows.Forms.Label
        Me.TextBox_ESCORA_FY = New System.Windows.Forms.TextBox
        Me.Label_ESCORA_FY = New System.Windows.Forms.Label
        Me.TextBox_ESCORA_E = New System.Windows.Forms.TextBox
        Me.Label_ESCORA_E = New System.Windows.Forms.Label
        Me.TextBox_ESCORA_L = New System.Windows.Forms.TextBox
        Me.Label_ESCORA_L = New System.Windows.Forms.Label
        Me.Button_ESCORA_CALCULAR = New System.Windows.Forms.Button
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA = New System.Windows.Forms.ComboBox
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA = New System.Windows.Forms.Label
        Me.TabPage_TRELICA = New System.Windows.Forms.TabPage
        Me.TextBox_TRELICA_K_RESULTADO = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO = New System.Windows.Forms.Label
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_CARGA_COMPRESSAO = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_MAXIMA_COMPRESSAO = New System.Windows.Forms.Label
        Me.Label_TRELICA_L_LIM = New System.Windows.Forms.Label
        Me.Label_TRELICA_L_LIM_RESULTADO = New System.Windows.Forms.Label
        Me.Label_TRELICA_K = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_E = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_E = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_L = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_L = New System.Windows.Forms.Label
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_CARGA_TRACAO = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_MAXIMA_TRACAO = New System.Windows.Forms.Label
        Me.Label_TRELICA_TRACAO_VALIDACAO = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_DPB = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_TRELICA_DPB = New System.Windows.Forms.Label
        Me.Button_TRELICA_CALCULAR = New System.Windows.Forms.Button
        Me.Label_TRELICA_RESISTENCIA_TRACAO = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_DPY = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_D_PARAFUSO = New System.Windows.Forms.Label
        Me.Label_TRELICA_NPY = New System.Windows.Forms.Label
        Me.Label_TRELICA_FU = New System.Windows.Forms.Label
        Me.Label_TRELICA_DPY = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_FY = New System.Windows.Forms.TextBox
        Me.TextBox_TRELICA_NPX = New System.Windows.Forms.TextBox
        Me.TextBox_TRELICA_FU = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_NPX = New System.Windows.Forms.Label
        Me.Label_TRELICA_FY = New System.Windows.Forms.Label
        Me.Label_TRELICA_DPX = New System.Windows.Forms.Label
        Me.Label_TRELICA_D_FURO_RESULTADO = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_NPY = New System.Windows.Forms.TextBox
        Me.Label_TRELICA_D_FURO = New System.Windows.Forms.Label
        Me.TextBox_TRELICA_D_PARAFUSO = New System.Windows.Forms.TextBox
        Me.TextBox_TRELICA_DPX = New System.Windows.Forms.TextBox
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA = New System.Windows.Forms.ComboBox
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA = New System.Windows.Forms.Label
        Me.PictureBox_TRELICA_PERFIL = New System.Windows.Forms.PictureBox
        Me.TabPage_VIGA = New System.Windows.Forms.TabPage
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO = New System.Windows.Forms.Label
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO = New System.Windows.Forms.Label
        Me.Label_VIGA_MOMENTO_VALIDACAO = New System.Windows.Forms.Label
        Me.Label_VIGA_MOMENTO_RESISTENTE = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_VIGA_DIST_ENRIJECEDORES = New System.Windows.Forms.TextBox
        Me.Label_VIGA_DIST_ENRIJECEDORES = New System.Windows.Forms.Label
        Me.ListBox_VIGA_ENRIJECEDORES = New System.Windows.Forms.ListBox
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE = New System.Windows.Forms.ComboBox
        Me.Label_VIGA_DESLOCAMENTO_LIMITE = New System.Windows.Forms.Label
        Me.Label_VIGA_CARREGAMENTOS = New System.Windows.Forms.Label
        Me.ListBox_VIGA_CARREGAMENTOS = New System.Windows.Forms.ListBox
        Me.CheckBox_VIGA_CONTENCAO_LATERAL = New System.Windows.Forms.CheckBox
        Me.TextBox_VIGA_LB = New System.Windows.Forms.TextBox
        Me.Label_VIGA_LB = New System.Windows.Forms.Label
        Me.TextBox_VIGA_E = New System.Windows.Forms.TextBox
        Me.Label_VIGA_E = New System.Windows.Forms.Label
        Me.Button_VIGA_CALCULAR = New System.Windows.Forms.Button
        Me.Label_VIGA_FU = New System.Windows.Forms.Label
        Me.TextBox_VIGA_FU = New System.Windows.Forms.TextBox
        Me.TextBox_VIGA_FY = New System.Windows.Forms.TextBox
        Me.Label_VIGA_FY = New System.Windows.Forms.Label
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA = New System.Windows.Forms.ComboBox
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA = New System.Windows.Forms.Label
        Me.TabPage_PILAR = New System.Windows.Forms.TabPage
        Me.CheckBox_PILAR_CONTENCAO_LATERAL = New System.Windows.Forms.CheckBox
        Me.Label_PILAR_CARREGAMENTO = New System.Windows.Forms.Label
        Me.Button_PILAR_CARREGAMENTO = New System.Windows.Forms.Button
        Me.Button_PILAR_KXKY6 = New System.Windows.Forms.Button
        Me.Button_PILAR_KXKY5 = New System.Windows.Forms.Button
        Me.Button_PILAR_KXKY4 = New System.Windows.Forms.Button
        Me.Button_PILAR_KXKY3 = New System.Windows.Forms.Button
        Me.Button_PILAR_KXKY2 = New System.Windows.Forms.Button
        Me.Button_PILAR_KXKY1 = New System.Windows.Forms.Button
        Me.Label_PILAR_FU = New System.Windows.Forms.Label
        Me.TextBox_PILAR_FU = New System.Windows.Forms.TextBox
        Me.TextBox_PILAR_FY = New System.Windows.Forms.TextBox
        Me.Label_PILAR_FY = New System.Windows.Forms.Label
        Me.TextBox_PILAR_LB = New System.Windows.Forms.TextBox
        Me.Label_PILAR_LB = New System.Windows.Forms.Label
        Me.Label_PILAR_L_LIM_Y = New System.Windows.Forms.Label
        Me.Label_PILAR_L_LIM_Y_RESULTADO = New System.Windows.Forms.Label
        Me.Label_PILAR_L_LIM_X = New System.Windows.Forms.Label
        Me.Label_PILAR_L_LIM_X_RESULTADO = New System.Windows.Forms.Label
        Me.TextBox_PILAR_E = New System.Windows.Forms.TextBox
        Me.Label_PILAR_E = New System.Windows.Forms.Label
        Me.Button_PILAR_CALCULAR = New System.Windows.Forms.Button
        Me.TextBox_PILAR_LY = New System.Windows.Forms.TextBox
        Me.TextBox_PILAR_LX = New System.Windows.Forms.TextBox
        Me.Label_PILAR_LY = New System.Windows.Forms.Label
        Me.Label_PILAR_LX = New System.Windows.Forms.Label
        Me.Label_PILAR_KY_RESULTADO = New System.Windows.Forms.Label
        Me.Label_PILAR_KX_RESULTADO = New System.Windows.Forms.Label
        Me.CheckBox_PILAR_K_RECOMENDADO = New System.Windows.Forms.CheckBox
        Me.CheckBox_PILAR_K_TEORICO = New System.Windows.Forms.CheckBox
        Me.Label_PILAR_COND_APOIO = New System.Windows.Forms.Label
        Me.RadioButton_PILAR_KY = New System.Windows.Forms.RadioButton
        Me.RadioButton_PILAR_KX = New System.Windows.Forms.RadioButton
        Me.Label_PILAR_KX_KY = New System.Windows.Forms.Label
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR = New System.Windows.Forms.ComboBox
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FecharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpcoesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimparToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculoHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculoDiametroFuroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TiranteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tirante1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tirante2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EscoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Escora1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Escora2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrelicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Trelica1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Trelica2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VigaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Viga1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Viga2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PilarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Pilar1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Pilar2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.RichTextBox_CALCULOS = New System.Windows.Forms.RichTextBox
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE = New System.Windows.Forms.Label
        Me.PerfisTableAdapter = New Projeto.PerfilDataSetTableAdapters.PerfisTableAdapter
        Me.Label_TIPO_ACO = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Button_CALCULOS_LIMPAR = New System.Windows.Forms.Button
        Me.Button_CALCULOS_SALVAR = New System.Windows.Forms.Button
        Me.ComboBox_TIPO_ACO = New System.Windows.Forms.ComboBox
        Me.TextBox_Ya1 = New System.Windows.Forms.TextBox
        Me.TextBox_Ya2 = New System.Windows.Forms.TextBox
        Me.PictureBox_PERFIL = New System.Windows.Forms.PictureBox
        Me.Label_PILAR_NRDX_RESULTADO = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_PILAR_MSDX_RESULTADO = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_PILAR_MSDY_RESULTADO = New System.Windows.Forms.Label
        Me.Label_PILAR_MRDY_RESULTADO = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label_PILAR_MRDX_RESULTADO = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_PILAR_NRDY_RESULTADO = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label_PILAR_NRD_RESULTADO = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        CType(Me.DataGridView_PERFIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfilDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPage_TIRANTE.SuspendLayout()
        CType(Me.PictureBox_TIRANTE_PERFIL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_ESCORA.SuspendLayout()
        Me.TabPage_TRELICA.SuspendLayout()
        CType(Me.PictureBox_TRELICA_PERFIL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_VIGA.SuspendLayout()
        Me.TabPage_PILAR.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox_PERFIL, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.DataGridView_PERFIS.Location = New System.Drawing.Point(934, 52)
        Me.DataGridView_PERFIS.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView_PERFIS.Name = "DataGridView_PERFIS"
        Me.DataGridView_PERFIS.ReadOnly = True
        Me.DataGridView_PERFIS.RowTemplate.Height = 24
        Me.DataGridView_PERFIS.Size = New System.Drawing.Size(324, 132)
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
        Me.ListBox_TIPO_ACOES.ItemHeight = 15
        Me.ListBox_TIPO_ACOES.Items.AddRange(New Object() {"Normais", "Especiais", "Excepcionais"})
        Me.ListBox_TIPO_ACOES.Location = New System.Drawing.Point(938, 215)
        Me.ListBox_TIPO_ACOES.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox_TIPO_ACOES.Name = "ListBox_TIPO_ACOES"
        Me.ListBox_TIPO_ACOES.Size = New System.Drawing.Size(114, 49)
        Me.ListBox_TIPO_ACOES.TabIndex = 5
        '
        'Label_TIRANTE_NPX
        '
        Me.Label_TIRANTE_NPX.AutoSize = True
        Me.Label_TIRANTE_NPX.Location = New System.Drawing.Point(8, 96)
        Me.Label_TIRANTE_NPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_NPX.Name = "Label_TIRANTE_NPX"
        Me.Label_TIRANTE_NPX.Size = New System.Drawing.Size(204, 15)
        Me.Label_TIRANTE_NPX.TabIndex = 6
        Me.Label_TIRANTE_NPX.Text = "Numeros de Parafusos em X - NPX:"
        '
        'Label_TIRANTE_NPY
        '
        Me.Label_TIRANTE_NPY.AutoSize = True
        Me.Label_TIRANTE_NPY.Location = New System.Drawing.Point(8, 119)
        Me.Label_TIRANTE_NPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_NPY.Name = "Label_TIRANTE_NPY"
        Me.Label_TIRANTE_NPY.Size = New System.Drawing.Size(203, 15)
        Me.Label_TIRANTE_NPY.TabIndex = 7
        Me.Label_TIRANTE_NPY.Text = "Numeros de Parafusos em Y - NPY:"
        '
        'TextBox_TIRANTE_NPX
        '
        Me.TextBox_TIRANTE_NPX.Location = New System.Drawing.Point(354, 96)
        Me.TextBox_TIRANTE_NPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_NPX.Name = "TextBox_TIRANTE_NPX"
        Me.TextBox_TIRANTE_NPX.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_NPX.TabIndex = 8
        '
        'TextBox_TIRANTE_NPY
        '
        Me.TextBox_TIRANTE_NPY.Location = New System.Drawing.Point(354, 119)
        Me.TextBox_TIRANTE_NPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_NPY.Name = "TextBox_TIRANTE_NPY"
        Me.TextBox_TIRANTE_NPY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_NPY.TabIndex = 9
        '
        'Label_TIRANTE_D_PARAFUSO
        '
        Me.Label_TIRANTE_D_PARAFUSO.AutoSize = True
        Me.Label_TIRANTE_D_PARAFUSO.Location = New System.Drawing.Point(8, 50)
        Me.Label_TIRANTE_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_D_PARAFUSO.Name = "Label_TIRANTE_D_PARAFUSO"
        Me.Label_TIRANTE_D_PARAFUSO.Size = New System.Drawing.Size(147, 15)
        Me.Label_TIRANTE_D_PARAFUSO.TabIndex = 10
        Me.Label_TIRANTE_D_PARAFUSO.Text = "Diametro Parafuso (mm):"
        '
        'TextBox_TIRANTE_D_PARAFUSO
        '
        Me.TextBox_TIRANTE_D_PARAFUSO.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_TIRANTE_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_D_PARAFUSO.Name = "TextBox_TIRANTE_D_PARAFUSO"
        Me.TextBox_TIRANTE_D_PARAFUSO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_D_PARAFUSO.TabIndex = 11
        '
        'Label_TIRANTE_D_FURO
        '
        Me.Label_TIRANTE_D_FURO.AutoSize = True
        Me.Label_TIRANTE_D_FURO.Location = New System.Drawing.Point(8, 73)
        Me.Label_TIRANTE_D_FURO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_D_FURO.Name = "Label_TIRANTE_D_FURO"
        Me.Label_TIRANTE_D_FURO.Size = New System.Drawing.Size(170, 15)
        Me.Label_TIRANTE_D_FURO.TabIndex = 12
        Me.Label_TIRANTE_D_FURO.Text = "Diametro Furo (Dp +0.35 cm):"
        '
        'Label_TIRANTE_D_FURO_RESULTADO
        '
        Me.Label_TIRANTE_D_FURO_RESULTADO.AutoSize = True
        Me.Label_TIRANTE_D_FURO_RESULTADO.Location = New System.Drawing.Point(354, 73)
        Me.Label_TIRANTE_D_FURO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_D_FURO_RESULTADO.Name = "Label_TIRANTE_D_FURO_RESULTADO"
        Me.Label_TIRANTE_D_FURO_RESULTADO.Size = New System.Drawing.Size(0, 15)
        Me.Label_TIRANTE_D_FURO_RESULTADO.TabIndex = 18
        Me.Label_TIRANTE_D_FURO_RESULTADO.Visible = False
        '
        'Label_Ya1
        '
        Me.Label_Ya1.AutoSize = True
        Me.Label_Ya1.Location = New System.Drawing.Point(1125, 218)
        Me.Label_Ya1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Ya1.Name = "Label_Ya1"
        Me.Label_Ya1.Size = New System.Drawing.Size(30, 15)
        Me.Label_Ya1.TabIndex = 19
        Me.Label_Ya1.Text = "Ya1:"
        '
        'Label_Ya2
        '
        Me.Label_Ya2.AutoSize = True
        Me.Label_Ya2.Location = New System.Drawing.Point(1125, 245)
        Me.Label_Ya2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_Ya2.Name = "Label_Ya2"
        Me.Label_Ya2.Size = New System.Drawing.Size(30, 15)
        Me.Label_Ya2.TabIndex = 21
        Me.Label_Ya2.Text = "Ya2:"
        '
        'Label_TIRANTE_FU
        '
        Me.Label_TIRANTE_FU.AutoSize = True
        Me.Label_TIRANTE_FU.Location = New System.Drawing.Point(8, 234)
        Me.Label_TIRANTE_FU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_FU.Name = "Label_TIRANTE_FU"
        Me.Label_TIRANTE_FU.Size = New System.Drawing.Size(230, 15)
        Me.Label_TIRANTE_FU.TabIndex = 26
        Me.Label_TIRANTE_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        '
        'TextBox_TIRANTE_FU
        '
        Me.TextBox_TIRANTE_FU.Location = New System.Drawing.Point(354, 234)
        Me.TextBox_TIRANTE_FU.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_FU.Name = "TextBox_TIRANTE_FU"
        Me.TextBox_TIRANTE_FU.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_FU.TabIndex = 27
        '
        'TextBox_TIRANTE_FY
        '
        Me.TextBox_TIRANTE_FY.Location = New System.Drawing.Point(354, 211)
        Me.TextBox_TIRANTE_FY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_FY.Name = "TextBox_TIRANTE_FY"
        Me.TextBox_TIRANTE_FY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_FY.TabIndex = 28
        '
        'Label_TIRANTE_FY
        '
        Me.Label_TIRANTE_FY.AutoSize = True
        Me.Label_TIRANTE_FY.Location = New System.Drawing.Point(8, 211)
        Me.Label_TIRANTE_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_FY.Name = "Label_TIRANTE_FY"
        Me.Label_TIRANTE_FY.Size = New System.Drawing.Size(254, 15)
        Me.Label_TIRANTE_FY.TabIndex = 29
        Me.Label_TIRANTE_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'TextBox_TIRANTE_DPX
        '
        Me.TextBox_TIRANTE_DPX.Location = New System.Drawing.Point(354, 142)
        Me.TextBox_TIRANTE_DPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_DPX.Name = "TextBox_TIRANTE_DPX"
        Me.TextBox_TIRANTE_DPX.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_DPX.TabIndex = 30
        '
        'Label_TIRANTE_DPX
        '
        Me.Label_TIRANTE_DPX.AutoSize = True
        Me.Label_TIRANTE_DPX.Location = New System.Drawing.Point(8, 142)
        Me.Label_TIRANTE_DPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_DPX.Name = "Label_TIRANTE_DPX"
        Me.Label_TIRANTE_DPX.Size = New System.Drawing.Size(247, 15)
        Me.Label_TIRANTE_DPX.TabIndex = 31
        Me.Label_TIRANTE_DPX.Text = "Distância Entre Parafusos em X - DPX (cm):"
        '
        'Label_TIRANTE_DPY
        '
        Me.Label_TIRANTE_DPY.AutoSize = True
        Me.Label_TIRANTE_DPY.Location = New System.Drawing.Point(8, 165)
        Me.Label_TIRANTE_DPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_DPY.Name = "Label_TIRANTE_DPY"
        Me.Label_TIRANTE_DPY.Size = New System.Drawing.Size(247, 15)
        Me.Label_TIRANTE_DPY.TabIndex = 32
        Me.Label_TIRANTE_DPY.Text = "Distância Entre Parafusos em Y - DPY (cm):"
        '
        'TextBox_TIRANTE_DPY
        '
        Me.TextBox_TIRANTE_DPY.Location = New System.Drawing.Point(354, 165)
        Me.TextBox_TIRANTE_DPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_DPY.Name = "TextBox_TIRANTE_DPY"
        Me.TextBox_TIRANTE_DPY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_DPY.TabIndex = 33
        '
        'Label_TIRANTE_DPB
        '
        Me.Label_TIRANTE_DPB.AutoSize = True
        Me.Label_TIRANTE_DPB.Location = New System.Drawing.Point(8, 188)
        Me.Label_TIRANTE_DPB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_DPB.Name = "Label_TIRANTE_DPB"
        Me.Label_TIRANTE_DPB.Size = New System.Drawing.Size(255, 15)
        Me.Label_TIRANTE_DPB.TabIndex = 34
        Me.Label_TIRANTE_DPB.Text = "Distância dos Parafusos à Borda - DPB (cm):"
        '
        'TextBox_TIRANTE_DPB
        '
        Me.TextBox_TIRANTE_DPB.Location = New System.Drawing.Point(354, 188)
        Me.TextBox_TIRANTE_DPB.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_DPB.Name = "TextBox_TIRANTE_DPB"
        Me.TextBox_TIRANTE_DPB.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_DPB.TabIndex = 35
        '
        'Label_TIRANTE_RESISTENCIA_TRACAO
        '
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.AutoSize = True
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Location = New System.Drawing.Point(8, 523)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Name = "Label_TIRANTE_RESISTENCIA_TRACAO"
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Size = New System.Drawing.Size(229, 16)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.TabIndex = 38
        Me.Label_TIRANTE_RESISTENCIA_TRACAO.Text = "Resistência à Tração - Nsd (KN):"
        '
        'Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO
        '
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.AutoSize = True
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.ForeColor = System.Drawing.Color.Black
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Location = New System.Drawing.Point(243, 523)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Name = "Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO"
        Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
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
        Me.Label_COEFICIENTE_TENSAO.Size = New System.Drawing.Size(99, 15)
        Me.Label_COEFICIENTE_TENSAO.TabIndex = 40
        Me.Label_COEFICIENTE_TENSAO.Text = "(5) Tensão (Cts):"
        Me.Label_COEFICIENTE_TENSAO.Visible = False
        '
        'ListBox_COEFICIENTE_TENSAO
        '
        Me.ListBox_COEFICIENTE_TENSAO.FormattingEnabled = True
        Me.ListBox_COEFICIENTE_TENSAO.ItemHeight = 15
        Me.ListBox_COEFICIENTE_TENSAO.Items.AddRange(New Object() {"Uniforme", "Não Uniforme"})
        Me.ListBox_COEFICIENTE_TENSAO.Location = New System.Drawing.Point(1104, 304)
        Me.ListBox_COEFICIENTE_TENSAO.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox_COEFICIENTE_TENSAO.Name = "ListBox_COEFICIENTE_TENSAO"
        Me.ListBox_COEFICIENTE_TENSAO.Size = New System.Drawing.Size(114, 34)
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
        Me.Label_COMBINACAO_ACOES.Size = New System.Drawing.Size(155, 15)
        Me.Label_COMBINACAO_ACOES.TabIndex = 42
        Me.Label_COMBINACAO_ACOES.Text = "(3) Combinação de Ações:"
        '
        'Label_ESCOLHA_TIPO_PERFIL_TIRANTE
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Name = "Label_ESCOLHA_TIPO_PERFIL_TIRANTE"
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Size = New System.Drawing.Size(160, 15)
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.TabIndex = 43
        Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE.Text = "(1) Escolha o Tipo de Perfil:"
        '
        'TabControl
        '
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
        Me.TabControl.Size = New System.Drawing.Size(500, 617)
        Me.TabControl.TabIndex = 45
        '
        'TabPage_INICIO
        '
        Me.TabPage_INICIO.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_INICIO.Location = New System.Drawing.Point(4, 24)
        Me.TabPage_INICIO.Name = "TabPage_INICIO"
        Me.TabPage_INICIO.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_INICIO.Size = New System.Drawing.Size(492, 589)
        Me.TabPage_INICIO.TabIndex = 5
        Me.TabPage_INICIO.Text = "Início"
        '
        'TabPage_TIRANTE
        '
        Me.TabPage_TIRANTE.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_CARGA_TRACAO)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_CARGA_TRACAO)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_RESULTADOS)
        Me.TabPage_TIRANTE.Controls.Add(Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_ESCOLHA_TIPO_PERFIL_TIRANTE)
        Me.TabPage_TIRANTE.Controls.Add(Me.TextBox_TIRANTE_DPB)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_DPB)
        Me.TabPage_TIRANTE.Controls.Add(Me.Button_TIRANTE_CALCULAR)
        Me.TabPage_TIRANTE.Controls.Add(Me.Label_TIRANTE_RESISTENCIA_TRACAO)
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
        Me.TabPage_TIRANTE.Controls.Add(Me.PictureBox_TIRANTE_PERFIL)
        Me.TabPage_TIRANTE.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage_TIRANTE.ForeColor = System.Drawing.Color.Black
        Me.TabPage_TIRANTE.Location = New System.Drawing.Point(4, 24)
        Me.TabPage_TIRANTE.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_TIRANTE.Name = "TabPage_TIRANTE"
        Me.TabPage_TIRANTE.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage_TIRANTE.Size = New System.Drawing.Size(492, 589)
        Me.TabPage_TIRANTE.TabIndex = 0
        Me.TabPage_TIRANTE.Text = "Tirante"
        '
        'Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO
        '
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(243, 539)
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Name = "Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO"
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.TabIndex = 48
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Visible = False
        '
        'TextBox_TIRANTE_CARGA_TRACAO
        '
        Me.TextBox_TIRANTE_CARGA_TRACAO.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_TIRANTE_CARGA_TRACAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_CARGA_TRACAO.Name = "TextBox_TIRANTE_CARGA_TRACAO"
        Me.TextBox_TIRANTE_CARGA_TRACAO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TIRANTE_CARGA_TRACAO.TabIndex = 47
        '
        'Label_TIRANTE_CARGA_TRACAO
        '
        Me.Label_TIRANTE_CARGA_TRACAO.AutoSize = True
        Me.Label_TIRANTE_CARGA_TRACAO.Location = New System.Drawing.Point(8, 27)
        Me.Label_TIRANTE_CARGA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_CARGA_TRACAO.Name = "Label_TIRANTE_CARGA_TRACAO"
        Me.Label_TIRANTE_CARGA_TRACAO.Size = New System.Drawing.Size(173, 15)
        Me.Label_TIRANTE_CARGA_TRACAO.TabIndex = 46
        Me.Label_TIRANTE_CARGA_TRACAO.Text = "Carga Solicitante Tração (KN):"
        '
        'Label_TIRANTE_RESULTADOS
        '
        Me.Label_TIRANTE_RESULTADOS.AutoSize = True
        Me.Label_TIRANTE_RESULTADOS.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIRANTE_RESULTADOS.Location = New System.Drawing.Point(8, 539)
        Me.Label_TIRANTE_RESULTADOS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_RESULTADOS.Name = "Label_TIRANTE_RESULTADOS"
        Me.Label_TIRANTE_RESULTADOS.Size = New System.Drawing.Size(91, 16)
        Me.Label_TIRANTE_RESULTADOS.TabIndex = 45
        Me.Label_TIRANTE_RESULTADOS.Text = "Resultados:"
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Items.AddRange(New Object() {"Cantoneira Abas Iguais", "Perfil U"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Size = New System.Drawing.Size(228, 23)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.TabIndex = 44
        '
        'PictureBox_TIRANTE_PERFIL
        '
        Me.PictureBox_TIRANTE_PERFIL.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox_TIRANTE_PERFIL.Image = CType(resources.GetObject("PictureBox_TIRANTE_PERFIL.Image"), System.Drawing.Image)
        Me.PictureBox_TIRANTE_PERFIL.Location = New System.Drawing.Point(246, 384)
        Me.PictureBox_TIRANTE_PERFIL.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox_TIRANTE_PERFIL.Name = "PictureBox_TIRANTE_PERFIL"
        Me.PictureBox_TIRANTE_PERFIL.Size = New System.Drawing.Size(214, 123)
        Me.PictureBox_TIRANTE_PERFIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_TIRANTE_PERFIL.TabIndex = 49
        Me.PictureBox_TIRANTE_PERFIL.TabStop = False
        '
        'TabPage_ESCORA
        '
        Me.TabPage_ESCORA.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_ESCORA.Controls.Add(Me.TextBox_ESCORA_K_RESULTADO)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_RESULTADOS)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_RESISTENCIA_COMPRESSAO)
        Me.TabPage_ESCORA.Controls.Add(Me.TextBox_ESCORA_CARGA_COMPRESSAO)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_CARGA_COMPRESSAO)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_L_LIM)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_L_LIM_RESULTADO)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_K)
        Me.TabPage_ESCORA.Controls.Add(Me.TextBox_ESCORA_FY)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_FY)
        Me.TabPage_ESCORA.Controls.Add(Me.TextBox_ESCORA_E)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_E)
        Me.TabPage_ESCORA.Controls.Add(Me.TextBox_ESCORA_L)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCORA_L)
        Me.TabPage_ESCORA.Controls.Add(Me.Button_ESCORA_CALCULAR)
        Me.TabPage_ESCORA.Controls.Add(Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA)
        Me.TabPage_ESCORA.Controls.Add(Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA)
        Me.TabPage_ESCORA.ForeColor = System.Drawing.Color.Black
        Me.TabPage_ESCORA.Location = New System.Drawing.Point(4, 24)
        Me.TabPage_ESCORA.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_ESCORA.Name = "TabPage_ESCORA"
        Me.TabPage_ESCORA.Size = New System.Drawing.Size(492, 589)
        Me.TabPage_ESCORA.TabIndex = 4
        Me.TabPage_ESCORA.Text = "Escora"
        '
        'TextBox_ESCORA_K_RESULTADO
        '
        Me.TextBox_ESCORA_K_RESULTADO.Location = New System.Drawing.Point(354, 142)
        Me.TextBox_ESCORA_K_RESULTADO.Name = "TextBox_ESCORA_K_RESULTADO"
        Me.TextBox_ESCORA_K_RESULTADO.ReadOnly = True
        Me.TextBox_ESCORA_K_RESULTADO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_ESCORA_K_RESULTADO.TabIndex = 111
        Me.TextBox_ESCORA_K_RESULTADO.Text = "1"
        '
        'Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO
        '
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(243, 539)
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Name = "Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO"
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.TabIndex = 110
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO
        '
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.AutoSize = True
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Location = New System.Drawing.Point(243, 523)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Name = "Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO"
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.TabIndex = 109
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = "Resultado"
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = False
        '
        'Label_ESCORA_RESULTADOS
        '
        Me.Label_ESCORA_RESULTADOS.AutoSize = True
        Me.Label_ESCORA_RESULTADOS.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_RESULTADOS.Location = New System.Drawing.Point(8, 539)
        Me.Label_ESCORA_RESULTADOS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_RESULTADOS.Name = "Label_ESCORA_RESULTADOS"
        Me.Label_ESCORA_RESULTADOS.Size = New System.Drawing.Size(91, 16)
        Me.Label_ESCORA_RESULTADOS.TabIndex = 104
        Me.Label_ESCORA_RESULTADOS.Text = "Resultados:"
        '
        'Label_ESCORA_RESISTENCIA_COMPRESSAO
        '
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.AutoSize = True
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Location = New System.Drawing.Point(8, 523)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Name = "Label_ESCORA_RESISTENCIA_COMPRESSAO"
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Size = New System.Drawing.Size(271, 16)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.TabIndex = 103
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Text = "Resistência à Compressão - Nsd (KN):"
        '
        'TextBox_ESCORA_CARGA_COMPRESSAO
        '
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Name = "TextBox_ESCORA_CARGA_COMPRESSAO"
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.TabIndex = 98
        '
        'Label_ESCORA_CARGA_COMPRESSAO
        '
        Me.Label_ESCORA_CARGA_COMPRESSAO.AutoSize = True
        Me.Label_ESCORA_CARGA_COMPRESSAO.Location = New System.Drawing.Point(8, 27)
        Me.Label_ESCORA_CARGA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_CARGA_COMPRESSAO.Name = "Label_ESCORA_CARGA_COMPRESSAO"
        Me.Label_ESCORA_CARGA_COMPRESSAO.Size = New System.Drawing.Size(208, 15)
        Me.Label_ESCORA_CARGA_COMPRESSAO.TabIndex = 97
        Me.Label_ESCORA_CARGA_COMPRESSAO.Text = "Carga Solicitante Compressão (KN):"
        '
        'Label_ESCORA_L_LIM
        '
        Me.Label_ESCORA_L_LIM.AutoSize = True
        Me.Label_ESCORA_L_LIM.Location = New System.Drawing.Point(8, 73)
        Me.Label_ESCORA_L_LIM.Name = "Label_ESCORA_L_LIM"
        Me.Label_ESCORA_L_LIM.Size = New System.Drawing.Size(185, 15)
        Me.Label_ESCORA_L_LIM.TabIndex = 89
        Me.Label_ESCORA_L_LIM.Text = "Comprimento Limite - Llim (cm):"
        '
        'Label_ESCORA_L_LIM_RESULTADO
        '
        Me.Label_ESCORA_L_LIM_RESULTADO.AutoSize = True
        Me.Label_ESCORA_L_LIM_RESULTADO.Location = New System.Drawing.Point(354, 73)
        Me.Label_ESCORA_L_LIM_RESULTADO.Name = "Label_ESCORA_L_LIM_RESULTADO"
        Me.Label_ESCORA_L_LIM_RESULTADO.Size = New System.Drawing.Size(0, 15)
        Me.Label_ESCORA_L_LIM_RESULTADO.TabIndex = 90
        '
        'Label_ESCORA_K
        '
        Me.Label_ESCORA_K.AutoSize = True
        Me.Label_ESCORA_K.Location = New System.Drawing.Point(8, 142)
        Me.Label_ESCORA_K.Name = "Label_ESCORA_K"
        Me.Label_ESCORA_K.Size = New System.Drawing.Size(237, 15)
        Me.Label_ESCORA_K.TabIndex = 95
        Me.Label_ESCORA_K.Text = "Coeficiente de Flambagem por Flexão - K:"
        '
        'TextBox_ESCORA_FY
        '
        Me.TextBox_ESCORA_FY.Location = New System.Drawing.Point(354, 119)
        Me.TextBox_ESCORA_FY.Name = "TextBox_ESCORA_FY"
        Me.TextBox_ESCORA_FY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_ESCORA_FY.TabIndex = 94
        '
        'Label_ESCORA_FY
        '
        Me.Label_ESCORA_FY.AutoSize = True
        Me.Label_ESCORA_FY.Location = New System.Drawing.Point(8, 119)
        Me.Label_ESCORA_FY.Name = "Label_ESCORA_FY"
        Me.Label_ESCORA_FY.Size = New System.Drawing.Size(254, 15)
        Me.Label_ESCORA_FY.TabIndex = 93
        Me.Label_ESCORA_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'TextBox_ESCORA_E
        '
        Me.TextBox_ESCORA_E.Location = New System.Drawing.Point(354, 96)
        Me.TextBox_ESCORA_E.Name = "TextBox_ESCORA_E"
        Me.TextBox_ESCORA_E.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_ESCORA_E.TabIndex = 92
        '
        'Label_ESCORA_E
        '
        Me.Label_ESCORA_E.AutoSize = True
        Me.Label_ESCORA_E.Location = New System.Drawing.Point(8, 96)
        Me.Label_ESCORA_E.Name = "Label_ESCORA_E"
        Me.Label_ESCORA_E.Size = New System.Drawing.Size(208, 15)
        Me.Label_ESCORA_E.TabIndex = 91
        Me.Label_ESCORA_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        '
        'TextBox_ESCORA_L
        '
        Me.TextBox_ESCORA_L.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_ESCORA_L.Name = "TextBox_ESCORA_L"
        Me.TextBox_ESCORA_L.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_ESCORA_L.TabIndex = 88
        '
        'Label_ESCORA_L
        '
        Me.Label_ESCORA_L.AutoSize = True
        Me.Label_ESCORA_L.Location = New System.Drawing.Point(8, 50)
        Me.Label_ESCORA_L.Name = "Label_ESCORA_L"
        Me.Label_ESCORA_L.Size = New System.Drawing.Size(131, 15)
        Me.Label_ESCORA_L.TabIndex = 87
        Me.Label_ESCORA_L.Text = "Comprimento - L (cm):"
        '
        'Button_ESCORA_CALCULAR
        '
        Me.Button_ESCORA_CALCULAR.Location = New System.Drawing.Point(43, 415)
        Me.Button_ESCORA_CALCULAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_ESCORA_CALCULAR.Name = "Button_ESCORA_CALCULAR"
        Me.Button_ESCORA_CALCULAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_ESCORA_CALCULAR.TabIndex = 86
        Me.Button_ESCORA_CALCULAR.Text = "CALCULAR"
        Me.Button_ESCORA_CALCULAR.UseVisualStyleBackColor = True
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Items.AddRange(New Object() {"Cantoneira Abas Iguais", "Perfil U", "Perfil I", "Perfil W Tipo I", "Perfil W Tipo HP", "Perfil W Tipo H", "Perfil CS", "Perfil CVS", "Perfil VS", "Custom Perfil I Soldado"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Size = New System.Drawing.Size(228, 23)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.TabIndex = 46
        '
        'Label_ESCOLHA_TIPO_PERFIL_ESCORA
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Name = "Label_ESCOLHA_TIPO_PERFIL_ESCORA"
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Size = New System.Drawing.Size(160, 15)
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.TabIndex = 45
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Text = "(1) Escolha o Tipo de Perfil:"
        '
        'TabPage_TRELICA
        '
        Me.TabPage_TRELICA.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_K_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_COMPRESSAO_VALIDACAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_RESISTENCIA_COMPRESSAO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_CARGA_COMPRESSAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_MAXIMA_COMPRESSAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_L_LIM)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_L_LIM_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_K)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_E)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_E)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_L)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_L)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_CARGA_TRACAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_MAXIMA_TRACAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_TRACAO_VALIDACAO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_DPB)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_DPB)
        Me.TabPage_TRELICA.Controls.Add(Me.Button_TRELICA_CALCULAR)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_RESISTENCIA_TRACAO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_DPY)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_D_PARAFUSO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_NPY)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_FU)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_DPY)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_FY)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_NPX)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_FU)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_NPX)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_FY)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_DPX)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_D_FURO_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_NPY)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_D_FURO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_D_PARAFUSO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_DPX)
        Me.TabPage_TRELICA.Controls.Add(Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA)
        Me.TabPage_TRELICA.Controls.Add(Me.PictureBox_TRELICA_PERFIL)
        Me.TabPage_TRELICA.ForeColor = System.Drawing.Color.Black
        Me.TabPage_TRELICA.Location = New System.Drawing.Point(4, 24)
        Me.TabPage_TRELICA.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_TRELICA.Name = "TabPage_TRELICA"
        Me.TabPage_TRELICA.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage_TRELICA.Size = New System.Drawing.Size(492, 589)
        Me.TabPage_TRELICA.TabIndex = 1
        Me.TabPage_TRELICA.Text = "Treliça"
        '
        'TextBox_TRELICA_K_RESULTADO
        '
        Me.TextBox_TRELICA_K_RESULTADO.Location = New System.Drawing.Point(354, 326)
        Me.TextBox_TRELICA_K_RESULTADO.Name = "TextBox_TRELICA_K_RESULTADO"
        Me.TextBox_TRELICA_K_RESULTADO.ReadOnly = True
        Me.TextBox_TRELICA_K_RESULTADO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_K_RESULTADO.TabIndex = 116
        Me.TextBox_TRELICA_K_RESULTADO.Text = "1"
        '
        'Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO
        '
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(243, 571)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Name = "Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO"
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.TabIndex = 114
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO
        '
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Location = New System.Drawing.Point(243, 555)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Name = "Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO"
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.TabIndex = 113
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = False
        '
        'Label_TRELICA_COMPRESSAO_VALIDACAO
        '
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.AutoSize = True
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Location = New System.Drawing.Point(8, 571)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Name = "Label_TRELICA_COMPRESSAO_VALIDACAO"
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Size = New System.Drawing.Size(91, 16)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.TabIndex = 112
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Text = "Resultados:"
        '
        'Label_TRELICA_RESISTENCIA_COMPRESSAO
        '
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Location = New System.Drawing.Point(8, 555)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Name = "Label_TRELICA_RESISTENCIA_COMPRESSAO"
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Size = New System.Drawing.Size(271, 16)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.TabIndex = 111
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Text = "Resistência à Compressão - Nsd (KN):"
        '
        'TextBox_TRELICA_CARGA_COMPRESSAO
        '
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Name = "TextBox_TRELICA_CARGA_COMPRESSAO"
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.TabIndex = 110
        '
        'Label_TRELICA_MAXIMA_COMPRESSAO
        '
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.AutoSize = True
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Location = New System.Drawing.Point(8, 50)
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Name = "Label_TRELICA_MAXIMA_COMPRESSAO"
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Size = New System.Drawing.Size(208, 15)
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.TabIndex = 109
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Text = "Carga Solicitante Compressão (KN):"
        '
        'Label_TRELICA_L_LIM
        '
        Me.Label_TRELICA_L_LIM.AutoSize = True
        Me.Label_TRELICA_L_LIM.Location = New System.Drawing.Point(8, 303)
        Me.Label_TRELICA_L_LIM.Name = "Label_TRELICA_L_LIM"
        Me.Label_TRELICA_L_LIM.Size = New System.Drawing.Size(185, 15)
        Me.Label_TRELICA_L_LIM.TabIndex = 101
        Me.Label_TRELICA_L_LIM.Text = "Comprimento Limite - Llim (cm):"
        '
        'Label_TRELICA_L_LIM_RESULTADO
        '
        Me.Label_TRELICA_L_LIM_RESULTADO.AutoSize = True
        Me.Label_TRELICA_L_LIM_RESULTADO.Location = New System.Drawing.Point(354, 303)
        Me.Label_TRELICA_L_LIM_RESULTADO.Name = "Label_TRELICA_L_LIM_RESULTADO"
        Me.Label_TRELICA_L_LIM_RESULTADO.Size = New System.Drawing.Size(0, 15)
        Me.Label_TRELICA_L_LIM_RESULTADO.TabIndex = 102
        '
        'Label_TRELICA_K
        '
        Me.Label_TRELICA_K.AutoSize = True
        Me.Label_TRELICA_K.Location = New System.Drawing.Point(8, 326)
        Me.Label_TRELICA_K.Name = "Label_TRELICA_K"
        Me.Label_TRELICA_K.Size = New System.Drawing.Size(237, 15)
        Me.Label_TRELICA_K.TabIndex = 107
        Me.Label_TRELICA_K.Text = "Coeficiente de Flambagem por Flexão - K:"
        '
        'TextBox_TRELICA_E
        '
        Me.TextBox_TRELICA_E.Location = New System.Drawing.Point(354, 349)
        Me.TextBox_TRELICA_E.Name = "TextBox_TRELICA_E"
        Me.TextBox_TRELICA_E.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_E.TabIndex = 104
        '
        'Label_TRELICA_E
        '
        Me.Label_TRELICA_E.AutoSize = True
        Me.Label_TRELICA_E.Location = New System.Drawing.Point(8, 349)
        Me.Label_TRELICA_E.Name = "Label_TRELICA_E"
        Me.Label_TRELICA_E.Size = New System.Drawing.Size(208, 15)
        Me.Label_TRELICA_E.TabIndex = 103
        Me.Label_TRELICA_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        '
        'TextBox_TRELICA_L
        '
        Me.TextBox_TRELICA_L.Location = New System.Drawing.Point(354, 280)
        Me.TextBox_TRELICA_L.Name = "TextBox_TRELICA_L"
        Me.TextBox_TRELICA_L.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_L.TabIndex = 100
        '
        'Label_TRELICA_L
        '
        Me.Label_TRELICA_L.AutoSize = True
        Me.Label_TRELICA_L.Location = New System.Drawing.Point(8, 280)
        Me.Label_TRELICA_L.Name = "Label_TRELICA_L"
        Me.Label_TRELICA_L.Size = New System.Drawing.Size(131, 15)
        Me.Label_TRELICA_L.TabIndex = 99
        Me.Label_TRELICA_L.Text = "Comprimento - L (cm):"
        '
        'Label_TRELICA_TRACAO_VALIDACAO_RESULTADO
        '
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(243, 539)
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Name = "Label_TRELICA_TRACAO_VALIDACAO_RESULTADO"
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.TabIndex = 73
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Visible = False
        '
        'TextBox_TRELICA_CARGA_TRACAO
        '
        Me.TextBox_TRELICA_CARGA_TRACAO.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_TRELICA_CARGA_TRACAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_CARGA_TRACAO.Name = "TextBox_TRELICA_CARGA_TRACAO"
        Me.TextBox_TRELICA_CARGA_TRACAO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_CARGA_TRACAO.TabIndex = 72
        '
        'Label_TRELICA_MAXIMA_TRACAO
        '
        Me.Label_TRELICA_MAXIMA_TRACAO.AutoSize = True
        Me.Label_TRELICA_MAXIMA_TRACAO.Location = New System.Drawing.Point(8, 27)
        Me.Label_TRELICA_MAXIMA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_MAXIMA_TRACAO.Name = "Label_TRELICA_MAXIMA_TRACAO"
        Me.Label_TRELICA_MAXIMA_TRACAO.Size = New System.Drawing.Size(173, 15)
        Me.Label_TRELICA_MAXIMA_TRACAO.TabIndex = 71
        Me.Label_TRELICA_MAXIMA_TRACAO.Text = "Carga Solicitante Tração (KN):"
        '
        'Label_TRELICA_TRACAO_VALIDACAO
        '
        Me.Label_TRELICA_TRACAO_VALIDACAO.AutoSize = True
        Me.Label_TRELICA_TRACAO_VALIDACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_TRACAO_VALIDACAO.Location = New System.Drawing.Point(8, 539)
        Me.Label_TRELICA_TRACAO_VALIDACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_TRACAO_VALIDACAO.Name = "Label_TRELICA_TRACAO_VALIDACAO"
        Me.Label_TRELICA_TRACAO_VALIDACAO.Size = New System.Drawing.Size(91, 16)
        Me.Label_TRELICA_TRACAO_VALIDACAO.TabIndex = 70
        Me.Label_TRELICA_TRACAO_VALIDACAO.Text = "Resultados:"
        '
        'TextBox_TRELICA_DPB
        '
        Me.TextBox_TRELICA_DPB.Location = New System.Drawing.Point(354, 211)
        Me.TextBox_TRELICA_DPB.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_DPB.Name = "TextBox_TRELICA_DPB"
        Me.TextBox_TRELICA_DPB.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_DPB.TabIndex = 67
        '
        'Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO
        '
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Location = New System.Drawing.Point(243, 523)
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Name = "Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO"
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.TabIndex = 69
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Visible = False
        '
        'Label_TRELICA_DPB
        '
        Me.Label_TRELICA_DPB.AutoSize = True
        Me.Label_TRELICA_DPB.Location = New System.Drawing.Point(8, 211)
        Me.Label_TRELICA_DPB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_DPB.Name = "Label_TRELICA_DPB"
        Me.Label_TRELICA_DPB.Size = New System.Drawing.Size(255, 15)
        Me.Label_TRELICA_DPB.TabIndex = 66
        Me.Label_TRELICA_DPB.Text = "Distância dos Parafusos à Borda - DPB (cm):"
        '
        'Button_TRELICA_CALCULAR
        '
        Me.Button_TRELICA_CALCULAR.Location = New System.Drawing.Point(43, 415)
        Me.Button_TRELICA_CALCULAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_TRELICA_CALCULAR.Name = "Button_TRELICA_CALCULAR"
        Me.Button_TRELICA_CALCULAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_TRELICA_CALCULAR.TabIndex = 49
        Me.Button_TRELICA_CALCULAR.Text = "CALCULAR"
        Me.Button_TRELICA_CALCULAR.UseVisualStyleBackColor = True
        '
        'Label_TRELICA_RESISTENCIA_TRACAO
        '
        Me.Label_TRELICA_RESISTENCIA_TRACAO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Location = New System.Drawing.Point(8, 523)
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Name = "Label_TRELICA_RESISTENCIA_TRACAO"
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Size = New System.Drawing.Size(229, 16)
        Me.Label_TRELICA_RESISTENCIA_TRACAO.TabIndex = 68
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Text = "Resistência à Tração - Nsd (KN):"
        '
        'TextBox_TRELICA_DPY
        '
        Me.TextBox_TRELICA_DPY.Location = New System.Drawing.Point(354, 188)
        Me.TextBox_TRELICA_DPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_DPY.Name = "TextBox_TRELICA_DPY"
        Me.TextBox_TRELICA_DPY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_DPY.TabIndex = 65
        '
        'Label_TRELICA_D_PARAFUSO
        '
        Me.Label_TRELICA_D_PARAFUSO.AutoSize = True
        Me.Label_TRELICA_D_PARAFUSO.Location = New System.Drawing.Point(8, 73)
        Me.Label_TRELICA_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_D_PARAFUSO.Name = "Label_TRELICA_D_PARAFUSO"
        Me.Label_TRELICA_D_PARAFUSO.Size = New System.Drawing.Size(142, 15)
        Me.Label_TRELICA_D_PARAFUSO.TabIndex = 54
        Me.Label_TRELICA_D_PARAFUSO.Text = "Diametro Parafuso (cm):"
        '
        'Label_TRELICA_NPY
        '
        Me.Label_TRELICA_NPY.AutoSize = True
        Me.Label_TRELICA_NPY.Location = New System.Drawing.Point(8, 142)
        Me.Label_TRELICA_NPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_NPY.Name = "Label_TRELICA_NPY"
        Me.Label_TRELICA_NPY.Size = New System.Drawing.Size(203, 15)
        Me.Label_TRELICA_NPY.TabIndex = 51
        Me.Label_TRELICA_NPY.Text = "Numeros de Parafusos em Y - NPY:"
        '
        'Label_TRELICA_FU
        '
        Me.Label_TRELICA_FU.AutoSize = True
        Me.Label_TRELICA_FU.Location = New System.Drawing.Point(8, 257)
        Me.Label_TRELICA_FU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_FU.Name = "Label_TRELICA_FU"
        Me.Label_TRELICA_FU.Size = New System.Drawing.Size(230, 15)
        Me.Label_TRELICA_FU.TabIndex = 58
        Me.Label_TRELICA_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        '
        'Label_TRELICA_DPY
        '
        Me.Label_TRELICA_DPY.AutoSize = True
        Me.Label_TRELICA_DPY.Location = New System.Drawing.Point(8, 188)
        Me.Label_TRELICA_DPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_DPY.Name = "Label_TRELICA_DPY"
        Me.Label_TRELICA_DPY.Size = New System.Drawing.Size(247, 15)
        Me.Label_TRELICA_DPY.TabIndex = 64
        Me.Label_TRELICA_DPY.Text = "Distância Entre Parafusos em Y - DPY (cm):"
        '
        'TextBox_TRELICA_FY
        '
        Me.TextBox_TRELICA_FY.Location = New System.Drawing.Point(354, 234)
        Me.TextBox_TRELICA_FY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_FY.Name = "TextBox_TRELICA_FY"
        Me.TextBox_TRELICA_FY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_FY.TabIndex = 60
        '
        'TextBox_TRELICA_NPX
        '
        Me.TextBox_TRELICA_NPX.Location = New System.Drawing.Point(354, 119)
        Me.TextBox_TRELICA_NPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_NPX.Name = "TextBox_TRELICA_NPX"
        Me.TextBox_TRELICA_NPX.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_NPX.TabIndex = 52
        '
        'TextBox_TRELICA_FU
        '
        Me.TextBox_TRELICA_FU.Location = New System.Drawing.Point(354, 257)
        Me.TextBox_TRELICA_FU.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_FU.Name = "TextBox_TRELICA_FU"
        Me.TextBox_TRELICA_FU.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_FU.TabIndex = 59
        '
        'Label_TRELICA_NPX
        '
        Me.Label_TRELICA_NPX.AutoSize = True
        Me.Label_TRELICA_NPX.Location = New System.Drawing.Point(8, 119)
        Me.Label_TRELICA_NPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_NPX.Name = "Label_TRELICA_NPX"
        Me.Label_TRELICA_NPX.Size = New System.Drawing.Size(204, 15)
        Me.Label_TRELICA_NPX.TabIndex = 50
        Me.Label_TRELICA_NPX.Text = "Numeros de Parafusos em X - NPX:"
        '
        'Label_TRELICA_FY
        '
        Me.Label_TRELICA_FY.AutoSize = True
        Me.Label_TRELICA_FY.Location = New System.Drawing.Point(8, 234)
        Me.Label_TRELICA_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_FY.Name = "Label_TRELICA_FY"
        Me.Label_TRELICA_FY.Size = New System.Drawing.Size(254, 15)
        Me.Label_TRELICA_FY.TabIndex = 61
        Me.Label_TRELICA_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'Label_TRELICA_DPX
        '
        Me.Label_TRELICA_DPX.AutoSize = True
        Me.Label_TRELICA_DPX.Location = New System.Drawing.Point(8, 165)
        Me.Label_TRELICA_DPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_DPX.Name = "Label_TRELICA_DPX"
        Me.Label_TRELICA_DPX.Size = New System.Drawing.Size(247, 15)
        Me.Label_TRELICA_DPX.TabIndex = 63
        Me.Label_TRELICA_DPX.Text = "Distância Entre Parafusos em X - DPX (cm):"
        '
        'Label_TRELICA_D_FURO_RESULTADO
        '
        Me.Label_TRELICA_D_FURO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_D_FURO_RESULTADO.Location = New System.Drawing.Point(354, 96)
        Me.Label_TRELICA_D_FURO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_D_FURO_RESULTADO.Name = "Label_TRELICA_D_FURO_RESULTADO"
        Me.Label_TRELICA_D_FURO_RESULTADO.Size = New System.Drawing.Size(64, 15)
        Me.Label_TRELICA_D_FURO_RESULTADO.TabIndex = 57
        Me.Label_TRELICA_D_FURO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_D_FURO_RESULTADO.Visible = False
        '
        'TextBox_TRELICA_NPY
        '
        Me.TextBox_TRELICA_NPY.Location = New System.Drawing.Point(354, 142)
        Me.TextBox_TRELICA_NPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_NPY.Name = "TextBox_TRELICA_NPY"
        Me.TextBox_TRELICA_NPY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_NPY.TabIndex = 53
        '
        'Label_TRELICA_D_FURO
        '
        Me.Label_TRELICA_D_FURO.AutoSize = True
        Me.Label_TRELICA_D_FURO.Location = New System.Drawing.Point(8, 96)
        Me.Label_TRELICA_D_FURO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_D_FURO.Name = "Label_TRELICA_D_FURO"
        Me.Label_TRELICA_D_FURO.Size = New System.Drawing.Size(173, 15)
        Me.Label_TRELICA_D_FURO.TabIndex = 56
        Me.Label_TRELICA_D_FURO.Text = "Diametro Furo (Dp + 0.35 cm):"
        '
        'TextBox_TRELICA_D_PARAFUSO
        '
        Me.TextBox_TRELICA_D_PARAFUSO.Location = New System.Drawing.Point(354, 73)
        Me.TextBox_TRELICA_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_D_PARAFUSO.Name = "TextBox_TRELICA_D_PARAFUSO"
        Me.TextBox_TRELICA_D_PARAFUSO.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_D_PARAFUSO.TabIndex = 55
        '
        'TextBox_TRELICA_DPX
        '
        Me.TextBox_TRELICA_DPX.Location = New System.Drawing.Point(354, 165)
        Me.TextBox_TRELICA_DPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_DPX.Name = "TextBox_TRELICA_DPX"
        Me.TextBox_TRELICA_DPX.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_TRELICA_DPX.TabIndex = 62
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Items.AddRange(New Object() {"Cantoneira Abas Iguais", "Perfil U"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Size = New System.Drawing.Size(228, 23)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.TabIndex = 46
        '
        'Label_ESCOLHA_TIPO_PERFIL_TRELICA
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Name = "Label_ESCOLHA_TIPO_PERFIL_TRELICA"
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Size = New System.Drawing.Size(160, 15)
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.TabIndex = 45
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Text = "(1) Escolha o Tipo de Perfil:"
        '
        'PictureBox_TRELICA_PERFIL
        '
        Me.PictureBox_TRELICA_PERFIL.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox_TRELICA_PERFIL.Image = CType(resources.GetObject("PictureBox_TRELICA_PERFIL.Image"), System.Drawing.Image)
        Me.PictureBox_TRELICA_PERFIL.Location = New System.Drawing.Point(246, 384)
        Me.PictureBox_TRELICA_PERFIL.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox_TRELICA_PERFIL.Name = "PictureBox_TRELICA_PERFIL"
        Me.PictureBox_TRELICA_PERFIL.Size = New System.Drawing.Size(214, 123)
        Me.PictureBox_TRELICA_PERFIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_TRELICA_PERFIL.TabIndex = 115
        Me.PictureBox_TRELICA_PERFIL.TabStop = False
        '
        'TabPage_VIGA
        '
        Me.TabPage_VIGA.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_MOMENTO_VALIDACAO)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_MOMENTO_RESISTENTE)
        Me.TabPage_VIGA.Controls.Add(Me.Label8)
        Me.TabPage_VIGA.Controls.Add(Me.TextBox_VIGA_DIST_ENRIJECEDORES)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_DIST_ENRIJECEDORES)
        Me.TabPage_VIGA.Controls.Add(Me.ListBox_VIGA_ENRIJECEDORES)
        Me.TabPage_VIGA.Controls.Add(Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_DESLOCAMENTO_LIMITE)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_CARREGAMENTOS)
        Me.TabPage_VIGA.Controls.Add(Me.ListBox_VIGA_CARREGAMENTOS)
        Me.TabPage_VIGA.Controls.Add(Me.CheckBox_VIGA_CONTENCAO_LATERAL)
        Me.TabPage_VIGA.Controls.Add(Me.TextBox_VIGA_LB)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_LB)
        Me.TabPage_VIGA.Controls.Add(Me.TextBox_VIGA_E)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_E)
        Me.TabPage_VIGA.Controls.Add(Me.Button_VIGA_CALCULAR)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_FU)
        Me.TabPage_VIGA.Controls.Add(Me.TextBox_VIGA_FU)
        Me.TabPage_VIGA.Controls.Add(Me.TextBox_VIGA_FY)
        Me.TabPage_VIGA.Controls.Add(Me.Label_VIGA_FY)
        Me.TabPage_VIGA.Controls.Add(Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA)
        Me.TabPage_VIGA.Controls.Add(Me.Label_ESCOLHA_TIPO_PERFIL_VIGA)
        Me.TabPage_VIGA.ForeColor = System.Drawing.Color.Black
        Me.TabPage_VIGA.Location = New System.Drawing.Point(4, 24)
        Me.TabPage_VIGA.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_VIGA.Name = "TabPage_VIGA"
        Me.TabPage_VIGA.Size = New System.Drawing.Size(492, 589)
        Me.TabPage_VIGA.TabIndex = 3
        Me.TabPage_VIGA.Text = "Viga"
        '
        'Label_VIGA_MOMENTO_VALIDACAO_RESULTADO
        '
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(309, 539)
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Name = "Label_VIGA_MOMENTO_VALIDACAO_RESULTADO"
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.TabIndex = 181
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_VIGA_MOMENTO_RESISTENTE_RESULTADO
        '
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.AutoSize = True
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Location = New System.Drawing.Point(309, 523)
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Name = "Label_VIGA_MOMENTO_RESISTENTE_RESULTADO"
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.TabIndex = 180
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Text = "Resultado"
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Visible = False
        '
        'Label_VIGA_MOMENTO_VALIDACAO
        '
        Me.Label_VIGA_MOMENTO_VALIDACAO.AutoSize = True
        Me.Label_VIGA_MOMENTO_VALIDACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_VALIDACAO.Location = New System.Drawing.Point(8, 539)
        Me.Label_VIGA_MOMENTO_VALIDACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_VALIDACAO.Name = "Label_VIGA_MOMENTO_VALIDACAO"
        Me.Label_VIGA_MOMENTO_VALIDACAO.Size = New System.Drawing.Size(91, 16)
        Me.Label_VIGA_MOMENTO_VALIDACAO.TabIndex = 179
        Me.Label_VIGA_MOMENTO_VALIDACAO.Text = "Resultados:"
        '
        'Label_VIGA_MOMENTO_RESISTENTE
        '
        Me.Label_VIGA_MOMENTO_RESISTENTE.AutoSize = True
        Me.Label_VIGA_MOMENTO_RESISTENTE.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_RESISTENTE.Location = New System.Drawing.Point(8, 523)
        Me.Label_VIGA_MOMENTO_RESISTENTE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_RESISTENTE.Name = "Label_VIGA_MOMENTO_RESISTENTE"
        Me.Label_VIGA_MOMENTO_RESISTENTE.Size = New System.Drawing.Size(297, 16)
        Me.Label_VIGA_MOMENTO_RESISTENTE.TabIndex = 178
        Me.Label_VIGA_MOMENTO_RESISTENTE.Text = "Momento Fletor Resistente - Msd (KN.m):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 257)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 15)
        Me.Label8.TabIndex = 177
        Me.Label8.Text = "Enrijecedores:"
        '
        'TextBox_VIGA_DIST_ENRIJECEDORES
        '
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Location = New System.Drawing.Point(354, 303)
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Name = "TextBox_VIGA_DIST_ENRIJECEDORES"
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.TabIndex = 176
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Visible = False
        '
        'Label_VIGA_DIST_ENRIJECEDORES
        '
        Me.Label_VIGA_DIST_ENRIJECEDORES.AutoSize = True
        Me.Label_VIGA_DIST_ENRIJECEDORES.Location = New System.Drawing.Point(8, 303)
        Me.Label_VIGA_DIST_ENRIJECEDORES.Name = "Label_VIGA_DIST_ENRIJECEDORES"
        Me.Label_VIGA_DIST_ENRIJECEDORES.Size = New System.Drawing.Size(219, 15)
        Me.Label_VIGA_DIST_ENRIJECEDORES.TabIndex = 175
        Me.Label_VIGA_DIST_ENRIJECEDORES.Text = "Distancia Entre Enrijecedores - a (cm):"
        Me.Label_VIGA_DIST_ENRIJECEDORES.Visible = False
        '
        'ListBox_VIGA_ENRIJECEDORES
        '
        Me.ListBox_VIGA_ENRIJECEDORES.FormattingEnabled = True
        Me.ListBox_VIGA_ENRIJECEDORES.ItemHeight = 15
        Me.ListBox_VIGA_ENRIJECEDORES.Items.AddRange(New Object() {"Sem Enrijecedores", "Com Enrijecedores"})
        Me.ListBox_VIGA_ENRIJECEDORES.Location = New System.Drawing.Point(272, 257)
        Me.ListBox_VIGA_ENRIJECEDORES.Name = "ListBox_VIGA_ENRIJECEDORES"
        Me.ListBox_VIGA_ENRIJECEDORES.Size = New System.Drawing.Size(135, 34)
        Me.ListBox_VIGA_ENRIJECEDORES.TabIndex = 174
        '
        'ComboBox_VIGA_DESLOCAMENTO_LIMITE
        '
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.FormattingEnabled = True
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Items.AddRange(New Object() {"Cobertura", "Piso", "Suportam Pilares", "Rolamento 1", "Rolamento 2"})
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Location = New System.Drawing.Point(272, 211)
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Name = "ComboBox_VIGA_DESLOCAMENTO_LIMITE"
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Size = New System.Drawing.Size(135, 23)
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.TabIndex = 173
        '
        'Label_VIGA_DESLOCAMENTO_LIMITE
        '
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.AutoSize = True
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Location = New System.Drawing.Point(8, 211)
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Name = "Label_VIGA_DESLOCAMENTO_LIMITE"
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Size = New System.Drawing.Size(136, 15)
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.TabIndex = 172
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Text = "Escolha o Tipo de Viga:"
        '
        'Label_VIGA_CARREGAMENTOS
        '
        Me.Label_VIGA_CARREGAMENTOS.AutoSize = True
        Me.Label_VIGA_CARREGAMENTOS.Location = New System.Drawing.Point(8, 142)
        Me.Label_VIGA_CARREGAMENTOS.Name = "Label_VIGA_CARREGAMENTOS"
        Me.Label_VIGA_CARREGAMENTOS.Size = New System.Drawing.Size(259, 15)
        Me.Label_VIGA_CARREGAMENTOS.TabIndex = 170
        Me.Label_VIGA_CARREGAMENTOS.Text = "Escolha como Entrar com os Carregamentos:"
        '
        'ListBox_VIGA_CARREGAMENTOS
        '
        Me.ListBox_VIGA_CARREGAMENTOS.FormattingEnabled = True
        Me.ListBox_VIGA_CARREGAMENTOS.ItemHeight = 15
        Me.ListBox_VIGA_CARREGAMENTOS.Items.AddRange(New Object() {"Carregamentos Comuns", "Entrada Manual dos Momentos e Deslocamento Maximo"})
        Me.ListBox_VIGA_CARREGAMENTOS.Location = New System.Drawing.Point(8, 165)
        Me.ListBox_VIGA_CARREGAMENTOS.Name = "ListBox_VIGA_CARREGAMENTOS"
        Me.ListBox_VIGA_CARREGAMENTOS.Size = New System.Drawing.Size(399, 34)
        Me.ListBox_VIGA_CARREGAMENTOS.TabIndex = 169
        '
        'CheckBox_VIGA_CONTENCAO_LATERAL
        '
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.AutoSize = True
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Location = New System.Drawing.Point(8, 119)
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Name = "CheckBox_VIGA_CONTENCAO_LATERAL"
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Size = New System.Drawing.Size(168, 19)
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.TabIndex = 168
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Text = "Com ""Contenção Lateral"""
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.UseVisualStyleBackColor = True
        '
        'TextBox_VIGA_LB
        '
        Me.TextBox_VIGA_LB.Location = New System.Drawing.Point(355, 73)
        Me.TextBox_VIGA_LB.Name = "TextBox_VIGA_LB"
        Me.TextBox_VIGA_LB.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_VIGA_LB.TabIndex = 167
        '
        'Label_VIGA_LB
        '
        Me.Label_VIGA_LB.AutoSize = True
        Me.Label_VIGA_LB.Location = New System.Drawing.Point(8, 73)
        Me.Label_VIGA_LB.Name = "Label_VIGA_LB"
        Me.Label_VIGA_LB.Size = New System.Drawing.Size(254, 15)
        Me.Label_VIGA_LB.TabIndex = 166
        Me.Label_VIGA_LB.Text = "Comprimento Destravado da Barra - Lb (cm):"
        '
        'TextBox_VIGA_E
        '
        Me.TextBox_VIGA_E.Location = New System.Drawing.Point(355, 96)
        Me.TextBox_VIGA_E.Name = "TextBox_VIGA_E"
        Me.TextBox_VIGA_E.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_VIGA_E.TabIndex = 165
        Me.TextBox_VIGA_E.Text = "20000"
        '
        'Label_VIGA_E
        '
        Me.Label_VIGA_E.AutoSize = True
        Me.Label_VIGA_E.Location = New System.Drawing.Point(8, 96)
        Me.Label_VIGA_E.Name = "Label_VIGA_E"
        Me.Label_VIGA_E.Size = New System.Drawing.Size(208, 15)
        Me.Label_VIGA_E.TabIndex = 164
        Me.Label_VIGA_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        '
        'Button_VIGA_CALCULAR
        '
        Me.Button_VIGA_CALCULAR.Location = New System.Drawing.Point(43, 415)
        Me.Button_VIGA_CALCULAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_VIGA_CALCULAR.Name = "Button_VIGA_CALCULAR"
        Me.Button_VIGA_CALCULAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_VIGA_CALCULAR.TabIndex = 150
        Me.Button_VIGA_CALCULAR.Text = "CALCULAR"
        Me.Button_VIGA_CALCULAR.UseVisualStyleBackColor = True
        '
        'Label_VIGA_FU
        '
        Me.Label_VIGA_FU.AutoSize = True
        Me.Label_VIGA_FU.Location = New System.Drawing.Point(8, 27)
        Me.Label_VIGA_FU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_FU.Name = "Label_VIGA_FU"
        Me.Label_VIGA_FU.Size = New System.Drawing.Size(230, 15)
        Me.Label_VIGA_FU.TabIndex = 145
        Me.Label_VIGA_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        '
        'TextBox_VIGA_FU
        '
        Me.TextBox_VIGA_FU.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_VIGA_FU.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_VIGA_FU.Name = "TextBox_VIGA_FU"
        Me.TextBox_VIGA_FU.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_VIGA_FU.TabIndex = 146
        '
        'TextBox_VIGA_FY
        '
        Me.TextBox_VIGA_FY.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_VIGA_FY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_VIGA_FY.Name = "TextBox_VIGA_FY"
        Me.TextBox_VIGA_FY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_VIGA_FY.TabIndex = 143
        '
        'Label_VIGA_FY
        '
        Me.Label_VIGA_FY.AutoSize = True
        Me.Label_VIGA_FY.Location = New System.Drawing.Point(8, 50)
        Me.Label_VIGA_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_FY.Name = "Label_VIGA_FY"
        Me.Label_VIGA_FY.Size = New System.Drawing.Size(254, 15)
        Me.Label_VIGA_FY.TabIndex = 144
        Me.Label_VIGA_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_VIGA
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Items.AddRange(New Object() {"Perfil I", "Perfil W Tipo I", "Perfil W Tipo HP", "Perfil W Tipo H", "Perfil CS", "Perfil CVS", "Perfil VS", "Custom Perfil I Soldado"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_VIGA"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Size = New System.Drawing.Size(228, 23)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.TabIndex = 50
        '
        'Label_ESCOLHA_TIPO_PERFIL_VIGA
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Name = "Label_ESCOLHA_TIPO_PERFIL_VIGA"
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Size = New System.Drawing.Size(160, 15)
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.TabIndex = 49
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Text = "(1) Escolha o Tipo de Perfil:"
        '
        'TabPage_PILAR
        '
        Me.TabPage_PILAR.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_NRD_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label14)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_NRDY_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label12)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_MRDY_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label7)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_MRDX_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label10)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_MSDY_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label1)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_MSDX_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label5)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_NRDX_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label4)
        Me.TabPage_PILAR.Controls.Add(Me.CheckBox_PILAR_CONTENCAO_LATERAL)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_CARREGAMENTO)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_CARREGAMENTO)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_KXKY6)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_KXKY5)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_KXKY4)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_KXKY3)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_KXKY2)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_KXKY1)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_FU)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_FU)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_FY)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_FY)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_LB)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_LB)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_L_LIM_Y)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_L_LIM_Y_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_L_LIM_X)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_L_LIM_X_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_E)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_E)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_CALCULAR)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_LY)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_LX)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_LY)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_LX)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_KY_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_KX_RESULTADO)
        Me.TabPage_PILAR.Controls.Add(Me.CheckBox_PILAR_K_RECOMENDADO)
        Me.TabPage_PILAR.Controls.Add(Me.CheckBox_PILAR_K_TEORICO)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_COND_APOIO)
        Me.TabPage_PILAR.Controls.Add(Me.RadioButton_PILAR_KY)
        Me.TabPage_PILAR.Controls.Add(Me.RadioButton_PILAR_KX)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_KX_KY)
        Me.TabPage_PILAR.Controls.Add(Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR)
        Me.TabPage_PILAR.Controls.Add(Me.Label_ESCOLHA_TIPO_PERFIL_PILAR)
        Me.TabPage_PILAR.Controls.Add(Me.ShapeContainer1)
        Me.TabPage_PILAR.ForeColor = System.Drawing.Color.Black
        Me.TabPage_PILAR.Location = New System.Drawing.Point(4, 24)
        Me.TabPage_PILAR.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_PILAR.Name = "TabPage_PILAR"
        Me.TabPage_PILAR.Size = New System.Drawing.Size(492, 589)
        Me.TabPage_PILAR.TabIndex = 2
        Me.TabPage_PILAR.Text = "Pilar"
        '
        'CheckBox_PILAR_CONTENCAO_LATERAL
        '
        Me.CheckBox_PILAR_CONTENCAO_LATERAL.AutoSize = True
        Me.CheckBox_PILAR_CONTENCAO_LATERAL.Location = New System.Drawing.Point(171, 283)
        Me.CheckBox_PILAR_CONTENCAO_LATERAL.Name = "CheckBox_PILAR_CONTENCAO_LATERAL"
        Me.CheckBox_PILAR_CONTENCAO_LATERAL.Size = New System.Drawing.Size(168, 19)
        Me.CheckBox_PILAR_CONTENCAO_LATERAL.TabIndex = 169
        Me.CheckBox_PILAR_CONTENCAO_LATERAL.Text = "Com ""Contenção Lateral"""
        Me.CheckBox_PILAR_CONTENCAO_LATERAL.UseVisualStyleBackColor = True
        '
        'Label_PILAR_CARREGAMENTO
        '
        Me.Label_PILAR_CARREGAMENTO.AutoSize = True
        Me.Label_PILAR_CARREGAMENTO.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_CARREGAMENTO.Location = New System.Drawing.Point(423, 314)
        Me.Label_PILAR_CARREGAMENTO.Name = "Label_PILAR_CARREGAMENTO"
        Me.Label_PILAR_CARREGAMENTO.Size = New System.Drawing.Size(15, 15)
        Me.Label_PILAR_CARREGAMENTO.TabIndex = 151
        Me.Label_PILAR_CARREGAMENTO.Text = "X"
        Me.Label_PILAR_CARREGAMENTO.Visible = False
        '
        'Button_PILAR_CARREGAMENTO
        '
        Me.Button_PILAR_CARREGAMENTO.Location = New System.Drawing.Point(168, 307)
        Me.Button_PILAR_CARREGAMENTO.Name = "Button_PILAR_CARREGAMENTO"
        Me.Button_PILAR_CARREGAMENTO.Size = New System.Drawing.Size(149, 28)
        Me.Button_PILAR_CARREGAMENTO.TabIndex = 150
        Me.Button_PILAR_CARREGAMENTO.Text = "Carregamento do Pilar"
        Me.Button_PILAR_CARREGAMENTO.UseVisualStyleBackColor = True
        '
        'Button_PILAR_KXKY6
        '
        Me.Button_PILAR_KXKY6.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY6.BackgroundImage = My.Resources.Resources.A6
        Me.Button_PILAR_KXKY6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY6.Location = New System.Drawing.Point(108, 234)
        Me.Button_PILAR_KXKY6.Name = "Button_PILAR_KXKY6"
        Me.Button_PILAR_KXKY6.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY6.TabIndex = 148
        Me.Button_PILAR_KXKY6.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY5
        '
        Me.Button_PILAR_KXKY5.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY5.BackgroundImage = My.Resources.Resources.A5
        Me.Button_PILAR_KXKY5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY5.Location = New System.Drawing.Point(62, 234)
        Me.Button_PILAR_KXKY5.Name = "Button_PILAR_KXKY5"
        Me.Button_PILAR_KXKY5.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY5.TabIndex = 147
        Me.Button_PILAR_KXKY5.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY4
        '
        Me.Button_PILAR_KXKY4.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY4.BackgroundImage = My.Resources.Resources.A4
        Me.Button_PILAR_KXKY4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY4.Location = New System.Drawing.Point(16, 234)
        Me.Button_PILAR_KXKY4.Name = "Button_PILAR_KXKY4"
        Me.Button_PILAR_KXKY4.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY4.TabIndex = 146
        Me.Button_PILAR_KXKY4.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY3
        '
        Me.Button_PILAR_KXKY3.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY3.BackgroundImage = My.Resources.Resources.A3
        Me.Button_PILAR_KXKY3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY3.Location = New System.Drawing.Point(108, 121)
        Me.Button_PILAR_KXKY3.Name = "Button_PILAR_KXKY3"
        Me.Button_PILAR_KXKY3.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY3.TabIndex = 145
        Me.Button_PILAR_KXKY3.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY2
        '
        Me.Button_PILAR_KXKY2.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY2.BackgroundImage = My.Resources.Resources.A2
        Me.Button_PILAR_KXKY2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY2.Location = New System.Drawing.Point(62, 121)
        Me.Button_PILAR_KXKY2.Name = "Button_PILAR_KXKY2"
        Me.Button_PILAR_KXKY2.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY2.TabIndex = 144
        Me.Button_PILAR_KXKY2.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY1
        '
        Me.Button_PILAR_KXKY1.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY1.BackgroundImage = My.Resources.Resources.A1
        Me.Button_PILAR_KXKY1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY1.Location = New System.Drawing.Point(16, 121)
        Me.Button_PILAR_KXKY1.Name = "Button_PILAR_KXKY1"
        Me.Button_PILAR_KXKY1.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY1.TabIndex = 143
        Me.Button_PILAR_KXKY1.UseVisualStyleBackColor = False
        '
        'Label_PILAR_FU
        '
        Me.Label_PILAR_FU.AutoSize = True
        Me.Label_PILAR_FU.Location = New System.Drawing.Point(165, 234)
        Me.Label_PILAR_FU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_FU.Name = "Label_PILAR_FU"
        Me.Label_PILAR_FU.Size = New System.Drawing.Size(230, 15)
        Me.Label_PILAR_FU.TabIndex = 141
        Me.Label_PILAR_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        '
        'TextBox_PILAR_FU
        '
        Me.TextBox_PILAR_FU.Location = New System.Drawing.Point(424, 234)
        Me.TextBox_PILAR_FU.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PILAR_FU.Name = "TextBox_PILAR_FU"
        Me.TextBox_PILAR_FU.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_PILAR_FU.TabIndex = 142
        '
        'TextBox_PILAR_FY
        '
        Me.TextBox_PILAR_FY.Location = New System.Drawing.Point(424, 257)
        Me.TextBox_PILAR_FY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PILAR_FY.Name = "TextBox_PILAR_FY"
        Me.TextBox_PILAR_FY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_PILAR_FY.TabIndex = 130
        '
        'Label_PILAR_FY
        '
        Me.Label_PILAR_FY.AutoSize = True
        Me.Label_PILAR_FY.Location = New System.Drawing.Point(165, 257)
        Me.Label_PILAR_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_FY.Name = "Label_PILAR_FY"
        Me.Label_PILAR_FY.Size = New System.Drawing.Size(254, 15)
        Me.Label_PILAR_FY.TabIndex = 131
        Me.Label_PILAR_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'TextBox_PILAR_LB
        '
        Me.TextBox_PILAR_LB.Location = New System.Drawing.Point(424, 188)
        Me.TextBox_PILAR_LB.Name = "TextBox_PILAR_LB"
        Me.TextBox_PILAR_LB.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_PILAR_LB.TabIndex = 120
        Me.TextBox_PILAR_LB.Text = "50"
        '
        'Label_PILAR_LB
        '
        Me.Label_PILAR_LB.AutoSize = True
        Me.Label_PILAR_LB.Location = New System.Drawing.Point(165, 188)
        Me.Label_PILAR_LB.Name = "Label_PILAR_LB"
        Me.Label_PILAR_LB.Size = New System.Drawing.Size(254, 15)
        Me.Label_PILAR_LB.TabIndex = 119
        Me.Label_PILAR_LB.Text = "Comprimento Destravado da Barra - Lb (cm):"
        '
        'Label_PILAR_L_LIM_Y
        '
        Me.Label_PILAR_L_LIM_Y.AutoSize = True
        Me.Label_PILAR_L_LIM_Y.Location = New System.Drawing.Point(165, 142)
        Me.Label_PILAR_L_LIM_Y.Name = "Label_PILAR_L_LIM_Y"
        Me.Label_PILAR_L_LIM_Y.Size = New System.Drawing.Size(222, 15)
        Me.Label_PILAR_L_LIM_Y.TabIndex = 117
        Me.Label_PILAR_L_LIM_Y.Text = "Comprimento Limite em Y- Llim,Y (cm):"
        '
        'Label_PILAR_L_LIM_Y_RESULTADO
        '
        Me.Label_PILAR_L_LIM_Y_RESULTADO.AutoSize = True
        Me.Label_PILAR_L_LIM_Y_RESULTADO.Location = New System.Drawing.Point(424, 142)
        Me.Label_PILAR_L_LIM_Y_RESULTADO.Name = "Label_PILAR_L_LIM_Y_RESULTADO"
        Me.Label_PILAR_L_LIM_Y_RESULTADO.Size = New System.Drawing.Size(14, 15)
        Me.Label_PILAR_L_LIM_Y_RESULTADO.TabIndex = 118
        Me.Label_PILAR_L_LIM_Y_RESULTADO.Text = "X"
        '
        'Label_PILAR_L_LIM_X
        '
        Me.Label_PILAR_L_LIM_X.AutoSize = True
        Me.Label_PILAR_L_LIM_X.Location = New System.Drawing.Point(165, 96)
        Me.Label_PILAR_L_LIM_X.Name = "Label_PILAR_L_LIM_X"
        Me.Label_PILAR_L_LIM_X.Size = New System.Drawing.Size(224, 15)
        Me.Label_PILAR_L_LIM_X.TabIndex = 115
        Me.Label_PILAR_L_LIM_X.Text = "Comprimento Limite em X - Llim,x (cm):"
        '
        'Label_PILAR_L_LIM_X_RESULTADO
        '
        Me.Label_PILAR_L_LIM_X_RESULTADO.AutoSize = True
        Me.Label_PILAR_L_LIM_X_RESULTADO.Location = New System.Drawing.Point(424, 96)
        Me.Label_PILAR_L_LIM_X_RESULTADO.Name = "Label_PILAR_L_LIM_X_RESULTADO"
        Me.Label_PILAR_L_LIM_X_RESULTADO.Size = New System.Drawing.Size(14, 15)
        Me.Label_PILAR_L_LIM_X_RESULTADO.TabIndex = 116
        Me.Label_PILAR_L_LIM_X_RESULTADO.Text = "X"
        '
        'TextBox_PILAR_E
        '
        Me.TextBox_PILAR_E.Location = New System.Drawing.Point(424, 211)
        Me.TextBox_PILAR_E.Name = "TextBox_PILAR_E"
        Me.TextBox_PILAR_E.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_PILAR_E.TabIndex = 114
        Me.TextBox_PILAR_E.Text = "20000"
        '
        'Label_PILAR_E
        '
        Me.Label_PILAR_E.AutoSize = True
        Me.Label_PILAR_E.Location = New System.Drawing.Point(165, 211)
        Me.Label_PILAR_E.Name = "Label_PILAR_E"
        Me.Label_PILAR_E.Size = New System.Drawing.Size(208, 15)
        Me.Label_PILAR_E.TabIndex = 113
        Me.Label_PILAR_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        '
        'Button_PILAR_CALCULAR
        '
        Me.Button_PILAR_CALCULAR.Location = New System.Drawing.Point(46, 367)
        Me.Button_PILAR_CALCULAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_PILAR_CALCULAR.Name = "Button_PILAR_CALCULAR"
        Me.Button_PILAR_CALCULAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_PILAR_CALCULAR.TabIndex = 112
        Me.Button_PILAR_CALCULAR.Text = "CALCULAR"
        Me.Button_PILAR_CALCULAR.UseVisualStyleBackColor = True
        '
        'TextBox_PILAR_LY
        '
        Me.TextBox_PILAR_LY.Location = New System.Drawing.Point(424, 165)
        Me.TextBox_PILAR_LY.Name = "TextBox_PILAR_LY"
        Me.TextBox_PILAR_LY.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_PILAR_LY.TabIndex = 111
        Me.TextBox_PILAR_LY.Text = "100"
        '
        'TextBox_PILAR_LX
        '
        Me.TextBox_PILAR_LX.Location = New System.Drawing.Point(424, 119)
        Me.TextBox_PILAR_LX.Name = "TextBox_PILAR_LX"
        Me.TextBox_PILAR_LX.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_PILAR_LX.TabIndex = 110
        Me.TextBox_PILAR_LX.Text = "100"
        '
        'Label_PILAR_LY
        '
        Me.Label_PILAR_LY.AutoSize = True
        Me.Label_PILAR_LY.Location = New System.Drawing.Point(165, 165)
        Me.Label_PILAR_LY.Name = "Label_PILAR_LY"
        Me.Label_PILAR_LY.Size = New System.Drawing.Size(136, 15)
        Me.Label_PILAR_LY.TabIndex = 109
        Me.Label_PILAR_LY.Text = "Comprimento - Ly (cm):"
        '
        'Label_PILAR_LX
        '
        Me.Label_PILAR_LX.AutoSize = True
        Me.Label_PILAR_LX.Location = New System.Drawing.Point(165, 119)
        Me.Label_PILAR_LX.Name = "Label_PILAR_LX"
        Me.Label_PILAR_LX.Size = New System.Drawing.Size(136, 15)
        Me.Label_PILAR_LX.TabIndex = 108
        Me.Label_PILAR_LX.Text = "Comprimento - Lx (cm):"
        '
        'Label_PILAR_KY_RESULTADO
        '
        Me.Label_PILAR_KY_RESULTADO.AutoSize = True
        Me.Label_PILAR_KY_RESULTADO.Location = New System.Drawing.Point(313, 50)
        Me.Label_PILAR_KY_RESULTADO.Name = "Label_PILAR_KY_RESULTADO"
        Me.Label_PILAR_KY_RESULTADO.Size = New System.Drawing.Size(64, 15)
        Me.Label_PILAR_KY_RESULTADO.TabIndex = 107
        Me.Label_PILAR_KY_RESULTADO.Text = "Resultado"
        '
        'Label_PILAR_KX_RESULTADO
        '
        Me.Label_PILAR_KX_RESULTADO.AutoSize = True
        Me.Label_PILAR_KX_RESULTADO.Location = New System.Drawing.Point(59, 50)
        Me.Label_PILAR_KX_RESULTADO.Name = "Label_PILAR_KX_RESULTADO"
        Me.Label_PILAR_KX_RESULTADO.Size = New System.Drawing.Size(64, 15)
        Me.Label_PILAR_KX_RESULTADO.TabIndex = 106
        Me.Label_PILAR_KX_RESULTADO.Text = "Resultado"
        '
        'CheckBox_PILAR_K_RECOMENDADO
        '
        Me.CheckBox_PILAR_K_RECOMENDADO.AutoSize = True
        Me.CheckBox_PILAR_K_RECOMENDADO.Location = New System.Drawing.Point(186, 73)
        Me.CheckBox_PILAR_K_RECOMENDADO.Name = "CheckBox_PILAR_K_RECOMENDADO"
        Me.CheckBox_PILAR_K_RECOMENDADO.Size = New System.Drawing.Size(214, 19)
        Me.CheckBox_PILAR_K_RECOMENDADO.TabIndex = 105
        Me.CheckBox_PILAR_K_RECOMENDADO.Text = "Valor Recomendados de Kx ou Ky"
        Me.CheckBox_PILAR_K_RECOMENDADO.UseVisualStyleBackColor = True
        '
        'CheckBox_PILAR_K_TEORICO
        '
        Me.CheckBox_PILAR_K_TEORICO.AutoSize = True
        Me.CheckBox_PILAR_K_TEORICO.Checked = True
        Me.CheckBox_PILAR_K_TEORICO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_PILAR_K_TEORICO.Location = New System.Drawing.Point(8, 73)
        Me.CheckBox_PILAR_K_TEORICO.Name = "CheckBox_PILAR_K_TEORICO"
        Me.CheckBox_PILAR_K_TEORICO.Size = New System.Drawing.Size(172, 19)
        Me.CheckBox_PILAR_K_TEORICO.TabIndex = 104
        Me.CheckBox_PILAR_K_TEORICO.Text = "Valor Teóricos de Kx ou Ky"
        Me.CheckBox_PILAR_K_TEORICO.UseVisualStyleBackColor = True
        '
        'Label_PILAR_COND_APOIO
        '
        Me.Label_PILAR_COND_APOIO.AutoSize = True
        Me.Label_PILAR_COND_APOIO.Location = New System.Drawing.Point(8, 96)
        Me.Label_PILAR_COND_APOIO.Name = "Label_PILAR_COND_APOIO"
        Me.Label_PILAR_COND_APOIO.Size = New System.Drawing.Size(113, 15)
        Me.Label_PILAR_COND_APOIO.TabIndex = 93
        Me.Label_PILAR_COND_APOIO.Text = "Condição de Apoio:"
        '
        'RadioButton_PILAR_KY
        '
        Me.RadioButton_PILAR_KY.AutoSize = True
        Me.RadioButton_PILAR_KY.Location = New System.Drawing.Point(258, 50)
        Me.RadioButton_PILAR_KY.Name = "RadioButton_PILAR_KY"
        Me.RadioButton_PILAR_KY.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton_PILAR_KY.TabIndex = 94
        Me.RadioButton_PILAR_KY.Text = "Ky:"
        Me.RadioButton_PILAR_KY.UseVisualStyleBackColor = True
        '
        'RadioButton_PILAR_KX
        '
        Me.RadioButton_PILAR_KX.AutoSize = True
        Me.RadioButton_PILAR_KX.Checked = True
        Me.RadioButton_PILAR_KX.Location = New System.Drawing.Point(8, 50)
        Me.RadioButton_PILAR_KX.Name = "RadioButton_PILAR_KX"
        Me.RadioButton_PILAR_KX.Size = New System.Drawing.Size(44, 19)
        Me.RadioButton_PILAR_KX.TabIndex = 92
        Me.RadioButton_PILAR_KX.TabStop = True
        Me.RadioButton_PILAR_KX.Text = "Kx:"
        Me.RadioButton_PILAR_KX.UseVisualStyleBackColor = True
        '
        'Label_PILAR_KX_KY
        '
        Me.Label_PILAR_KX_KY.AutoSize = True
        Me.Label_PILAR_KX_KY.Location = New System.Drawing.Point(8, 27)
        Me.Label_PILAR_KX_KY.Name = "Label_PILAR_KX_KY"
        Me.Label_PILAR_KX_KY.Size = New System.Drawing.Size(374, 15)
        Me.Label_PILAR_KX_KY.TabIndex = 91
        Me.Label_PILAR_KX_KY.Text = "Escolha o Coeficiente de Flambagem por Flexão para X e Y - Kx Ky:"
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_PILAR
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Items.AddRange(New Object() {"Perfil I", "Perfil W Tipo I", "Perfil W Tipo HP", "Perfil W Tipo H", "Perfil CS", "Perfil CVS", "Perfil VS", "Custom Perfil I Soldado"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_PILAR"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Size = New System.Drawing.Size(228, 23)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.TabIndex = 48
        '
        'Label_ESCOLHA_TIPO_PERFIL_PILAR
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.Name = "Label_ESCOLHA_TIPO_PERFIL_PILAR"
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.Size = New System.Drawing.Size(160, 15)
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.TabIndex = 47
        Me.Label_ESCOLHA_TIPO_PERFIL_PILAR.Text = "(1) Escolha o Tipo de Perfil:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(492, 589)
        Me.ShapeContainer1.TabIndex = 149
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(11, 117)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(141, 236)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.OpcoesToolStripMenuItem, Me.EToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1267, 28)
        Me.MenuStrip1.TabIndex = 46
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportarToolStripMenuItem, Me.ExportarToolStripMenuItem, Me.FecharToolStripMenuItem})
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(58, 24)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'ImportarToolStripMenuItem
        '
        Me.ImportarToolStripMenuItem.Name = "ImportarToolStripMenuItem"
        Me.ImportarToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.ImportarToolStripMenuItem.Text = "Importar Dados"
        '
        'ExportarToolStripMenuItem
        '
        Me.ExportarToolStripMenuItem.Name = "ExportarToolStripMenuItem"
        Me.ExportarToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.ExportarToolStripMenuItem.Text = "Exportar Dados"
        '
        'FecharToolStripMenuItem
        '
        Me.FecharToolStripMenuItem.Name = "FecharToolStripMenuItem"
        Me.FecharToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.FecharToolStripMenuItem.Text = "Fechar"
        '
        'OpcoesToolStripMenuItem
        '
        Me.OpcoesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvarToolStripMenuItem, Me.LimparToolStripMenuItem, Me.CalculoHToolStripMenuItem, Me.CalculoDiametroFuroToolStripMenuItem})
        Me.OpcoesToolStripMenuItem.Name = "OpcoesToolStripMenuItem"
        Me.OpcoesToolStripMenuItem.Size = New System.Drawing.Size(71, 24)
        Me.OpcoesToolStripMenuItem.Text = "Opções"
        '
        'SalvarToolStripMenuItem
        '
        Me.SalvarToolStripMenuItem.Name = "SalvarToolStripMenuItem"
        Me.SalvarToolStripMenuItem.Size = New System.Drawing.Size(237, 24)
        Me.SalvarToolStripMenuItem.Text = "Salvar Cálculos"
        '
        'LimparToolStripMenuItem
        '
        Me.LimparToolStripMenuItem.Name = "LimparToolStripMenuItem"
        Me.LimparToolStripMenuItem.Size = New System.Drawing.Size(237, 24)
        Me.LimparToolStripMenuItem.Text = "Limpar Cálculos"
        '
        'CalculoHToolStripMenuItem
        '
        Me.CalculoHToolStripMenuItem.Name = "CalculoHToolStripMenuItem"
        Me.CalculoHToolStripMenuItem.Size = New System.Drawing.Size(237, 24)
        Me.CalculoHToolStripMenuItem.Text = "Cálculo (h)"
        '
        'CalculoDiametroFuroToolStripMenuItem
        '
        Me.CalculoDiametroFuroToolStripMenuItem.Name = "CalculoDiametroFuroToolStripMenuItem"
        Me.CalculoDiametroFuroToolStripMenuItem.Size = New System.Drawing.Size(237, 24)
        Me.CalculoDiametroFuroToolStripMenuItem.Text = "Cálculo (Diametro Furo)"
        '
        'EToolStripMenuItem
        '
        Me.EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiranteToolStripMenuItem, Me.EscoraToolStripMenuItem, Me.TrelicaToolStripMenuItem, Me.VigaToolStripMenuItem, Me.PilarToolStripMenuItem})
        Me.EToolStripMenuItem.Name = "EToolStripMenuItem"
        Me.EToolStripMenuItem.Size = New System.Drawing.Size(85, 24)
        Me.EToolStripMenuItem.Text = "Exemplos"
        '
        'TiranteToolStripMenuItem
        '
        Me.TiranteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tirante1ToolStripMenuItem, Me.Tirante2ToolStripMenuItem})
        Me.TiranteToolStripMenuItem.Name = "TiranteToolStripMenuItem"
        Me.TiranteToolStripMenuItem.Size = New System.Drawing.Size(124, 24)
        Me.TiranteToolStripMenuItem.Text = "Tirante"
        '
        'Tirante1ToolStripMenuItem
        '
        Me.Tirante1ToolStripMenuItem.Name = "Tirante1ToolStripMenuItem"
        Me.Tirante1ToolStripMenuItem.Size = New System.Drawing.Size(209, 24)
        Me.Tirante1ToolStripMenuItem.Text = "Perfil U (381x50,4)"
        '
        'Tirante2ToolStripMenuItem
        '
        Me.Tirante2ToolStripMenuItem.Name = "Tirante2ToolStripMenuItem"
        Me.Tirante2ToolStripMenuItem.Size = New System.Drawing.Size(209, 24)
        Me.Tirante2ToolStripMenuItem.Text = "Exercicio Tirante - 2"
        '
        'EscoraToolStripMenuItem
        '
        Me.EscoraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Escora1ToolStripMenuItem, Me.Escora2ToolStripMenuItem})
        Me.EscoraToolStripMenuItem.Name = "EscoraToolStripMenuItem"
        Me.EscoraToolStripMenuItem.Size = New System.Drawing.Size(124, 24)
        Me.EscoraToolStripMenuItem.Text = "Escora"
        '
        'Escora1ToolStripMenuItem
        '
        Me.Escora1ToolStripMenuItem.Name = "Escora1ToolStripMenuItem"
        Me.Escora1ToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.Escora1ToolStripMenuItem.Text = "Perfil W Tipo HP (310x93) "
        '
        'Escora2ToolStripMenuItem
        '
        Me.Escora2ToolStripMenuItem.Name = "Escora2ToolStripMenuItem"
        Me.Escora2ToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.Escora2ToolStripMenuItem.Text = "Exercicio Escora - 2"
        '
        'TrelicaToolStripMenuItem
        '
        Me.TrelicaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Trelica1ToolStripMenuItem, Me.Trelica2ToolStripMenuItem})
        Me.TrelicaToolStripMenuItem.Name = "TrelicaToolStripMenuItem"
        Me.TrelicaToolStripMenuItem.Size = New System.Drawing.Size(124, 24)
        Me.TrelicaToolStripMenuItem.Text = "Treliça"
        '
        'Trelica1ToolStripMenuItem
        '
        Me.Trelica1ToolStripMenuItem.Name = "Trelica1ToolStripMenuItem"
        Me.Trelica1ToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.Trelica1ToolStripMenuItem.Text = "Exercicio Trelica - 1"
        '
        'Trelica2ToolStripMenuItem
        '
        Me.Trelica2ToolStripMenuItem.Name = "Trelica2ToolStripMenuItem"
        Me.Trelica2ToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.Trelica2ToolStripMenuItem.Text = "Exercicio Trelica - 2"
        '
        'VigaToolStripMenuItem
        '
        Me.VigaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Viga1ToolStripMenuItem, Me.Viga2ToolStripMenuItem})
        Me.VigaToolStripMenuItem.Name = "VigaToolStripMenuItem"
        Me.VigaToolStripMenuItem.Size = New System.Drawing.Size(124, 24)
        Me.VigaToolStripMenuItem.Text = "Viga"
        '
        'Viga1ToolStripMenuItem
        '
        Me.Viga1ToolStripMenuItem.Name = "Viga1ToolStripMenuItem"
        Me.Viga1ToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.Viga1ToolStripMenuItem.Text = "Custom Perfil I Soldado (30x12.6)"
        '
        'Viga2ToolStripMenuItem
        '
        Me.Viga2ToolStripMenuItem.Name = "Viga2ToolStripMenuItem"
        Me.Viga2ToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.Viga2ToolStripMenuItem.Text = "Exercicio Viga - 2"
        '
        'PilarToolStripMenuItem
        '
        Me.PilarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pilar1ToolStripMenuItem, Me.Pilar2ToolStripMenuItem})
        Me.PilarToolStripMenuItem.Name = "PilarToolStripMenuItem"
        Me.PilarToolStripMenuItem.Size = New System.Drawing.Size(124, 24)
        Me.PilarToolStripMenuItem.Text = "Pilar"
        '
        'Pilar1ToolStripMenuItem
        '
        Me.Pilar1ToolStripMenuItem.Name = "Pilar1ToolStripMenuItem"
        Me.Pilar1ToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.Pilar1ToolStripMenuItem.Text = "Exercicio Pilar - 1"
        '
        'Pilar2ToolStripMenuItem
        '
        Me.Pilar2ToolStripMenuItem.Name = "Pilar2ToolStripMenuItem"
        Me.Pilar2ToolStripMenuItem.Size = New System.Drawing.Size(192, 24)
        Me.Pilar2ToolStripMenuItem.Text = "Exercicio Pilar - 2"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.HelpToolStripMenuItem.Text = "Ajuda"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(127, 24)
        Me.ContentsToolStripMenuItem.Text = "Manual"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(127, 24)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 645)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 11, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1267, 22)
        Me.StatusStrip1.TabIndex = 47
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'RichTextBox_CALCULOS
        '
        Me.RichTextBox_CALCULOS.BackColor = System.Drawing.Color.White
        Me.RichTextBox_CALCULOS.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_CALCULOS.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox_CALCULOS.Location = New System.Drawing.Point(4, 30)
        Me.RichTextBox_CALCULOS.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox_CALCULOS.Name = "RichTextBox_CALCULOS"
        Me.RichTextBox_CALCULOS.ReadOnly = True
        Me.RichTextBox_CALCULOS.Size = New System.Drawing.Size(422, 577)
        Me.RichTextBox_CALCULOS.TabIndex = 50
        Me.RichTextBox_CALCULOS.Text = ""
        '
        'Label_ESCOLHA_TIPO_NOME_TIRANTE
        '
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.AutoSize = True
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.Location = New System.Drawing.Point(934, 35)
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.Name = "Label_ESCOLHA_TIPO_NOME_TIRANTE"
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.Size = New System.Drawing.Size(169, 15)
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.TabIndex = 49
        Me.Label_ESCOLHA_TIPO_NOME_TIRANTE.Text = "(2) Escolha o Nome do Perfil:"
        '
        'PerfisTableAdapter
        '
        Me.PerfisTableAdapter.ClearBeforeFill = True
        '
        'Label_TIPO_ACO
        '
        Me.Label_TIPO_ACO.AutoSize = True
        Me.Label_TIPO_ACO.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TIPO_ACO.Location = New System.Drawing.Point(935, 284)
        Me.Label_TIPO_ACO.Name = "Label_TIPO_ACO"
        Me.Label_TIPO_ACO.Size = New System.Drawing.Size(94, 15)
        Me.Label_TIPO_ACO.TabIndex = 51
        Me.Label_TIPO_ACO.Text = "(4) Tipo de Aço:"
        '
        'Button_CALCULOS_LIMPAR
        '
        Me.Button_CALCULOS_LIMPAR.Location = New System.Drawing.Point(262, 611)
        Me.Button_CALCULOS_LIMPAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_CALCULOS_LIMPAR.Name = "Button_CALCULOS_LIMPAR"
        Me.Button_CALCULOS_LIMPAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_CALCULOS_LIMPAR.TabIndex = 151
        Me.Button_CALCULOS_LIMPAR.Text = "LIMPAR"
        Me.Button_CALCULOS_LIMPAR.UseVisualStyleBackColor = True
        '
        'Button_CALCULOS_SALVAR
        '
        Me.Button_CALCULOS_SALVAR.Location = New System.Drawing.Point(40, 611)
        Me.Button_CALCULOS_SALVAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_CALCULOS_SALVAR.Name = "Button_CALCULOS_SALVAR"
        Me.Button_CALCULOS_SALVAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_CALCULOS_SALVAR.TabIndex = 152
        Me.Button_CALCULOS_SALVAR.Text = "SALVAR"
        Me.Button_CALCULOS_SALVAR.UseVisualStyleBackColor = True
        '
        'ComboBox_TIPO_ACO
        '
        Me.ComboBox_TIPO_ACO.FormattingEnabled = True
        Me.ComboBox_TIPO_ACO.Items.AddRange(New Object() {"MR250", "AR350", "AR415", "AR350-COR", "CG-26", "CG-28", "CF-26", "CF-30", "G-30", "G-35", "G-42", "G-45", "F-32/Q-32", "F-35/Q-35", "Q-40", "Q-45", "CGR 400", "CGR 500", "CGR 500A", "CFR 400", "CFR 500"})
        Me.ComboBox_TIPO_ACO.Location = New System.Drawing.Point(938, 304)
        Me.ComboBox_TIPO_ACO.Name = "ComboBox_TIPO_ACO"
        Me.ComboBox_TIPO_ACO.Size = New System.Drawing.Size(114, 23)
        Me.ComboBox_TIPO_ACO.TabIndex = 153
        '
        'TextBox_Ya1
        '
        Me.TextBox_Ya1.BackColor = System.Drawing.Color.White
        Me.TextBox_Ya1.Location = New System.Drawing.Point(1168, 215)
        Me.TextBox_Ya1.Name = "TextBox_Ya1"
        Me.TextBox_Ya1.ReadOnly = True
        Me.TextBox_Ya1.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_Ya1.TabIndex = 154
        '
        'TextBox_Ya2
        '
        Me.TextBox_Ya2.BackColor = System.Drawing.Color.White
        Me.TextBox_Ya2.Location = New System.Drawing.Point(1168, 242)
        Me.TextBox_Ya2.Name = "TextBox_Ya2"
        Me.TextBox_Ya2.ReadOnly = True
        Me.TextBox_Ya2.Size = New System.Drawing.Size(50, 21)
        Me.TextBox_Ya2.TabIndex = 155
        '
        'PictureBox_PERFIL
        '
        Me.PictureBox_PERFIL.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox_PERFIL.Location = New System.Drawing.Point(934, 355)
        Me.PictureBox_PERFIL.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox_PERFIL.Name = "PictureBox_PERFIL"
        Me.PictureBox_PERFIL.Size = New System.Drawing.Size(324, 284)
        Me.PictureBox_PERFIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_PERFIL.TabIndex = 48
        Me.PictureBox_PERFIL.TabStop = False
        '
        'Label_PILAR_NRDX_RESULTADO
        '
        Me.Label_PILAR_NRDX_RESULTADO.AutoSize = True
        Me.Label_PILAR_NRDX_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_NRDX_RESULTADO.Location = New System.Drawing.Point(132, 434)
        Me.Label_PILAR_NRDX_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_NRDX_RESULTADO.Name = "Label_PILAR_NRDX_RESULTADO"
        Me.Label_PILAR_NRDX_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_PILAR_NRDX_RESULTADO.TabIndex = 172
        Me.Label_PILAR_NRDX_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_NRDX_RESULTADO.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(29, 434)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 16)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "Nrdx (KN):"
        '
        'Label_PILAR_MSDX_RESULTADO
        '
        Me.Label_PILAR_MSDX_RESULTADO.AutoSize = True
        Me.Label_PILAR_MSDX_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MSDX_RESULTADO.Location = New System.Drawing.Point(132, 525)
        Me.Label_PILAR_MSDX_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MSDX_RESULTADO.Name = "Label_PILAR_MSDX_RESULTADO"
        Me.Label_PILAR_MSDX_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_PILAR_MSDX_RESULTADO.TabIndex = 175
        Me.Label_PILAR_MSDX_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MSDX_RESULTADO.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(29, 522)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 173
        Me.Label5.Text = "Msdx (KN.m):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 538)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 16)
        Me.Label1.TabIndex = 176
        Me.Label1.Text = "Msdy (KN.m):"
        '
        'Label_PILAR_MSDY_RESULTADO
        '
        Me.Label_PILAR_MSDY_RESULTADO.AutoSize = True
        Me.Label_PILAR_MSDY_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MSDY_RESULTADO.Location = New System.Drawing.Point(132, 541)
        Me.Label_PILAR_MSDY_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MSDY_RESULTADO.Name = "Label_PILAR_MSDY_RESULTADO"
        Me.Label_PILAR_MSDY_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_PILAR_MSDY_RESULTADO.TabIndex = 177
        Me.Label_PILAR_MSDY_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MSDY_RESULTADO.Visible = False
        '
        'Label_PILAR_MRDY_RESULTADO
        '
        Me.Label_PILAR_MRDY_RESULTADO.AutoSize = True
        Me.Label_PILAR_MRDY_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MRDY_RESULTADO.Location = New System.Drawing.Point(132, 509)
        Me.Label_PILAR_MRDY_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MRDY_RESULTADO.Name = "Label_PILAR_MRDY_RESULTADO"
        Me.Label_PILAR_MRDY_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_PILAR_MRDY_RESULTADO.TabIndex = 181
        Me.Label_PILAR_MRDY_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MRDY_RESULTADO.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(30, 506)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 16)
        Me.Label7.TabIndex = 180
        Me.Label7.Text = "Mrdy (KN.m):"
        '
        'Label_PILAR_MRDX_RESULTADO
        '
        Me.Label_PILAR_MRDX_RESULTADO.AutoSize = True
        Me.Label_PILAR_MRDX_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MRDX_RESULTADO.Location = New System.Drawing.Point(132, 493)
        Me.Label_PILAR_MRDX_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MRDX_RESULTADO.Name = "Label_PILAR_MRDX_RESULTADO"
        Me.Label_PILAR_MRDX_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_PILAR_MRDX_RESULTADO.TabIndex = 179
        Me.Label_PILAR_MRDX_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MRDX_RESULTADO.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(30, 490)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 16)
        Me.Label10.TabIndex = 178
        Me.Label10.Text = "Mrdx (KN.m):"
        '
        'Label_PILAR_NRDY_RESULTADO
        '
        Me.Label_PILAR_NRDY_RESULTADO.AutoSize = True
        Me.Label_PILAR_NRDY_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_NRDY_RESULTADO.Location = New System.Drawing.Point(132, 450)
        Me.Label_PILAR_NRDY_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_NRDY_RESULTADO.Name = "Label_PILAR_NRDY_RESULTADO"
        Me.Label_PILAR_NRDY_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_PILAR_NRDY_RESULTADO.TabIndex = 183
        Me.Label_PILAR_NRDY_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_NRDY_RESULTADO.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(29, 450)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 16)
        Me.Label12.TabIndex = 182
        Me.Label12.Text = "Nrdy (KN):"
        '
        'Label_PILAR_NRD_RESULTADO
        '
        Me.Label_PILAR_NRD_RESULTADO.AutoSize = True
        Me.Label_PILAR_NRD_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_NRD_RESULTADO.Location = New System.Drawing.Point(131, 466)
        Me.Label_PILAR_NRD_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_NRD_RESULTADO.Name = "Label_PILAR_NRD_RESULTADO"
        Me.Label_PILAR_NRD_RESULTADO.Size = New System.Drawing.Size(79, 16)
        Me.Label_PILAR_NRD_RESULTADO.TabIndex = 185
        Me.Label_PILAR_NRD_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_NRD_RESULTADO.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(30, 466)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 16)
        Me.Label14.TabIndex = 184
        Me.Label14.Text = "Nrd (KN):"
        '
        'Form_PRINCIPAL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1267, 667)
        Me.Controls.Add(Me.TextBox_Ya2)
        Me.Controls.Add(Me.TextBox_Ya1)
        Me.Controls.Add(Me.ComboBox_TIPO_ACO)
        Me.Controls.Add(Me.Button_CALCULOS_SALVAR)
        Me.Controls.Add(Me.Button_CALCULOS_LIMPAR)
        Me.Controls.Add(Me.Label_TIPO_ACO)
        Me.Controls.Add(Me.Label_ESCOLHA_TIPO_NOME_TIRANTE)
        Me.Controls.Add(Me.PictureBox_PERFIL)
        Me.Controls.Add(Me.RichTextBox_CALCULOS)
        Me.Controls.Add(Me.Label_COMBINACAO_ACOES)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ListBox_COEFICIENTE_TENSAO)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.Label_COEFICIENTE_TENSAO)
        Me.Controls.Add(Me.ListBox_TIPO_ACOES)
        Me.Controls.Add(Me.DataGridView_PERFIS)
        Me.Controls.Add(Me.Label_Ya1)
        Me.Controls.Add(Me.Label_Ya2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form_PRINCIPAL"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belnetor"
        CType(Me.DataGridView_PERFIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfilDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_TIRANTE.ResumeLayout(False)
        Me.TabPage_TIRANTE.PerformLayout()
        CType(Me.PictureBox_TIRANTE_PERFIL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_ESCORA.ResumeLayout(False)
        Me.TabPage_ESCORA.PerformLayout()
        Me.TabPage_TRELICA.ResumeLayout(False)
        Me.TabPage_TRELICA.PerformLayout()
        CType(Me.PictureBox_TRELICA_PERFIL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_VIGA.ResumeLayout(False)
        Me.TabPage_VIGA.PerformLayout()
        Me.TabPage_PILAR.ResumeLayout(False)
        Me.TabPage_PILAR.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox_PERFIL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
