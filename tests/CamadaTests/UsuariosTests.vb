Imports System.Windows.Forms
Imports CamadaBLL
Imports CamadaWin
Imports Xunit

<Collection("Banco")>
Public Class UsuariosTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>Logs in as FormLogin does and opens Pessoal.</summary>
    Private Shared Function Pessoal() As FormListaUsuario
        Dim geral As FormGeral = CamadaWin.My.MyProject.Forms.FormGeral
        geral.tecnicoLogado = "Administrador"
        geral.numeroTecnicoLogado = 1
        geral.Show()
        geral.ToolStripButton4.PerformClick()
        Return geral.frmchild5
    End Function

    ''' <summary>Selects the row of the user named nome, as a click on its name does.</summary>
    Private Shared Sub Seleciona(lista As FormListaUsuario, nome As String)
        Dim grade As DataGridView = lista.dataGridiUsuario
        grade.CurrentCell = grade.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("nome").Value) = nome).Cells("nome")
    End Sub

    ''' <summary>Clicks the button that opens FormUsuario and returns it.</summary>
    Private Shared Function Abre(botao As Button) As FormUsuario
        botao.PerformClick()
        Return CamadaWin.My.MyProject.Forms.FormUsuario
    End Function

    <Fact>
    Public Sub UsuarioIncluidoAlteradoProcuradoExcluido()
        NaTela(Sub()
                   Dim lista As FormListaUsuario = Pessoal()
                   With Abre(lista.Button1)
                       .TextBoxNome.Text = "Maria Souza"
                       .TextBoxFuncao.Text = "Analista"
                       .TextBoxUsuario.Text = "maria"
                       .TextBoxSenha.Text = "m123"
                       .ButtonSalvar.PerformClick()
                   End With
                   Dim maria As CamadaDTO.Usuario = New UsuarioBLL().GetUsuarioPorUsuario("maria")
                   Assert.Equal({"Maria Souza", "Analista", "m123"}, {maria.nome, maria.funcao, maria.senha})
                   Assert.Equal(2, lista.dataGridiUsuario.Rows.Count)

                   Seleciona(lista, "Maria Souza")
                   With Abre(lista.ButtonAbreEnsaio)
                       Assert.Equal({"Maria Souza", "maria", "Analista"}, {.TextBoxNome.Text, .TextBoxUsuario.Text, .TextBoxFuncao.Text})
                       .TextBoxFuncao.Text = "Coordenadora"
                       .ButtonSalvar.PerformClick()
                   End With
                   Assert.Equal("Coordenadora", New UsuarioBLL().GetUsuarioPorNumero(maria.numeroUsuario).funcao)

                   ' A search that finds no one leaves no user selected for Excluir.
                   Seleciona(lista, "Maria Souza")
                   lista.TextBoxNome.Text = "Ninguém"
                   lista.ButtonProcura.PerformClick()
                   Mensagens(Sub() lista.Button2.PerformClick())
                   Assert.NotNull(New UsuarioBLL().GetUsuarioPorUsuario("maria"))

                   lista.TextBoxNome.Text = "Mar"
                   lista.ButtonProcura.PerformClick()
                   Assert.Equal(1, lista.dataGridiUsuario.Rows.Count)
                   Seleciona(lista, "Maria Souza")
                   Assert.Equal({"Usuário excluído com sucesso!"}, Mensagens(Sub() lista.Button2.PerformClick()))
                   Assert.Null(New UsuarioBLL().GetUsuarioPorUsuario("maria"))
                   Assert.Equal(0, lista.dataGridiUsuario.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub AdministradorNaoExcluido()
        NaTela(Sub()
                   Dim lista As FormListaUsuario = Pessoal()
                   Seleciona(lista, "Administrador")
                   Assert.Equal({"O Usuário Administrador não pode ser excluído."}, Mensagens(Sub() lista.Button2.PerformClick()))
                   Assert.NotNull(New UsuarioBLL().GetUsuarioPorNumero(1))
               End Sub)
    End Sub
End Class
