Imports CamadaBLL
Imports CamadaDTO
Imports Xunit

<Collection("Banco")>
Public Class EnsaioTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo
    Private ReadOnly _ensaios As New EnsaioBLL
    Private ReadOnly _amostras As New EnsaioAmostraBLL

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>Saves as FormEnsaio does: the texts of its boxes and combos, the third incubation and reference left blank.</summary>
    Private Function Salva(numero As Integer, nome As String, data As Date) As Integer
        Return CInt(_ensaios.SalvarFormEnsaio(numero, nome, "L-07", data, "2", "1", "1", "5", "15", "30", "", "Zinco", "Fenol", "", "2,5", "10", "", "mg/L", "mg/L", "", "Maria", "A-1"))
    End Function

    <Fact>
    Public Sub EnsaioCriadoELido()
        Dim numero As Integer = Salva(0, "Efluente", New Date(2024, 3, 5, 14, 30, 0))
        Dim ens As Ensaio = _ensaios.GetEnsaioPorCodigo(numero)
        Assert.Equal("Efluente", ens.nome)
        Assert.Equal(New Date(2024, 3, 5), ens.dataEnsaio)
        Assert.Equal({2, 15, 30, 0}, {ens.numeroAmostras, ens.tempoIncubacao01, ens.tempoIncubacao02, ens.tempoIncubacao03})
        Assert.Equal("2,5", ens.concentracao01)
    End Sub

    <Fact>
    Public Sub EnsaioAlterado()
        Dim numero As Integer = Salva(0, "Efluente", New Date(2024, 3, 5))
        Assert.Equal(numero, Salva(numero, "Efluente B", New Date(2024, 3, 6)))
        Assert.Equal("Efluente B", _ensaios.GetEnsaioPorCodigo(numero).nome)
        Assert.Single(_ensaios.GetTodosEnsaios())
    End Sub

    <Fact>
    Public Sub EnsaioApagadoComAmostras()
        Dim numero As Integer = Salva(0, "Efluente", Date.Today)
        _amostras.SalvaEnsaioAmostraNova(numero, 1)
        _ensaios.DeletarEnsaio(numero)
        Assert.Null(_ensaios.GetEnsaioPorCodigo(numero))
        Assert.Empty(_amostras.GetEnsaioAmostrasPorEnsaio(numero))
    End Sub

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
    Public Sub AmostrasSalvasComoOFormEnvia()
        Dim numero As Integer = Salva(0, "E", Date.Today)
        For Each n As Integer In {1, 1, 2}
            _amostras.SalvaEnsaioAmostraNova(numero, n)
        Next
        ' A free series: pre-dilution "Livre", block 1 free boxes partly filled, the rest empty.
        _amostras.SalvarFormAmostras(numero, 1, "Rio", "AM-1", "Livre", "Livre", "1", "3", "100", "%", "", "50", "25", "12", "", "", "", "", "", "", "", "", "", "", "")
        _amostras.SalvarFormAmostras(numero, 2, "Poço", "AM-2", "Geométrica multiplo de 2", "16", "2", "4", "80", "mg/L", "turva", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
        _amostras.SalvaAtributoEnsaioAmostra(numero, 1, "localizacaoAmostras", "|B1|C1|D1|")
        Dim a As EnsaioAmostra = _amostras.GetEnsaioAmostrasPorCodigo(numero, 1)
        Assert.Equal({"1", "Livre", "|B1|C1|D1|"}, {a.preDiluicao, a.serieDiluicoes, a.localizacaoAmostra})
        Assert.Equal({3, 50, 25, 12, 0, 0}, {a.numeroDiluicoesBloco, a.livreB1, a.livreC1, a.livreD1, a.livreA4, a.livre2D4})
        Dim lista As List(Of EnsaioAmostra) = _amostras.GetEnsaioAmostrasPorEnsaio(numero)
        Assert.Equal({"AM-1", "AM-2"}, lista.Select(Function(x) x.Codigo))
        Assert.Equal({"16", "turva"}, {lista(1).preDiluicao, lista(1).observacoes})
    End Sub

    <Fact>
    Public Sub FichaBPLSalvaComDatas()
        Dim numero As Integer = Salva(0, "E", Date.Today)
        _amostras.SalvaEnsaioAmostraNova(numero, 1)
        ' FormBPL passes its DateTimePicker values, which carry the time of day.
        Dim dia As New Date(2024, 3, 5, 9, 41, 0)
        _amostras.SalvarFormBPL(numero, 1, "Rio", dia, dia.AddDays(1), "Ana", "4 °C", "turva", "7,2", "n.a.", "n.a.", "n.a.", "filtrada",
                                "V. fischeri", "B-9", dia.AddDays(-30), dia.AddDays(60), "-20 °C", "ZnSO4", "2,2 mg/L", dia.AddDays(-2),
                                "Fenol", "13 mg/L", dia.AddDays(-3), "K2Cr2O7", "1 mg/L", dia.AddDays(-4))
        Dim a As EnsaioAmostra = _amostras.GetEnsaioAmostrasPorCodigo(numero, 1)
        Assert.Equal({"Rio", "7,2", "n.a.", "filtrada", "2,2 mg/L"}, {a.identificacaoAmostra, a.valorPH, a.ajustePH, a.observacoesPreTratamento, a.concentracaoZinco})
        Assert.Equal({dia.Date, dia.Date.AddDays(1), dia.Date.AddDays(60), dia.Date.AddDays(-2), dia.Date.AddDays(-3), dia.Date.AddDays(-4)},
                     {a.dataColeta, a.dataEnsaio, a.dataValidade, a.dataPreparoZinco, a.dataPreparoFenol, a.dataPreparoCromo})
    End Sub

    <Fact>
    Public Sub LeiturasSalvasPorIncubacao()
        Dim numero As Integer = Salva(0, "E", Date.Today)
        Dim bll As New EnsaioAmostraResultadoBLL
        For Each t As String In {"T0", "T1", "T1"}
            bll.SalvaEnsaioResultadoNova(numero, t)
        Next
        ' FormManual stores "1,25" as "1.25" and block 2 wells as "2" & well.
        bll.SalvaAtributoEnsaioResultado(numero, "T1", "A2", "1.25")
        bll.SalvaAtributoEnsaioResultado(numero, "T1", "2C5", "873.4")
        bll.SalvaAtributoEnsaioResultado(numero, "T1", "alterados", ",,3,")
        Dim r As EnsaioAmostraResultado = bll.GetEnsaioAmostrasPorEnsaioIncubacao(numero, "T1")
        Assert.Equal({1.25, 873.4, 0}, {r.A2, r.b2C5, r.A3})
        Assert.Equal({numero.ToString(), "T1", ",,3,"}, {r.numeroEnsaio.ToString(), r.numeroIncubacao, r.alterados})
        Assert.Equal(2, bll.GetTodosEnsaioAmostras().Count)
    End Sub
End Class
