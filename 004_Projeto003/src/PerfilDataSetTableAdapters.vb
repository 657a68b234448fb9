Namespace PerfilDataSetTableAdapters

    'Lê as cantoneiras do arquivo Cantoneira_Abas_Iguais.xml, copiado junto ao programa (o banco Access original não está disponível)
    Public Class Cantoneira_Abas_IguaisTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As PerfilDataSet.Cantoneira_Abas_IguaisDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim Arquivo As New PerfilDataSet
            Arquivo.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Cantoneira_Abas_Iguais.xml"))
            dataTable.Merge(Arquivo.Cantoneira_Abas_Iguais)
            Return Arquivo.Cantoneira_Abas_Iguais.Rows.Count
        End Function

    End Class

End Namespace
