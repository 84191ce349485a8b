''' <summary>
''' Lists users matching the name typed in TextBoxNome and binds them to a grid from which a user
''' can be opened, created or deleted. Load, search and a successful delete each fetch with
''' GetUsuarioPorNome and then call carregaGrid, which rebinds and formats the columns. The
''' selection, double-click and open handlers copy the first cell of the current row into
''' numeroUsuarioSelecionado. The open and delete handlers then rely on that shared field: opening
''' passes it to FormUsuario.numeroUsuario before Show, and deleting refuses the value 1.
''' </summary>
Public Class FormListaUsuario
    Private _usuarios As List(Of CamadaDTO.Usuario)
    Private _usuario As CamadaDTO.Usuario

    Dim numeroUsuarioSelecionado As Integer

    Public Sub carregaGrid()

        ' Cleared before rebinding, so a delete only targets a row picked after this reload.
        numeroUsuarioSelecionado = 0
        With dataGridiUsuario
            .AutoResizeColumns()
            .DataSource = _usuarios
            .ColumnHeadersVisible = True
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.BurlyWood

            ' Columns are looked up by the property names of CamadaDTO.Usuario, so renaming a
            ' property breaks these lookups.
            .Columns("numeroUsuario").Visible = False

            .Columns("nome").MinimumWidth = 300
            .Columns("nome").HeaderText = "Nome"

            .Columns("codigo").HeaderText = "Codigo"
            .Columns("codigo").MinimumWidth = 150

            .Columns("funcao").HeaderText = "Função"
            .Columns("funcao").MinimumWidth = 140

            .Columns("usuario").Visible = True
            .Columns("usuario").MinimumWidth = 100
            ' The password and Acao fields stay in the bound list but are never shown.
            .Columns("senha").Visible = False
            .Columns("Acao").Visible = False

        End With
    End Sub


    Private Sub ButtonAbreEnsaio_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAbreEnsaio.Click
        Dim indicePassado As String

        ' Acts only when the current cell's column index is above 0; with no current cell it is
        ' -1, so nothing happens.
        If dataGridiUsuario.CurrentCellAddress.X.ToString > 0 Then
            ' The id is read from the first cell of the current row and converted with CInt.
            indicePassado = dataGridiUsuario.Rows.Item(dataGridiUsuario.CurrentRow.Index.ToString).Cells(0).Value.ToString
            numeroUsuarioSelecionado = CInt(indicePassado)
            If (numeroUsuarioSelecionado.ToString <> "") Or (numeroUsuarioSelecionado <> 0) Then
                ' Assigned before Show so the value is already set when the form is displayed.
                FormUsuario.numeroUsuario = numeroUsuarioSelecionado
                FormUsuario.Show()
            Else
                MsgBox("Selecione um Usuário Válido.")
            End If
        End If
    End Sub

    Public Sub ButtonProcura_Click(sender As System.Object, e As System.EventArgs) Handles ButtonProcura.Click
        carregaGridExterno()
    End Sub

    Public Sub carregaGridExterno()
        Dim metodosUsuario As New CamadaBLL.UsuarioBLL
        ' The grid's contents come from the current text of TextBoxNome.
        _usuarios = metodosUsuario.GetUsuarioPorNome(TextBoxNome.Text.ToString)

        carregaGrid()
    End Sub

    Private Sub dataGridiUsuario_SelectionChanged(sender As Object, e As System.EventArgs) Handles dataGridiUsuario.SelectionChanged
        Dim indicePassado As String

        If dataGridiUsuario.CurrentCellAddress.X.ToString > 0 Then
            indicePassado = dataGridiUsuario.Rows.Item(dataGridiUsuario.CurrentRow.Index.ToString).Cells(0).Value.ToString
            numeroUsuarioSelecionado = CInt(indicePassado)
            If (numeroUsuarioSelecionado.ToString <> "") Or (numeroUsuarioSelecionado <> 0) Then
                ' Enables the open button but never disables it again.
                ButtonAbreEnsaio.Enabled = True
            End If
        End If
    End Sub

    Private Sub dataGridiUsuario_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dataGridiUsuario.CellDoubleClick
        Dim indicePassado As String

        If dataGridiUsuario.CurrentCellAddress.X.ToString > 0 Then
            indicePassado = dataGridiUsuario.Rows.Item(dataGridiUsuario.CurrentRow.Index.ToString).Cells(0).Value.ToString
            numeroUsuarioSelecionado = CInt(indicePassado)
            If (numeroUsuarioSelecionado.ToString <> "") Or (numeroUsuarioSelecionado <> 0) Then
                FormUsuario.numeroUsuario = numeroUsuarioSelecionado
                FormUsuario.Show()
            Else
                MsgBox("Selecione um Usuário Válido.")
            End If
        End If
    End Sub

    Private Sub FormListaUsuario_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim metodosUsuario As New CamadaBLL.UsuarioBLL
        _usuarios = metodosUsuario.GetUsuarioPorNome(TextBoxNome.Text.ToString)
        carregaGrid()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Shows FormUsuario without setting numeroUsuario, so it keeps any value left from an
        ' earlier open.
        FormUsuario.Show()
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim iUsuario = New CamadaBLL.UsuarioBLL
        Dim deuCerto As Boolean
        ' Id 1 is treated as the administrator and is never passed to DeletarUsuario.
        If numeroUsuarioSelecionado <> 1 Then
            deuCerto = iUsuario.DeletarUsuario(numeroUsuarioSelecionado)
            If deuCerto = True Then
                MsgBox("Usuário excluído com sucesso!")
                ' Reloads with the same name filter so the deleted row disappears from the grid.
                _usuarios = iUsuario.GetUsuarioPorNome(TextBoxNome.Text.ToString)
                carregaGrid()
            Else
                MsgBox("Erro ao Excluir Usuário")
            End If
        Else
            MsgBox("O Usuário Administrador não pode ser excluído.")
        End If

    End Sub

End Class
