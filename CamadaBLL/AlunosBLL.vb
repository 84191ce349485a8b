' Passes each student query, save and delete straight to a new AlunosDAL instance, so calls share
' no state and need no order.
Imports CamadaDTO
Imports CamadaDAL

Public Class AlunosBLL
    Function GetTodosAlunos() As List(Of Aluno)
        Dim dal As New AlunosDAL()
        Return dal.GetAlunos()
    End Function

    Function GetAlunosPorCodigo(_alunoId As Integer) As Aluno
        Dim dal As New AlunosDAL()
        Return dal.GetAlunoPorId(_alunoId)
    End Function

    ''' <summary>
    ''' With no declared return type, the DAL's result is returned as Object.
    ''' </summary>
    Function GetAlunosPorClasse(_classeId As Integer)
        Dim dal As New AlunosDAL()
        Return dal.GetAlunosPorClasse(_classeId)

    End Function

    Function SalvaAluno(_aluno As Aluno)
        Dim dal As New AlunosDAL()
        Return dal.SalvaAluno(_aluno)
    End Function

    Function DeletaAluno(_alunoId As Integer)
        Dim dal As New AlunosDAL()
        Return dal.DeletaAlunoPorId(_alunoId)
    End Function

End Class
