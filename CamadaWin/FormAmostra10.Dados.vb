' Loads a saved sample record into the form's controls, checks and saves it back through the
' business layer, and keeps the block and dilution combo boxes in line with the space value for
' the chosen block. Load and VisibleChanged both reload the record and then rearrange the combos.
' OrganizaCombos and the block combo handler each store FormGeral.frmchild4's space value in
' selecaoIncial, then call PreSelecionaAmostra to rebuild the dilution-count list. Block number,
' dilution count, block count and test number are shared through FormGeral, and these handlers
' both read and overwrite them. Saving writes the fields, replays the VisibleChanged handler to
' rebuild the well list from the red shapes, and stores that list as a separate attribute.
Option Explicit On
Imports CamadaDTO
Imports CamadaBLL
Partial Public Class FormAmostra10
    Inherits System.Windows.Forms.Form

#Region "ATRIBUTOS"
    'Atributos globais da amostra
    ''' <summary>
    ''' This is the key this form passes for every load, save and space calculation.
    ''' </summary>
    Public NumeroDestaAmostra As Integer = 10
    ''' <summary>
    ''' Pipe-delimited list of the wells drawn in red, such as "|B1|D4|". The VisibleChanged handler
    ''' rebuilds it, and SalvaAmostra stores it.
    ''' </summary>
    Public localizacaoAmostras As String = ""
#End Region

#Region " ORGANIZA OS COMBOS "
    ''' <summary>
    ''' Gives the combos a default selection, then rebuilds the block and dilution-count lists from
    ''' the FormGeral globals. Assigning SelectedIndex raises the SelectedIndexChanged handlers, so
    ''' the later steps can already have run once before they are reached here.
    ''' </summary>
    Public Sub OrganizaCombos()
        'Organiza o comboNumeroDiluicaoBloco

        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            ' Setting SelectedIndex to 0 needs at least one item in the list, or WinForms throws
            ' ArgumentOutOfRangeException. The same holds for the two defaults below.
            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        End If
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then
            ComboBoxPreDiluicao.SelectedIndex = 0
        End If
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            ' When this moves the series off -1, the series handler runs, clears the pre-dilution
            ' list and selects its first item. That replaces the default chosen just above.
            ComboBoxSerieDiluicoes.SelectedIndex = 0
        End If


        ' With a single block, the second block's group is disabled. Nothing here enables it again
        ' when there are two blocks.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False
        End If


        'seleciona a amostra do modo bloco 1 ou 2 que é de inteiresse no caso de 
        'só uma estar entrando na lista
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_10)
        ' selecaoIncial must be set before this call, because PreSelecionaAmostra picks the
        ' allowed dilution counts from it.
        PreSelecionaAmostra()

        'Setar os atributos de combos neste momento
        If FormGeral.numeroBlocos = 1 Then

            ComboBoxNumeroDoBloco.Items.Clear()
            Me.ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ' Items.Clear leaves SelectedIndex at -1, so selecting index 0 is a change and runs
            ' the block handler. That handler copies 1 into FormGeral.numeroDoBlocoA_10.
            Me.ComboBoxNumeroDoBloco.SelectedIndex = 0

        ElseIf FormGeral.numeroBlocos = 2 Then

            ComboBoxNumeroDoBloco.Items.Clear()
            ' With two blocks, no item is selected here. The Text assignment below picks the block
            ' from the global value.
            Me.ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})

        End If


        ' These two assignments run after carregaDados, so the FormGeral globals take priority
        ' over the block and dilution count loaded from the database.
        Me.ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_10
        Me.ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_10


    End Sub
#End Region

#Region "SALVA OS DADOS NA BASE DE DADOS CAIXA DE TEXTO"
    ''' <summary>
    ''' Returns False and focuses the first empty required field: concentration, then
    ''' identification, then unit. It returns True once the sample and its well list are written.
    ''' The return type is not declared, so callers receive an Object.
    ''' </summary>
    Public Function SalvaAmostra()


        '----------------------CAMPOS OBRIGATÓRIOS'----------------------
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
        '-------------------------------------------------------------------'

        'Salva os dados na base de dados 
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, Me.TextBoxIdentificacaoAmostra.Text, _
        Me.TextBoxCodigoAmostra.Text, Me.ComboBoxSerieDiluicoes.Text, Me.ComboBoxPreDiluicao.Text, Me.ComboBoxNumeroDoBloco.Text _
        , Me.ComboBoxNumeroDiluicaoBloco.Text, Me.TextBoxConcentracao.Text, Me.ComboBoxUnidade.Text, Me.TextBoxObservacao.Text _
        , Me.TextBoxLivre1.Text, Me.TextBoxLivre2.Text, Me.TextBoxLivre3.Text, Me.TextBoxLivre4.Text, Me.TextBoxLivre5.Text, Me.TextBoxLivre6.Text, Me.TextBoxLivre7.Text _
        , Me.TextBoxLivre8.Text, Me.TextBoxLivre9.Text, Me.TextBoxLivre10.Text, Me.TextBoxLivre11.Text, Me.TextBoxLivre12.Text _
        , Me.TextBoxLivre13.Text, Me.TextBoxLivre14.Text)

        '-------------SALVAR ATRIBUTO 'localizacaoAmostras'no banco de dados
        Dim ensaioAmostraBLL As New EnsaioAmostraBLL
        ' The test number and NumeroDestaAmostra together form the key for both the load and the
        ' attribute write.
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra10_VisibleChanged(Me, EventArgs.Empty)
        ' Stored under the attribute name "localizacaoAmostras", separately from the main record
        ' saved above.
        ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(numeroEnsaio, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)
        '-------------

        Return True

    End Function
#End Region

#Region "CARREGA NA INTERFACE OS DADOS SALVOS DAMOSTRA 1"
    ''' <summary>
    ''' Reads the record for this test and sample number into the field amostra and copies its
    ''' values to the controls. Setting Text on a combo selects a matching item and raises its
    ''' handler. The series is therefore set before the pre-dilution, since the series handler
    ''' rebuilds the pre-dilution list.
    ''' </summary>
    Sub carregaDados()
        'Cria um novo objeto de ensaioAmostra
        Dim ensaioAmostraBLL As New EnsaioAmostraBLL
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
        'pega uma amostra específica por meio do seu número na base de dados
        amostra = ensaioAmostraBLL.GetEnsaioAmostrasPorCodigo(numeroEnsaio, NumeroDestaAmostra)

        ' amostra is not checked for Nothing here, so the lookup must return a record for this
        ' test and sample number.
        Me.TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        Me.TextBoxCodigoAmostra.Text = amostra.Codigo
        Me.ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        Me.ComboBoxPreDiluicao.Text = amostra.preDiluicao
        Me.ComboBoxNumeroDoBloco.Text = amostra.numeroBloco
        Me.ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco
        Me.TextBoxConcentracao.Text = amostra.concentracao
        Me.ComboBoxUnidade.Text = amostra.unidade
        Me.TextBoxObservacao.Text = amostra.observacoes

        ' The seven block-one free fields map in order to wells B1, C1, D1, A4, B4, C4 and D4.
        ' SalvaAmostra passes TextBoxLivre1 to TextBoxLivre14 in the same order, so both lists
        ' must change together.
        Me.TextBoxLivre1.Text = amostra.livreB1
        Me.TextBoxLivre2.Text = amostra.livreC1
        Me.TextBoxLivre3.Text = amostra.livreD1
        Me.TextBoxLivre4.Text = amostra.livreA4
        Me.TextBoxLivre5.Text = amostra.livreB4
        Me.TextBoxLivre6.Text = amostra.livreC4
        Me.TextBoxLivre7.Text = amostra.livreD4

        ' TextBoxLivre8 to TextBoxLivre14 hold the same seven wells for block two, prefixed with
        ' 2.
        Me.TextBoxLivre8.Text = amostra.livre2B1
        Me.TextBoxLivre9.Text = amostra.livre2C1
        Me.TextBoxLivre10.Text = amostra.livre2D1
        Me.TextBoxLivre11.Text = amostra.livre2A4
        Me.TextBoxLivre12.Text = amostra.livre2B4
        Me.TextBoxLivre13.Text = amostra.livre2C4
        Me.TextBoxLivre14.Text = amostra.livre2D4

    End Sub
#End Region

#Region " EVENTOS DO COMBO TODOS OS EVENTOS DA FORMA 01 PASSAM PELO BLOCO 1"
    ''' <summary>
    ''' Copies the chosen block and the current dilution count into the FormGeral globals. It then
    ''' recalculates this sample's space value for the new block and rebuilds the dilution-count
    ''' list.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        ' REMOVE TODAS AS MARCAÇÕES 
        'REMARCA TODOS OS PONTOS SELECIONADOS NO CASO DE TER ASLGUAMOSTRA SALVA NO BLOCO

        FormGeral.numeroDoBlocoA_10 = ComboBoxNumeroDoBloco.SelectedItem
        ' SelectedItem is Nothing when no dilution count is selected, and that is what gets
        ' written to the global in that case.
        FormGeral.numeroDiluicoesPorBlocoA_10 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' Uses the block number just written, so this line must stay after the assignment above.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_10)

        PreSelecionaAmostra()



    End Sub

#End Region

#Region "EVENTOS MUDANCA DO COMBO SERIE DAS DILUICOES"
    'Deixa no outro combo as opções para serie selecionada
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged

        ' The three series are matched by exact text. Any other text leaves the pre-dilution list
        ' as it was.
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Factor-2 series: pre-dilutions 1 to 256, each double the one before. Both free-entry
            ' groups are hidden.
            Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Factor-1.5 series: the values alternate between ×1.5 and ×4/3 steps, for example 2 →
            ' 3 → 4 → 6 → 8.
            Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        ' Free series: the pre-dilution list holds only the word "Livre". The free-entry group
        ' shown is the one for the current block, and a block number other than 1 or 2 changes
        ' neither group.
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")
            If FormGeral.numeroDoBlocoA_10 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()

            ElseIf FormGeral.numeroDoBlocoA_10 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()

            End If
        End If

        '----------------------------------------
        ComboBoxPreDiluicao.SelectedIndex = 0
        '----------------------------------------



    End Sub
#End Region

#Region "CONSTRUTOR"

    '----------------------CONSTRUTOR----------------------
    Sub New()

        ' Chamada necessária para o designer.
        InitializeComponent()

    End Sub


#End Region

#Region " EVENTOS DO FORMULÁRIO"
    Private Sub FormAmostra10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carregaDados()
        OrganizaCombos()
    End Sub
    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave

    End Sub

    ''' <summary>
    ''' Reloads the record and combos, then rebuilds localizacaoAmostras from the wells coloured red
    ''' in the current block. For example, with B1 and D4 red in block 1, the result is "|B1|D4|".
    ''' With no red well it is "|", and for a block other than 1 or 2 it stays "".
    ''' </summary>
    Private Sub FormAmostra10_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        carregaDados()
        ' Cleared after the reload and before the checks, so a call always starts the list from
        ' empty instead of appending to an earlier result.
        localizacaoAmostras = ""
        OrganizaCombos()
        ' Refresh repaints the form, so the well colours are up to date before they are read
        ' below.
        Me.Refresh()


        Select Case FormGeral.numeroDoBlocoA_10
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
                '----------------------------------------------
                localizacaoAmostras = localizacaoAmostras + "|"
            Case 2
                ' Block-two wells carry a leading 2, for example "|2B1|2C4|", so they cannot be
                ' mistaken for block-one wells.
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
                '----------------------------------------------
                localizacaoAmostras = localizacaoAmostras + "|"
        End Select

    End Sub

#End Region

    ''' <summary>
    ''' Rebuilds the dilution-count list for the current block from selecaoIncial and keeps the
    ''' previous count, capped at the largest allowed value. An empty count is treated as 0.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        'SE A CONCENTRAÇÃO NÃO FOR CONHECIDA 
        't é preciso que se atualize também os outros botões-----------------
        Dim valor As String = ComboBoxNumeroDiluicaoBloco.Text

        If valor = "" Then
            ' valor is a String, so 0 is stored as "0". The later comparisons such as valor > 6
            ' convert it back and compare it as a number.
            valor = 0
        End If
        '-------------------------------------------------------------------------

        FormGeral.frmchild4.calculaEspacoNoBloco()


        ' Both group boxes stay visible. The selected block is marked by its title text and by its
        ' dark green colour.
        Select Case FormGeral.numeroDoBlocoA_10
            Case "1" 'SE O BLOCO ESCOLHIDO FOR O BLOCO UM

                GroupBoxBloco1.Visible = True
                GroupBoxBloco2.Visible = True

                'PASSANDO OS TEXTOS DE BLOCO DENTRO
                GroupBoxBloco1.Text = "Bloco 01 - SELECIONADO"
                GroupBoxBloco2.Text = "Bloco 02"
                GroupBoxBloco1.ForeColor = Color.DarkGreen
                GroupBoxBloco2.ForeColor = Color.LightGray


                'CASO SEJA LIVRE O CAMINHO A SIMULAR É DIFERENTE
                If ComboBoxSerieDiluicoes.Text = "Livre" Then

                    GroupBoxLivre.Visible = True
                    GroupBoxLivre2.Visible = False

                End If

                '1 - MUDAR O NUMERO DE PRE DILUIÇÕES COLOCADO PARA O DO BLOCO ESCOLHIDO
                ' MUDAR O NÚMERO DE PRE EM RELAÇÃO À SIMULAÇÃO ATUAL
                Select Case selecaoIncial + FormGeral.numeroPadroesPorBloco
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If valor > 6 Then
                            valor = 6
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If valor > 5 Then
                            valor = 5
                        End If

                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If valor > 4 Then
                            valor = 4
                        End If

                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If valor > 3 Then
                            valor = 3
                        End If

                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If valor > 2 Then
                            valor = 2
                        End If

                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If valor > 1 Then
                            valor = 1
                        End If

                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        valor = 0

                End Select

            Case "2" 'SE O BLOCO ESCOLHIDO FOR O BLOCO 2

                GroupBoxBloco1.Visible = True
                GroupBoxBloco2.Visible = True


                'PASSANDO OS TEXTOS DE BLOCO DENTRO
                GroupBoxBloco1.Text = "Bloco 01"
                GroupBoxBloco2.Text = "Bloco 02 - SELECIONADO"
                GroupBoxBloco1.ForeColor = Color.LightGray
                GroupBoxBloco2.ForeColor = Color.DarkGreen

                'CASO SEJA LIVRE O CAMINHO A SIMULAR É DIFERENTE
                If ComboBoxSerieDiluicoes.Text = "Livre" Then

                    GroupBoxLivre.Visible = False
                    GroupBoxLivre2.Visible = True

                End If


                '1 - MUDAR O NUMERO DE PRE DILUIÇÕES COLOCADO PARA O DO BLOCO ESCOLHIDO
                ' MUDAR O NÚMERO DE PRE EM RELAÇÃO À SIMULAÇÃO ATUAL
                Select Case selecaoIncial
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If valor > 7 Then
                            valor = 7
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If valor > 6 Then
                            valor = 6
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If valor > 5 Then
                            valor = 5
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If valor > 4 Then
                            valor = 4
                        End If

                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If valor > 3 Then
                            valor = 3
                        End If

                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If valor > 2 Then
                            valor = 2
                        End If

                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If valor > 1 Then
                            valor = 1
                        End If

                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        valor = 0
                End Select

        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()

        ' Assigning the capped value as Text puts the count back on the rebuilt list, which
        ' Items.Clear had emptied.
        ComboBoxNumeroDiluicaoBloco.Text = valor


    End Sub
End Class
