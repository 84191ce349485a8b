' Edits the data of sample number 2 of the current assay on a form, backed by the BLL layer and by
' shared values and the child form held in FormGeral. On Load and on every visibility change,
' carregaDados fills the controls from the stored sample and OrganizaCombos then rebuilds the
' combo boxes. OrganizaCombos asks FormGeral.frmchild4 for this sample's start position in the
' chosen block, and PreSelecionaAmostra uses it to limit how many dilutions may be picked. The
' VisibleChanged handler also reads which well shapes are red into localizacaoAmostras.
' SalvaAmostra validates the fields, hands them to frmchild4, re-runs that handler and stores the
' rebuilt location string.
Partial Public Class FormAmostra02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts every combo into a usable state after carregaDados has filled them, and fixes which
    ''' blocks may be chosen from FormGeral.numeroBlocos.
    ''' </summary>
    Public Sub OrganizaCombos()


        ' Falls back to the first item when the loaded text matched no entry, so these three
        ' combos need at least one item here.
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        End If

        If ComboBoxPreDiluicao.SelectedIndex = -1 Then
            ComboBoxPreDiluicao.SelectedIndex = 0
        End If
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            ComboBoxSerieDiluicoes.SelectedIndex = 0
        End If

        ' With a single block the second block's controls are disabled, though PreSelecionaAmostra
        ' still leaves that group box visible.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False
        End If

        ' selecaoIncial must be computed before PreSelecionaAmostra, which bases the allowed
        ' dilution counts on it.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_02)
        PreSelecionaAmostra()
        ' The block list is rebuilt from numeroBlocos, with {1} for one block and {1, 2} for two;
        ' any other count leaves the list as it was.
        If FormGeral.numeroBlocos = 1 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ' Moving from no selection to index 0 raises
            ' ComboBoxNumeroDoBloco_SelectedIndexChanged, which writes the block back to FormGeral
            ' and recalculates the dilution list.
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then

            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})

        End If

        ' Restores the block and dilution count from the values FormGeral keeps for sample 2, so
        ' they override what carregaDados loaded.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_02
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_02

    End Sub

    ''' <summary>
    ''' Returns True once the data is handed on and the location saved, or False after the first
    ''' empty required field, which then gets the focus.
    ''' </summary>
    Public Function SalvaAmostra()

        'verifica se ambos campos estão preenchidos corretamente, e chama a rotina de salvamento

        If TextBoxConcentracao.Text = "" Then
            ' The checks run in order (concentration, identification, then unit), and only the
            ' first missing field is reported.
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

            'salva os dados
            FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, _
                                                   ComboBoxSerieDiluicoes.Text, _
                                                   ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, _
                                                   TextBoxObservacao.Text, _
                                                 TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)
            'Salva a atualização no Banco de Dados
            Dim _EnsaioAmostraBLL As New CamadaBLL.EnsaioAmostraBLL
            Dim numEnsaio As Integer
            numEnsaio = FormGeral.numeroEnsaio
            ' Calling the visibility handler directly reloads the controls and rebuilds
            ' localizacaoAmostras from the shapes' current colours before that string is stored.
            FormAmostra02_VisibleChanged(Me, EventArgs.Empty)
            ' Only the localizacaoAmostras attribute is written to the database here, keyed by
            ' assay and sample number.
            _EnsaioAmostraBLL.SalvaAtributoEnsaioAmostra(numEnsaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)

            Return True
        End If

    End Function

    ''' <summary>
    ''' Overwrites every control with the stored sample for this assay and sample number, so unsaved
    ''' edits are lost on each call.
    ''' </summary>
    Public Sub carregaDados()
        'carrega os dados ja salvos do objeto amostra
        Dim _EnsaioAmostraBLL As New CamadaBLL.EnsaioAmostraBLL
        Dim numEnsaio As Integer
        numEnsaio = FormGeral.numeroEnsaio
        ' The fetched sample is kept in a field so the same record backs all the assignments
        ' below.
        amostra = _EnsaioAmostraBLL.GetEnsaioAmostrasPorCodigo(numEnsaio, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes

        ' The first seven free boxes map in order to the block 1 positions B1, C1, D1, A4, B4, C4
        ' and D4, the same labels as the block 1 shapes.
        TextBoxLivre1.Text = amostra.livreB1
        TextBoxLivre2.Text = amostra.livreC1
        TextBoxLivre3.Text = amostra.livreD1
        TextBoxLivre4.Text = amostra.livreA4
        TextBoxLivre5.Text = amostra.livreB4
        TextBoxLivre6.Text = amostra.livreC4
        TextBoxLivre7.Text = amostra.livreD4

        ' Boxes 8 to 14 map to the same positions in block 2, prefixed with 2.
        TextBoxLivre8.Text = amostra.livre2B1
        TextBoxLivre9.Text = amostra.livre2C1
        TextBoxLivre10.Text = amostra.livre2D1
        TextBoxLivre11.Text = amostra.livre2A4
        TextBoxLivre12.Text = amostra.livre2B4
        TextBoxLivre13.Text = amostra.livre2C4
        TextBoxLivre14.Text = amostra.livre2D4

    End Sub

    ''' <summary>
    ''' A new block choice is copied into FormGeral together with the current dilution count, and
    ''' the start position and dilution list are recalculated for that block.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        FormGeral.numeroDoBlocoA_02 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_02 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_02)
        PreSelecionaAmostra()
    End Sub


    ''' <summary>
    ''' Rebuilds the pre-dilution list for the chosen series and shows the free-entry boxes only for
    ''' the "Livre" series.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged


        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Powers of two from 1 to 256, nine choices.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Each power of two from 1 to 256 plus three times each power of two from 1 to 64, in
            ' ascending order, giving 16 choices.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")

            ' Only the free-entry box of the block currently held in FormGeral is shown.
            If FormGeral.numeroDoBlocoA_02 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()

            ElseIf FormGeral.numeroDoBlocoA_02 = 2 Then

                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If

        End If
        ' Selects the first entry of the rebuilt list, such as 1 for the geometric series or
        ' "Livre" for the free one.
        ComboBoxPreDiluicao.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' Fixes this form to sample 2; NumeroDestaAmostra is the key passed to every BLL and frmchild4
    ''' call in this class.
    ''' </summary>
    Sub New()

        NumeroDestaAmostra = 2
        localizacaoAmostras = ""
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub FormAmostra02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Data must be loaded first because OrganizaCombos only defaults combos that are still
        ' unselected after loading.
        carregaDados()
        OrganizaCombos()

    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    ''' <summary>
    ''' Runs both when the form is shown and when it is hidden, and again from SalvaAmostra, each
    ''' time reloading the controls and recomputing localizacaoAmostras.
    ''' </summary>
    Private Sub FormAmostra02_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        carregaDados()
        ' Cleared before the rebuild so positions from a previous pass never accumulate.
        localizacaoAmostras = ""
        OrganizaCombos()
        ' The shape colours are read only after the combos have been rebuilt and the form
        ' repainted.
        Me.Refresh()
        ' Only the shapes of the selected block are checked; a block number other than 1 or 2
        ' leaves the string empty.
        Select Case FormGeral.numeroDoBlocoA_02

            Case 1

                If Me.OvalShapeB1.BackColor = Color.Red Then
                    ' Each red shape adds its position with a leading separator; with B1 and C1
                    ' red the result is "|B1|C1|", and with none red it is "|".
                    localizacaoAmostras = localizacaoAmostras & "|" & "B1"
                End If

                If Me.OvalShapeC1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "C1"
                End If

                If Me.OvalShapeD1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "D1"
                End If

                If Me.OvalShapeA4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "A4"
                End If

                If Me.OvalShapeB4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "B4"
                End If

                If Me.OvalShapeC4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "C4"
                End If

                If Me.OvalShapeD4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "D4"
                End If

                ' The closing separator makes every position sit between two bars.
                localizacaoAmostras = localizacaoAmostras & "|"


            Case 2

                ' Block 2 positions carry a leading 2, as in "|2B1|2A4|".
                If Me.OvalShape2B1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "2B1"
                End If

                If Me.OvalShape2C1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "2C1"
                End If

                If Me.OvalShape2D1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "2D1"
                End If

                If Me.OvalShape2A4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "2A4"
                End If

                If Me.OvalShape2B4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "2B4"
                End If

                If Me.OvalShape2C4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "2C4"
                End If

                If Me.OvalShape2D4.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|" & "2D4"
                End If

                localizacaoAmostras = localizacaoAmostras & "|"


        End Select


    End Sub

    ''' <summary>
    ''' Limits the dilution-count list to what still fits after this sample's start position in the
    ''' chosen block, and keeps the current count within that limit.
    ''' </summary>
    Private Sub PreSelecionaAmostra()

        'Pré Seleciona uma amostra com base nas diluições restantes

        Dim numDiluicoesBloco As String = ComboBoxNumeroDiluicaoBloco.Text
        ' An empty combo is treated as zero dilutions so the numeric comparisons below can run.
        If numDiluicoesBloco = "" Then
            numDiluicoesBloco = 0
        End If
        ' Called before the block is read; its result is not used here.
        FormGeral.frmchild4.calculaEspacoNoBloco()

        Select Case FormGeral.numeroDoBlocoA_02

            Case "1"
                Me.GroupBoxBloco1.Visible = True
                Me.GroupBoxBloco2.Visible = True

                ' The selected block's title is marked and drawn dark green, and the other block's
                ' title is drawn light gray.
                Me.GroupBoxBloco1.Text = "Bloco 01 - SELECIONADO"
                Me.GroupBoxBloco2.Text = "Bloco 02"
                Me.GroupBoxBloco1.ForeColor = Color.DarkGreen
                Me.GroupBoxBloco2.ForeColor = Color.LightGray

                If Me.ComboBoxSerieDiluicoes.Text = "Livre" Then
                    Me.GroupBoxLivre.Visible = True
                    Me.GroupBoxLivre2.Visible = False
                End If

                Dim ua As Integer
                ' In block 1 the standards per block are added to the start position, so the same
                ' start leaves fewer dilutions than in block 2.
                ua = selecaoIncial + FormGeral.numeroPadroesPorBloco

                ' Position ua allows 7 minus ua dilutions; for example selecaoIncial 2 with one
                ' standard gives ua 3 and the list 1 to 4, and a previous count of 5 is cut to 4.
                Select Case ua


                    Case "1"
                        'B1
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})

                        If numDiluicoesBloco > 6 Then
                            numDiluicoesBloco = 6
                        End If

                    Case "2"
                        ' C1
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If numDiluicoesBloco > 5 Then
                            numDiluicoesBloco = 5
                        End If

                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If numDiluicoesBloco > 4 Then
                            numDiluicoesBloco = 4
                        End If
                        ' D1
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If numDiluicoesBloco > 3 Then
                            numDiluicoesBloco = 3
                        End If
                        ' A4
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If numDiluicoesBloco > 2 Then
                            numDiluicoesBloco = 2
                        End If
                        ' B4
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If numDiluicoesBloco > 1 Then
                            numDiluicoesBloco = 1
                        End If

                    ' From position 7 on nothing fits, so only 0 is offered; a position below 1
                    ' matches no case and leaves the list unchanged.
                    Case Is >= 7

                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})

                        numDiluicoesBloco = 0


                End Select


            Case "2"
                Me.GroupBoxBloco1.Visible = True
                Me.GroupBoxBloco2.Visible = True

                Me.GroupBoxBloco1.Text = "Bloco 01"
                Me.GroupBoxBloco2.Text = "Bloco 02 - SELECIONADO"
                Me.GroupBoxBloco1.ForeColor = Color.LightGray
                Me.GroupBoxBloco2.ForeColor = Color.DarkGreen

                If Me.ComboBoxSerieDiluicoes.Text = "Livre" Then
                    Me.GroupBoxLivre.Visible = False
                    Me.GroupBoxLivre2.Visible = True
                End If

                Dim uua As Integer
                ' Block 2 uses the start position alone, with no standards added.
                uua = selecaoIncial

                ' Position uua allows 8 minus uua dilutions, so start 3 offers 1 to 5 and start 7
                ' offers only 1.
                Select Case uua
                    Case "1"
                        'B1
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})

                        If numDiluicoesBloco > 7 Then
                            numDiluicoesBloco = 7
                        End If

                    Case "2"
                        ' C1
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If numDiluicoesBloco > 6 Then
                            numDiluicoesBloco = 6
                        End If

                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If numDiluicoesBloco > 5 Then
                            numDiluicoesBloco = 5
                        End If
                        ' D1
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If numDiluicoesBloco > 4 Then
                            numDiluicoesBloco = 4
                        End If
                        ' A4
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If numDiluicoesBloco > 3 Then
                            numDiluicoesBloco = 3
                        End If
                        ' B4
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If numDiluicoesBloco > 2 Then
                            numDiluicoesBloco = 2

                        End If

                        'C4
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If numDiluicoesBloco > 1 Then
                            numDiluicoesBloco = 1
                        End If

                    ' Past position 7 only 0 is offered and the count is forced to 0.
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        numDiluicoesBloco = 0

                End Select

        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' Writes the clamped count back, so the combo never shows more dilutions than the rebuilt
        ' list allows.
        ComboBoxNumeroDiluicaoBloco.Text = numDiluicoesBloco
    End Sub

End Class
