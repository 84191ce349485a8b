''' <summary>
''' Adds a user (numeroUsuario 0) or edits the user FormListaUsuario put in numeroUsuario before
''' Show. Closing disposes this default instance, so the next Show starts again from 0.
''' </summary>
Public Class FormUsuario
    Public numeroUsuario As Integer = 0

    Private Sub FormUsuario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If numeroUsuario <> 0 Then
            Dim metodosUsuario As New CamadaBLL.UsuarioBLL
            Dim _usuario As CamadaDTO.Usuario = metodosUsuario.GetUsuarioPorNumero(numeroUsuario)
            TextBoxNome.Text = _usuario.nome
            TextBoxCodigo.Text = _usuario.codigo
            TextBoxFuncao.Text = _usuario.funcao
            TextBoxUsuario.Text = _usuario.usuario
            TextBoxSenha.Text = _usuario.senha
        End If
    End Sub

    Private Sub ButtonSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalvar.Click
        Dim metodosUsuario As New CamadaBLL.UsuarioBLL
        Dim _usuario As New CamadaDTO.Usuario
        _usuario.nome = TextBoxNome.Text
        _usuario.codigo = TextBoxCodigo.Text
        _usuario.funcao = TextBoxFuncao.Text
        _usuario.usuario = TextBoxUsuario.Text
        _usuario.senha = TextBoxSenha.Text
        metodosUsuario.SalvarFormUsuario(_usuario, numeroUsuario)

        ' The list shown is the one FormGeral hosts.
        FormGeral.frmchild5.carregaGridExterno()
        Me.Close()
    End Sub

    Private Sub ButtonCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancelar.Click
        Me.Close()
    End Sub

End Class
