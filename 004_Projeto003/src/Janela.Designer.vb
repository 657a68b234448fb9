<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Janela
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HpolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HmmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TommDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Areacm2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesokgmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Icm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wcm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IcmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImaxcmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImincmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XcmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CantoneiraAbasIguaisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerfilDataSet = New Projeto_003.PerfilDataSet()
        Me.Button_CALCULAR = New System.Windows.Forms.Button()
        Me.Label_RESULTADOS = New System.Windows.Forms.Label()
        Me.TextBox_RESULTADOS = New System.Windows.Forms.TextBox()
        Me.Cantoneira_Abas_IguaisTableAdapter = New Projeto_003.PerfilDataSetTableAdapters.Cantoneira_Abas_IguaisTableAdapter()
        Me.ListBox_TIPO_ACOES = New System.Windows.Forms.ListBox()
        Me.Label_NUMERO_PARAFUSO_X = New System.Windows.Forms.Label()
        Me.Label_NUMERO_PARAFUSO_Y = New System.Windows.Forms.Label()
        Me.TextBox_NPX = New System.Windows.Forms.TextBox()
        Me.TextBox_NPY = New System.Windows.Forms.TextBox()
        Me.Label_DIAMETRO_PARAFUSO = New System.Windows.Forms.Label()
        Me.TextBox_DIAMETRO_PARAFUSO = New System.Windows.Forms.TextBox()
        Me.Label_DIAMETRO_FURO = New System.Windows.Forms.Label()
        Me.Label_AREA_LIQUIDA = New System.Windows.Forms.Label()
        Me.Label_AREA_LIQUIDA_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_AREA_LIQUIDA_EFETIVA = New System.Windows.Forms.Label()
        Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_DIAMETRO_FURO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_Ya1 = New System.Windows.Forms.Label()
        Me.Label_Ya1_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_Ya2 = New System.Windows.Forms.Label()
        Me.Label_Ya2_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_RUPTURA_SECAO_LIQUIDA = New System.Windows.Forms.Label()
        Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_TENSAO_RUPTURA_ACO = New System.Windows.Forms.Label()
        Me.TextBox_TENSAO_RUPTURA_ACO = New System.Windows.Forms.TextBox()
        Me.TextBox_TENSAO_ESCOAMENTO_ACO = New System.Windows.Forms.TextBox()
        Me.Label_TENSAO_ESCOAMENTO_ACO = New System.Windows.Forms.Label()
        Me.TextBox_DISTANCIA_PARAFUSO_X = New System.Windows.Forms.TextBox()
        Me.Label_DISTANCIA_PARAFUSO_X = New System.Windows.Forms.Label()
        Me.Label_DISTANCIA_PARAFUSO_Y = New System.Windows.Forms.Label()
        Me.TextBox_DISTANCIA_PARAFUSO_Y = New System.Windows.Forms.TextBox()
        Me.Label_DISTANCIA_PARAFUSO_BORDA = New System.Windows.Forms.Label()
        Me.TextBox_DISTANCIA_PARAFUSO_BORDA = New System.Windows.Forms.TextBox()
        Me.Label_ESCOAMENTO_SECAO_BRUTA = New System.Windows.Forms.Label()
        Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_CISALHAMENTO_BLOCO = New System.Windows.Forms.Label()
        Me.Label_CISALHAMENTO_BLOCO_RESULTADO = New System.Windows.Forms.Label()
        Me.Label_COEFICIENTE_TENSAO = New System.Windows.Forms.Label()
        Me.ListBox_COEFICIENTE_TENSAO = New System.Windows.Forms.ListBox()
        Me.Label_COMBINACAO_ACOES = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CantoneiraAbasIguaisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfilDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoDataGridViewTextBoxColumn, Me.HpolDataGridViewTextBoxColumn, Me.HmmDataGridViewTextBoxColumn, Me.TommDataGridViewTextBoxColumn, Me.Areacm2DataGridViewTextBoxColumn, Me.PesokgmDataGridViewTextBoxColumn, Me.Icm4DataGridViewTextBoxColumn, Me.Wcm3DataGridViewTextBoxColumn, Me.IcmDataGridViewTextBoxColumn, Me.ImaxcmDataGridViewTextBoxColumn, Me.ImincmDataGridViewTextBoxColumn, Me.XcmDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.CantoneiraAbasIguaisBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 183)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1243, 150)
        Me.DataGridView1.TabIndex = 0
        '
        'TipoDataGridViewTextBoxColumn
        '
        Me.TipoDataGridViewTextBoxColumn.DataPropertyName = "Tipo"
        Me.TipoDataGridViewTextBoxColumn.HeaderText = "Tipo"
        Me.TipoDataGridViewTextBoxColumn.Name = "TipoDataGridViewTextBoxColumn"
        Me.TipoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HpolDataGridViewTextBoxColumn
        '
        Me.HpolDataGridViewTextBoxColumn.DataPropertyName = "h_pol"
        Me.HpolDataGridViewTextBoxColumn.HeaderText = "h_pol"
        Me.HpolDataGridViewTextBoxColumn.Name = "HpolDataGridViewTextBoxColumn"
        Me.HpolDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HmmDataGridViewTextBoxColumn
        '
        Me.HmmDataGridViewTextBoxColumn.DataPropertyName = "h_mm"
        Me.HmmDataGridViewTextBoxColumn.HeaderText = "h_mm"
        Me.HmmDataGridViewTextBoxColumn.Name = "HmmDataGridViewTextBoxColumn"
        Me.HmmDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TommDataGridViewTextBoxColumn
        '
        Me.TommDataGridViewTextBoxColumn.DataPropertyName = "to_mm"
        Me.TommDataGridViewTextBoxColumn.HeaderText = "to_mm"
        Me.TommDataGridViewTextBoxColumn.Name = "TommDataGridViewTextBoxColumn"
        Me.TommDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Areacm2DataGridViewTextBoxColumn
        '
        Me.Areacm2DataGridViewTextBoxColumn.DataPropertyName = "area_cm2"
        Me.Areacm2DataGridViewTextBoxColumn.HeaderText = "area_cm2"
        Me.Areacm2DataGridViewTextBoxColumn.Name = "Areacm2DataGridViewTextBoxColumn"
        Me.Areacm2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PesokgmDataGridViewTextBoxColumn
        '
        Me.PesokgmDataGridViewTextBoxColumn.DataPropertyName = "Peso_kg_m"
        Me.PesokgmDataGridViewTextBoxColumn.HeaderText = "Peso_kg_m"
        Me.PesokgmDataGridViewTextBoxColumn.Name = "PesokgmDataGridViewTextBoxColumn"
        Me.PesokgmDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Icm4DataGridViewTextBoxColumn
        '
        Me.Icm4DataGridViewTextBoxColumn.DataPropertyName = "I_cm4"
        Me.Icm4DataGridViewTextBoxColumn.HeaderText = "I_cm4"
        Me.Icm4DataGridViewTextBoxColumn.Name = "Icm4DataGridViewTextBoxColumn"
        Me.Icm4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Wcm3DataGridViewTextBoxColumn
        '
        Me.Wcm3DataGridViewTextBoxColumn.DataPropertyName = "W_cm3"
        Me.Wcm3DataGridViewTextBoxColumn.HeaderText = "W_cm3"
        Me.Wcm3DataGridViewTextBoxColumn.Name = "Wcm3DataGridViewTextBoxColumn"
        Me.Wcm3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'IcmDataGridViewTextBoxColumn
        '
        Me.IcmDataGridViewTextBoxColumn.DataPropertyName = "i_cm"
        Me.IcmDataGridViewTextBoxColumn.HeaderText = "i_cm"
        Me.IcmDataGridViewTextBoxColumn.Name = "IcmDataGridViewTextBoxColumn"
        Me.IcmDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ImaxcmDataGridViewTextBoxColumn
        '
        Me.ImaxcmDataGridViewTextBoxColumn.DataPropertyName = "i_max_cm"
        Me.ImaxcmDataGridViewTextBoxColumn.HeaderText = "i_max_cm"
        Me.ImaxcmDataGridViewTextBoxColumn.Name = "ImaxcmDataGridViewTextBoxColumn"
        Me.ImaxcmDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ImincmDataGridViewTextBoxColumn
        '
        Me.ImincmDataGridViewTextBoxColumn.DataPropertyName = "i_min_cm"
        Me.ImincmDataGridViewTextBoxColumn.HeaderText = "i_min_cm"
        Me.ImincmDataGridViewTextBoxColumn.Name = "ImincmDataGridViewTextBoxColumn"
        Me.ImincmDataGridViewTextBoxColumn.ReadOnly = True
        '
        'XcmDataGridViewTextBoxColumn
        '
        Me.XcmDataGridViewTextBoxColumn.DataPropertyName = "X_cm"
        Me.XcmDataGridViewTextBoxColumn.HeaderText = "X_cm"
        Me.XcmDataGridViewTextBoxColumn.Name = "XcmDataGridViewTextBoxColumn"
        Me.XcmDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CantoneiraAbasIguaisBindingSource
        '
        Me.CantoneiraAbasIguaisBindingSource.DataMember = "Cantoneira Abas Iguais"
        Me.CantoneiraAbasIguaisBindingSource.DataSource = Me.PerfilDataSet
        '
        'PerfilDataSet
        '
        Me.PerfilDataSet.DataSetName = "PerfilDataSet"
        Me.PerfilDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button_CALCULAR
        '
        Me.Button_CALCULAR.Location = New System.Drawing.Point(110, 492)
        Me.Button_CALCULAR.Name = "Button_CALCULAR"
        Me.Button_CALCULAR.Size = New System.Drawing.Size(188, 60)
        Me.Button_CALCULAR.TabIndex = 1
        Me.Button_CALCULAR.Text = "CALCULAR"
        Me.Button_CALCULAR.UseVisualStyleBackColor = True
        '
        'Label_RESULTADOS
        '
        Me.Label_RESULTADOS.AutoSize = True
        Me.Label_RESULTADOS.Location = New System.Drawing.Point(9, 591)
        Me.Label_RESULTADOS.Name = "Label_RESULTADOS"
        Me.Label_RESULTADOS.Size = New System.Drawing.Size(83, 17)
        Me.Label_RESULTADOS.TabIndex = 2
        Me.Label_RESULTADOS.Text = "Resultados:"
        '
        'TextBox_RESULTADOS
        '
        Me.TextBox_RESULTADOS.Location = New System.Drawing.Point(489, 511)
        Me.TextBox_RESULTADOS.Multiline = True
        Me.TextBox_RESULTADOS.Name = "TextBox_RESULTADOS"
        Me.TextBox_RESULTADOS.Size = New System.Drawing.Size(185, 182)
        Me.TextBox_RESULTADOS.TabIndex = 4
        '
        'Cantoneira_Abas_IguaisTableAdapter
        '
        Me.Cantoneira_Abas_IguaisTableAdapter.ClearBeforeFill = True
        '
        'ListBox_TIPO_ACOES
        '
        Me.ListBox_TIPO_ACOES.FormattingEnabled = True
        Me.ListBox_TIPO_ACOES.ItemHeight = 16
        Me.ListBox_TIPO_ACOES.Items.AddRange(New Object() {"Normais", "Especiais", "Excepcionais"})
        Me.ListBox_TIPO_ACOES.Location = New System.Drawing.Point(15, 29)
        Me.ListBox_TIPO_ACOES.Name = "ListBox_TIPO_ACOES"
        Me.ListBox_TIPO_ACOES.Size = New System.Drawing.Size(120, 52)
        Me.ListBox_TIPO_ACOES.TabIndex = 5
        '
        'Label_NUMERO_PARAFUSO_X
        '
        Me.Label_NUMERO_PARAFUSO_X.AutoSize = True
        Me.Label_NUMERO_PARAFUSO_X.Location = New System.Drawing.Point(189, 37)
        Me.Label_NUMERO_PARAFUSO_X.Name = "Label_NUMERO_PARAFUSO_X"
        Me.Label_NUMERO_PARAFUSO_X.Size = New System.Drawing.Size(193, 17)
        Me.Label_NUMERO_PARAFUSO_X.TabIndex = 6
        Me.Label_NUMERO_PARAFUSO_X.Text = "Numeros de Parafusos em X:"
        '
        'Label_NUMERO_PARAFUSO_Y
        '
        Me.Label_NUMERO_PARAFUSO_Y.AutoSize = True
        Me.Label_NUMERO_PARAFUSO_Y.Location = New System.Drawing.Point(189, 65)
        Me.Label_NUMERO_PARAFUSO_Y.Name = "Label_NUMERO_PARAFUSO_Y"
        Me.Label_NUMERO_PARAFUSO_Y.Size = New System.Drawing.Size(193, 17)
        Me.Label_NUMERO_PARAFUSO_Y.TabIndex = 7
        Me.Label_NUMERO_PARAFUSO_Y.Text = "Numeros de Parafusos em Y:"
        '
        'TextBox_NPX
        '
        Me.TextBox_NPX.Location = New System.Drawing.Point(450, 35)
        Me.TextBox_NPX.Name = "TextBox_NPX"
        Me.TextBox_NPX.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_NPX.TabIndex = 8
        Me.TextBox_NPX.Text = "3"
        '
        'TextBox_NPY
        '
        Me.TextBox_NPY.Location = New System.Drawing.Point(450, 63)
        Me.TextBox_NPY.Name = "TextBox_NPY"
        Me.TextBox_NPY.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_NPY.TabIndex = 9
        Me.TextBox_NPY.Text = "1"
        '
        'Label_DIAMETRO_PARAFUSO
        '
        Me.Label_DIAMETRO_PARAFUSO.AutoSize = True
        Me.Label_DIAMETRO_PARAFUSO.Location = New System.Drawing.Point(189, 9)
        Me.Label_DIAMETRO_PARAFUSO.Name = "Label_DIAMETRO_PARAFUSO"
        Me.Label_DIAMETRO_PARAFUSO.Size = New System.Drawing.Size(166, 17)
        Me.Label_DIAMETRO_PARAFUSO.TabIndex = 10
        Me.Label_DIAMETRO_PARAFUSO.Text = "Diametro Parafuso (mm):"
        '
        'TextBox_DIAMETRO_PARAFUSO
        '
        Me.TextBox_DIAMETRO_PARAFUSO.Location = New System.Drawing.Point(450, 7)
        Me.TextBox_DIAMETRO_PARAFUSO.Name = "TextBox_DIAMETRO_PARAFUSO"
        Me.TextBox_DIAMETRO_PARAFUSO.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_DIAMETRO_PARAFUSO.TabIndex = 11
        Me.TextBox_DIAMETRO_PARAFUSO.Text = "9.5"
        '
        'Label_DIAMETRO_FURO
        '
        Me.Label_DIAMETRO_FURO.AutoSize = True
        Me.Label_DIAMETRO_FURO.Location = New System.Drawing.Point(563, 65)
        Me.Label_DIAMETRO_FURO.Name = "Label_DIAMETRO_FURO"
        Me.Label_DIAMETRO_FURO.Size = New System.Drawing.Size(196, 17)
        Me.Label_DIAMETRO_FURO.TabIndex = 12
        Me.Label_DIAMETRO_FURO.Text = "Diametro Furo (Dp + 3.5 mm):"
        '
        'Label_AREA_LIQUIDA
        '
        Me.Label_AREA_LIQUIDA.AutoSize = True
        Me.Label_AREA_LIQUIDA.Location = New System.Drawing.Point(12, 642)
        Me.Label_AREA_LIQUIDA.Name = "Label_AREA_LIQUIDA"
        Me.Label_AREA_LIQUIDA.Size = New System.Drawing.Size(133, 17)
        Me.Label_AREA_LIQUIDA.TabIndex = 14
        Me.Label_AREA_LIQUIDA.Text = "Área Liquida (mm²):"
        '
        'Label_AREA_LIQUIDA_RESULTADO
        '
        Me.Label_AREA_LIQUIDA_RESULTADO.AutoSize = True
        Me.Label_AREA_LIQUIDA_RESULTADO.Location = New System.Drawing.Point(336, 642)
        Me.Label_AREA_LIQUIDA_RESULTADO.Name = "Label_AREA_LIQUIDA_RESULTADO"
        Me.Label_AREA_LIQUIDA_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_AREA_LIQUIDA_RESULTADO.TabIndex = 15
        Me.Label_AREA_LIQUIDA_RESULTADO.Text = "Resultado"
        '
        'Label_AREA_LIQUIDA_EFETIVA
        '
        Me.Label_AREA_LIQUIDA_EFETIVA.AutoSize = True
        Me.Label_AREA_LIQUIDA_EFETIVA.Location = New System.Drawing.Point(12, 659)
        Me.Label_AREA_LIQUIDA_EFETIVA.Name = "Label_AREA_LIQUIDA_EFETIVA"
        Me.Label_AREA_LIQUIDA_EFETIVA.Size = New System.Drawing.Size(180, 17)
        Me.Label_AREA_LIQUIDA_EFETIVA.TabIndex = 16
        Me.Label_AREA_LIQUIDA_EFETIVA.Text = "Área Liquida Efetiva (mm²):"
        '
        'Label_AREA_LIQUIDA_EFETIVA_RESULTADO
        '
        Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.AutoSize = True
        Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Location = New System.Drawing.Point(336, 659)
        Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Name = "Label_AREA_LIQUIDA_EFETIVA_RESULTADO"
        Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.TabIndex = 17
        Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Text = "Resultado"
        '
        'Label_DIAMETRO_FURO_RESULTADO
        '
        Me.Label_DIAMETRO_FURO_RESULTADO.AutoSize = True
        Me.Label_DIAMETRO_FURO_RESULTADO.Location = New System.Drawing.Point(776, 66)
        Me.Label_DIAMETRO_FURO_RESULTADO.Name = "Label_DIAMETRO_FURO_RESULTADO"
        Me.Label_DIAMETRO_FURO_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_DIAMETRO_FURO_RESULTADO.TabIndex = 18
        Me.Label_DIAMETRO_FURO_RESULTADO.Text = "Resultado"
        '
        'Label_Ya1
        '
        Me.Label_Ya1.AutoSize = True
        Me.Label_Ya1.Location = New System.Drawing.Point(12, 608)
        Me.Label_Ya1.Name = "Label_Ya1"
        Me.Label_Ya1.Size = New System.Drawing.Size(37, 17)
        Me.Label_Ya1.TabIndex = 19
        Me.Label_Ya1.Text = "Ya1:"
        '
        'Label_Ya1_RESULTADO
        '
        Me.Label_Ya1_RESULTADO.AutoSize = True
        Me.Label_Ya1_RESULTADO.Location = New System.Drawing.Point(336, 608)
        Me.Label_Ya1_RESULTADO.Name = "Label_Ya1_RESULTADO"
        Me.Label_Ya1_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_Ya1_RESULTADO.TabIndex = 20
        Me.Label_Ya1_RESULTADO.Text = "Resultado"
        '
        'Label_Ya2
        '
        Me.Label_Ya2.AutoSize = True
        Me.Label_Ya2.Location = New System.Drawing.Point(12, 625)
        Me.Label_Ya2.Name = "Label_Ya2"
        Me.Label_Ya2.Size = New System.Drawing.Size(37, 17)
        Me.Label_Ya2.TabIndex = 21
        Me.Label_Ya2.Text = "Ya2:"
        '
        'Label_Ya2_RESULTADO
        '
        Me.Label_Ya2_RESULTADO.AutoSize = True
        Me.Label_Ya2_RESULTADO.Location = New System.Drawing.Point(336, 625)
        Me.Label_Ya2_RESULTADO.Name = "Label_Ya2_RESULTADO"
        Me.Label_Ya2_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_Ya2_RESULTADO.TabIndex = 22
        Me.Label_Ya2_RESULTADO.Text = "Resultado"
        '
        'Label_RUPTURA_SECAO_LIQUIDA
        '
        Me.Label_RUPTURA_SECAO_LIQUIDA.AutoSize = True
        Me.Label_RUPTURA_SECAO_LIQUIDA.Location = New System.Drawing.Point(12, 676)
        Me.Label_RUPTURA_SECAO_LIQUIDA.Name = "Label_RUPTURA_SECAO_LIQUIDA"
        Me.Label_RUPTURA_SECAO_LIQUIDA.Size = New System.Drawing.Size(299, 17)
        Me.Label_RUPTURA_SECAO_LIQUIDA.TabIndex = 23
        Me.Label_RUPTURA_SECAO_LIQUIDA.Text = "Resistência à Ruptura da Seção Líquida (KN):"
        '
        'Label_RUPTURA_SECAO_LIQUIDA_RESULTADO
        '
        Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.AutoSize = True
        Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.Location = New System.Drawing.Point(336, 676)
        Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.Name = "Label_RUPTURA_SECAO_LIQUIDA_RESULTADO"
        Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.TabIndex = 25
        Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.Text = "Resultado"
        '
        'Label_TENSAO_RUPTURA_ACO
        '
        Me.Label_TENSAO_RUPTURA_ACO.AutoSize = True
        Me.Label_TENSAO_RUPTURA_ACO.Location = New System.Drawing.Point(563, 10)
        Me.Label_TENSAO_RUPTURA_ACO.Name = "Label_TENSAO_RUPTURA_ACO"
        Me.Label_TENSAO_RUPTURA_ACO.Size = New System.Drawing.Size(183, 17)
        Me.Label_TENSAO_RUPTURA_ACO.TabIndex = 26
        Me.Label_TENSAO_RUPTURA_ACO.Text = "Tensão de Ruptura do Aço:"
        '
        'TextBox_TENSAO_RUPTURA_ACO
        '
        Me.TextBox_TENSAO_RUPTURA_ACO.Location = New System.Drawing.Point(779, 7)
        Me.TextBox_TENSAO_RUPTURA_ACO.Name = "TextBox_TENSAO_RUPTURA_ACO"
        Me.TextBox_TENSAO_RUPTURA_ACO.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_TENSAO_RUPTURA_ACO.TabIndex = 27
        Me.TextBox_TENSAO_RUPTURA_ACO.Text = "400"
        '
        'TextBox_TENSAO_ESCOAMENTO_ACO
        '
        Me.TextBox_TENSAO_ESCOAMENTO_ACO.Location = New System.Drawing.Point(779, 35)
        Me.TextBox_TENSAO_ESCOAMENTO_ACO.Name = "TextBox_TENSAO_ESCOAMENTO_ACO"
        Me.TextBox_TENSAO_ESCOAMENTO_ACO.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_TENSAO_ESCOAMENTO_ACO.TabIndex = 28
        Me.TextBox_TENSAO_ESCOAMENTO_ACO.Text = "250"
        '
        'Label_TENSAO_ESCOAMENTO_ACO
        '
        Me.Label_TENSAO_ESCOAMENTO_ACO.AutoSize = True
        Me.Label_TENSAO_ESCOAMENTO_ACO.Location = New System.Drawing.Point(563, 38)
        Me.Label_TENSAO_ESCOAMENTO_ACO.Name = "Label_TENSAO_ESCOAMENTO_ACO"
        Me.Label_TENSAO_ESCOAMENTO_ACO.Size = New System.Drawing.Size(210, 17)
        Me.Label_TENSAO_ESCOAMENTO_ACO.TabIndex = 29
        Me.Label_TENSAO_ESCOAMENTO_ACO.Text = "Tensão de Escoamento do Aço:"
        '
        'TextBox_DISTANCIA_PARAFUSO_X
        '
        Me.TextBox_DISTANCIA_PARAFUSO_X.Location = New System.Drawing.Point(450, 91)
        Me.TextBox_DISTANCIA_PARAFUSO_X.Name = "TextBox_DISTANCIA_PARAFUSO_X"
        Me.TextBox_DISTANCIA_PARAFUSO_X.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_DISTANCIA_PARAFUSO_X.TabIndex = 30
        Me.TextBox_DISTANCIA_PARAFUSO_X.Text = "50"
        '
        'Label_DISTANCIA_PARAFUSO_X
        '
        Me.Label_DISTANCIA_PARAFUSO_X.AutoSize = True
        Me.Label_DISTANCIA_PARAFUSO_X.Location = New System.Drawing.Point(189, 93)
        Me.Label_DISTANCIA_PARAFUSO_X.Name = "Label_DISTANCIA_PARAFUSO_X"
        Me.Label_DISTANCIA_PARAFUSO_X.Size = New System.Drawing.Size(248, 17)
        Me.Label_DISTANCIA_PARAFUSO_X.TabIndex = 31
        Me.Label_DISTANCIA_PARAFUSO_X.Text = "Distância Entre Parafusos em X (mm):"
        '
        'Label_DISTANCIA_PARAFUSO_Y
        '
        Me.Label_DISTANCIA_PARAFUSO_Y.AutoSize = True
        Me.Label_DISTANCIA_PARAFUSO_Y.Location = New System.Drawing.Point(189, 121)
        Me.Label_DISTANCIA_PARAFUSO_Y.Name = "Label_DISTANCIA_PARAFUSO_Y"
        Me.Label_DISTANCIA_PARAFUSO_Y.Size = New System.Drawing.Size(248, 17)
        Me.Label_DISTANCIA_PARAFUSO_Y.TabIndex = 32
        Me.Label_DISTANCIA_PARAFUSO_Y.Text = "Distância Entre Parafusos em Y (mm):"
        '
        'TextBox_DISTANCIA_PARAFUSO_Y
        '
        Me.TextBox_DISTANCIA_PARAFUSO_Y.Location = New System.Drawing.Point(450, 119)
        Me.TextBox_DISTANCIA_PARAFUSO_Y.Name = "TextBox_DISTANCIA_PARAFUSO_Y"
        Me.TextBox_DISTANCIA_PARAFUSO_Y.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_DISTANCIA_PARAFUSO_Y.TabIndex = 33
        Me.TextBox_DISTANCIA_PARAFUSO_Y.Text = "0"
        '
        'Label_DISTANCIA_PARAFUSO_BORDA
        '
        Me.Label_DISTANCIA_PARAFUSO_BORDA.AutoSize = True
        Me.Label_DISTANCIA_PARAFUSO_BORDA.Location = New System.Drawing.Point(189, 150)
        Me.Label_DISTANCIA_PARAFUSO_BORDA.Name = "Label_DISTANCIA_PARAFUSO_BORDA"
        Me.Label_DISTANCIA_PARAFUSO_BORDA.Size = New System.Drawing.Size(255, 17)
        Me.Label_DISTANCIA_PARAFUSO_BORDA.TabIndex = 34
        Me.Label_DISTANCIA_PARAFUSO_BORDA.Text = "Distância dos Parafusos à Borda (mm):"
        '
        'TextBox_DISTANCIA_PARAFUSO_BORDA
        '
        Me.TextBox_DISTANCIA_PARAFUSO_BORDA.Location = New System.Drawing.Point(450, 147)
        Me.TextBox_DISTANCIA_PARAFUSO_BORDA.Name = "TextBox_DISTANCIA_PARAFUSO_BORDA"
        Me.TextBox_DISTANCIA_PARAFUSO_BORDA.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_DISTANCIA_PARAFUSO_BORDA.TabIndex = 35
        Me.TextBox_DISTANCIA_PARAFUSO_BORDA.Text = "30"
        '
        'Label_ESCOAMENTO_SECAO_BRUTA
        '
        Me.Label_ESCOAMENTO_SECAO_BRUTA.AutoSize = True
        Me.Label_ESCOAMENTO_SECAO_BRUTA.Location = New System.Drawing.Point(12, 693)
        Me.Label_ESCOAMENTO_SECAO_BRUTA.Name = "Label_ESCOAMENTO_SECAO_BRUTA"
        Me.Label_ESCOAMENTO_SECAO_BRUTA.Size = New System.Drawing.Size(314, 17)
        Me.Label_ESCOAMENTO_SECAO_BRUTA.TabIndex = 36
        Me.Label_ESCOAMENTO_SECAO_BRUTA.Text = "Resistência ao Escomento da Seção Bruta (KN):"
        '
        'Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO
        '
        Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.AutoSize = True
        Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.Location = New System.Drawing.Point(336, 693)
        Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.Name = "Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO"
        Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.TabIndex = 37
        Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.Text = "Resultado"
        '
        'Label_CISALHAMENTO_BLOCO
        '
        Me.Label_CISALHAMENTO_BLOCO.AutoSize = True
        Me.Label_CISALHAMENTO_BLOCO.Location = New System.Drawing.Point(12, 710)
        Me.Label_CISALHAMENTO_BLOCO.Name = "Label_CISALHAMENTO_BLOCO"
        Me.Label_CISALHAMENTO_BLOCO.Size = New System.Drawing.Size(286, 17)
        Me.Label_CISALHAMENTO_BLOCO.TabIndex = 38
        Me.Label_CISALHAMENTO_BLOCO.Text = "Resistência ao Cisalhamento de Bloco (KN):"
        '
        'Label_CISALHAMENTO_BLOCO_RESULTADO
        '
        Me.Label_CISALHAMENTO_BLOCO_RESULTADO.AutoSize = True
        Me.Label_CISALHAMENTO_BLOCO_RESULTADO.Location = New System.Drawing.Point(336, 710)
        Me.Label_CISALHAMENTO_BLOCO_RESULTADO.Name = "Label_CISALHAMENTO_BLOCO_RESULTADO"
        Me.Label_CISALHAMENTO_BLOCO_RESULTADO.Size = New System.Drawing.Size(72, 17)
        Me.Label_CISALHAMENTO_BLOCO_RESULTADO.TabIndex = 39
        Me.Label_CISALHAMENTO_BLOCO_RESULTADO.Text = "Resultado"
        '
        'Label_COEFICIENTE_TENSAO
        '
        Me.Label_COEFICIENTE_TENSAO.AutoSize = True
        Me.Label_COEFICIENTE_TENSAO.Location = New System.Drawing.Point(12, 91)
        Me.Label_COEFICIENTE_TENSAO.Name = "Label_COEFICIENTE_TENSAO"
        Me.Label_COEFICIENTE_TENSAO.Size = New System.Drawing.Size(60, 17)
        Me.Label_COEFICIENTE_TENSAO.TabIndex = 40
        Me.Label_COEFICIENTE_TENSAO.Text = "Tensão:"
        '
        'ListBox_COEFICIENTE_TENSAO
        '
        Me.ListBox_COEFICIENTE_TENSAO.FormattingEnabled = True
        Me.ListBox_COEFICIENTE_TENSAO.ItemHeight = 16
        Me.ListBox_COEFICIENTE_TENSAO.Items.AddRange(New Object() {"Uniforme", "Não Uniforme"})
        Me.ListBox_COEFICIENTE_TENSAO.Location = New System.Drawing.Point(15, 111)
        Me.ListBox_COEFICIENTE_TENSAO.Name = "ListBox_COEFICIENTE_TENSAO"
        Me.ListBox_COEFICIENTE_TENSAO.Size = New System.Drawing.Size(120, 36)
        Me.ListBox_COEFICIENTE_TENSAO.TabIndex = 41
        '
        'Label_COMBINACAO_ACOES
        '
        Me.Label_COMBINACAO_ACOES.AutoSize = True
        Me.Label_COMBINACAO_ACOES.Location = New System.Drawing.Point(12, 9)
        Me.Label_COMBINACAO_ACOES.Name = "Label_COMBINACAO_ACOES"
        Me.Label_COMBINACAO_ACOES.Size = New System.Drawing.Size(153, 17)
        Me.Label_COMBINACAO_ACOES.TabIndex = 42
        Me.Label_COMBINACAO_ACOES.Text = "Combinação de Ações:"
        '
        'Janela
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1592, 768)
        Me.Controls.Add(Me.Label_COMBINACAO_ACOES)
        Me.Controls.Add(Me.ListBox_COEFICIENTE_TENSAO)
        Me.Controls.Add(Me.Label_COEFICIENTE_TENSAO)
        Me.Controls.Add(Me.Label_CISALHAMENTO_BLOCO_RESULTADO)
        Me.Controls.Add(Me.Label_CISALHAMENTO_BLOCO)
        Me.Controls.Add(Me.Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO)
        Me.Controls.Add(Me.Label_ESCOAMENTO_SECAO_BRUTA)
        Me.Controls.Add(Me.TextBox_DISTANCIA_PARAFUSO_BORDA)
        Me.Controls.Add(Me.Label_DISTANCIA_PARAFUSO_BORDA)
        Me.Controls.Add(Me.TextBox_DISTANCIA_PARAFUSO_Y)
        Me.Controls.Add(Me.Label_DISTANCIA_PARAFUSO_Y)
        Me.Controls.Add(Me.Label_DISTANCIA_PARAFUSO_X)
        Me.Controls.Add(Me.TextBox_DISTANCIA_PARAFUSO_X)
        Me.Controls.Add(Me.Label_TENSAO_ESCOAMENTO_ACO)
        Me.Controls.Add(Me.TextBox_TENSAO_ESCOAMENTO_ACO)
        Me.Controls.Add(Me.TextBox_TENSAO_RUPTURA_ACO)
        Me.Controls.Add(Me.Label_TENSAO_RUPTURA_ACO)
        Me.Controls.Add(Me.Label_RUPTURA_SECAO_LIQUIDA_RESULTADO)
        Me.Controls.Add(Me.Label_RUPTURA_SECAO_LIQUIDA)
        Me.Controls.Add(Me.Label_Ya2_RESULTADO)
        Me.Controls.Add(Me.Label_Ya2)
        Me.Controls.Add(Me.Label_Ya1_RESULTADO)
        Me.Controls.Add(Me.Label_Ya1)
        Me.Controls.Add(Me.Label_DIAMETRO_FURO_RESULTADO)
        Me.Controls.Add(Me.Label_AREA_LIQUIDA_EFETIVA_RESULTADO)
        Me.Controls.Add(Me.Label_AREA_LIQUIDA_EFETIVA)
        Me.Controls.Add(Me.Label_AREA_LIQUIDA_RESULTADO)
        Me.Controls.Add(Me.Label_AREA_LIQUIDA)
        Me.Controls.Add(Me.Label_DIAMETRO_FURO)
        Me.Controls.Add(Me.TextBox_DIAMETRO_PARAFUSO)
        Me.Controls.Add(Me.Label_DIAMETRO_PARAFUSO)
        Me.Controls.Add(Me.TextBox_NPY)
        Me.Controls.Add(Me.TextBox_NPX)
        Me.Controls.Add(Me.Label_NUMERO_PARAFUSO_Y)
        Me.Controls.Add(Me.Label_NUMERO_PARAFUSO_X)
        Me.Controls.Add(Me.ListBox_TIPO_ACOES)
        Me.Controls.Add(Me.TextBox_RESULTADOS)
        Me.Controls.Add(Me.Label_RESULTADOS)
        Me.Controls.Add(Me.Button_CALCULAR)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Janela"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CantoneiraAbasIguaisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfilDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PerfilDataSet As Projeto_003.PerfilDataSet
    Friend WithEvents CantoneiraAbasIguaisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cantoneira_Abas_IguaisTableAdapter As Projeto_003.PerfilDataSetTableAdapters.Cantoneira_Abas_IguaisTableAdapter
    Friend WithEvents TipoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HpolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HmmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TommDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Areacm2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesokgmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Icm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wcm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IcmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImaxcmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImincmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XcmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_CALCULAR As System.Windows.Forms.Button
    Friend WithEvents Label_RESULTADOS As System.Windows.Forms.Label
    Friend WithEvents TextBox_RESULTADOS As System.Windows.Forms.TextBox
    Friend WithEvents ListBox_TIPO_ACOES As System.Windows.Forms.ListBox
    Friend WithEvents Label_NUMERO_PARAFUSO_X As System.Windows.Forms.Label
    Friend WithEvents Label_NUMERO_PARAFUSO_Y As System.Windows.Forms.Label
    Friend WithEvents TextBox_NPX As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_NPY As System.Windows.Forms.TextBox
    Friend WithEvents Label_DIAMETRO_PARAFUSO As System.Windows.Forms.Label
    Friend WithEvents TextBox_DIAMETRO_PARAFUSO As System.Windows.Forms.TextBox
    Friend WithEvents Label_DIAMETRO_FURO As System.Windows.Forms.Label
    Friend WithEvents Label_AREA_LIQUIDA As System.Windows.Forms.Label
    Friend WithEvents Label_AREA_LIQUIDA_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_AREA_LIQUIDA_EFETIVA As System.Windows.Forms.Label
    Friend WithEvents Label_AREA_LIQUIDA_EFETIVA_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_DIAMETRO_FURO_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_Ya1 As System.Windows.Forms.Label
    Friend WithEvents Label_Ya1_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_Ya2 As System.Windows.Forms.Label
    Friend WithEvents Label_Ya2_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_RUPTURA_SECAO_LIQUIDA As System.Windows.Forms.Label
    Friend WithEvents Label_RUPTURA_SECAO_LIQUIDA_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_TENSAO_RUPTURA_ACO As System.Windows.Forms.Label
    Friend WithEvents TextBox_TENSAO_RUPTURA_ACO As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TENSAO_ESCOAMENTO_ACO As System.Windows.Forms.TextBox
    Friend WithEvents Label_TENSAO_ESCOAMENTO_ACO As System.Windows.Forms.Label
    Friend WithEvents TextBox_DISTANCIA_PARAFUSO_X As System.Windows.Forms.TextBox
    Friend WithEvents Label_DISTANCIA_PARAFUSO_X As System.Windows.Forms.Label
    Friend WithEvents Label_DISTANCIA_PARAFUSO_Y As System.Windows.Forms.Label
    Friend WithEvents TextBox_DISTANCIA_PARAFUSO_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label_DISTANCIA_PARAFUSO_BORDA As System.Windows.Forms.Label
    Friend WithEvents TextBox_DISTANCIA_PARAFUSO_BORDA As System.Windows.Forms.TextBox
    Friend WithEvents Label_ESCOAMENTO_SECAO_BRUTA As System.Windows.Forms.Label
    Friend WithEvents Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_CISALHAMENTO_BLOCO As System.Windows.Forms.Label
    Friend WithEvents Label_CISALHAMENTO_BLOCO_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_COEFICIENTE_TENSAO As System.Windows.Forms.Label
    Friend WithEvents ListBox_COEFICIENTE_TENSAO As System.Windows.Forms.ListBox
    Friend WithEvents Label_COMBINACAO_ACOES As System.Windows.Forms.Label


End Class
