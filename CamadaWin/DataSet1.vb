''' <summary>
''' The report data: ten tables of text columns that FormResultados.pegaResultados fills by index
''' and the report forms bind by table name.
''' </summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Public Sub New()
        Dim resultado As String = "Concentracao,FD,ict,inibicao,inibicaoMedia,posicoes,resultados,resultadosFinal,valido"
        Dim tabelas(,) As String = {
            {"DataGridResultado", resultado},
            {"DataTable1", "ABNT,AmostraCodigo,CE20,CE50,Concentracao,Correcao01,Correcao02,DataRealizacao,Diferenca,DiferencaValida,EnsaioCodigo,FKT,Ft,Inclinacao,Intercepcao,N_diluicoes,Observacao,PreDiluicao,Tecnico,TempoIncubacao,TipoEnsaio,TipodeSerie,Unidade,ampola,limite,lote"},
            {"Grafico01", "X,Y"},
            {"Grafico02", "X,Y"},
            {"DadosInvisiveis", "Concentracao,Gama,GamaRegLinear,InibicaoPerc,LogConc,LogGama"},
            {"DataGridResultadoref01", resultado},
            {"DataGridResultadoref02", resultado},
            {"DataGridResultadoref03", resultado},
            {"DataTableCES", "CEs,Valor"},
            {"DataTable2", "identificacaoAmostra,dataColeta,dataEnsaio,responsavelColeta,armazenamento,caracteristicas,valorPH,ajustePH,valorSalinidade,ajusteSalinidade,observacoesPreTratamento,bacteriaNome,bacteriaNumeroLote,dataLote,dataValidade,bacteriaCondicoesArmazenamento,solucaoZinco,concentracaoZinco,dataPreparoZinco,solucaoFenol,concentracaoFenol,dataPreparoFenol,solucaoCromo,concentracaoCromo,dataPreparoCromo"}}
        For i = 0 To tabelas.GetUpperBound(0)
            Dim tabela As DataTable = Tables.Add(tabelas(i, 0))
            For Each coluna As String In tabelas(i, 1).Split(","c)
                tabela.Columns.Add(coluna)
            Next
        Next
    End Sub
End Class
