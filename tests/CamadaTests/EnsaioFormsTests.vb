Imports System.Drawing
Imports System.Windows.Forms
Imports CamadaBLL
Imports CamadaDTO
Imports CamadaWin
Imports Xunit

<Collection("Banco")>
Public Class EnsaioFormsTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo
    Private ReadOnly _amostras As New EnsaioAmostraBLL

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>Fills a sample panel in the order a user does: block, series, pre-dilution, dilutions, the rest.</summary>
    Private Shared Sub Preenche(painel As Form, identificacao As String, serie As String, pre As String, bloco As Integer, diluicoes As Integer, Optional livres() As String = Nothing)
        Dim nomes = {"ComboBoxNumeroDoBloco", "ComboBoxSerieDiluicoes", "ComboBoxPreDiluicao", "ComboBoxNumeroDiluicaoBloco", "TextBoxIdentificacaoAmostra", "TextBoxConcentracao", "ComboBoxUnidade"}
        Dim valores = {bloco.ToString(), serie, pre, diluicoes.ToString(), identificacao, "100", "%"}
        For i As Integer = 0 To nomes.Length - 1
            Campo(painel, nomes(i)).Text = valores(i)
            ' The block combo acts when its list closes.
            If i = 0 Then GetType(ComboBox).GetMethod("OnDropDownClosed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Campo(painel, nomes(i)), {EventArgs.Empty})
        Next
        For i As Integer = 0 To If(livres Is Nothing, -1, livres.Length - 1)
            Campo(painel, "TextBoxLivre" & (i + 1)).Text = livres(i)
            Campo(painel, "TextBoxLivre" & (i + 8)).Text = livres(i)
        Next
    End Sub

    ''' <summary>"Ensaio Manual" on the panel, then types the readings into FormManual until it closes.</summary>
    Private Shared Sub Manual(painel As Form, ParamArray leituras() As String)
        CType(Campo(painel, "Button4"), Button).PerformClick()
        Dim form As FormManual = CamadaWin.My.MyProject.Forms.FormManual
        For Each leitura As String In leituras
            form.TextBoxResultado.Text = leitura
            form.ButtonSalvar.PerformClick()
        Next
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub NovoEnsaioGuardaAmostrasEResultadosEAbreAsAmostras()
        NaTela(Sub()
                   ' The second assay, of one sample, is made while the first's sample 02 panel is showing.
                   For Each amostras As Integer In {2, 1}
                       Dim numero As Integer = NovoEnsaio("Efluente " & amostras, amostras, 1)
                       Assert.Equal("Efluente " & amostras, New EnsaioBLL().GetEnsaioPorCodigo(numero).nome)
                       Assert.Equal(Enumerable.Range(1, amostras), CType(_amostras.GetEnsaioAmostrasPorEnsaio(numero), List(Of EnsaioAmostra)).Select(Function(a) a.numeroEnsaioAmostra))
                       Assert.Equal("T4", New EnsaioAmostraResultadoBLL().GetEnsaioAmostrasPorEnsaioIncubacao(numero, "T4").numeroIncubacao)
                       Assert.True(Geral.frmchild4.Visible And Geral.frmchild4.frmchildAmostra01.Visible And Not Geral.frmchild4.frmchildAmostra02.Visible)
                       Preenche(Geral.frmchild4.frmchildAmostra01, "Rio", "Geométrica multiplo de 2", "1", 1, 1)
                       If amostras = 2 Then Geral.frmchild4.ListBox1.SelectedIndex = 1
                   Next
                   Assert.Equal(2, New EnsaioBLL().GetTodosEnsaios().Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub AmostrasSalvasAoTrocarEPintadasUmaAposAOutra()
        NaTela(Sub()
                   Dim numero As Integer = NovoEnsaio("E", 3, 2)
                   Dim conf As FormConfiguraAmostras = Geral.frmchild4
                   Preenche(conf.frmchildAmostra01, "Rio", "Geométrica multiplo de 2", "2", 1, 3)
                   conf.ListBox1.SelectedIndex = 1
                   Preenche(conf.frmchildAmostra02, "Poço", "Geométrica multiplo de 1,5", "3", 1, 2)
                   Dim p2 As FormAmostra02 = conf.frmchildAmostra02
                   Assert.Equal({Color.Yellow, Color.Beige, Color.Red, Color.Red, Color.LightGray}, {p2.OvalShapeA1.BackColor, p2.OvalShapeD1.BackColor, p2.OvalShapeA4.BackColor, p2.OvalShapeB4.BackColor, p2.OvalShapeC4.BackColor})
                   conf.ListBox1.SelectedIndex = 2
                   Preenche(conf.frmchildAmostra03, "Lago", "Livre", "Livre", 2, 3, {"2", "4", "8"})
                   conf.ListBox1.SelectedIndex = 0
                   Dim a = {1, 2, 3}.Select(Function(n) _amostras.GetEnsaioAmostrasPorCodigo(numero, n)).ToList()
                   Assert.Equal({"Rio|Geométrica multiplo de 2|2|1|3||B1|C1|D1|", "Poço|Geométrica multiplo de 1,5|3|1|2||A4|B4|", "Lago|Livre|1|2|3||2B1|2C1|2D1|"},
                                a.Select(Function(x) String.Join("|", x.identificacaoAmostra, x.serieDiluicoes, x.preDiluicao, x.numeroBloco, x.numeroDiluicoesBloco, x.localizacaoAmostra)))
                   Assert.Equal({2, 4, 8}, {a(2).livre2B1, a(2).livre2C1, a(2).livre2D1})
                   ' Block 1 chosen from the keyboard (the list never closes): only the 2 wells left there are offered.
                   conf.ListBox1.SelectedIndex = 2
                   CType(Campo(conf.frmchildAmostra03, "ComboBoxNumeroDoBloco"), ComboBox).SelectedItem = 1
                   Assert.Equal({1, 2}, CType(Campo(conf.frmchildAmostra03, "ComboBoxNumeroDiluicaoBloco"), ComboBox).Items.Cast(Of Integer))
               End Sub)
    End Sub

    <Fact>
    Public Sub FichaBPLSalvaEVoltaAoReabrir()
        NaTela(Sub()
                   NovoEnsaio("E", 1, 1)
                   Dim painel As FormAmostra01 = Geral.frmchild4.frmchildAmostra01
                   Preenche(painel, "Rio", "Geométrica multiplo de 2", "1", 1, 1)
                   painel.Button1.PerformClick()
                   Dim bpl As FormBPL = Application.OpenForms.OfType(Of FormBPL).Last()
                   bpl.TextBoxRespColeta.Text = "João"
                   bpl.TextBoxPh.Text = "7,2"
                   bpl.TextBoxObsevacaoPre.Text = "filtrada"
                   bpl.DateTimeColeta.Value = New Date(2024, 3, 5)
                   bpl.Button1.PerformClick()
                   Assert.True(bpl.IsDisposed)
                   painel.Button1.PerformClick()
                   bpl = Application.OpenForms.OfType(Of FormBPL).Last()
                   Assert.Equal({"João", "7,2", "filtrada", "n.a."}, {bpl.TextBoxRespColeta.Text, bpl.TextBoxPh.Text, bpl.TextBoxObsevacaoPre.Text, bpl.TextBoxSalinidade.Text})
                   Assert.Equal(New Date(2024, 3, 5), bpl.DateTimeColeta.Value.Date)
                   bpl.Button2.PerformClick()
                   Assert.True(bpl.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub EnsaioManualGuardaLeiturasPorPosicaoEIncubacao()
        NaTela(Sub()
                   Dim numero As Integer = NovoEnsaio("E", 2, 2)
                   Dim conf As FormConfiguraAmostras = Geral.frmchild4
                   Preenche(conf.frmchildAmostra01, "Rio", "Geométrica multiplo de 2", "1", 1, 1)
                   conf.ListBox1.SelectedIndex = 1
                   Preenche(conf.frmchildAmostra02, "Lago", "Geométrica multiplo de 2", "1", 2, 1)
                   ' Block 1 then block 2, each control pair and one dilution pair, at T0 and after the 5 min incubation.
                   Manual(conf.frmchildAmostra02, "1000", "990", "800", "810", "900", "910", "700", "705",
                          "950,5", "940", "760", "770", "850", "860", "650", "655")
                   Dim bll As New EnsaioAmostraResultadoBLL
                   Dim t0 As EnsaioAmostraResultado = bll.GetEnsaioAmostrasPorEnsaioIncubacao(numero, "T0")
                   Dim t1 As EnsaioAmostraResultado = bll.GetEnsaioAmostrasPorEnsaioIncubacao(numero, "T1")
                   Assert.Equal({1000.0, 990, 800, 810, 900, 910, 700, 705, 0}, {t0.A2, t0.A3, t0.B2, t0.B3, t0.b2A2, t0.b2A3, t0.b2B2, t0.b2B3, t0.C2})
                   Assert.Equal({950.5, 770, 655}, {t1.A2, t1.B3, t1.b2B3})
                   Assert.Equal("Manual", New EnsaioBLL().GetEnsaioPorCodigo(numero).tipoEnsaio)
               End Sub)
    End Sub

    ''' <summary>Puts sample n on a block with a dilution count, as its panel does in FormGeral.</summary>
    Private Shared Sub Amostra(n As Integer, bloco As Integer, diluicoes As Integer)
        GetType(FormGeral).GetField("numeroDoBlocoA_" & n.ToString("00")).SetValue(Geral, bloco)
        GetType(FormGeral).GetField("numeroDiluicoesPorBlocoA_" & n.ToString("00")).SetValue(Geral, diluicoes)
    End Sub

    <Fact>
    Public Sub EspacoNoBlocoComecaAposAsAmostrasAnterioresDoMesmoBloco()
        NaTela(Sub()
                   Dim conf As FormConfiguraAmostras = Geral.frmchild4
                   ' All on block 1, one dilution each: sample n starts after the n - 1 before it (05 included).
                   For n As Integer = 1 To 15
                       Amostra(n, 1, 1)
                   Next
                   Assert.Equal(Enumerable.Range(0, 15), Enumerable.Range(1, 15).Select(Function(n) conf.calculaEspacoNoBlocoPorAmostra(n, 1)))
                   Assert.Equal(1, conf.calculaEspacoNoBlocoPorAmostra(15, 2))
                   ' All on block 2: block 2 counts from 1.
                   For n As Integer = 1 To 15
                       Amostra(n, 2, 1)
                   Next
                   Assert.Equal(Enumerable.Range(1, 15), Enumerable.Range(1, 15).Select(Function(n) conf.calculaEspacoNoBlocoPorAmostra(n, 2)))
                   Assert.Equal(0, conf.calculaEspacoNoBlocoPorAmostra(15, 1))
                   ' Mixed: 1 (3) and 3 (1) and 5 (2) on block 1, 2 (2) and 4 (4) on block 2.
                   Amostra(1, 1, 3) : Amostra(2, 2, 2) : Amostra(3, 1, 1) : Amostra(4, 2, 4) : Amostra(5, 1, 2)
                   Assert.Equal({3, 4, 6}, {conf.calculaEspacoNoBlocoPorAmostra(2, 1), conf.calculaEspacoNoBlocoPorAmostra(4, 1), conf.calculaEspacoNoBlocoPorAmostra(6, 1)})
                   Assert.Equal({1, 3, 7}, {conf.calculaEspacoNoBlocoPorAmostra(2, 2), conf.calculaEspacoNoBlocoPorAmostra(3, 2), conf.calculaEspacoNoBlocoPorAmostra(6, 2)})
                   ' What a run takes as the dilutions of samples 1 to n in a block: sample 1's count in block 2 too.
                   Amostra(1, 2, 3)
                   Assert.Equal({3, 5}, {conf.calculaEspacoNoBlocoPorAmostraExecuta(1, 2), conf.calculaEspacoNoBlocoPorAmostraExecuta(2, 2)})
               End Sub)
    End Sub

    <Fact>
    Public Sub SerieMontaAsPreDiluicoes()
        NaTela(Sub()
                   NovoEnsaio("E", 1, 1)
                   Dim painel As FormAmostra01 = Geral.frmchild4.frmchildAmostra01
                   Dim lista = Function(serie As String)
                                   painel.ComboBoxSerieDiluicoes.Text = serie
                                   Return String.Join(" ", painel.ComboBoxPreDiluicao.Items.Cast(Of Object)) & " = " & painel.ComboBoxPreDiluicao.Text
                               End Function
                   Assert.Equal("1 2 3 4 6 8 12 16 24 32 48 64 96 128 192 256 384 512 768 1024 1536 2048 3072 4096 6144 8192 12288 16384 = 1", lista("Geométrica multiplo de 1,5"))
                   Assert.Equal("1 2 4 8 16 32 64 128 256 512 1024 2048 4096 8192 16384 = 1", lista("Geométrica multiplo de 2"))
                   Assert.Equal("Livre = Livre", lista("Livre"))
                   Assert.True(painel.GroupBoxLivre.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SerieDaOsFatoresDeDiluicaoDosResultados()
        NaTela(Sub()
                   ' Factor of each pair in FormResultados: control "C", then the dilutions from B down.
                   Dim casos = {({"Geométrica multiplo de 2", "2", "2"}, "C 4 2"), ({"Geométrica multiplo de 1,5", "3", "2"}, "C 4 3"),
                                ({"Geométrica multiplo de 2", "16", "3"}, "C 64 32 16"), ({"Livre", "Livre", "1"}, "C 5")}
                   For Each caso In casos
                       NovoEnsaio("E", 1, 1)
                       Dim painel As FormAmostra01 = Geral.frmchild4.frmchildAmostra01
                       Dim d As Integer = CInt(caso.Item1(2))
                       Preenche(painel, "Rio", caso.Item1(0), caso.Item1(1), 1, d, {"5"})
                       Manual(painel, Enumerable.Repeat("100", 4 * (d + 1)).ToArray())
                       painel.Button5.PerformClick()
                       Dim grade As DataGridView = CamadaWin.My.MyProject.Forms.FormResultados.DataGridView1
                       Assert.Equal(caso.Item2, String.Join(" ", grade.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).Where(Function(v) v <> "")))
                       CamadaWin.My.MyProject.Forms.FormResultados.Close()
                   Next
               End Sub)
    End Sub
End Class
