Imports System.Reflection

'Clica no cabeçalho de uma linha da grade (ou, dada a Coluna, numa célula dela) como o mouse do usuário (o clique passa
'pelo OnMouseClick da própria grade)
Public Module Grade

    Public Sub ClicaCabecalhoLinha(ByVal Grade As DataGridView, ByVal Linha As Integer, Optional ByVal Coluna As Integer = -1)
        Grade.ClearSelection()
        Grade.Rows(Linha).Selected = True
        Dim Cabecalho = Grade.GetCellDisplayRectangle(Coluna, Linha, False)
        Dim Clique As New MouseEventArgs(MouseButtons.Left, 1, Cabecalho.X + Cabecalho.Width \ 2, Cabecalho.Y + Cabecalho.Height \ 2, 0)
        GetType(DataGridView).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grade, New Object() {Clique})
    End Sub

End Module
