Imports CamadaDTO

''' <summary>
''' Reads and writes rows of usuario. Values go to the SQL as parameters.
''' </summary>
Public Class UsuarioDAL

    ''' <summary>
    ''' A command on its own open connection, with valores bound to @p0, @p1 ...
    ''' </summary>
    Private Function Comando(ByVal sql As String, ByVal valores() As Object) As SqlCeCommand
        Dim cmd As New SqlCeCommand
        cmd.Connection = New SqlCeConnection(AcessoDados.GetConnectionString("ConexaoSQLServer"))
        cmd.CommandText = sql
        For i As Integer = 0 To valores.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, valores(i))
        Next
        cmd.Connection.Open()
        Return cmd
    End Function

    Private Function LeUsuarios(ByVal sql As String, ByVal ParamArray valores() As Object) As List(Of Usuario)
        Dim cmd As SqlCeCommand = Comando(sql, valores)
        Dim list As New List(Of Usuario)
        Dim usu As Usuario
        Dim reader As SqlCeDataReader = cmd.ExecuteReader()
        While reader.Read()
            usu = New Usuario
            usu.numeroUsuario = IIf(IsDBNull(reader("numeroUsuario")), 0, reader("numeroUsuario"))
            usu.nome = IIf(IsDBNull(reader("nome")), "", reader("nome"))
            usu.codigo = IIf(IsDBNull(reader("codigo")), "", reader("codigo"))
            usu.funcao = IIf(IsDBNull(reader("funcao")), "", reader("funcao"))
            usu.usuario = IIf(IsDBNull(reader("usuario")), "", reader("usuario"))
            usu.senha = IIf(IsDBNull(reader("senha")), "", reader("senha"))
            list.Add(usu)
        End While
        reader.Close()
        cmd.Connection.Close()
        Return list
    End Function

    ''' <summary>
    ''' Runs one statement; Nothing when it touched no row, else the last inserted number.
    ''' </summary>
    Private Function Executa(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Dim cmd As SqlCeCommand = Comando(sql, valores)
        Dim n As Integer = cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        cmd.CommandText = " SELECT @@IDENTITY AS TEMPNAME "
        Dim id As Object = cmd.ExecuteScalar()
        cmd.Connection.Close()
        If n = 0 Then Return Nothing
        Return id
    End Function

    Public Function GetUsuarios() As List(Of Usuario)
        Return LeUsuarios("Select * from usuario")
    End Function

    Public Function GetUsuarioPorNome(ByVal nome As String) As List(Of Usuario)
        Return LeUsuarios("Select * from usuario where nome like @p0", "%" & nome & "%")
    End Function

    Public Function GetUsuarioPorNumero(ByVal numeroUsuario As Integer) As Usuario
        Return LeUsuarios("Select * from usuario where numeroUsuario = @p0", numeroUsuario).FirstOrDefault()
    End Function

    ''' <summary>
    ''' The user whose login is given, or Nothing when there is none.
    ''' </summary>
    Public Function GetUsuarioPorUsuario(ByVal usuario As String) As Usuario
        Return LeUsuarios("Select * from usuario where usuario = @p0", usuario).FirstOrDefault()
    End Function

    ''' <summary>
    ''' Number 0 inserts a new user and returns its number; any other number updates that user.
    ''' </summary>
    Public Function SalvarFormUsuario(ByVal _usuario As Usuario, ByVal numeroUsuario As Integer) As String
        If numeroUsuario = 0 Then
            Return Executa("insert into usuario (nome, codigo, funcao, usuario, senha) values (@p0, @p1, @p2, @p3, @p4)",
                           _usuario.nome, _usuario.codigo, _usuario.funcao, _usuario.usuario, _usuario.senha).ToString()
        End If
        Executa("update usuario set nome = @p0, codigo = @p1, funcao = @p2, usuario = @p3, senha = @p4 where numeroUsuario = @p5",
                _usuario.nome, _usuario.codigo, _usuario.funcao, _usuario.usuario, _usuario.senha, numeroUsuario)
        Return numeroUsuario.ToString()
    End Function

    Public Function DeletaUsuario(ByVal numeroUsuario As Integer) As Boolean
        Return Executa("delete from usuario where numeroUsuario = @p0", numeroUsuario) IsNot Nothing
    End Function

End Class
