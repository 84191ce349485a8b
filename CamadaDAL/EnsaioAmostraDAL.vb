' Reads, writes and deletes rows of the ensaio_amostra table, each identified by the pair
' numeroEnsaio and numeroEnsaioAmostra, and maps them to CamadaDTO.EnsaioAmostra objects. Every
' public method builds a SQL string by concatenation and passes it to a fresh AcessoDados
' instance: ExecuteQuery for statements, ExecuteAndGetReader for row lists, ExecuteAndGetRow for
' one row and VerificaExiste for an existence check. The readers copy each column into the DTO and
' replace database NULLs with 0, an empty string or the current time. The writers create a row
' with only its key pair (and optionally codigo), then fill it later through whole-form updates or
' single-column updates, so a row must exist before those updates can change anything.
Imports System.Data.SqlServerCe
''' <summary>
''' Holds no fields, so instances share no state between calls; every method opens its own
''' AcessoDados, and two calls are never part of one transaction from this class's point of view.
''' </summary>
Public Class EnsaioAmostraDAL

#Region "Deleta"
    ''' <summary>
    ''' Removes the single row whose numeroEnsaio and numeroEnsaioAmostra both match the arguments;
    ''' other samples of the same ensaio are kept.
    ''' </summary>
    Public Function DeletaEnsaioAmostraPorAmostra(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer) As Boolean
        ' Both keys are Integer, so they are concatenated unquoted; for ensaio 7 and sample 3 the
        ' text is "Delete from ensaio_amostra where numeroEnsaioAmostra =3 and numeroEnsaio =7".
        Dim query As String = "Delete from ensaio_amostra where numeroEnsaioAmostra =" & numeroAmostra & " and numeroEnsaio =" & numeroEnsaio
        Dim _acessoDados As New AcessoDados()
        _acessoDados.ExecuteQuery(query)
        ' True is returned whatever ExecuteQuery did, so the result says nothing about how many
        ' rows were deleted; a missing row still yields True.
        Return True
    End Function
    ''' <summary>
    ''' The filter uses numeroEnsaio alone, so every sample row of that ensaio is deleted in one
    ''' statement.
    ''' </summary>
    Public Function DeletaEnsaioAmostraPorEnsaio(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer) As Boolean
        Dim query As String = "Delete from ensaio_amostra where numeroEnsaio =" & numeroEnsaio
        Dim _acessoDados As New AcessoDados()
        _acessoDados.ExecuteQuery(query)
        Return True
    End Function
#End Region
#Region "GET"
    ''' <summary>
    ''' Returns one DTO per row of the whole table, with no filter and in whatever order the
    ''' database returns them; an empty table gives an empty list, never Nothing.
    ''' </summary>
    Public Function GetEnsaioAmostras() As List(Of CamadaDTO.EnsaioAmostra)
        Dim _acessoDados As New AcessoDados()
        Dim sSQL As String = ""
        sSQL = "Select * from ensaio_amostra"
        ' The data reader is forward-only and is read to its end before being closed below, so all
        ' rows are copied into memory before the method returns.
        Dim reader As SqlServerCe.SqlCeDataReader = _acessoDados.ExecuteAndGetReader(sSQL)

        Dim _listaDeEnsaioAmostra As New List(Of CamadaDTO.EnsaioAmostra)
        Dim _ensaioAmostras As CamadaDTO.EnsaioAmostra

        ' Each Read advances to the next row and returns False after the last one, which ends the
        ' loop.
        While (reader.Read() = True)
            _ensaioAmostras = New CamadaDTO.EnsaioAmostra
            ' IIf evaluates both branches and returns Object; reader("x") is read in either case,
            ' and the chosen value is converted to the property's type on assignment, so a NULL
            ' key becomes 0.
            _ensaioAmostras.numeroEnsaio = IIf(IsDBNull(reader("numeroEnsaio")), 0, reader("numeroEnsaio"))
            _ensaioAmostras.numeroEnsaioAmostra = IIf(IsDBNull(reader("numeroEnsaioAmostra")), 0, reader("numeroEnsaioAmostra"))
            _ensaioAmostras.Codigo = IIf(IsDBNull(reader("codigo")), "", reader("codigo"))

            ' Unlike the by-id and per-pair readers, this loop does not read the
            ' localizacaoAmostras column.
            _ensaioAmostras.responsavelColeta = IIf(IsDBNull(reader("responsavelColeta")), "", reader("responsavelColeta"))
            _ensaioAmostras.identificacaoAmostra = IIf(IsDBNull(reader("identificacaoAmostra")), "", reader("identificacaoAmostra"))

            ' A NULL date is replaced by Date.Now at the moment of reading, so the same empty
            ' column read twice gives two different values, and a caller cannot tell a stored date
            ' from a missing one.
            _ensaioAmostras.dataColeta = IIf(IsDBNull(reader("dataColeta")), Date.Now, reader("dataColeta"))
            _ensaioAmostras.dataEnsaio = IIf(IsDBNull(reader("dataEnsaio")), Date.Now, reader("dataEnsaio"))
            _ensaioAmostras.dataValidade = IIf(IsDBNull(reader("dataValidade")), Date.Now, reader("dataValidade"))
            _ensaioAmostras.dataLote = IIf(IsDBNull(reader("dataLote")), Date.Now, reader("dataLote"))
            ' The DTO properties are named dataPreparo..., while the columns are dataPrepara...;
            ' the column names here must match those written by SalvarFormBPL.
            _ensaioAmostras.dataPreparoZinco = IIf(IsDBNull(reader("dataPreparaZinco")), Date.Now, reader("dataPreparaZinco"))
            _ensaioAmostras.dataPreparoFenol = IIf(IsDBNull(reader("dataPreparaFenol")), Date.Now, reader("dataPreparaFenol"))
            _ensaioAmostras.dataPreparoCromo = IIf(IsDBNull(reader("dataPreparaCromo")), Date.Now, reader("dataPreparaCromo"))

            ' Text columns fall back to an empty string when NULL.
            _ensaioAmostras.armazenamento = IIf(IsDBNull(reader("armazenamento")), "", reader("armazenamento"))
            _ensaioAmostras.caracteristicas = IIf(IsDBNull(reader("caracteristicas")), "", reader("caracteristicas"))
            _ensaioAmostras.valorPH = IIf(IsDBNull(reader("valorPH")), "", reader("valorPH"))
            _ensaioAmostras.valorSalinidade = IIf(IsDBNull(reader("valorSalinidade")), "", reader("valorSalinidade"))
            _ensaioAmostras.ajustePH = IIf(IsDBNull(reader("ajustePH")), "", reader("ajustePH"))
            _ensaioAmostras.ajusteSalinidade = IIf(IsDBNull(reader("ajusteSalinidade")), "", reader("ajusteSalinidade"))
            _ensaioAmostras.observacoesPreTratamento = IIf(IsDBNull(reader("observacoesPreTratamento")), "", reader("observacoesPreTratamento"))
            _ensaioAmostras.bacteriaNome = IIf(IsDBNull(reader("bacteriaNome")), "", reader("bacteriaNome"))
            _ensaioAmostras.bacteriaFonte = IIf(IsDBNull(reader("bacteriaFonte")), "", reader("bacteriaFonte"))
            _ensaioAmostras.bacteriaNumeroLote = IIf(IsDBNull(reader("bacteriaNumeroLote")), "", reader("bacteriaNumeroLote"))
            _ensaioAmostras.bacteriaCondicoesArmazenamento = IIf(IsDBNull(reader("bacteriaCondicoesArmazenamento")), "", reader("bacteriaCondicoesArmazenamento"))
            _ensaioAmostras.solucaoZinco = IIf(IsDBNull(reader("solucaoZinco")), "", reader("solucaoZinco"))
            _ensaioAmostras.concentracaoZinco = IIf(IsDBNull(reader("concentracaoZinco")), "", reader("concentracaoZinco"))
            _ensaioAmostras.solucaoFenol = IIf(IsDBNull(reader("solucaoFenol")), "", reader("solucaoFenol"))
            _ensaioAmostras.concentracaoFenol = IIf(IsDBNull(reader("concentracaoFenol")), "", reader("concentracaoFenol"))
            _ensaioAmostras.solucaoCromo = IIf(IsDBNull(reader("solucaoCromo")), "", reader("solucaoCromo"))
            _ensaioAmostras.concentracaoCromo = IIf(IsDBNull(reader("concentracaoCromo")), "", reader("concentracaoCromo"))
            ' Here serieDiluicoes, numeroDiluicoesBloco, concentracao and numeroBloco fall back to
            ' 0 when NULL.
            _ensaioAmostras.serieDiluicoes = IIf(IsDBNull(reader("serieDiluicoes")), 0, reader("serieDiluicoes"))
            _ensaioAmostras.preDiluicao = IIf(IsDBNull(reader("preDiluicao")), "", reader("preDiluicao"))
            _ensaioAmostras.numeroDiluicoesBloco = IIf(IsDBNull(reader("numeroDiluicoesBloco")), 0, reader("numeroDiluicoesBloco"))
            _ensaioAmostras.concentracao = IIf(IsDBNull(reader("concentracao")), 0, reader("concentracao"))
            _ensaioAmostras.numeroBloco = IIf(IsDBNull(reader("numeroBloco")), 0, reader("numeroBloco"))
            _ensaioAmostras.unidade = IIf(IsDBNull(reader("unidade")), "", reader("unidade"))
            _ensaioAmostras.observacoes = IIf(IsDBNull(reader("observacoes")), "", reader("observacoes"))

            ' The fourteen livre columns are the ones SalvarFormAmostras fills from its livre1 to
            ' livre14 arguments; a NULL in any of them reads back as 0.
            _ensaioAmostras.livreB1 = IIf(IsDBNull(reader("livreB1")), 0, reader("livreB1"))
            _ensaioAmostras.livreC1 = IIf(IsDBNull(reader("livreC1")), 0, reader("livreC1"))
            _ensaioAmostras.livreD1 = IIf(IsDBNull(reader("livreD1")), 0, reader("livreD1"))
            _ensaioAmostras.livreA4 = IIf(IsDBNull(reader("livreA4")), 0, reader("livreA4"))
            _ensaioAmostras.livreB4 = IIf(IsDBNull(reader("livreB4")), 0, reader("livreB4"))
            _ensaioAmostras.livreC4 = IIf(IsDBNull(reader("livreC4")), 0, reader("livreC4"))
            _ensaioAmostras.livreD4 = IIf(IsDBNull(reader("livreD4")), 0, reader("livreD4"))
            _ensaioAmostras.livre2B1 = IIf(IsDBNull(reader("livre2B1")), 0, reader("livre2B1"))
            _ensaioAmostras.livre2C1 = IIf(IsDBNull(reader("livre2C1")), 0, reader("livre2C1"))
            _ensaioAmostras.livre2D1 = IIf(IsDBNull(reader("livre2D1")), 0, reader("livre2D1"))
            _ensaioAmostras.livre2A4 = IIf(IsDBNull(reader("livre2A4")), 0, reader("livre2A4"))
            _ensaioAmostras.livre2B4 = IIf(IsDBNull(reader("livre2B4")), 0, reader("livre2B4"))
            _ensaioAmostras.livre2C4 = IIf(IsDBNull(reader("livre2C4")), 0, reader("livre2C4"))
            _ensaioAmostras.livre2D4 = IIf(IsDBNull(reader("livre2D4")), 0, reader("livre2D4"))

            ' A new DTO is created at the top of each pass, so every list entry is a separate
            ' object rather than one instance overwritten repeatedly.
            _listaDeEnsaioAmostra.Add(_ensaioAmostras)
        End While
        ' Close releases the reader after the last row; the list, possibly empty, is then
        ' returned.
        reader.Close()
        Return _listaDeEnsaioAmostra
    End Function
    ''Usar essa funcao se for preencher um form
    Public Function GetEnsaioAmostraPorId(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer) As CamadaDTO.EnsaioAmostra
        ' Returns a single DTO for the key pair by reading one DataRow instead of a reader, so
        ' there is no loop and no reader to close.
        Dim _acessoDados As New AcessoDados()
        Dim sSQL As String = ""
        ' The integer keys are written inside single quotes, e.g. numeroEnsaio = '7' and
        ' numeroEnsaioAmostra = '3'; the same quoted filter appears in the per-pair reader and in
        ' the update methods.
        sSQL = "Select * from ensaio_amostra where numeroEnsaio = '" & numeroEnsaio & "' and numeroEnsaioAmostra = '" & numeroAmostra & "'"
        Dim row As System.Data.DataRow = _acessoDados.ExecuteAndGetRow(sSQL)
        Dim _listaDeEnsaioAmostra As New List(Of CamadaDTO.EnsaioAmostra)
        Dim _ensaioAmostras As CamadaDTO.EnsaioAmostra = Nothing
        _ensaioAmostras = New CamadaDTO.EnsaioAmostra
        ' Every column is copied from the one row with the same NULL fallbacks as the list
        ' readers, except where noted below.
        _ensaioAmostras.numeroEnsaio = IIf(IsDBNull(row("numeroEnsaio")), 0, row("numeroEnsaio"))
        _ensaioAmostras.numeroEnsaioAmostra = IIf(IsDBNull(row("numeroEnsaioAmostra")), 0, row("numeroEnsaioAmostra"))
        _ensaioAmostras.Codigo = IIf(IsDBNull(row("codigo")), "", row("codigo"))
        _ensaioAmostras.responsavelColeta = IIf(IsDBNull(row("responsavelColeta")), "", row("responsavelColeta"))
        _ensaioAmostras.identificacaoAmostra = IIf(IsDBNull(row("identificacaoAmostra")), "", row("identificacaoAmostra"))
        ' The column name ends in "s" (localizacaoAmostras) while the DTO property does not; this
        ' method and GetEnsaioAmostraPorEnsaioAmostra are the only readers that map it.
        _ensaioAmostras.localizacaoAmostra = IIf(IsDBNull(row("localizacaoAmostras")), "", row("localizacaoAmostras"))

        ' As in the list reader, a NULL date becomes the current time, so a form filled from this
        ' DTO shows today's date for any date never saved.
        _ensaioAmostras.dataColeta = IIf(IsDBNull(row("dataColeta")), Date.Now, row("dataColeta"))
        _ensaioAmostras.dataEnsaio = IIf(IsDBNull(row("dataEnsaio")), Date.Now, row("dataEnsaio"))
        _ensaioAmostras.dataValidade = IIf(IsDBNull(row("dataValidade")), Date.Now, row("dataValidade"))
        _ensaioAmostras.dataLote = IIf(IsDBNull(row("dataLote")), Date.Now, row("dataLote"))
        _ensaioAmostras.dataPreparoZinco = IIf(IsDBNull(row("dataPreparaZinco")), Date.Now, row("dataPreparaZinco"))
        _ensaioAmostras.dataPreparoFenol = IIf(IsDBNull(row("dataPreparaFenol")), Date.Now, row("dataPreparaFenol"))
        _ensaioAmostras.dataPreparoCromo = IIf(IsDBNull(row("dataPreparaCromo")), Date.Now, row("dataPreparaCromo"))

        _ensaioAmostras.armazenamento = IIf(IsDBNull(row("armazenamento")), "", row("armazenamento"))
        _ensaioAmostras.caracteristicas = IIf(IsDBNull(row("caracteristicas")), "", row("caracteristicas"))
        _ensaioAmostras.valorPH = IIf(IsDBNull(row("valorPH")), "", row("valorPH"))
        _ensaioAmostras.valorSalinidade = IIf(IsDBNull(row("valorSalinidade")), "", row("valorSalinidade"))
        _ensaioAmostras.ajustePH = IIf(IsDBNull(row("ajustePH")), "", row("ajustePH"))
        _ensaioAmostras.ajusteSalinidade = IIf(IsDBNull(row("ajusteSalinidade")), "", row("ajusteSalinidade"))
        _ensaioAmostras.observacoesPreTratamento = IIf(IsDBNull(row("observacoesPreTratamento")), "", row("observacoesPreTratamento"))
        _ensaioAmostras.bacteriaNome = IIf(IsDBNull(row("bacteriaNome")), "", row("bacteriaNome"))
        _ensaioAmostras.bacteriaFonte = IIf(IsDBNull(row("bacteriaFonte")), "", row("bacteriaFonte"))
        _ensaioAmostras.bacteriaNumeroLote = IIf(IsDBNull(row("bacteriaNumeroLote")), "", row("bacteriaNumeroLote"))
        _ensaioAmostras.bacteriaCondicoesArmazenamento = IIf(IsDBNull(row("bacteriaCondicoesArmazenamento")), "", row("bacteriaCondicoesArmazenamento"))
        _ensaioAmostras.solucaoZinco = IIf(IsDBNull(row("solucaoZinco")), "", row("solucaoZinco"))
        _ensaioAmostras.concentracaoZinco = IIf(IsDBNull(row("concentracaoZinco")), "", row("concentracaoZinco"))
        _ensaioAmostras.solucaoFenol = IIf(IsDBNull(row("solucaoFenol")), "", row("solucaoFenol"))
        _ensaioAmostras.concentracaoFenol = IIf(IsDBNull(row("concentracaoFenol")), "", row("concentracaoFenol"))
        _ensaioAmostras.solucaoCromo = IIf(IsDBNull(row("solucaoCromo")), "", row("solucaoCromo"))
        _ensaioAmostras.concentracaoCromo = IIf(IsDBNull(row("concentracaoCromo")), "", row("concentracaoCromo"))
        ' In this method serieDiluicoes and concentracao fall back to an empty string, while
        ' numeroDiluicoesBloco and numeroBloco fall back to 0.
        _ensaioAmostras.serieDiluicoes = IIf(IsDBNull(row("serieDiluicoes")), "", row("serieDiluicoes"))
        _ensaioAmostras.preDiluicao = IIf(IsDBNull(row("preDiluicao")), "", row("preDiluicao"))
        _ensaioAmostras.numeroDiluicoesBloco = IIf(IsDBNull(row("numeroDiluicoesBloco")), 0, row("numeroDiluicoesBloco"))
        _ensaioAmostras.concentracao = IIf(IsDBNull(row("concentracao")), "", row("concentracao"))
        _ensaioAmostras.numeroBloco = IIf(IsDBNull(row("numeroBloco")), 0, row("numeroBloco"))
        _ensaioAmostras.unidade = IIf(IsDBNull(row("unidade")), "", row("unidade"))
        _ensaioAmostras.observacoes = IIf(IsDBNull(row("observacoes")), "", row("observacoes"))

        ' NULL livre values come back as 0, matching the other readers.
        _ensaioAmostras.livreB1 = IIf(IsDBNull(row("livreB1")), 0, row("livreB1"))
        _ensaioAmostras.livreC1 = IIf(IsDBNull(row("livreC1")), 0, row("livreC1"))
        _ensaioAmostras.livreD1 = IIf(IsDBNull(row("livreD1")), 0, row("livreD1"))
        _ensaioAmostras.livreA4 = IIf(IsDBNull(row("livreA4")), 0, row("livreA4"))
        _ensaioAmostras.livreB4 = IIf(IsDBNull(row("livreB4")), 0, row("livreB4"))
        _ensaioAmostras.livreC4 = IIf(IsDBNull(row("livreC4")), 0, row("livreC4"))
        _ensaioAmostras.livreD4 = IIf(IsDBNull(row("livreD4")), 0, row("livreD4"))
        _ensaioAmostras.livre2B1 = IIf(IsDBNull(row("livre2B1")), 0, row("livre2B1"))
        _ensaioAmostras.livre2C1 = IIf(IsDBNull(row("livre2C1")), 0, row("livre2C1"))
        _ensaioAmostras.livre2D1 = IIf(IsDBNull(row("livre2D1")), 0, row("livre2D1"))
        _ensaioAmostras.livre2A4 = IIf(IsDBNull(row("livre2A4")), 0, row("livre2A4"))
        _ensaioAmostras.livre2B4 = IIf(IsDBNull(row("livre2B4")), 0, row("livre2B4"))
        _ensaioAmostras.livre2C4 = IIf(IsDBNull(row("livre2C4")), 0, row("livre2C4"))
        _ensaioAmostras.livre2D4 = IIf(IsDBNull(row("livre2D4")), 0, row("livre2D4"))

        ' Only the DTO is returned; the list declared above is not filled.
        Return _ensaioAmostras
    End Function
    ''Usar essa funcao se for preencher um grid
    Public Function GetEnsaioAmostraPorEnsaioAmostra(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer) As List(Of CamadaDTO.EnsaioAmostra)
        ' Uses the same quoted key-pair filter as GetEnsaioAmostraPorId but returns a list through
        ' a reader, so a pair with no row yields an empty list instead of a single object.
        Dim _acessoDados As New AcessoDados()
        Dim sSQL As String = ""
        sSQL = "Select * from ensaio_amostra where numeroEnsaio = '" & numeroEnsaio & "' and numeroEnsaioAmostra = '" & numeroAmostra & "'"
        Dim reader As SqlServerCe.SqlCeDataReader = _acessoDados.ExecuteAndGetReader(sSQL)
        Dim _listaDeEnsaioAmostra As New List(Of CamadaDTO.EnsaioAmostra)
        Dim _ensaioAmostras As CamadaDTO.EnsaioAmostra = Nothing
        While (reader.Read() = True)
            _ensaioAmostras = New CamadaDTO.EnsaioAmostra
            _ensaioAmostras.numeroEnsaio = IIf(IsDBNull(reader("numeroEnsaio")), 0, reader("numeroEnsaio"))
            _ensaioAmostras.numeroEnsaioAmostra = IIf(IsDBNull(reader("numeroEnsaioAmostra")), 0, reader("numeroEnsaioAmostra"))
            _ensaioAmostras.Codigo = IIf(IsDBNull(reader("codigo")), "", reader("codigo"))

            _ensaioAmostras.responsavelColeta = IIf(IsDBNull(reader("responsavelColeta")), "", reader("responsavelColeta"))
            _ensaioAmostras.identificacaoAmostra = IIf(IsDBNull(reader("identificacaoAmostra")), "", reader("identificacaoAmostra"))
            ' This reader also maps localizacaoAmostras, which the whole-table and per-ensaio
            ' readers leave out.
            _ensaioAmostras.localizacaoAmostra = IIf(IsDBNull(reader("localizacaoAmostras")), "", reader("localizacaoAmostras"))

            ' NULL dates become Date.Now here too.
            _ensaioAmostras.dataColeta = IIf(IsDBNull(reader("dataColeta")), Date.Now, reader("dataColeta"))
            _ensaioAmostras.dataEnsaio = IIf(IsDBNull(reader("dataEnsaio")), Date.Now, reader("dataEnsaio"))
            _ensaioAmostras.dataValidade = IIf(IsDBNull(reader("dataValidade")), Date.Now, reader("dataValidade"))
            _ensaioAmostras.dataLote = IIf(IsDBNull(reader("dataLote")), Date.Now, reader("dataLote"))
            _ensaioAmostras.dataPreparoZinco = IIf(IsDBNull(reader("dataPreparaZinco")), Date.Now, reader("dataPreparaZinco"))
            _ensaioAmostras.dataPreparoFenol = IIf(IsDBNull(reader("dataPreparaFenol")), Date.Now, reader("dataPreparaFenol"))
            _ensaioAmostras.dataPreparoCromo = IIf(IsDBNull(reader("dataPreparaCromo")), Date.Now, reader("dataPreparaCromo"))

            _ensaioAmostras.armazenamento = IIf(IsDBNull(reader("armazenamento")), "", reader("armazenamento"))
            _ensaioAmostras.caracteristicas = IIf(IsDBNull(reader("caracteristicas")), "", reader("caracteristicas"))
            _ensaioAmostras.valorPH = IIf(IsDBNull(reader("valorPH")), "", reader("valorPH"))
            _ensaioAmostras.valorSalinidade = IIf(IsDBNull(reader("valorSalinidade")), "", reader("valorSalinidade"))
            _ensaioAmostras.ajustePH = IIf(IsDBNull(reader("ajustePH")), "", reader("ajustePH"))
            _ensaioAmostras.ajusteSalinidade = IIf(IsDBNull(reader("ajusteSalinidade")), "", reader("ajusteSalinidade"))
            _ensaioAmostras.observacoesPreTratamento = IIf(IsDBNull(reader("observacoesPreTratamento")), "", reader("observacoesPreTratamento"))
            _ensaioAmostras.bacteriaNome = IIf(IsDBNull(reader("bacteriaNome")), "", reader("bacteriaNome"))
            _ensaioAmostras.bacteriaFonte = IIf(IsDBNull(reader("bacteriaFonte")), "", reader("bacteriaFonte"))
            _ensaioAmostras.bacteriaNumeroLote = IIf(IsDBNull(reader("bacteriaNumeroLote")), "", reader("bacteriaNumeroLote"))
            _ensaioAmostras.bacteriaCondicoesArmazenamento = IIf(IsDBNull(reader("bacteriaCondicoesArmazenamento")), "", reader("bacteriaCondicoesArmazenamento"))
            _ensaioAmostras.solucaoZinco = IIf(IsDBNull(reader("solucaoZinco")), "", reader("solucaoZinco"))
            _ensaioAmostras.concentracaoZinco = IIf(IsDBNull(reader("concentracaoZinco")), "", reader("concentracaoZinco"))
            _ensaioAmostras.solucaoFenol = IIf(IsDBNull(reader("solucaoFenol")), "", reader("solucaoFenol"))
            _ensaioAmostras.concentracaoFenol = IIf(IsDBNull(reader("concentracaoFenol")), "", reader("concentracaoFenol"))
            _ensaioAmostras.solucaoCromo = IIf(IsDBNull(reader("solucaoCromo")), "", reader("solucaoCromo"))
            _ensaioAmostras.concentracaoCromo = IIf(IsDBNull(reader("concentracaoCromo")), "", reader("concentracaoCromo"))
            ' As in GetEnsaioAmostraPorId, serieDiluicoes and concentracao fall back to an empty
            ' string in this method.
            _ensaioAmostras.serieDiluicoes = IIf(IsDBNull(reader("serieDiluicoes")), "", reader("serieDiluicoes"))
            _ensaioAmostras.preDiluicao = IIf(IsDBNull(reader("preDiluicao")), "", reader("preDiluicao"))
            _ensaioAmostras.numeroDiluicoesBloco = IIf(IsDBNull(reader("numeroDiluicoesBloco")), 0, reader("numeroDiluicoesBloco"))
            _ensaioAmostras.concentracao = IIf(IsDBNull(reader("concentracao")), "", reader("concentracao"))
            _ensaioAmostras.numeroBloco = IIf(IsDBNull(reader("numeroBloco")), 0, reader("numeroBloco"))
            _ensaioAmostras.unidade = IIf(IsDBNull(reader("unidade")), "", reader("unidade"))
            _ensaioAmostras.observacoes = IIf(IsDBNull(reader("observacoes")), "", reader("observacoes"))

            ' The livre columns fall back to 0, like the other readers.
            _ensaioAmostras.livreB1 = IIf(IsDBNull(reader("livreB1")), 0, reader("livreB1"))
            _ensaioAmostras.livreC1 = IIf(IsDBNull(reader("livreC1")), 0, reader("livreC1"))
            _ensaioAmostras.livreD1 = IIf(IsDBNull(reader("livreD1")), 0, reader("livreD1"))
            _ensaioAmostras.livreA4 = IIf(IsDBNull(reader("livreA4")), 0, reader("livreA4"))
            _ensaioAmostras.livreB4 = IIf(IsDBNull(reader("livreB4")), 0, reader("livreB4"))
            _ensaioAmostras.livreC4 = IIf(IsDBNull(reader("livreC4")), 0, reader("livreC4"))
            _ensaioAmostras.livreD4 = IIf(IsDBNull(reader("livreD4")), 0, reader("livreD4"))
            _ensaioAmostras.livre2B1 = IIf(IsDBNull(reader("livre2B1")), 0, reader("livre2B1"))
            _ensaioAmostras.livre2C1 = IIf(IsDBNull(reader("livre2C1")), 0, reader("livre2C1"))
            _ensaioAmostras.livre2D1 = IIf(IsDBNull(reader("livre2D1")), 0, reader("livre2D1"))
            _ensaioAmostras.livre2A4 = IIf(IsDBNull(reader("livre2A4")), 0, reader("livre2A4"))
            _ensaioAmostras.livre2B4 = IIf(IsDBNull(reader("livre2B4")), 0, reader("livre2B4"))
            _ensaioAmostras.livre2C4 = IIf(IsDBNull(reader("livre2C4")), 0, reader("livre2C4"))
            _ensaioAmostras.livre2D4 = IIf(IsDBNull(reader("livre2D4")), 0, reader("livre2D4"))

            ' One DTO is added per matching row.
            _listaDeEnsaioAmostra.Add(_ensaioAmostras)
        End While
        ' The reader is closed once the loop has consumed every matching row.
        reader.Close()
        Return _listaDeEnsaioAmostra
    End Function
    ''' <summary>
    ''' Returns every sample row of one ensaio, mapped with the same column set and NULL fallbacks
    ''' as GetEnsaioAmostras.
    ''' </summary>
    Public Function GetEnsaioAmostrasPorEnsaio(ByVal numeroEnsaio As Integer) As List(Of CamadaDTO.EnsaioAmostra)

        Dim _acessoDados As New AcessoDados()
        Dim sSQL As String = ""
        ' The key is appended unquoted here, e.g. "where numeroEnsaio= 7", unlike the quoted
        ' filters of the per-pair methods.
        sSQL = "Select * from ensaio_amostra where numeroEnsaio= " & numeroEnsaio
        Dim reader As SqlServerCe.SqlCeDataReader = _acessoDados.ExecuteAndGetReader(sSQL)
        Dim _listaDeEnsaioAmostra As New List(Of CamadaDTO.EnsaioAmostra)
        Dim _ensaioAmostras As CamadaDTO.EnsaioAmostra = Nothing
        ' Each matching row produces one new DTO; if the ensaio has no samples the loop never runs
        ' and the list stays empty.
        While (reader.Read() = True)
            _ensaioAmostras = New CamadaDTO.EnsaioAmostra
            _ensaioAmostras.numeroEnsaio = IIf(IsDBNull(reader("numeroEnsaio")), 0, reader("numeroEnsaio"))
            _ensaioAmostras.numeroEnsaioAmostra = IIf(IsDBNull(reader("numeroEnsaioAmostra")), 0, reader("numeroEnsaioAmostra"))
            _ensaioAmostras.Codigo = IIf(IsDBNull(reader("codigo")), "", reader("codigo"))
            _ensaioAmostras.responsavelColeta = IIf(IsDBNull(reader("responsavelColeta")), "", reader("responsavelColeta"))
            _ensaioAmostras.identificacaoAmostra = IIf(IsDBNull(reader("identificacaoAmostra")), "", reader("identificacaoAmostra"))

            ' NULL dates again become the current time.
            _ensaioAmostras.dataColeta = IIf(IsDBNull(reader("dataColeta")), Date.Now, reader("dataColeta"))
            _ensaioAmostras.dataEnsaio = IIf(IsDBNull(reader("dataEnsaio")), Date.Now, reader("dataEnsaio"))
            _ensaioAmostras.dataValidade = IIf(IsDBNull(reader("dataValidade")), Date.Now, reader("dataValidade"))
            _ensaioAmostras.dataLote = IIf(IsDBNull(reader("dataLote")), Date.Now, reader("dataLote"))
            _ensaioAmostras.dataPreparoZinco = IIf(IsDBNull(reader("dataPreparaZinco")), Date.Now, reader("dataPreparaZinco"))
            _ensaioAmostras.dataPreparoFenol = IIf(IsDBNull(reader("dataPreparaFenol")), Date.Now, reader("dataPreparaFenol"))
            _ensaioAmostras.dataPreparoCromo = IIf(IsDBNull(reader("dataPreparaCromo")), Date.Now, reader("dataPreparaCromo"))

            _ensaioAmostras.armazenamento = IIf(IsDBNull(reader("armazenamento")), "", reader("armazenamento"))
            _ensaioAmostras.caracteristicas = IIf(IsDBNull(reader("caracteristicas")), "", reader("caracteristicas"))
            _ensaioAmostras.valorPH = IIf(IsDBNull(reader("valorPH")), "", reader("valorPH"))
            _ensaioAmostras.valorSalinidade = IIf(IsDBNull(reader("valorSalinidade")), "", reader("valorSalinidade"))
            _ensaioAmostras.ajustePH = IIf(IsDBNull(reader("ajustePH")), "", reader("ajustePH"))
            _ensaioAmostras.ajusteSalinidade = IIf(IsDBNull(reader("ajusteSalinidade")), "", reader("ajusteSalinidade"))
            _ensaioAmostras.observacoesPreTratamento = IIf(IsDBNull(reader("observacoesPreTratamento")), "", reader("observacoesPreTratamento"))
            _ensaioAmostras.bacteriaNome = IIf(IsDBNull(reader("bacteriaNome")), "", reader("bacteriaNome"))
            _ensaioAmostras.bacteriaFonte = IIf(IsDBNull(reader("bacteriaFonte")), "", reader("bacteriaFonte"))
            _ensaioAmostras.bacteriaNumeroLote = IIf(IsDBNull(reader("bacteriaNumeroLote")), "", reader("bacteriaNumeroLote"))
            _ensaioAmostras.bacteriaCondicoesArmazenamento = IIf(IsDBNull(reader("bacteriaCondicoesArmazenamento")), "", reader("bacteriaCondicoesArmazenamento"))
            _ensaioAmostras.solucaoZinco = IIf(IsDBNull(reader("solucaoZinco")), "", reader("solucaoZinco"))
            _ensaioAmostras.concentracaoZinco = IIf(IsDBNull(reader("concentracaoZinco")), "", reader("concentracaoZinco"))
            _ensaioAmostras.solucaoFenol = IIf(IsDBNull(reader("solucaoFenol")), "", reader("solucaoFenol"))
            _ensaioAmostras.concentracaoFenol = IIf(IsDBNull(reader("concentracaoFenol")), "", reader("concentracaoFenol"))
            _ensaioAmostras.solucaoCromo = IIf(IsDBNull(reader("solucaoCromo")), "", reader("solucaoCromo"))
            _ensaioAmostras.concentracaoCromo = IIf(IsDBNull(reader("concentracaoCromo")), "", reader("concentracaoCromo"))
            ' This reader, like GetEnsaioAmostras, uses 0 as the fallback for serieDiluicoes and
            ' concentracao.
            _ensaioAmostras.serieDiluicoes = IIf(IsDBNull(reader("serieDiluicoes")), 0, reader("serieDiluicoes"))
            _ensaioAmostras.preDiluicao = IIf(IsDBNull(reader("preDiluicao")), "", reader("preDiluicao"))
            _ensaioAmostras.numeroDiluicoesBloco = IIf(IsDBNull(reader("numeroDiluicoesBloco")), 0, reader("numeroDiluicoesBloco"))
            _ensaioAmostras.concentracao = IIf(IsDBNull(reader("concentracao")), 0, reader("concentracao"))
            _ensaioAmostras.numeroBloco = IIf(IsDBNull(reader("numeroBloco")), 0, reader("numeroBloco"))
            _ensaioAmostras.unidade = IIf(IsDBNull(reader("unidade")), "", reader("unidade"))
            _ensaioAmostras.observacoes = IIf(IsDBNull(reader("observacoes")), "", reader("observacoes"))

            ' NULL livre values read back as 0.
            _ensaioAmostras.livreB1 = IIf(IsDBNull(reader("livreB1")), 0, reader("livreB1"))
            _ensaioAmostras.livreC1 = IIf(IsDBNull(reader("livreC1")), 0, reader("livreC1"))
            _ensaioAmostras.livreD1 = IIf(IsDBNull(reader("livreD1")), 0, reader("livreD1"))
            _ensaioAmostras.livreA4 = IIf(IsDBNull(reader("livreA4")), 0, reader("livreA4"))
            _ensaioAmostras.livreB4 = IIf(IsDBNull(reader("livreB4")), 0, reader("livreB4"))
            _ensaioAmostras.livreC4 = IIf(IsDBNull(reader("livreC4")), 0, reader("livreC4"))
            _ensaioAmostras.livreD4 = IIf(IsDBNull(reader("livreD4")), 0, reader("livreD4"))
            _ensaioAmostras.livre2B1 = IIf(IsDBNull(reader("livre2B1")), 0, reader("livre2B1"))
            _ensaioAmostras.livre2C1 = IIf(IsDBNull(reader("livre2C1")), 0, reader("livre2C1"))
            _ensaioAmostras.livre2D1 = IIf(IsDBNull(reader("livre2D1")), 0, reader("livre2D1"))
            _ensaioAmostras.livre2A4 = IIf(IsDBNull(reader("livre2A4")), 0, reader("livre2A4"))
            _ensaioAmostras.livre2B4 = IIf(IsDBNull(reader("livre2B4")), 0, reader("livre2B4"))
            _ensaioAmostras.livre2C4 = IIf(IsDBNull(reader("livre2C4")), 0, reader("livre2C4"))
            _ensaioAmostras.livre2D4 = IIf(IsDBNull(reader("livre2D4")), 0, reader("livre2D4"))

            _listaDeEnsaioAmostra.Add(_ensaioAmostras)
        End While
        ' Closing here happens only after the loop has reached the last row.
        reader.Close()
        Return _listaDeEnsaioAmostra

    End Function
#End Region
#Region "Salvar"
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a '...' SQL literal; "pH 7'5" becomes
    ''' "pH 7''5", which the database stores as "pH 7'5". Every text argument written by the save
    ''' methods passes through here.
    ''' </summary>
    Private Function EscapaTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function
    ''' <summary>
    ''' Runs one insert or one update chosen by the DTO's Acao, using only the key pair, codigo and
    ''' identificacaoAmostra; other properties of the DTO are ignored.
    ''' </summary>
    Public Function SalvaEnsaioAmostra(ByVal _EnsaioAmostra As CamadaDTO.EnsaioAmostra) As Boolean
        Dim query As String = ""
        Dim _acessoDados As New AcessoDados()
        ' Acao picks the statement. 1 inserts the key pair and codigo only; 2 updates codigo and
        ' identificacaoAmostra for that key pair.
        If (_EnsaioAmostra.Acao = 1) Then
            ' numeroEnsaio is quoted with a trailing space before the closing quote while
            ' numeroEnsaioAmostra is not quoted; for 7, 3 and codigo "X" the values clause is
            ' values( '7 ', 3,'X').
            query = "Insert into ensaio_amostra (numeroEnsaio, numeroEnsaioAmostra, codigo) " & _
                    "values( '" & _EnsaioAmostra.numeroEnsaio & " ', " & _EnsaioAmostra.numeroEnsaioAmostra & ",'" & EscapaTexto(_EnsaioAmostra.Codigo) & "')"
        ElseIf (_EnsaioAmostra.Acao = 2) Then
            ' Only codigo and identificacaoAmostra are changed; the key pair in the where clause
            ' is appended unquoted and is not itself updated.
            query = "Update ensaio_amostra set " & _
                "codigo='" & EscapaTexto(_EnsaioAmostra.Codigo) & "'" & _
                ", identificacaoAmostra='" & EscapaTexto(_EnsaioAmostra.identificacaoAmostra) & "'" & _
                "  where numeroEnsaio=" & _EnsaioAmostra.numeroEnsaio & " and numeroEnsaioAmostra=" & _EnsaioAmostra.numeroEnsaioAmostra
        End If
        ' With an Acao other than 1 or 2 the query is still the empty string assigned at the
        ' start, and that empty text is what gets passed to ExecuteQuery.
        _acessoDados.ExecuteQuery(query)
        ' True is returned in every case, including when no statement was built or no row matched
        ' the update.
        Return True
    End Function
    ''' <summary>
    ''' Makes sure a row exists for the key pair, inserting one with only its two keys when none
    ''' does; the form-saving updates below need such a row to have anything to change.
    ''' </summary>
    Public Function SalvaEnsaioAmostraNova(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer) As Boolean
        Dim query As String = ""
        ' The initial True is replaced by the result of VerificaExiste before it is tested.
        Dim existe As Boolean = True
        Dim _acessoDados As New AcessoDados()

        ' The check selects rows matching the quoted key pair; VerificaExiste decides from this
        ' query whether the pair is already stored.
        query = " Select * from ensaio_amostra where numeroEnsaio= '" & numeroEnsaio & "' and numeroEnsaioAmostra = '" & numeroAmostra & "'"

        existe = _acessoDados.VerificaExiste(query)
        ' Only when the pair is absent is the select text replaced by an insert; for ensaio 7 and
        ' sample 3 it reads values( '7 ', 3).
        If existe = False Then
            query = "Insert into ensaio_amostra (numeroEnsaio, numeroEnsaioAmostra) " & _
                   "values( '" & numeroEnsaio & " ', " & numeroAmostra & ")"
        End If
        ' When the pair already exists, query still holds the select text and that select is what
        ' ExecuteQuery runs, so no second row is created.
        _acessoDados.ExecuteQuery(query)
        ' True is returned whether a row was inserted or was already there.
        Return True
    End Function
    ''' <summary>
    ''' Writes one column, named at run time by campo, for one key pair; it is the only writer whose
    ''' target column is not fixed in the code.
    ''' </summary>
    Public Function SalvaAtributoEnsaioAmostra(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer, ByVal campo As String, ByVal valor As String) As Boolean
        Dim query As String = ""
        Dim _acessoDados As New AcessoDados()
        ' The column name is wrapped in square brackets with any "]" doubled, so "a]b" becomes
        ' [a]]b]; the value is escaped and always written as a quoted text literal, leaving any
        ' conversion to the column type to the database.
        query = "Update ensaio_amostra set [" & Replace(campo, "]", "]]") & "] ='" & EscapaTexto(valor) & "'  where numeroEnsaio= '" & numeroEnsaio & "' and numeroEnsaioAmostra= '" & numeroAmostra & "'"

        ' If no row matches the pair the update changes nothing; the method still returns True.
        _acessoDados.ExecuteQuery(query)
        Return True
    End Function
    ''Usar para Salvar Form BPL
    Public Function SalvarFormBPL(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer, ByVal IdentificaAmostra As String _
                                      , ByVal DataColeta As Date, ByVal DataEnsaio As Date, ByVal RespColeta As String, ByVal Armazenamento As String, ByVal Caracteristicas As String _
                                      , ByVal valorPh As String, ByVal AjustePh As String, ByVal ValorSalinidade As String, ByVal AjusteSalinidade As String, ByVal ObsevacaoPre As String _
                                      , ByVal BacteriaNome As String, ByVal BacteriaLote As String, ByVal DataLote As Date, ByVal DataValidade As Date, ByVal CondArma As String _
                                      , ByVal SolucaoZinco As String, ByVal ConcZinco As String, ByVal dataPreparoZinco As Date _
                                      , ByVal SoluFenol As String, ByVal ConcFenol As String, ByVal dataPreparoFenol As Date _
                                      , ByVal SoluCromo As String, ByVal ConceCromo As String, ByVal DataPreparoCromo As Date)
        ' Each date is turned into year/month/day text from its integer parts, with no zero
        ' padding and no time of day, so month 3 and day 5 give ".../3/5"; the seven dates below
        ' are formatted the same way.
        Dim colunadataColeta As String = DataColeta.Year.ToString + "/" + DataColeta.Month.ToString + "/" + DataColeta.Day.ToString
        Dim colunadataEnsaio As String = DataEnsaio.Year.ToString + "/" + DataEnsaio.Month.ToString + "/" + DataEnsaio.Day.ToString
        Dim colunadataLote As String = DataLote.Year.ToString + "/" + DataLote.Month.ToString + "/" + DataLote.Day.ToString
        Dim colunadataValidade As String = DataValidade.Year.ToString + "/" + DataValidade.Month.ToString + "/" + DataValidade.Day.ToString
        Dim colunadataPreparaZinco As String = dataPreparoZinco.Year.ToString + "/" + dataPreparoZinco.Month.ToString + "/" + dataPreparoZinco.Day.ToString
        Dim colunadataPreparaFenol As String = dataPreparoFenol.Year.ToString + "/" + dataPreparoFenol.Month.ToString + "/" + dataPreparoFenol.Day.ToString
        Dim colunadataPreparacromo As String = DataPreparoCromo.Year.ToString + "/" + DataPreparoCromo.Month.ToString + "/" + DataPreparoCromo.Day.ToString

        ' The query is built only after all dates are formatted, since their strings are spliced
        ' into it.
        Dim query As String = ""
        Dim _acessoDados As New AcessoDados()
        ' A single update writes all the form's fields for the quoted key pair; each text value
        ' goes through EscapaTexto, while the formatted dates contain only digits and slashes and
        ' are inserted directly. Columns not listed here, such as the sample-table fields, are
        ' left as they were.
        query = "Update ensaio_amostra set identificacaoAmostra ='" & EscapaTexto(IdentificaAmostra) & "', dataColeta ='" & colunadataColeta & "', dataEnsaio ='" & colunadataEnsaio & "'" _
             & " , responsavelColeta ='" & EscapaTexto(RespColeta) & "', armazenamento ='" & EscapaTexto(Armazenamento) & "', caracteristicas ='" & EscapaTexto(Caracteristicas) & "'" _
             & " ,valorPh ='" & EscapaTexto(valorPh) & "', ajustePh ='" & EscapaTexto(AjustePh) & "', valorSalinidade ='" & EscapaTexto(ValorSalinidade) & "', ajusteSalinidade ='" & EscapaTexto(AjusteSalinidade) & "', observacoesPreTratamento ='" & EscapaTexto(ObsevacaoPre) & "'" _
             & ", bacteriaNome ='" & EscapaTexto(BacteriaNome) & "',  bacteriaNumeroLote ='" & EscapaTexto(BacteriaLote) & "', dataLote ='" & colunadataLote & "', dataValidade ='" & colunadataValidade & "', bacteriaCondicoesArmazenamento ='" & EscapaTexto(CondArma) & "'" _
             & ", solucaoZinco ='" & EscapaTexto(SolucaoZinco) & "' " _
             & ", concentracaoZinco ='" & EscapaTexto(ConcZinco) & "', dataPreparaZinco ='" & colunadataPreparaZinco & "' , solucaoFenol ='" & EscapaTexto(SoluFenol) & "' , concentracaoFenol ='" & EscapaTexto(ConcFenol) & "' , dataPreparaFenol ='" & colunadataPreparaFenol & "' , solucaoCromo ='" & EscapaTexto(SoluCromo) & "' , concentracaoCromo ='" & EscapaTexto(ConceCromo) & "' , dataPreparaCromo ='" & colunadataPreparacromo & "' where numeroEnsaio= '" & numeroEnsaio & "' and numeroEnsaioAmostra= '" & numeroAmostra & "'"
        ' Nothing is inserted here, so the row must already exist, for example through
        ' SalvaEnsaioAmostraNova, for the values to be stored.
        _acessoDados.ExecuteQuery(query)
        ' The return value is always True, even when no row matched.
        Return True
    End Function
    ''Usar para Salvar Form Amostras
    Public Function SalvarFormAmostras(ByVal numeroEnsaio As Integer, ByVal numeroAmostra As Integer _
                                       , ByVal identificacaoAmostra As String _
                                       , ByVal codigoAmostra As String _
                                       , ByVal serieDiluicoes As String _
                                       , ByVal preDiluicaos As String _
                                       , ByVal numeroDoBloco As String _
                                       , ByVal numeroDiluicaoBloco As String _
                                       , ByVal concentracao As String _
                                       , ByVal unidade As String _
                                       , ByVal observacao As String _
                                       , ByVal livre1 As String _
                                       , ByVal livre2 As String _
                                       , ByVal livre3 As String _
                                       , ByVal livre4 As String _
                                       , ByVal livre5 As String _
                                       , ByVal livre6 As String _
                                       , ByVal livre7 As String _
                                       , ByVal livre8 As String _
                                       , ByVal livre9 As String _
                                       , ByVal livre10 As String _
                                       , ByVal livre11 As String _
                                       , ByVal livre12 As String _
                                       , ByVal livre13 As String _
                                       , ByVal livre14 As String)

        ' A pre-dilution selected as "Livre" is stored as "1"; any other value is written
        ' unchanged.
        If preDiluicaos = "Livre" Then
            preDiluicaos = "1"
        End If
        ' Like SalvarFormBPL, this method updates an existing row only and never inserts one.
        Dim query As String = ""
        Dim _acessoDados As New AcessoDados()
        ' livre1 to livre14 map in order to livreB1, livreC1, livreD1, livreA4, livreB4, livreC4,
        ' livreD4, then livre2B1, livre2C1, livre2D1, livre2A4, livre2B4, livre2C4, livre2D4;
        ' every value, including numeric ones such as numeroBloco, is written as an escaped quoted
        ' text literal.
        query = "Update ensaio_amostra set identificacaoAmostra ='" & EscapaTexto(identificacaoAmostra) & "', codigo ='" & EscapaTexto(codigoAmostra) & "', serieDiluicoes ='" & EscapaTexto(serieDiluicoes) & "' , preDiluicao ='" & EscapaTexto(preDiluicaos) & "', numeroBloco ='" & EscapaTexto(numeroDoBloco) & "', numeroDiluicoesBloco ='" & EscapaTexto(numeroDiluicaoBloco) & "'" & _
        " ,concentracao ='" & EscapaTexto(concentracao) & "', unidade ='" & EscapaTexto(unidade) & "', observacoes ='" & EscapaTexto(observacao) & "', livreB1 ='" & EscapaTexto(livre1) & "', livreC1 ='" & EscapaTexto(livre2) & "', livreD1 ='" & EscapaTexto(livre3) & "', livreA4 ='" & EscapaTexto(livre4) & "', livreB4 ='" & EscapaTexto(livre5) & "', livreC4 ='" & EscapaTexto(livre6) & "', livreD4 ='" & EscapaTexto(livre7) & "', livre2B1 ='" & EscapaTexto(livre8) & "'" & _
        ", livre2C1 ='" & EscapaTexto(livre9) & "' , livre2D1 ='" & EscapaTexto(livre10) & "', livre2A4 ='" & EscapaTexto(livre11) & "' , livre2B4 ='" & EscapaTexto(livre12) & "' , livre2C4 ='" & EscapaTexto(livre13) & "' , livre2D4='" & EscapaTexto(livre14) & "' where numeroEnsaio= '" & numeroEnsaio & "' and numeroEnsaioAmostra= '" & numeroAmostra & "'"

        ' A single statement carries all the form fields, so either all of them are sent for the
        ' pair or, if ExecuteQuery fails, the failure happens before any are stored by this
        ' method.
        _acessoDados.ExecuteQuery(query)
        ' True is returned without checking whether the key pair matched a row.
        Return True
    End Function
#End Region

End Class
