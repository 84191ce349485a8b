Imports CamadaDTO
Imports System.Data.SqlServerCe

Public Class EnsaioDAL

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' SQL literal; for example
    ''' O'Neil becomes O''Neil. Nothing is returned as Nothing, and VB's &amp; operator then turns
    ''' it into an empty piece of the query.
    ''' </summary>
    Private Function TrataTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return valor
        Return valor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Removes the ensaio_amostra rows of the ensaio before the ensaio row itself. Each statement
    ''' runs on its own, so if the second one throws, the first deletion has already happened.
    ''' Exceptions are rethrown unchanged, and True is returned only when both statements complete.
    ''' </summary>
    Public Function DeletaEnsaio(ByVal EnsaioID As Integer) As Boolean

        Dim _AD As New AcessoDados
        Try
            Dim _Query As String = "Delete from ensaio_amostra where numeroEnsaio= " & EnsaioID
            _AD.ExecuteQuery(_Query)

            ' The second statement gets a new AcessoDados, matching the one-instance-per-query
            ' pattern used throughout this class.
            _AD = New AcessoDados
            _Query = "Delete from ensaio where numeroEnsaio= " & EnsaioID
            _AD.ExecuteQuery(_Query)
        Catch ex As Exception
            Throw
        End Try


        Return True


    End Function



    ''' <summary>
    ''' Returns every row of ensaio in the order the reader yields them. An empty table gives an
    ''' empty list, not Nothing.
    ''' </summary>
    Public Function GetEnsaios() As List(Of Ensaio)

        Dim _AD As New AcessoDados

        Dim reader As SqlCeDataReader
        Dim list As New List(Of Ensaio)
        Dim ens As Ensaio
        Dim _Query As String = "Select * from ensaio"
        reader = _AD.ExecuteAndGetReader(_Query)

        While reader.Read()
            ens = New Ensaio
            ' IIf evaluates both branches, so the column is read even when it is DBNull. Null
            ' numeric columns become 0, null text columns become "", and a null dataEnsaio becomes
            ' the moment of reading rather than a fixed value. IIf returns Object, so each
            ' assignment relies on implicit conversion to the property type.
            ens.numeroEnsaio = IIf(IsDBNull(reader("numeroEnsaio")), 0, reader("numeroEnsaio"))
            ens.nome = IIf(IsDBNull(reader("nome")), "", reader("nome"))
            ens.codigo = IIf(IsDBNull(reader("codigo")), "", reader("codigo"))
            ens.numeroLote = IIf(IsDBNull(reader("numeroLote")), "", reader("numeroLote"))
            ens.dataEnsaio = IIf(IsDBNull(reader("dataEnsaio")), Date.Now, reader("dataEnsaio"))
            ens.numeroAmostras = IIf(IsDBNull(reader("numeroAmostras")), 0, reader("numeroAmostras"))
            ens.referenciasPorBloco = IIf(IsDBNull(reader("referenciasPorBloco")), 0, reader("referenciasPorBloco"))
            ens.numeroBlocos = IIf(IsDBNull(reader("numeroBlocos")), 0, reader("numeroBlocos"))
            ens.intervaloEntreMedicoes = IIf(IsDBNull(reader("intervaloEntreMedicoes")), 0, reader("intervaloEntreMedicoes"))
            ens.tempoIncubacao01 = IIf(IsDBNull(reader("tempoIncubacao01")), 0, reader("tempoIncubacao01"))
            ens.tempoIncubacao02 = IIf(IsDBNull(reader("tempoIncubacao02")), 0, reader("tempoIncubacao02"))
            ens.tempoIncubacao03 = IIf(IsDBNull(reader("tempoIncubacao03")), 0, reader("tempoIncubacao03"))
            ens.referencia01 = IIf(IsDBNull(reader("referencia01")), "", reader("referencia01"))
            ens.referencia02 = IIf(IsDBNull(reader("referencia02")), "", reader("referencia02"))
            ens.referencia03 = IIf(IsDBNull(reader("referencia03")), "", reader("referencia03"))
            ens.concentracao01 = IIf(IsDBNull(reader("concentracao01")), "", reader("concentracao01"))
            ens.concentracao02 = IIf(IsDBNull(reader("concentracao02")), "", reader("concentracao02"))
            ens.concentracao03 = IIf(IsDBNull(reader("concentracao03")), "", reader("concentracao03"))
            ens.unidade01 = IIf(IsDBNull(reader("unidade01")), "", reader("unidade01"))
            ens.unidade02 = IIf(IsDBNull(reader("unidade02")), "", reader("unidade02"))
            ens.unidade03 = IIf(IsDBNull(reader("unidade03")), "", reader("unidade03"))
            ens.tecnicoResponsavel = IIf(IsDBNull(reader("tecnicoResponsavel")), "", reader("tecnicoResponsavel"))
            ens.ampola = IIf(IsDBNull(reader("ampola")), "", reader("ampola"))
            ens.tipoEnsaio = IIf(IsDBNull(reader("tipoEnsaio")), "", reader("tipoEnsaio"))
            list.Add(ens)
        End While
        ' The reader is closed only after the loop has consumed all rows.
        reader.Close()
        Return list

    End Function

    ''' <summary>
    ''' Returns ensaio rows whose dataEnsaio lies between the two dates, with both ends inclusive.
    ''' When CodigoEnsaio is not empty, it also keeps only rows whose codigo contains that text.
    ''' Only the date part of each parameter is used.
    ''' </summary>
    Public Function GetEnsaiosPorData(ByVal dataInicial As DateTime, ByVal dataFinal As DateTime, ByVal CodigoEnsaio As String) As List(Of Ensaio)

        Dim _AD As New AcessoDados
        Dim reader As SqlCeDataReader
        Dim list As New List(Of Ensaio)
        Dim ens As Ensaio
        Dim _Query As String
        Dim dtInicial As String
        Dim dtFinal As String

        ' Both bounds become date-only literals with no leading zeros; for example, month 3 and
        ' day 5 give "yyyy/3/5". SalvarFormEnsaio also stores only the date part, so rows saved on
        ' the final day still satisfy the <= comparison.
        dtInicial = dataInicial.Year.ToString() & "/" & dataInicial.Month.ToString & "/" & dataInicial.Day.ToString
        dtFinal = dataFinal.Year.ToString() & "/" & dataFinal.Month.ToString & "/" & dataFinal.Day.ToString

        ' In VB, Nothing compares equal to "", so Nothing also skips the codigo filter. Otherwise
        ' the filter is a substring match built with LIKE '%...%'. TrataTexto escapes only quotes,
        ' so any % or _ typed in CodigoEnsaio still acts as a LIKE wildcard.
        If CodigoEnsaio = "" Then _Query = "Select * from ensaio where dataEnsaio >= '" & dtInicial & "' and dataEnsaio <= '" & dtFinal & "'" Else _Query = "Select * from ensaio where dataEnsaio >= '" & dtInicial & "' and dataEnsaio <= '" & dtFinal & "' and codigo like '%" & TrataTexto(CodigoEnsaio) & "%'"

        reader = _AD.ExecuteAndGetReader(_Query)

        ' Uses the same null-to-default mapping as GetEnsaios, with DBNull dates again replaced by
        ' the current time.
        While reader.Read()
            ens = New Ensaio
            ens.numeroEnsaio = IIf(IsDBNull(reader("numeroEnsaio")), 0, reader("numeroEnsaio"))
            ens.nome = IIf(IsDBNull(reader("nome")), "", reader("nome"))
            ens.codigo = IIf(IsDBNull(reader("codigo")), "", reader("codigo"))
            ens.numeroLote = IIf(IsDBNull(reader("numeroLote")), "", reader("numeroLote"))
            ens.dataEnsaio = IIf(IsDBNull(reader("dataEnsaio")), Date.Now, reader("dataEnsaio"))
            ens.numeroAmostras = IIf(IsDBNull(reader("numeroAmostras")), 0, reader("numeroAmostras"))
            ens.referenciasPorBloco = IIf(IsDBNull(reader("referenciasPorBloco")), 0, reader("referenciasPorBloco"))
            ens.numeroBlocos = IIf(IsDBNull(reader("numeroBlocos")), 0, reader("numeroBlocos"))
            ens.intervaloEntreMedicoes = IIf(IsDBNull(reader("intervaloEntreMedicoes")), 0, reader("intervaloEntreMedicoes"))
            ens.tempoIncubacao01 = IIf(IsDBNull(reader("tempoIncubacao01")), 0, reader("tempoIncubacao01"))
            ens.tempoIncubacao02 = IIf(IsDBNull(reader("tempoIncubacao02")), 0, reader("tempoIncubacao02"))
            ens.tempoIncubacao03 = IIf(IsDBNull(reader("tempoIncubacao03")), 0, reader("tempoIncubacao03"))
            ens.referencia01 = IIf(IsDBNull(reader("referencia01")), "", reader("referencia01"))
            ens.referencia02 = IIf(IsDBNull(reader("referencia02")), "", reader("referencia02"))
            ens.referencia03 = IIf(IsDBNull(reader("referencia03")), "", reader("referencia03"))
            ens.concentracao01 = IIf(IsDBNull(reader("concentracao01")), "", reader("concentracao01"))
            ens.concentracao02 = IIf(IsDBNull(reader("concentracao02")), "", reader("concentracao02"))
            ens.concentracao03 = IIf(IsDBNull(reader("concentracao03")), "", reader("concentracao03"))
            ens.unidade01 = IIf(IsDBNull(reader("unidade01")), "", reader("unidade01"))
            ens.unidade02 = IIf(IsDBNull(reader("unidade02")), "", reader("unidade02"))
            ens.unidade03 = IIf(IsDBNull(reader("unidade03")), "", reader("unidade03"))
            ens.tecnicoResponsavel = IIf(IsDBNull(reader("tecnicoResponsavel")), "", reader("tecnicoResponsavel"))
            ens.ampola = IIf(IsDBNull(reader("ampola")), "", reader("ampola"))
            ens.tipoEnsaio = IIf(IsDBNull(reader("tipoEnsaio")), "", reader("tipoEnsaio"))
            list.Add(ens)
        End While
        reader.Close()
        Return list

    End Function

    ''' <summary>
    ''' Looks up one ensaio by numeroEnsaio. It returns Nothing when no row matches, so callers must
    ''' check for Nothing before using the result.
    ''' </summary>
    Public Function GetEnsaioPorId(ByVal Id As Integer) As Ensaio
        Dim resList As ArrayList
        Dim _AD As New AcessoDados
        Dim reader As SqlCeDataReader
        Dim ens As Ensaio = Nothing
        Dim _Query As String = "Select * from Ensaio where numeroEnsaio= " & Id

        reader = _AD.ExecuteAndGetReader(_Query)
        resList = New ArrayList
        ' Each row read replaces ens, so if several rows share the ID, the last one read is
        ' returned.
        While reader.Read()
            ens = New Ensaio

            ens.numeroEnsaio = IIf(IsDBNull(reader("numeroEnsaio")), 0, reader("numeroEnsaio"))
            ens.nome = IIf(IsDBNull(reader("nome")), "", reader("nome"))
            ens.codigo = IIf(IsDBNull(reader("codigo")), "", reader("codigo"))
            ens.numeroLote = IIf(IsDBNull(reader("numeroLote")), "", reader("numeroLote"))
            ens.dataEnsaio = IIf(IsDBNull(reader("dataEnsaio")), Date.Now, reader("dataEnsaio"))
            ens.numeroAmostras = IIf(IsDBNull(reader("numeroAmostras")), 0, reader("numeroAmostras"))
            ens.referenciasPorBloco = IIf(IsDBNull(reader("referenciasPorBloco")), 0, reader("referenciasPorBloco"))
            ens.numeroBlocos = IIf(IsDBNull(reader("numeroBlocos")), 0, reader("numeroBlocos"))
            ens.intervaloEntreMedicoes = IIf(IsDBNull(reader("intervaloEntreMedicoes")), 0, reader("intervaloEntreMedicoes"))
            ens.tempoIncubacao01 = IIf(IsDBNull(reader("tempoIncubacao01")), 0, reader("tempoIncubacao01"))
            ens.tempoIncubacao02 = IIf(IsDBNull(reader("tempoIncubacao02")), 0, reader("tempoIncubacao02"))
            ens.tempoIncubacao03 = IIf(IsDBNull(reader("tempoIncubacao03")), 0, reader("tempoIncubacao03"))
            ens.referencia01 = IIf(IsDBNull(reader("referencia01")), "", reader("referencia01"))
            ens.referencia02 = IIf(IsDBNull(reader("referencia02")), "", reader("referencia02"))
            ens.referencia03 = IIf(IsDBNull(reader("referencia03")), "", reader("referencia03"))
            ens.concentracao01 = IIf(IsDBNull(reader("concentracao01")), "", reader("concentracao01"))
            ens.concentracao02 = IIf(IsDBNull(reader("concentracao02")), "", reader("concentracao02"))
            ens.concentracao03 = IIf(IsDBNull(reader("concentracao03")), "", reader("concentracao03"))
            ens.unidade01 = IIf(IsDBNull(reader("unidade01")), "", reader("unidade01"))
            ens.unidade02 = IIf(IsDBNull(reader("unidade02")), "", reader("unidade02"))
            ens.unidade03 = IIf(IsDBNull(reader("unidade03")), "", reader("unidade03"))
            ens.tecnicoResponsavel = IIf(IsDBNull(reader("tecnicoResponsavel")), "", reader("tecnicoResponsavel"))
            ens.ampola = IIf(IsDBNull(reader("ampola")), "", reader("ampola"))
            ens.tipoEnsaio = IIf(IsDBNull(reader("tipoEnsaio")), "", reader("tipoEnsaio"))
        End While
        reader.Close()

        Return ens

    End Function


    ''' <summary>
    ''' Saves a complete form. When numeroEnsaio is 0, it inserts a new row and returns the key
    ''' generated by the database. Otherwise it updates the row with that key and returns the key
    ''' unchanged. The function is declared As String, so the Integer key is converted on return.
    ''' </summary>
    Public Function SalvarFormEnsaio(ByVal numeroEnsaio As Integer, ByVal TextBoxNomeEnsaio As String, ByVal TextBoxNumeroLote As String, _
                                      ByVal dataEnsaio As Date, ByVal ComboBoxNumeroAmostra As String, ByVal ComboBoxNumeroBlocos As String, _
                                      ByVal ComboBoxReferenciasPorBloco As String, ByVal ComboBoxIntervaloEntreMedicoes As String, _
                                      ByVal ComboBox1aIncubacao As String, ByVal ComboBox2aIncubacao As String, ByVal ComboBox3aIncubacao As String, _
                                      ByVal ComboBoxReferencia01 As String, ByVal ComboBoxReferencia02 As String, ByVal ComboBoxReferencia03 As String, _
                                      ByVal TextBoxConcentracao01 As String, ByVal TextBoxConcentracao02 As String, ByVal TextBoxConcentracao03 As String, _
                                      ByVal ComboBoxUnidade01 As String, ByVal ComboBoxUnidade02 As String, ByVal ComboBoxUnidade03 As String, _
                                      ByVal tecnicoResponsavel As String, ByVal ampola As String) As String
        Dim strSQL As String = String.Empty
        Dim strSQL2 As String = String.Empty
        Dim acessoDados As New AcessoDados
        Dim ad2 As New AcessoDados

        ' FORMATA PARA YYYY/M/D
        Dim dtFinal As String
        ' Uses the same unpadded year/month/day format as GetEnsaiosPorData, which keeps stored
        ' dates comparable with that query's bounds.
        dtFinal = dataEnsaio.Year.ToString() & "/" & dataEnsaio.Month.ToString & "/" & dataEnsaio.Day.ToString

        ' Compares the string form of the ID with the number 0 through implicit conversion. The
        ' test is true only when numeroEnsaio is 0, which marks a new record.
        If numeroEnsaio.ToString = 0 Then
            ' Writes 21 columns; codigo and tipoEnsaio are not set by this insert. Numeric columns
            ' such as numeroAmostras receive quoted text, so the database must convert values like
            ' '3'.
            strSQL = "insert into ensaio (nome, numeroLote, dataEnsaio, numeroAmostras, numeroBlocos, referenciasPorBloco, intervaloEntreMedicoes," & _
                    "tempoIncubacao01, tempoIncubacao02, tempoIncubacao03, referencia01, referencia02, referencia03, concentracao01, concentracao02, " & _
                    "concentracao03, unidade01, unidade02, unidade03 , tecnicoResponsavel, ampola) values( '" & TrataTexto(TextBoxNomeEnsaio) & "','" & TrataTexto(TextBoxNumeroLote) & _
                   "','" & dtFinal & "','" & TrataTexto(ComboBoxNumeroAmostra) & "','" & TrataTexto(ComboBoxNumeroBlocos) & "','" & TrataTexto(ComboBoxReferenciasPorBloco) & _
                   "','" & TrataTexto(ComboBoxIntervaloEntreMedicoes) & "','" & TrataTexto(ComboBox1aIncubacao) & "','" & TrataTexto(ComboBox2aIncubacao) & "','" & TrataTexto(ComboBox3aIncubacao) & _
                   "','" & TrataTexto(ComboBoxReferencia01) & "','" & TrataTexto(ComboBoxReferencia02) & "','" & TrataTexto(ComboBoxReferencia03) & "','" & TrataTexto(TextBoxConcentracao01) & _
                   "','" & TrataTexto(TextBoxConcentracao02) & "','" & TrataTexto(TextBoxConcentracao03) & "','" & TrataTexto(ComboBoxUnidade01) & "','" & TrataTexto(ComboBoxUnidade02) & "','" & _
                   TrataTexto(ComboBoxUnidade03) & "','" & TrataTexto(tecnicoResponsavel) & "','" & TrataTexto(ampola) & "')"
            ' The key returned by ExecuteAndGetID replaces the incoming 0. Callers should keep it
            ' and pass it back later so that subsequent saves update this row instead of inserting
            ' another one.
            numeroEnsaio = acessoDados.ExecuteAndGetID(strSQL, False)    ' SALVA O ENSAIO E RETORNA O ID

            Return numeroEnsaio
        Else
            ' Updates the same 21 columns as the insert, again leaving codigo and tipoEnsaio
            ' untouched, and selects the row by numeroEnsaio written as a quoted literal.
            strSQL = " update ensaio set nome = '" & TrataTexto(TextBoxNomeEnsaio) & "' , numeroLote = '" & TrataTexto(TextBoxNumeroLote) & "' , dataEnsaio = '" & _
                    dtFinal & "' , numeroAmostras = '" & TrataTexto(ComboBoxNumeroAmostra) & "' , numeroBlocos = '" & TrataTexto(ComboBoxNumeroBlocos) & _
                    "' , referenciasPorBloco = '" & TrataTexto(ComboBoxReferenciasPorBloco) & "' , intervaloEntreMedicoes = '" & TrataTexto(ComboBoxIntervaloEntreMedicoes) & _
                    "' , tempoIncubacao01 = '" & TrataTexto(ComboBox1aIncubacao) & "' , tempoIncubacao02 = '" & TrataTexto(ComboBox2aIncubacao) & _
                    "' , tempoIncubacao03 = '" & TrataTexto(ComboBox3aIncubacao) & "' , referencia01 = '" & TrataTexto(ComboBoxReferencia01) & _
                    "' , referencia02 = '" & TrataTexto(ComboBoxReferencia02) & "' , referencia03 = '" & TrataTexto(ComboBoxReferencia03) & _
                    "' , concentracao01 = '" & TrataTexto(TextBoxConcentracao01) & "' , concentracao02 = '" & TrataTexto(TextBoxConcentracao02) & _
                    "' , concentracao03 = '" & TrataTexto(TextBoxConcentracao03) & "' , unidade01 = '" & TrataTexto(ComboBoxUnidade01) & _
                    "' , unidade02 = '" & TrataTexto(ComboBoxUnidade02) & "' , unidade03 = '" & TrataTexto(ComboBoxUnidade03) & _
                    "' , tecnicoResponsavel = '" & TrataTexto(tecnicoResponsavel) & "' , ampola = '" & TrataTexto(ampola) & "' where numeroEnsaio= '" & numeroEnsaio & "'"
            ' No new key is produced here, so the ID the caller supplied is returned as it came
            ' in.
            acessoDados.ExecuteQuery(strSQL)    ' SALVA O ENSAIO
            Return numeroEnsaio
        End If
    End Function


    ''' <summary>
    ''' Persists only the nome column, choosing the action from ens.Acao. A value of 1 inserts a new
    ''' row, 2 renames the row with ens.numeroEnsaio, and any other value returns False without
    ''' touching the database. ens.nome must not be Nothing, because Trim is called on it before
    ''' TrataTexto.
    ''' </summary>
    Public Function Salva(ByVal ens As Ensaio) As Boolean

        Dim _Query As String = String.Empty
        Dim _AD As New AcessoDados

        If ens.Acao = 1 Then
            _Query = "Insert into Ensaio (nome) values( '" & TrataTexto(ens.nome.Trim) & "')"
        ElseIf ens.Acao = 2 Then
            _Query = "Update Ensaio set nome='" & TrataTexto(ens.nome.Trim) & "' where numeroEnsaio=" & ens.numeroEnsaio
        Else
            Return False
        End If
        ' A failure from ExecuteQuery is rethrown as is, so this method returns True only when the
        ' statement completes.
        Try
            _AD.ExecuteQuery(_Query)
        Catch ex As Exception
            Throw
        End Try


        Return True

    End Function

    ''' <summary>
    ''' Sets a single column, named by campo, to valor on the row with numeroEnsaio. It lets callers
    ''' update one field without rewriting the whole form.
    ''' </summary>
    Public Function SalvaAtributoEnsaio(ByVal numeroEnsaio As Integer, ByVal campo As String, ByVal valor As String) As Boolean

        Dim _Query As String = ""
        Dim acessoDados As New AcessoDados

        ' The column name goes inside [ ] with each ] doubled, so a name such as a]b becomes
        ' [a]]b] and stays one identifier. The value is always written as a quoted string,
        ' whatever type the column has.
        _Query = "Update ensaio set [" & Replace(campo, "]", "]]") & "] ='" & TrataTexto(valor) & "'  where numeroEnsaio= '" & numeroEnsaio & "'"
        acessoDados.ExecuteQuery(_Query)
        ' Returns True once ExecuteQuery has returned, even if no row matched numeroEnsaio.
        Return True

    End Function

End Class
