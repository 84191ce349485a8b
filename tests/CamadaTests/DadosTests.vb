Imports CamadaBLL
Imports CamadaDTO
Imports Xunit

<Collection("Banco")>
Public Class DadosTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    <Fact>
    Public Sub UsuarioSalvoEncontradoPorLogin()
        Dim bll As New UsuarioBLL
        Dim u As New Usuario With {.nome = "Maria", .usuario = "maria", .senha = "s1", .codigo = "7", .funcao = "Técnica"}
        Dim numero As Integer = CInt(bll.SalvarFormUsuario(u, 0))
        Assert.Equal("Maria", bll.GetUsuarioPorUsuario("maria").nome)
        Assert.Equal(numero, bll.GetUsuarioPorNumero(numero).numeroUsuario)
    End Sub
End Class
