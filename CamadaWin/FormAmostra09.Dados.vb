' Edits sample number 9 of an assay. It loads the sample's record through EnsaioAmostraBLL into
' the controls and keeps the block, dilution-series, pre-dilution and dilution-count combos
' consistent with each other. It saves the fields back through FormGeral.frmChild4. State is
' shared through FormGeral (selected block, dilutions per block, number of blocks, standards per
' block, assay number) and through the form's fields selecaoIncial, amostra and
' localizacaoAmostras. Loading always runs carregaDados before OrganizaCombos, which computes the
' starting space with calculaEspacoNoBlocoPorAmostra and then lets PreSelecionaAmostra limit the
' dilution counts that fit.
Imports CamadaBLL
Imports CamadaDTO


Partial Public Class FormAmostra09
    Inherits System.Windows.Forms.Form


#Region "fucntions"

    ''' <summary>
    ''' Defaults each of the three dilution combos to its first item when nothing is selected, so
    ''' later reads of their Text never meet an unselected combo. It then derives the free space,
    ''' limits the dilution counts and rebuilds the block list from FormGeral.numeroBlocos.
    ''' </summary>
    Public Sub OrganizaCombos()

        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = (-1) Then

            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0

        End If

        If ComboBoxPreDiluicao.SelectedIndex = (-1) Then

            ComboBoxPreDiluicao.SelectedIndex = 0

        End If

        If ComboBoxSerieDiluicoes.SelectedIndex = (-1) Then

            ComboBoxSerieDiluicoes.SelectedIndex = 0

        End If

        ' With a single block the second block's group is still made visible by
        ' PreSelecionaAmostra, but it is disabled so none of its controls can be used.
        If FormGeral.numeroBlocos = 1 Then

            GroupBoxBloco2.Enabled = False

        End If

        ' selecaoIncial must be set before PreSelecionaAmostra, which turns it into the number of
        ' dilutions still allowed in the selected block.
        selecaoIncial = FormGeral.frmChild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_09)

        PreSelecionaAmostra()

        ' Rebuilding the block list clears its selection. With one block, index 0 is forced; with
        ' two blocks, the selection comes only from the Text assignment below. Any other block
        ' count leaves the list as it was.
        If FormGeral.numeroBlocos = 1 Then

            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0

        ElseIf FormGeral.numeroBlocos = 2 Then

            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})

        End If


        ' The block and dilution count kept in FormGeral override what carregaDados put in these
        ' combos, so the values stored while switching blocks are the ones shown.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_09
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_09

    End Sub

    ''' <summary>
    ''' Returns False at the first empty required field, checked in the order concentration,
    ''' identification, unit, after showing a message and focusing that control. Otherwise it
    ''' returns True after saving. With no declared return type, the result is an Object holding a
    ''' Boolean.
    ''' </summary>
    Public Function SalvaAmostra()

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

        End If

        ' Every value is passed as control text, in the same field order that carregaDados reads
        ' back. Free boxes 1 to 7 match block 1 wells B1, C1, D1, A4, B4, C4, D4, and boxes 8 to
        ' 14 match the same wells of block 2.
        FormGeral.frmChild4.SalvaDadosAmostra(NumeroDestaAmostra, _
                                              TextBoxIdentificacaoAmostra.Text, _
                                              TextBoxCodigoAmostra.Text, _
                                              ComboBoxSerieDiluicoes.Text, _
                                              ComboBoxPreDiluicao.Text, _
                                              ComboBoxNumeroDoBloco.Text, _
                                              ComboBoxNumeroDiluicaoBloco.Text, _
                                              TextBoxConcentracao.Text, _
                                              ComboBoxUnidade.Text, _
                                              TextBoxObservacao.Text, _
                                              TextBoxLivre1.Text, _
                                              TextBoxLivre2.Text, _
                                              TextBoxLivre3.Text, _
                                              TextBoxLivre4.Text, _
                                              TextBoxLivre5.Text, _
                                              TextBoxLivre6.Text, _
                                              TextBoxLivre7.Text, _
                                              TextBoxLivre8.Text, _
                                              TextBoxLivre9.Text, _
                                              TextBoxLivre10.Text, _
                                              TextBoxLivre11.Text, _
                                              TextBoxLivre12.Text, _
                                              TextBoxLivre13.Text, _
                                              TextBoxLivre14.Text)


        ' The well positions are saved as a separate attribute after the main data, keyed by assay
        ' number and sample number, rebuilt from the wells of the values just saved.
        Dim bll As New EnsaioAmostraBLL
        ' The visibility handler is called directly, not through a visibility change, to reuse its
        ' reload and well scan. Without that call, localizacaoAmostras would keep whatever the
        ' last show or hide produced.
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
        'atualiza

        FormAmostra09_VisibleChanged(Me, EventArgs.Empty)
        ' Example: block 1 with wells B1 and C1 red saves "|B1|C1|"; with no red well it saves
        ' "|".
        bll.SalvaAtributoEnsaioAmostra(numeroEnsaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)

        Return True

    End Function

    ''' <summary>
    ''' Reads the record by assay number and sample number into the amostra field and copies it into
    ''' the controls. The series is set before the pre-dilution. If that assignment raises
    ''' ComboBoxSerieDiluicoes_SelectedIndexChanged, which rebuilds the pre-dilution list and resets
    ''' it to the first item, the stored pre-dilution is still applied after the reset.
    ''' </summary>
    Public Sub carregaDados()

        Dim bllAmostra As New EnsaioAmostraBLL
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio

        amostra = bllAmostra.GetEnsaioAmostrasPorCodigo(numeroEnsaio, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes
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
    ''' The block number is written to FormGeral before PreSelecionaAmostra runs, because that
    ''' method picks its branch from FormGeral.numeroDoBlocoA_09. The dilution count stored is the
    ''' one selected before its list is rebuilt. This handler also fires when OrganizaCombos sets
    ''' the block combo's selection.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged

        ' The space is computed from the block number just selected in the combo, which the next
        ' lines also store.
        selecaoIncial = FormGeral.frmChild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, ComboBoxNumeroDoBloco.SelectedItem)
        FormGeral.numeroDoBlocoA_09 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_09 = ComboBoxNumeroDiluicaoBloco.SelectedItem


        PreSelecionaAmostra()

    End Sub

    ''' <summary>
    ''' Rebuilds the pre-dilution choices for the chosen series and then resets the selection to the
    ''' first item, so a pre-dilution from another series is not kept.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged

        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then

            ComboBoxPreDiluicao.Items.Clear()
            ' Factor 2 series: successive doublings from 1 to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})

            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then

            ComboBoxPreDiluicao.Items.Clear()

            ' Factor 1.5 series: 1, then each power of two from 2 to 128 followed by 1.5 times it
            ' (2, 3, 4, 6, up to 128, 192), ending at 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})

            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()

        End If

        ' The free series has the single pre-dilution "Livre" and shows only the free-entry group
        ' of the currently stored block. A stored block other than 1 or 2 leaves both groups as
        ' they were.
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")

            If FormGeral.numeroDoBlocoA_09 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_09 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If


        End If

        ComboBoxPreDiluicao.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' The sample number is fixed at 9 and localizacaoAmostras is emptied first, so both hold
    ''' values before InitializeComponent runs.
    ''' </summary>
    Public Sub New()

        NumeroDestaAmostra = 9
        localizacaoAmostras = ""

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#End Region


    ''' <summary>
    ''' Data is loaded first so OrganizaCombos only defaults combos that the record left unselected,
    ''' then applies the stored block and dilution count.
    ''' </summary>
    Private Sub FormAmostra09_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        carregaDados()
        OrganizaCombos()


    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave


    End Sub

    ''' <summary>
    ''' Runs on every show and every hide, and also directly from SalvaAmostra. Each run reloads the
    ''' record, reorganizes the combos, repaints and then lists the red wells of the stored block.
    ''' Each red well adds "|" plus its name, followed by one closing "|"; block 2 names carry a "2"
    ''' prefix. A block number other than 1 or 2 leaves the list empty.
    ''' </summary>
    Private Sub FormAmostra09_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged


        carregaDados()

        localizacaoAmostras = ""

        OrganizaCombos()
        Refresh()

        Select Case FormGeral.numeroDoBlocoA_09

            Case 1

                ' Wells are checked in a fixed order (B1, C1, D1, A4, B4, C4, D4), so the saved
                ' string follows this order, not the order in which wells turned red.
                If OvalShapeB1.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|B1"

                End If

                If OvalShapeC1.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|C1"

                End If

                If OvalShapeD1.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|D1"

                End If

                If OvalShapeA4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|A4"

                End If

                If OvalShapeB4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|B4"

                End If

                If OvalShapeC4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|C4"

                End If

                If OvalShapeD4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|D4"

                End If

                localizacaoAmostras = localizacaoAmostras & "|"

            Case 2

                If OvalShape2B1.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|2B1"

                End If

                If OvalShape2C1.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|2C1"

                End If

                If OvalShape2D1.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|2D1"

                End If

                If OvalShape2A4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|2A4"

                End If

                If OvalShape2B4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|2B4"

                End If

                If OvalShape2C4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|2C4"

                End If

                If OvalShape2D4.BackColor = Color.Red Then

                    localizacaoAmostras = localizacaoAmostras & "|2D4"

                End If

                localizacaoAmostras = localizacaoAmostras & "|"

        End Select


    End Sub

    ''' <summary>
    ''' Turns the free space of the selected block into the list of allowed dilution counts and
    ''' clamps the current count to it. quantidadeDiluicoes is a String compared with numbers
    ''' through implicit conversion; an empty value is treated as 0.
    ''' </summary>
    Private Sub PreSelecionaAmostra()

        Dim quantidadeDiluicoes As String = ComboBoxNumeroDiluicaoBloco.Text

        Dim bloco As Integer

        If quantidadeDiluicoes = "" Then

            quantidadeDiluicoes = 0

        End If

        FormGeral.frmChild4.calculaEspacoNoBloco()

        Select Case FormGeral.numeroDoBlocoA_09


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

                ' Block 1 adds the standards per block to the starting space; block 2 uses
                ' selecaoIncial alone. Example: selecaoIncial 2 with 1 standard gives 3, so the
                ' list offers 1 to 4 and a current count of 5 becomes 4.
                bloco = selecaoIncial + FormGeral.numeroPadroesPorBloco


                ' For bloco 1 to 6 the largest count offered is 7 minus bloco. A value of 7 or
                ' more offers only 0 and forces the count to 0. A value of 0 or below matches no
                ' case, so the previous list and count stay.
                Select Case bloco

                    Case "1"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})

                        If quantidadeDiluicoes > 6 Then

                            quantidadeDiluicoes = 6

                        End If

                    Case "2"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})


                        If quantidadeDiluicoes > 5 Then

                            quantidadeDiluicoes = 5

                        End If

                    Case "3"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})

                        If quantidadeDiluicoes > 4 Then

                            quantidadeDiluicoes = 4

                        End If

                    Case "4"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})

                        If quantidadeDiluicoes > 3 Then

                            quantidadeDiluicoes = 3

                        End If

                    Case "5"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})

                        If quantidadeDiluicoes > 2 Then

                            quantidadeDiluicoes = 2

                        End If

                    Case "6"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})

                        If quantidadeDiluicoes > 1 Then
                            quantidadeDiluicoes = 1
                        End If

                    Case Is >= 7

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        quantidadeDiluicoes = 0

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


                ' Block 2 allows one more dilution at the same position: 8 minus bloco for values
                ' 1 to 7. For example, selecaoIncial 3 offers 1 to 5, and values above 7 offer
                ' only 0. A value of 0 or below matches no case.
                bloco = selecaoIncial

                Select Case bloco

                    Case "1"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})

                        If quantidadeDiluicoes > 7 Then

                            quantidadeDiluicoes = 7

                        End If

                    Case "2"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If quantidadeDiluicoes > 6 Then

                            quantidadeDiluicoes = 6

                        End If

                    Case "3"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})

                        If quantidadeDiluicoes > 5 Then

                            quantidadeDiluicoes = 5

                        End If

                    Case "4"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})

                        If quantidadeDiluicoes > 4 Then

                            quantidadeDiluicoes = 4

                        End If

                    Case "5"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If quantidadeDiluicoes > 3 Then

                            quantidadeDiluicoes = 3

                        End If

                    Case "6"

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})

                        If quantidadeDiluicoes > 2 Then

                            quantidadeDiluicoes = 2

                        End If

                    Case "7"


                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})

                        If quantidadeDiluicoes > 1 Then

                            quantidadeDiluicoes = 1

                        End If

                    Case Is > 7

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        quantidadeDiluicoes = 0

                End Select

        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()

        ' The clamped count is written back as the combo text, so a count larger than the block
        ' allows is replaced by the largest allowed one.
        ComboBoxNumeroDiluicaoBloco.Text = quantidadeDiluicoes

    End Sub

End Class
