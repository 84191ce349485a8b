' Edits sample 8 of the current test. It loads the sample's stored record into the form's text
' boxes and combos, lets the user choose block, dilution series, pre-dilution and number of
' dilutions, and writes the result back through the business layer. On Load and on each visibility
' change, carregaDados runs first and OrganizaCombos second. OrganizaCombos asks frmchild4 how
' much room the block has for this sample, and PreSelecionaAmostra then narrows the dilution-count
' list to fit that room. The chosen block and dilution count live in FormGeral's shared fields,
' which the block combo handler updates before it recomputes the room. SalvaAmostra checks the
' required fields and saves through frmchild4. It then reruns the visibility handler to rebuild
' the pipe-separated list of red wells and stores that list as the sample's "localizacaoAmostras"
' attribute.
Imports CamadaBLL

Partial Public Class FormAmostra08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blank combos default to their first entry, the room left for this sample is recomputed into
    ''' selecaoIncial, and PreSelecionaAmostra rebuilds the dilution-count list. At the end, the
    ''' block and dilution count are taken from FormGeral's shared fields rather than from the
    ''' record carregaDados loaded.
    ''' </summary>
    Public Sub OrganizaCombos()
        '******************VERIFICA SE OS CAMPOS ESTÃO PREEEENCHIDOS CASO CONTRÁRIO INSERE-SE EXCEÇÃO DE SELEÇÃO DE ITENS NO COMBO
        If ComboBoxNumeroDiluicaoBloco.SelectedIndex = -1 Then
            ComboBoxNumeroDiluicaoBloco.SelectedIndex = 0
        End If
        If ComboBoxPreDiluicao.SelectedIndex = -1 Then
            ComboBoxPreDiluicao.SelectedIndex = 0
        End If
        If ComboBoxSerieDiluicoes.SelectedIndex = -1 Then
            ComboBoxSerieDiluicoes.SelectedIndex = 0
        End If

        ' With a single block, the second block's group box is disabled so its wells cannot be
        ' chosen; nothing in this class enables it again.
        If FormGeral.numeroBlocos = 1 Then
            GroupBoxBloco2.Enabled = False
        End If
        '******************************************************************************
        '*********** VERIFICA SE A SELECAO INICIAL É NECESSARIA, POIS ESTA AMOSTRA PODERIA SER O FINAL DO BLOCO 1 E O INICIO DO BLOCO 2

        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_08)

        '***************PRESELECIONA A AMOSTRA COM BASE NA SELEÇÃO INICIAL E NO NUMERO DE PADROES POR BLOCO
        PreSelecionaAmostra()

        '*****************preenche os combos com os blocos (01,02,03...) disponiveis
        If FormGeral.numeroBlocos = 1 Then
            ' A single block lists only block 1 and selects it. With two blocks, both are listed
            ' and the selection comes from the Text assignment below. Any other block count leaves
            ' the list as it was.
            ComboBoxNumeroDoBloco.Items.Clear()
            ComboBoxNumeroDoBloco.Items.AddRange({1})
            ComboBoxNumeroDoBloco.SelectedIndex = 0
        Else
            If FormGeral.numeroBlocos = 2 Then
                ComboBoxNumeroDoBloco.Items.Clear()
                ComboBoxNumeroDoBloco.Items.AddRange({1, 2})
            End If
        End If

        '************preenche os combos com os numeros de diluicoes com base na quantidade de padroes disponiveis
        ComboBoxNumeroDoBloco.Text = FormGeral.numeroDoBlocoA_08
        ' Whatever carregaDados put in these two combos is overwritten here by the values
        ' FormGeral holds for this form.
        ComboBoxNumeroDiluicaoBloco.Text = FormGeral.numeroDiluicoesPorBlocoA_08
    End Sub

    ''' <summary>
    ''' Required fields are checked in order: concentration, identification, then unit. The first
    ''' empty one shows a message, takes focus and makes the function return False. Otherwise the
    ''' data is saved and True is returned.
    ''' </summary>
    Public Function SalvaAmostra()
        '***********************VALIDACOES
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
        '****************************
        FormGeral.frmchild4.SalvaDadosAmostra(NumeroDestaAmostra, TextBoxIdentificacaoAmostra.Text, TextBoxCodigoAmostra.Text, ComboBoxSerieDiluicoes.Text, ComboBoxPreDiluicao.Text, ComboBoxNumeroDoBloco.Text, ComboBoxNumeroDiluicaoBloco.Text, TextBoxConcentracao.Text, ComboBoxUnidade.Text, TextBoxObservacao.Text, TextBoxLivre1.Text, TextBoxLivre2.Text, TextBoxLivre3.Text, TextBoxLivre4.Text, TextBoxLivre5.Text, TextBoxLivre6.Text, TextBoxLivre7.Text, TextBoxLivre8.Text, TextBoxLivre9.Text, TextBoxLivre10.Text, TextBoxLivre11.Text, TextBoxLivre12.Text, TextBoxLivre13.Text, TextBoxLivre14.Text)
        '**********************************salva a localizacao da amostra do banco de dados
        Dim controleAmostra As New EnsaioAmostraBLL
        Dim n As Integer = FormGeral.numeroEnsaio
        ' Rebuilt from the wells of the values just saved before it is stored.
        FormAmostra08_VisibleChanged(Me, EventArgs.Empty)
        ' Stored under the test number and sample 8. The value looks like "|B1|C1|" for block 1 or
        ' "|2B1|2C1|" for block 2.
        controleAmostra.SalvaAtributoEnsaioAmostra(n, NumeroDestaAmostra, "localizacaoAmostras", localizacaoAmostras)

        Return True
    End Function

    ''' <summary>
    ''' Fetches the record for this test and sample number and copies each field into its control.
    ''' The fourteen free text boxes map in order to block 1 wells B1, C1, D1, A4, B4, C4, D4, then
    ''' to the same wells in block 2. These are the wells read by the VisibleChanged handler.
    ''' </summary>
    Public Sub carregaDados()
        Dim controleAmostra As New EnsaioAmostraBLL
        Dim n As Integer = FormGeral.numeroEnsaio
        amostra = controleAmostra.GetEnsaioAmostrasPorCodigo(n, NumeroDestaAmostra)

        TextBoxIdentificacaoAmostra.Text = amostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = amostra.Codigo
        ComboBoxSerieDiluicoes.Text = amostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = amostra.preDiluicao
        ' Block and dilution count are set here only for the moment; OrganizaCombos later replaces
        ' both with FormGeral's shared values.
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
    ''' The block goes into FormGeral first because calculaEspacoNoBlocoPorAmostra is given it from
    ''' there and PreSelecionaAmostra branches on it. The dilution count is captured before
    ''' PreSelecionaAmostra clears, rebuilds and caps the list.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.SelectedIndexChanged
        FormGeral.numeroDoBlocoA_08 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_08 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_08)
        PreSelecionaAmostra()
    End Sub

    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.AddRange({1, 2, 4, 8, 16, 32, 64, 128, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Every power of two up to 256, merged in ascending order with three times a power of
            ' two: 3, 6, 12, and so on up to 192.
            ComboBoxPreDiluicao.Items.AddRange({1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()
        End If
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.Add("Livre")

            ' Which free-entry group is shown follows the block held in FormGeral. With block 2,
            ' the text boxes of the block 2 wells appear instead of those of block 1.
            If FormGeral.numeroDoBlocoA_08 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()
            Else
                If FormGeral.numeroDoBlocoA_08 = 2 Then
                    GroupBoxLivre.Hide()
                    GroupBoxLivre2.Show()
                End If
            End If

        End If
        ' Selecting the first entry gives pre-dilution a value after its list is replaced. For a
        ' series text other than the three above, the old list stays and its first item is
        ' selected.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' NumeroDestaAmostra ties this form to sample 8 for every load and save. localizacaoAmostras
    ''' starts empty until the VisibleChanged handler rebuilds it.
    ''' </summary>
    Public Sub New()
        NumeroDestaAmostra = 8
        localizacaoAmostras = ""

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The record is loaded before the combos are organised, so OrganizaCombos sees the loaded
    ''' selections when it fills the blank ones.
    ''' </summary>
    Private Sub FormAmostra08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        carregaDados()
        OrganizaCombos()

    End Sub

    Private Sub FormAmostra02_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    ''' <summary>
    ''' Runs on every show or hide and is also called by SalvaAmostra. It reloads the record,
    ''' reorganises the combos and repaints, then lists the current block's wells whose shape is
    ''' red. Each red well adds "|" plus its name, and a closing "|" follows. For example, red B1
    ''' and A4 in block 1 give "|B1|A4|", and no red well gives "|". A block other than 1 or 2
    ''' leaves the string empty.
    ''' </summary>
    Private Sub FormAmostra08_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        carregaDados()
        ' Cleared before rebuilding so that repeated visibility changes do not append the same
        ' wells twice.
        localizacaoAmostras = ""
        OrganizaCombos()
        Me.Refresh()
        '********************verifica se todas amostras que devem ser selecionasdas estão e guarda a informacao na variavel que será usada par salvar amostraENSAIO
        Select Case FormGeral.numeroDoBlocoA_08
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

            ' Block 2 checks the same seven wells, with the names prefixed by 2.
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
    ''' Marks the selected block's group box and, when the series is Livre, shows that block's
    ''' free-entry group. It then rebuilds the dilution-count list to fit the room left in the
    ''' block. The previous count is kept when it still fits and capped at the largest option
    ''' otherwise.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        Dim ultimaDiluicao As String = ComboBoxNumeroDiluicaoBloco.Text
        ' An empty count is treated as 0 so that the numeric comparisons with the caps below can
        ' run.
        If ultimaDiluicao = "" Then
            ultimaDiluicao = 0
        End If
        FormGeral.frmchild4.calculaEspacoNoBloco()
        Select Case FormGeral.numeroDoBlocoA_08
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

                ' In block 1, the options run from 1 to 7 minus the sum of selecaoIncial and the
                ' standards per block. For example, selecaoIncial 2 with 1 standard gives 3, so
                ' the options are 1–4 and an earlier count of 5 becomes 4. A sum of 7 or more
                ' leaves only 0, and a sum below 1 matches no case and leaves the list unchanged.
                Select Case selecaoIncial + FormGeral.numeroPadroesPorBloco
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3, 4, 5, 6})
                        If ultimaDiluicao > 6 Then
                            ultimaDiluicao = 6
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3, 4, 5})
                        If ultimaDiluicao > 5 Then
                            ultimaDiluicao = 5
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3, 4})
                        If ultimaDiluicao > 4 Then
                            ultimaDiluicao = 4
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3})
                        If ultimaDiluicao > 3 Then
                            ultimaDiluicao = 3
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2})
                        If ultimaDiluicao > 2 Then
                            ultimaDiluicao = 2
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1})
                        If ultimaDiluicao > 1 Then
                            ultimaDiluicao = 1
                        End If
                    Case Is >= 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({0})
                        ultimaDiluicao = 0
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

                ' Block 2 uses selecaoIncial alone and allows one more slot: options 1 to 8 minus
                ' selecaoIncial, so 3 gives 1–5. Above 7 only 0 remains; below 1 the list is left
                ' as it was.
                Select Case selecaoIncial
                    Case "1"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3, 4, 5, 6, 7})
                        If ultimaDiluicao > 7 Then
                            ultimaDiluicao = 7
                        End If
                    Case "2"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3, 4, 5, 6})
                        If ultimaDiluicao > 6 Then
                            ultimaDiluicao = 6
                        End If
                    Case "3"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3, 4, 5})
                        If ultimaDiluicao > 5 Then
                            ultimaDiluicao = 5
                        End If
                    Case "4"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3, 4})
                        If ultimaDiluicao > 4 Then
                            ultimaDiluicao = 4
                        End If
                    Case "5"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2, 3})
                        If ultimaDiluicao > 3 Then
                            ultimaDiluicao = 3
                        End If
                    Case "6"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1, 2})
                        If ultimaDiluicao > 2 Then
                            ultimaDiluicao = 2
                        End If
                    Case "7"
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({1})
                        If ultimaDiluicao > 1 Then
                            ultimaDiluicao = 1
                        End If
                    Case Is > 7
                        ComboBoxNumeroDiluicaoBloco.Items.Clear()
                        ComboBoxNumeroDiluicaoBloco.Items.AddRange({0})
                        ultimaDiluicao = 0
                End Select
        End Select

        ComboBoxNumeroDiluicaoBloco.Refresh()
        ' The capped count is written back as text because the list it was chosen from has just
        ' been cleared and refilled.
        ComboBoxNumeroDiluicaoBloco.Text = ultimaDiluicao
    End Sub
End Class
