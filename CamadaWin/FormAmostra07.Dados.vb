' Edits and stores sample number 7 of an assay: it loads the saved sample into the controls, fits
' the block and dilution combo lists to the space left on the plate, and writes the edited fields
' back. Load and VisibleChanged both run carregaDados and then OrganizaCombos, and OrganizaCombos
' relies on PreSelecionaAmostra. The chosen block and dilutions-per-block count live in shared
' FormGeral fields, which the combo handlers read and write. Saving rereads the sample and
' collects the red wells of the current block into a pipe-delimited location string, which is
' stored as an assay attribute.
Imports System.Drawing.Printing
Imports System.String


Partial Public Class FormAmostra07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sample number this form edits; every frmchild4 and EnsaioAmostraBLL call here passes it to
    ''' pick this sample's record.
    ''' </summary>
    Friend NumeroDestaAmostra As Integer = 7
    ''' <summary>
    ''' Pipe-delimited list of red wells in the current block, rebuilt by
    ''' FormAmostra07_VisibleChanged; it stays empty if the block is neither 1 nor 2.
    ''' </summary>
    Dim localizacaoAmostras As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Gives unselected combos a default, works out the space for this sample in its block, and
    ''' then restores the block and dilution count from the shared FormGeral fields.
    ''' </summary>
    Public Sub OrganizaCombos()

        ' Index 0 is taken only when nothing is selected, so a value loaded by carregaDados is
        ' kept.
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0 'O controle é do número da diluição não do bloco
        End If
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then
            ComboBoxPreDiluicao.SelectedIndex = 0 'O controle é do número da diluição não do bloco
        End If

        ' Choosing index 0 here raises the series handler, which rebuilds the pre-dilution list
        ' and resets it to its first item.
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            ComboBoxSerieDiluicoes.SelectedIndex = 0 'O controle é do número da diluição não do bloco
        End If

        ' With a single block, block 2 cannot be edited.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False
        End If

        ' selecaoIncial must be computed before PreSelecionaAmostra, which sizes the dilution list
        ' from it.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_07)

        Call PreSelecionaAmostra()

        ' The block list is 1 for one block, or 1 and 2 for two; any other count leaves the list
        ' as it was.
        If FormGeral.numeroBlocos = 1 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ' Choosing index 0 can raise ComboBoxNumeroDoBloco_SelectedIndexChanged, which writes
            ' the block back to FormGeral and rebuilds the dilution list.
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        Else
            If FormGeral.numeroBlocos = 2 Then
                ComboBoxNumeroDoBloco.Items.Clear()
                ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
            End If
        End If
        ' Setting Text after the lists are rebuilt restores the earlier block and dilution count
        ' when they are among the items.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_07
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_07

    End Sub

    ''' <summary>
    ''' Returns False at the first empty required field (concentration, then identification, then
    ''' unit) and focuses it, with nothing saved; otherwise it saves the sample and its well
    ''' locations and returns True.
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

        'gravarnoBanco
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, _
             TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, _
             ComboBoxSerieDiluicoes.Text, _
             ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, _
             ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, _
             ComboBoxUnidade.Text, _
             TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, _
             TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, _
             TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)

        ' The locations are stored after SalvaDadosAmostra, so the reload inside the
        ' VisibleChanged call reads back the data just saved.
        Dim ensaio As New CamadaBLL.EnsaioAmostraBLL
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio

        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra07_VisibleChanged(Me, EventArgs.Empty)
        ensaio.SalvaAtributoEnsaioAmostra(numeroEnsaio, Me.NumeroDestaAmostra, "localizacaoAmostras", Me.localizacaoAmostras)

        Return True

    End Function

    ''' <summary>
    ''' Reads this sample of the current assay into the controls; TextBoxLivre1 to 7 hold block 1
    ''' wells B1, C1, D1 and A4 to D4, and TextBoxLivre8 to 14 the same wells of block 2.
    ''' </summary>
    Public Sub carregaDados()
        Dim ensaio As New CamadaBLL.EnsaioAmostraBLL
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
        Me.amostra = ensaio.GetEnsaioAmostrasPorCodigo(numeroEnsaio, Me.NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo

        '... DADOS de série
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ' The series is set before the pre-dilution, because selecting a series raises its
        ' handler, which rebuilds the pre-dilution list and resets it to the first item.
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
    ''' Writes the new block and the current dilution count to the shared FormGeral fields, then
    ''' recomputes this sample's space in that block and rebuilds the dilution list.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged

        FormGeral.numeroDoBlocoA_07 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_07 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_07)
        Call PreSelecionaAmostra()
    End Sub

    ''' <summary>
    ''' Fills the pre-dilution list for the chosen series; for "Livre" it shows only the free-value
    ''' group of the current block (1 or 2).
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Geometric series of factor 2, from 1 to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Factor-1.5 series: each power of 2 is followed by 1.5 times it, e.g. 2, 3, 4, 6, up
            ' to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")
            If FormGeral.numeroDoBlocoA_07 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            Else
                If FormGeral.numeroDoBlocoA_07 = 2 Then
                    GroupBoxLivre.Hide()
                    GroupBoxLivre2.Show()
                End If
            End If
        End If


        ' Any other series text leaves the previous items, and the first item is selected.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Loads the saved values first, so OrganizaCombos defaults only the combos that are still
    ''' unset.
    ''' </summary>
    Private Sub FormAmostra07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call carregaDados()
        Call OrganizaCombos()
    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
    End Sub

    ''' <summary>
    ''' Reloads the sample and the combos, then rebuilds localizacaoAmostras from the wells painted
    ''' red in the current block, each as "|" plus its name and closed by a final "|".
    ''' </summary>
    Private Sub FormAmostra07_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Call carregaDados()
        ' Cleared before rebuilding so that wells from a previous pass do not add up.
        Me.localizacaoAmostras = ""
        Call OrganizaCombos()
        Me.Refresh()

        'Espaço 1, bloco 1
        Select Case FormGeral.numeroDoBlocoA_07

            ' Block 1 checks B1, C1, D1 and A4 to D4 in that order; with B1 and D4 red the result
            ' is "|B1|D4|", and with none it is "|".
            Case 1


                If (Me.OvalShapeB1.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "B1"
                End If


                If (Me.OvalShapeC1.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "C1"
                End If



                If (Me.OvalShapeD1.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "D1"
                End If


                'coluna 4 

                If (Me.OvalShapeA4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "A4"
                End If

                If (Me.OvalShapeB4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "B4"
                End If


                If (Me.OvalShapeC4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "C4"
                End If


                If (Me.OvalShapeD4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "D4"
                End If

                Me.localizacaoAmostras = Me.localizacaoAmostras & "|"


            ' Block 2 checks the same wells with a "2" prefix, e.g. "|2C1|2A4|".
            Case 2


                If (Me.OvalShape2B1.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "2B1"
                End If

                If (Me.OvalShape2C1.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "2C1"
                End If

                If (Me.OvalShape2D1.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "2D1"
                End If

                'coluna 4

                If (Me.OvalShape2A4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "2A4"
                End If

                If (Me.OvalShape2B4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "2B4"
                End If

                If (Me.OvalShape2C4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "2C4"
                End If

                If (Me.OvalShape2D4.BackColor = Color.Red) Then
                    Me.localizacaoAmostras = Me.localizacaoAmostras & "|" & "2D4"
                End If


                Me.localizacaoAmostras = Me.localizacaoAmostras & "|"


        End Select

    End Sub


    ''' <summary>
    ''' Rebuilds the dilutions-per-block list to fit the space left in the chosen block and caps the
    ''' current count at the new maximum.
    ''' </summary>
    Private Sub PreSelecionaAmostra()

        'Calcula a disponibilidade de camadas na placa
        Dim n As String = ComboBoxNumeroDiluicaoBloco.Text
        If n = "" Then
            ' An empty count is treated as 0, so capping never raises it.
            n = 0
        End If
        FormGeral.frmchild4.calculaEspacoNoBloco()
        'Verifica condições do inicio
        Select Case FormGeral.numeroDoBlocoA_07

            Case "1"


                '......................BLOCO1
                GroupBoxBloco1.Visible = True
                GroupBoxBloco2.Visible = True
                GroupBoxBloco1.Text = "Bloco 01 - SELECIONADO"
                GroupBoxBloco2.Text = "Bloco 02"
                GroupBoxBloco1.ForeColor = Color.DarkGreen
                GroupBoxBloco2.ForeColor = Color.LightGray
                ' For a "Livre" series, only block 1's free-value group is shown.
                If ComboBoxSerieDiluicoes.Text = "Livre" Then GroupBoxLivre.Visible = True
                If ComboBoxSerieDiluicoes.Text = "Livre" Then GroupBoxLivre2.Visible = False
                ' Block 1 counts the standards per block plus the space figure: a sum of 1 allows
                ' 6 dilutions, each step removes one, and from 7 up only 0 is offered. Example: a
                ' sum of 3 gives items 1 to 4, and a count of 5 drops to 4. A sum that matches no
                ' case, such as 0, leaves the list unchanged.
                Select Case (selecaoIncial + FormGeral.numeroPadroesPorBloco)
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If n > 6 Then n = 6
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If n > 5 Then n = 5
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If n > 4 Then n = 4
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If n > 3 Then n = 3
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If n > 2 Then n = 2
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If n > 1 Then n = 1
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        n = 0
                End Select

            Case "2"

                '......................BLOCO2



                GroupBoxBloco1.Visible = True
                GroupBoxBloco2.Visible = True
                GroupBoxBloco1.Text = "Bloco 01"
                GroupBoxBloco2.Text = "Bloco 02 - SELECIONADO"
                GroupBoxBloco1.ForeColor = Color.LightGray
                GroupBoxBloco2.ForeColor = Color.DarkGreen

                If ComboBoxSerieDiluicoes.Text = "Livre" Then GroupBoxLivre.Visible = False
                If ComboBoxSerieDiluicoes.Text = "Livre" Then GroupBoxLivre2.Visible = True
                ' Block 2 uses only the space figure and allows one dilution more than block 1 at
                ' each step: 1 allows 7, 7 allows 1, and above 7 only 0 is offered.
                Select Case (selecaoIncial)
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If n > 7 Then n = 7
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If n > 6 Then n = 6
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If n > 5 Then n = 5
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If n > 4 Then n = 4
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If n > 3 Then n = 3
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If n > 2 Then n = 2
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If n > 1 Then n = 1
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        n = 0
                End Select

        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' Text is set after the list is rebuilt, so the shown count lies within the new range.
        ComboBoxNumeroDiluicaoBloco.Text = n
    End Sub

End Class
