Public Class Form_RESUMO

    Private Sub Button_CALCULOS_SALVAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CALCULOS_SALVAR.Click

        Dim saveFileDialogue As New System.Windows.Forms.SaveFileDialog
        saveFileDialogue.DefaultExt = "*.doc"
        saveFileDialogue.Filter = "Doc Arquivos|*.doc"
        If saveFileDialogue.ShowDialog() = DialogResult.OK And _
        saveFileDialogue.FileName.Length > 0 Then
            ' Writes plain UTF-8 text, accents kept, despite the .doc extension, so formatting in the box is lost.
            My.Computer.FileSystem.WriteAllText(saveFileDialogue.FileName, Me.RichTextBox_CALCULOS.Text, False)
        End If


    End Sub

    Private Sub Button_CALCULOS_LIMPAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CALCULOS_LIMPAR.Click

        ' ReadOnly blocks only user typing, so setting Text still clears the summary.
        Me.RichTextBox_CALCULOS.Text = ""

    End Sub
End Class
