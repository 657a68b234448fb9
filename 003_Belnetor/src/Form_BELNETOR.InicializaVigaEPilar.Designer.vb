Partial Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_BELNETOR))
        Me.GroupBox3.Controls.Add(Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO)
        Me.GroupBox3.Controls.Add(Me.Label_VIGA_CISALHAMENTO_RESULTADO)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 506)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(456, 76)
        Me.GroupBox3.TabIndex = 190
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Resultado"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 58)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 14)
        Me.Label16.TabIndex = 188
        Me.Label16.Text = "Cisalhamento:"
        '
        'Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO
        '
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(306, 58)
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Name = "Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO"
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.TabIndex = 189
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_VIGA_MOMENTO_RESISTENTE
        '
        Me.Label_VIGA_MOMENTO_RESISTENTE.AutoSize = True
        Me.Label_VIGA_MOMENTO_RESISTENTE.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_RESISTENTE.Location = New System.Drawing.Point(5, 16)
        Me.Label_VIGA_MOMENTO_RESISTENTE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_RESISTENTE.Name = "Label_VIGA_MOMENTO_RESISTENTE"
        Me.Label_VIGA_MOMENTO_RESISTENTE.Size = New System.Drawing.Size(232, 14)
        Me.Label_VIGA_MOMENTO_RESISTENTE.TabIndex = 178
        Me.Label_VIGA_MOMENTO_RESISTENTE.Text = "Momento Fletor Resistente - Mrd (KN.m):"
        '
        'Label_VIGA_MOMENTO_VALIDACAO
        '
        Me.Label_VIGA_MOMENTO_VALIDACAO.AutoSize = True
        Me.Label_VIGA_MOMENTO_VALIDACAO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_VALIDACAO.Location = New System.Drawing.Point(5, 30)
        Me.Label_VIGA_MOMENTO_VALIDACAO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_VALIDACAO.Name = "Label_VIGA_MOMENTO_VALIDACAO"
        Me.Label_VIGA_MOMENTO_VALIDACAO.Size = New System.Drawing.Size(65, 14)
        Me.Label_VIGA_MOMENTO_VALIDACAO.TabIndex = 179
        Me.Label_VIGA_MOMENTO_VALIDACAO.Text = "Resultado:"
        '
        'Label_VIGA_MOMENTO_RESISTENTE_RESULTADO
        '
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.AutoSize = True
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Location = New System.Drawing.Point(306, 16)
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Name = "Label_VIGA_MOMENTO_RESISTENTE_RESULTADO"
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.TabIndex = 180
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Text = "Resultado"
        Me.Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Visible = False
        '
        'Label_VIGA_MOMENTO_VALIDACAO_RESULTADO
        '
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.AutoSize = True
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Location = New System.Drawing.Point(306, 30)
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Name = "Label_VIGA_MOMENTO_VALIDACAO_RESULTADO"
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.TabIndex = 181
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text = "Resultado"
        Me.Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Visible = False
        '
        'Label_VIGA_CISALHAMENTO_RESULTADO
        '
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.AutoSize = True
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.Location = New System.Drawing.Point(306, 44)
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.Name = "Label_VIGA_CISALHAMENTO_RESULTADO"
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.TabIndex = 185
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.Text = "Resultado"
        Me.Label_VIGA_CISALHAMENTO_RESULTADO.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 44)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(208, 14)
        Me.Label6.TabIndex = 184
        Me.Label6.Text = "Força Cortante Resistente - Vrd (KN):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 257)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 177
        Me.Label8.Text = "Enrijecedores:"
        '
        'TextBox_VIGA_DIST_ENRIJECEDORES
        '
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Location = New System.Drawing.Point(354, 303)
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Name = "TextBox_VIGA_DIST_ENRIJECEDORES"
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.TabIndex = 176
        Me.TextBox_VIGA_DIST_ENRIJECEDORES.Visible = False
        '
        'Label_VIGA_DIST_ENRIJECEDORES
        '
        Me.Label_VIGA_DIST_ENRIJECEDORES.AutoSize = True
        Me.Label_VIGA_DIST_ENRIJECEDORES.Location = New System.Drawing.Point(8, 303)
        Me.Label_VIGA_DIST_ENRIJECEDORES.Name = "Label_VIGA_DIST_ENRIJECEDORES"
        Me.Label_VIGA_DIST_ENRIJECEDORES.Size = New System.Drawing.Size(186, 13)
        Me.Label_VIGA_DIST_ENRIJECEDORES.TabIndex = 175
        Me.Label_VIGA_DIST_ENRIJECEDORES.Text = "Distancia Entre Enrijecedores - a (cm):"
        Me.Label_VIGA_DIST_ENRIJECEDORES.Visible = False
        '
        'ListBox_VIGA_ENRIJECEDORES
        '
        Me.ListBox_VIGA_ENRIJECEDORES.FormattingEnabled = True
        Me.ListBox_VIGA_ENRIJECEDORES.Items.AddRange(New Object() {"Sem Enrijecedores", "Com Enrijecedores"})
        Me.ListBox_VIGA_ENRIJECEDORES.Location = New System.Drawing.Point(272, 257)
        Me.ListBox_VIGA_ENRIJECEDORES.Name = "ListBox_VIGA_ENRIJECEDORES"
        Me.ListBox_VIGA_ENRIJECEDORES.Size = New System.Drawing.Size(135, 30)
        Me.ListBox_VIGA_ENRIJECEDORES.TabIndex = 174
        '
        'ComboBox_VIGA_DESLOCAMENTO_LIMITE
        '
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.FormattingEnabled = True
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Items.AddRange(New Object() {"Cobertura", "Piso", "Suportam Pilares", "Rolamento 1", "Rolamento 2"})
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Location = New System.Drawing.Point(272, 211)
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Name = "ComboBox_VIGA_DESLOCAMENTO_LIMITE"
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.TabIndex = 173
        '
        'Label_VIGA_DESLOCAMENTO_LIMITE
        '
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.AutoSize = True
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Location = New System.Drawing.Point(8, 211)
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Name = "Label_VIGA_DESLOCAMENTO_LIMITE"
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Size = New System.Drawing.Size(204, 13)
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.TabIndex = 172
        Me.Label_VIGA_DESLOCAMENTO_LIMITE.Text = "Tipo de Viga - Deslocamento Limite (cm):"
        '
        'Label_VIGA_CARREGAMENTOS
        '
        Me.Label_VIGA_CARREGAMENTOS.AutoSize = True
        Me.Label_VIGA_CARREGAMENTOS.Location = New System.Drawing.Point(8, 142)
        Me.Label_VIGA_CARREGAMENTOS.Name = "Label_VIGA_CARREGAMENTOS"
        Me.Label_VIGA_CARREGAMENTOS.Size = New System.Drawing.Size(217, 13)
        Me.Label_VIGA_CARREGAMENTOS.TabIndex = 170
        Me.Label_VIGA_CARREGAMENTOS.Text = "Escolha como Entrar com os Carregamentos:"
        '
        'ListBox_VIGA_CARREGAMENTOS
        '
        Me.ListBox_VIGA_CARREGAMENTOS.FormattingEnabled = True
        Me.ListBox_VIGA_CARREGAMENTOS.Items.AddRange(New Object() {"Carregamentos Comuns", "Entrada Manual do Momento, Cortante e Deslocamento Maximo"})
        Me.ListBox_VIGA_CARREGAMENTOS.Location = New System.Drawing.Point(8, 165)
        Me.ListBox_VIGA_CARREGAMENTOS.Name = "ListBox_VIGA_CARREGAMENTOS"
        Me.ListBox_VIGA_CARREGAMENTOS.Size = New System.Drawing.Size(399, 30)
        Me.ListBox_VIGA_CARREGAMENTOS.TabIndex = 169
        '
        'CheckBox_VIGA_CONTENCAO_LATERAL
        '
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.AutoSize = True
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Location = New System.Drawing.Point(8, 119)
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Name = "CheckBox_VIGA_CONTENCAO_LATERAL"
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Size = New System.Drawing.Size(146, 17)
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.TabIndex = 168
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.Text = "Com ""Contenção Lateral"""
        Me.CheckBox_VIGA_CONTENCAO_LATERAL.UseVisualStyleBackColor = True
        '
        'TextBox_VIGA_LB
        '
        Me.TextBox_VIGA_LB.Location = New System.Drawing.Point(355, 73)
        Me.TextBox_VIGA_LB.Name = "TextBox_VIGA_LB"
        Me.TextBox_VIGA_LB.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_VIGA_LB.TabIndex = 167
        '
        'Label_VIGA_LB
        '
        Me.Label_VIGA_LB.AutoSize = True
        Me.Label_VIGA_LB.Location = New System.Drawing.Point(8, 73)
        Me.Label_VIGA_LB.Name = "Label_VIGA_LB"
        Me.Label_VIGA_LB.Size = New System.Drawing.Size(216, 13)
        Me.Label_VIGA_LB.TabIndex = 166
        Me.Label_VIGA_LB.Text = "Comprimento Destravado da Barra - Lb (cm):"
        '
        'TextBox_VIGA_E
        '
        Me.TextBox_VIGA_E.Location = New System.Drawing.Point(355, 96)
        Me.TextBox_VIGA_E.Name = "TextBox_VIGA_E"
        Me.TextBox_VIGA_E.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_VIGA_E.TabIndex = 165
        Me.TextBox_VIGA_E.Text = "20000"
        '
        'Label_VIGA_E
        '
        Me.Label_VIGA_E.AutoSize = True
        Me.Label_VIGA_E.Location = New System.Drawing.Point(8, 96)
        Me.Label_VIGA_E.Name = "Label_VIGA_E"
        Me.Label_VIGA_E.Size = New System.Drawing.Size(181, 13)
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
        Me.Label_VIGA_FU.Size = New System.Drawing.Size(198, 13)
        Me.Label_VIGA_FU.TabIndex = 145
        Me.Label_VIGA_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        '
        'TextBox_VIGA_FU
        '
        Me.TextBox_VIGA_FU.Location = New System.Drawing.Point(354, 27)
        Me.TextBox_VIGA_FU.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_VIGA_FU.Name = "TextBox_VIGA_FU"
        Me.TextBox_VIGA_FU.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_VIGA_FU.TabIndex = 146
        '
        'TextBox_VIGA_FY
        '
        Me.TextBox_VIGA_FY.Location = New System.Drawing.Point(354, 50)
        Me.TextBox_VIGA_FY.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_VIGA_FY.Name = "TextBox_VIGA_FY"
        Me.TextBox_VIGA_FY.Size = New System.Drawing.Size(52, 19)
        Me.TextBox_VIGA_FY.TabIndex = 143
        '
        'Label_VIGA_FY
        '
        Me.Label_VIGA_FY.AutoSize = True
        Me.Label_VIGA_FY.Location = New System.Drawing.Point(8, 50)
        Me.Label_VIGA_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_VIGA_FY.Name = "Label_VIGA_FY"
        Me.Label_VIGA_FY.Size = New System.Drawing.Size(218, 13)
        Me.Label_VIGA_FY.TabIndex = 144
        Me.Label_VIGA_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        '
        'ComboBox_ESCOLHA_TIPO_PERFIL_VIGA
        '
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.FormattingEnabled = True
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Items.AddRange(New Object() {"Perfil I", "Perfil W Tipo I", "Perfil W Tipo HP", "Perfil W Tipo H", "Perfil CS", "Perfil CVS", "Perfil VS", "Custom Perfil I Soldado", "Custom Perfil I Laminado"})
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Location = New System.Drawing.Point(190, 2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_VIGA"
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Size = New System.Drawing.Size(228, 21)
        Me.ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.TabIndex = 50
        '
        'Label_ESCOLHA_TIPO_PERFIL_VIGA
        '
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.AutoSize = True
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Location = New System.Drawing.Point(8, 5)
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Name = "Label_ESCOLHA_TIPO_PERFIL_VIGA"
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Size = New System.Drawing.Size(124, 12)
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.TabIndex = 49
        Me.Label_ESCOLHA_TIPO_PERFIL_VIGA.Text = "Escolha o Tipo de Perfil:"
        '
        'TabPage_PILAR
        '
        Me.TabPage_PILAR.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_PILAR.Controls.Add(Me.GroupBox7)
        Me.TabPage_PILAR.Controls.Add(Me.GroupBox6)
        Me.TabPage_PILAR.Controls.Add(Me.CheckBox_PILAR_CONTENCAO_LATERAL)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_CARREGAMENTO)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_FU)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_FU)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_FY)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_FY)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_LB)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_LB)
        Me.TabPage_PILAR.Controls.Add(Me.TextBox_PILAR_E)
        Me.TabPage_PILAR.Controls.Add(Me.Label_PILAR_E)
        Me.TabPage_PILAR.Controls.Add(Me.Button_PILAR_CALCULAR)
        Me.TabPage_PILAR.Controls.Add(Me.ComboBox_ESCOLHA_TIPO_PERFIL_PILAR)
        Me.TabPage_PILAR.Controls.Add(Me.Label_ESCOLHA_TIPO_PERFIL_PILAR)
        Me.TabPage_PILAR.ForeColor = System.Drawing.Color.Black
        Me.TabPage_PILAR.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_PILAR.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_PILAR.Name = "TabPage_PILAR"
        Me.TabPage_PILAR.Size = New System.Drawing.Size(492, 588)
        Me.TabPage_PILAR.TabIndex = 2
        Me.TabPage_PILAR.Text = "Pilar"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_NRDX_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_MSDX_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_NRD_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_MSDY_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_NRDY_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_MRDX_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label_PILAR_MRDY_RESULTADO)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 428)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(369, 154)
        Me.GroupBox7.TabIndex = 205
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Resultado"
        '
        'Label_PILAR_RESULTADO
        '
        Me.Label_PILAR_RESULTADO.AutoSize = True
        Me.Label_PILAR_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_RESULTADO.Location = New System.Drawing.Point(108, 135)
        Me.Label_PILAR_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_RESULTADO.Name = "Label_PILAR_RESULTADO"
        Me.Label_PILAR_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_RESULTADO.TabIndex = 189
        Me.Label_PILAR_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_RESULTADO.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 135)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 14)
        Me.Label17.TabIndex = 188
        Me.Label17.Text = "Resultado:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 15)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 14)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "Nrdx (KN):"
        '
        'Label_PILAR_NRDX_RESULTADO
        '
        Me.Label_PILAR_NRDX_RESULTADO.AutoSize = True
        Me.Label_PILAR_NRDX_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_NRDX_RESULTADO.Location = New System.Drawing.Point(108, 15)
        Me.Label_PILAR_NRDX_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_NRDX_RESULTADO.Name = "Label_PILAR_NRDX_RESULTADO"
        Me.Label_PILAR_NRDX_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_NRDX_RESULTADO.TabIndex = 172
        Me.Label_PILAR_NRDX_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_NRDX_RESULTADO.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(108, 120)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 14)
        Me.Label11.TabIndex = 187
        Me.Label11.Text = "Resultado"
        Me.Label11.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 90)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 14)
        Me.Label5.TabIndex = 173
        Me.Label5.Text = "Msdx (KN.m):"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 120)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 14)
        Me.Label13.TabIndex = 186
        Me.Label13.Text = "Equação:"
        '
        'Label_PILAR_MSDX_RESULTADO
        '
        Me.Label_PILAR_MSDX_RESULTADO.AutoSize = True
        Me.Label_PILAR_MSDX_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MSDX_RESULTADO.Location = New System.Drawing.Point(108, 90)
        Me.Label_PILAR_MSDX_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MSDX_RESULTADO.Name = "Label_PILAR_MSDX_RESULTADO"
        Me.Label_PILAR_MSDX_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_MSDX_RESULTADO.TabIndex = 175
        Me.Label_PILAR_MSDX_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MSDX_RESULTADO.Visible = False
        '
        'Label_PILAR_NRD_RESULTADO
        '
        Me.Label_PILAR_NRD_RESULTADO.AutoSize = True
        Me.Label_PILAR_NRD_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_NRD_RESULTADO.Location = New System.Drawing.Point(108, 45)
        Me.Label_PILAR_NRD_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_NRD_RESULTADO.Name = "Label_PILAR_NRD_RESULTADO"
        Me.Label_PILAR_NRD_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_NRD_RESULTADO.TabIndex = 185
        Me.Label_PILAR_NRD_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_NRD_RESULTADO.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 105)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 14)
        Me.Label1.TabIndex = 176
        Me.Label1.Text = "Msdy (KN.m):"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 45)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 14)
        Me.Label14.TabIndex = 184
        Me.Label14.Text = "Nrd (KN):"
        '
        'Label_PILAR_MSDY_RESULTADO
        '
        Me.Label_PILAR_MSDY_RESULTADO.AutoSize = True
        Me.Label_PILAR_MSDY_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MSDY_RESULTADO.Location = New System.Drawing.Point(108, 105)
        Me.Label_PILAR_MSDY_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MSDY_RESULTADO.Name = "Label_PILAR_MSDY_RESULTADO"
        Me.Label_PILAR_MSDY_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_MSDY_RESULTADO.TabIndex = 177
        Me.Label_PILAR_MSDY_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MSDY_RESULTADO.Visible = False
        '
        'Label_PILAR_NRDY_RESULTADO
        '
        Me.Label_PILAR_NRDY_RESULTADO.AutoSize = True
        Me.Label_PILAR_NRDY_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_NRDY_RESULTADO.Location = New System.Drawing.Point(108, 30)
        Me.Label_PILAR_NRDY_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_NRDY_RESULTADO.Name = "Label_PILAR_NRDY_RESULTADO"
        Me.Label_PILAR_NRDY_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_NRDY_RESULTADO.TabIndex = 183
        Me.Label_PILAR_NRDY_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_NRDY_RESULTADO.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 60)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 14)
        Me.Label10.TabIndex = 178
        Me.Label10.Text = "Mrdx (KN.m):"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 30)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 14)
        Me.Label12.TabIndex = 182
        Me.Label12.Text = "Nrdy (KN):"
        '
        'Label_PILAR_MRDX_RESULTADO
        '
        Me.Label_PILAR_MRDX_RESULTADO.AutoSize = True
        Me.Label_PILAR_MRDX_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MRDX_RESULTADO.Location = New System.Drawing.Point(108, 60)
        Me.Label_PILAR_MRDX_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MRDX_RESULTADO.Name = "Label_PILAR_MRDX_RESULTADO"
        Me.Label_PILAR_MRDX_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_MRDX_RESULTADO.TabIndex = 179
        Me.Label_PILAR_MRDX_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MRDX_RESULTADO.Visible = False
        '
        'Label_PILAR_MRDY_RESULTADO
        '
        Me.Label_PILAR_MRDY_RESULTADO.AutoSize = True
        Me.Label_PILAR_MRDY_RESULTADO.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_MRDY_RESULTADO.Location = New System.Drawing.Point(108, 75)
        Me.Label_PILAR_MRDY_RESULTADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PILAR_MRDY_RESULTADO.Name = "Label_PILAR_MRDY_RESULTADO"
        Me.Label_PILAR_MRDY_RESULTADO.Size = New System.Drawing.Size(62, 14)
        Me.Label_PILAR_MRDY_RESULTADO.TabIndex = 181
        Me.Label_PILAR_MRDY_RESULTADO.Text = "Resultado"
        Me.Label_PILAR_MRDY_RESULTADO.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 75)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 14)
        Me.Label7.TabIndex = 180
        Me.Label7.Text = "Mrdy (KN.m):"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton_PILAR_K_RECOMENDADO)
        Me.GroupBox6.Controls.Add(Me.RadioButton_PILAR_K_TEORICO)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label_PILAR_LY)
        Me.GroupBox6.Controls.Add(Me.Label_PILAR_LX)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Button_PILAR_KXKY6)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Controls.Add(Me.Button_PILAR_KXKY5)
        Me.GroupBox6.Controls.Add(Me.Button_PILAR_KXKY4)
        Me.GroupBox6.Controls.Add(Me.GroupBox2)
        Me.GroupBox6.Controls.Add(Me.Button_PILAR_KXKY3)
        Me.GroupBox6.Controls.Add(Me.Button_PILAR_KXKY1)
        Me.GroupBox6.Controls.Add(Me.Button_PILAR_KXKY2)
        Me.GroupBox6.Controls.Add(Me.Label_PILAR_L_LIM_X)
        Me.GroupBox6.Controls.Add(Me.Label_PILAR_L_LIM_X_RESULTADO)
        Me.GroupBox6.Controls.Add(Me.Label_PILAR_L_LIM_Y_RESULTADO)
        Me.GroupBox6.Controls.Add(Me.Label_PILAR_L_LIM_Y)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 123)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(325, 299)
        Me.GroupBox6.TabIndex = 204
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Coeficiente de Flambagem por Flexão para Eixo X e Y - Kx Ky"
        '
        'RadioButton_PILAR_K_RECOMENDADO
        '
        Me.RadioButton_PILAR_K_RECOMENDADO.AutoSize = True
        Me.RadioButton_PILAR_K_RECOMENDADO.Location = New System.Drawing.Point(138, 15)
        Me.RadioButton_PILAR_K_RECOMENDADO.Name = "RadioButton_PILAR_K_RECOMENDADO"
        Me.RadioButton_PILAR_K_RECOMENDADO.Size = New System.Drawing.Size(156, 17)
        Me.RadioButton_PILAR_K_RECOMENDADO.TabIndex = 209
        Me.RadioButton_PILAR_K_RECOMENDADO.TabStop = True
        Me.RadioButton_PILAR_K_RECOMENDADO.Text = "Valores Recomendado de K"
        Me.RadioButton_PILAR_K_RECOMENDADO.UseVisualStyleBackColor = True
        '
        'RadioButton_PILAR_K_TEORICO
        '
        Me.RadioButton_PILAR_K_TEORICO.AutoSize = True
        Me.RadioButton_PILAR_K_TEORICO.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton_PILAR_K_TEORICO.Name = "RadioButton_PILAR_K_TEORICO"
        Me.RadioButton_PILAR_K_TEORICO.Size = New System.Drawing.Size(126, 17)
        Me.RadioButton_PILAR_K_TEORICO.TabIndex = 208
        Me.RadioButton_PILAR_K_TEORICO.TabStop = True
        Me.RadioButton_PILAR_K_TEORICO.Text = "Valores Teóricos de K"
        Me.RadioButton_PILAR_K_TEORICO.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = "Comprimento em X - Lx (cm):"
        '
        'Label_PILAR_LY
        '
        Me.Label_PILAR_LY.AutoSize = True
        Me.Label_PILAR_LY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_LY.Location = New System.Drawing.Point(259, 264)
        Me.Label_PILAR_LY.Name = "Label_PILAR_LY"
        Me.Label_PILAR_LY.Size = New System.Drawing.Size(14, 14)
        Me.Label_PILAR_LY.TabIndex = 205
        Me.Label_PILAR_LY.Text = "X"
        '
        'Label_PILAR_LX
        '
        Me.Label_PILAR_LX.AutoSize = True
        Me.Label_PILAR_LX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PILAR_LX.Location = New System.Drawing.Point(259, 238)
        Me.Label_PILAR_LX.Name = "Label_PILAR_LX"
        Me.Label_PILAR_LX.Size = New System.Drawing.Size(14, 14)
        Me.Label_PILAR_LX.TabIndex = 207
        Me.Label_PILAR_LX.Text = "X"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 264)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(145, 13)
        Me.Label18.TabIndex = 206
        Me.Label18.Text = "Comprimento em Y - Ly (cm):"
        '
        'Button_PILAR_KXKY6
        '
        Me.Button_PILAR_KXKY6.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY6.BackgroundImage = CType(resources.GetObject("Button_PILAR_KXKY6.BackgroundImage"), System.Drawing.Image)
        Me.Button_PILAR_KXKY6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY6.Enabled = False
        Me.Button_PILAR_KXKY6.Location = New System.Drawing.Point(240, 41)
        Me.Button_PILAR_KXKY6.Name = "Button_PILAR_KXKY6"
        Me.Button_PILAR_KXKY6.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY6.TabIndex = 203
        Me.Button_PILAR_KXKY6.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 159)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 35)
        Me.GroupBox1.TabIndex = 188
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kx"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(236, 12)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton6.TabIndex = 192
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "X"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(190, 12)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton5.TabIndex = 191
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "X"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(144, 12)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton4.TabIndex = 190
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "X"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(98, 12)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton3.TabIndex = 189
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "X"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(52, 12)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "X"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "X"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button_PILAR_KXKY5
        '
        Me.Button_PILAR_KXKY5.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY5.BackgroundImage = CType(resources.GetObject("Button_PILAR_KXKY5.BackgroundImage"), System.Drawing.Image)
        Me.Button_PILAR_KXKY5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY5.Enabled = False
        Me.Button_PILAR_KXKY5.Location = New System.Drawing.Point(194, 41)
        Me.Button_PILAR_KXKY5.Name = "Button_PILAR_KXKY5"
        Me.Button_PILAR_KXKY5.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY5.TabIndex = 202
        Me.Button_PILAR_KXKY5.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY4
        '
        Me.Button_PILAR_KXKY4.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY4.BackgroundImage = CType(resources.GetObject("Button_PILAR_KXKY4.BackgroundImage"), System.Drawing.Image)
        Me.Button_PILAR_KXKY4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY4.Enabled = False
        Me.Button_PILAR_KXKY4.Location = New System.Drawing.Point(148, 41)
        Me.Button_PILAR_KXKY4.Name = "Button_PILAR_KXKY4"
        Me.Button_PILAR_KXKY4.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY4.TabIndex = 201
        Me.Button_PILAR_KXKY4.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton12)
        Me.GroupBox2.Controls.Add(Me.RadioButton11)
        Me.GroupBox2.Controls.Add(Me.RadioButton10)
        Me.GroupBox2.Controls.Add(Me.RadioButton9)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 35)
        Me.GroupBox2.TabIndex = 191
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ky"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(236, 12)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton12.TabIndex = 192
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "X"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(190, 12)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton11.TabIndex = 191
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "X"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(144, 12)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton10.TabIndex = 190
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "X"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(98, 12)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton9.TabIndex = 189
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "X"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(52, 12)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "X"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(6, 12)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "X"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Button_PILAR_KXKY3
        '
        Me.Button_PILAR_KXKY3.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY3.BackgroundImage = CType(resources.GetObject("Button_PILAR_KXKY3.BackgroundImage"), System.Drawing.Image)
        Me.Button_PILAR_KXKY3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY3.Enabled = False
        Me.Button_PILAR_KXKY3.Location = New System.Drawing.Point(102, 41)
        Me.Button_PILAR_KXKY3.Name = "Button_PILAR_KXKY3"
        Me.Button_PILAR_KXKY3.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY3.TabIndex = 200
        Me.Button_PILAR_KXKY3.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY1
        '
        Me.Button_PILAR_KXKY1.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY1.BackgroundImage = CType(resources.GetObject("Button_PILAR_KXKY1.BackgroundImage"), System.Drawing.Image)
        Me.Button_PILAR_KXKY1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY1.Enabled = False
        Me.Button_PILAR_KXKY1.Location = New System.Drawing.Point(10, 41)
        Me.Button_PILAR_KXKY1.Name = "Button_PILAR_KXKY1"
        Me.Button_PILAR_KXKY1.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY1.TabIndex = 198
        Me.Button_PILAR_KXKY1.UseVisualStyleBackColor = False
        '
        'Button_PILAR_KXKY2
        '
        Me.Button_PILAR_KXKY2.BackColor = System.Drawing.Color.White
        Me.Button_PILAR_KXKY2.BackgroundImage = CType(resources.GetObject("Button_PILAR_KXKY2.BackgroundImage"), System.Drawing.Image)
        Me.Button_PILAR_KXKY2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PILAR_KXKY2.Enabled = False
        Me.Button_PILAR_KXKY2.Location = New System.Drawing.Point(56, 41)
        Me.Button_PILAR_KXKY2.Name = "Button_PILAR_KXKY2"
        Me.Button_PILAR_KXKY2.Size = New System.Drawing.Size(40, 112)
        Me.Button_PILAR_KXKY2.TabIndex = 199
        Me.Button_PILAR_KXKY2.UseVisualStyleBackColor = False
        '
        'Label_PILAR_L_LIM_X
        '
        Me.Label_PILAR_L_LIM_X.AutoSize = True
        End Sub
    End Class
