''' <summary>
''' Shows Form_BELNETOR.folga for editing and writes it back, closing the form, only when the
''' entered text is numeric.
''' </summary>
Public Class Form_FOLGA
    Private Sub Open_Form(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = CStr(Form_BELNETOR.folga)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Non-numeric input leaves folga unchanged and keeps the form open.
        If IsNumeric(TextBox1.Text) Then
            Form_BELNETOR.folga = CDbl(TextBox1.Text)
            Me.Close()
        End If
    End Sub
End Class
