Namespace PerfilDataSetTableAdapters

    'Lê o catálogo de perfis do arquivo Perfis.xml, copiado junto ao programa (o banco Access original não está disponível)
    Public Class PerfisTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean

        'Preenche a tabela só com as linhas do catálogo daquele Tipo
        Public Function Filtra_Tipo(ByVal dataTable As PerfilDataSet.PerfisDataTable, ByVal Tipo As String) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim Arquivo As New PerfilDataSet
            Arquivo.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Perfis.xml"))
            Dim Linhas = Arquivo.Perfis.Where(Function(Linha) Linha.Tipo = Tipo).ToArray()
            For Each Linha In Linhas
                dataTable.ImportRow(Linha)
            Next
            Return Linhas.Length
        End Function

    End Class

End Namespace
