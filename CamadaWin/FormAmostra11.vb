' Drives the editing form for sample 11 of a test: it loads the stored sample record, lets the
' user pick block, dilution series, pre-dilution and dilutions per block, and writes the values
' back. The selected block and its dilution count live in FormGeral, so other forms see them,
' while frmchild4 computes how much room the sample has in a block and receives the saved field
' values. On load, carregaDados fills the controls and OrganizaCombos then calls
' PreSelecionaAmostra, which limits the dilution choices to the room left. Changing the block
' repeats that calculation. Saving checks the required fields, hands the values to frmchild4,
' rebuilds the list of red wells and stores it as a separate attribute.
Imports CamadaBLL
Partial Public Class FormAmostra11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the combos in a usable state after data is loaded. It must run after carregaDados,
    ''' because it only fills in defaults where nothing was selected, and then it overwrites the
    ''' block and dilution text with the values held in FormGeral.
    ''' </summary>
    Public Sub OrganizaCombos()
        ' Selects the first entry of any combo that is still unselected, so later code that reads
        ' Text or SelectedItem gets a value.
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        End If
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then
            ComboBoxPreDiluicao.SelectedIndex = 0
        End If
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            ComboBoxSerieDiluicoes.SelectedIndex = 0
        End If

        ' Only disables the block 2 group; nothing in this form enables it again if the block
        ' count later becomes 2.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False
        End If

        'PREENCHE ESCOLHA INDICAÇÃO DE POSIÇÃO NO FORM GERAL
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_11)


        ' Reads the selecaoIncial value computed just above, so the two steps must stay in this
        ' order.
        PreSelecionaAmostra()
        ' The block list matches the block count: one block gives only 1 and selects it at once,
        ' two blocks give 1 and 2 with no selection forced.
        If FormGeral.numeroBlocos = 1 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        ElseIf FormGeral.numeroBlocos = 2 Then
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange(New Object() {1, 2})
        End If

        ' Setting Text to a value that matches a list item selects that item, which can raise
        ' ComboBoxNumeroDoBloco_SelectedIndexChanged and run the block recalculation again.
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_11
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_11

    End Sub

    ''' <summary>
    ''' Returns False at the first empty required field, checked in the order concentration,
    ''' identification, unit, and saves nothing in that case; otherwise saves and returns True. With
    ''' no declared return type, the result comes back as an Object holding the Boolean.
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

        ' Every value is passed as the raw control text, so no number is checked here; the
        ' position of each argument must match the parameter order of SalvaDadosAmostra.
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)

        Dim bll As New EnsaioAmostraBLL
        Dim key As Integer = FormGeral.numeroEnsaio
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra11_VisibleChanged(Me, EventArgs.Empty)
        ' The well list goes through the BLL separately from the other fields, stored under the
        ' attribute name "localizacaoAmostras" for this test number and sample 11.
        bll.SalvaAtributoEnsaioAmostra(key, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)
        Return True
    End Function

    ''' <summary>
    ''' Loads the record for the current test (FormGeral.numeroEnsaio) and sample 11 and copies each
    ''' field into its control. Setting a combo's Text to a value in its list can select it and
    ''' raise its SelectedIndexChanged handler while the load is still running.
    ''' </summary>
    Public Sub carregaDados()
        Dim bll As New EnsaioAmostraBLL
        Dim key As Integer = FormGeral.numeroEnsaio

        amostra = bll.GetEnsaioAmostrasPorCodigo(key, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra

        TextBoxCodigoAmostra.Text = amostra.Codigo

        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes

        ComboBoxPreDiluicao.Text = amostra.preDiluicao

        ComboBoxNumeroDoBloco.Text = amostra.numeroBloco


        ComboBoxNumeroDiluicaoBloco.Text = amostra.numeroDiluicoesBloco

        TextBoxConcentracao.Text = amostra.concentracao


        ComboBoxUnidade.Text = amostra.unidade

        TextBoxObservacao.Text = amostra.observacoes

        ' The free text boxes map to wells in a fixed order: 1 to 3 are B1, C1, D1; 4 to 7 are A4
        ' to D4; 8 to 14 are the same wells of block 2. These are the well names that
        ' FormAmostra11_VisibleChanged checks.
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
    ''' Copies the chosen block into the shared FormGeral state, then recomputes the room for this
    ''' sample in that block and rebuilds the dilution list to match.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        FormGeral.numeroDoBlocoA_11 = ComboBoxNumeroDoBloco.SelectedItem
        ' Takes SelectedItem, not Text, so it stores Nothing when the dilution combo has no item
        ' selected.
        FormGeral.numeroDiluicoesPorBlocoA_11 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        'PREENCHE ESCOLHA INDICAÇÃO DE POSIÇÃO NO FORM GERAL
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_11)

        PreSelecionaAmostra()

    End Sub

    ''' <summary>
    ''' Rebuilds the pre-dilution list for the chosen series. Only the "Livre" series shows a
    ''' free-entry group, and the group shown depends on the block currently held in FormGeral.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Powers of two from 1 to 256, nine values.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})

            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then

            ComboBoxPreDiluicao.Items.Clear()
            ' The powers of two merged with three times the powers of two, such as 3, 6, 12, 24,
            ' 48, 96 and 192, giving sixteen values up to 256.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})

            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If

        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()

            ' The free series has a single pre-dilution entry, "Livre".
            ComboBoxPreDiluicao.Items.Add("Livre")
            ' If the shared block is neither 1 nor 2, both free groups keep their current
            ' visibility.
            If FormGeral.numeroDoBlocoA_11 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            ElseIf FormGeral.numeroDoBlocoA_11 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If
        End If

        ' Every series change resets pre-dilution to the first entry, so any earlier pre-dilution
        ' choice is dropped.
        ComboBoxPreDiluicao.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' The sample number and the empty well list are set before InitializeComponent, so they
    ''' already hold values if the designer code raises any handler that reads them.
    ''' </summary>
    Public Sub New()
        NumeroDestaAmostra = 11
        localizacaoAmostras = ""
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads first and organizes second, so the defaults in OrganizaCombos apply only to fields the
    ''' stored record left unselected.
    ''' </summary>
    Private Sub FormAmostra11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carregaDados()
        OrganizaCombos()
    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    ''' <summary>
    ''' Runs when the form is shown or hidden, and also directly from SalvaAmostra. Each run reloads
    ''' the record, resets the well list and rebuilds it from the ovals painted red in the selected
    ''' block.
    ''' </summary>
    Private Sub FormAmostra11_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        carregaDados()
        localizacaoAmostras = ""
        OrganizaCombos()

        ' Repaints the form before the oval colours are read.
        Me.Refresh()

        ' Example: in block 1, with B1 and C4 red, the list becomes "|B1|C4|".
        Select Case FormGeral.numeroDoBlocoA_11
            Case 1
                If Me.OvalShapeB1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|B1"
                End If
                If Me.OvalShapeC1.BackColor = Color.Red Then
                    localizacaoAmostras = localizacaoAmostras & "|C1"
                End If
                If Me.OvalShapeD1.BackColor = Color.Red Then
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
                ' The trailing bar is added even when no well is red, giving "|". If the block is
                ' neither 1 nor 2, the list stays empty.
                localizacaoAmostras = localizacaoAmostras & "|"

            ' Block 2 wells carry a "2" prefix, for example "|2B1|2D4|".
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
    ''' Limits the dilutions-per-block list to the room the sample has, and lowers the current
    ''' dilution count to the new maximum. It relies on selecaoIncial having been computed just
    ''' before for the current block.
    ''' </summary>
    Private Sub PreSelecionaAmostra()

        Dim diluicaoNoBloco As String = ComboBoxNumeroDiluicaoBloco.Text
        ' Empty text becomes "0" through implicit conversion, so the numeric comparisons below
        ' have a value to work with.
        If diluicaoNoBloco = "" Then
            diluicaoNoBloco = 0
        End If
        FormGeral.frmchild4.calculaEspacoNoBloco()

        Select Case FormGeral.numeroDoBlocoA_11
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

                ' In block 1 the standards per block are added to selecaoIncial, and the largest
                ' choice is 7 minus that sum. Example: selecaoIncial 2 plus 1 standard gives 3, so
                ' the list is 1 to 4 and a stored 5 drops to 4. A sum of 0 or less matches no case
                ' and leaves the list unchanged.
                Select Case selecaoIncial + FormGeral.numeroPadroesPorBloco
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If diluicaoNoBloco > 6 Then
                            diluicaoNoBloco = 6
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If diluicaoNoBloco > 5 Then
                            diluicaoNoBloco = 5
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If diluicaoNoBloco > 4 Then
                            diluicaoNoBloco = 4
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If diluicaoNoBloco > 3 Then
                            diluicaoNoBloco = 3
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If diluicaoNoBloco > 2 Then
                            diluicaoNoBloco = 2
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If diluicaoNoBloco > 1 Then
                            diluicaoNoBloco = 1
                        End If

                    ' With no room left, the only choice is 0 and the count is forced to 0.
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        diluicaoNoBloco = 0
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

                ' In block 2 the standards are not added, so the largest choice is 8 minus
                ' selecaoIncial. Example: selecaoIncial 3 gives 1 to 5.
                Select Case selecaoIncial
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                        If diluicaoNoBloco > 7 Then
                            diluicaoNoBloco = 7
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                        If diluicaoNoBloco > 6 Then
                            diluicaoNoBloco = 6
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                        If diluicaoNoBloco > 5 Then
                            diluicaoNoBloco = 5
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                        If diluicaoNoBloco > 4 Then
                            diluicaoNoBloco = 4
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                        If diluicaoNoBloco > 3 Then
                            diluicaoNoBloco = 3
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                        If diluicaoNoBloco > 2 Then
                            diluicaoNoBloco = 2
                        End If
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1})
                        If diluicaoNoBloco > 1 Then
                            diluicaoNoBloco = 1
                        End If

                    ' Past 7 the list is reduced to 0, the same as a full block 1.
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                        diluicaoNoBloco = 0

                End Select

        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' Writes the value back, after it has been lowered to the new maximum. If it matches an
        ' item in the rebuilt list, that item becomes selected.
        ComboBoxNumeroDiluicaoBloco.Text = diluicaoNoBloco
    End Sub

End Class
