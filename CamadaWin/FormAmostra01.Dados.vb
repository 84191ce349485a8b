' Loads, shows and saves one sample of the current assay. carregaDados fills the controls from the
' sample record for FormGeral.numeroEnsaio and NumeroDestaAmostra. The VisibleChanged handler, and
' organizaTudo which mirrors it, reloads that record, resets the combos through OrganizaCombos and
' asks FormGeral.frmchild4 to lay out block space. It then collects the red well shapes into
' localizacaoAmostras and trims the dilution-count choices to the room left in block 1.
' SalvaAmostra checks the required fields, passes every control value to frmchild4, re-runs the
' VisibleChanged handler and stores localizacaoAmostras through EnsaioAmostraBLL.
Imports CamadaBLL
Imports CamadaDTO
Imports System.Drawing.Color
Imports Microsoft.Reporting.WinForms
Partial Public Class FormAmostra01
    Inherits System.Windows.Forms.Form

    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    ''' <summary>
    ''' Resets the combos before block space is computed: block number 1, dilution count from
    ''' FormGeral.numeroDiluicoesPorBlocoA_01, and index 0 for any combo left with no selection, as
    ''' when the assigned text matches no item. selecaoIncial is then taken from frmchild4 for this
    ''' sample in block 1; the VisibleChanged handler adds it to the standards count to limit the
    ''' dilution choices, so it must be set before that step.
    ''' </summary>
    Sub OrganizaCombos()
        ComboBoxNumeroDoBloco.text = 1
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_01
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then ComboBoxPreDiluicao.SelectedIndex = 0
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then ComboBoxSerieDiluicoes.SelectedIndex = 0
        GroupBoxBloco2.enabled = False

        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, 1)
        PreSelecionaAmostra()
    End Sub

    ''' <summary>
    ''' Checks concentration, identification and unit in that order. At the first empty one it shows
    ''' a message, focuses that control and returns False without saving. Otherwise it returns True
    ''' after both saves. With no As clause the function returns Object, so callers get a boxed
    ''' Boolean.
    ''' </summary>
    Function SalvaAmostra()
        If TextBoxConcentracao.Text = "" Then
            MsgBox(" O campo concentração é obrigatório")
            TextBoxConcentracao.focus()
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

        ' Argument order must match SalvaDadosAmostra's parameters; the fourteen free fields
        ' follow carregaDados' order, block 1 wells B1 to D4 and then block 2 wells 2B1 to 2D4.
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.text, TextBoxConcentracao.text, ComboBoxUnidade.Text, TextBoxObservacao.Text, TextBoxLivre1.text, TextBoxLivre2.text, TextBoxLivre3.text, TextBoxLivre4.text, TextBoxLivre5.text, TextBoxLivre6.text, TextBoxLivre7.text, TextBoxLivre8.text, TextBoxLivre9.text, TextBoxLivre10.text, TextBoxLivre11.text, TextBoxLivre12.text, TextBoxLivre13.text, TextBoxLivre14.text)
        Dim ensaioAmostraBLL As New CamadaBLL.EnsaioAmostraBLL
        Dim numeroDoEnsaio As Int32 = FormGeral.numeroEnsaio
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra01_VisibleChanged(Me, EventArgs.Empty)
        ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(numeroDoEnsaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)

        Return True
    End Function

    ''' <summary>
    ''' Fetches the record for the current assay and NumeroDestaAmostra into the amostra field and
    ''' copies it into the controls. Each call overwrites whatever the controls hold, including what
    ''' OrganizaCombos set, so the handlers below call it both before and after rearranging the
    ''' combos.
    ''' </summary>
    Sub carregaDados()

        Dim ensaioAmostraBLL As New CamadaBLL.EnsaioAmostraBLL
        Dim numeroDoEnsaio As Int32 = FormGeral.numeroEnsaio
        amostra = ensaioAmostraBLL.GetEnsaioAmostrasPorCodigo(numeroDoEnsaio, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        ComboBoxNumeroDiluicaoBloco.text = amostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = amostra.concentracao
        ComboBoxUnidade.Text = amostra.unidade
        TextBoxObservacao.Text = amostra.observacoes
        ' Free boxes 1 to 7 map to block 1 wells B1, C1, D1, A4, B4, C4, D4 and boxes 8 to 14 to
        ' the same wells of block 2, the order used when building localizacaoAmostras.
        TextBoxLivre1.text = amostra.livreB1
        TextBoxLivre2.text = amostra.livreC1
        TextBoxLivre3.text = amostra.livreD1
        TextBoxLivre4.text = amostra.livreA4
        TextBoxLivre5.text = amostra.livreB4
        TextBoxLivre6.text = amostra.livreC4
        TextBoxLivre7.text = amostra.livreD4
        TextBoxLivre8.text = amostra.livre2B1
        TextBoxLivre9.text = amostra.livre2C1
        TextBoxLivre10.text = amostra.livre2D1
        TextBoxLivre11.text = amostra.livre2A4
        TextBoxLivre12.text = amostra.livre2B4
        TextBoxLivre13.text = amostra.livre2C4
        TextBoxLivre14.text = amostra.livre2D4
    End Sub

    ''' <summary>
    ''' Runs on every show and hide of the form, and SalvaAmostra also calls it directly. tmp keeps
    ''' the dilution count from the record before OrganizaCombos overwrites the combo; an empty
    ''' value becomes "1", so the numeric comparisons below always get a number.
    ''' </summary>
    Private Sub FormAmostra01_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        carregaDados()
        Dim tmp As String = ComboBoxNumeroDiluicaoBloco.Text
        If tmp = "" Then tmp = 1
        organizaCombos()
        ' Space is recalculated and the form repainted before the shapes are read, since the well
        ' list below depends on their BackColor at this point.
        FormGeral.frmchild4.calculaEspacoNoBloco()
        Me.Refresh()
        ' Builds a pipe-delimited list of the red wells of the current block in fixed order. For
        ' block 1 with only B1 and A4 red the result is "|B1|A4|", and with none red it is "|".
        ' Block 2 names carry a "2" prefix; any other block number leaves an empty string.
        localizacaoAmostras = ""
        Select Case FormGeral.numeroDoBlocoA_01
            Case 1
                If OvalShapeB1.BackColor = Red Then localizacaoAmostras &= "|B1"
                If OvalShapeC1.BackColor = Red Then localizacaoAmostras &= "|C1"
                If OvalShapeD1.BackColor = Red Then localizacaoAmostras &= "|D1"
                If OvalShapeA4.BackColor = Red Then localizacaoAmostras &= "|A4"
                If OvalShapeB4.BackColor = Red Then localizacaoAmostras &= "|B4"
                If OvalShapeC4.BackColor = Red Then localizacaoAmostras &= "|C4"
                If OvalShapeD4.BackColor = Red Then localizacaoAmostras &= "|D4"
                localizacaoAmostras &= "|"

            Case 2
                If OvalShape2B1.BackColor = Red Then localizacaoAmostras &= "|2B1"
                If OvalShape2C1.BackColor = Red Then localizacaoAmostras &= "|2C1"
                If OvalShape2D1.BackColor = Red Then localizacaoAmostras &= "|2D1"
                If OvalShape2A4.BackColor = Red Then localizacaoAmostras &= "|2A4"
                If OvalShape2B4.BackColor = Red Then localizacaoAmostras &= "|2B4"
                If OvalShape2C4.BackColor = Red Then localizacaoAmostras &= "|2C4"
                If OvalShape2D4.BackColor = Red Then localizacaoAmostras &= "|2D4"
                localizacaoAmostras &= "|"

        End Select

        ' Only block 1 rearranges the panels and the dilution choices; for other block numbers
        ' these controls stay as they were.
        Select Case FormGeral.numeroDoBlocoA_01
            Case "1"
                GroupBoxBloco1.Visible = True
                GroupBoxBloco2.Visible = False
                GroupBoxLivre.Visible = False
                GroupBoxLivre2.Visible = False
                If ComboBoxSerieDiluicoes.Text = "Livre" Then
                    GroupBoxLivre.Visible = True
                    GroupBoxLivre2.Visible = False
                End If
                ' total counts the positions already taken: this sample's starting position plus
                ' the standards. The choices run from 1 to 7 minus total, and tmp is clamped to
                ' the largest one. Example: selecaoIncial 2 and numeroPadroesPorBloco 3 give total
                ' 5, items {1, 2}, and a stored count of 4 becomes 2. A total of 7 or more leaves
                ' only 0, and a negative total matches no branch, so the old items stay.
                Dim total As Int32 = selecaoIncial + FormGeral.numeroPadroesPorBloco
                If total = "0" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                    If tmp > 7 Then tmp = 7
                ElseIf total = "1" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                    If tmp > 6 Then tmp = 6
                ElseIf total = "2" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                    If tmp > 5 Then tmp = 5
                ElseIf total = "3" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                    If tmp > 4 Then tmp = 4
                ElseIf total = "4" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                    If tmp > 3 Then tmp = 3
                ElseIf total = "5" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                    If tmp > 2 Then tmp = 2
                ElseIf total = "6" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                    tmp = 1
                ElseIf total >= 7 Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                    tmp = 0
                End If
                If tmp <> "" Then ComboBoxNumeroDiluicaoBloco.Text = tmp

        End Select
        ' The record is reloaded last, so its values, block number and dilution count included,
        ' replace those set by OrganizaCombos and the clamp above.
        carregaDados()
    End Sub

    ''' <summary>
    ''' Repeats the VisibleChanged handler's steps, except that an empty dilution count is not
    ''' replaced with 1. The clamps test for an empty tmp first, and for totals 0 to 5 an empty tmp
    ''' leaves the combo text unchanged.
    ''' </summary>
    Private Sub organizaTudo()

        carregaDados()
        Dim tmp As String = ComboBoxNumeroDiluicaoBloco.Text
        organizaCombos()
        FormGeral.frmchild4.calculaEspacoNoBloco()
        Me.Refresh()
        localizacaoAmostras = ""
        Select Case FormGeral.numeroDoBlocoA_01
            Case 1
                If OvalShapeB1.BackColor = Red Then localizacaoAmostras &= "|B1"
                If OvalShapeC1.BackColor = Red Then localizacaoAmostras &= "|C1"
                If OvalShapeD1.BackColor = Red Then localizacaoAmostras &= "|D1"
                If OvalShapeA4.BackColor = Red Then localizacaoAmostras &= "|A4"
                If OvalShapeB4.BackColor = Red Then localizacaoAmostras &= "|B4"
                If OvalShapeC4.BackColor = Red Then localizacaoAmostras &= "|C4"
                If OvalShapeD4.BackColor = Red Then localizacaoAmostras &= "|D4"
                localizacaoAmostras &= "|"

            Case 2
                If OvalShape2B1.BackColor = Red Then localizacaoAmostras &= "|2B1"
                If OvalShape2C1.BackColor = Red Then localizacaoAmostras &= "|2C1"
                If OvalShape2D1.BackColor = Red Then localizacaoAmostras &= "|2D1"
                If OvalShape2A4.BackColor = Red Then localizacaoAmostras &= "|2A4"
                If OvalShape2B4.BackColor = Red Then localizacaoAmostras &= "|2B4"
                If OvalShape2C4.BackColor = Red Then localizacaoAmostras &= "|2C4"
                If OvalShape2D4.BackColor = Red Then localizacaoAmostras &= "|2D4"
                localizacaoAmostras &= "|"

        End Select

        Select Case FormGeral.numeroDoBlocoA_01
            Case "1"
                GroupBoxBloco1.Visible = True
                GroupBoxBloco2.Visible = False
                GroupBoxLivre.Visible = False
                GroupBoxLivre2.Visible = False
                If ComboBoxSerieDiluicoes.Text = "Livre" Then
                    GroupBoxLivre.Visible = True
                    GroupBoxLivre2.Visible = False
                End If
                Dim total As Int32 = selecaoIncial + FormGeral.numeroPadroesPorBloco
                If total = "0" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                    ' AndAlso skips the numeric comparison when tmp is empty, because an empty
                    ' string cannot be converted to a number.
                    If tmp <> "" AndAlso tmp > 7 Then tmp = 7
                ElseIf total = "1" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                    If tmp <> "" AndAlso tmp > 6 Then tmp = 6
                ElseIf total = "2" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                    If tmp <> "" AndAlso tmp > 5 Then tmp = 5
                ElseIf total = "3" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                    If tmp <> "" AndAlso tmp > 4 Then tmp = 4
                ElseIf total = "4" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                    If tmp <> "" AndAlso tmp > 3 Then tmp = 3
                ElseIf total = "5" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                    If tmp <> "" AndAlso tmp > 2 Then tmp = 2
                ElseIf total = "6" Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                    tmp = 1
                ElseIf total >= 7 Then
                    ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                    tmp = 0
                End If
                If tmp <> "" Then ComboBoxNumeroDiluicaoBloco.Text = tmp

        End Select
        ' As in the VisibleChanged handler, the reloaded record's values take over the controls.
        carregaDados()

    End Sub
End Class
