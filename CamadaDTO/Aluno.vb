''' <summary>
''' Holds one record in four read-write properties, each storing to and returning its own private
''' field with no validation or conversion.
''' </summary>
Public Class Aluno

    Private _id As Integer
    Private _nome As String
    Private _classeid As Integer
    Private _acao As Byte


    Public Property AlunoId As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property


    Public Property NomeAluno As String
        Get
            Return _nome
        End Get
        Set(value As String)
            _nome = value
        End Set
    End Property


    Public Property ClasseId As Integer
        Get
            Return _classeid
        End Get
        Set(value As Integer)
            _classeid = value
        End Set
    End Property


    ''' <summary>
    ''' Being a Byte, Acao holds only values from 0 to 255, and it reads as 0 until set.
    ''' </summary>
    Public Property Acao As Byte
        Get
            Return _acao
        End Get
        Set(value As Byte)
            _acao = value
        End Set
    End Property


End Class
