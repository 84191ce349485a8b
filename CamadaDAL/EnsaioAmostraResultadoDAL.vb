' Reads and writes rows of the ensaio_resultado table, and deletes from ensaio_amostra_resultado,
' by building SQL text and handing it to a new AcessoDados created in each method, so calls share
' no connection or state. Readers walk either an SqlCeDataReader or a single DataRow and copy
' columns into an EnsaioAmostraResultado, turning DBNull into 0 or an empty string. Writers find a
' row by the pair numeroEnsaio and numeroIncubacao. Single-column updates take the column name
' from the caller and pass it through NomeColuna, while values are embedded as quoted literals
' with their single quotes doubled.
Imports CamadaDTO
Imports System.Data.SqlServerCe

Public Class EnsaioAmostraResultadoDAL

    ''' <summary>
    ''' Removes every row matching both keys; the integers are joined in directly, so (3, 12) yields
    ''' "... where numeroIncubacao =12 and numeroEnsaio =3". It returns True once ExecuteQuery
    ''' returns, without reporting how many rows were removed.
    ''' </summary>
    Public Function DeletaEnsaioAmostraPorAmostra(numeroEnsaio As Integer, numeroIncubacao As Integer) As Boolean
        Dim query As String = "Delete from ensaio_amostra_resultado where numeroIncubacao =" & numeroIncubacao & " and numeroEnsaio =" & numeroEnsaio
        Dim Ac As New AcessoDados()
        Ac.ExecuteQuery(query)
        Return True
    End Function
    ''' <summary>
    ''' Removes all rows of the given numeroEnsaio, across every numeroIncubacao value.
    ''' </summary>
    Public Function DeletaEnsaioAmostraPorEnsaio(numeroEnsaio As Integer, numeroIncubacao As Integer) As Boolean
        Dim query As String = "Delete from ensaio_amostra_resultado where numeroEnsaio =" & numeroEnsaio
        Dim Ac As New AcessoDados()
        Ac.ExecuteQuery(query)
        Return True
    End Function
    ''' <summary>
    ''' Loads the whole table into a list with one object per row, in reader order. An empty table
    ''' gives an empty list, not Nothing.
    ''' </summary>
    Public Function GetEnsaioAmostras() As List(Of EnsaioAmostraResultado)
        Dim Ac As New AcessoDados
        Dim query As String = ""
        query = "Select * from ensaio_resultado"

        Dim dr As SqlCeDataReader
        dr = Ac.ExecuteAndGetReader(query)
        Dim list As New List(Of EnsaioAmostraResultado)
        Dim EnsaioAmostra As EnsaioAmostraResultado
        ' Each pass builds a fresh object, so the list entries never share an instance.
        Do While dr.Read()
            EnsaioAmostra = New EnsaioAmostraResultado

            ' IIf evaluates both branches, so dr(...) is read even when the column is null. The
            ' IsDBNull test only picks which value is stored: 0 for the numeric columns and "" for
            ' the text columns further down.
            EnsaioAmostra.numeroEnsaio = IIf(IsDBNull(dr("numeroEnsaio")), 0, dr("numeroEnsaio"))
            EnsaioAmostra.numeroIncubacao = IIf(IsDBNull(dr("numeroIncubacao")), 0, dr("numeroIncubacao"))
            EnsaioAmostra.A2 = IIf(IsDBNull(dr("A2")), 0, dr("A2"))
            EnsaioAmostra.A3 = IIf(IsDBNull(dr("A3")), 0, dr("A3"))
            EnsaioAmostra.B2 = IIf(IsDBNull(dr("B2")), 0, dr("B2"))
            EnsaioAmostra.B3 = IIf(IsDBNull(dr("B3")), 0, dr("B3"))
            EnsaioAmostra.C2 = IIf(IsDBNull(dr("C2")), 0, dr("C2"))
            EnsaioAmostra.C3 = IIf(IsDBNull(dr("C3")), 0, dr("C3"))
            EnsaioAmostra.D2 = IIf(IsDBNull(dr("D2")), 0, dr("D2"))
            EnsaioAmostra.D3 = IIf(IsDBNull(dr("D3")), 0, dr("D3"))
            EnsaioAmostra.A5 = IIf(IsDBNull(dr("A5")), 0, dr("A5"))
            EnsaioAmostra.A6 = IIf(IsDBNull(dr("A6")), 0, dr("A6"))
            EnsaioAmostra.B5 = IIf(IsDBNull(dr("B5")), 0, dr("B5"))
            EnsaioAmostra.B6 = IIf(IsDBNull(dr("B6")), 0, dr("B6"))
            EnsaioAmostra.C5 = IIf(IsDBNull(dr("C5")), 0, dr("C5"))
            EnsaioAmostra.C6 = IIf(IsDBNull(dr("C6")), 0, dr("C6"))
            EnsaioAmostra.D5 = IIf(IsDBNull(dr("D5")), 0, dr("D5"))
            EnsaioAmostra.D6 = IIf(IsDBNull(dr("D6")), 0, dr("D6"))
            ' Columns whose names begin with a digit, such as 2A2, are read by string index. A VB
            ' identifier can't start with a digit, so these columns are stored in the b-prefixed
            ' properties.
            EnsaioAmostra.b2A2 = IIf(IsDBNull(dr("2A2")), 0, dr("2A2"))
            EnsaioAmostra.b2A3 = IIf(IsDBNull(dr("2A3")), 0, dr("2A3"))
            EnsaioAmostra.b2B2 = IIf(IsDBNull(dr("2B2")), 0, dr("2B2"))
            EnsaioAmostra.b2B3 = IIf(IsDBNull(dr("2B3")), 0, dr("2B3"))
            EnsaioAmostra.b2C2 = IIf(IsDBNull(dr("2C2")), 0, dr("2C2"))
            EnsaioAmostra.b2C3 = IIf(IsDBNull(dr("2C3")), 0, dr("2C3"))
            EnsaioAmostra.b2D2 = IIf(IsDBNull(dr("2D2")), 0, dr("2D2"))
            EnsaioAmostra.b2D3 = IIf(IsDBNull(dr("2D3")), 0, dr("2D3"))
            EnsaioAmostra.b2A5 = IIf(IsDBNull(dr("2A5")), 0, dr("2A5"))
            EnsaioAmostra.b2A6 = IIf(IsDBNull(dr("2A6")), 0, dr("2A6"))
            EnsaioAmostra.b2B5 = IIf(IsDBNull(dr("2B5")), 0, dr("2B5"))
            EnsaioAmostra.b2B6 = IIf(IsDBNull(dr("2B6")), 0, dr("2B6"))
            EnsaioAmostra.b2C5 = IIf(IsDBNull(dr("2C5")), 0, dr("2C5"))
            EnsaioAmostra.b2C6 = IIf(IsDBNull(dr("2C6")), 0, dr("2C6"))
            EnsaioAmostra.b2D5 = IIf(IsDBNull(dr("2D5")), 0, dr("2D5"))
            EnsaioAmostra.b2D6 = IIf(IsDBNull(dr("2D6")), 0, dr("2D6"))

            ' Text columns default to an empty string rather than 0.
            EnsaioAmostra.alterados = IIf(IsDBNull(dr("alterados")), "", dr("alterados"))
            EnsaioAmostra.posicaoGrafico = IIf(IsDBNull(dr("posicaoGrafico")), "", dr("posicaoGrafico"))

            list.Add(EnsaioAmostra)
        Loop
        ' The reader is closed only after the loop has consumed every row; the list is complete
        ' before it is returned.
        dr.Close()
        Return list
    End Function
    ''' <summary>
    ''' Fetches one row by both keys through ExecuteAndGetRow and maps every column the same way
    ''' GetEnsaioAmostras does. numeroIncubacao arrives as a string, so its quotes are doubled. For
    ''' example, (4, "A'1") gives numeroEnsaio= '4' and numeroIncubacao= 'A''1'.
    ''' </summary>
    Public Function GetEnsaioAmostrasPorEnsaioIncubacao(numeroEnsaio As Integer, numeroIncubacao As String)
        Dim Ac As New AcessoDados
        Dim query As String = ""
        query = "Select * from ensaio_resultado  where numeroEnsaio= '" & numeroEnsaio & "' and numeroIncubacao= '" & Replace(numeroIncubacao, "'", "''") & "'"

        Dim dr As DataRow
        dr = Ac.ExecuteAndGetRow(query)

        Dim EnsaioAmostra As New EnsaioAmostraResultado
        EnsaioAmostra.numeroEnsaio = IIf(IsDBNull(dr("numeroEnsaio")), 0, dr("numeroEnsaio"))
        EnsaioAmostra.numeroIncubacao = IIf(IsDBNull(dr("numeroIncubacao")), 0, dr("numeroIncubacao"))
        EnsaioAmostra.A2 = IIf(IsDBNull(dr("A2")), 0, dr("A2"))
        EnsaioAmostra.A3 = IIf(IsDBNull(dr("A3")), 0, dr("A3"))
        EnsaioAmostra.B2 = IIf(IsDBNull(dr("B2")), 0, dr("B2"))
        EnsaioAmostra.B3 = IIf(IsDBNull(dr("B3")), 0, dr("B3"))
        EnsaioAmostra.C2 = IIf(IsDBNull(dr("C2")), 0, dr("C2"))
        EnsaioAmostra.C3 = IIf(IsDBNull(dr("C3")), 0, dr("C3"))
        EnsaioAmostra.D2 = IIf(IsDBNull(dr("D2")), 0, dr("D2"))
        EnsaioAmostra.D3 = IIf(IsDBNull(dr("D3")), 0, dr("D3"))
        EnsaioAmostra.A5 = IIf(IsDBNull(dr("A5")), 0, dr("A5"))
        EnsaioAmostra.A6 = IIf(IsDBNull(dr("A6")), 0, dr("A6"))
        EnsaioAmostra.B5 = IIf(IsDBNull(dr("B5")), 0, dr("B5"))
        EnsaioAmostra.B6 = IIf(IsDBNull(dr("B6")), 0, dr("B6"))
        EnsaioAmostra.C5 = IIf(IsDBNull(dr("C5")), 0, dr("C5"))
        EnsaioAmostra.C6 = IIf(IsDBNull(dr("C6")), 0, dr("C6"))
        EnsaioAmostra.D5 = IIf(IsDBNull(dr("D5")), 0, dr("D5"))
        EnsaioAmostra.D6 = IIf(IsDBNull(dr("D6")), 0, dr("D6"))
        EnsaioAmostra.b2A2 = IIf(IsDBNull(dr("2A2")), 0, dr("2A2"))
        EnsaioAmostra.b2A3 = IIf(IsDBNull(dr("2A3")), 0, dr("2A3"))
        EnsaioAmostra.b2B2 = IIf(IsDBNull(dr("2B2")), 0, dr("2B2"))
        EnsaioAmostra.b2B3 = IIf(IsDBNull(dr("2B3")), 0, dr("2B3"))
        EnsaioAmostra.b2C2 = IIf(IsDBNull(dr("2C2")), 0, dr("2C2"))
        EnsaioAmostra.b2C3 = IIf(IsDBNull(dr("2C3")), 0, dr("2C3"))
        EnsaioAmostra.b2D2 = IIf(IsDBNull(dr("2D2")), 0, dr("2D2"))
        EnsaioAmostra.b2D3 = IIf(IsDBNull(dr("2D3")), 0, dr("2D3"))
        EnsaioAmostra.b2A5 = IIf(IsDBNull(dr("2A5")), 0, dr("2A5"))
        EnsaioAmostra.b2A6 = IIf(IsDBNull(dr("2A6")), 0, dr("2A6"))
        EnsaioAmostra.b2B5 = IIf(IsDBNull(dr("2B5")), 0, dr("2B5"))
        EnsaioAmostra.b2B6 = IIf(IsDBNull(dr("2B6")), 0, dr("2B6"))
        EnsaioAmostra.b2C5 = IIf(IsDBNull(dr("2C5")), 0, dr("2C5"))
        EnsaioAmostra.b2C6 = IIf(IsDBNull(dr("2C6")), 0, dr("2C6"))
        EnsaioAmostra.b2D5 = IIf(IsDBNull(dr("2D5")), 0, dr("2D5"))
        EnsaioAmostra.b2D6 = IIf(IsDBNull(dr("2D6")), 0, dr("2D6"))
        EnsaioAmostra.alterados = IIf(IsDBNull(dr("alterados")), "", dr("alterados"))
        EnsaioAmostra.posicaoGrafico = IIf(IsDBNull(dr("posicaoGrafico")), "", dr("posicaoGrafico"))

        Return EnsaioAmostra
    End Function
    ''' <summary>
    ''' Queries by numeroIncubacao alone and returns Nothing when no row matches. Each matching row
    ''' replaces the previous object, so the value returned comes from the last row read. Only
    ''' numeroEnsaio, numeroIncubacao and A2 are filled.
    ''' </summary>
    Public Function GetEnsaioAmostraPorAmostra(EnsaioAmostraid As Integer) As EnsaioAmostraResultado
        Dim Ac As New AcessoDados
        Dim query As String = ""

        Dim dr As SqlCeDataReader
        Dim EnsaioAmostra As EnsaioAmostraResultado = Nothing
        query = "Select * from ensaio_resultado where numeroIncubacao= " & EnsaioAmostraid
        dr = Ac.ExecuteAndGetReader(query)
        Do While dr.Read()
            EnsaioAmostra = New EnsaioAmostraResultado
            EnsaioAmostra.numeroEnsaio = IIf(IsDBNull(dr("numeroEnsaio")), 0, dr("numeroEnsaio"))
            EnsaioAmostra.numeroIncubacao = IIf(IsDBNull(dr("numeroIncubacao")), 0, dr("numeroIncubacao"))
            EnsaioAmostra.A2 = IIf(IsDBNull(dr("A2")), 0, dr("A2"))
        Loop
        dr.Close()

        Return EnsaioAmostra
    End Function
    ''' <summary>
    ''' Lists the rows for one numeroEnsaio and fills only the two keys plus A2, which here is read
    ''' from the codigo column, with "" when it is null.
    ''' </summary>
    Public Function GetEnsaioAmostrasPorEnsaio(numeroEnsaio As Integer) As List(Of EnsaioAmostraResultado)
        Dim Ac As New AcessoDados
        Dim query As String = ""
        query = "Select * from ensaio_resultado where numeroEnsaio= " & numeroEnsaio

        Dim dr As SqlCeDataReader
        dr = Ac.ExecuteAndGetReader(query)
        Dim list As New List(Of EnsaioAmostraResultado)
        Dim EnsaioAmostra As EnsaioAmostraResultado = Nothing
        ' The Finally block closes the reader even when mapping a row throws, so the reader is
        ' released on both paths.
        Try
            Do While dr.Read()
                EnsaioAmostra = New EnsaioAmostraResultado
                EnsaioAmostra.numeroEnsaio = IIf(IsDBNull(dr("numeroEnsaio")), 0, dr("numeroEnsaio"))
                EnsaioAmostra.numeroIncubacao = IIf(IsDBNull(dr("numeroIncubacao")), 0, dr("numeroIncubacao"))
                EnsaioAmostra.A2 = IIf(IsDBNull(dr("codigo")), "", dr("codigo"))
                list.Add(EnsaioAmostra)
            Loop
        Finally
            dr.Close()
        End Try

        Return list
    End Function
    ''' <summary>
    ''' Updates one column, named by atributo, in the row identified by the object's two keys.
    ''' NomeColuna brackets the name, so "2A3" becomes [2A3], which a name starting with a digit
    ''' needs. valorAtributo is written as a quoted literal, so 1'5 is stored via '1''5'.
    ''' </summary>
    Public Function SalvaAtributo(_EnsaioAmostra As EnsaioAmostraResultado, atributo As String, valorAtributo As String) As Boolean
        Dim query As String = ""
        Dim Ac As New AcessoDados
        query = "Update ensaio_resultado set " & NomeColuna(atributo) & " ='" & Replace(valorAtributo, "'", "''") & "' where numeroIncubacao = '" & Replace(_EnsaioAmostra.numeroIncubacao, "'", "''") & "' and numeroEnsaio = '" & _EnsaioAmostra.numeroEnsaio & "'"
        Ac.ExecuteQuery(query)
        Return True
    End Function

    ''' <summary>
    ''' Performs the same single-column update as SalvaAtributo, but takes both keys as integers.
    ''' These are quoted without escaping because their digits contain no quote.
    ''' </summary>
    Public Function SalvaAtributoEnsaioAmostra(numeroEnsaio As Integer, numeroIncubacao As Integer, campo As String, valor As String) As Boolean
        Dim query As String = ""
        Dim Ac As New AcessoDados
        query = "Update ensaio_resultado set " & NomeColuna(campo) & " ='" & Replace(valor, "'", "''") & "'  where numeroEnsaio= '" & numeroEnsaio & "' and numeroIncubacao= '" & numeroIncubacao & "'"
        Ac.ExecuteQuery(query)

        Return True
    End Function

    ''' <summary>
    ''' Acao picks the statement. With 1, it inserts a row holding only the two keys and leaves the
    ''' result columns to later attribute updates. With 2, it rewrites numeroEnsaio on every row
    ''' that has this numeroIncubacao.
    ''' </summary>
    Public Function SalvaEnsaioAmostra(_EnsaioAmostra As EnsaioAmostraResultado) As Boolean
        Dim query As String = ""
        Dim Ac As New AcessoDados
        Select Case _EnsaioAmostra.Acao
            Case 1
                query = "Insert into ensaio_resultado (numeroEnsaio, numeroIncubacao) values( '" & _EnsaioAmostra.numeroEnsaio & "', '" & Replace(_EnsaioAmostra.numeroIncubacao, "'", "''") & "')"
            Case 2
                query = "Update ensaio_resultado set " & "numeroEnsaio='" & _EnsaioAmostra.numeroEnsaio & "' where numeroIncubacao = '" & Replace(_EnsaioAmostra.numeroIncubacao, "'", "''") & "'"

        End Select
        Ac.ExecuteQuery(query)
        Return True
    End Function
    ''' <summary>
    ''' Same update as SalvaAtributoEnsaioAmostra, but for a string numeroIncubacao, whose quotes
    ''' are doubled before it is embedded.
    ''' </summary>
    Public Function SalvaAtributoEnsaioResultado(numeroEnsaio As Integer, numeroIncubacao As String, campo As String, valor As String) As Boolean
        Dim query As String = ""
        Dim Ac As New AcessoDados
        query = "Update ensaio_resultado set " & NomeColuna(campo) & " ='" & Replace(valor, "'", "''") & "'  where numeroEnsaio= '" & numeroEnsaio & "' and numeroIncubacao = '" & Replace(numeroIncubacao, "'", "''") & "'"
        Ac.ExecuteQuery(query)
        Return True
    End Function
    ''' <summary>
    ''' Makes sure a row exists for the key pair. VerificaExiste runs the Select first, and the
    ''' query is swapped for an Insert of the bare keys only when no match is reported. Repeated
    ''' calls with the same pair therefore add at most one row.
    ''' </summary>
    Public Function SalvaEnsaioResultadoNova(numeroEnsaio As Integer, numeroIncubacao As String) As Boolean
        Dim query As String = ""
        Dim existe As Boolean = True
        Dim Ac As New AcessoDados
        query = " Select * from ensaio_resultado where numeroEnsaio= '" & numeroEnsaio & "' and numeroIncubacao = '" & Replace(numeroIncubacao, "'", "''") & "'"
        existe = Ac.VerificaExiste(query)
        If Not existe Then
            query = "Insert into ensaio_resultado (numeroEnsaio, numeroIncubacao) values( '" & numeroEnsaio & " ', '" & Replace(numeroIncubacao, "'", "''") & "')"
        End If

        Ac.ExecuteQuery(query)

        Return True
    End Function

    ''' <summary>
    ''' Turns a caller-supplied name into a bracketed identifier and doubles any closing bracket, so
    ''' the name can't end the quoting early: "A2" gives [A2], and "x]y" gives [x]]y]. It does not
    ''' check that the column exists.
    ''' </summary>
    Private Shared Function NomeColuna(nome As String) As String
        Return "[" & Replace(nome, "]", "]]") & "]"
    End Function

End Class
