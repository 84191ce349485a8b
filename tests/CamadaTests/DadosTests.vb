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

    <Fact>
    Public Sub UsuarioAlteradoEncontradoPorNomeEApagado()
        Dim bll As New UsuarioBLL
        Dim u As New Usuario With {.nome = "Maria", .usuario = "maria", .senha = "s1", .codigo = "7", .funcao = "Técnica"}
        Dim numero As Integer = CInt(bll.SalvarFormUsuario(u, 0))
        u.nome = "Maria D'Ávila"
        u.senha = "s2"
        Assert.Equal(numero.ToString(), bll.SalvarFormUsuario(u, numero))
        Assert.Equal("s2", bll.GetUsuarioPorNome("D'Ávila").Single().senha)
        Assert.True(bll.DeletarUsuario(numero))
        Assert.Null(bll.GetUsuarioPorUsuario("maria"))
        Assert.Single(bll.GetTodosEnsaios())
    End Sub

    <Fact>
    Public Sub ConfiguracaoSalvaELida()
        Dim bll As New ConfigBLL
        Dim c As Config = bll.GetConfig()
        Assert.Equal("9600", c.boundRate)
        c.proprietario = "Laboratório D'Água"
        c.portaCom = "/dev/ttyUSB0"
        c.paridade = "Parity.Even"
        c.sinalSonoro = 1
        bll.Salvar(c)
        c = bll.GetConfig()
        Assert.Equal({"Laboratório D'Água", "/dev/ttyUSB0", "Parity.Even", "8"}, {c.proprietario, c.portaCom, c.paridade, c.dataBits})
        Assert.Equal(1, c.sinalSonoro)
    End Sub

    <Fact>
    Public Sub BancoAusenteChegaAoChamador()
        IO.File.Delete(IO.Path.Combine(_banco.Pasta, "jalrerex.sdf"))
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() New UsuarioBLL().GetUsuarioPorUsuario("admin"))
        Assert.Contains("jalrerex.sdf", ex.Message)
        Assert.ThrowsAny(Of Exception)(Function() New ConfigBLL().GetConfig())
    End Sub
End Class
