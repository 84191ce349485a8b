' Edits sample 5 of the current assay. It loads the stored record into the controls, limits the
' dilution-count choices to the room left in the chosen block, and saves the fields together with
' a string of well locations. State is shared through FormGeral (block count, block number,
' dilution count, assay number) and through FormGeral.frmchild4, which computes block room and
' stores the sample data. Both Load and every visibility change call carregaDados before
' OrganizaCombos, and OrganizaCombos refreshes selecaoIncial before it reaches
' PreSelecionaAmostra. SalvaAmostra validates the input, saves the fields, then reruns the
' visibility handler so localizacaoAmostras reflects the red wells before it is stored.
Partial Public Class FormAmostra05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives each combo that still has no selection its first item, then rebuilds the block-number
    ''' list from FormGeral.numeroBlocos and restores the block and dilution-count text from
    ''' FormGeral. selecaoIncial must be refreshed before PreSelecionaAmostra runs, because that
    ''' method reads it to size the dilution list.
    ''' </summary>
    Public Sub OrganizaCombos()

        ' Index 0 assumes the list already holds items; on an empty list this assignment throws.
        If Me.ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            Me.ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        End If
        If Me.ComboBoxPreDiluicao.SelectedIndex = -1 Then
            Me.ComboBoxPreDiluicao.SelectedIndex = 0
        End If
        ' When this changes the index it raises ComboBoxSerieDiluicoes_SelectedIndexChanged, which
        ' rebuilds the pre-dilution list and selects its first item.
        If Me.ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            Me.ComboBoxSerieDiluicoes.SelectedIndex = 0
        End If

        ' With a single block, the whole second-block group is disabled.
        If FormGeral.numeroBlocos = 1 Then Me.GroupBoxBloco2.Enabled = False


        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(Me.NumeroDestaAmostra, FormGeral.numeroDoBlocoA_05)
        PreSelecionaAmostra()

        If FormGeral.numeroBlocos = 1 Then
            ' Clearing resets SelectedIndex to -1, so setting 0 afterwards is a real change. It
            ' raises ComboBoxNumeroDoBloco_SelectedIndexChanged, which recomputes the room and the
            ' dilution list again.
            Me.ComboBoxNumeroDoBloco.Items.Clear()
            Me.ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            Me.ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then
            Me.ComboBoxNumeroDoBloco.Items.Clear()
            ' With two blocks no item is selected here; the Text assignment below picks the block
            ' stored in FormGeral.
            Me.ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If

        Me.ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_05
        ' This runs after PreSelecionaAmostra, so the dilution count stored in FormGeral replaces
        ' the value PreSelecionaAmostra clamped into this combo.
        Me.ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_05
    End Sub

    ''' <summary>
    ''' Shows a message and focuses the first empty required field, checked in the order
    ''' concentration, identification, unit, then returns False. Otherwise it saves and returns
    ''' True. The function has no declared type, so callers receive the result as Object.
    ''' </summary>
    Public Function SalvaAmostra()
        Dim ensaioAmostraBLL As CamadaBLL.EnsaioAmostraBLL
        Dim numeroE As Integer


        If Me.TextBoxConcentracao.Text = "" Then
            MsgBox(" O campo concentração é obrigatório")
            Me.TextBoxConcentracao.Focus()
            Return False
        End If

        If Me.TextBoxIdentificacaoAmostra.Text = "" Then
            MsgBox(" O campo identificação é de preenchimento obrigatório")
            Me.TextBoxIdentificacaoAmostra.Focus()
            Return False
        End If

        If Me.ComboBoxUnidade.SelectedIndex = -1 Then
            MsgBox(" O campo unidade é de preenchimento obrigatório")
            Me.ComboBoxUnidade.Focus()
            Return False
        End If


        ' Every field goes to frmchild4 as text, including the fourteen free-dilution boxes for
        ' both blocks, even when the series is not Livre.
        FormGeral.frmchild4.SalvaDadosAmostra(Me.NumeroDestaAmostra, Me.TextBoxIdentificacaoAmostra.Text, Me.TextBoxCodigoAmostra.Text, Me.ComboBoxSerieDiluicoes.Text, Me.ComboBoxPreDiluicao.Text, Me.ComboBoxNumeroDoBloco.Text, Me.ComboBoxNumeroDiluicaoBloco.Text, Me.TextBoxConcentracao.Text, Me.ComboBoxUnidade.Text, Me.TextBoxObservacao.Text, Me.TextBoxLivre1.Text, Me.TextBoxLivre2.Text, Me.TextBoxLivre3.Text, Me.TextBoxLivre4.Text, Me.TextBoxLivre5.Text, Me.TextBoxLivre6.Text, Me.TextBoxLivre7.Text, Me.TextBoxLivre8.Text, Me.TextBoxLivre9.Text, Me.TextBoxLivre10.Text, Me.TextBoxLivre11.Text, Me.TextBoxLivre12.Text, Me.TextBoxLivre13.Text, Me.TextBoxLivre14.Text)

        ensaioAmostraBLL = New CamadaBLL.EnsaioAmostraBLL
        numeroE = FormGeral.numeroEnsaio
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra05_VisibleChanged(Me, EventArgs.Empty)
        ' Stored under the attribute name localizacaoAmostras, for the assay number read from
        ' FormGeral and this form's sample number.
        ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(numeroE, Me.NumeroDestaAmostra, "localizacaoAmostras", Me.localizacaoAmostras)

        Return True
    End Function
    ''' <summary>
    ''' Reads the record for the current assay and sample into the field amostra and copies it to
    ''' the controls. TextBoxLivre1–7 map to wells B1, C1, D1, A4, B4, C4 and D4 of block 1.
    ''' TextBoxLivre8–14 map to the same wells with a 2 prefix in block 2, in the order
    ''' FormAmostra05_VisibleChanged checks them.
    ''' </summary>
    Public Sub carregaDados()


        Dim ensaioAmostraBLL As New CamadaBLL.EnsaioAmostraBLL
        Dim numeroE As Integer
        numeroE = FormGeral.numeroEnsaio
        amostra = ensaioAmostraBLL.GetEnsaioAmostrasPorCodigo(numeroE, Me.NumeroDestaAmostra)

        Me.TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        Me.TextBoxCodigoAmostra.Text = amostra.Codigo
        Me.ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        Me.ComboBoxPreDiluicao.Text = amostra.preDiluicao
        Me.ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        Me.ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        Me.TextBoxConcentracao.Text = amostra.concentracao
        Me.ComboBoxUnidade.Text = amostra.unidade
        Me.TextBoxObservacao.Text = amostra.observacoes

        Me.TextBoxLivre1.Text = amostra.livreB1
        Me.TextBoxLivre2.Text = amostra.livreC1
        Me.TextBoxLivre3.Text = amostra.livreD1
        Me.TextBoxLivre4.Text = amostra.livreA4
        Me.TextBoxLivre5.Text = amostra.livreB4
        Me.TextBoxLivre6.Text = amostra.livreC4
        Me.TextBoxLivre7.Text = amostra.livreD4

        Me.TextBoxLivre8.Text = amostra.livre2B1
        Me.TextBoxLivre9.Text = amostra.livre2C1
        Me.TextBoxLivre10.Text = amostra.livre2D1
        Me.TextBoxLivre11.Text = amostra.livre2A4
        Me.TextBoxLivre12.Text = amostra.livre2B4
        Me.TextBoxLivre13.Text = amostra.livre2C4
        Me.TextBoxLivre14.Text = amostra.livre2D4

    End Sub
    ''' <summary>
    ''' Runs whenever a block is chosen, including when OrganizaCombos sets the index or the text.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged

        ' The new selection is copied to FormGeral first, so the room is computed for the chosen
        ' block.
        FormGeral.numeroDoBlocoA_05 = CType(Me.ComboBoxNumeroDoBloco.SelectedItem, Integer)
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(Me.NumeroDestaAmostra, FormGeral.numeroDoBlocoA_05)
        ' If no dilution count is selected, SelectedItem is Nothing and CType yields 0.
        FormGeral.numeroDiluicoesPorBlocoA_05 = CType(Me.ComboBoxNumeroDiluicaoBloco.SelectedItem, Integer)
        PreSelecionaAmostra()
    End Sub

    ''' <summary>
    ''' Sets the pre-dilution choices for the chosen series: powers of two from 1 to 256, the
    ''' 1.5-step series (1, 2, 3, 4, 6, 8 … 256), or the single entry Livre. Only Livre shows a
    ''' free-entry group, the one for the block in FormGeral.numeroDoBlocoA_05; the other two series
    ''' hide both groups.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If Me.ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            Me.ComboBoxPreDiluicao.Items.Clear()
            Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            Me.GroupBoxLivre.Hide()
            Me.GroupBoxLivre2.Hide()
        End If
        If Me.ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            Me.ComboBoxPreDiluicao.Items.Clear()
            Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            Me.GroupBoxLivre.Hide()
            Me.GroupBoxLivre2.Hide()
        End If
        If Me.ComboBoxSerieDiluicoes.Text = "Livre" Then
            Me.ComboBoxPreDiluicao.Items.Clear()
            Me.ComboBoxPreDiluicao.Items.Add("Livre")

            If FormGeral.numeroDoBlocoA_05 = 1 Then
                Me.GroupBoxLivre.Show()
                Me.GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_05 = 2 Then
                Me.GroupBoxLivre.Hide()
                Me.GroupBoxLivre2.Show()

            End If
        End If
        ' Index 0 picks the smallest pre-dilution, or Livre. If the series text matched none of
        ' the three cases, the previous list is kept.
        Me.ComboBoxPreDiluicao.SelectedIndex = 0

    End Sub


#Region "construtor e borda"

    Public Sub New()

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().

    End Sub
    ''' <summary>
    ''' Well list built in FormAmostra05_VisibleChanged as names separated by bars, for example
    ''' |B1|C4|.
    ''' </summary>
    Public localizacaoAmostras As String = ""
    ''' <summary>
    ''' Fixed at 5; every load, save and room calculation in this form uses this value.
    ''' </summary>
    Dim NumeroDestaAmostra As Integer = 5

#End Region


    ''' <summary>
    ''' carregaDados runs first, so OrganizaCombos only defaults the combos the stored record left
    ''' empty. OrganizaCombos then overrides the block and dilution count with the FormGeral values.
    ''' </summary>
    Private Sub FormAmostra05_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call carregaDados()
        Call OrganizaCombos()

    End Sub


    Private Sub FormAmostra02_MouseLeave(sender As Object, e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    ''' <summary>
    ''' Runs on both show and hide, and SalvaAmostra also calls it. It reloads and reorganizes the
    ''' form, repaints it, then lists the wells of the selected block whose shape is red. Each red
    ''' well adds a bar and its name, and a closing bar follows. Red B1 and C4 give |B1|C4|, and no
    ''' red well gives |. A block number other than 1 or 2 leaves the string empty.
    ''' </summary>
    Private Sub FormAmostra05_VisibleChanged(sender As System.Object, e As System.EventArgs) Handles Me.VisibleChanged
        Call carregaDados()
        Me.localizacaoAmostras = ""
        Call OrganizaCombos()
        Me.Refresh()
        ' Only the selected block's seven wells are checked, always in the order B1, C1, D1, A4,
        ' B4, C4, D4.
        Select Case FormGeral.numeroDoBlocoA_05
            Case 1

                If OvalShapeB1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "B1"
                If OvalShapeC1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "C1"
                If OvalShapeD1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "D1"
                If OvalShapeA4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "A4"
                If OvalShapeB4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "B4"
                If OvalShapeC4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "C4"
                If OvalShapeD4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "D4"
                Me.localizacaoAmostras = Me.localizacaoAmostras + "|"
            Case 2

                If OvalShape2B1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "2B1"
                If OvalShape2C1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "2C1"
                If OvalShape2D1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "2D1"
                If OvalShape2A4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "2A4"
                If OvalShape2B4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "2B4"
                If OvalShape2C4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "2C4"
                If OvalShape2D4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|" + "2D4"
                Me.localizacaoAmostras = Me.localizacaoAmostras + "|"

        End Select

    End Sub
    ''' <summary>
    ''' Recomputes frmchild4's block room, marks the chosen block's group, and limits the
    ''' dilution-count list to what fits after this sample's start position. The current count is
    ''' kept as text and clamped to the new maximum; the string-to-number comparisons rely on
    ''' implicit conversion.
    ''' </summary>
    Private Sub PreSelecionaAmostra()

        Dim str As String = Me.ComboBoxNumeroDiluicaoBloco.Text

        ' An empty count is treated as 0 for the clamping below.
        If str = "" Then str = 0

        FormGeral.frmchild4.calculaEspacoNoBloco()

        ' The block number is matched against string labels through implicit conversion. Any block
        ' other than 1 or 2 leaves the groups and the list unchanged.
        Select Case FormGeral.numeroDoBlocoA_05

            Case "1"

                Me.GroupBoxBloco1.Visible = True
                Me.GroupBoxBloco2.Visible = True
                Me.GroupBoxBloco1.Text = "Bloco 01 - SELECIONADO"
                Me.GroupBoxBloco2.Text = "Bloco 02"
                Me.GroupBoxBloco1.ForeColor = Color.DarkGreen
                Me.GroupBoxBloco2.ForeColor = Color.LightGray

                If Me.ComboBoxSerieDiluicoes.Text = "Livre" Then
                    Me.GroupBoxLivre.Visible = True
                    Me.GroupBoxLivre2.Visible = False
                End If

                ' In block 1 the standards also take room, so the offset is selecaoIncial plus
                ' FormGeral.numeroPadroesPorBloco, and the list holds 7 − aux01 counts. For
                ' example, selecaoIncial 2 with 1 standard gives aux01 3, so 1–4 are offered and a
                ' stored 6 becomes 4. An aux01 of 7 or more offers only 0. Below 1 no case matches
                ' and the old list stays.
                Dim aux01 As Integer = selecaoIncial + FormGeral.numeroPadroesPorBloco

                Select Case aux01

                    Case "1"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If str > 6 Then str = 6

                    Case "2"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If str > 5 Then str = 5

                    Case "3"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If str > 4 Then str = 4

                    Case "4"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If str > 3 Then str = 3

                    Case "5"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If str > 2 Then str = 2

                    Case "6"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If str > 1 Then str = 1

                    Case Is >= 7

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        str = 0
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

                ' Block 2 uses selecaoIncial alone and allows one more count, 8 − selecaoIncial
                ' items. For example, selecaoIncial 3 offers 1–5. Above 7 only 0 is offered, and
                ' below 1 the old list stays.
                Select Case selecaoIncial 'se for 2 blocos

                    Case "1"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If str > 7 Then str = 7

                    Case "2"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If str > 6 Then str = 6

                    Case "3"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If str > 5 Then str = 5

                    Case "4"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If str > 4 Then str = 4

                    Case "5"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If str > 3 Then str = 3

                    Case "6"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If str > 2 Then str = 2

                    Case "7"

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If str > 1 Then str = 1

                    Case Is > 7

                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        str = 0
                End Select
        End Select

        ' The text is set last, after the list is rebuilt, so the clamped count appears against
        ' the new choices.
        Me.ComboBoxNumeroDiluicaoBloco.Refresh()
        Me.ComboBoxNumeroDiluicaoBloco.Text = str
    End Sub
End Class
