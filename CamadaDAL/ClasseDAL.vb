' Reads, saves and deletes rows of the Classe table, mapping its id and nome columns onto Classe
' objects. It follows the same pattern as the student layer, with one AcessoDados per operation,
' SQL built by concatenation, and the reader and connection closed in Finally. Deleting a class
' also deletes its students, and only Salva can report False.
Imports CamadaDTO
Imports MySql.Data.MySqlClient

Public Class ClasseDAL

    Public Function DeletaClasse(ByVal ClasseID As Integer) As Boolean
        Dim sql As String
        Dim acesso As New AcessoDados
        Try
            ' Students are removed before the class so no Alunos row is left pointing at a deleted
            ' class id. The two statements run separately, so if the second fails the students are
            ' already gone.
            sql = "Delete from Alunos where classeid= " & ClasseID
            acesso.ExecuteQuery(sql)

            acesso = New AcessoDados
            sql = "Delete from Classe where id= " & ClasseID
            acesso.ExecuteQuery(sql)

        Catch ex As Exception
            ' Rethrows the exception unchanged, so callers see the original error and stack trace.
            Throw
        End Try
        Return True
    End Function

    Public Function GetClasses() As List(Of Classe)

        Dim acesso As New AcessoDados
        Dim dr As SqlCeDataReader
        Dim listofClasse As New List(Of Classe)
        Dim sql As String = "Select * from Classe"
        dr = acesso.ExecuteAndGetReader(sql)
        Dim objClasse As Classe
        Try
            Do While dr.Read()
                objClasse = New Classe()
                objClasse.ClasseId = IIf(IsDBNull(dr("id")), 0, dr("id"))
                objClasse.NomeClasse = IIf(IsDBNull(dr("nome")), "", dr("nome"))
                listofClasse.Add(objClasse)
            Loop
        Finally
            dr.Close()
            acesso.CloseConn()
        End Try

        Return listofClasse
    End Function

    ''' <summary>
    ''' Returns Nothing when no row has this id; if several matched, the last one read wins.
    ''' </summary>
    Public Function GetClassePorId(ByVal Id As Integer) As Classe
        Dim cls As Classe = Nothing
        Dim acesso As New AcessoDados()
        Dim dr As SqlCeDataReader
        Dim sql As String = "Select * from Classe where id= " & Id
        dr = acesso.ExecuteAndGetReader(sql)
        Dim listaClasse As New ArrayList
        Try
            Do While dr.Read()
                cls = New Classe()
                cls.ClasseId = IIf(IsDBNull(dr("id")), 0, dr("id"))
                cls.NomeClasse = IIf(IsDBNull(dr("nome")), "", dr("nome"))
            Loop
        Finally
            dr.Close()
            acesso.CloseConn()
        End Try
        Return cls
    End Function

    Public Function Salva(ByVal cls As Classe) As Boolean
        Dim sql As String = String.Empty
        Dim acesso As New AcessoDados
        ' Acao 1 inserts and 2 updates by ClasseId. Any other value returns False without touching
        ' the database, while a database error is rethrown rather than turned into False.
        If cls.Acao = 1 Then
            sql = "Insert into Classe (nome) values( '" & MySqlHelper.EscapeString(cls.NomeClasse.Trim) & "')"
        ElseIf cls.Acao = 2 Then
            sql = "Update Classe set nome='" & MySqlHelper.EscapeString(cls.NomeClasse.Trim) & "' where id='" & MySqlHelper.EscapeString(If(cls.ClasseId, "")) & "'"
        Else
            Return False
        End If
        Try
            acesso.ExecuteQuery(sql)
        Catch ex As Exception
            Throw
        End Try

        Return True
    End Function

End Class
