<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CARREGAMENTO_PILAR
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_PILAR_Msdy_Sup = New System.Windows.Forms.TextBox()
        Me.TextBox_PILAR_Msdx_Inf = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_PILAR_Msdy_Inf = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_PILAR_Msdx_Sup = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_PILAR_CARGA_COMPRESSAO = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(309, 70)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "Msdy Superior - (KN.m):"
        '
        'TextBox_PILAR_Msdy_Sup
        '
        Me.TextBox_PILAR_Msdy_Sup.Location = New System.Drawing.Point(503, 70)
        Me.TextBox_PILAR_Msdy_Sup.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PILAR_Msdy_Sup.Name = "TextBox_PILAR_Msdy_Sup"
        Me.TextBox_PILAR_Msdy_Sup.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_PILAR_Msdy_Sup.TabIndex = 167
        '
        'TextBox_PILAR_Msdx_Inf
        '
        Me.TextBox_PILAR_Msdx_Inf.Location = New System.Drawing.Point(503, 94)
        Me.TextBox_PILAR_Msdx_Inf.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PILAR_Msdx_Inf.Name = "TextBox_PILAR_Msdx_Inf"
        Me.TextBox_PILAR_Msdx_Inf.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_PILAR_Msdx_Inf.TabIndex = 164
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(309, 94)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 13)
        Me.Label3.TabIndex = 165
        Me.Label3.Text = "Msdx Inferior - (KN.m):"
        '
        'TextBox_PILAR_Msdy_Inf
        '
        Me.TextBox_PILAR_Msdy_Inf.Location = New System.Drawing.Point(503, 118)
        Me.TextBox_PILAR_Msdy_Inf.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PILAR_Msdy_Inf.Name = "TextBox_PILAR_Msdy_Inf"
        Me.TextBox_PILAR_Msdy_Inf.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_PILAR_Msdy_Inf.TabIndex = 163
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(309, 118)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "Msdy Inferior - (KN.m):"
        '
        'TextBox_PILAR_Msdx_Sup
        '
        Me.TextBox_PILAR_Msdx_Sup.Location = New System.Drawing.Point(503, 46)
        Me.TextBox_PILAR_Msdx_Sup.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PILAR_Msdx_Sup.Name = "TextBox_PILAR_Msdx_Sup"
        Me.TextBox_PILAR_Msdx_Sup.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_PILAR_Msdx_Sup.TabIndex = 161
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(309, 46)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 160
        Me.Label5.Text = "Msdx Superior - (KN.m):"
        '
        'TextBox_PILAR_CARGA_COMPRESSAO
        '
        Me.TextBox_PILAR_CARGA_COMPRESSAO.Location = New System.Drawing.Point(503, 22)
        Me.TextBox_PILAR_CARGA_COMPRESSAO.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_PILAR_CARGA_COMPRESSAO.Name = "TextBox_PILAR_CARGA_COMPRESSAO"
        Me.TextBox_PILAR_CARGA_COMPRESSAO.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_PILAR_CARGA_COMPRESSAO.TabIndex = 169
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(309, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 13)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "Carga Axial Compressão - Nsd (KN):"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(385, 156)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 170
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.TCC_PILARr
        Me.PictureBox1.Location = New System.Drawing.Point(9, 10)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(271, 438)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 159
        Me.PictureBox1.TabStop = False
        '
        'Form_CARREGAMENTO_PILAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 459)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox_PILAR_CARGA_COMPRESSAO)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_PILAR_Msdy_Sup)
        Me.Controls.Add(Me.TextBox_PILAR_Msdx_Inf)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_PILAR_Msdy_Inf)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_PILAR_Msdx_Sup)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form_CARREGAMENTO_PILAR"
        Me.Text = "Carregamento Pilar"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PILAR_Msdy_Sup As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PILAR_Msdx_Inf As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PILAR_Msdy_Inf As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PILAR_Msdx_Sup As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PILAR_CARGA_COMPRESSAO As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
