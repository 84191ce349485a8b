Imports System.Windows.Forms
Imports CamadaBLL
Imports CamadaWin
Imports Xunit

''' <summary>
''' Results of a sample (FormResultados), its dialogs, charts and reports. Expected numbers were worked
''' out apart from the program: FKT = mean of the control's T1/T0 (3 decimals), inhibition = (T0·FKT − T1)
''' / (T0·FKT), gamma = I/(100 − I) of the pair's mean, CE from the least-squares line of log gamma on
''' log concentration (100 % over 8,88, 4,44, 2,22 and 1,11 for FD 8, 4, 2 and 1).
''' </summary>
<Collection("Banco")>
Public Class ResultadosTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo
    ' Sample 01 on block 1 with 4 dilutions: control A2/A3, then FD 8, 4, 2, 1 in B, C, D and A5/A6.
    Private Const Pocos As String = "A2 A3 B2 B3 C2 C3 D2 D3 A5 A6"
    Private Const T0 As String = "1000 1010 990 1005 1000 995 1010 1000 990 1000"
    Private Const T1 As String = "950 955 845 860 711 710 525 525 280 285"

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>
    ''' "Novo" and FormEnsaio (the incubation times given), the sample panels filled up to the one wanted,
    ''' "Ensaio Manual", the readings stored as FormManual stores them, then "Resultados" on the panel.
    ''' </summary>
    Private Shared Function Resultados(pocos As String, t0 As String, t1 As String, Optional amostra As Integer = 1, Optional bloco As Integer = 1,
                                       Optional referencias As Integer = 0, Optional incubacoes As String = "5 15") As FormResultados
        ' No message box is expected on the way (one would stop a user).
        Assert.Empty(Mensagens(Sub()
                               Geral.tecnicoLogado = "Administrador"
                               Geral.Show()
                               Geral.ToolStripButton3.PerformClick()
                               Dim ensaio As FormEnsaio = Geral.frmchild3
                               ensaio.TextBoxNomeEnsaio.Text = "Efluente"
                               ensaio.ComboBoxNumeroAmostra.Text = amostra.ToString()
                               ensaio.ComboBoxNumeroBlocos.Text = bloco.ToString()
                               ensaio.ComboBoxReferenciasPorBloco.Text = referencias.ToString()
                               ensaio.ComboBoxReferencia01.Text = "Sulfato de zinco"
                               ensaio.TextBoxConcentracao01.Text = "2,2"
                               ensaio.ComboBox1aIncubacao.Text = incubacoes.Split(" "c)(0)
                               ensaio.ComboBox2aIncubacao.Text = incubacoes.Split(" "c)(1)
                               ensaio.ButtonSalvaContinua.PerformClick()
                               ' A user fills the samples in order: leaving one saves it.
                               Dim painel As Form = Nothing
                               For n As Integer = 1 To amostra
                                   Geral.frmchild4.ListBox1.SelectedIndex = n - 1
                                   painel = If(n = 1, CType(Geral.frmchild4.frmchildAmostra01, Form), Geral.frmchild4.frmchildAmostra02)
                                   Campo(painel, "ComboBoxNumeroDoBloco").Text = If(n = amostra, bloco, 1).ToString()
                                   GetType(ComboBox).GetMethod("OnDropDownClosed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Campo(painel, "ComboBoxNumeroDoBloco"), {EventArgs.Empty})
                                   Campo(painel, "ComboBoxNumeroDiluicaoBloco").Text = "4"
                                   Campo(painel, "TextBoxIdentificacaoAmostra").Text = "Rio"
                                   Campo(painel, "TextBoxConcentracao").Text = "100"
                                   Campo(painel, "ComboBoxUnidade").Text = "%"
                               Next
                               CType(Campo(painel, "Button4"), Button).PerformClick()
                               CamadaWin.My.MyProject.Forms.FormManual.Close()
                               Leituras("T0", pocos, t0)
                               Leituras("T1", pocos, t1)
                               Call New EnsaioBLL().SalvaAtributoEnsaio(Geral.numeroEnsaio, "tipoEnsaio", "Manual")
                               CType(Campo(painel, "Button5"), Button).PerformClick()
                               End Sub))
        Return CamadaWin.My.MyProject.Forms.FormResultados
    End Function

    Private Shared Sub Leituras(incubacao As String, pocos As String, valores As String)
        Dim v As String() = valores.Split(" "c)
        Dim p As String() = pocos.Split(" "c)
        For i As Integer = 0 To p.Length - 1
            Call New EnsaioAmostraResultadoBLL().SalvaAtributoEnsaioResultado(Geral.numeroEnsaio, incubacao, p(i), v(i))
        Next
    End Sub

    ''' <summary>Row i of a grid as text: its cells from the first to the last given.</summary>
    Private Shared Function Linha(grade As DataGridView, i As Integer, de As Integer, ate As Integer) As String
        Return String.Join(" ", Enumerable.Range(de, ate - de + 1).Select(Function(c) Convert.ToString(grade.Rows(i).Cells(c).Value)))
    End Function

    ''' <summary>Types a reading into a grid cell and leaves it, as a user does.</summary>
    Private Shared Sub Corrige(grade As DataGridView, linha As Integer, coluna As Integer, valor As String)
        grade.CurrentCell = grade.Rows(linha).Cells(coluna)
        grade.BeginEdit(True)
        grade.EditingControl.Text = valor
        grade.CurrentCell = grade.Rows(linha + 1).Cells(coluna)
    End Sub

    Private Shared Function Sumario(r As FormResultados) As String
        Return String.Join(" ", r.TextBoxCorrecao01.Text, r.TextBoxCorrecao02.Text, r.TextBoxFKT.Text, r.TextBoxCE20.Text, r.TextBoxCE50.Text, r.TextBoxABNT.Text, r.TextBoxFT.Text)
    End Function

    <Fact>
    Public Sub ResultadosCalculadosECorrecaoNaGradeGravadaERecalculada()
        NaTela(Sub()
                   Dim r As FormResultados = Resultados(Pocos, T0, T1)
                   Assert.True(r.Visible)
                   Assert.Equal("0,95 0,946 0,948 19,48 50,42 Válido 8", Sumario(r))
                   Assert.Equal("Rio 100 %", r.TextBoxIdentificacaoAmostra.Text & " " & r.TextBoxConcentracao.Text & " " & r.ComboBoxUnidade.Text)
                   ' Concentration, FD, well, T0, T1, ICT, inhibition, mean, deviation, gamma.
                   Assert.Equal("11,2613 8 B2 990 845 938,52 10,0 9,85 0,1153 0,109", Linha(r.DataGridView1, 2, 0, 9))
                   Assert.Equal("90,0901 1 A5 990 280 938,52 70,2 70,05 0,1145 2,339", Linha(r.DataGridView1, 8, 0, 9))
                   Assert.Equal("Sim", r.DataGridView1.Rows(9).Cells(8).Value)
                   ' The line of log gamma on log concentration gives back, at FD 8, 10,11 % and a gamma of 0,113.
                   Assert.Equal("10,11 0,113", FormatNumber(r.DataGridView1.Rows(2).Cells(13).Value, 2) & " " & FormatNumber(r.DataGridView1.Rows(2).Cells(14).Value, 3))

                   Corrige(r.DataGridView1, 2, 4, "800")
                   Dim lido As CamadaDTO.EnsaioAmostraResultado = New EnsaioAmostraResultadoBLL().GetEnsaioAmostrasPorEnsaioIncubacao(Geral.numeroEnsaio, "T1")
                   Assert.Equal({800.0, 860}, {lido.B2, lido.B3})
                   Assert.Contains(",B2,", lido.alterados)
                   r.Button8.PerformClick()
                   Assert.Equal("B2 990 800 938,52 14,8 12,25 2,5127 0,140", Linha(r.DataGridView1, 2, 2, 9))
                   Assert.Equal("0,95 0,946 0,948 17,87 49,95 Válido 8", Sumario(r))
                   Assert.True(r.DataGridView1.Rows(2).Cells(4).Style.Font.Italic)
               End Sub)
    End Sub

    <Fact>
    Public Sub ObservacaoConcentracaoEPreDiluicaoGravadasERecalculadas()
        NaTela(Sub()
                   Dim r As FormResultados = Resultados(Pocos, T0, T1)
                   Dim amostras As New EnsaioAmostraBLL
                   r.Button1.PerformClick()
                   Dim obs As FormObservcao = CamadaWin.My.MyProject.Forms.FormObservcao
                   obs.TextBox1.Text = "turva, filtrada"
                   obs.Button1.PerformClick()
                   Assert.Equal("turva, filtrada", amostras.GetEnsaioAmostrasPorCodigo(Geral.numeroEnsaio, 1).observacoes)
                   r.Button1.PerformClick()
                   Assert.Equal("turva, filtrada", CamadaWin.My.MyProject.Forms.FormObservcao.TextBox1.Text)
                   CamadaWin.My.MyProject.Forms.FormObservcao.Close()

                   ' A decimal concentration, typed with a point as the dialog lets through.
                   r.Button4.PerformClick()
                   Dim conc As FormAlteraConc = CamadaWin.My.MyProject.Forms.FormAlteraConc
                   conc.TextBoxResultado.Text = "12.5"
                   conc.ButtonSalvar.PerformClick()
                   Assert.Equal("12,5", amostras.GetEnsaioAmostrasPorCodigo(Geral.numeroEnsaio, 1).concentracao)
                   Assert.Equal("1,4077 8", Linha(r.DataGridView1, 2, 0, 1))
                   Assert.Equal("2,44 6,30", r.TextBoxCE20.Text & " " & r.TextBoxCE50.Text)

                   r.Button5.PerformClick()
                   Dim dil As FormAlteraDil = CamadaWin.My.MyProject.Forms.FormAlteraDil
                   dil.ComboBoxPreDiluicao.Text = "2"
                   dil.ButtonSalvar.PerformClick()
                   Assert.Equal("2", amostras.GetEnsaioAmostrasPorCodigo(Geral.numeroEnsaio, 1).preDiluicao)
                   Assert.Equal({"16", "8", "4", "2"}, {2, 4, 6, 8}.Select(Function(i) r.DataGridView1.Rows(i).Cells(1).Value.ToString()))
                   Assert.Equal("0,7735", r.DataGridView1.Rows(2).Cells(0).Value)

                   ' The concentration cleared: each pair keeps its own factor, with no concentration, in both series.
                   r.Button4.PerformClick()
                   conc = CamadaWin.My.MyProject.Forms.FormAlteraConc
                   conc.TextBoxResultado.Text = ""
                   conc.ButtonSalvar.PerformClick()
                   Assert.Equal({" 16", " 8", " 4", " 2"}, {2, 4, 6, 8}.Select(Function(i) Linha(r.DataGridView1, i, 0, 1)))
                   amostras.SalvaAtributoEnsaioAmostra(Geral.numeroEnsaio, 1, "serieDiluicoes", "Geométrica multiplo de 1,5")
                   r.Button8.PerformClick()
                   Assert.Equal({" 6", " 4", " 3", " 2"}, {2, 4, 6, 8}.Select(Function(i) Linha(r.DataGridView1, i, 0, 1)))
               End Sub)
    End Sub

    <Fact>
    Public Sub GraficoEGraficosERelatoriosRecebemOsDadosCalculados()
        NaTela(Sub()
                   Dim r As FormResultados = Resultados(Pocos, T0, T1)
                   r.Button9.PerformClick()
                   Dim ce As FormResultadosGrafico = CamadaWin.My.MyProject.Forms.FormResultadosGrafico
                   Assert.Equal({"50,42", "19,48"}, {ce.TextBoxCE50.Text, ce.TextBoxCE20.Text})
                   Assert.Equal(7, ce.DataGridView2.Rows.Count)

                   r.ButtonGraficos.PerformClick()
                   Dim fontes = CamadaWin.My.MyProject.Forms.FormGraficos.ReportViewer1.LocalReport.DataSources
                   Assert.Equal("11,2613 9,85", Fonte(fontes, "DataSetGrafico01", 0, "X", "Y"))
                   Assert.Equal("90,0901 2,339", Fonte(fontes, "DataSetGrafico02", 3, "X", "Y"))
                   Assert.Equal("50,42 0,948", Fonte(fontes, "DataSet1", 0, "CE50", "FKT"))

                   r.Button6.PerformClick()
                   fontes = CamadaWin.My.MyProject.Forms.FormRelatorio.ReportViewer1.LocalReport.DataSources
                   Assert.Equal("B2 10,0", Fonte(fontes, "DataSetResultadosTabela", 2, "posicoes", "inibicao"))
                   Assert.Equal("50 50,42", Fonte(fontes, "DataSetCES", 3, "CEs", "Valor"))
                   Assert.Equal("Rio Efluente", Fonte(fontes, "DataSet2", 0, "identificacaoAmostra") & " " & Fonte(fontes, "DataSet1", 0, "EnsaioCodigo"))

                   r.Button12.PerformClick()
                   fontes = CamadaWin.My.MyProject.Forms.FormRelatorio2.ReportViewer1.LocalReport.DataSources
                   Assert.Equal("A6 69,9", Fonte(fontes, "DataSetResultadosTabela", 9, "posicoes", "inibicao"))
                   Assert.Equal("80 130,55", Fonte(fontes, "DataSetCES", 6, "CEs", "Valor"))
               End Sub)
    End Sub

    ''' <summary>Columns of row i of the report data source with that name, as the viewer gets them.</summary>
    Private Shared Function Fonte(fontes As List(Of Microsoft.Reporting.WinForms.ReportDataSource), nome As String, i As Integer, ParamArray colunas() As String) As String
        Dim lista As BindingSource = fontes.Single(Function(f) f.Name = nome).Value
        Return String.Join(" ", colunas.Select(Function(c) CType(lista(i), DataRowView)(c)))
    End Function

    <Fact>
    Public Sub ValidadeABNTPeloFatorDeCorrecaoEDuplicataPeloDesvio()
        NaTela(Sub()
                   ' B2 inhibited 10,0 %, B3 17,1 %: half the difference is over 3,01.
                   Dim r As FormResultados = Resultados(Pocos, T0, "950 955 845 790 711 710 525 525 280 285")
                   Assert.Equal({"3,5583", "Não", "Sim"}, {2, 3, 5}.Select(Function(i) r.DataGridView1.Rows(i).Cells(8).Value.ToString()))
                   Assert.Equal("0,948 Válido", r.TextBoxFKT.Text & " " & r.TextBoxABNT.Text)
                   ' Control at 55 %, 185 % and 60 % of T0: the factor must lie between 0,59 and 1,81.
                   Leituras("T1", "A2 A3", "550 560")
                   r.Button8.PerformClick()
                   Assert.Equal({"0,552", "Não Válido", "Não Válido"}, {r.TextBoxFKT.Text, r.TextBoxABNT.Text, r.TextBoxLimite.Text})
                   Leituras("T1", "A2 A3", "1850 1868")
                   r.Button8.PerformClick()
                   Assert.Equal("1,85 Não Válido", r.TextBoxFKT.Text & " " & r.TextBoxABNT.Text)
                   Leituras("T1", "A2 A3", "600 606")
                   r.Button8.PerformClick()
                   Assert.Equal("0,6 Válido", r.TextBoxFKT.Text & " " & r.TextBoxABNT.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SemCEQuandoNenhumaDiluicaoChegaAJanelaDeGama()
        NaTela(Sub()
                   ' Inhibitions of about 5 %: gamma below 0,1 everywhere, so no point for the line.
                   Dim r As FormResultados = Resultados(Pocos, T0, "950 955 890 905 900 895 910 900 890 900")
                   Assert.Equal("5,2 5,0 5,09 0,054", Linha(r.DataGridView1, 2, 6, 6) & " " & Linha(r.DataGridView1, 3, 6, 6) & " " & Linha(r.DataGridView1, 2, 7, 7) & " " & Linha(r.DataGridView1, 2, 9, 9))
                   Assert.Equal("NaN", r.TextBoxCE50.Text)
                   Assert.Empty(Geral.dadoRelatorio.Tables(3).Rows)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReferenciaCalculadaComOFatorDaAmostraNoBloco2ECorrecaoGravadaNaIncubacao()
        NaTela(Sub()
                   ' Sample 02 on block 2, the reference in 2D5/2D6; incubations of 15 and 30 min.
                   Dim r As FormResultados = Resultados("2A2 2A3 2B2 2B3 2C2 2C3 2D2 2D3 2A5 2A6 2D5 2D6", "900 910 905 900 900 895 910 900 890 900 1000 1000",
                                                        "720 730 600 610 400 390 300 290 200 210 400 410", 2, 2, 1, "15 30")
                   Assert.Equal("0,8 0,802 0,801", r.TextBoxCorrecao01.Text & " " & r.TextBoxCorrecao02.Text & " " & r.TextBoxFKT.Text)
                   ' Reference, concentration, well, T0, T1, ICT with the sample's factor, inhibition, mean.
                   Assert.Equal("Sulfato de zinco 2,2 2D5 1000 400 801 50,1 49,44", Linha(r.DataGridViewREF01, 0, 0, 7))
                   Assert.Equal(2, Geral.dadoRelatorio.Tables(5).Rows.Count)
                   r.ButtonGraficos.PerformClick()
                   Assert.Equal("2D5 50,1", Fonte(CamadaWin.My.MyProject.Forms.FormGraficos.ReportViewer1.LocalReport.DataSources, "DataSet_REFERENCIA01", 0, "posicoes", "inibicao"))
                   Corrige(r.DataGridViewREF01, 0, 4, "420")
                   Assert.Equal(420.0, New EnsaioAmostraResultadoBLL().GetEnsaioAmostrasPorEnsaioIncubacao(Geral.numeroEnsaio, "T1").b2D5)
                   r.Button8.PerformClick()
                   Assert.Equal("420 801 47,6 48,19", Linha(r.DataGridViewREF01, 0, 4, 7))
                   Assert.True(r.DataGridViewREF01.Rows(0).Cells(4).Style.Font.Italic)
               End Sub)
    End Sub

    <Fact>
    Public Sub TresReferenciasVaoAoRelatorioComoNaGrade()
        NaTela(Sub()
                   ' Reference 3 in B5/B6, 2 in C5/C6, 1 in D5/D6: the sample keeps A2 to A6.
                   Dim r As FormResultados = Resultados(Pocos & " B5 B6 C5 C6 D5 D6", T0 & " 1000 1000 1000 1000 1000 1000", T1 & " 500 510 600 610 700 710", referencias:=3)
                   Dim ensaio As FormEnsaio = Geral.frmchild3
                   ensaio.ComboBoxReferencia02.SelectedIndex = 1
                   ensaio.TextBoxConcentracao02.Text = "20"
                   ensaio.ComboBoxReferencia03.SelectedIndex = 2
                   ensaio.TextBoxConcentracao03.Text = "4"
                   r.Button8.PerformClick()
                   Dim t As DataTableCollection = Geral.dadoRelatorio.Tables
                   For Each ref In {(r.DataGridViewREF02, t(6), ensaio.ComboBoxReferencia02.Text & " 20 C5"), (r.DataGridViewREF03, t(7), ensaio.ComboBoxReferencia03.Text & " 4 B5")}
                       Assert.Equal(ref.Item3, Linha(ref.Item1, 0, 0, 2))
                       Assert.Equal(ref.Item3, String.Join(" ", {"Concentracao", "FD", "posicoes"}.Select(Function(c) ref.Item2.Rows(0)(c))))
                   Next
               End Sub)
    End Sub
End Class
