' Passes user lookups, saves and deletes to a new UsuarioDAL for each call and returns its results
' unchanged.
Imports CamadaDTO
Imports CamadaDAL

Public Class UsuarioBLL
    ''' <summary>
    ''' Returns every user record from UsuarioDAL.GetUsuarios.
    ''' </summary>
    Public Function GetTodosEnsaios() As List(Of Usuario)
        Dim _UsuarioDAL As New UsuarioDAL

        Return _UsuarioDAL.GetUsuarios
    End Function
    ''' <summary>
    ''' A lookup by name yields a list, while lookups by number or by the _usuario string yield a
    ''' single Usuario.
    ''' </summary>
    Public Function GetUsuarioPorNome(_nome As String) As List(Of Usuario)
        Dim _UsuarioDAL As New UsuarioDAL
        Return _UsuarioDAL.GetUsuarioPorNome(_nome)

    End Function
    Public Function GetUsuarioPorNumero(_numeroUsuario As Integer) As Usuario
        Dim _UsuarioDAL As New UsuarioDAL
        Return _UsuarioDAL.GetUsuarioPorNumero(_numeroUsuario)


    End Function
    Public Function GetUsuarioPorUsuario(_usuario As String) As Usuario
        Dim _UsuarioDAL As New UsuarioDAL
        Return _UsuarioDAL.GetUsuarioPorUsuario(_usuario)


    End Function
    ''' <summary>
    ''' The user number travels separately from the Usuario object, and the DAL's String result is
    ''' returned as is.
    ''' </summary>
    Public Function SalvarFormUsuario(_usuario As Usuario, numeroUsuario As Integer) As String
        Dim _UsuarioDAL As New UsuarioDAL
        Return _UsuarioDAL.SalvarFormUsuario(_usuario, numeroUsuario)
    End Function
    Public Function DeletarUsuario(_numeroUsuario As Integer) As Boolean
        Dim _UsuarioDAL As New UsuarioDAL
        Return _UsuarioDAL.DeletaUsuario(_numeroUsuario)
    End Function
End Class
