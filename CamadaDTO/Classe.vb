''' <summary>
''' Holds one record in three properties backed by private fields.
''' </summary>
Public Class Classe

    Private _id As Integer
    Private _nome As String
    Private _acao As Byte


    ''' <summary>
    ''' Text is converted to and from the Integer field: setting "12" stores 12 and reads back "12",
    ''' an unset id reads "0", and non-numeric text throws InvalidCastException.
    ''' </summary>
    Public Property ClasseId As String
        Get
            Return _id
        End Get
        Set(value As String)
            _id = value
        End Set
    End Property


    Public Property NomeClasse As String
        Get
            Return _nome
        End Get
        Set(value As String)
            _nome = value
        End Set
    End Property


    Public Property Acao As Byte
        Get
            Return _acao
        End Get
        Set(value As Byte)
            _acao = value
        End Set
    End Property

End Class
