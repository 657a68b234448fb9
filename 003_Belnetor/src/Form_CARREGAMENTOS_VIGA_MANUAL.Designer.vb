<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CARREGAMENTOS_VIGA_MANUAL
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
        Me.Button_CARREGAMENTOS = New System.Windows.Forms.Button()
        Me.TextBox_MMAX = New System.Windows.Forms.TextBox()
        Me.Label_MMAX = New System.Windows.Forms.Label()
        Me.TextBox_MC = New System.Windows.Forms.TextBox()
        Me.Label_MC = New System.Windows.Forms.Label()
        Me.TextBox_MB = New System.Windows.Forms.TextBox()
        Me.Label_MB = New System.Windows.Forms.Label()
        Me.TextBox_MA = New System.Windows.Forms.TextBox()
        Me.Label_MA = New System.Windows.Forms.Label()
        Me.TextBox_DESLOCAMENTO = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_VIGA_VSD = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button_CARREGAMENTOS
        '
        Me.Button_CARREGAMENTOS.Location = New System.Drawing.Point(94, 155)
        Me.Button_CARREGAMENTOS.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_CARREGAMENTOS.Name = "Button_CARREGAMENTOS"
        Me.Button_CARREGAMENTOS.Size = New System.Drawing.Size(88, 21)
        Me.Button_CARREGAMENTOS.TabIndex = 5
        Me.Button_CARREGAMENTOS.Text = "OK"
        Me.Button_CARREGAMENTOS.UseVisualStyleBackColor = True
        '
        'TextBox_MMAX
        '
        Me.TextBox_MMAX.Location = New System.Drawing.Point(226, 77)
        Me.TextBox_MMAX.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_MMAX.Name = "TextBox_MMAX"
        Me.TextBox_MMAX.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_MMAX.TabIndex = 149
        '
        'Label_MMAX
        '
        Me.Label_MMAX.AutoSize = True
        Me.Label_MMAX.Location = New System.Drawing.Point(11, 77)
        Me.Label_MMAX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MMAX.Name = "Label_MMAX"
        Me.Label_MMAX.Size = New System.Drawing.Size(111, 13)
        Me.Label_MMAX.TabIndex = 148
        Me.Label_MMAX.Text = "Mmax = Msd - (KN.m):"
        '
        'TextBox_MC
        '
        Me.TextBox_MC.Location = New System.Drawing.Point(226, 55)
        Me.TextBox_MC.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_MC.Name = "TextBox_MC"
        Me.TextBox_MC.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_MC.TabIndex = 147
        '
        'Label_MC
        '
        Me.Label_MC.AutoSize = True
        Me.Label_MC.Location = New System.Drawing.Point(11, 55)
        Me.Label_MC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MC.Name = "Label_MC"
        Me.Label_MC.Size = New System.Drawing.Size(66, 13)
        Me.Label_MC.TabIndex = 146
        Me.Label_MC.Text = "Mc - (KN.m):"
        '
        'TextBox_MB
        '
        Me.TextBox_MB.Location = New System.Drawing.Point(226, 32)
        Me.TextBox_MB.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_MB.Name = "TextBox_MB"
        Me.TextBox_MB.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_MB.TabIndex = 144
        '
        'Label_MB
        '
        Me.Label_MB.AutoSize = True
        Me.Label_MB.Location = New System.Drawing.Point(11, 32)
        Me.Label_MB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MB.Name = "Label_MB"
        Me.Label_MB.Size = New System.Drawing.Size(66, 13)
        Me.Label_MB.TabIndex = 143
        Me.Label_MB.Text = "Mb - (KN.m):"
        '
        'TextBox_MA
        '
        Me.TextBox_MA.Location = New System.Drawing.Point(226, 9)
        Me.TextBox_MA.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_MA.Name = "TextBox_MA"
        Me.TextBox_MA.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_MA.TabIndex = 142
        '
        'Label_MA
        '
        Me.Label_MA.AutoSize = True
        Me.Label_MA.Location = New System.Drawing.Point(11, 9)
        Me.Label_MA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MA.Name = "Label_MA"
        Me.Label_MA.Size = New System.Drawing.Size(66, 13)
        Me.Label_MA.TabIndex = 141
        Me.Label_MA.Text = "Ma - (KN.m):"
        '
        'TextBox_DESLOCAMENTO
        '
        Me.TextBox_DESLOCAMENTO.Location = New System.Drawing.Point(226, 100)
        Me.TextBox_DESLOCAMENTO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_DESLOCAMENTO.Name = "TextBox_DESLOCAMENTO"
        Me.TextBox_DESLOCAMENTO.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_DESLOCAMENTO.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 100)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 13)
        Me.Label1.TabIndex = 150
        Me.Label1.Text = "Deslocamento Maximo - (cm):"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 122)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(183, 13)
        Me.Label9.TabIndex = 188
        Me.Label9.Text = "Força Cortante Solicitante - Vsd (KN):"
        '
        'TextBox_VIGA_VSD
        '
        Me.TextBox_VIGA_VSD.Location = New System.Drawing.Point(226, 124)
        Me.TextBox_VIGA_VSD.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_VIGA_VSD.Name = "TextBox_VIGA_VSD"
        Me.TextBox_VIGA_VSD.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_VIGA_VSD.TabIndex = 189
        '
        'Form_CARREGAMENTOS_VIGA_MANUAL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(286, 187)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox_VIGA_VSD)
        Me.Controls.Add(Me.TextBox_DESLOCAMENTO)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_MMAX)
        Me.Controls.Add(Me.Label_MMAX)
        Me.Controls.Add(Me.TextBox_MC)
        Me.Controls.Add(Me.Label_MC)
        Me.Controls.Add(Me.TextBox_MB)
        Me.Controls.Add(Me.Label_MB)
        Me.Controls.Add(Me.TextBox_MA)
        Me.Controls.Add(Me.Label_MA)
        Me.Controls.Add(Me.Button_CARREGAMENTOS)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form_CARREGAMENTOS_VIGA_MANUAL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carregamentos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_CARREGAMENTOS As System.Windows.Forms.Button
    Friend WithEvents TextBox_MMAX As System.Windows.Forms.TextBox
    Friend WithEvents Label_MMAX As System.Windows.Forms.Label
    Friend WithEvents TextBox_MC As System.Windows.Forms.TextBox
    Friend WithEvents Label_MC As System.Windows.Forms.Label
    Friend WithEvents TextBox_MB As System.Windows.Forms.TextBox
    Friend WithEvents Label_MB As System.Windows.Forms.Label
    Friend WithEvents TextBox_MA As System.Windows.Forms.TextBox
    Friend WithEvents Label_MA As System.Windows.Forms.Label
    Friend WithEvents TextBox_DESLOCAMENTO As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_VIGA_VSD As System.Windows.Forms.TextBox
End Class
