' Entry form for sample 14 of the current ensaio: it loads the stored amostra record into the
' controls, lets the user pick dilution series, pre-dilution, block and dilutions per block, and
' saves the fields plus a list of occupied wells. State is shared through FormGeral
' (numeroDoBlocoA_14, numeroDiluicoesPorBlocoA_14, numeroBlocos, numeroEnsaio) and
' FormGeral.frmchild4, which computes block space and stores the fields. On load and on every
' visibility change, carregaDados runs before OrganizaCombos, which computes selecaoIncial and
' then calls PreSelecionaAmostra. Setting combo Text or SelectedIndex can raise the
' SelectedIndexChanged handlers and rerun parts of this flow.
Partial Public Class FormAmostra14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings the combos into a consistent state after carregaDados has filled them. Defaults are
    ''' applied first, then the space for this sample is computed, and only then are the dilution
    ''' and block lists rebuilt and the shared block values written back.
    ''' </summary>
    Public Sub OrganizaCombos()

        'Combo Numero De Diluições do Bloco
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        ' Only combos still without a selection get index 0, so values restored by carregaDados
        ' are kept.
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then ComboBoxPreDiluicao.SelectedIndex = 0

        'Combo Serie De Diluições
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then ComboBoxSerieDiluicoes.SelectedIndex = 0

        ' With a single block the block 2 group is disabled so no block 2 well or free field can
        ' be used.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = 0
        End If

        ' selecaoIncial has to be set before PreSelecionaAmostra, which reads it to decide how
        ' many dilution options the chosen block still has room for.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_14)


        PreSelecionaAmostra()
        ' Setting SelectedIndex to 0 on the freshly cleared single-item list raises
        ' SelectedIndexChanged, so the block handler also runs and rewrites the FormGeral values.
        ' With two blocks nothing is selected here; selection comes from the Text assignment
        ' below. Any other numeroBlocos leaves the list untouched.
        If FormGeral.numeroBlocos = 1 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If

        ' Assigning Text that matches an item selects that item, restoring the block and dilution
        ' count held in FormGeral.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_14
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_14
    End Sub

    ''' <summary>
    ''' Returns False, with a message and focus on the field, at the first empty required input,
    ''' checked in the order concentration, identification, unit. Otherwise saves the fields, then
    ''' the well list, and returns True.
    ''' </summary>
    Public Function SalvaAmostra()
        If TextBoxConcentracao.Text = "" Then
            MsgBox(" O campo concentração é obrigatório")
            TextBoxConcentracao.Focus()
            Return False
        End If
        If TextBoxIdentificacaoAmostra.Text = "" Then
            MsgBox(" O campo identificação é de preenchimento obrigatório")
            TextBoxIdentificacaoAmostra.Focus()
            Return False
        End If
        If ComboBoxUnidade.SelectedIndex = -1 Then
            MsgBox(" O campo unidade é de preenchimento obrigatório")
            ComboBoxUnidade.Focus()
            Return False
        End If

        ' The fields must be handed to SalvaDadosAmostra before the VisibleChanged call below,
        ' because that call runs carregaDados, which replaces every control value with the stored
        ' record.
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)

        ' Salva Localização da Amostra
        Dim ensaioAmostraBLL As New CamadaBLL.EnsaioAmostraBLL
        Dim ensaio As Integer = FormGeral.numeroEnsaio

        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra14_VisibleChanged(Me, EventArgs.Empty)
        ' localizacaoAmostras now holds the bar-delimited well list, for example "|B1|C1|", stored
        ' under the attribute name "localizacaoAmostras".
        ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(ensaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)
        Return True
    End Function

    ''' <summary>
    ''' Reads the stored record for numeroEnsaio and NumeroDestaAmostra into the shared amostra
    ''' field and copies it into the controls.
    ''' </summary>
    Public Sub carregaDados()
        Dim ensaioAmostraBLL As New CamadaBLL.EnsaioAmostraBLL
        Dim ensaio As Integer = FormGeral.numeroEnsaio

        amostra = ensaioAmostraBLL.GetEnsaioAmostrasPorCodigo(ensaio, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ' The series is set before the pre-dilution because the series handler clears the
        ' pre-dilution list and selects index 0; setting the pre-dilution afterwards restores the
        ' stored value.
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ' The block is set before the dilution count because the block handler calls
        ' PreSelecionaAmostra, which rewrites the dilution combo Text.
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes
        ' Free fields 1 to 7 map to block 1 wells B1, C1, D1, A4, B4, C4, D4 and fields 8 to 14 to
        ' the 2-prefixed block 2 wells, the same wells checked when building localizacaoAmostras.
        TextBoxLivre1.Text = amostra.livreB1
        TextBoxLivre2.Text = amostra.livreC1
        TextBoxLivre3.Text = amostra.livreD1
        TextBoxLivre4.Text = amostra.livreA4
        TextBoxLivre5.Text = amostra.livreB4
        TextBoxLivre6.Text = amostra.livreC4
        TextBoxLivre7.Text = amostra.livreD4
        TextBoxLivre8.Text = amostra.livre2B1
        TextBoxLivre9.Text = amostra.livre2C1
        TextBoxLivre10.Text = amostra.livre2D1
        TextBoxLivre11.Text = amostra.livre2A4
        TextBoxLivre12.Text = amostra.livre2B4
        TextBoxLivre13.Text = amostra.livre2C4
        TextBoxLivre14.Text = amostra.livre2D4
    End Sub

    ''' <summary>
    ''' Records the chosen block and the current dilution count in FormGeral, then recomputes this
    ''' sample's space in that block and rebuilds the dilution options to fit.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged

        FormGeral.numeroDoBlocoA_14 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_14 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_14)
        PreSelecionaAmostra()

    End Sub

    ''' <summary>
    ''' Rebuilds the pre-dilution choices for the chosen series and shows or hides the free-entry
    ''' groups.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged

        'Combo Numero De Pre Diluicões
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Doubling factors from 1 to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Powers of two interleaved with three times powers of two, from 1 to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        ' The free series has the single pre-dilution item "Livre"; which free group appears
        ' depends on the block stored in FormGeral, and for a block other than 1 or 2 both groups
        ' keep their current visibility.
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")

            If FormGeral.numeroDoBlocoA_14 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_14 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If

        End If

        ' Always selects the first option, so changing the series resets the pre-dilution to 1 or
        ' "Livre". If the text matched no series, the old list is kept and its first item is
        ' selected.
        ComboBoxPreDiluicao.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' The sample number is fixed at 14 here and is used for every load, space calculation and
    ''' save.
    ''' </summary>
    Public Sub New()

        NumeroDestaAmostra = 14
        localizacaoAmostras = ""
        ' Esta chamada é necessária pelo designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Data is loaded first so OrganizaCombos defaults only the combos the stored record left
    ''' unselected.
    ''' </summary>
    Private Sub FormAmostra14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carregaDados()
        OrganizaCombos()
    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    ''' <summary>
    ''' Runs whenever the form is shown or hidden, and is also called directly by SalvaAmostra. It
    ''' reloads the record and combos, then rebuilds localizacaoAmostras from the wells of the
    ''' selected block whose oval is red.
    ''' </summary>
    Private Sub FormAmostra14_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        carregaDados()
        ' Cleared each time so wells from an earlier pass or another block are never carried over.
        localizacaoAmostras = ""
        OrganizaCombos()

        Me.Refresh()
        ' Only the selected block is scanned. With block 1 and B1 and A4 red the result is
        ' "|B1|A4|"; with no red well it is "|"; with a block other than 1 or 2 it stays "".
        Select Case FormGeral.numeroDoBlocoA_14
            Case 1
                If OvalShapeB1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|B1"
                End If
                If OvalShapeC1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|C1"
                End If
                If OvalShapeD1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|D1"
                End If
                If OvalShapeA4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|A4"
                End If
                If OvalShapeB4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|B4"
                End If
                If OvalShapeC4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|C4"
                End If
                If OvalShapeD4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|D4"
                End If
                ' The closing bar means each well appears between two bars.
                localizacaoAmostras = localizacaoAmostras + "|"

            Case 2
                If OvalShape2B1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|2B1"
                End If
                If OvalShape2C1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|2C1"
                End If
                If OvalShape2D1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|2D1"
                End If
                If OvalShape2A4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|2A4"
                End If
                If OvalShape2B4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|2B4"
                End If
                If OvalShape2C4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|2C4"
                End If
                If OvalShape2D4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|2D4"
                End If
                localizacaoAmostras = localizacaoAmostras + "|"
        End Select

    End Sub


    ''' <summary>
    ''' Limits the dilution-count combo to the room left in the selected block and clamps the
    ''' current count to the new maximum, also updating the block group captions and colours and the
    ''' free-entry group.
    ''' </summary>
    Private Sub PreSelecionaAmostra()


        ' Kept as a String; an empty value becomes "0", and the later comparisons convert it to a
        ' number.
        Dim diluicaoDoBloco As String = ComboBoxNumeroDiluicaoBloco.Text
        If diluicaoDoBloco = "" Then
            diluicaoDoBloco = 0
        End If

        Dim blocoSelecionado As Integer, espacoNoBloco As Integer


        FormGeral.frmchild4.calculaEspacoNoBloco()


        ' Read from FormGeral, not from the combo, so it reflects the value last written by
        ' OrganizaCombos or the block handler.
        blocoSelecionado = FormGeral.numeroDoBlocoA_14


        If blocoSelecionado = "1" Then
            GroupBoxBloco1.Visible = True
            GroupBoxBloco2.Visible = True

            GroupBoxBloco1.Text = "Bloco 01 - SELECIONADO"
            GroupBoxBloco2.Text = "Bloco 02"

            GroupBoxBloco1.ForeColor = Color.DarkGreen
            GroupBoxBloco2.ForeColor = Color.LightGray

            If ComboBoxSerieDiluicoes.Text = "Livre" Then
                GroupBoxLivre.Visible = True
                GroupBoxLivre2.Visible = False
            End If


            ' In block 1 the occupied space also counts numeroPadroesPorBloco, and the number of
            ' options is 7 minus that space. Example: selecaoIncial 2 and numeroPadroesPorBloco 1
            ' give 3, so options 1 to 4 and a stored count of 5 becomes 4. A space below 1 matches
            ' no branch and leaves the list and count unchanged.
            espacoNoBloco = selecaoIncial + FormGeral.numeroPadroesPorBloco
            If espacoNoBloco = "1" Then

                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                If diluicaoDoBloco > 6 Then
                    diluicaoDoBloco = 6
                End If
            ElseIf espacoNoBloco = "2" Then

                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                If diluicaoDoBloco > 5 Then
                    diluicaoDoBloco = 5
                End If
            ElseIf espacoNoBloco = "3" Then

                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                If diluicaoDoBloco > 4 Then
                    diluicaoDoBloco = 4
                End If

            ElseIf espacoNoBloco = "4" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                If diluicaoDoBloco > 3 Then
                    diluicaoDoBloco = 3
                End If

            ElseIf espacoNoBloco = "5" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                If diluicaoDoBloco > 2 Then
                    diluicaoDoBloco = 2
                End If

            ElseIf espacoNoBloco = "6" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                If diluicaoDoBloco > 1 Then
                    diluicaoDoBloco = 1
                End If
            ElseIf espacoNoBloco >= 7 Then

                ' No room left: the only choice is 0 and the count is forced to 0.
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                diluicaoDoBloco = 0
            End If

        ElseIf blocoSelecionado = "2" Then
            GroupBoxBloco1.Visible = True
            GroupBoxBloco2.Visible = True

            GroupBoxBloco1.Text = "Bloco 01"
            GroupBoxBloco2.Text = "Bloco 02 - SELECIONADO"

            GroupBoxBloco1.ForeColor = Color.LightGray
            GroupBoxBloco2.ForeColor = Color.DarkGreen

            If ComboBoxSerieDiluicoes.Text = "Livre" Then
                GroupBoxLivre.Visible = False
                GroupBoxLivre2.Visible = True
            End If

            ' Block 2 uses selecaoIncial alone and allows 8 minus it options. Example: a space of
            ' 3 gives options 1 to 5 and a count of 7 becomes 5.
            espacoNoBloco = selecaoIncial
            If espacoNoBloco = "1" Then

                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                If diluicaoDoBloco > 7 Then
                    diluicaoDoBloco = 7
                End If
            ElseIf espacoNoBloco = "2" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                If diluicaoDoBloco > 6 Then
                    diluicaoDoBloco = 6
                End If
            ElseIf espacoNoBloco = "3" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                If diluicaoDoBloco > 5 Then
                    diluicaoDoBloco = 5
                End If

            ElseIf espacoNoBloco = "4" Then

                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                If diluicaoDoBloco > 4 Then
                    diluicaoDoBloco = 4
                End If

            ElseIf espacoNoBloco = "5" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                If diluicaoDoBloco > 3 Then
                    diluicaoDoBloco = 3
                End If

            ElseIf espacoNoBloco = "6" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                If diluicaoDoBloco > 2 Then
                    diluicaoDoBloco = 2
                End If
            ElseIf espacoNoBloco = "7" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                If diluicaoDoBloco > 1 Then
                    diluicaoDoBloco = 1
                End If
            ElseIf espacoNoBloco > 7 Then

                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                diluicaoDoBloco = 0
            End If

        End If
        'atualiza combo
        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' Writes the possibly clamped count back; this runs for any block value, including one
        ' that skipped both branches.
        ComboBoxNumeroDiluicaoBloco.Text = diluicaoDoBloco
    End Sub
End Class
