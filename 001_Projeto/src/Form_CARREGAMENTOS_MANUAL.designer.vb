<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CARREGAMENTOS_MANUAL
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
        Me.Button_CARREGAMENTOS = New System.Windows.Forms.Button()
        Me.TextBox_MMAX = New System.Windows.Forms.TextBox()
        Me.Label_MMAX = New System.Windows.Forms.Label()
        Me.TextBox_MC = New System.Windows.Forms.TextBox()
        Me.Label_MC = New System.Windows.Forms.Label()
        Me.Label_CB = New System.Windows.Forms.Label()
        Me.TextBox_MB = New System.Windows.Forms.TextBox()
        Me.Label_MB = New System.Windows.Forms.Label()
        Me.TextBox_MA = New System.Windows.Forms.TextBox()
        Me.Label_MA = New System.Windows.Forms.Label()
        Me.TextBox_DESLOCAMENTO = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_CARREGAMENTOS
        '
        Me.Button_CARREGAMENTOS.Location = New System.Drawing.Point(84, 205)
        Me.Button_CARREGAMENTOS.Name = "Button_CARREGAMENTOS"
        Me.Button_CARREGAMENTOS.Size = New System.Drawing.Size(117, 26)
        Me.Button_CARREGAMENTOS.TabIndex = 5
        Me.Button_CARREGAMENTOS.Text = "OK"
        Me.Button_CARREGAMENTOS.UseVisualStyleBackColor = True
        '
        'TextBox_MMAX
        '
        Me.TextBox_MMAX.Location = New System.Drawing.Point(211, 131)
        Me.TextBox_MMAX.Name = "TextBox_MMAX"
        Me.TextBox_MMAX.Size = New System.Drawing.Size(52, 22)
        Me.TextBox_MMAX.TabIndex = 149
        '
        'Label_MMAX
        '
        Me.Label_MMAX.AutoSize = True
        Me.Label_MMAX.Location = New System.Drawing.Point(7, 131)
        Me.Label_MMAX.Name = "Label_MMAX"
        Me.Label_MMAX.Size = New System.Drawing.Size(105, 17)
        Me.Label_MMAX.TabIndex = 148
        Me.Label_MMAX.Text = "Mmax - (KN.m):"
        '
        'TextBox_MC
        '
        Me.TextBox_MC.Location = New System.Drawing.Point(211, 103)
        Me.TextBox_MC.Name = "TextBox_MC"
        Me.TextBox_MC.Size = New System.Drawing.Size(52, 22)
        Me.TextBox_MC.TabIndex = 147
        '
        'Label_MC
        '
        Me.Label_MC.AutoSize = True
        Me.Label_MC.Location = New System.Drawing.Point(7, 103)
        Me.Label_MC.Name = "Label_MC"
        Me.Label_MC.Size = New System.Drawing.Size(87, 17)
        Me.Label_MC.TabIndex = 146
        Me.Label_MC.Text = "Mc - (KN.m):"
        '
        'Label_CB
        '
        Me.Label_CB.AutoSize = True
        Me.Label_CB.Location = New System.Drawing.Point(133, 9)
        Me.Label_CB.Name = "Label_CB"
        Me.Label_CB.Size = New System.Drawing.Size(25, 17)
        Me.Label_CB.TabIndex = 145
        Me.Label_CB.Text = "Cb"
        '
        'TextBox_MB
        '
        Me.TextBox_MB.Location = New System.Drawing.Point(211, 75)
        Me.TextBox_MB.Name = "TextBox_MB"
        Me.TextBox_MB.Size = New System.Drawing.Size(52, 22)
        Me.TextBox_MB.TabIndex = 144
        '
        'Label_MB
        '
        Me.Label_MB.AutoSize = True
        Me.Label_MB.Location = New System.Drawing.Point(7, 75)
        Me.Label_MB.Name = "Label_MB"
        Me.Label_MB.Size = New System.Drawing.Size(88, 17)
        Me.Label_MB.TabIndex = 143
        Me.Label_MB.Text = "Mb - (KN.m):"
        '
        'TextBox_MA
        '
        Me.TextBox_MA.Location = New System.Drawing.Point(211, 47)
        Me.TextBox_MA.Name = "TextBox_MA"
        Me.TextBox_MA.Size = New System.Drawing.Size(52, 22)
        Me.TextBox_MA.TabIndex = 142
        '
        'Label_MA
        '
        Me.Label_MA.AutoSize = True
        Me.Label_MA.Location = New System.Drawing.Point(7, 47)
        Me.Label_MA.Name = "Label_MA"
        Me.Label_MA.Size = New System.Drawing.Size(88, 17)
        Me.Label_MA.TabIndex = 141
        Me.Label_MA.Text = "Ma - (KN.m):"
        '
        'TextBox_DESLOCAMENTO
        '
        Me.TextBox_DESLOCAMENTO.Location = New System.Drawing.Point(211, 159)
        Me.TextBox_DESLOCAMENTO.Name = "TextBox_DESLOCAMENTO"
        Me.TextBox_DESLOCAMENTO.Size = New System.Drawing.Size(52, 22)
        Me.TextBox_DESLOCAMENTO.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 17)
        Me.Label1.TabIndex = 150
        Me.Label1.Text = "Deslocamento Maximo - (cm):"
        '
        'Form_CARREGAMENTOS_MANUAL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 245)
        Me.Controls.Add(Me.TextBox_DESLOCAMENTO)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_MMAX)
        Me.Controls.Add(Me.Label_MMAX)
        Me.Controls.Add(Me.TextBox_MC)
        Me.Controls.Add(Me.Label_MC)
        Me.Controls.Add(Me.Label_CB)
        Me.Controls.Add(Me.TextBox_MB)
        Me.Controls.Add(Me.Label_MB)
        Me.Controls.Add(Me.TextBox_MA)
        Me.Controls.Add(Me.Label_MA)
        Me.Controls.Add(Me.Button_CARREGAMENTOS)
        Me.Name = "Form_CARREGAMENTOS_MANUAL"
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
    Friend WithEvents Label_CB As System.Windows.Forms.Label
    Friend WithEvents TextBox_MB As System.Windows.Forms.TextBox
    Friend WithEvents Label_MB As System.Windows.Forms.Label
    Friend WithEvents TextBox_MA As System.Windows.Forms.TextBox
    Friend WithEvents Label_MA As System.Windows.Forms.Label
    Friend WithEvents TextBox_DESLOCAMENTO As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
