' Edits the data for sample 12 of the current assay: it loads the stored record into the controls,
' lets the user choose block, dilution series, pre-dilution and dilution count, and saves
' everything through FormGeral.frmchild4 and the EnsaioAmostraBLL layer. The chosen block and
' dilution count live in the shared fields FormGeral.numeroDoBlocoA_12 and
' numeroDiluicoesPorBlocoA_12, which OrganizaCombos, PreSelecionaAmostra and the block combo
' handler all read or write. On load and on each visibility change the record is reloaded first,
' then OrganizaCombos computes selecaoIncial before PreSelecionaAmostra sizes the dilution list
' from it. VisibleChanged also rebuilds localizacaoAmostras from the red ovals, and SalvaAmostra
' stores that string after the fields.
Partial Public Class FormAmostra12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sample number passed to every load, save and space calculation, so the form always addresses
    ''' sample 12's record.
    ''' </summary>
    Public NumeroDestaAmostra As Integer = 12
    ''' <summary>
    ''' Pipe-delimited list of the well positions drawn in red; it is rebuilt on each visibility
    ''' change and saved as a separate attribute.
    ''' </summary>
    Public localizacaoAmostras As String = ""

    ''' <summary>
    ''' Gives each of the three dilution combos its first item when nothing is selected, so the Text
    ''' values read later are not empty.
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

        ' With a single block the second block's group cannot be used.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False
        End If

        ' selecaoIncial must be computed here, before PreSelecionaAmostra, because that method
        ' sizes the dilution-count list from it.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_12)

        PreSelecionaAmostra()

        ' The block list is rebuilt only for one or two blocks; with one block its only entry is
        ' also selected, and any other block count leaves the list as it was.
        If FormGeral.numeroBlocos = 1 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If
        ' The shared block and dilution values are written as text after the lists are rebuilt, so
        ' the form shows them even if rebuilding changed the selection.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_12
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_12
    End Sub

    ''' <summary>
    ''' Checks concentration, identification and unit in that order, shows a message and focuses the
    ''' first empty one, and returns False; otherwise saves and returns True. With no declared
    ''' return type the Boolean comes back as Object.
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

        ' Every field is sent as text, including all fourteen free-entry boxes, whether or not the
        ' free series is selected.
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.Text, _
                                              TextBoxConcentracao.Text, ComboBoxUnidade.Text, TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, _
                                              TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)
        Dim conectaDados As New CamadaBLL.EnsaioAmostraBLL
        ' Running the visibility handler reloads the record just saved and recomputes
        ' localizacaoAmostras from the red ovals, so the string stored next matches the current
        ' drawing.
        FormAmostra12_VisibleChanged(Me, EventArgs.Empty)
        conectaDados.SalvaAtributoEnsaioAmostra(FormGeral.numeroEnsaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)

        Return True
    End Function

    ''' <summary>
    ''' Reads this sample's record for the current assay into the amostra field and copies each
    ''' value into its control.
    ''' </summary>
    Public Sub carregaDados()
        Dim conectaDados As New CamadaBLL.EnsaioAmostraBLL
        amostra = conectaDados.GetEnsaioAmostrasPorCodigo(FormGeral.numeroEnsaio, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes

        ' Boxes 1 to 7 hold block 1 positions B1, C1, D1, A4, B4, C4, D4, in the same order
        ' SalvaAmostra sends them.
        TextBoxLivre1.Text = amostra.livreB1
        TextBoxLivre2.Text = amostra.livreC1
        TextBoxLivre3.Text = amostra.livreD1
        TextBoxLivre4.Text = amostra.livreA4
        TextBoxLivre5.Text = amostra.livreB4
        TextBoxLivre6.Text = amostra.livreC4
        TextBoxLivre7.Text = amostra.livreD4

        ' Boxes 8 to 14 hold the same positions for block 2.
        TextBoxLivre8.Text = amostra.livre2B1
        TextBoxLivre9.Text = amostra.livre2C1
        TextBoxLivre10.Text = amostra.livre2D1
        TextBoxLivre11.Text = amostra.livre2A4
        TextBoxLivre12.Text = amostra.livre2B4
        TextBoxLivre13.Text = amostra.livre2C4
        TextBoxLivre14.Text = amostra.livre2D4
    End Sub

    ''' <summary>
    ''' Stores the new block in shared state together with the dilution count still selected in the
    ''' old list, then recomputes the free space and rebuilds the dilution list for the new block.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        FormGeral.numeroDoBlocoA_12 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_12 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_12)
        PreSelecionaAmostra()
    End Sub

    ''' <summary>
    ''' Each known series replaces the pre-dilution list; the geometric series hide both free-entry
    ''' groups, while "Livre" shows only the group of the block currently chosen.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Powers of two from 1 to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Interleaves the powers of two with 1.5 times each of them from 2 upward, giving 2,
            ' 3, 4, 6, 8, 12 and so on up to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")
            If FormGeral.numeroDoBlocoA_12 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_12 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If
        End If
        ' Resets the pre-dilution to the first entry of the list just built, for example 1 for
        ' either geometric series.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub

    Public Sub New()

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().

    End Sub

    ''' <summary>
    ''' The record is loaded before the combos are organized, so the first-item defaults apply only
    ''' where the stored record left a combo unselected.
    ''' </summary>
    Private Sub FormAmostra12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        carregaDados()
        OrganizaCombos()
    End Sub

    Private Sub FormAmostra02_MouseLeave(sender As System.Object, e As System.EventArgs) Handles MyBase.MouseLeave

    End Sub

    ''' <summary>
    ''' Runs whenever the form is shown or hidden: it reloads and reorganizes, repaints, then reads
    ''' the oval colors.
    ''' </summary>
    Private Sub FormAmostra12_VisibleChanged(sender As System.Object, e As System.EventArgs) Handles MyBase.VisibleChanged
        carregaDados()

        ' Cleared first so positions from an earlier pass do not carry over.
        localizacaoAmostras = ""
        OrganizaCombos()
        Me.Refresh()

        ' Red ovals are appended in a fixed order with a closing pipe; for example, in block 1
        ' with B1 and A4 red the result is "|B1|A4|", and with none red it is "|". In block 2 each
        ' position gets a "2" prefix, as in "|2C1|". Any other block value leaves the string
        ' empty.
        Select Case FormGeral.numeroDoBlocoA_12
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
    ''' Marks the selected block's group, shows its free-entry group when the series is "Livre", and
    ''' limits the dilution-count list to the space left, clamping the current count S to the new
    ''' maximum.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        Dim S As String
        S = ComboBoxNumeroDiluicaoBloco.Text

        ' An empty count is treated as 0 so the numeric comparisons below have a value to work
        ' with.
        If S = "" Then
            S = 0
        End If

        FormGeral.frmchild4.calculaEspacoNoBloco()

        Select Case FormGeral.numeroDoBlocoA_12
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
                ' In block 1 the offset also counts the standards per block, and an offset v
                ' allows counts 1 to 7 − v. For example, selecaoIncial 2 plus 1 standard gives 3,
                ' so the list is 1 to 4 and a stored 6 becomes 4; 7 or more leaves only 0.
                Dim espacoBloco1 As Integer = selecaoIncial + FormGeral.numeroPadroesPorBloco
                Select Case espacoBloco1
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        ' S is a String, so comparing it with a number converts it to a numeric
                        ' value; "10" counts as greater than 6.
                        If S > 6 Then
                            S = 6
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If S > 5 Then
                            S = 5
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If S > 4 Then
                            S = 4
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If S > 3 Then
                            S = 3
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If S > 2 Then
                            S = 2
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If S > 1 Then
                            S = 1
                        End If
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        S = 0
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
                ' In block 2 the offset is selecaoIncial alone and allows counts 1 to 8 − v; for
                ' example 3 gives 1 to 5, and above 7 only 0 is offered.
                Dim espacoBloco2 As Integer = selecaoIncial
                Select Case espacoBloco2
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If S > 7 Then
                            S = 7
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If S > 6 Then
                            S = 6
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If S > 5 Then
                            S = 5
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If S > 4 Then
                            S = 4
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If S > 3 Then
                            S = 3
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If S > 2 Then
                            S = 2
                        End If
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If S > 1 Then
                            S = 1
                        End If
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        S = 0
                End Select
        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' The clamped count, or 0, is written back as the combo's text so the displayed value fits
        ' the rebuilt list.
        ComboBoxNumeroDiluicaoBloco.Text = S

    End Sub
End Class
