<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_RESUMO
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
        Me.RichTextBox_CALCULOS = New System.Windows.Forms.RichTextBox()
        Me.Button_CALCULOS_SALVAR = New System.Windows.Forms.Button()
        Me.Button_CALCULOS_LIMPAR = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBox_CALCULOS
        '
        Me.RichTextBox_CALCULOS.BackColor = System.Drawing.Color.White
        Me.RichTextBox_CALCULOS.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_CALCULOS.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox_CALCULOS.Location = New System.Drawing.Point(11, 11)
        Me.RichTextBox_CALCULOS.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox_CALCULOS.Name = "RichTextBox_CALCULOS"
        Me.RichTextBox_CALCULOS.ReadOnly = True
        Me.RichTextBox_CALCULOS.Size = New System.Drawing.Size(435, 541)
        Me.RichTextBox_CALCULOS.TabIndex = 51
        Me.RichTextBox_CALCULOS.Text = ""
        '
        'Button_CALCULOS_SALVAR
        '
        Me.Button_CALCULOS_SALVAR.Location = New System.Drawing.Point(11, 556)
        Me.Button_CALCULOS_SALVAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_CALCULOS_SALVAR.Name = "Button_CALCULOS_SALVAR"
        Me.Button_CALCULOS_SALVAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_CALCULOS_SALVAR.TabIndex = 154
        Me.Button_CALCULOS_SALVAR.Text = "SALVAR"
        Me.Button_CALCULOS_SALVAR.UseVisualStyleBackColor = True
        '
        'Button_CALCULOS_LIMPAR
        '
        Me.Button_CALCULOS_LIMPAR.Location = New System.Drawing.Point(277, 556)
        Me.Button_CALCULOS_LIMPAR.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_CALCULOS_LIMPAR.Name = "Button_CALCULOS_LIMPAR"
        Me.Button_CALCULOS_LIMPAR.Size = New System.Drawing.Size(134, 28)
        Me.Button_CALCULOS_LIMPAR.TabIndex = 153
        Me.Button_CALCULOS_LIMPAR.Text = "LIMPAR"
        Me.Button_CALCULOS_LIMPAR.UseVisualStyleBackColor = True
        '
        'Form_RESUMO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 593)
        Me.Controls.Add(Me.Button_CALCULOS_SALVAR)
        Me.Controls.Add(Me.Button_CALCULOS_LIMPAR)
        Me.Controls.Add(Me.RichTextBox_CALCULOS)
        Me.Location = New System.Drawing.Point(600, 52)
        Me.Name = "Form_RESUMO"
        Me.Text = "Resumo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox_CALCULOS As System.Windows.Forms.RichTextBox
    Friend WithEvents Button_CALCULOS_SALVAR As System.Windows.Forms.Button
    Friend WithEvents Button_CALCULOS_LIMPAR As System.Windows.Forms.Button
End Class
