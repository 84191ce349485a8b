''' <summary>
''' Carries one user record as a mutable data-transfer object: an integer numeroUsuario, five
''' strings and a Byte Acao, each behind a plain Get/Set with no validation or side effects. Strings
''' default to Nothing and the numbers to 0 until a caller assigns them.
''' </summary>
Public Class Usuario

    Private _numeroUsuario As Integer
    Private _nome As String
    Private _codigo As String
    Private _funcao As String
    Private _usuario As String
    ''' <summary>
    ''' Stored and returned exactly as assigned; this class does not transform the value in any way.
    ''' </summary>
    Private _senha As String
    ''' <summary>
    ''' Same 0 to 255 Byte range as in EnsaioAmostraResultado; an out-of-range Integer fails at
    ''' conversion, before the setter is reached.
    ''' </summary>
    Private _acao As Byte

    Public Property numeroUsuario() As Integer
        Get
            Return _numeroUsuario
        End Get
        Set(ByVal value As Integer)
            _numeroUsuario = value
        End Set
    End Property

    Public Property nome() As String
        Get
            Return _nome
        End Get
        Set(ByVal value As String)
            _nome = value
        End Set
    End Property

    Public Property codigo() As String
        Get
            Return _codigo
        End Get
        Set(ByVal value As String)
            _codigo = value
        End Set
    End Property

    Public Property funcao() As String
        Get
            Return _funcao
        End Get
        Set(ByVal value As String)
            _funcao = value
        End Set
    End Property

    Public Property usuario() As String
        Get
            Return _usuario
        End Get
        Set(ByVal value As String)
            _usuario = value
        End Set
    End Property

    Public Property senha() As String
        Get
            Return _senha
        End Get
        Set(ByVal value As String)
            _senha = value
        End Set
    End Property

    Public Property Acao() As Byte
        Get
            Return _acao
        End Get
        Set(ByVal value As Byte)
            _acao = value
        End Set
    End Property

End Class
