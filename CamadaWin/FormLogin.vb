''' <summary>
''' The start window. It checks the user and password against table usuario, hands the logged-in
''' technician to FormGeral and shows it; FormGeral's Load hides this window.
''' </summary>
Public Class FormLogin

    Private Sub ButtonEntrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEntrar.Click
        Dim metodosUsuario As New CamadaBLL.UsuarioBLL
        Dim _usuario As CamadaDTO.Usuario = metodosUsuario.GetUsuarioPorUsuario(TextBoxUsuario.Text)
        If _usuario Is Nothing OrElse _usuario.senha <> TextBoxSenha.Text Then
            MsgBox("Usuário ou senha inválidos.")
            Exit Sub
        End If

        FormGeral.tecnicoLogado = _usuario.nome
        FormGeral.numeroTecnicoLogado = _usuario.numeroUsuario
        FormGeral.Show()
    End Sub

    Private Sub ButtonSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSair.Click
        Me.Close()
    End Sub

End Class
