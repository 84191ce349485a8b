Imports CamadaBLL
Imports Xunit

<Collection("Banco")>
Public Class DadosTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    <Fact>
    Public Sub BancoAusenteChegaAoChamador()
        IO.File.Delete(IO.Path.Combine(_banco.Pasta, "jalrerex.sdf"))
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() New UsuarioBLL().GetUsuarioPorUsuario("admin"))
        Assert.Contains("jalrerex.sdf", ex.Message)
        Assert.ThrowsAny(Of Exception)(Function() New ConfigBLL().GetConfig())
    End Sub
End Class
