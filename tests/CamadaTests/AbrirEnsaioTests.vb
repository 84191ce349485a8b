Imports System.Windows.Forms
Imports CamadaBLL
Imports CamadaWin
Imports Xunit

<Collection("Banco")>
Public Class AbrirEnsaioTests
    Implements IDisposable

    Private ReadOnly _banco As New BancoNovo
    Private ReadOnly _ensaios As New EnsaioBLL
    Private ReadOnly _amostras As New EnsaioAmostraBLL

    Public Sub Dispose() Implements IDisposable.Dispose
        _banco.Dispose()
    End Sub

    ''' <summary>Saves an assay and its samples as FormEnsaio and the sample panels do.</summary>
    Private Function Salva(nome As String, data As Date, blocos As Integer(), diluicoes As Integer()) As Integer
        Dim numero As Integer = CInt(_ensaios.SalvarFormEnsaio(0, nome, "L-21", data, CStr(blocos.Length), "2", "0", "10", "5", "15", "", "Fenol", "", "", "13", "", "", "mg/L", "", "", "Ana", "A-7"))
        For i As Integer = 0 To blocos.Length - 1
            _amostras.SalvaEnsaioAmostraNova(numero, i + 1)
            _amostras.SalvarFormAmostras(numero, i + 1, "Am" & i, "", "Geométrica multiplo de 2", "1", CStr(blocos(i)), CStr(diluicoes(i)), "100", "%", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
        Next
        Return numero
    End Function

    ''' <summary>Logs in as FormLogin does and opens the list of saved assays with Procurar.</summary>
    Private Shared Function Procura() As FormAbrirEnsaio
        Dim geral As FormGeral = CamadaWin.My.MyProject.Forms.FormGeral
        geral.tecnicoLogado = "Administrador"
        geral.numeroTecnicoLogado = 1
        geral.Show()
        geral.Abrir.PerformClick()
        ' The list is drawn before the user searches; only then does Mono bind its columns anew.
        Application.DoEvents()
        geral.frmchildAbrir.ButtonProcura.PerformClick()
        Return geral.frmchildAbrir
    End Function

    ''' <summary>Clicks the button of column coluna in the row of the assay named nome.</summary>
    Private Shared Function Clica(lista As FormAbrirEnsaio, coluna As String, nome As String, resposta As DialogResult) As List(Of String)
        Dim grade As DataGridView = lista.dataGridiEnsaios
        Dim linha As Integer = grade.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("nome").Value) = nome).Index
        grade.CurrentCell = grade.Rows(linha).Cells(coluna)
        Dim clique = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return Mensagens(Sub() clique.Invoke(grade, {New DataGridViewCellEventArgs(grade.Columns(coluna).Index, linha)}), resposta)
    End Function

    <Fact>
    Public Sub EnsaioAbertoVoltaComBlocosEDiluicoes()
        Dim data As Date = Date.Today.AddDays(-10)
        Salva("Lodo Sul", Date.Today, {1}, {2})
        Dim numero As Integer = Salva("Efluente Norte", data, {1, 2, 1}, {3, 4, 2})
        NaTela(Sub()
                   Assert.Equal({numero.ToString()}, Clica(Procura(), "Abrir", "Efluente Norte", DialogResult.OK))
                   Dim geral As FormGeral = CamadaWin.My.MyProject.Forms.FormGeral
                   Dim ensaio As FormEnsaio = geral.frmchild3
                   Assert.True(ensaio.Visible)
                   Assert.Equal({"Efluente Norte", "Ana", "3", "2", "Fenol", "13"}, {ensaio.TextBoxNomeEnsaio.Text, ensaio.TextBoxTecnico.Text, ensaio.ComboBoxNumeroAmostra.Text, ensaio.ComboBoxNumeroBlocos.Text, ensaio.ComboBoxReferencia01.Text, ensaio.TextBoxConcentracao01.Text})
                   Assert.Equal(data, ensaio.DateTimeEnsaio.Value.Date)
                   Assert.Equal(numero, geral.numeroEnsaio)
                   Assert.Equal({1, 2, 1}, {geral.numeroDoBlocoA_01, geral.numeroDoBlocoA_02, geral.numeroDoBlocoA_03})
                   Assert.Equal({3, 4, 2}, {geral.numeroDiluicoesPorBlocoA_01, geral.numeroDiluicoesPorBlocoA_02, geral.numeroDiluicoesPorBlocoA_03})
               End Sub)
    End Sub

    <Fact>
    Public Sub EnsaioAbertoAposAmostra02DeOutroGuardaSuaAmostra2()
        Dim numero As Integer = Salva("Lagoa", Date.Today, {1, 1}, {1, 1})
        Salva("Um", Date.Today, {1}, {1})
        NaTela(Sub()
                   Dim geral As FormGeral = Entra()
                   ' Novo: an assay of 2 samples, its sample 01 filled, then its sample 02 shown.
                   NovoEnsaio("Delta", 2, 1)
                   Dim preenche = Sub(painel As Form, identificacao As String)
                                      For Each c In {("TextBoxConcentracao", "20"), ("TextBoxIdentificacaoAmostra", identificacao), ("ComboBoxUnidade", "%")}
                                          Campo(painel, c.Item1).Text = c.Item2
                                      Next
                                  End Sub
                   preenche(geral.frmchild4.frmchildAmostra01, "Delta 1")
                   geral.frmchild4.ListBox1.SelectedIndex = 1
                   preenche(geral.frmchild4.frmchildAmostra02, "Delta 2")
                   Clica(Procura(), "Abrir", "Lagoa", DialogResult.OK)
                   geral.frmchild3.ButtonSalvaContinua.PerformClick()
                   Assert.Equal("Am1", _amostras.GetEnsaioAmostrasPorCodigo(numero, 2).identificacaoAmostra)
                   ' Its sample 02 shown, then an assay of one sample opened.
                   geral.frmchild4.ListBox1.SelectedIndex = 1
                   Clica(Procura(), "Abrir", "Um", DialogResult.OK)
                   geral.frmchild3.ButtonSalvaContinua.PerformClick()
                   Assert.True(geral.frmchild4.frmchildAmostra01.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EnsaioExcluidoComSim()
        Dim fica As Integer = Salva("Lodo Sul", Date.Today, {1}, {2})
        Dim sai As Integer = Salva("Efluente Norte", Date.Today, {1, 2}, {3, 4})
        NaTela(Sub()
                   Dim lista As FormAbrirEnsaio = Procura()
                   Assert.Equal({"Deseja excluir este ensaio?"}, Clica(lista, "Excluir", "Efluente Norte", DialogResult.Yes))
                   Assert.Null(_ensaios.GetEnsaioPorCodigo(sai))
                   Assert.Empty(_amostras.GetEnsaioAmostrasPorEnsaio(sai))
                   Assert.Equal({"Lodo Sul"}, lista.dataGridiEnsaios.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("nome").Value)))
                   Assert.Equal(fica, _ensaios.GetEnsaioPorCodigo(fica).numeroEnsaio)
               End Sub)
    End Sub
End Class
