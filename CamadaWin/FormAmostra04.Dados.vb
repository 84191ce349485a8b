' Edits sample number 4 of the current assay: it loads the stored sample record through
' EnsaioAmostraBLL, fills the form's controls, limits the dilution-count choices to the room left
' in the selected block, and saves the fields plus a string of marked wells. State is shared
' through FormGeral (numeroEnsaio, numeroBlocos, numeroDoBlocoA_04, numeroDiluicoesPorBlocoA_04
' and frmchild4), so the chosen block and dilution count outlive this form. Loading always runs
' carregaDados before OrganizaCombos, and OrganizaCombos computes selecaoIncial before
' PreSelecionaAmostra reads it.
Imports CamadaBLL
Imports CamadaDTO
Partial Public Class FormAmostra04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the combos into a usable state after carregaDados has filled them, then narrows the
    ''' dilution list through PreSelecionaAmostra.
    ''' </summary>
    Public Sub OrganizaCombos()

        ' Falls back to the first entry only when nothing is selected, so a value loaded by
        ' carregaDados that matches an item is kept.
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        End If

        If ComboBoxPreDiluicao.SelectedIndex = -1 Then
            ComboBoxPreDiluicao.SelectedIndex = 0
        End If

        ' When the index goes from -1 to 0, the change raises
        ' ComboBoxSerieDiluicoes_SelectedIndexChanged, which rebuilds the pre-dilution list and
        ' selects its first entry.
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            ComboBoxSerieDiluicoes.SelectedIndex = 0
        End If


        ' With a single block the second block's group box is disabled, so its wells cannot be
        ' used.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False

        End If

        ' selecaoIncial must be refreshed before PreSelecionaAmostra, whose Select Case reads it
        ' to size the dilution list.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(Me.NumeroDestaAmostra, FormGeral.numeroDoBlocoA_04)
        Me.PreSelecionaAmostra()

        If FormGeral.numeroBlocos = 1 Then
            ' Items.Clear resets the index to -1, so setting index 0 afterwards is a real change
            ' and raises ComboBoxNumeroDoBloco_SelectedIndexChanged, which writes block 1 back to
            ' FormGeral and runs PreSelecionaAmostra a second time.
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then
            ' With two blocks no index is set here; the Text assignment below picks the entry
            ' matching FormGeral.numeroDoBlocoA_04.
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If

        ' Restores the shared block and dilution count, overriding the values carregaDados took
        ' from the stored record.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_04
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_04


    End Sub

    ''' <summary>
    ''' Returns False, after a message and moving focus to the field, at the first empty required
    ''' field, checked in order concentration, identification, unit; otherwise it saves and returns
    ''' True.
    ''' </summary>
    Public Function SalvaAmostra()
        Dim idEnsaio As Integer
        Dim ensaioAmostraBLL As EnsaioAmostraBLL

        If TextBoxConcentracao.Text = "" Then
            MsgBox(" O campo concentração é obrigatório")
            TextBoxConcentracao.Focus()
            Return False

        ElseIf TextBoxIdentificacaoAmostra.Text = "" Then
            MsgBox(" O campo identificação é de preenchimento obrigatório")
            TextBoxIdentificacaoAmostra.Focus()
            Return False

        ElseIf ComboBoxUnidade.SelectedIndex = -1 Then
            MsgBox(" O campo unidade é de preenchimento obrigatório")
            ComboBoxUnidade.Focus()
            Return False
        Else

            ' Passes every field as shown text, including the fourteen free fields in the same
            ' order carregaDados reads them.
            FormGeral.frmchild4.SalvaDadosAmostra(Me.NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)

            ensaioAmostraBLL = New EnsaioAmostraBLL
            idEnsaio = FormGeral.numeroEnsaio


            ' Rebuilt from the wells of the values just saved before it is stored.
            FormAmostra04_VisibleChanged(Me, EventArgs.Empty)
            ' Stores the wells string under the attribute name "localizacaoAmostras" for this
            ' assay and sample number 4.
            Call ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(idEnsaio, (Me.NumeroDestaAmostra), "localizacaoAmostras",
                                                             localizacaoAmostras)

            Return True

        End If

    End Function

    ''' <summary>
    ''' Reads the record for sample 4 of the current assay and copies each field into its control;
    ''' combo Text set here stays only as text until OrganizaCombos runs.
    ''' </summary>
    Public Sub carregaDados()
        Dim ensaioAmostraBLL As New EnsaioAmostraBLL
        Dim idEnsaio As Integer = FormGeral.numeroEnsaio

        amostra = ensaioAmostraBLL.GetEnsaioAmostrasPorCodigo(idEnsaio, Me.NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes
        ' The first seven free fields map to block 1 wells B1, C1, D1, A4, B4, C4, D4, and the
        ' next seven to the same wells of block 2, matching the oval shapes checked in
        ' FormAmostra04_VisibleChanged.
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
    ''' The sample number is set before InitializeComponent, so it is already 4 when any handler
    ''' raised during initialization reads it.
    ''' </summary>
    Sub New()

        Me.NumeroDestaAmostra = 4
        localizacaoAmostras = ""
        ' This call is required by designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Load order matters: the record must be in the controls before OrganizaCombos applies
    ''' defaults and limits.
    ''' </summary>
    Private Sub FormAmostra04_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.carregaDados()
        Me.OrganizaCombos()
    End Sub

    Private Sub FormAmostra02_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave



    End Sub


    ''' <summary>
    ''' Reloads the record, reapplies the combo rules, and then rebuilds localizacaoAmostras from
    ''' the wells of the selected block whose shape is red.
    ''' </summary>
    Private Sub FormAmostra04_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        Me.carregaDados()
        ' Reset before appending, so wells from an earlier run are not carried into the new
        ' string.
        Me.localizacaoAmostras = ""
        Me.OrganizaCombos()

        ' Repaints before the shape colors are read.
        Me.Refresh()

        ' Each red well adds "|" plus its name, then one closing "|" follows; for example with B1
        ' and C4 red in block 1 the result is "|B1|C4|", with none red it is "|", and with a block
        ' other than 1 or 2 it stays empty.
        Select Case FormGeral.numeroDoBlocoA_04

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

                localizacaoAmostras = localizacaoAmostras + "|"

            Case 2
                ' Block 2 wells carry a leading "2", as in "|2B1|2D4|", so they differ from block
                ' 1 names in the stored string.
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
    ''' Offers only as many dilution counts as there are free places in the selected block and
    ''' clamps the current count to the largest offered value.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        ' The count is kept as a String; an empty text becomes 0, and the comparisons below
        ' convert it to a number.
        Dim numeroDiluicoes As String = ComboBoxNumeroDiluicaoBloco.Text

        If numeroDiluicoes = "" Then
            numeroDiluicoes = 0
        End If

        FormGeral.frmchild4.calculaEspacoNoBloco()

        Select Case FormGeral.numeroDoBlocoA_04
            ' In block 1 both group boxes stay visible and the selected one is marked by its title
            ' and dark green text.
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

                ' In block 1 the standards take room, so the sum of selecaoIncial and
                ' numeroPadroesPorBloco sets the list: 1 to 7 minus that sum; for example 2 plus 1
                ' gives 3, so options 1 to 4 and a stored 6 becomes 4. A sum of 7 or more leaves
                ' only 0, and a sum below 1 matches no case, leaving the list unchanged.
                Select Case selecaoIncial + FormGeral.numeroPadroesPorBloco
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If numeroDiluicoes > 6 Then
                            numeroDiluicoes = 6
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If numeroDiluicoes > 5 Then
                            numeroDiluicoes = 5
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If numeroDiluicoes > 4 Then
                            numeroDiluicoes = 4
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If numeroDiluicoes > 3 Then
                            numeroDiluicoes = 3
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If numeroDiluicoes > 2 Then
                            numeroDiluicoes = 2
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If numeroDiluicoes > 1 Then
                            numeroDiluicoes = 1
                        End If
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        numeroDiluicoes = 0
                End Select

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

                ' In block 2 only selecaoIncial counts and the list runs from 1 to 8 minus it; for
                ' example 3 gives options 1 to 5, and any value above 7 leaves only 0.
                Select Case selecaoIncial
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If numeroDiluicoes > 7 Then
                            numeroDiluicoes = 7
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If numeroDiluicoes > 6 Then
                            numeroDiluicoes = 6
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If numeroDiluicoes > 5 Then
                            numeroDiluicoes = 5
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If numeroDiluicoes > 4 Then
                            numeroDiluicoes = 4
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If numeroDiluicoes > 3 Then
                            numeroDiluicoes = 3
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If numeroDiluicoes > 2 Then
                            numeroDiluicoes = 2
                        End If
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If numeroDiluicoes > 1 Then
                            numeroDiluicoes = 1
                        End If
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        numeroDiluicoes = 0
                End Select
        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' Writes the possibly clamped count back, so a value no longer offered is replaced by the
        ' largest one that is.
        ComboBoxNumeroDiluicaoBloco.Text = numeroDiluicoes
    End Sub

    ''' <summary>
    ''' Saves the newly chosen block and the currently selected dilution count to FormGeral,
    ''' recomputes the starting position for this sample in that block, and rebuilds the dilution
    ''' list.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged

        FormGeral.numeroDoBlocoA_04 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_04 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(Me.NumeroDestaAmostra, FormGeral.numeroDoBlocoA_04)

        PreSelecionaAmostra()

    End Sub


    ''' <summary>
    ''' Rebuilds the pre-dilution list to match the chosen series; both geometric series hide the
    ''' free-value groups, while "Livre" offers the single entry "Livre" and shows the free-value
    ''' group of the selected block.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If Me.ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            Me.ComboBoxPreDiluicao.Items.Clear()
            Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If Me.ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            Me.ComboBoxPreDiluicao.Items.Clear()
            Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        If Me.ComboBoxSerieDiluicoes.Text = "Livre" Then

            Me.ComboBoxPreDiluicao.Items.Clear()
            Me.ComboBoxPreDiluicao.Items.Add("Livre")


            If FormGeral.numeroDoBlocoA_04 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()

            ElseIf FormGeral.numeroDoBlocoA_04 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If
        End If


        ' Selects the first entry of the list just built, 1 for either geometric series or "Livre"
        ' for the free series; for any other series text the previous list is kept and its first
        ' entry is chosen.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub


End Class
