' Edits and stores the record of sample number 3 for the current test, and works out which wells
' of block 1 or 2 that sample may use. On load, and each time visibility changes, carregaDados
' fills the controls from the stored record. OrganizaCombos then restores the block and dilution
' choices kept in shared FormGeral fields, and PreSelecionaAmostra limits the dilution-count list
' to the space left in the chosen block. SalvaAmostra checks the required fields and passes every
' field to FormGeral.frmchild4 for saving. It then stores the red-marked wells as a pipe-delimited
' location string. The block combo handler writes the user's choice back to FormGeral, so later
' reloads start from it.
Partial Public Class FormAmostra03
    Inherits System.Windows.Forms.Form


    '******************************************************************************************************
    '    AJUSTA COMBOS
    '    AJUSTA COMBOS - ORGANIZA OS VALORES DO COMBO. ESPECIFICA
    '    SE DEVE SER PREENCHIDO NO MODO LIVRE E QUAL COMBO DEVE SER LIVRE.
    '******************************************************************************************************
    Public Sub OrganizaCombos()
        '********************************************************************************************************
        'PRE SELECIONA COMBOS QUE NÃO ESTIVEREM SELECIONADOS 
        '********************************************************************************************************
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        ' Index 0 is the first entry of each list, so these combos never stay without a selection
        ' once the form is organised.
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then ComboBoxPreDiluicao.SelectedIndex = 0
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then ComboBoxSerieDiluicoes.SelectedIndex = 0

        ' With a single block, the second block's group is disabled, so its wells and controls
        ' cannot be used.
        If FormGeral.numeroBlocos = 1 Then GroupBoxBloco2.Enabled = False


        ' selecaoIncial must be computed before PreSelecionaAmostra runs, because that method
        ' reads it to size the dilution list. It depends on this sample's number and on the block
        ' currently held in FormGeral.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(Me.NumeroDestaAmostra, FormGeral.numeroDoBlocoA_03)
        PreSelecionaAmostra()


        ' The block list is rebuilt from the configured block count. Clearing the items resets the
        ' selection to -1, so setting index 0 for one block can raise
        ' ComboBoxNumeroDoBloco_SelectedIndexChanged, which recomputes the selection again.
        If FormGeral.numeroBlocos = 1 Then
            Me.ComboBoxNumeroDoBloco.Items.Clear()
            Me.ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            Me.ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then
            Me.ComboBoxNumeroDoBloco.Items.Clear()
            Me.ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If
        ' The shared FormGeral values override whatever carregaDados put into these two combos.
        ' The dilution count is restored after PreSelecionaAmostra has already replaced that
        ' combo's items.
        Me.ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_03
        Me.ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_03

    End Sub

    ''' <summary>
    ''' Returns False at the first empty required field, after showing a message and focusing that
    ''' control. It returns True only once both the sample data and its well locations have been
    ''' handed over for storage. The return type is undeclared, so callers receive an Object holding
    ''' the Boolean.
    ''' </summary>
    Public Function SalvaAmostra()

        '******************************************************************************************
        '   VERIFICA - VERIFICA SE ALGUM DOS CAMPOS OBRIGATÓRIOS DO FORMULÁRIO ESTÁ VAZIO.
        '******************************************************************************************
        If TextBoxConcentracao.Text = "" Then
            ' The checks run in a fixed order: concentration, then identification, then unit. Only
            ' the first missing field is reported on each attempt.
            MsgBox(" O campo concentração é obrigatório")
            TextBoxConcentracao.Focus()
            Return False
        End If
        If TextBoxIdentificacaoAmostra.Text = "" Then
            MsgBox(" O campo identificação é de preenchimento obrigatório")
            TextBoxIdentificacaoAmostra.Focus()
            Return False
        End If
        ' Unit is checked by selection rather than by text, so typed text that is not chosen from
        ' the list does not pass.
        If ComboBoxUnidade.SelectedIndex = -1 Then
            MsgBox(" O campo unidade é de preenchimento obrigatório")
            ComboBoxUnidade.Focus()
            Return False
        End If

        '******************************************************************************************
        '   SALVA - CHAMA METODO DO FORMULARIO PARA SALVAR INFORMACOES DA AMOSTRA 
        ' **************************************************************************************

        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, _
            TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, _
            ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, TextBoxObservacao.Text, _
            TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, _
            TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, _
            TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)

        '******************************************************************************************
        '   ATUALIZAR LOCALIZACAO DAS AMOSTRAS NO EnsaioAMOSTRAS
        ' **************************************************************************************

        Dim amostraBLL As New CamadaBLL.EnsaioAmostraBLL
        ' The location attribute is stored against the current test number and this form's sample
        ' number, the same keys carregaDados uses to read the record back.
        Dim numero As Integer = FormGeral.numeroEnsaio
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra03_VisibleChanged(Me, EventArgs.Empty)
        ' localizacaoAmostras now holds a string such as "|B1|C1|" or just "|", built by the
        ' VisibleChanged handler called just above.
        amostraBLL.SalvaAtributoEnsaioAmostra(numero, Me.NumeroDestaAmostra, "localizacaoAmostras", Me.localizacaoAmostras)

        Return True
    End Function


    '******************************************************************************************************************************
    '   CARREGA DADOS - CARREGA OS DADOS DO AMOSTRAS_03 - SE NÃO TIVER NENHUM REGISTRO, CHAMA NOVO REGISTRO VAZIO
    '******************************************************************************************************************************
    Public Sub carregaDados()


        ' Loads the record for the current test and sample 3 and keeps it in the field amostra.
        ' Every text control is then overwritten from it, so unsaved edits on screen are lost on
        ' each call.
        Dim amostraBLL As New CamadaBLL.EnsaioAmostraBLL
        Dim numero As Integer = FormGeral.numeroEnsaio
        amostra = amostraBLL.GetEnsaioAmostrasPorCodigo(numero, Me.NumeroDestaAmostra)

        Me.TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        Me.TextBoxCodigoAmostra.Text = amostra.Codigo
        Me.ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        Me.ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ' These two values are replaced afterwards by OrganizaCombos with the shared FormGeral
        ' values whenever both run in sequence, as they do on load and on visibility change.
        Me.ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        Me.ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        Me.TextBoxConcentracao.Text = amostra.concentracao
        Me.ComboBoxUnidade.Text = amostra.unidade
        Me.TextBoxObservacao.Text = amostra.observacoes

        ' Free text boxes 1 to 7 map to block 1 wells B1, C1, D1, A4, B4, C4, D4, the same wells
        ' the VisibleChanged handler checks. The argument order in SalvaAmostra follows this
        ' mapping.
        Me.TextBoxLivre1.Text = amostra.livreB1
        Me.TextBoxLivre2.Text = amostra.livreC1
        Me.TextBoxLivre3.Text = amostra.livreD1
        Me.TextBoxLivre4.Text = amostra.livreA4
        Me.TextBoxLivre5.Text = amostra.livreB4
        Me.TextBoxLivre6.Text = amostra.livreC4
        Me.TextBoxLivre7.Text = amostra.livreD4

        ' Boxes 8 to 14 map to the same seven positions in block 2, whose properties carry the "2"
        ' prefix.
        Me.TextBoxLivre8.Text = amostra.livre2B1
        Me.TextBoxLivre9.Text = amostra.livre2C1
        Me.TextBoxLivre10.Text = amostra.livre2D1
        Me.TextBoxLivre11.Text = amostra.livre2A4
        Me.TextBoxLivre12.Text = amostra.livre2B4
        Me.TextBoxLivre13.Text = amostra.livre2C4
        Me.TextBoxLivre14.Text = amostra.livre2D4
    End Sub


    '***********************************************************************************************************
    '***********************************************************************************************************
    'EVENTOS DE COMBO MANIPULAÇÃO DE VALORES
    '***********************************************************************************************************
    '**********************************************************************************************************

    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged

        ' SelectedItem is written straight into the shared fields, so other code reading FormGeral
        ' sees this form's block and dilution count at once. Recomputing selecaoIncial before
        ' PreSelecionaAmostra keeps the dilution list in step with the new block.
        FormGeral.numeroDoBlocoA_03 = Me.ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_03 = Me.ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(Me.NumeroDestaAmostra, FormGeral.numeroDoBlocoA_03)
        PreSelecionaAmostra()

    End Sub


    ''' <summary>
    ''' Each series choice refills the pre-dilution list. Geometric by 2 gives powers of two from 1
    ''' to 256. Geometric by 1,5 mixes those with three times powers of two (3, 6, 12 … 192). Livre
    ''' offers only "Livre" and shows the free-entry group for the current block.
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
            ' Which free-entry group appears depends on the block stored in FormGeral, not on this
            ' form's block combo. For any block other than 1 or 2, neither group's visibility
            ' changes.
            If FormGeral.numeroDoBlocoA_03 = 1 Then
                Me.GroupBoxLivre.Show()
                Me.GroupBoxLivre2.Hide()

            ElseIf FormGeral.numeroDoBlocoA_03 = 2 Then
                Me.GroupBoxLivre.Hide()
                Me.GroupBoxLivre2.Show()
            End If
        End If
        ' Selects the first entry of the newly filled pre-dilution list, so a series change always
        ' resets the pre-dilution.
        Me.ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub


    'METODO CONSTRUTOR - INICIA FORMULARIO  -INICIA COM NUMERO DA AMOSTRA, LOCALIZACAO DAS AMOSTRAS ZERADOS
    '***********************************************************************************************************************
    Public Sub New()

        ' This form always represents sample 3. The number is set before InitializeComponent so
        ' that everything later keyed on NumeroDestaAmostra uses 3.
        NumeroDestaAmostra = 3
        localizacaoAmostras = ""

        ' This call is required by the designer.
        InitializeComponent()

    End Sub


    'AO CARREGAR O FORMULARIO, CARREGA OS DADOS
    Private Sub FormAmostra03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The record is loaded before the combos are organised, so OrganizaCombos can override the
        ' block and dilution values with the shared ones.
        carregaDados()
        OrganizaCombos()

    End Sub

    Private Sub FormAmostra03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    '*******************************************************************************
    'VISIBLE CHANGED(FORMULARIO VISIVEL NOVAMENTE)
    '*******************************************************************************
    Private Sub FormAmostra03_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged fires both when the form is shown and when it is hidden, and SalvaAmostra
        ' also calls it directly. Each time, the data is reloaded and the location string is
        ' rebuilt from scratch.
        carregaDados()
        Me.localizacaoAmostras = ""
        OrganizaCombos()
        ' Refresh repaints the form before the well colours are read below.
        Me.Refresh()

        '
        ' GUARDA A LOCALIZACAO DA AMOSTRAS_03 - SE ELA FOI SELECIONADO PELO USUARIO
        '
        Select Case FormGeral.numeroDoBlocoA_03
            ' A well counts as chosen only when its BackColor is exactly Color.Red. For example,
            ' red B1 and D4 in block 1 give "|B1|D4|". A block value other than 1 or 2 leaves the
            ' string empty.
            Case 1
                If Me.OvalShapeB1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|B1"
                If Me.OvalShapeC1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|C1"
                If Me.OvalShapeD1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|D1"
                If Me.OvalShapeA4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|A4"
                If Me.OvalShapeB4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|B4"
                If Me.OvalShapeC4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|C4"
                If Me.OvalShapeD4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|D4"
                ' The closing pipe places every code between two separators. With no red wells the
                ' result is "|".
                Me.localizacaoAmostras = Me.localizacaoAmostras + "|"
            Case 2

                ' Block 2 codes carry a "2" prefix, for example "|2B1|2C4|", so they cannot be
                ' confused with block 1 codes.
                If Me.OvalShape2B1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|2B1"
                If Me.OvalShape2C1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|2C1"
                If Me.OvalShape2D1.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|2D1"
                If Me.OvalShape2A4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|2A4"
                If Me.OvalShape2B4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|2B4"
                If Me.OvalShape2C4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|2C4"
                If Me.OvalShape2D4.BackColor = Color.Red Then Me.localizacaoAmostras = Me.localizacaoAmostras + "|2D4"
                Me.localizacaoAmostras = Me.localizacaoAmostras + "|"
        End Select
    End Sub

    ''' <summary>
    ''' Limits the dilution-count choices to the wells left in the selected block. It also caps the
    ''' current count to the new maximum and writes it back into the combo.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        'TROCA CORES DE BLOCO 1 E 2
        'FAZ CALCULO DE RESTO E DIFERENÇA PARA SELECAO DE AMOSTRAS
        Dim numeroDiluicoesNoBloco As String
        numeroDiluicoesNoBloco = ComboBoxNumeroDiluicaoBloco.Text
        ' An empty combo text becomes 0 so the comparisons below have a value that converts to a
        ' number. Under late binding, an empty string cannot be converted for a numeric
        ' comparison.
        If numeroDiluicoesNoBloco = "" Then numeroDiluicoesNoBloco = 0
        Dim resultado As Integer
        Dim selecao As Integer
        ' Runs before the block layout and selecaoIncial are used below.
        FormGeral.frmchild4.calculaEspacoNoBloco()
        Select Case FormGeral.numeroDoBlocoA_03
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

                ' In block 1 the standards per block are added to the starting position. The
                ' largest allowed count is then 7 minus resultado. For example, selecaoIncial 2
                ' plus 1 standard gives 3, so the list is 1 to 4 and a count of 6 is cut to 4.
                resultado = selecaoIncial + FormGeral.numeroPadroesPorBloco
                If resultado = "1" Then
                    Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                    If numeroDiluicoesNoBloco > 6 Then
                        numeroDiluicoesNoBloco = 6
                    End If
                ElseIf resultado = "2" Then
                    Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                    If numeroDiluicoesNoBloco > 5 Then
                        numeroDiluicoesNoBloco = 5
                    End If
                ElseIf resultado = "3" Then
                    Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                    If numeroDiluicoesNoBloco > 4 Then
                        numeroDiluicoesNoBloco = 4
                    End If
                ElseIf resultado = "4" Then
                    Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                    If numeroDiluicoesNoBloco > 3 Then
                        numeroDiluicoesNoBloco = 3
                    End If
                ElseIf resultado = "5" Then
                    Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                    If numeroDiluicoesNoBloco > 2 Then
                        numeroDiluicoesNoBloco = 2
                    End If
                ElseIf resultado = "6" Then
                    Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                    If numeroDiluicoesNoBloco > 1 Then
                        numeroDiluicoesNoBloco = 1
                    End If
                ElseIf resultado >= 7 Then
                    Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                    Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                    numeroDiluicoesNoBloco = 0
                End If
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
                ' Block 2 does not add standards, so the largest allowed count is 8 minus selecao.
                ' For example, a start of 3 allows 1 to 5.
                selecao = selecaoIncial 'Calculo para localizar em qual espaço começar o preenchimento
                Select Case selecao
                    Case "1" 'Linha A
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If numeroDiluicoesNoBloco > 7 Then
                            numeroDiluicoesNoBloco = 7
                        End If
                    Case "2" 'Linha B
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If numeroDiluicoesNoBloco > 6 Then
                            numeroDiluicoesNoBloco = 6
                        End If
                    Case "3" 'Linha C
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If numeroDiluicoesNoBloco > 5 Then
                            numeroDiluicoesNoBloco = 5
                        End If
                    Case "4" 'Linha D
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If numeroDiluicoesNoBloco > 4 Then
                            numeroDiluicoesNoBloco = 4
                        End If
                    Case "5" 'Linha A(2)
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If numeroDiluicoesNoBloco > 3 Then
                            numeroDiluicoesNoBloco = 3
                        End If
                    Case "6" 'Linha B(2)
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If numeroDiluicoesNoBloco > 2 Then
                            numeroDiluicoesNoBloco = 2
                        End If
                    Case "7" 'Linha C(2)
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If numeroDiluicoesNoBloco > 1 Then
                            numeroDiluicoesNoBloco = 1
                        End If
                    ' Past position 7 nothing fits, so only 0 is offered. A start below 1 matches
                    ' no case and leaves the list unchanged.
                    Case Is > 7
                        Me.ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        numeroDiluicoesNoBloco = 0
                End Select
        End Select
        Me.ComboBoxNumeroDiluicaoBloco.Refresh()
        ' Writes the possibly capped count back as the combo text. OrganizaCombos may later
        ' overwrite it with the shared FormGeral value.
        Me.ComboBoxNumeroDiluicaoBloco.Text = numeroDiluicoesNoBloco

    End Sub

End Class
