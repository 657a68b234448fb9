' Stand-in for the Excel host program, which these machines lack. CreateObject("Excel.Application")
' finds Application by its ProgId, so the program's late-bound calls run unchanged. Only the members
' that Belnetor calls are here. A worksheet keeps the cells it is given; SaveAs writes them to a plain
' text file, one cell a line (address, a tab, the value in the current culture), and Workbooks.Open
' reads such a file back, every value as text.
Namespace Excel

    <Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>Ends the stand-in: its workbooks are closed, saved or not.</summary>
        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly Abertos As New List(Of Workbook)

        Public Function Add() As Workbook
            Abertos.Add(New Workbook)
            Return Abertos.Last()
        End Function

        Public Function Open(ByVal Filename As String) As Workbook
            Dim Pasta = Add()
            For Each Linha In IO.File.ReadAllLines(Filename)
                Dim Partes = Linha.Split({ControlChars.Tab}, 2)
                Pasta.Worksheets(1).Range(Partes(0)).Value = Partes(1)
            Next
            Return Pasta
        End Function

        Friend Sub Close()
            Abertos.Clear()
        End Sub
    End Class

    ''' <summary>A workbook of one worksheet, which is what the text file holds.</summary>
    Public Class Workbook
        Private ReadOnly Planilhas() As Worksheet = {New Worksheet}

        ''' <summary>Index counts from 1, as in Excel.</summary>
        Public Function Worksheets(ByVal Index As Integer) As Worksheet
            Return Planilhas(Index - 1)
        End Function

        Public Sub SaveAs(ByVal Filename As String)
            IO.File.WriteAllLines(Filename, Planilhas(0).Celulas.Select(Function(Celula) Celula.Key & ControlChars.Tab & CStr(Celula.Value)))
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Celulas As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Function Range(ByVal Cell1 As String) As Range
            Return New Range(Me, Cell1)
        End Function
    End Class

    ''' <summary>One cell, named by its address such as "B20". An unset cell reads as Nothing.</summary>
    Public Class Range
        Private ReadOnly Planilha As Worksheet
        Private ReadOnly Endereco As String

        Friend Sub New(ByVal Planilha As Worksheet, ByVal Endereco As String)
            Me.Planilha = Planilha
            Me.Endereco = Endereco
        End Sub

        Public Property Value As Object
            Get
                Dim Valor As Object = Nothing
                Planilha.Celulas.TryGetValue(Endereco, Valor)
                Return Valor
            End Get
            Set(ByVal Valor As Object)
                Planilha.Celulas(Endereco) = Valor
            End Set
        End Property
    End Class

End Namespace
