Imports CamadaBLL
Imports CamadaDTO
Imports Xunit

<Collection("Banco")>
Public Class EnsaioTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo
    Private ReadOnly _ensaios As New EnsaioBLL

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>Saves as FormEnsaio does: the texts of its boxes and combos, the third incubation and reference left blank.</summary>
    Private Function Salva(numero As Integer, nome As String, data As Date) As Integer
        Return CInt(_ensaios.SalvarFormEnsaio(numero, nome, "L-07", data, "2", "1", "1", "5", "15", "30", "", "Zinco", "Fenol", "", "2,5", "10", "", "mg/L", "mg/L", "", "Maria", "A-1"))
    End Function

    <Fact>
    Public Sub EnsaiosPorDataIncluemPrimeiroEUltimoDia()
        Dim a As Integer = Salva(0, "A", New Date(2024, 3, 5))
        Dim b As Integer = Salva(0, "B", New Date(2024, 3, 9, 23, 59, 0))
        Salva(0, "C", New Date(2024, 3, 10))
        _ensaios.SalvaAtributoEnsaio(b, "codigo", "EF-12")
        Dim lista As List(Of Ensaio) = _ensaios.GetEnsaiosPorData(New Date(2024, 3, 5, 10, 0, 0), New Date(2024, 3, 9, 8, 0, 0), "")
        Assert.Equal({a, b}, lista.Select(Function(e) e.numeroEnsaio))
        Assert.Equal(b, _ensaios.GetEnsaiosPorData(New Date(2024, 1, 1), New Date(2024, 12, 31), "F-1").Single().numeroEnsaio)
    End Sub

    <Fact>
    Public Sub AmostraAlteradaGuardaCodigoEIdentificacao()
        Dim numero As Integer = Salva(0, "A", New Date(2024, 3, 5))
        Dim amostras As New EnsaioAmostraBLL
        amostras.SalvaEnsaioAmostraNova(numero, 1)
        amostras.SalvaEnsaioAmostra(New EnsaioAmostra With {.Acao = 2, .numeroEnsaio = numero, .numeroEnsaioAmostra = 1, .Codigo = "R-2", .identificacaoAmostra = "Rio"})
        Dim lida As EnsaioAmostra = amostras.GetEnsaioAmostrasPorCodigo(numero, 1)
        Assert.Equal("R-2 Rio", lida.Codigo & " " & lida.identificacaoAmostra)
    End Sub
End Class
