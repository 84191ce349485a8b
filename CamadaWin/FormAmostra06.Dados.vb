' Partial form that edits sample number 6 of the current assay: it loads the stored record into
' its text boxes and combos, checks and saves them back, and records which wells of the chosen
' block are marked. Shared values on FormGeral (assay number, block count, this sample's block and
' dilution count) and calculations on FormGeral.frmchild4 decide which dilution counts are
' offered. Loading runs carregaDados before OrganizaCombos, which in turn calls
' PreSelecionaAmostra, and the block and series combos' change handlers rerun parts of that chain.
' Saving writes the fields first and then rebuilds and stores the well location string through the
' visibility handler.
Imports CamadaBLL
Partial Public Class FormAmostra06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sample number is fixed at 6 here, and every load, save and space calculation below
    ''' passes it to identify this sample.
    ''' </summary>
    Sub New()

        NumeroDestaAmostra = 6
        localizacaoAmostras = ""

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().

    End Sub

    ''' <summary>
    ''' Fills in defaults and block-dependent choices after data has been loaded. Only combos still
    ''' without a selection are forced to their first item, so values already loaded by carregaDados
    ''' are kept.
    ''' </summary>
    Public Sub OrganizaCombos()
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        End If
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then
            ComboBoxPreDiluicao.SelectedIndex = 0
        End If
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            ComboBoxSerieDiluicoes.SelectedIndex = 0
        End If
        ' With a single block, the block 2 area cannot be used.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False
        End If
        ' selecaoIncial must be computed before PreSelecionaAmostra, which uses it to decide how
        ' many dilutions still fit in the block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_06)
        PreSelecionaAmostra()
        ' The block list is rebuilt from the block count. With one block its only item is selected
        ' at once, which fires ComboBoxNumeroDoBloco_SelectedIndexChanged and updates the shared
        ' block fields. With a count other than 1 or 2 the list is left as it was.
        If FormGeral.numeroBlocos = 1 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If
        ' The shared values on FormGeral take precedence over whatever carregaDados put in these
        ' two combos.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_06
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_06
    End Sub

    ''' <summary>
    ''' Returns a boxed Boolean. It returns False after showing a message and focusing the first
    ''' empty required field, checked in the order concentration, identification, unit. It returns
    ''' True after both saves.
    ''' </summary>
    Public Function SalvaAmostra() As Object
        If TextBoxConcentracao.Text = "" Then
            MsgBox(" O campo concentração é obrigatório", MsgBoxStyle.OkOnly)
            TextBoxConcentracao.Focus()
            Return False
        ElseIf TextBoxIdentificacaoAmostra.Text = "" Then
            MsgBox(" O campo identificação é de preenchimento obrigatório", MsgBoxStyle.OkOnly)
            TextBoxIdentificacaoAmostra.Focus()
            Return False
        ElseIf ComboBoxUnidade.SelectedIndex = -1 Then
            MsgBox(" O campo unidade é de preenchimento obrigatório", MsgBoxStyle.OkOnly)
            ComboBoxUnidade.Focus()
            Return False
        Else
            ' Fields are passed by position, and the fourteen free-entry boxes go in the same
            ' order carregaDados fills them: block 1 wells first, then block 2 wells.
            FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)
            Dim ensaioAmostraBLL As New EnsaioAmostraBLL()
            ' Rebuilt from the wells of the values just saved before it is stored.
            FormAmostra06_VisibleChanged(Me, EventArgs.Empty)
            ' Stored as its own attribute of assay and sample. A value of "|" means no red well in
            ' the chosen block, and an empty string means the block was neither 1 nor 2.
            ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(FormGeral.numeroEnsaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Reads this sample's record for the current assay into the amostra field and copies it into
    ''' the controls. Setting a combo's Text to one of its items selects that item, so these
    ''' assignments can fire the combos' change handlers.
    ''' </summary>
    Public Sub carregaDados()
        Dim ensaioAmostraBLL As New EnsaioAmostraBLL()
        amostra = ensaioAmostraBLL.GetEnsaioAmostrasPorCodigo(FormGeral.numeroEnsaio, NumeroDestaAmostra)
        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ' Series is set before pre-dilution because a series change rebuilds the pre-dilution list
        ' and resets it to the first item, which would overwrite the loaded value.
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes
        ' Boxes 1 to 7 hold block 1 wells B1, C1, D1, A4, B4, C4, D4 in that order, and boxes 8 to
        ' 14 hold the same wells of block 2.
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
    ''' Loads first so that OrganizaCombos only fills in defaults where the record left a combo
    ''' without a selection.
    ''' </summary>
    Private Sub FormAmostra06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        carregaDados()
        OrganizaCombos()

    End Sub
    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub
    ''' <summary>
    ''' Runs both when the form is shown and when it is hidden, and SalvaAmostra also calls it
    ''' directly. It reloads and reorganizes the form and repaints it. It then rebuilds
    ''' localizacaoAmostras from the wells drawn red in the chosen block.
    ''' </summary>
    Private Sub FormAmostra06_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        carregaDados()
        ' Cleared before the wells are scanned so that repeated calls do not append to an older
        ' list.
        localizacaoAmostras = ""
        OrganizaCombos()
        Me.Refresh()
        ' Wells are checked in a fixed order, and each red one adds a pipe and its label, then a
        ' closing pipe is added. For example, in block 1 with B1 and A4 red the result is
        ' "|B1|A4|", and with none red it is "|". Block 2 labels carry a leading 2, as in "|2C1|".
        Select Case FormGeral.numeroDoBlocoA_06

            Case 1
                If OvalShapeB1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "B1"
                End If
                If OvalShapeC1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "C1"
                End If
                If OvalShapeD1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "D1"
                End If
                If OvalShapeA4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "A4"
                End If
                If OvalShapeB4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "B4"
                End If
                If OvalShapeC4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "C4"
                End If
                If OvalShapeD4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "D4"
                End If

                localizacaoAmostras = localizacaoAmostras + "|"
            Case 2
                If OvalShape2B1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "2B1"
                End If
                If OvalShape2C1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "2C1"
                End If
                If OvalShape2D1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "2D1"
                End If
                If OvalShape2A4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "2A4"
                End If
                If OvalShape2B4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "2B4"
                End If
                If OvalShape2C4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "2C4"
                End If
                If OvalShape2D4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras + "|" + "2D4"
                End If

                localizacaoAmostras = localizacaoAmostras + "|"
        End Select

    End Sub

    ''' <summary>
    ''' Limits the dilution-count combo to the wells still free in the chosen block and clamps the
    ''' current count to that limit, then writes the count back as text. An empty count is treated
    ''' as 0.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        Dim quantidadeAmostra As String = ComboBoxNumeroDiluicaoBloco.Text
        If (quantidadeAmostra = "") Then
            ' Assigning 0 to a String variable stores "0". The later > comparisons convert the
            ' text to a number.
            quantidadeAmostra = 0
        End If
        ' Called for its effect on frmchild4 before the block is examined; its result is not used
        ' here.
        FormGeral.frmchild4.calculaEspacoNoBloco()
        Select Case FormGeral.numeroDoBlocoA_06
            ' Block 1 is highlighted, and for a free series only block 1's free-entry area is
            ' shown.
            Case "1"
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

                ' In block 1 the used space is selecaoIncial plus the standards per block, and the
                ' number of offered counts is 7 minus that sum. For example, selecaoIncial 2 and 1
                ' standard give 3, so the list is 1 to 4 and a current count of 6 becomes 4. From
                ' 7 up only 0 is offered. A sum below 1 matches no case and leaves the list and
                ' count unchanged.
                Select Case selecaoIncial + FormGeral.numeroPadroesPorBloco
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})

                        If quantidadeAmostra > 6 Then
                            quantidadeAmostra = 6
                        End If


                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})

                        If quantidadeAmostra > 5 Then
                            quantidadeAmostra = 5
                        End If

                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})

                        If quantidadeAmostra > 4 Then
                            quantidadeAmostra = 4
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})

                        If quantidadeAmostra > 3 Then
                            quantidadeAmostra = 3
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})

                        If quantidadeAmostra > 2 Then
                            quantidadeAmostra = 2
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})

                        If quantidadeAmostra > 1 Then
                            quantidadeAmostra = 1
                        End If
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        quantidadeAmostra = 0
                End Select

            ' Block 2 follows the same steps as block 1, with the highlight and the free-entry
            ' area swapped.
            Case "2"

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
                ' Standards are not added here, and the offered counts are 8 minus selecaoIncial:
                ' 1 gives 1 to 7, 7 gives only 1, and anything above 7 gives only 0. For example,
                ' selecaoIncial 3 gives 1 to 5, so a count of 6 becomes 5.
                Select Case selecaoIncial
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})

                        If quantidadeAmostra > 7 Then
                            quantidadeAmostra = 7
                        End If


                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})

                        If quantidadeAmostra > 6 Then
                            quantidadeAmostra = 6
                        End If

                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})

                        If quantidadeAmostra > 5 Then
                            quantidadeAmostra = 5
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})

                        If quantidadeAmostra > 4 Then
                            quantidadeAmostra = 4
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})

                        If quantidadeAmostra > 3 Then
                            quantidadeAmostra = 3
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})

                        If quantidadeAmostra > 2 Then
                            quantidadeAmostra = 2
                        End If
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})

                        If quantidadeAmostra > 1 Then
                            quantidadeAmostra = 1
                        End If
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        quantidadeAmostra = 0
                End Select
        End Select
        ComboBoxNumeroDiluicaoBloco.Refresh()

        ' Written last, after the list has been rebuilt, so the combo shows the clamped count.
        ComboBoxNumeroDiluicaoBloco.Text = quantidadeAmostra

    End Sub

    ''' <summary>
    ''' Stores the new block and the current dilution-count selection in the shared FormGeral
    ''' fields. It then recomputes the space this sample uses in that block before rebuilding the
    ''' count list, because PreSelecionaAmostra reads selecaoIncial and the shared block number.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        FormGeral.numeroDoBlocoA_06 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_06 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_06)
        PreSelecionaAmostra()


    End Sub

    ''' <summary>
    ''' Rebuilds the pre-dilution choices for the chosen series and shows or hides the free-entry
    ''' areas. The multiple-of-2 series offers powers of two from 1 to 256. The 1,5 series places
    ''' three times each power of two, from 3 up to 192, between those powers. The free series
    ''' offers only the item "Livre" and shows the free-entry area of the current block.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")
            If FormGeral.numeroDoBlocoA_06 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_06 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If
        End If

        ' The pre-dilution selection returns to the first item whenever this handler runs,
        ' discarding any earlier choice.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub
End Class
