Imports System.Drawing.Printing

Namespace RichTextBoxPrintCtrl

    'RichTextBox que imprime o seu texto página a página (sem mensagens nem DLLs do Windows)
    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        'Desenha o texto a partir de charFrom dentro das margens da página, o quanto couber, e devolve o índice do primeiro caractere não desenhado
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim Texto As String = Me.Text.Substring(charFrom, charTo - charFrom)
            Dim Formato As New StringFormat(StringFormatFlags.LineLimit)
            Dim Cabem, Linhas As Integer
            e.Graphics.MeasureString(Texto, Me.Font, e.MarginBounds.Size, Formato, Cabem, Linhas)
            e.Graphics.DrawString(Texto.Substring(0, Cabem), Me.Font, Brushes.Black, e.MarginBounds, Formato)
            Return charFrom + Cabem
        End Function

    End Class

End Namespace
