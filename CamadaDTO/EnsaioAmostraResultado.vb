''' <summary>
''' Holds one result record as a mutable data-transfer object: an integer numeroEnsaio, a string
''' numeroIncubacao, two groups of sixteen Double values, two free-form strings and a Byte Acao.
''' Every property is a plain Get/Set over its own private field, with no validation, rounding,
''' change tracking or cross-property logic, so whatever a caller stores comes back unchanged. No
''' call order is required; an instance is usable straight after New, with numbers at zero and
''' strings at Nothing until assigned. The second group repeats the first group's names behind a b2
''' prefix.
''' </summary>
Public Class EnsaioAmostraResultado

    ''' <summary>
    ''' Defaults to 0 until set, so a caller cannot tell an unset number from a stored zero.
    ''' </summary>
    Private _numeroEnsaio As Integer
    ''' <summary>
    ''' Kept as a String rather than a number, so leading zeros or non-digit text survive as given;
    ''' its default is Nothing, not an empty string, so a caller comparing it must allow for both.
    ''' </summary>
    Private _numeroIncubacao As String
    ''' <summary>
    ''' First of sixteen Double fields named by a letter A to D and a suffix 2, 3, 5 or 6, giving 4
    ''' × 4 = 16 values; each starts at 0.0 and accepts any Double, including NaN and infinities,
    ''' because the setters do no checking.
    ''' </summary>
    Private _A2 As Double
    Private _A3 As Double
    Private _B2 As Double
    Private _B3 As Double
    Private _C2 As Double
    Private _C3 As Double
    Private _D2 As Double
    Private _D3 As Double
    Private _A5 As Double
    Private _A6 As Double
    Private _B5 As Double
    Private _B6 As Double
    Private _C5 As Double
    Private _C6 As Double
    Private _D5 As Double
    Private _D6 As Double


    ''' <summary>
    ''' Second group of sixteen Doubles with the same letter-and-suffix names as the first, prefixed
    ''' with b2; _b2C5 pairs with _C5 by name only, since no code here links or copies one group
    ''' into the other.
    ''' </summary>
    Private _b2A2 As Double
    Private _b2A3 As Double
    Private _b2B2 As Double
    Private _b2B3 As Double
    Private _b2C2 As Double
    Private _b2C3 As Double
    Private _b2D2 As Double
    Private _b2D3 As Double
    Private _b2A5 As Double
    Private _b2A6 As Double
    Private _b2B5 As Double
    Private _b2B6 As Double
    Private _b2C5 As Double
    Private _b2C6 As Double
    Private _b2D5 As Double
    Private _b2D6 As Double

    ''' <summary>
    ''' Free-form string, Nothing by default; no setter in this class writes to it, so it changes
    ''' only when a caller assigns it, not when any numeric property changes.
    ''' </summary>
    Private _alterados As String
    Private _posicaoGrafico As String

    ''' <summary>
    ''' A Byte holds only 0 to 255; assigning a larger or negative Integer raises an
    ''' OverflowException at the conversion, before the setter runs, or fails to compile under
    ''' Option Strict On.
    ''' </summary>
    Private _acao As Byte

    Public Property alterados() As String
        Get
            Return _alterados
        End Get
        Set(ByVal value As String)
            _alterados = value
        End Set
    End Property

    Public Property posicaoGrafico() As String
        Get
            Return _posicaoGrafico
        End Get
        Set(ByVal value As String)
            _posicaoGrafico = value
        End Set
    End Property

    ''' <summary>
    ''' Any Integer is accepted, including zero and negatives; nothing here enforces uniqueness or a
    ''' positive value.
    ''' </summary>
    Public Property numeroEnsaio() As Integer
        Get
            Return _numeroEnsaio
        End Get
        Set(ByVal value As Integer)
            _numeroEnsaio = value
        End Set
    End Property

    Public Property numeroIncubacao() As String
        Get
            Return _numeroIncubacao
        End Get
        Set(ByVal value As String)
            _numeroIncubacao = value
        End Set
    End Property

    ''' <summary>
    ''' Like every numeric property below, a direct pass-through with no side effects: setting A2 =
    ''' 1.5 and reading it back gives exactly 1.5.
    ''' </summary>
    Public Property A2() As Double
        Get
            Return _A2
        End Get
        Set(ByVal value As Double)
            _A2 = value
        End Set
    End Property

    Public Property A3() As Double
        Get
            Return _A3
        End Get
        Set(ByVal value As Double)
            _A3 = value
        End Set
    End Property

    Public Property B2() As Double
        Get
            Return _B2
        End Get
        Set(ByVal value As Double)
            _B2 = value
        End Set
    End Property

    Public Property B3() As Double
        Get
            Return _B3
        End Get
        Set(ByVal value As Double)
            _B3 = value
        End Set
    End Property

    Public Property C2() As Double
        Get
            Return _C2
        End Get
        Set(ByVal value As Double)
            _C2 = value
        End Set
    End Property

    Public Property C3() As Double
        Get
            Return _C3
        End Get
        Set(ByVal value As Double)
            _C3 = value
        End Set
    End Property

    Public Property D2() As Double
        Get
            Return _D2
        End Get
        Set(ByVal value As Double)
            _D2 = value
        End Set
    End Property

    Public Property D3() As Double
        Get
            Return _D3
        End Get
        Set(ByVal value As Double)
            _D3 = value
        End Set
    End Property

    Public Property A5() As Double
        Get
            Return _A5
        End Get
        Set(ByVal value As Double)
            _A5 = value
        End Set
    End Property

    Public Property A6() As Double
        Get
            Return _A6
        End Get
        Set(ByVal value As Double)
            _A6 = value
        End Set
    End Property

    Public Property B5() As Double
        Get
            Return _B5
        End Get
        Set(ByVal value As Double)
            _B5 = value
        End Set
    End Property

    Public Property B6() As Double
        Get
            Return _B6
        End Get
        Set(ByVal value As Double)
            _B6 = value
        End Set
    End Property

    Public Property C5() As Double
        Get
            Return _C5
        End Get
        Set(ByVal value As Double)
            _C5 = value
        End Set
    End Property

    Public Property C6() As Double
        Get
            Return _C6
        End Get
        Set(ByVal value As Double)
            _C6 = value
        End Set
    End Property

    Public Property D5() As Double
        Get
            Return _D5
        End Get
        Set(ByVal value As Double)
            _D5 = value
        End Set
    End Property

    Public Property D6() As Double
        Get
            Return _D6
        End Get
        Set(ByVal value As Double)
            _D6 = value
        End Set
    End Property


    ''' <summary>
    ''' The b2 properties mirror A2 through D6 one-for-one but are stored independently; after A2 =
    ''' 1.0 and b2A2 = 2.0, the two read back as 1.0 and 2.0.
    ''' </summary>
    Public Property b2A2() As Double
        Get
            Return _b2A2
        End Get
        Set(ByVal value As Double)
            _b2A2 = value
        End Set
    End Property

    Public Property b2A3() As Double
        Get
            Return _b2A3
        End Get
        Set(ByVal value As Double)
            _b2A3 = value
        End Set
    End Property

    Public Property b2B2() As Double
        Get
            Return _b2B2
        End Get
        Set(ByVal value As Double)
            _b2B2 = value
        End Set
    End Property

    Public Property b2B3() As Double
        Get
            Return _b2B3
        End Get
        Set(ByVal value As Double)
            _b2B3 = value
        End Set
    End Property

    Public Property b2C2() As Double
        Get
            Return _b2C2
        End Get
        Set(ByVal value As Double)
            _b2C2 = value
        End Set
    End Property

    Public Property b2C3() As Double
        Get
            Return _b2C3
        End Get
        Set(ByVal value As Double)
            _b2C3 = value
        End Set
    End Property

    Public Property b2D2() As Double
        Get
            Return _b2D2
        End Get
        Set(ByVal value As Double)
            _b2D2 = value
        End Set
    End Property

    Public Property b2D3() As Double
        Get
            Return _b2D3
        End Get
        Set(ByVal value As Double)
            _b2D3 = value
        End Set
    End Property

    Public Property b2A5() As Double
        Get
            Return _b2A5
        End Get
        Set(ByVal value As Double)
            _b2A5 = value
        End Set
    End Property

    Public Property b2A6() As Double
        Get
            Return _b2A6
        End Get
        Set(ByVal value As Double)
            _b2A6 = value
        End Set
    End Property

    Public Property b2B5() As Double
        Get
            Return _b2B5
        End Get
        Set(ByVal value As Double)
            _b2B5 = value
        End Set
    End Property

    Public Property b2B6() As Double
        Get
            Return _b2B6
        End Get
        Set(ByVal value As Double)
            _b2B6 = value
        End Set
    End Property

    Public Property b2C5() As Double
        Get
            Return _b2C5
        End Get
        Set(ByVal value As Double)
            _b2C5 = value
        End Set
    End Property

    Public Property b2C6() As Double
        Get
            Return _b2C6
        End Get
        Set(ByVal value As Double)
            _b2C6 = value
        End Set
    End Property

    Public Property b2D5() As Double
        Get
            Return _b2D5
        End Get
        Set(ByVal value As Double)
            _b2D5 = value
        End Set
    End Property

    Public Property b2D6() As Double
        Get
            Return _b2D6
        End Get
        Set(ByVal value As Double)
            _b2D6 = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the value unchanged; the class attaches no meaning to particular numbers, so the
    ''' default 0 cannot be told apart from an explicit 0.
    ''' </summary>
    Public Property Acao() As Byte
        Get
            Return _acao
        End Get
        Set(ByVal value As Byte)
            _acao = value
        End Set
    End Property

End Class
