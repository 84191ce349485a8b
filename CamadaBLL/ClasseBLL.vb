' Forwards each class lookup, save and delete to a fresh ClasseDal, keeping no state between
' calls.
Imports CamadaDTO
Imports CamadaDAL

Public Class ClasseBLL
    Function GetTodasClasses() As List(Of Classe)
        Dim dal As New ClasseDal()
        Return dal.GetClasses
    End Function

    Function GetClassePorCodigo(_CodigoClasse As Integer) As Classe
        Dim dal As New ClasseDal()
        Return dal.GetClassePorId(_CodigoClasse)
    End Function

    ''' <summary>
    ''' Without a declared return type, the DAL result reaches callers as Object.
    ''' </summary>
    Function Salvar(cls As Classe)
        Dim dal As New ClasseDal()
        Return dal.Salva(cls)
    End Function

    Function DeletarClasse(_CodigoClasse As Integer)
        Dim dal As New ClasseDal()
        Return dal.DeletaClasse(_CodigoClasse)
    End Function
End Class
