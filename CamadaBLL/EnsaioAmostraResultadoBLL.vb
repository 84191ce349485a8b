' Mirrors EnsaioAmostraBLL for result records: each call goes to a new EnsaioAmostraResultadoDAL,
' and its result is returned unchanged. Results are addressed by a single sample id, by a test
' number with a text incubation number, or by test and sample numbers.
Imports CamadaDTO
Imports CamadaDAL

Public Class EnsaioAmostraResultadoBLL

    Public Function GetTodosEnsaioAmostras() As List(Of EnsaioAmostraResultado)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL

        Return _EnsaioAmostraDAL.GetEnsaioAmostras
    End Function
    ''' <summary>
    ''' Takes one sample id rather than a test and sample pair, and returns a single result object.
    ''' </summary>
    Public Function GetEnsaioAmostrasPorAmostra(_EnsaioAmostraId As Integer) As EnsaioAmostraResultado
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.GetEnsaioAmostraPorAmostra(_EnsaioAmostraId)


    End Function
    ''' <summary>
    ''' The incubation number is a String, not an Integer, and the untyped return reaches callers as
    ''' Object.
    ''' </summary>
    Public Function GetEnsaioAmostrasPorEnsaioIncubacao(numeroEnsaio As Integer, numeroIncubacao As String)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.GetEnsaioAmostrasPorEnsaioIncubacao(numeroEnsaio, numeroIncubacao)

    End Function
    ''' <summary>
    ''' Updates the attribute named by atributo on the record that the given object identifies,
    ''' passing the value as text.
    ''' </summary>
    Public Function SalvaAtributo(_EnsaioAmostra As EnsaioAmostraResultado, atributo As String, valorAtributo As String)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.SalvaAtributo(_EnsaioAmostra, atributo, valorAtributo)
    End Function
    Public Function SalvaAtributoEnsaioAmostra(numeroEnsaio As Integer, numeroAmostra As Integer, campo As String, resultado As String)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.SalvaAtributoEnsaioAmostra(numeroEnsaio, numeroAmostra, campo, resultado)

    End Function
    Public Function SalvaEnsaioAmostra(_EnsaioAmostra As EnsaioAmostraResultado)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.SalvaEnsaioAmostra(_EnsaioAmostra)

    End Function
    Public Function DeletaEnsaioAmostra(_EnsaioAmostraId As Integer, _EnsaioId As Integer)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.DeletaEnsaioAmostraPorAmostra(_EnsaioAmostraId, _EnsaioId)

    End Function

    ''' <summary>
    ''' Follows the same field-update pattern as SalvaAtributoEnsaioAmostra, but the target row is
    ''' keyed by test number and incubation number instead of sample number.
    ''' </summary>
    Public Function SalvaAtributoEnsaioResultado(numeroEnsaio As Integer, NumeroIncubacao As String, campo As String, resultado As String)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.SalvaAtributoEnsaioResultado(numeroEnsaio, NumeroIncubacao, campo, resultado)

    End Function

    ''' <summary>
    ''' numeroAmostra is a String here, unlike the Integer sample number in
    ''' EnsaioAmostraBLL.SalvaEnsaioAmostraNova.
    ''' </summary>
    Public Function SalvaEnsaioResultadoNova(numeroEnsaio As Integer, numeroAmostra As String)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraResultadoDAL
        Return _EnsaioAmostraDAL.SalvaEnsaioResultadoNova(numeroEnsaio, numeroAmostra)

    End Function
End Class
