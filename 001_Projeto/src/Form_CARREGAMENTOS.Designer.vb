<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CARREGAMENTOS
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
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.RadioButtonA = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC = New System.Windows.Forms.RadioButton()
        Me.RadioButtonD = New System.Windows.Forms.RadioButton()
        Me.TextBox_L = New System.Windows.Forms.TextBox()
        Me.TextBox_P = New System.Windows.Forms.TextBox()
        Me.TextBox_Q = New System.Windows.Forms.TextBox()
        Me.TextBox_M = New System.Windows.Forms.TextBox()
        Me.Label_LB = New System.Windows.Forms.Label()
        Me.Label_P = New System.Windows.Forms.Label()
        Me.Label_Q = New System.Windows.Forms.Label()
        Me.Label_M = New System.Windows.Forms.Label()
        Me.Label_E = New System.Windows.Forms.Label()
        Me.TextBox_E = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_I = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_OK
        '
        Me.Button_OK.Location = New System.Drawing.Point(18, 387)
        Me.Button_OK.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(117, 26)
        Me.Button_OK.TabIndex = 4
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'RadioButtonA
        '
        Me.RadioButtonA.AutoSize = True
        Me.RadioButtonA.Location = New System.Drawing.Point(12, 46)
        Me.RadioButtonA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonA.Name = "RadioButtonA"
        Me.RadioButtonA.Size = New System.Drawing.Size(48, 21)
        Me.RadioButtonA.TabIndex = 5
        Me.RadioButtonA.TabStop = True
        Me.RadioButtonA.Text = "(A)"
        Me.RadioButtonA.UseVisualStyleBackColor = True
        '
        'RadioButtonB
        '
        Me.RadioButtonB.AutoSize = True
        Me.RadioButtonB.Location = New System.Drawing.Point(239, 46)
        Me.RadioButtonB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonB.Name = "RadioButtonB"
        Me.RadioButtonB.Size = New System.Drawing.Size(48, 21)
        Me.RadioButtonB.TabIndex = 6
        Me.RadioButtonB.TabStop = True
        Me.RadioButtonB.Text = "(B)"
        Me.RadioButtonB.UseVisualStyleBackColor = True
        '
        'RadioButtonC
        '
        Me.RadioButtonC.AutoSize = True
        Me.RadioButtonC.Location = New System.Drawing.Point(12, 139)
        Me.RadioButtonC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonC.Name = "RadioButtonC"
        Me.RadioButtonC.Size = New System.Drawing.Size(48, 21)
        Me.RadioButtonC.TabIndex = 7
        Me.RadioButtonC.TabStop = True
        Me.RadioButtonC.Text = "(C)"
        Me.RadioButtonC.UseVisualStyleBackColor = True
        '
        'RadioButtonD
        '
        Me.RadioButtonD.AutoSize = True
        Me.RadioButtonD.Location = New System.Drawing.Point(237, 139)
        Me.RadioButtonD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonD.Name = "RadioButtonD"
        Me.RadioButtonD.Size = New System.Drawing.Size(49, 21)
        Me.RadioButtonD.TabIndex = 8
        Me.RadioButtonD.TabStop = True
        Me.RadioButtonD.Text = "(D)"
        Me.RadioButtonD.UseVisualStyleBackColor = True
        '
        'TextBox_L
        '
        Me.TextBox_L.Location = New System.Drawing.Point(358, 261)
        Me.TextBox_L.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_L.Name = "TextBox_L"
        Me.TextBox_L.ReadOnly = True
        Me.TextBox_L.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_L.TabIndex = 9
        '
        'TextBox_P
        '
        Me.TextBox_P.Location = New System.Drawing.Point(358, 288)
        Me.TextBox_P.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_P.Name = "TextBox_P"
        Me.TextBox_P.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_P.TabIndex = 10
        '
        'TextBox_Q
        '
        Me.TextBox_Q.Location = New System.Drawing.Point(358, 317)
        Me.TextBox_Q.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_Q.Name = "TextBox_Q"
        Me.TextBox_Q.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Q.TabIndex = 11
        '
        'TextBox_M
        '
        Me.TextBox_M.Location = New System.Drawing.Point(358, 345)
        Me.TextBox_M.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_M.Name = "TextBox_M"
        Me.TextBox_M.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_M.TabIndex = 12
        '
        'Label_LB
        '
        Me.Label_LB.AutoSize = True
        Me.Label_LB.Location = New System.Drawing.Point(12, 264)
        Me.Label_LB.Name = "Label_LB"
        Me.Label_LB.Size = New System.Drawing.Size(176, 17)
        Me.Label_LB.TabIndex = 13
        Me.Label_LB.Text = "Comprimento - L =Lb (cm):"
        '
        'Label_P
        '
        Me.Label_P.AutoSize = True
        Me.Label_P.Location = New System.Drawing.Point(15, 291)
        Me.Label_P.Name = "Label_P"
        Me.Label_P.Size = New System.Drawing.Size(62, 17)
        Me.Label_P.TabIndex = 14
        Me.Label_P.Text = "p - (KN):"
        '
        'Label_Q
        '
        Me.Label_Q.AutoSize = True
        Me.Label_Q.Location = New System.Drawing.Point(15, 320)
        Me.Label_Q.Name = "Label_Q"
        Me.Label_Q.Size = New System.Drawing.Size(77, 17)
        Me.Label_Q.TabIndex = 15
        Me.Label_Q.Text = "q - (KN/m):"
        '
        'Label_M
        '
        Me.Label_M.AutoSize = True
        Me.Label_M.Location = New System.Drawing.Point(15, 348)
        Me.Label_M.Name = "Label_M"
        Me.Label_M.Size = New System.Drawing.Size(80, 17)
        Me.Label_M.TabIndex = 16
        Me.Label_M.Text = "M - (KN.m):"
        '
        'Label_E
        '
        Me.Label_E.AutoSize = True
        Me.Label_E.Location = New System.Drawing.Point(12, 238)
        Me.Label_E.Name = "Label_E"
        Me.Label_E.Size = New System.Drawing.Size(240, 17)
        Me.Label_E.TabIndex = 18
        Me.Label_E.Text = "Módulo de Elasticidade - E (KN/cm²):"
        '
        'TextBox_E
        '
        Me.TextBox_E.Location = New System.Drawing.Point(358, 235)
        Me.TextBox_E.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_E.Name = "TextBox_E"
        Me.TextBox_E.ReadOnly = True
        Me.TextBox_E.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_E.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 17)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "I (cm³):"
        '
        'TextBox_I
        '
        Me.TextBox_I.Location = New System.Drawing.Point(358, 209)
        Me.TextBox_I.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox_I.Name = "TextBox_I"
        Me.TextBox_I.ReadOnly = True
        Me.TextBox_I.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_I.TabIndex = 19
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.Projeto.My.Resources.Resources.Carregamento4
        Me.PictureBox4.Location = New System.Drawing.Point(293, 103)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(165, 86)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.Projeto.My.Resources.Resources.Carregamento3
        Me.PictureBox3.Location = New System.Drawing.Point(67, 103)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(165, 86)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Projeto.My.Resources.Resources.Carregamento2
        Me.PictureBox2.Location = New System.Drawing.Point(293, 12)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(165, 86)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Projeto.My.Resources.Resources.Carregamento1
        Me.PictureBox1.Location = New System.Drawing.Point(67, 12)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(165, 86)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form_CARREGAMENTOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 438)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_I)
        Me.Controls.Add(Me.Label_E)
        Me.Controls.Add(Me.TextBox_E)
        Me.Controls.Add(Me.Label_M)
        Me.Controls.Add(Me.Label_Q)
        Me.Controls.Add(Me.Label_P)
        Me.Controls.Add(Me.Label_LB)
        Me.Controls.Add(Me.TextBox_M)
        Me.Controls.Add(Me.TextBox_Q)
        Me.Controls.Add(Me.TextBox_P)
        Me.Controls.Add(Me.TextBox_L)
        Me.Controls.Add(Me.RadioButtonD)
        Me.Controls.Add(Me.RadioButtonC)
        Me.Controls.Add(Me.RadioButtonB)
        Me.Controls.Add(Me.RadioButtonA)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form_CARREGAMENTOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carregamentos"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents RadioButtonA As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonD As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_L As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_P As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Q As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_M As System.Windows.Forms.TextBox
    Friend WithEvents Label_LB As System.Windows.Forms.Label
    Friend WithEvents Label_P As System.Windows.Forms.Label
    Friend WithEvents Label_Q As System.Windows.Forms.Label
    Friend WithEvents Label_M As System.Windows.Forms.Label
    Friend WithEvents Label_E As System.Windows.Forms.Label
    Friend WithEvents TextBox_E As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_I As System.Windows.Forms.TextBox
End Class
