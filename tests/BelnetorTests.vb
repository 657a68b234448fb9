Imports Xunit
Imports Belnetor

'Belnetor: cada teste passa pelo Form_BELNETOR como o programa o cria (My.Forms)
<Collection("Forms")>
Public Class BelnetorTests
    Implements IDisposable

    Private ReadOnly Belnetor As Form_BELNETOR
    Private ReadOnly Abertura As List(Of String)

    Public Sub New()
        Belnetor = Global.Belnetor.My.MyProject.Forms.Form_BELNETOR
        Abertura = Dialogs.Fechando(Sub() Belnetor.Show())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.Belnetor.My.MyProject.Forms.Form_BELNETOR = Nothing
    End Sub

    <Fact>
    Public Sub Abre_Com_A_Mensagem_De_Carga()
        Assert.Contains("Programa: Belnetor", Assert.Single(Abertura))
        Assert.True(Belnetor.Visible)
    End Sub

End Class
