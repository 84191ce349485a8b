' Reads and writes rows of the Alunos table, mapping the classeid, id and nome columns onto Aluno
' objects. Each method creates its own AcessoDados and builds its SQL by concatenating the
' argument into the text. Writes go through ExecuteQuery, and reads walk the reader returned by
' ExecuteAndGetReader. The reading methods close the reader and then the connection in a Finally
' block, so the connection is released even if mapping a row throws. SalvaAluno picks insert or
' update from the object's Acao value.
Imports CamadaDTO
Imports MySql.Data.MySqlClient


Public Class AlunosDAL

    ''' <summary>
    ''' Returns True whenever ExecuteQuery returns without throwing, so an id with no matching row
    ''' still yields True.
    ''' </summary>
    Public Function DeletaAlunoPorId(ByVal _alunoId As Integer) As Boolean
        Dim sql As String = "Delete from Alunos where id=" & _alunoId
        Dim acesso As New AcessoDados()
        acesso.ExecuteQuery(sql)
        Return True
    End Function

    Public Function GetAlunos() As List(Of Aluno)

        Dim acesso As New AcessoDados()
        Dim dr As SqlCeDataReader
        Dim sql As String = ""
        sql = "Select * from Alunos"
        dr = acesso.ExecuteAndGetReader(sql)
        Dim listOfAlunos As New List(Of Aluno)
        Dim objAluno As Aluno
        Try
            Do While dr.Read
                objAluno = New Aluno
                ' A null column becomes 0 or an empty string, so callers never find DBNull on an
                ' Aluno property.
                objAluno.ClasseId = IIf(IsDBNull(dr("classeid")), 0, dr("classeid"))
                objAluno.AlunoId = IIf(IsDBNull(dr("id")), 0, dr("id"))
                objAluno.NomeAluno = IIf(IsDBNull(dr("nome")), "", dr("nome"))
                listOfAlunos.Add(objAluno)
            Loop
        Finally
            dr.Close()
            acesso.CloseConn()
        End Try

        Return listOfAlunos
    End Function

    Public Function GetAlunoPorId(ByVal alunoid As Integer) As Aluno

        Dim acesso As New AcessoDados()
        Dim dr As SqlCeDataReader
        Dim sql As String = ""
        ' Stays Nothing when no row has the id, and the method then returns Nothing; if several
        ' rows matched, the last one read would be returned.
        Dim objAluno As Aluno = Nothing
        sql = "Select * from Alunos where id= " & alunoid
        dr = acesso.ExecuteAndGetReader(sql)

        Try
            Do While dr.Read
                objAluno = New Aluno
                objAluno.ClasseId = IIf(IsDBNull(dr("classeid")), 0, dr("classeid"))
                objAluno.AlunoId = IIf(IsDBNull(dr("id")), 0, dr("id"))
                objAluno.NomeAluno = IIf(IsDBNull(dr("nome")), "", dr("nome"))
            Loop
        Finally
            dr.Close()
            acesso.CloseConn()
        End Try

        Return objAluno
    End Function

    Public Function GetAlunosPorClasse(ByVal classeid As Integer) As List(Of Aluno)

        Dim acesso As New AcessoDados()
        Dim dr As SqlCeDataReader
        Dim sql As String = ""
        ' A class with no students gives an empty list, not Nothing.
        sql = "Select * from Alunos where classeid= " & classeid
        dr = acesso.ExecuteAndGetReader(sql)
        Dim listOfAlunos As New List(Of Aluno)
        Dim objAluno As Aluno = Nothing
        Try
            Do While dr.Read
                objAluno = New Aluno
                objAluno.ClasseId = IIf(IsDBNull(dr("classeid")), 0, dr("classeid"))
                objAluno.AlunoId = IIf(IsDBNull(dr("id")), 0, dr("id"))
                objAluno.NomeAluno = IIf(IsDBNull(dr("nome")), "", dr("nome"))
                listOfAlunos.Add(objAluno)
            Loop
        Finally
            dr.Close()
            acesso.CloseConn()
        End Try

        Return listOfAlunos
    End Function


    Public Function SalvaAluno(ByVal _aluno As Aluno) As Boolean
        Dim sql As String = ""
        Dim acesso As New AcessoDados()

        ' Acao 1 inserts a row without an id column, and Acao 2 updates the row whose id equals
        ' AlunoId.
        If _aluno.Acao = 1 Then
            ' EscapeString keeps a name containing an apostrophe inside the quoted literal. The
            ' insert calls Trim on NomeAluno, while the update replaces Nothing with an empty
            ' string and does not trim.
            sql = "Insert into Alunos (nome,classeid) values( '" & MySqlHelper.EscapeString(_aluno.NomeAluno.Trim) & "', " & _aluno.ClasseId & ")"
        ElseIf _aluno.Acao = 2 Then
            sql = "Update Alunos set nome='" & MySqlHelper.EscapeString(If(_aluno.NomeAluno, "")) & "', classeid=" & _aluno.ClasseId & " where id=" & _aluno.AlunoId
        End If
        acesso.ExecuteQuery(sql)
        Return True
    End Function

End Class
