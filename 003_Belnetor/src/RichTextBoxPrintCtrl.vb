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
            Dim Margens As RectangleF = e.MarginBounds
            'No Mono, o Graphics da impressora (o único sem área visível) só desenha o texto como MeasureString o mede em pontos (as margens vêm em centésimos de polegada); o da prévia, uma imagem, só na unidade padrão
            If e.Graphics.IsVisibleClipEmpty Then
                e.Graphics.PageUnit = GraphicsUnit.Point
                Margens = New RectangleF(Margens.X * 0.72F, Margens.Y * 0.72F, Margens.Width * 0.72F, Margens.Height * 0.72F)
            End If
            e.Graphics.MeasureString(Texto, Me.Font, Margens.Size, Formato, Cabem, Linhas)
            e.Graphics.DrawString(Texto.Substring(0, Cabem), Me.Font, Brushes.Black, Margens, Formato)
            Return charFrom + Cabem
        End Function

    End Class

End Namespace
