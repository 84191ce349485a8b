' Edit form for sample 13 of an assay. It loads the sample's stored fields into the controls,
' limits the dilution choices to the space left in the selected block, and sends the edited values
' back through FormGeral.frmchild4 and EnsaioAmostraBLL. Block choice and dilution count live in
' shared FormGeral fields (numeroDoBlocoA_13, numeroDiluicoesPorBlocoA_13), which both the combos
' and PreSelecionaAmostra read. Both Load and VisibleChanged reload data and then call
' OrganizaCombos; VisibleChanged then builds localizacaoAmostras from the wells drawn red, which
' SalvaAmostra stores.
Imports CamadaBLL
Imports CamadaDTO
Partial Public Class FormAmostra13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the combos after carregaDados has filled the controls, so the loaded values are
    ''' kept wherever they match an entry.
    ''' </summary>
    Public Sub OrganizaCombos()
        ' Any combo still without a selection gets its first entry; for the series combo this
        ' raises its SelectedIndexChanged, which refills the pre-dilution list.
        If (ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1) Then ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        If (ComboBoxPreDiluicao.SelectedIndex = -1) Then ComboBoxPreDiluicao.SelectedIndex = 0
        If (ComboBoxSerieDiluicoes.SelectedIndex = -1) Then ComboBoxSerieDiluicoes.SelectedIndex = 0

        ' With a single block, the block 2 group is disabled, though PreSelecionaAmostra still
        ' makes it visible.
        If (FormGeral.numeroBlocos = 1) Then
            GroupBoxBloco2.Enabled = False
        End If

        ' selecaoIncial must be computed before PreSelecionaAmostra, which sizes the dilution list
        ' from it.
        Me.selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_13)

        PreSelecionaAmostra()

        ' For one block the combo offers only 1 and selects it, which also raises
        ' ComboBoxNumeroDoBloco_SelectedIndexChanged. For two blocks it offers 1 and 2. Any other
        ' count leaves the list as it was.
        If (FormGeral.numeroBlocos = 1) Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf (FormGeral.numeroBlocos = 2) Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If
        ' The shared block and dilution values are written last, so they override what
        ' carregaDados put into these two combos.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_13

        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_13
    End Sub

    ''' <summary>
    ''' Returns a boxed Boolean: False when validation stops the save, True after both save calls
    ''' finish.
    ''' </summary>
    Public Function SalvaAmostra() As Object
        ' Checks run in the order concentration, identification, unit. The first empty field shows
        ' a message, takes focus and ends the method, so later checks and the save are skipped.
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

        ' Every field of the form, including the fourteen free-dilution boxes, is passed as text,
        ' in the same order carregaDados reads them.
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, _
           TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, _
            ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, _
           ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, _
           TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, _
            TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, _
            TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, _
            TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)

        Dim NegocioEnsaioAmostra As New CamadaBLL.EnsaioAmostraBLL
        Dim NumeroEnsaio As Integer
        NumeroEnsaio = FormGeral.numeroEnsaio
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra13_VisibleChanged(Me, EventArgs.Empty)
        ' The well list is stored as a separate named attribute of this sample within the current
        ' assay number.
        NegocioEnsaioAmostra.SalvaAtributoEnsaioAmostra(NumeroEnsaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)

        Return True

    End Function

    ''' <summary>
    ''' Reads sample 13 of the current assay through the business layer and copies each property
    ''' into its control. It does not touch the shared FormGeral block fields.
    ''' </summary>
    Public Sub carregaDados()

        Dim NegocioEnsaioAmostra As New CamadaBLL.EnsaioAmostraBLL
        Dim NumeroEnsaio As Integer
        NumeroEnsaio = FormGeral.numeroEnsaio

        amostra = NegocioEnsaioAmostra.GetEnsaioAmostrasPorCodigo(NumeroEnsaio, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes
        ' TextBoxLivre1 to 7 map to block 1 wells B1, C1, D1, A4, B4, C4, D4. TextBoxLivre8 to 14
        ' map to the same wells of block 2.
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
    ''' Fires when the user picks a block or when code changes the index. It stores the block and
    ''' current dilution count in the shared fields, then recomputes the space and rebuilds the
    ''' dilution list for the new block.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        FormGeral.numeroDoBlocoA_13 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_13 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        Me.selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_13)
        PreSelecionaAmostra()
    End Sub


    ''' <summary>
    ''' Only the three exact texts below change the pre-dilution list. "Geométrica multiplo de 2"
    ''' offers powers of two up to 256. The 1,5 series adds the in-between steps (3, 6, 12 and so
    ''' on). "Livre" offers a single "Livre" entry.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged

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

            ' In "Livre" mode, only the free-entry group of the block currently chosen is shown.
            If FormGeral.numeroDoBlocoA_13 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_13 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If
        End If

        ' Each path ends by selecting the first pre-dilution entry, so a change of series resets
        ' that choice.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The sample number is set before InitializeComponent, so every handler that runs later sees
    ''' 13.
    ''' </summary>
    Public Sub New()
        NumeroDestaAmostra = 13
        localizacaoAmostras = ""
        ' Esta chamada é necessária para o Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Loaded data comes first so that OrganizaCombos only fills selections that are still empty.
    ''' </summary>
    Private Sub FormAmostra13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carregaDados()
        OrganizaCombos()
    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    ''' <summary>
    ''' Each show or hide reloads the sample, rebuilds the combos and repaints. The repaint comes
    ''' before the wells are read, so the shape colours reflect the current block and dilution
    ''' count.
    ''' </summary>
    Private Sub FormAmostra13_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        carregaDados()
        ' Cleared before rebuilding. If the shared block is neither 1 nor 2, it stays empty.
        localizacaoAmostras = ""
        OrganizaCombos()
        Me.Refresh()

        ' Collects the red wells of the selected block in a fixed order, each preceded by a bar,
        ' then closes with a bar. Example: B1 and C1 red in block 1 gives "|B1|C1|". No red wells
        ' gives "|". Block 2 names carry a leading 2, as in "|2B1|".
        Select Case FormGeral.numeroDoBlocoA_13
            Case 1
                If OvalShapeB1.BackColor = Color.Red Then
                    localizacaoAmostras += "|B1"
                End If
                If OvalShapeC1.BackColor = Color.Red Then
                    localizacaoAmostras += "|C1"
                End If
                If OvalShapeD1.BackColor = Color.Red Then
                    localizacaoAmostras += "|D1"
                End If
                If OvalShapeA4.BackColor = Color.Red Then
                    localizacaoAmostras += "|A4"
                End If
                If OvalShapeB4.BackColor = Color.Red Then
                    localizacaoAmostras += "|B4"
                End If
                If OvalShapeC4.BackColor = Color.Red Then
                    localizacaoAmostras += "|C4"
                End If
                If OvalShapeD4.BackColor = Color.Red Then
                    localizacaoAmostras += "|D4"
                End If

                localizacaoAmostras += "|"
            Case 2
                If OvalShape2B1.BackColor = Color.Red Then
                    localizacaoAmostras += "|2B1"
                End If
                If OvalShape2C1.BackColor = Color.Red Then
                    localizacaoAmostras += "|2C1"
                End If
                If OvalShape2D1.BackColor = Color.Red Then
                    localizacaoAmostras += "|2D1"
                End If
                If OvalShape2A4.BackColor = Color.Red Then
                    localizacaoAmostras += "|2A4"
                End If
                If OvalShape2B4.BackColor = Color.Red Then
                    localizacaoAmostras += "|2B4"
                End If
                If OvalShape2C4.BackColor = Color.Red Then
                    localizacaoAmostras += "|2C4"
                End If
                If OvalShape2D4.BackColor = Color.Red Then
                    localizacaoAmostras += "|2D4"
                End If

                localizacaoAmostras += "|"
        End Select
    End Sub


    ''' <summary>
    ''' Rebuilds the dilution count list so that only counts fitting the remaining block space are
    ''' offered. It then lowers the current value to the largest allowed count.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        Dim numeroText As String = ComboBoxNumeroDiluicaoBloco.Text
        ' An empty combo is treated as zero. Later comparisons with numbers go through VB's
        ' implicit numeric conversion of the string.
        If numeroText = "" Then numeroText = 0
        FormGeral.frmchild4.calculaEspacoNoBloco()

        Select Case FormGeral.numeroDoBlocoA_13

            Case "1" ' bloco 01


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

                ' In block 1 the standards of the block are added to the sample's starting
                ' position. The list then holds 1 up to 7 minus that sum. Example: selecaoIncial 2
                ' and 1 standard give 3, so the list is 1 to 4 and a stored 6 is lowered to 4.
                Dim espacoRestante As Integer = selecaoIncial + FormGeral.numeroPadroesPorBloco

                Select Case espacoRestante
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If numeroText > 6 Then
                            numeroText = 6
                        End If

                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If numeroText > 5 Then
                            numeroText = 5
                        End If

                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If numeroText > 4 Then
                            numeroText = 4
                        End If

                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If numeroText > 3 Then
                            numeroText = 3
                        End If

                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If numeroText > 2 Then
                            numeroText = 2
                        End If

                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If numeroText > 1 Then
                            numeroText = 1
                        End If

                    ' With no room left, the only entry is 0 and the count is forced to 0. A sum
                    ' below 1 matches no case, so the list and value are left unchanged.
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})

                        numeroText = 0
                End Select

            Case "2" ' bloco 02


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


                ' Block 2 ignores the standard count and offers 1 up to 8 minus selecaoIncial.
                ' Example: selecaoIncial 3 gives 1 to 5.
                Select Case selecaoIncial

                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If numeroText > 7 Then
                            numeroText = 7
                        End If

                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If numeroText > 6 Then
                            numeroText = 6
                        End If

                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If numeroText > 5 Then
                            numeroText = 5
                        End If

                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If numeroText > 4 Then
                            numeroText = 4
                        End If


                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If numeroText > 3 Then
                            numeroText = 3
                        End If

                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If numeroText > 2 Then
                            numeroText = 2
                        End If

                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If numeroText > 1 Then
                            numeroText = 1
                        End If

                    ' Here the no-room case starts at 8, one position later than in block 1.
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})

                        numeroText = 0
                End Select

        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()

        ' Setting the text after rebuilding the list keeps the clamped value, so a count too large
        ' for the remaining space becomes the largest allowed one.
        ComboBoxNumeroDiluicaoBloco.Text = numeroText
    End Sub

End Class
