Partial Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_BELNETOR))
        Label_PILAR_L_LIM_X.Location = New System.Drawing.Point(3, 251)
        Label_PILAR_L_LIM_X.Name = "Label_PILAR_L_LIM_X"
        Label_PILAR_L_LIM_X.Size = New System.Drawing.Size(199, 13)
        Label_PILAR_L_LIM_X.TabIndex = 115
        Label_PILAR_L_LIM_X.Text = "Comprimento Limite em X - Lx,Lim (cm):"
        Label_PILAR_L_LIM_X_RESULTADO.AutoSize = True
        Label_PILAR_L_LIM_X_RESULTADO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_PILAR_L_LIM_X_RESULTADO.Location = New System.Drawing.Point(259, 251)
        Label_PILAR_L_LIM_X_RESULTADO.Name = "Label_PILAR_L_LIM_X_RESULTADO"
        Label_PILAR_L_LIM_X_RESULTADO.Size = New System.Drawing.Size(14, 14)
        Label_PILAR_L_LIM_X_RESULTADO.TabIndex = 116
        Label_PILAR_L_LIM_X_RESULTADO.Text = "X"
        Label_PILAR_L_LIM_Y_RESULTADO.AutoSize = True
        Label_PILAR_L_LIM_Y_RESULTADO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_PILAR_L_LIM_Y_RESULTADO.Location = New System.Drawing.Point(258, 277)
        Label_PILAR_L_LIM_Y_RESULTADO.Name = "Label_PILAR_L_LIM_Y_RESULTADO"
        Label_PILAR_L_LIM_Y_RESULTADO.Size = New System.Drawing.Size(14, 14)
        Label_PILAR_L_LIM_Y_RESULTADO.TabIndex = 118
        Label_PILAR_L_LIM_Y_RESULTADO.Text = "X"
        Label_PILAR_L_LIM_Y.AutoSize = True
        Label_PILAR_L_LIM_Y.Location = New System.Drawing.Point(3, 277)
        Label_PILAR_L_LIM_Y.Name = "Label_PILAR_L_LIM_Y"
        Label_PILAR_L_LIM_Y.Size = New System.Drawing.Size(198, 13)
        Label_PILAR_L_LIM_Y.TabIndex = 117
        Label_PILAR_L_LIM_Y.Text = "Comprimento Limite em Y - Ly,Lim (cm):"
        CheckBox_PILAR_CONTENCAO_LATERAL.AutoSize = True
        CheckBox_PILAR_CONTENCAO_LATERAL.Location = New System.Drawing.Point(334, 139)
        CheckBox_PILAR_CONTENCAO_LATERAL.Name = "CheckBox_PILAR_CONTENCAO_LATERAL"
        CheckBox_PILAR_CONTENCAO_LATERAL.Size = New System.Drawing.Size(146, 17)
        CheckBox_PILAR_CONTENCAO_LATERAL.TabIndex = 169
        CheckBox_PILAR_CONTENCAO_LATERAL.Text = "Com ""Contenção Lateral"""
        CheckBox_PILAR_CONTENCAO_LATERAL.UseVisualStyleBackColor = True
        Button_PILAR_CARREGAMENTO.Location = New System.Drawing.Point(354, 164)
        Button_PILAR_CARREGAMENTO.Name = "Button_PILAR_CARREGAMENTO"
        Button_PILAR_CARREGAMENTO.Size = New System.Drawing.Size(126, 28)
        Button_PILAR_CARREGAMENTO.TabIndex = 150
        Button_PILAR_CARREGAMENTO.Text = "Carregamento do Pilar"
        Button_PILAR_CARREGAMENTO.UseVisualStyleBackColor = True
        Label_PILAR_FU.AutoSize = True
        Label_PILAR_FU.Location = New System.Drawing.Point(8, 50)
        Label_PILAR_FU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label_PILAR_FU.Name = "Label_PILAR_FU"
        Label_PILAR_FU.Size = New System.Drawing.Size(198, 13)
        Label_PILAR_FU.TabIndex = 141
        Label_PILAR_FU.Text = "Tensão de Ruptura do Aço - Fu (KN/cm²):"
        TextBox_PILAR_FU.Location = New System.Drawing.Point(354, 51)
        TextBox_PILAR_FU.Margin = New System.Windows.Forms.Padding(2)
        TextBox_PILAR_FU.Name = "TextBox_PILAR_FU"
        TextBox_PILAR_FU.Size = New System.Drawing.Size(52, 19)
        TextBox_PILAR_FU.TabIndex = 142
        TextBox_PILAR_FY.Location = New System.Drawing.Point(354, 74)
        TextBox_PILAR_FY.Margin = New System.Windows.Forms.Padding(2)
        TextBox_PILAR_FY.Name = "TextBox_PILAR_FY"
        TextBox_PILAR_FY.Size = New System.Drawing.Size(52, 19)
        TextBox_PILAR_FY.TabIndex = 130
        Label_PILAR_FY.AutoSize = True
        Label_PILAR_FY.Location = New System.Drawing.Point(8, 73)
        Label_PILAR_FY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label_PILAR_FY.Name = "Label_PILAR_FY"
        Label_PILAR_FY.Size = New System.Drawing.Size(218, 13)
        Label_PILAR_FY.TabIndex = 131
        Label_PILAR_FY.Text = "Tensão de Escoamento do Aço - Fy (KN/cm²):"
        TextBox_PILAR_LB.Location = New System.Drawing.Point(354, 98)
        TextBox_PILAR_LB.Name = "TextBox_PILAR_LB"
        TextBox_PILAR_LB.Size = New System.Drawing.Size(52, 19)
        TextBox_PILAR_LB.TabIndex = 120
        TextBox_PILAR_LB.Text = "50"
        Label_PILAR_LB.AutoSize = True
        Label_PILAR_LB.Location = New System.Drawing.Point(8, 96)
        Label_PILAR_LB.Name = "Label_PILAR_LB"
        Label_PILAR_LB.Size = New System.Drawing.Size(216, 13)
        Label_PILAR_LB.TabIndex = 119
        Label_PILAR_LB.Text = "Comprimento Destravado da Barra - Lb (cm):"
        TextBox_PILAR_E.Location = New System.Drawing.Point(354, 27)
        TextBox_PILAR_E.Name = "TextBox_PILAR_E"
        TextBox_PILAR_E.Size = New System.Drawing.Size(52, 19)
        TextBox_PILAR_E.TabIndex = 114
        TextBox_PILAR_E.Text = "20000"
        Label_PILAR_E.AutoSize = True
        Label_PILAR_E.Location = New System.Drawing.Point(8, 27)
        Label_PILAR_E.Name = "Label_PILAR_E"
        Label_PILAR_E.Size = New System.Drawing.Size(181, 13)
        Label_PILAR_E.TabIndex = 113
        Label_PILAR_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        Button_PILAR_CALCULAR.Location = New System.Drawing.Point(346, 394)
        Button_PILAR_CALCULAR.Margin = New System.Windows.Forms.Padding(2)
        Button_PILAR_CALCULAR.Name = "Button_PILAR_CALCULAR"
        Button_PILAR_CALCULAR.Size = New System.Drawing.Size(134, 28)
        Button_PILAR_CALCULAR.TabIndex = 112
        Button_PILAR_CALCULAR.Text = "CALCULAR"
        Button_PILAR_CALCULAR.UseVisualStyleBackColor = True
        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.FormattingEnabled = True
        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Items.AddRange(New Object() {"Perfil I", "Perfil W Tipo I", "Perfil W Tipo HP", "Perfil W Tipo H", "Perfil CS", "Perfil CVS", "Perfil VS", "Custom Perfil I Soldado", "Custom Perfil I Laminado"})
        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Location = New System.Drawing.Point(190, 2)
        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Margin = New System.Windows.Forms.Padding(2)
        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Name = "ComboBox_ESCOLHA_TIPO_PERFIL_PILAR"
        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Size = New System.Drawing.Size(228, 21)
        ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.TabIndex = 48
        Label_ESCOLHA_TIPO_PERFIL_PILAR.AutoSize = True
        Label_ESCOLHA_TIPO_PERFIL_PILAR.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ESCOLHA_TIPO_PERFIL_PILAR.Location = New System.Drawing.Point(8, 5)
        Label_ESCOLHA_TIPO_PERFIL_PILAR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label_ESCOLHA_TIPO_PERFIL_PILAR.Name = "Label_ESCOLHA_TIPO_PERFIL_PILAR"
        Label_ESCOLHA_TIPO_PERFIL_PILAR.Size = New System.Drawing.Size(124, 12)
        Label_ESCOLHA_TIPO_PERFIL_PILAR.TabIndex = 47
        Label_ESCOLHA_TIPO_PERFIL_PILAR.Text = "Escolha o Tipo de Perfil:"
        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.OpcoesToolStripMenuItem, Me.AboutToolStripMenuItem1})
        MenuStrip1.Location = New System.Drawing.Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        MenuStrip1.Size = New System.Drawing.Size(1267, 24)
        MenuStrip1.TabIndex = 46
        MenuStrip1.Text = "MenuStrip1"
        MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportarDadosToolStripMenuItem, Me.ExportarDadosToolStripMenuItem, Me.HelpToolStripMenuItem, Me.FecharToolStripMenuItem})
        MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        MenuToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        MenuToolStripMenuItem.Text = "Menu"
        ImportarDadosToolStripMenuItem.Name = "ImportarDadosToolStripMenuItem"
        ImportarDadosToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        ImportarDadosToolStripMenuItem.Text = "Importar Dados"
        ExportarDadosToolStripMenuItem.Name = "ExportarDadosToolStripMenuItem"
        ExportarDadosToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        ExportarDadosToolStripMenuItem.Text = "Exportar Dados"
        HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EToolStripMenuItem, Me.ContentsToolStripMenuItem})
        HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        HelpToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        HelpToolStripMenuItem.Text = "Ajuda"
        EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiranteToolStripMenuItem, Me.EscoraToolStripMenuItem, Me.TrelicaToolStripMenuItem, Me.VigaToolStripMenuItem, Me.PilarToolStripMenuItem})
        EToolStripMenuItem.Name = "EToolStripMenuItem"
        EToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        EToolStripMenuItem.Text = "Exemplos"
        TiranteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tirante1ToolStripMenuItem, Me.Tirante2ToolStripMenuItem})
        TiranteToolStripMenuItem.Name = "TiranteToolStripMenuItem"
        TiranteToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        TiranteToolStripMenuItem.Text = "Tirante"
        Tirante1ToolStripMenuItem.Name = "Tirante1ToolStripMenuItem"
        Tirante1ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Tirante1ToolStripMenuItem.Text = "Perfil U (381x50,4)"
        Tirante2ToolStripMenuItem.Name = "Tirante2ToolStripMenuItem"
        Tirante2ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Tirante2ToolStripMenuItem.Text = "Cantoneira (102x102x14,6)"
        EscoraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Escora1ToolStripMenuItem, Me.Escora2ToolStripMenuItem})
        EscoraToolStripMenuItem.Name = "EscoraToolStripMenuItem"
        EscoraToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        EscoraToolStripMenuItem.Text = "Escora"
        Escora1ToolStripMenuItem.Name = "Escora1ToolStripMenuItem"
        Escora1ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Escora1ToolStripMenuItem.Text = "Perfil W Tipo HP (310x93) "
        Escora2ToolStripMenuItem.Name = "Escora2ToolStripMenuItem"
        Escora2ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Escora2ToolStripMenuItem.Text = "Perfil CVS (300x47,5)"
        TrelicaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Trelica1ToolStripMenuItem, Me.Trelica2ToolStripMenuItem})
        TrelicaToolStripMenuItem.Name = "TrelicaToolStripMenuItem"
        TrelicaToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        TrelicaToolStripMenuItem.Text = "Treliça"
        Trelica1ToolStripMenuItem.Name = "Trelica1ToolStripMenuItem"
        Trelica1ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Trelica1ToolStripMenuItem.Text = "Cantoneira (102x102x14,6)"
        Trelica2ToolStripMenuItem.Name = "Trelica2ToolStripMenuItem"
        Trelica2ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Trelica2ToolStripMenuItem.Text = "Perfil U (203x203x71,6)"
        VigaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Viga1ToolStripMenuItem, Me.Viga2ToolStripMenuItem})
        VigaToolStripMenuItem.Name = "VigaToolStripMenuItem"
        VigaToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        VigaToolStripMenuItem.Text = "Viga"
        Viga1ToolStripMenuItem.Name = "Viga1ToolStripMenuItem"
        Viga1ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Viga1ToolStripMenuItem.Text = "Custom Perfil I Soldado (30x12.6)"
        Viga2ToolStripMenuItem.Name = "Viga2ToolStripMenuItem"
        Viga2ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Viga2ToolStripMenuItem.Text = "Custom Perfil I Laminado (98.6x104.9)"
        PilarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pilar1ToolStripMenuItem, Me.Pilar2ToolStripMenuItem})
        PilarToolStripMenuItem.Name = "PilarToolStripMenuItem"
        PilarToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        PilarToolStripMenuItem.Text = "Pilar"
        Pilar1ToolStripMenuItem.Name = "Pilar1ToolStripMenuItem"
        Pilar1ToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Pilar1ToolStripMenuItem.Text = "Perfil W Tipo HP (310x93)"
        Pilar2ToolStripMenuItem.Name = "Pilar2ToolStripMenuItem"
        Pilar2ToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Pilar2ToolStripMenuItem.Text = "Custom Perfil I Laminado (26,6x32)"
        ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        ContentsToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        ContentsToolStripMenuItem.Text = "Manual"
        FecharToolStripMenuItem.Name = "FecharToolStripMenuItem"
        FecharToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        FecharToolStripMenuItem.Text = "Fechar"
        OpcoesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimirToolStripMenuItem, Me.SalvarToolStripMenuItem, Me.LimparToolStripMenuItem, Me.CálculadoraToolStripMenuItem, Me.FolgaDiametroFuroToolStripMenuItem})
        OpcoesToolStripMenuItem.Name = "OpcoesToolStripMenuItem"
        OpcoesToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        OpcoesToolStripMenuItem.Text = "Opções"
        ImprimirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurarPáginaToolStripMenuItem, Me.VisualizaçãoToolStripMenuItem, Me.ImpressãoToolStripMenuItem})
        ImprimirToolStripMenuItem.Name = "ImprimirToolStripMenuItem"
        ImprimirToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        ImprimirToolStripMenuItem.Text = "Imprimir Cálculos"
        ConfigurarPáginaToolStripMenuItem.Name = "ConfigurarPáginaToolStripMenuItem"
        ConfigurarPáginaToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        ConfigurarPáginaToolStripMenuItem.Text = "Configurar página"
        VisualizaçãoToolStripMenuItem.Name = "VisualizaçãoToolStripMenuItem"
        VisualizaçãoToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        VisualizaçãoToolStripMenuItem.Text = "Visualizar"
        ImpressãoToolStripMenuItem.Name = "ImpressãoToolStripMenuItem"
        ImpressãoToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        ImpressãoToolStripMenuItem.Text = "Imprimir"
        SalvarToolStripMenuItem.Name = "SalvarToolStripMenuItem"
        SalvarToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        SalvarToolStripMenuItem.Text = "Salvar Cálculos"
        LimparToolStripMenuItem.Name = "LimparToolStripMenuItem"
        LimparToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        LimparToolStripMenuItem.Text = "Limpar Cálculos"
        CálculadoraToolStripMenuItem.Name = "CálculadoraToolStripMenuItem"
        CálculadoraToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        CálculadoraToolStripMenuItem.Text = "Cálculadora"
        FolgaDiametroFuroToolStripMenuItem.Name = "FolgaDiametroFuroToolStripMenuItem"
        FolgaDiametroFuroToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        FolgaDiametroFuroToolStripMenuItem.Text = "Folga (Diametro Furo)"
        AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        AboutToolStripMenuItem1.Size = New System.Drawing.Size(52, 20)
        AboutToolStripMenuItem1.Text = "About"
        Label_ESCOLHA_TIPO_NOME_TIRANTE.AutoSize = True
        Label_ESCOLHA_TIPO_NOME_TIRANTE.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ESCOLHA_TIPO_NOME_TIRANTE.Location = New System.Drawing.Point(934, 35)
        Label_ESCOLHA_TIPO_NOME_TIRANTE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label_ESCOLHA_TIPO_NOME_TIRANTE.Name = "Label_ESCOLHA_TIPO_NOME_TIRANTE"
        Label_ESCOLHA_TIPO_NOME_TIRANTE.Size = New System.Drawing.Size(132, 12)
        Label_ESCOLHA_TIPO_NOME_TIRANTE.TabIndex = 49
        Label_ESCOLHA_TIPO_NOME_TIRANTE.Text = "Escolha o Nome do Perfil:"
        PerfisTableAdapter.ClearBeforeFill = True
        Label_TIPO_ACO.AutoSize = True
        Label_TIPO_ACO.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TIPO_ACO.Location = New System.Drawing.Point(935, 284)
        Label_TIPO_ACO.Name = "Label_TIPO_ACO"
        Label_TIPO_ACO.Size = New System.Drawing.Size(65, 12)
        Label_TIPO_ACO.TabIndex = 51
        Label_TIPO_ACO.Text = "Tipo de Aço:"
        ComboBox_TIPO_ACO.FormattingEnabled = True
        ComboBox_TIPO_ACO.Items.AddRange(New Object() {"MR250", "AR350", "AR415", "AR350-COR", "CG-26", "CG-28", "CF-26", "CF-30", "G-30", "G-35", "G-42", "G-45", "F-32/Q-32", "F-35/Q-35", "Q-40", "Q-45", "CGR 400", "CGR 500", "CGR 500A", "CFR 400", "CFR 500"})
        ComboBox_TIPO_ACO.Location = New System.Drawing.Point(938, 304)
        ComboBox_TIPO_ACO.Name = "ComboBox_TIPO_ACO"
        ComboBox_TIPO_ACO.Size = New System.Drawing.Size(114, 21)
        ComboBox_TIPO_ACO.TabIndex = 153
        TextBox_Ya1.BackColor = System.Drawing.SystemColors.Control
        TextBox_Ya1.Location = New System.Drawing.Point(1168, 215)
        TextBox_Ya1.Name = "TextBox_Ya1"
        TextBox_Ya1.ReadOnly = True
        TextBox_Ya1.Size = New System.Drawing.Size(50, 19)
        TextBox_Ya1.TabIndex = 154
        TextBox_Ya2.BackColor = System.Drawing.SystemColors.Control
        TextBox_Ya2.Location = New System.Drawing.Point(1168, 242)
        TextBox_Ya2.Name = "TextBox_Ya2"
        TextBox_Ya2.ReadOnly = True
        TextBox_Ya2.Size = New System.Drawing.Size(50, 19)
        TextBox_Ya2.TabIndex = 155
        PrintDialog1.Document = Me.PrintDocument1
        PrintDialog1.UseEXDialog = True
        PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        PrintPreviewDialog1.Document = Me.PrintDocument1
        PrintPreviewDialog1.Enabled = True
        PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        PrintPreviewDialog1.Visible = False
        PageSetupDialog1.Document = PrintDocument1
        FileSystemWatcher1.EnableRaisingEvents = True
        FileSystemWatcher1.SynchronizingObject = Me
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(934, 342)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(0, 12)
        Label2.TabIndex = 156
        PictureBox_PERFIL.BackColor = System.Drawing.Color.LightGray
        PictureBox_PERFIL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox_PERFIL.Location = New System.Drawing.Point(931, 362)
        PictureBox_PERFIL.Margin = New System.Windows.Forms.Padding(2)
        PictureBox_PERFIL.Name = "PictureBox_PERFIL"
        PictureBox_PERFIL.Size = New System.Drawing.Size(327, 281)
        PictureBox_PERFIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox_PERFIL.TabIndex = 48
        PictureBox_PERFIL.TabStop = False
        GroupBox9.Controls.Add(Me.RichTextBox_CALCULOS)
        GroupBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox9.Location = New System.Drawing.Point(7, 26)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(418, 613)
        GroupBox9.TabIndex = 157
        GroupBox9.TabStop = False
        GroupBox9.Text = "Cálculos"
        RichTextBox_CALCULOS.BackColor = System.Drawing.Color.White
        RichTextBox_CALCULOS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RichTextBox_CALCULOS.Location = New System.Drawing.Point(6, 18)
        RichTextBox_CALCULOS.Name = "RichTextBox_CALCULOS"
        RichTextBox_CALCULOS.ReadOnly = True
        RichTextBox_CALCULOS.Size = New System.Drawing.Size(406, 589)
        RichTextBox_CALCULOS.TabIndex = 0
        RichTextBox_CALCULOS.Text = ""
        StatusStrip1.Location = New System.Drawing.Point(0, 649)
        StatusStrip1.Name = "StatusStrip1"
        StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 11, 0)
        StatusStrip1.Size = New System.Drawing.Size(1267, 22)
        StatusStrip1.TabIndex = 47
        StatusStrip1.Text = "StatusStrip1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1267, 671)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_Ya2)
        Me.Controls.Add(Me.TextBox_Ya1)
        Me.Controls.Add(Me.ComboBox_TIPO_ACO)
        Me.Controls.Add(Me.Label_TIPO_ACO)
        Me.Controls.Add(Me.Label_ESCOLHA_TIPO_NOME_TIRANTE)
        Me.Controls.Add(Me.PictureBox_PERFIL)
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
        Me.Name = "Form_BELNETOR"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belnetor"
        CType(Me.DataGridView_PERFIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfilDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_TIRANTE.ResumeLayout(False)
        Me.TabPage_TIRANTE.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_ESCORA.ResumeLayout(False)
        Me.TabPage_ESCORA.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage_TRELICA.ResumeLayout(False)
        Me.TabPage_TRELICA.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox_TRELICA_PERFIL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_VIGA.ResumeLayout(False)
        Me.TabPage_VIGA.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage_PILAR.ResumeLayout(False)
        Me.TabPage_PILAR.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_PERFIL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
