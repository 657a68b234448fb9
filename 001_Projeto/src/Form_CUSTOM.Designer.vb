<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CUSTOM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_PERFIL_CUSTOM = New System.Windows.Forms.Button()
        Me.TextBox_TF = New System.Windows.Forms.TextBox()
        Me.Label_TF = New System.Windows.Forms.Label()
        Me.TextBox_TW = New System.Windows.Forms.TextBox()
        Me.Label_D = New System.Windows.Forms.Label()
        Me.Label_TW = New System.Windows.Forms.Label()
        Me.Label_BF = New System.Windows.Forms.Label()
        Me.TextBox_D = New System.Windows.Forms.TextBox()
        Me.TextBox_BF = New System.Windows.Forms.TextBox()
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_PERFIL_CUSTOM
        '
        Me.Button_PERFIL_CUSTOM.Location = New System.Drawing.Point(140, 146)
        Me.Button_PERFIL_CUSTOM.Name = "Button_PERFIL_CUSTOM"
        Me.Button_PERFIL_CUSTOM.Size = New System.Drawing.Size(117, 26)
        Me.Button_PERFIL_CUSTOM.TabIndex = 0
        Me.Button_PERFIL_CUSTOM.Text = "OK"
        Me.Button_PERFIL_CUSTOM.UseVisualStyleBackColor = True
        '
        'TextBox_TF
        '
        Me.TextBox_TF.Location = New System.Drawing.Point(310, 99)
        Me.TextBox_TF.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TF.Name = "TextBox_TF"
        Me.TextBox_TF.Size = New System.Drawing.Size(46, 21)
        Me.TextBox_TF.TabIndex = 169
        '
        'Label_TF
        '
        Me.Label_TF.AutoSize = True
        Me.Label_TF.Location = New System.Drawing.Point(11, 99)
        Me.Label_TF.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TF.Name = "Label_TF"
        Me.Label_TF.Size = New System.Drawing.Size(49, 16)
        Me.Label_TF.TabIndex = 168
        Me.Label_TF.Text = "tf (cm):"
        '
        'TextBox_TW
        '
        Me.TextBox_TW.Location = New System.Drawing.Point(310, 74)
        Me.TextBox_TW.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_TW.Name = "TextBox_TW"
        Me.TextBox_TW.Size = New System.Drawing.Size(46, 21)
        Me.TextBox_TW.TabIndex = 167
        '
        'Label_D
        '
        Me.Label_D.AutoSize = True
        Me.Label_D.Location = New System.Drawing.Point(11, 26)
        Me.Label_D.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_D.Name = "Label_D"
        Me.Label_D.Size = New System.Drawing.Size(49, 16)
        Me.Label_D.TabIndex = 162
        Me.Label_D.Text = "d (cm):"
        '
        'Label_TW
        '
        Me.Label_TW.AutoSize = True
        Me.Label_TW.Location = New System.Drawing.Point(11, 74)
        Me.Label_TW.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_TW.Name = "Label_TW"
        Me.Label_TW.Size = New System.Drawing.Size(55, 16)
        Me.Label_TW.TabIndex = 166
        Me.Label_TW.Text = "tw (cm):"
        '
        'Label_BF
        '
        Me.Label_BF.AutoSize = True
        Me.Label_BF.Location = New System.Drawing.Point(11, 49)
        Me.Label_BF.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_BF.Name = "Label_BF"
        Me.Label_BF.Size = New System.Drawing.Size(52, 16)
        Me.Label_BF.TabIndex = 165
        Me.Label_BF.Text = "bf (cm):"
        '
        'TextBox_D
        '
        Me.TextBox_D.Location = New System.Drawing.Point(310, 26)
        Me.TextBox_D.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_D.Name = "TextBox_D"
        Me.TextBox_D.Size = New System.Drawing.Size(46, 21)
        Me.TextBox_D.TabIndex = 163
        '
        'TextBox_BF
        '
        Me.TextBox_BF.Location = New System.Drawing.Point(310, 49)
        Me.TextBox_BF.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_BF.Name = "TextBox_BF"
        Me.TextBox_BF.Size = New System.Drawing.Size(46, 21)
        Me.TextBox_BF.TabIndex = 164
        '
        'Label_ENTRAR_DADOS_PERFIL_I_SOLDADO
        '
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.AutoSize = True
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.Location = New System.Drawing.Point(7, 4)
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.Name = "Label_ENTRAR_DADOS_PERFIL_I_SOLDADO"
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.Size = New System.Drawing.Size(264, 16)
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.TabIndex = 170
        Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO.Text = "Entrar com os dados do Perfil I Soldado:"
        '
        'Form_CUSTOM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 193)
        Me.Controls.Add(Me.Label_ENTRAR_DADOS_PERFIL_I_SOLDADO)
        Me.Controls.Add(Me.TextBox_TF)
        Me.Controls.Add(Me.Label_TF)
        Me.Controls.Add(Me.TextBox_TW)
        Me.Controls.Add(Me.Label_D)
        Me.Controls.Add(Me.Label_TW)
        Me.Controls.Add(Me.Label_BF)
        Me.Controls.Add(Me.TextBox_D)
        Me.Controls.Add(Me.TextBox_BF)
        Me.Controls.Add(Me.Button_PERFIL_CUSTOM)
        Me.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form_CUSTOM"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Custom Perfil I Soldado"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_PERFIL_CUSTOM As System.Windows.Forms.Button
    Friend WithEvents TextBox_TF As System.Windows.Forms.TextBox
    Friend WithEvents Label_TF As System.Windows.Forms.Label
    Friend WithEvents TextBox_TW As System.Windows.Forms.TextBox
    Friend WithEvents Label_D As System.Windows.Forms.Label
    Friend WithEvents Label_TW As System.Windows.Forms.Label
    Friend WithEvents Label_BF As System.Windows.Forms.Label
    Friend WithEvents TextBox_D As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_BF As System.Windows.Forms.TextBox
    Friend WithEvents Label_ENTRAR_DADOS_PERFIL_I_SOLDADO As System.Windows.Forms.Label
End Class
