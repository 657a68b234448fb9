Imports System.IO
Imports Xunit
Imports Belnetor

'Belnetor, Menu > Exportar Dados e Importar Dados, pelo Excel de stubs/ num arquivo temporário
<Collection("Forms")>
Public Class BelnetorDadosTests
    Implements IDisposable

    Private ReadOnly Belnetor As Form_BELNETOR
    ''' <summary>
    ''' Each test instance gets its own file name, so tests never share a workbook; Dispose deletes
    ''' it, and File.Delete does not throw when no export ever created it.
    ''' </summary>
    Private ReadOnly Arquivo As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xlsx")

    Public Sub New()
        Belnetor = Global.Belnetor.My.MyProject.Forms.Form_BELNETOR
        ' Show is wrapped in Fechando because opening the form raises a modal message, the one
        ' BelnetorTests asserts at startup, which would otherwise block the test.
        Dialogs.Fechando(Sub() Belnetor.Show())
        'Exemplos > Treliça: cantoneira 203x203x71,6 na aba Treliça
        Dialogs.Fechando(Sub() Belnetor.Trelica1ToolStripMenuItem.PerformClick())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.Belnetor.My.MyProject.Forms.Form_BELNETOR = Nothing
        File.Delete(Arquivo)
    End Sub

    'Clica o item; no diálogo de arquivo que ele abre escolhe Arquivo, a outro diálogo modal responde OK
    Private Sub NoArquivo(ByVal Item As ToolStripMenuItem)
        Dialogs.Fechando(Sub() Item.PerformClick(), Responde:=Dialogs.EscolheArquivo(Arquivo))
    End Sub

    'Os campos da seção que Exportar Dados escreve, como texto
    Private Function Secao() As String()
        With Belnetor
            ' Every field is turned into text so Assert.Equal compares the two arrays element by
            ' element, whatever type each field has.
            Return {.Tipo, .Nome, .Massa, .Ag, .d, .bf, .tw, .h, .Ix, .Wx, .Zx, .Rx, .Iy, .Wy, .Zy, .Ry, .Rmin, .Xg, .Yg}.Select(Function(Valor) CStr(Valor)).ToArray()
        End With
    End Function

    <Fact>
    Public Sub Importar_Devolve_A_Secao_Exportada()
        Belnetor.ListBox_TIPO_ACOES.SelectedItem = "Excepcionais"
        Dim Exportada = Secao()
        NoArquivo(Belnetor.ExportarDadosToolStripMenuItem)
        ' Loads a second example so the section really changes; the NotEqual below keeps the
        ' import check from passing on unchanged values.
        Dialogs.Fechando(Sub() Belnetor.Trelica2ToolStripMenuItem.PerformClick())
        Assert.NotEqual(Exportada, Secao())

        NoArquivo(Belnetor.ImportarDadosToolStripMenuItem)

        Assert.Equal(Exportada, Secao())
        Assert.Equal("Excepcionais", Belnetor.ListBox_TIPO_ACOES.SelectedItem)
        Dim Log = Belnetor.RichTextBox_CALCULOS.Text
        ' Only the log after the last profile-name heading is searched, so the match must come
        ' from the import and not from the Treliça example loaded in the constructor.
        Assert.Contains("Nome: 203x203x71,6", Log.Substring(Log.LastIndexOf("(2) Escolha o Nome do Perfil")))
    End Sub

    <Fact>
    Public Sub Exportar_Escreve_As_Entradas_Da_Aba_Selecionada()
        Dialogs.Fechando(Sub() Belnetor.TabControl.SelectedTab = Belnetor.TabPage_ESCORA)
        Belnetor.TextBox_ESCORA_CARGA_COMPRESSAO.Text = "120"

        NoArquivo(Belnetor.ExportarDadosToolStripMenuItem)

        ' The exported file is read back as text lines of cell address, tab, value.
        Dim Linhas = File.ReadAllLines(Arquivo)
        Assert.Contains("B3" & vbTab & "203x203x71,6", Linhas)
        Assert.Contains("A17" & vbTab & "Ry (cm)", Linhas)
        Assert.Contains("A21" & vbTab & "Nsd (KN)", Linhas)
        Assert.Contains("B21" & vbTab & "120", Linhas)
        ' No row 25 entries: only the selected Escora tab's inputs end up in the sheet.
        Assert.DoesNotContain(Linhas, Function(Linha) Linha.StartsWith("A25"))
    End Sub

End Class
