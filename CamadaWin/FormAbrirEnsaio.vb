' Lists assays whose date falls in a chosen range and lets the user delete one or open it for
' editing. Each search runs through Inicia, which queries by date and then calls carregaGrid to
' rebind and format the grid. The grid handlers store the chosen assay number in
' numeroEnsaioSelecionado, which excluiEnsaio and carregaEnsaio then read, so a row must be picked
' before either runs. Opening copies the assay's fields into frmchild3 and its per-sample block
' data into shared FormGeral fields, then swaps this form for frmchild3.
Imports CamadaDTO
Imports System.Linq.Expressions
Imports CamadaBLL

Public Class FormAbrirEnsaio

    ''' <summary>
    ''' Samples of the assay last opened, filled by carregaEnsaio in the order the BLL returns them;
    ''' that order decides which FormGeral slot each sample lands in.
    ''' </summary>
    Private _ensaioAmostras As List(Of EnsaioAmostra)
    Private _ensaioAmostra As EnsaioAmostra
    ''' <summary>
    ''' Assay record last fetched by carregaEnsaio, the source of every field copied into frmchild3.
    ''' </summary>
    Private _ensaio As Ensaio
    ''' <summary>
    ''' Result of the last date search, bound as the grid's data source.
    ''' </summary>
    Private _ensaios As List(Of Ensaio)
    ''' <summary>
    ''' Assay number shared by the grid handlers, excluiEnsaio and carregaEnsaio; the handlers
    ''' assign a String here, so Visual Basic converts the text to Integer.
    ''' </summary>
    Private numeroEnsaioSelecionado As Integer


    ''' <summary>
    ''' Created once per form instance and added to the grid only in Load, so later rebinds keep a
    ''' single Excluir column.
    ''' </summary>
    Dim _buttonCol As New DataGridViewButtonColumn


    ''' <summary>
    ''' Rebinds the grid to _ensaios and shows only name, date, technician and type. Every column
    ''' name used here must match a bound property of Ensaio, including Acao.
    ''' </summary>
    Public Sub carregaGrid()

        _buttonCol.Text = "Excluir"
        _buttonCol.Name = "Excluir"
        ' Makes each cell display the column's Text, so every row shows an Excluir button without
        ' a bound value.
        _buttonCol.UseColumnTextForButtonValue = True
        _buttonCol.Visible = True


        With dataGridiEnsaios
            .DataSource = _ensaios
            .ColumnHeadersVisible = True
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.BurlyWood

            ' Hidden but still bound: the grid handlers read the assay number from this column by
            ' name.
            .Columns("numeroEnsaio").Visible = False
            .Columns("nome").HeaderText = "Nome"
            .Columns("nome").Width = 254
            .Columns("nome").MinimumWidth = 254
            .Columns("numeroEnsaio").HeaderText = "Número do Ensaio"

            .Columns("numeroAmostras").HeaderText = "Número de Amostras"
            .Columns("codigo").HeaderText = "Código do Ensaio"
            .Columns("codigo").Visible = False
            .Columns("numeroLote").Visible = False
            .Columns("dataEnsaio").HeaderText = "Data do Ensaio"


            .Columns("dataEnsaio").Visible = True

            ' Applied after the header text set above, so this column stays hidden.
            .Columns("numeroAmostras").Visible = False
            .Columns("referenciasPorBloco").Visible = False
            .Columns("numeroBlocos").Visible = False
            .Columns("intervaloEntreMedicoes").Visible = False

            .Columns("tempoIncubacao01").Visible = False
            .Columns("tempoIncubacao02").Visible = False
            .Columns("tempoIncubacao03").Visible = False
            .Columns("referencia01").Visible = False
            .Columns("referencia02").Visible = False
            .Columns("referencia03").Visible = False
            .Columns("concentracao01").Visible = False
            .Columns("concentracao02").Visible = False
            .Columns("concentracao03").Visible = False
            .Columns("unidade01").Visible = False
            .Columns("unidade02").Visible = False
            .Columns("unidade03").Visible = False
            .Columns("ampola").Visible = False
            .Columns("tecnicoResponsavel").HeaderText = "Técnico Responsável"
            .Columns("tecnicoResponsavel").MinimumWidth = 150

            .Columns("tipoEnsaio").HeaderText = "Tipo Ensaio"
            .Columns("Acao").Visible = False

        End With


    End Sub

    ''' <summary>
    ''' Opens whichever assay number a grid handler stored last.
    ''' </summary>
    Private Sub ButtonAbreEnsaio_Click(sender As System.Object, e As System.EventArgs)
        carregaEnsaio()
    End Sub

    ''' <summary>
    ''' Passes the number to the BLL as text. The caller then reruns Inicia so the grid drops the
    ''' deleted row.
    ''' </summary>
    Private Sub excluiEnsaio()
        Dim _ensaioBLL As New EnsaioBLL()
        Dim mensagem As String = _ensaioBLL.DeletarEnsaio(numeroEnsaioSelecionado.ToString)

    End Sub

    ''' <summary>
    ''' Fetches the selected assay and copies its fields into frmchild3. It then loads the assay's
    ''' samples, spreads up to 15 of them into the numbered FormGeral fields, sets the sample
    ''' controls by assay type, and swaps this form for frmchild3.
    ''' </summary>
    Private Sub carregaEnsaio()

        Dim _ensaioBLL As New EnsaioBLL()
        _ensaio = _ensaioBLL.GetEnsaioPorCodigo(numeroEnsaioSelecionado)
        ' As Novo does: the sample panels are hidden while their assay is current, and no sample is selected.
        FormGeral.frmchild4.EscondeAmostras()
        FormGeral.AmostraSelecionada = ""
        FormGeral.numeroEnsaio = numeroEnsaioSelecionado
        ' Shown before the fields are filled: its first Load puts today in the date.
        FormGeral.frmchild3.Show()

        FormGeral.frmchild3.TextBoxNomeEnsaio.Text = _ensaio.nome
        FormGeral.frmchild3.TextBoxTecnico.Text = _ensaio.tecnicoResponsavel
        FormGeral.frmchild3.TextBoxNumeroLote.Text = _ensaio.numeroLote
        FormGeral.frmchild3.TextBoxAmpola.Text = _ensaio.ampola

        FormGeral.frmchild3.ComboBoxNumeroAmostra.Text = _ensaio.numeroAmostras
        FormGeral.frmchild3.ComboBoxNumeroBlocos.Text = _ensaio.numeroBlocos
        FormGeral.frmchild3.ComboBoxReferenciasPorBloco.Text = _ensaio.referenciasPorBloco
        FormGeral.frmchild3.ComboBoxIntervaloEntreMedicoes.Text = _ensaio.intervaloEntreMedicoes
        FormGeral.frmchild3.DateTimeEnsaio.Text = _ensaio.dataEnsaio

        FormGeral.frmchild3.ComboBox1aIncubacao.Text = _ensaio.tempoIncubacao01
        FormGeral.frmchild3.ComboBox2aIncubacao.Text = _ensaio.tempoIncubacao02
        FormGeral.frmchild3.ComboBox3aIncubacao.Text = _ensaio.tempoIncubacao03

        FormGeral.frmchild3.ComboBoxReferencia01.Text = _ensaio.referencia01
        FormGeral.frmchild3.ComboBoxReferencia02.Text = _ensaio.referencia02
        FormGeral.frmchild3.ComboBoxReferencia03.Text = _ensaio.referencia03

        FormGeral.frmchild3.TextBoxConcentracao01.Text = _ensaio.concentracao01
        FormGeral.frmchild3.TextBoxConcentracao02.Text = _ensaio.concentracao02
        FormGeral.frmchild3.TextBoxConcentracao03.Text = _ensaio.concentracao03
        FormGeral.frmchild3.ComboBoxUnidade01.Text = _ensaio.unidade01
        FormGeral.frmchild3.ComboBoxUnidade02.Text = _ensaio.unidade02
        FormGeral.frmchild3.ComboBoxUnidade03.Text = _ensaio.unidade03


        ' Stored before the type test below, which reads it back from FormGeral.
        FormGeral.TipoEnsaio = _ensaio.tipoEnsaio


        Dim _ensaioAmostraBLL As New EnsaioAmostraBLL()

        ' Fetches all samples of the same assay number used above.
        _ensaioAmostras = _ensaioAmostraBLL.GetEnsaioAmostrasPorEnsaio(numeroEnsaioSelecionado)

        Dim n As Integer = 0
        ' Slots that no sample fills stay Nothing. For example, with 3 samples, indices 3 to 14
        ' pass Nothing into the FormGeral fields below.
        Dim nomeBlococol(15) As String
        Dim nomeBlocolin(15) As String
        ' With no samples the range is 0 To -1, the loop never runs, and every slot stays Nothing.
        For n = 0 To (_ensaioAmostras.Count - 1)
            nomeBlococol(n) = _ensaioAmostras.Item(n).numeroDiluicoesBloco
            nomeBlocolin(n) = _ensaioAmostras.Item(n).numeroBloco

        Next


        ' Slot index n feeds field A_(n+1), so the first sample in the list sets A_01.
        FormGeral.numeroDiluicoesPorBlocoA_01 = nomeBlococol(0)
        FormGeral.numeroDiluicoesPorBlocoA_02 = nomeBlococol(1)
        FormGeral.numeroDiluicoesPorBlocoA_03 = nomeBlococol(2)
        FormGeral.numeroDiluicoesPorBlocoA_04 = nomeBlococol(3)
        FormGeral.numeroDiluicoesPorBlocoA_05 = nomeBlococol(4)
        FormGeral.numeroDiluicoesPorBlocoA_06 = nomeBlococol(5)
        FormGeral.numeroDiluicoesPorBlocoA_07 = nomeBlococol(6)
        FormGeral.numeroDiluicoesPorBlocoA_08 = nomeBlococol(7)
        FormGeral.numeroDiluicoesPorBlocoA_09 = nomeBlococol(8)
        FormGeral.numeroDiluicoesPorBlocoA_10 = nomeBlococol(9)
        FormGeral.numeroDiluicoesPorBlocoA_11 = nomeBlococol(10)
        FormGeral.numeroDiluicoesPorBlocoA_12 = nomeBlococol(11)
        FormGeral.numeroDiluicoesPorBlocoA_13 = nomeBlococol(12)
        FormGeral.numeroDiluicoesPorBlocoA_14 = nomeBlococol(13)
        FormGeral.numeroDiluicoesPorBlocoA_15 = nomeBlococol(14)

        ' Block 01 is always 1; samples 02 to 15 take their own slot, as the dilutions above.
        FormGeral.numeroDoBlocoA_01 = 1
        FormGeral.numeroDoBlocoA_02 = nomeBlocolin(1)
        FormGeral.numeroDoBlocoA_03 = nomeBlocolin(2)
        FormGeral.numeroDoBlocoA_04 = nomeBlocolin(3)
        FormGeral.numeroDoBlocoA_05 = nomeBlocolin(4)
        FormGeral.numeroDoBlocoA_06 = nomeBlocolin(5)
        FormGeral.numeroDoBlocoA_07 = nomeBlocolin(6)
        FormGeral.numeroDoBlocoA_08 = nomeBlocolin(7)
        FormGeral.numeroDoBlocoA_09 = nomeBlocolin(8)
        FormGeral.numeroDoBlocoA_10 = nomeBlocolin(9)
        FormGeral.numeroDoBlocoA_11 = nomeBlocolin(10)
        FormGeral.numeroDoBlocoA_12 = nomeBlocolin(11)
        FormGeral.numeroDoBlocoA_13 = nomeBlocolin(12)
        FormGeral.numeroDoBlocoA_14 = nomeBlocolin(13)
        FormGeral.numeroDoBlocoA_15 = nomeBlocolin(14)

        ' Only the types Manual and Auto disable the sample controls; any other value, empty
        ' included, enables them.
        If FormGeral.TipoEnsaio = "Manual" Or FormGeral.TipoEnsaio = "Auto" Then

            FormGeral.desabilita_amostras()

        Else

            FormGeral.Habilita_amostras()

        End If

        ' The search form is hidden, so only the assay form stays visible.
        FormGeral.frmchildAbrir.Hide()
        FormGeral.frmchild3.Show()

    End Sub


    Private Sub ButtonProcura_Click(sender As System.Object, e As System.EventArgs) Handles ButtonProcura.Click
        Inicia()
    End Sub

    ''' <summary>
    ''' Queries assays dated between the two pickers, passing an empty third argument, then rebinds
    ''' the grid with the result.
    ''' </summary>
    Private Sub Inicia()

        Dim _ensaioBLL As New EnsaioBLL
        Dim DataEnsaio1 As DateTime = DateTimerInicial.Value
        Dim DataEnsaio2 As DateTime = DateTimerFinal.Value

        _ensaios = _ensaioBLL.GetEnsaiosPorData(DataEnsaio1, DataEnsaio2, "")

        carregaGrid()
    End Sub

    ''' <summary>
    ''' The comparison converts the text of the column index back to a number. It skips column 0,
    ''' where the Excluir button sits after a rebind, and -1, which means there is no current cell
    ''' in an empty grid.
    ''' </summary>
    Private Sub dataGridiEnsaios_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles dataGridiEnsaios.SelectionChanged

        If dataGridiEnsaios.CurrentCellAddress.X.ToString > 0 Then

            ' Read by name: a search rebinds the grid, which moves the Excluir column ahead of the
            ' bound ones.
            Dim numero As String = dataGridiEnsaios.Rows(dataGridiEnsaios.CurrentRow.Index.ToString()).Cells("numeroEnsaio").Value.ToString()

            numeroEnsaioSelecionado = numero

        End If

    End Sub

    ''' <summary>
    ''' Same guard as SelectionChanged, so double-clicking the Excluir column opens nothing.
    ''' </summary>
    Private Sub dataGridiEnsaios_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dataGridiEnsaios.CellDoubleClick

        If dataGridiEnsaios.CurrentCellAddress.X.ToString > 0 Then

            Dim numero As String = dataGridiEnsaios.Rows(dataGridiEnsaios.CurrentRow.Index.ToString()).Cells("numeroEnsaio").Value.ToString()

            numeroEnsaioSelecionado = numero

            If numeroEnsaioSelecionado.ToString <> "" Or numeroEnsaioSelecionado <> Nothing Then

                carregaEnsaio()

            Else

                MsgBox("Selecione um Ensaio Válido.")

            End If
        End If

    End Sub

    ''' <summary>
    ''' Acts only on button columns. Excluir asks for confirmation before deleting and reloading the
    ''' grid.
    ''' </summary>
    Private Sub dataGridiEnsaios_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dataGridiEnsaios.CellContentClick
        ' "sender" contém o objeto que rais o evento
        ' "e" contém a célula clicada
        ' Verificamos se o objeto clicado é a coluna Delete.
        If TypeOf dataGridiEnsaios.Columns(e.ColumnIndex) Is DataGridViewButtonColumn _
        Then

            If dataGridiEnsaios.Columns(e.ColumnIndex).Name = "Excluir" Then


                Dim numero1 As String = dataGridiEnsaios.Rows(dataGridiEnsaios.CurrentRow.Index.ToString()).Cells("numeroEnsaio").Value.ToString()

                numeroEnsaioSelecionado = numero1

                If numeroEnsaioSelecionado.ToString <> "" Or numeroEnsaioSelecionado <> Nothing Then


                    ' Button2 is No, so pressing Enter on the dialog does not delete.
                    Dim result As DialogResult = MessageBox.Show("Deseja excluir este ensaio?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

                    If result = DialogResult.Yes Then

                        ' Deletes first, then reruns the search with the same date range, so the
                        ' grid reloads from the BLL.
                        excluiEnsaio()
                        Inicia()

                    End If

                Else

                    MsgBox("Selecione um Ensaio Válido.")

                End If

            ElseIf dataGridiEnsaios.Columns(e.ColumnIndex).Name = "Abrir" Then

                Dim numero2 As String = dataGridiEnsaios.Rows(dataGridiEnsaios.CurrentRow.Index.ToString()).Cells("numeroEnsaio").Value.ToString()

                numeroEnsaioSelecionado = numero2

                If numeroEnsaioSelecionado.ToString <> "" Or numeroEnsaioSelecionado <> Nothing Then

                    carregaEnsaio()

                Else

                    MsgBox("Selecione um Ensaio Válido.")

                End If

                MsgBox(numero2)

            End If

        End If


    End Sub


    ''' <summary>
    ''' Sets both pickers to today, then moves the start back by 30 days, so the first search covers
    ''' the last month.
    ''' </summary>
    Private Sub FormAbrirEnsaio_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        DateTimerFinal.Text = Date.Today
        DateTimerInicial.Text = Date.Today

        Dim DataEnsaio As DateTime

        ' The arguments are days, hours, minutes and seconds, so this is minus 30 days.
        Dim tempoDias As New TimeSpan(-30, 0, 0, 0)

        DataEnsaio = DateTimerInicial.Value.Add(tempoDias)

        DateTimerInicial.Text = DataEnsaio

        ' Binds the grid once before the button column exists.
        Inicia()
        ' Added after the first Inicia so it lands after the bound columns.
        dataGridiEnsaios.Columns.Add(_buttonCol)
        ' Looked up by the name set in carregaGrid, which ran inside Inicia just above.
        dataGridiEnsaios.Columns("Excluir").MinimumWidth = 50

    End Sub

    ''' <summary>
    ''' Closes only this form; frmchild3 and FormGeral are left open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


End Class
