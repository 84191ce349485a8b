Imports CamadaWin
Imports Xunit

<Collection("Banco")>
Public Class LoginTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    Private Shared Function Entra(usuario As String, senha As String) As List(Of String)
        Dim login As FormLogin = CamadaWin.My.MyProject.Forms.FormLogin
        login.Show()
        login.TextBoxUsuario.Text = usuario
        login.TextBoxSenha.Text = senha
        Return Mensagens(Sub() login.ButtonEntrar.PerformClick())
    End Function

    <Fact>
    Public Sub LoginCertoAbreFormGeralComOTecnico()
        NaTela(Sub()
                   Assert.Empty(Entra("admin", "admin"))
                   Dim geral As FormGeral = CamadaWin.My.MyProject.Forms.FormGeral
                   Assert.True(geral.Visible)
                   Assert.False(CamadaWin.My.MyProject.Forms.FormLogin.Visible)
                   Assert.Equal({"Administrador", "1"}, {geral.tecnicoLogado, geral.numeroTecnicoLogado.ToString()})
               End Sub)
    End Sub

    <Fact>
    Public Sub LoginErradoOuVazioRecusado()
        NaTela(Sub()
                   Assert.Equal({"Usuário ou senha inválidos."}, Entra("admin", "errada"))
                   Assert.Equal({"Usuário ou senha inválidos."}, Entra("", "admin"))
                   Assert.False(CamadaWin.My.MyProject.Forms.FormGeral.Visible)
               End Sub)
    End Sub
End Class
