Partial Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_BELNETOR))
        '
        'Label_TIRANTE_RESULTADOS
        '
        Me.Label_TIRANTE_RESULTADOS.Location = New System.Drawing.Point(9, 31)
        Me.Label_TIRANTE_RESULTADOS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_RESULTADOS.Name = "Label_TIRANTE_RESULTADOS"
        Me.Label_TIRANTE_RESULTADOS.Size = New System.Drawing.Size(65, 14)
        Me.Label_TIRANTE_RESULTADOS.TabIndex = 45
        Me.Label_TIRANTE_RESULTADOS.Text = "Resultado:"
        '
        'TextBox_TIRANTE_CARGA_TRACAO
        '
        Me.TextBox_TIRANTE_CARGA_TRACAO.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_TIRANTE_CARGA_TRACAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TIRANTE_CARGA_TRACAO.Name = "TextBox_TIRANTE_CARGA_TRACAO"
        Me.TextBox_TIRANTE_CARGA_TRACAO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TIRANTE_CARGA_TRACAO.TabIndex = 47
        '
        'Label_TIRANTE_CARGA_TRACAO
        '
        Me.Label_TIRANTE_CARGA_TRACAO.AutoSize = True
        Me.Label_TIRANTE_CARGA_TRACAO.Location = New System.Drawing.Point(8, 27)
        Me.Label_TIRANTE_CARGA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TIRANTE_CARGA_TRACAO.Name = "Label_TIRANTE_CARGA_TRACAO"
        Me.Label_TIRANTE_CARGA_TRACAO.Size = New System.Drawing.Size(177, 13)
        Me.Label_TIRANTE_CARGA_TRACAO.TabIndex = 46
        Me.Label_TIRANTE_CARGA_TRACAO.Text = "Carga Solicitante Tração - Nsd (KN):"
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Items.AddRange(New Object() {"Cantoneira Abas Iguais", "Perfil U"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Size = New System.Drawing.Size(228, 21)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.TabIndex = 44
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(246, 382)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(212, 117)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 116
        Me.PictureBox1.TabStop = False
        '
        'TabPage_ESCORA
        '
        Me.TabPage_ESCORA.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_ESCORA.Controls.Add(Me.GroupBox5)
        Me.TabPage_ESCORA.Controls.Add(Me.TextBox_ESCORA_K_RESULTADO)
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
        Me.TabPage_ESCORA.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_ESCORA.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_ESCORA.Name = "TabPage_ESCORA"
        Me.TabPage_ESCORA.Size = New System.Drawing.Size(492, 588)
        Me.TabPage_ESCORA.TabIndex = 4
        Me.TabPage_ESCORA.Text = "Escora"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label_ESCORA_RESISTENCIA_COMPRESSAO)
        Me.GroupBox5.Controls.Add(Me.Label_ESCORA_RESULTADOS)
        Me.GroupBox5.Controls.Add(Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO)
        Me.GroupBox5.Controls.Add(Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 532)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(412, 56)
        Me.GroupBox5.TabIndex = 112
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Resultado"
        '
        'Label_ESCORA_RESISTENCIA_COMPRESSAO
        '
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.AutoSize = True
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Location = New System.Drawing.Point(5, 15)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Name = "Label_ESCORA_RESISTENCIA_COMPRESSAO"
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Size = New System.Drawing.Size(211, 14)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.TabIndex = 103
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO.Text = "Resistência à Compressão - Nrd (KN):"
        '
        'Label_ESCORA_RESULTADOS
        '
        Me.Label_ESCORA_RESULTADOS.AutoSize = True
        Me.Label_ESCORA_RESULTADOS.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_RESULTADOS.Location = New System.Drawing.Point(5, 31)
        Me.Label_ESCORA_RESULTADOS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_RESULTADOS.Name = "Label_ESCORA_RESULTADOS"
        Me.Label_ESCORA_RESULTADOS.Size = New System.Drawing.Size(65, 14)
        Me.Label_ESCORA_RESULTADOS.TabIndex = 104
        Me.Label_ESCORA_RESULTADOS.Text = "Resultado:"
        '
        'Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO
        '
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(240, 31)
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Name = "Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO"
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.TabIndex = 110
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO
        '
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.AutoSize = True
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Location = New System.Drawing.Point(240, 15)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Name = "Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO"
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.TabIndex = 109
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = "Resultado"
        Me.Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = False
        '
        'TextBox_ESCORA_K_RESULTADO
        '
        Me.TextBox_ESCORA_K_RESULTADO.Location = New System.Drawing.Point(354, 142)
        Me.TextBox_ESCORA_K_RESULTADO.Name = "TextBox_ESCORA_K_RESULTADO"
        Me.TextBox_ESCORA_K_RESULTADO.ReadOnly = True
        Me.TextBox_ESCORA_K_RESULTADO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_ESCORA_K_RESULTADO.TabIndex = 111
        Me.TextBox_ESCORA_K_RESULTADO.Text = "1"
        '
        'TextBox_ESCORA_CARGA_COMPRESSAO
        '
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Name = "TextBox_ESCORA_CARGA_COMPRESSAO"
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_ESCORA_CARGA_COMPRESSAO.TabIndex = 98
        '
        'Label_ESCORA_CARGA_COMPRESSAO
        '
        Me.Label_ESCORA_CARGA_COMPRESSAO.AutoSize = True
        Me.Label_ESCORA_CARGA_COMPRESSAO.Location = New System.Drawing.Point(8, 27)
        Me.Label_ESCORA_CARGA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCORA_CARGA_COMPRESSAO.Name = "Label_ESCORA_CARGA_COMPRESSAO"
        Me.Label_ESCORA_CARGA_COMPRESSAO.Size = New System.Drawing.Size(201, 13)
        Me.Label_ESCORA_CARGA_COMPRESSAO.TabIndex = 97
        Me.Label_ESCORA_CARGA_COMPRESSAO.Text = "Carga Solicitante Compressão - Nsd (KN):"
        '
        'Label_ESCORA_L_LIM
        '
        Me.Label_ESCORA_L_LIM.AutoSize = True
        Me.Label_ESCORA_L_LIM.Location = New System.Drawing.Point(8, 73)
        Me.Label_ESCORA_L_LIM.Name = "Label_ESCORA_L_LIM"
        Me.Label_ESCORA_L_LIM.Size = New System.Drawing.Size(160, 13)
        Me.Label_ESCORA_L_LIM.TabIndex = 89
        Me.Label_ESCORA_L_LIM.Text = "Comprimento Limite - Llim (cm):"
        '
        'Label_ESCORA_L_LIM_RESULTADO
        '
        Me.Label_ESCORA_L_LIM_RESULTADO.AutoSize = True
        Me.Label_ESCORA_L_LIM_RESULTADO.Location = New System.Drawing.Point(354, 73)
        Me.Label_ESCORA_L_LIM_RESULTADO.Name = "Label_ESCORA_L_LIM_RESULTADO"
        Me.Label_ESCORA_L_LIM_RESULTADO.Size = New System.Drawing.Size(0, 13)
        Me.Label_ESCORA_L_LIM_RESULTADO.TabIndex = 90
        '
        'Label_ESCORA_K
        '
        Me.Label_ESCORA_K.AutoSize = True
        Me.Label_ESCORA_K.Location = New System.Drawing.Point(8, 142)
        Me.Label_ESCORA_K.Name = "Label_ESCORA_K"
        Me.Label_ESCORA_K.Size = New System.Drawing.Size(208, 13)
        Me.Label_ESCORA_K.TabIndex = 95
        Me.Label_ESCORA_K.Text = "Coeficiente de Flambagem por Flexão - K:"
        '
        'TextBox_ESCORA_FY
        '
        Me.TextBox_ESCORA_FY.Location = New System.Drawing.Point(354, 119)
        Me.TextBox_ESCORA_FY.Name = "TextBox_ESCORA_FY"
        Me.TextBox_ESCORA_FY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_ESCORA_FY.TabIndex = 94
        '
        'Label_ESCORA_FY
        '
        Me.Label_ESCORA_FY.AutoSize = True
        Me.Label_ESCORA_FY.Location = New System.Drawing.Point(8, 119)
        Me.Label_ESCORA_FY.Name = "Label_ESCORA_FY"
        Me.Label_ESCORA_FY.Size = New System.Drawing.Size(218, 13)
        Me.Label_ESCORA_FY.TabIndex = 93
        Me.Label_ESCORA_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'TextBox_ESCORA_E
        '
        Me.TextBox_ESCORA_E.Location = New System.Drawing.Point(354, 96)
        Me.TextBox_ESCORA_E.Name = "TextBox_ESCORA_E"
        Me.TextBox_ESCORA_E.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_ESCORA_E.TabIndex = 92
        '
        'Label_ESCORA_E
        '
        Me.Label_ESCORA_E.AutoSize = True
        Me.Label_ESCORA_E.Location = New System.Drawing.Point(8, 96)
        Me.Label_ESCORA_E.Name = "Label_ESCORA_E"
        Me.Label_ESCORA_E.Size = New System.Drawing.Size(181, 13)
        Me.Label_ESCORA_E.TabIndex = 91
        Me.Label_ESCORA_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        '
        'TextBox_ESCORA_L
        '
        Me.TextBox_ESCORA_L.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_ESCORA_L.Name = "TextBox_ESCORA_L"
        Me.TextBox_ESCORA_L.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_ESCORA_L.TabIndex = 88
        '
        'Label_ESCORA_L
        '
        Me.Label_ESCORA_L.AutoSize = True
        Me.Label_ESCORA_L.Location = New System.Drawing.Point(8, 50)
        Me.Label_ESCORA_L.Name = "Label_ESCORA_L"
        Me.Label_ESCORA_L.Size = New System.Drawing.Size(112, 13)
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
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Items.AddRange(New Object() {"Cantoneira Abas Iguais", "Perfil U", "Perfil I", "Perfil W Tipo I", "Perfil W Tipo HP", "Perfil W Tipo H", "Perfil CS", "Perfil CVS", "Perfil VS", "Custom Perfil I Soldado", "Custom Perfil I Laminado"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Size = New System.Drawing.Size(228, 21)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.TabIndex = 46
        '
        'Label_ESCOLHA_TIPO_PERFIL_ESCORA
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Name = "Label_ESCOLHA_TIPO_PERFIL_ESCORA"
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Size = New System.Drawing.Size(124, 12)
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.TabIndex = 45
        Me.Label_ESCOLHA_TIPO_PERFIL_ESCORA.Text = "Escolha o Tipo de Perfil:"
        '
        'TabPage_TRELICA
        '
        Me.TabPage_TRELICA.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_TRELICA.Controls.Add(Me.GroupBox4)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_K_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_CARGA_COMPRESSAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_MAXIMA_COMPRESSAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_L_LIM)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_L_LIM_RESULTADO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_K)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_E)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_E)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_L)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_L)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_CARGA_TRACAO)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_MAXIMA_TRACAO)
        Me.TabPage_TRELICA.Controls.Add(Me.TextBox_TRELICA_DPB)
        Me.TabPage_TRELICA.Controls.Add(Me.Label_TRELICA_DPB)
        Me.TabPage_TRELICA.Controls.Add(Me.Button_TRELICA_CALCULAR)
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
        Me.TabPage_TRELICA.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_TRELICA.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_TRELICA.Name = "TabPage_TRELICA"
        Me.TabPage_TRELICA.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage_TRELICA.Size = New System.Drawing.Size(492, 588)
        Me.TabPage_TRELICA.TabIndex = 1
        Me.TabPage_TRELICA.Text = "Treliça"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_RESISTENCIA_TRACAO)
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO)
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO)
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_TRACAO_VALIDACAO)
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO)
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO)
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_COMPRESSAO_VALIDACAO)
        Me.GroupBox4.Controls.Add(Me.Label_TRELICA_RESISTENCIA_COMPRESSAO)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 506)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(401, 80)
        Me.GroupBox4.TabIndex = 117
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Resultado"
        '
        'Label_TRELICA_RESISTENCIA_TRACAO
        '
        Me.Label_TRELICA_RESISTENCIA_TRACAO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Location = New System.Drawing.Point(5, 15)
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Name = "Label_TRELICA_RESISTENCIA_TRACAO"
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Size = New System.Drawing.Size(175, 14)
        Me.Label_TRELICA_RESISTENCIA_TRACAO.TabIndex = 68
        Me.Label_TRELICA_RESISTENCIA_TRACAO.Text = "Resistência à Tração - Nrd (KN):"
        '
        'Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO
        '
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Location = New System.Drawing.Point(240, 15)
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Name = "Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO"
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.TabIndex = 69
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Visible = False
        '
        'Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO
        '
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(240, 63)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Name = "Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO"
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.TabIndex = 114
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_TRELICA_TRACAO_VALIDACAO
        '
        Me.Label_TRELICA_TRACAO_VALIDACAO.AutoSize = True
        Me.Label_TRELICA_TRACAO_VALIDACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_TRACAO_VALIDACAO.Location = New System.Drawing.Point(5, 31)
        Me.Label_TRELICA_TRACAO_VALIDACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_TRACAO_VALIDACAO.Name = "Label_TRELICA_TRACAO_VALIDACAO"
        Me.Label_TRELICA_TRACAO_VALIDACAO.Size = New System.Drawing.Size(65, 14)
        Me.Label_TRELICA_TRACAO_VALIDACAO.TabIndex = 70
        Me.Label_TRELICA_TRACAO_VALIDACAO.Text = "Resultado:"
        '
        'Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO
        '
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Location = New System.Drawing.Point(240, 47)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Name = "Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO"
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.TabIndex = 113
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = False
        '
        'Label_TRELICA_TRACAO_VALIDACAO_RESULTADO
        '
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(240, 31)
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Name = "Label_TRELICA_TRACAO_VALIDACAO_RESULTADO"
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.TabIndex = 73
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_TRELICA_COMPRESSAO_VALIDACAO
        '
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.AutoSize = True
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Location = New System.Drawing.Point(5, 63)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Name = "Label_TRELICA_COMPRESSAO_VALIDACAO"
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Size = New System.Drawing.Size(65, 14)
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.TabIndex = 112
        Me.Label_TRELICA_COMPRESSAO_VALIDACAO.Text = "Resultado:"
        '
        'Label_TRELICA_RESISTENCIA_COMPRESSAO
        '
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.AutoSize = True
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Location = New System.Drawing.Point(5, 47)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Name = "Label_TRELICA_RESISTENCIA_COMPRESSAO"
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Size = New System.Drawing.Size(211, 14)
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.TabIndex = 111
        Me.Label_TRELICA_RESISTENCIA_COMPRESSAO.Text = "Resistência à Compressão - Nrd (KN):"
        '
        'TextBox_TRELICA_K_RESULTADO
        '
        Me.TextBox_TRELICA_K_RESULTADO.Location = New System.Drawing.Point(354, 326)
        Me.TextBox_TRELICA_K_RESULTADO.Name = "TextBox_TRELICA_K_RESULTADO"
        Me.TextBox_TRELICA_K_RESULTADO.ReadOnly = True
        Me.TextBox_TRELICA_K_RESULTADO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_K_RESULTADO.TabIndex = 116
        Me.TextBox_TRELICA_K_RESULTADO.Text = "1"
        '
        'TextBox_TRELICA_CARGA_COMPRESSAO
        '
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Name = "TextBox_TRELICA_CARGA_COMPRESSAO"
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_CARGA_COMPRESSAO.TabIndex = 110
        '
        'Label_TRELICA_MAXIMA_COMPRESSAO
        '
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.AutoSize = True
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Location = New System.Drawing.Point(8, 50)
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Name = "Label_TRELICA_MAXIMA_COMPRESSAO"
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Size = New System.Drawing.Size(201, 13)
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.TabIndex = 109
        Me.Label_TRELICA_MAXIMA_COMPRESSAO.Text = "Carga Solicitante Compressão - Nsd (KN):"
        '
        'Label_TRELICA_L_LIM
        '
        Me.Label_TRELICA_L_LIM.AutoSize = True
        Me.Label_TRELICA_L_LIM.Location = New System.Drawing.Point(8, 303)
        Me.Label_TRELICA_L_LIM.Name = "Label_TRELICA_L_LIM"
        Me.Label_TRELICA_L_LIM.Size = New System.Drawing.Size(160, 13)
        Me.Label_TRELICA_L_LIM.TabIndex = 101
        Me.Label_TRELICA_L_LIM.Text = "Comprimento Limite - Llim (cm):"
        '
        'Label_TRELICA_L_LIM_RESULTADO
        '
        Me.Label_TRELICA_L_LIM_RESULTADO.AutoSize = True
        Me.Label_TRELICA_L_LIM_RESULTADO.Location = New System.Drawing.Point(354, 303)
        Me.Label_TRELICA_L_LIM_RESULTADO.Name = "Label_TRELICA_L_LIM_RESULTADO"
        Me.Label_TRELICA_L_LIM_RESULTADO.Size = New System.Drawing.Size(0, 13)
        Me.Label_TRELICA_L_LIM_RESULTADO.TabIndex = 102
        '
        'Label_TRELICA_K
        '
        Me.Label_TRELICA_K.AutoSize = True
        Me.Label_TRELICA_K.Location = New System.Drawing.Point(8, 326)
        Me.Label_TRELICA_K.Name = "Label_TRELICA_K"
        Me.Label_TRELICA_K.Size = New System.Drawing.Size(208, 13)
        Me.Label_TRELICA_K.TabIndex = 107
        Me.Label_TRELICA_K.Text = "Coeficiente de Flambagem por Flexão - K:"
        '
        'TextBox_TRELICA_E
        '
        Me.TextBox_TRELICA_E.Location = New System.Drawing.Point(354, 349)
        Me.TextBox_TRELICA_E.Name = "TextBox_TRELICA_E"
        Me.TextBox_TRELICA_E.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_E.TabIndex = 104
        '
        'Label_TRELICA_E
        '
        Me.Label_TRELICA_E.AutoSize = True
        Me.Label_TRELICA_E.Location = New System.Drawing.Point(8, 349)
        Me.Label_TRELICA_E.Name = "Label_TRELICA_E"
        Me.Label_TRELICA_E.Size = New System.Drawing.Size(181, 13)
        Me.Label_TRELICA_E.TabIndex = 103
        Me.Label_TRELICA_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        '
        'TextBox_TRELICA_L
        '
        Me.TextBox_TRELICA_L.Location = New System.Drawing.Point(354, 280)
        Me.TextBox_TRELICA_L.Name = "TextBox_TRELICA_L"
        Me.TextBox_TRELICA_L.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_L.TabIndex = 100
        '
        'Label_TRELICA_L
        '
        Me.Label_TRELICA_L.AutoSize = True
        Me.Label_TRELICA_L.Location = New System.Drawing.Point(8, 280)
        Me.Label_TRELICA_L.Name = "Label_TRELICA_L"
        Me.Label_TRELICA_L.Size = New System.Drawing.Size(112, 13)
        Me.Label_TRELICA_L.TabIndex = 99
        Me.Label_TRELICA_L.Text = "Comprimento - L (cm):"
        '
        'TextBox_TRELICA_CARGA_TRACAO
        '
        Me.TextBox_TRELICA_CARGA_TRACAO.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_TRELICA_CARGA_TRACAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_CARGA_TRACAO.Name = "TextBox_TRELICA_CARGA_TRACAO"
        Me.TextBox_TRELICA_CARGA_TRACAO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_CARGA_TRACAO.TabIndex = 72
        '
        'Label_TRELICA_MAXIMA_TRACAO
        '
        Me.Label_TRELICA_MAXIMA_TRACAO.AutoSize = True
        Me.Label_TRELICA_MAXIMA_TRACAO.Location = New System.Drawing.Point(8, 27)
        Me.Label_TRELICA_MAXIMA_TRACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_MAXIMA_TRACAO.Name = "Label_TRELICA_MAXIMA_TRACAO"
        Me.Label_TRELICA_MAXIMA_TRACAO.Size = New System.Drawing.Size(177, 13)
        Me.Label_TRELICA_MAXIMA_TRACAO.TabIndex = 71
        Me.Label_TRELICA_MAXIMA_TRACAO.Text = "Carga Solicitante Tração - Nsd (KN):"
        '
        'TextBox_TRELICA_DPB
        '
        Me.TextBox_TRELICA_DPB.Location = New System.Drawing.Point(354, 211)
        Me.TextBox_TRELICA_DPB.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_DPB.Name = "TextBox_TRELICA_DPB"
        Me.TextBox_TRELICA_DPB.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_DPB.TabIndex = 67
        '
        'Label_TRELICA_DPB
        '
        Me.Label_TRELICA_DPB.AutoSize = True
        Me.Label_TRELICA_DPB.Location = New System.Drawing.Point(8, 211)
        Me.Label_TRELICA_DPB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_DPB.Name = "Label_TRELICA_DPB"
        Me.Label_TRELICA_DPB.Size = New System.Drawing.Size(213, 13)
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
        'TextBox_TRELICA_DPY
        '
        Me.TextBox_TRELICA_DPY.Location = New System.Drawing.Point(354, 188)
        Me.TextBox_TRELICA_DPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_DPY.Name = "TextBox_TRELICA_DPY"
        Me.TextBox_TRELICA_DPY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_DPY.TabIndex = 65
        '
        'Label_TRELICA_D_PARAFUSO
        '
        Me.Label_TRELICA_D_PARAFUSO.AutoSize = True
        Me.Label_TRELICA_D_PARAFUSO.Location = New System.Drawing.Point(8, 73)
        Me.Label_TRELICA_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_D_PARAFUSO.Name = "Label_TRELICA_D_PARAFUSO"
        Me.Label_TRELICA_D_PARAFUSO.Size = New System.Drawing.Size(124, 13)
        Me.Label_TRELICA_D_PARAFUSO.TabIndex = 54
        Me.Label_TRELICA_D_PARAFUSO.Text = "Diametro Parafuso (mm):"
        '
        'Label_TRELICA_NPY
        '
        Me.Label_TRELICA_NPY.AutoSize = True
        Me.Label_TRELICA_NPY.Location = New System.Drawing.Point(8, 142)
        Me.Label_TRELICA_NPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_NPY.Name = "Label_TRELICA_NPY"
        Me.Label_TRELICA_NPY.Size = New System.Drawing.Size(171, 13)
        Me.Label_TRELICA_NPY.TabIndex = 51
        Me.Label_TRELICA_NPY.Text = "Numeros de Parafusos em Y - NPY:"
        '
        'Label_TRELICA_FU
        '
        Me.Label_TRELICA_FU.AutoSize = True
        Me.Label_TRELICA_FU.Location = New System.Drawing.Point(8, 257)
        Me.Label_TRELICA_FU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_FU.Name = "Label_TRELICA_FU"
        Me.Label_TRELICA_FU.Size = New System.Drawing.Size(198, 13)
        Me.Label_TRELICA_FU.TabIndex = 58
        Me.Label_TRELICA_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        '
        'Label_TRELICA_DPY
        '
        Me.Label_TRELICA_DPY.AutoSize = True
        Me.Label_TRELICA_DPY.Location = New System.Drawing.Point(8, 188)
        Me.Label_TRELICA_DPY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_DPY.Name = "Label_TRELICA_DPY"
        Me.Label_TRELICA_DPY.Size = New System.Drawing.Size(210, 13)
        Me.Label_TRELICA_DPY.TabIndex = 64
        Me.Label_TRELICA_DPY.Text = "Distância Entre Parafusos em Y - DPY (cm):"
        '
        'TextBox_TRELICA_FY
        '
        Me.TextBox_TRELICA_FY.Location = New System.Drawing.Point(354, 234)
        Me.TextBox_TRELICA_FY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_FY.Name = "TextBox_TRELICA_FY"
        Me.TextBox_TRELICA_FY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_FY.TabIndex = 60
        '
        'TextBox_TRELICA_NPX
        '
        Me.TextBox_TRELICA_NPX.Location = New System.Drawing.Point(354, 119)
        Me.TextBox_TRELICA_NPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_NPX.Name = "TextBox_TRELICA_NPX"
        Me.TextBox_TRELICA_NPX.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_NPX.TabIndex = 52
        '
        'TextBox_TRELICA_FU
        '
        Me.TextBox_TRELICA_FU.Location = New System.Drawing.Point(354, 257)
        Me.TextBox_TRELICA_FU.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_FU.Name = "TextBox_TRELICA_FU"
        Me.TextBox_TRELICA_FU.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_FU.TabIndex = 59
        '
        'Label_TRELICA_NPX
        '
        Me.Label_TRELICA_NPX.AutoSize = True
        Me.Label_TRELICA_NPX.Location = New System.Drawing.Point(8, 119)
        Me.Label_TRELICA_NPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_NPX.Name = "Label_TRELICA_NPX"
        Me.Label_TRELICA_NPX.Size = New System.Drawing.Size(172, 13)
        Me.Label_TRELICA_NPX.TabIndex = 50
        Me.Label_TRELICA_NPX.Text = "Numeros de Parafusos em X - NPX:"
        '
        'Label_TRELICA_FY
        '
        Me.Label_TRELICA_FY.AutoSize = True
        Me.Label_TRELICA_FY.Location = New System.Drawing.Point(8, 234)
        Me.Label_TRELICA_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_FY.Name = "Label_TRELICA_FY"
        Me.Label_TRELICA_FY.Size = New System.Drawing.Size(218, 13)
        Me.Label_TRELICA_FY.TabIndex = 61
        Me.Label_TRELICA_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'Label_TRELICA_DPX
        '
        Me.Label_TRELICA_DPX.AutoSize = True
        Me.Label_TRELICA_DPX.Location = New System.Drawing.Point(8, 165)
        Me.Label_TRELICA_DPX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_DPX.Name = "Label_TRELICA_DPX"
        Me.Label_TRELICA_DPX.Size = New System.Drawing.Size(210, 13)
        Me.Label_TRELICA_DPX.TabIndex = 63
        Me.Label_TRELICA_DPX.Text = "Distância Entre Parafusos em X - DPX (cm):"
        '
        'Label_TRELICA_D_FURO_RESULTADO
        '
        Me.Label_TRELICA_D_FURO_RESULTADO.AutoSize = True
        Me.Label_TRELICA_D_FURO_RESULTADO.Location = New System.Drawing.Point(354, 96)
        Me.Label_TRELICA_D_FURO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_D_FURO_RESULTADO.Name = "Label_TRELICA_D_FURO_RESULTADO"
        Me.Label_TRELICA_D_FURO_RESULTADO.Size = New System.Drawing.Size(0, 13)
        Me.Label_TRELICA_D_FURO_RESULTADO.TabIndex = 57
        '
        'TextBox_TRELICA_NPY
        '
        Me.TextBox_TRELICA_NPY.Location = New System.Drawing.Point(354, 142)
        Me.TextBox_TRELICA_NPY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_NPY.Name = "TextBox_TRELICA_NPY"
        Me.TextBox_TRELICA_NPY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_NPY.TabIndex = 53
        '
        'Label_TRELICA_D_FURO
        '
        Me.Label_TRELICA_D_FURO.AutoSize = True
        Me.Label_TRELICA_D_FURO.Location = New System.Drawing.Point(8, 96)
        Me.Label_TRELICA_D_FURO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TRELICA_D_FURO.Name = "Label_TRELICA_D_FURO"
        Me.Label_TRELICA_D_FURO.Size = New System.Drawing.Size(161, 13)
        Me.Label_TRELICA_D_FURO.TabIndex = 56
        Me.Label_TRELICA_D_FURO.Text = "Diametro Furo - Dp + Folga (cm):"
        '
        'TextBox_TRELICA_D_PARAFUSO
        '
        Me.TextBox_TRELICA_D_PARAFUSO.Location = New System.Drawing.Point(354, 73)
        Me.TextBox_TRELICA_D_PARAFUSO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_D_PARAFUSO.Name = "TextBox_TRELICA_D_PARAFUSO"
        Me.TextBox_TRELICA_D_PARAFUSO.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_D_PARAFUSO.TabIndex = 55
        '
        'TextBox_TRELICA_DPX
        '
        Me.TextBox_TRELICA_DPX.Location = New System.Drawing.Point(354, 165)
        Me.TextBox_TRELICA_DPX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TRELICA_DPX.Name = "TextBox_TRELICA_DPX"
        Me.TextBox_TRELICA_DPX.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_TRELICA_DPX.TabIndex = 62
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Items.AddRange(New Object() {"Cantoneira Abas Iguais", "Perfil U"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Size = New System.Drawing.Size(228, 21)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.TabIndex = 46
        '
        'Label_ESCOLHA_TIPO_PERFIL_TRELICA
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Name = "Label_ESCOLHA_TIPO_PERFIL_TRELICA"
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Size = New System.Drawing.Size(124, 12)
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.TabIndex = 45
        Me.Label_ESCOLHA_TIPO_PERFIL_TRELICA.Text = "Escolha o Tipo de Perfil:"
        '
        'PictureBox_TRELICA_PERFIL
        '
        Me.PictureBox_TRELICA_PERFIL.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox_TRELICA_PERFIL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_TRELICA_PERFIL.Image = CType(resources.GetObject("PictureBox_TRELICA_PERFIL.Image"), System.Drawing.Image)
        Me.PictureBox_TRELICA_PERFIL.Location = New System.Drawing.Point(248, 384)
        Me.PictureBox_TRELICA_PERFIL.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox_TRELICA_PERFIL.Name = "PictureBox_TRELICA_PERFIL"
        Me.PictureBox_TRELICA_PERFIL.Size = New System.Drawing.Size(212, 117)
        Me.PictureBox_TRELICA_PERFIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_TRELICA_PERFIL.TabIndex = 115
        Me.PictureBox_TRELICA_PERFIL.TabStop = False
        '
        'TabPage_VIGA
        '
        Me.TabPage_VIGA.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_VIGA.Controls.Add(Me.GroupBox3)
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
        Me.TabPage_VIGA.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_VIGA.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_VIGA.Name = "TabPage_VIGA"
        Me.TabPage_VIGA.Size = New System.Drawing.Size(492, 588)
        Me.TabPage_VIGA.TabIndex = 3
        Me.TabPage_VIGA.Text = "Viga"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO)
        Me.GroupBox3.Controls.Add(Me.Label_VIGA_MOMENTO_RESISTENTE)
        Me.GroupBox3.Controls.Add(Me.Label_VIGA_MOMENTO_VALIDACAO)
        Me.GroupBox3.Controls.Add(Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO)
    End Sub

End Class
