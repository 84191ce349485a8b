' Forwards every read, insert, field update and delete of test-sample records to EnsaioAmostraDAL,
' with no validation or caching in this layer. Each method builds a fresh EnsaioAmostraDAL and
' returns its result unchanged, so no state survives between calls and the methods can be called
' in any order. Most methods address a record by a test number plus a sample number. The two
' form-save methods only reshape input: SalvarFormBPL turns two text fields into dates before
' forwarding, and SalvarFormAmostras passes its arguments through by position.
Imports CamadaDTO
Imports CamadaDAL

Public Class EnsaioAmostraBLL
    ''' <summary>
    ''' Returns the DAL's complete list of test-sample records, with no filtering.
    ''' </summary>
    Public Function GetTodosEnsaioAmostras() As List(Of EnsaioAmostra)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL

        Return _EnsaioAmostraDAL.GetEnsaioAmostras
    End Function
    ''' <summary>
    ''' Looks up one record by test and sample number through GetEnsaioAmostraPorId, and returns
    ''' whatever that DAL method gives back when nothing matches.
    ''' </summary>
    Public Function GetEnsaioAmostrasPorCodigo(_numeroEnsaio As Integer, _numeroAmostra As Integer) As EnsaioAmostra
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        Return _EnsaioAmostraDAL.GetEnsaioAmostraPorId(_numeroEnsaio, _numeroAmostra)


    End Function
    ''' <summary>
    ''' Takes the same two keys as GetEnsaioAmostrasPorCodigo, but the DAL result is a list, so zero
    ''' or several matches can be represented.
    ''' </summary>
    Public Function GetEnsaioAmostraPorEnsaioAmostra(_numeroEnsaio As Integer, _numeroAmostra As Integer) As List(Of EnsaioAmostra)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        Return _EnsaioAmostraDAL.GetEnsaioAmostraPorEnsaioAmostra(_numeroEnsaio, _numeroAmostra)
    End Function
    ''' <summary>
    ''' Has no declared return type, so the DAL's result for all samples of one test reaches callers
    ''' as Object and must be cast before use.
    ''' </summary>
    Public Function GetEnsaioAmostrasPorEnsaio(EnsaioID As Integer)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        Return _EnsaioAmostraDAL.GetEnsaioAmostrasPorEnsaio(EnsaioID)

    End Function
    ''' <summary>
    ''' Saves a whole EnsaioAmostra object, and the DAL result comes back untyped.
    ''' </summary>
    Public Function SalvaEnsaioAmostra(_EnsaioAmostra As EnsaioAmostra)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        Return _EnsaioAmostraDAL.SalvaEnsaioAmostra(_EnsaioAmostra)

    End Function
    ''' <summary>
    ''' Passes only the test and sample numbers, so this layer supplies no other field values for
    ''' the new record.
    ''' </summary>
    Public Function SalvaEnsaioAmostraNova(numeroEnsaio As Integer, numeroAmostra As Integer)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        Return _EnsaioAmostraDAL.SalvaEnsaioAmostraNova(numeroEnsaio, numeroAmostra)

    End Function
    ''' <summary>
    ''' Updates one field of the record keyed by numeroEnsaio and numeroAmostra; campo names the
    ''' field and resultado carries its value as text, and both are forwarded unchecked.
    ''' </summary>
    Public Function SalvaAtributoEnsaioAmostra(numeroEnsaio As Integer, numeroAmostra As Integer, campo As String, resultado As String)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        Return _EnsaioAmostraDAL.SalvaAtributoEnsaioAmostra(numeroEnsaio, numeroAmostra, campo, resultado)

    End Function
    ''' <summary>
    ''' The argument order differs from the other methods: the sample id comes first and the test id
    ''' second, and both go to DeletaEnsaioAmostraPorAmostra in that order.
    ''' </summary>
    Public Function DeletaEnsaioAmostra(_EnsaioAmostraId As Integer, _EnsaioId As Integer)
        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        Return _EnsaioAmostraDAL.DeletaEnsaioAmostraPorAmostra(_EnsaioAmostraId, _EnsaioId)

    End Function

    ''' <summary>
    ''' Forwards 27 test-form values to the DAL in the same positional order, so adding or moving a
    ''' parameter means changing both signatures together; pH and salinity readings travel as text.
    ''' </summary>
    Public Function SalvarFormBPL(numeroEnsaio As Integer,
                                  numeroAmostra As Integer,
                                  IdentificaAmostra As String,
                                  DataColeta As Date,
                                  DataEnsaio As Date,
                                  RespColeta As String,
                                  Armazenamento As String,
                                  Caracteristicas As String,
                                  valorPh As String,
                                  AjustePh As String,
                                  ValorSalinidade As String,
                                  AjusteSalinidade As String,
                                  ObsevacaoPre As String,
                                  BacteriaNome As String,
                                  BacteriaLote As String,
                                  DataLote As Date,
                                  DataValidade As Date,
                                  CondArma As String,
                                  SolucaoZinco As String,
                                  ConcZinco As String,
                                  PreparoZinco As String,
                                  SoluFenol As String,
                                  ConcFenol As String,
                                  PreparoFenol As String,
                                  SoluCromo As String,
                                  ConceCromo As String,
                                  DataPreparoCromo As Date)

        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        ' PreparoZinco and PreparoFenol arrive as text and are turned into dates with CDate before
        ' the DAL is called; CDate uses the current culture and throws InvalidCastException for
        ' text it cannot read as a date. DataPreparoCromo is already a Date and passes through
        ' unchanged.
        Return _EnsaioAmostraDAL.SalvarFormBPL(numeroEnsaio,
                                   numeroAmostra,
                                   IdentificaAmostra,
                                   DataColeta,
                                   DataEnsaio,
                                   RespColeta,
                                   Armazenamento,
                                   Caracteristicas,
                                   valorPh,
                                   AjustePh,
                                   ValorSalinidade,
                                   AjusteSalinidade,
                                   ObsevacaoPre,
                                   BacteriaNome,
                                   BacteriaLote,
                                   DataLote,
                                   DataValidade,
                                   CondArma,
                                   SolucaoZinco,
                                   ConcZinco,
                                   CDate(PreparoZinco),
                                   SoluFenol,
                                   ConcFenol,
                                   CDate(PreparoFenol),
                                   SoluCromo,
                                   ConceCromo,
                                   DataPreparoCromo)
    End Function

    ''' <summary>
    ''' Forwards 25 values from the samples form without converting them, in DAL parameter order:
    ''' the identifying fields, dilution and block details, concentration with its unit, an
    ''' observation, and fourteen free fields livre1 to livre14.
    ''' </summary>
    Public Function SalvarFormAmostras(numeroEnsaio As Integer,
                                  numeroAmostra As Integer,
                                  identificacaoAmostra As String,
                                  codigoAmostra As String,
                                  serieDiluicoes As String,
                                  preDiluicaos As String,
                                  numeroDoBloco As String,
                                  numeroDiluicaoBloco As String,
                                  concentracao As String,
                                  unidade As String,
                                  observacao As String,
                                  livre1 As String,
                                  livre2 As String,
                                  livre3 As String,
                                  livre4 As String,
                                  livre5 As String,
                                  livre6 As String,
                                  livre7 As String,
                                  livre8 As String,
                                  livre9 As String,
                                  livre10 As String,
                                  livre11 As String,
                                  livre12 As String,
                                  livre13 As String,
                                  livre14 As String)

        Dim _EnsaioAmostraDAL As New EnsaioAmostraDAL
        ' Values that look numeric, such as concentracao and numeroDoBloco, stay strings and are
        ' not parsed or range-checked in this layer.
        Return _EnsaioAmostraDAL.SalvarFormAmostras(numeroEnsaio,
                                                    numeroAmostra,
                                                    identificacaoAmostra,
                                                    codigoAmostra,
                                                    serieDiluicoes,
                                                    preDiluicaos,
                                                    numeroDoBloco,
                                                    numeroDiluicaoBloco,
                                                    concentracao,
                                                    unidade,
                                                    observacao,
                                                    livre1,
                                                    livre2,
                                                    livre3,
                                                    livre4,
                                                    livre5,
                                                    livre6,
                                                    livre7,
                                                    livre8,
                                                    livre9,
                                                    livre10,
                                                    livre11,
                                                    livre12,
                                                    livre13,
                                                    livre14)
    End Function
End Class
