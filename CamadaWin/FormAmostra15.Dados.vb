' Edit form for sample 15 of the current test (FormGeral.numeroEnsaio). On load or whenever
' visibility changes, it reads the stored sample through EnsaioAmostraBLL and then rebuilds the
' block and dilution combos from the free space that FormGeral.frmchild4 reports. When the mouse
' leaves the form, SalvaAmostra checks the required fields and pushes every field to frmchild4. It
' also stores a location string built from the red wells of the selected block. The chosen block
' and dilution count live in FormGeral.numeroDoBlocoA_15 and numeroDiluicoesPorBlocoA_15, so the
' combo handlers and PreSelecionaAmostra share that state with the rest of the program.
Partial Public Class FormAmostra15
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sample number and location are set before InitializeComponent, so any combo event raised
    ''' while the controls are built already sees sample 15.
    ''' </summary>
    Public Sub New()
        NumeroDestaAmostra = 15
        localizacaoAmostras = ""
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Puts the combos into a consistent state after data has been loaded; call it after
    ''' carregaDados, because it overwrites the block and dilution text that carregaDados wrote.
    ''' </summary>
    Sub OrganizaCombos()
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then ComboBoxPreDiluicao.SelectedIndex = 0
        ' Moving from -1 to 0 raises ComboBoxSerieDiluicoes_SelectedIndexChanged, which rebuilds
        ' the pre-dilution list and selects its first entry.
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then ComboBoxSerieDiluicoes.SelectedIndex = 0
        If FormGeral.numeroBlocos = 1 Then GroupBoxBloco2.Enabled = False
        ' selecaoIncial must be computed here because PreSelecionaAmostra reads it to size the
        ' dilution list.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_15)
        PreSelecionaAmostra()
        If FormGeral.numeroBlocos = 1 Then ' Se existir somente 1 bloco, coloca somente 01
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ' Selecting index 0 raises ComboBoxNumeroDoBloco_SelectedIndexChanged, which writes 1
            ' into FormGeral.numeroDoBlocoA_15 before the next step reads it back.
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then 'Se existirem somente 2 blocos, coloca 1 e 2
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If
        ' The block and dilution count kept in FormGeral take precedence over the stored sample
        ' values loaded earlier.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_15
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_15
    End Sub

    ''' <summary>
    ''' Returns False at the first empty required field, in the order concentration, identification,
    ''' unit, after showing a message and focusing that field; otherwise it returns True after
    ''' saving.
    ''' </summary>
    Function SalvaAmostra()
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
        ' Arguments are positional and follow the same field order that carregaDados reads, with
        ' Livre1 to Livre7 for wells B1, C1, D1, A4, B4, C4 and D4 of block 1 and Livre8 to
        ' Livre14 for the same wells of block 2.
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, _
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

        Dim bll As New CamadaBLL.EnsaioAmostraBLL
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra15_VisibleChanged(Me, EventArgs.Empty)
        ' The location string is stored as a separate sample attribute, after the handler has
        ' rebuilt it.
        bll.SalvaAtributoEnsaioAmostra(FormGeral.numeroEnsaio, NumeroDestaAmostra, _
        "localizacaoAmostras", localizacaoAmostras)
        Return True
    End Function

    ''' <summary>
    ''' Fills every edit control from the record for this test and sample number, and also keeps the
    ''' record in amostra.
    ''' </summary>
    Sub carregaDados()
        Dim bll As New CamadaBLL.EnsaioAmostraBLL
        amostra = bll.GetEnsaioAmostrasPorCodigo(FormGeral.numeroEnsaio, NumeroDestaAmostra)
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


    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        ' Both the block and the dilution count are copied into FormGeral; SelectedItem is Nothing
        ' when no dilution entry is selected.
        FormGeral.numeroDoBlocoA_15 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_15 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        ' Space is recomputed for the newly chosen block before the dilution list is rebuilt.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_15)
        PreSelecionaAmostra()
    End Sub

    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        ' The 2 series offers nine pre-dilutions, doubling from 1 to 256, and hides both
        ' free-entry groups.
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        ' The 1,5 series offers sixteen pre-dilutions between 1 and 256.
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        ' The free series has the single pre-dilution "Livre" and shows only the free-entry group
        ' for the current block; a block other than 1 or 2 leaves the groups as they were.
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")
            If FormGeral.numeroDoBlocoA_15 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_15 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If
        End If
        ' The first pre-dilution entry is always selected, so a change of series discards the
        ' previous pre-dilution choice.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub

    Private Sub FormAmostra15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The stored data is loaded first, then OrganizaCombos replaces block and dilution with
        ' the values held in FormGeral.
        carregaDados()
        OrganizaCombos()
    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        ' Saving happens each time the pointer leaves the form; the return value is ignored, so a
        ' blank required field only shows its message again.
        SalvaAmostra()
    End Sub

    Private Sub FormAmostra15_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Reloading and reorganizing come first, so the well scan below sees the current block.
        carregaDados()
        localizacaoAmostras = ""
        OrganizaCombos()
        ' The form is repainted before the well colors are read.
        Me.Refresh()
        ' The result is a "|"-separated list of red wells in the selected block. For example, with
        ' B1 and A4 red in block 1 it is "|B1|A4|"; with no red wells it is "|"; for any other
        ' block it stays empty.
        Select Case FormGeral.numeroDoBlocoA_15
            Case 1
                If OvalShapeB1.BackColor = Color.Red Then localizacaoAmostras += "|B1"
                If OvalShapeC1.BackColor = Color.Red Then localizacaoAmostras += "|C1"
                If OvalShapeD1.BackColor = Color.Red Then localizacaoAmostras += "|D1"
                If OvalShapeA4.BackColor = Color.Red Then localizacaoAmostras += "|A4"
                If OvalShapeB4.BackColor = Color.Red Then localizacaoAmostras += "|B4"
                If OvalShapeC4.BackColor = Color.Red Then localizacaoAmostras += "|C4"
                If OvalShapeD4.BackColor = Color.Red Then localizacaoAmostras += "|D4"
                localizacaoAmostras += "|"
            Case 2
                If OvalShape2B1.BackColor = Color.Red Then localizacaoAmostras += "|2B1"
                If OvalShape2C1.BackColor = Color.Red Then localizacaoAmostras += "|2C1"
                If OvalShape2D1.BackColor = Color.Red Then localizacaoAmostras += "|2D1"
                If OvalShape2A4.BackColor = Color.Red Then localizacaoAmostras += "|2A4"
                If OvalShape2B4.BackColor = Color.Red Then localizacaoAmostras += "|2B4"
                If OvalShape2C4.BackColor = Color.Red Then localizacaoAmostras += "|2C4"
                If OvalShape2D4.BackColor = Color.Red Then localizacaoAmostras += "|2D4"
                localizacaoAmostras += "|"
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the dilution-count list from the remaining space in the selected block, clamps the
    ''' current count to it, and highlights the selected block's group.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        Dim diluicoes As String = ComboBoxNumeroDiluicaoBloco.Text
        ' An empty count becomes 0, and later comparisons treat the string numerically.
        If diluicoes = "" Then diluicoes = 0
        ' Block space is recalculated before the dilution limits below are applied.
        FormGeral.frmchild4.calculaEspacoNoBloco()
        Select Case FormGeral.numeroDoBlocoA_15
            Case "1"
                ' Both block groups stay visible; the selected one is titled and shown in dark
                ' green, and the other is shown in light gray.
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
                ' In block 1 the standards per block count as used space, so the offer is 7 minus
                ' the sum. For example, selecaoIncial 1 with 2 standards gives 3, which offers 1
                ' to 4 and clamps a count of 6 down to 4.
                Select Case selecaoIncial + FormGeral.numeroPadroesPorBloco
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If diluicoes > 6 Then diluicoes = 6
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If diluicoes > 5 Then diluicoes = 5
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If diluicoes > 4 Then diluicoes = 4
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If diluicoes > 3 Then diluicoes = 3
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If diluicoes > 2 Then diluicoes = 2
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If diluicoes > 1 Then diluicoes = 1
                    ' At 7 or more used positions, 0 is the only count offered; a sum below 1
                    ' matches no case and leaves the list unchanged.
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        diluicoes = 0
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
                ' Block 2 uses selecaoIncial alone, so the offer is 8 minus it. For example, 3
                ' offers 1 to 5.
                Select Case selecaoIncial
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If diluicoes > 7 Then diluicoes = 7
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If diluicoes > 6 Then diluicoes = 6
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If diluicoes > 5 Then diluicoes = 5
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If diluicoes > 4 Then diluicoes = 4
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If diluicoes > 3 Then diluicoes = 3
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If diluicoes > 2 Then diluicoes = 2
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If diluicoes > 1 Then diluicoes = 1
                    ' Above 7, 0 is the only count offered; 0 or less matches no case and leaves
                    ' the list unchanged.
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        diluicoes = 0
                End Select
        End Select
        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' The clamped count is written back as text, so it need not match an item when no case
        ' applied.
        ComboBoxNumeroDiluicaoBloco.Text = diluicoes
    End Sub

End Class
