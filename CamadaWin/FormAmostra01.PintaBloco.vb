' Keeps the sample form's dilution-block choices and the drawing of its two plate blocks in step
' with the block and standards state held on FormGeral. PreSelecionaAmostra caps the dilutions
' offered for block 1 by how many slots remain once standards are placed. The series handler fills
' the pre-dilution list and shows the free-entry panel for the active block. PintaBloco then
' paints the circles from the chosen dilution count. The controls themselves come from
' InitializeComponent.
Partial Public Class FormAmostra01
    Inherits System.Windows.Forms.Form

    Dim NumeroDestaAmostra As Integer = 1
    Dim localizacaoAmostras As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any other member here, since every method reads or
    ''' writes designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Rebuilds the dilution-count list for block 1 so that dilutions and standards fit in the
    ''' block, and keeps the user's earlier choice when it still fits.
    ''' </summary>
    Private Sub PreSelecionaAmostra()
        ' The current text is saved before the item list is cleared, so it can be written back,
        ' capped if needed, at the end.
        Dim numero As String = ComboBoxNumeroDiluicaoBloco.Text

        'calculo quantas lacunas por padrão existe em cada bloco tendo em vista a quantidade de padrões que serão usados
        FormGeral.frmchild4.calculaEspacoNoBloco()

        'seleciona amostras do primeiro bloco conforme parametros de padrões
        If FormGeral.numeroDoBlocoA_01 = "1" Then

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

            ' The highest dilution count offered is 8 minus number_. For example, selecaoIncial 1
            ' plus 2 standards gives 3, so the list holds 1 to 5 and a saved 6 drops to 5.
            Dim number_ As Integer = selecaoIncial + FormGeral.numeroPadroesPorBloco

            ' These comparisons convert between text and number, so a saved value must be numeric
            ' text.
            If number_ = "1" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6, 7})
                If numero <> "" AndAlso numero > 7 Then numero = 7
            ElseIf number_ = "2" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5, 6})
                If numero <> "" AndAlso numero > 6 Then numero = 6
            ElseIf number_ = "3" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4, 5})
                If numero <> "" AndAlso numero > 5 Then numero = 5
            ElseIf number_ = "4" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3, 4})
                If numero <> "" AndAlso numero > 4 Then numero = 4
            ElseIf number_ = "5" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2, 3})
                If numero <> "" AndAlso numero > 3 Then numero = 3
            ElseIf number_ = "6" Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {1, 2})
                If numero <> "" AndAlso numero > 2 Then numero = 2
            ElseIf number_ >= 7 Then
                ComboBoxNumeroDiluicaoBloco.Items.Clear()
                ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {0})
                numero = 0
            End If
            ' Empty text is not written back, so a blank choice stays blank; in the 7-or-more
            ' branch the text becomes "0".
            If numero <> "" Then ComboBoxNumeroDiluicaoBloco.Text = numero
        End If

    End Sub

    ''' <summary>
    ''' Refills the pre-dilution list to match the chosen series. Only the free series shows a
    ''' free-entry panel, and only the one for the active block.
    ''' </summary>
    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Doubling from 1 up to 16384.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256, 512, 1024, 2048, 4096, 8192, 16384})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()

        End If
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Steps alternate between times 1.5 and times 4/3 (2, 3, 4, 6, 8, ...), so each value
            ' is either a power of two or 1.5 times one.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256, 384, 512, 768, 1024, 1536, 2048, 3072, 4096, 6144, 8192, 12288, 16384})
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Hide()

        End If
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' The free series has a single placeholder entry; the actual values are typed into the
            ' panel shown next.
            ComboBoxPreDiluicao.Items.Add("Livre")

            If FormGeral.numeroDoBlocoA_01 = 1 Then
                GroupBoxLivre.Show()
                GroupBoxLivre2.Hide()

            ElseIf FormGeral.numeroDoBlocoA_01 = 2 Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If

        End If
        ' Selects the first entry. If the series text matches none of the three options, the old
        ' list is kept, and that list must hold at least one item.
        ComboBoxPreDiluicao.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Draws both blocks from the selected dilution count: yellow for the first circle, red for
    ''' dilutions, black for standards in block 1, and beige for a finished block 1 while block 2 is
    ''' active.
    ''' </summary>
    Public Sub PintaBloco()


        ' Every circle in both blocks is reset to gray first, so nothing from an earlier drawing
        ' is left behind.
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray

        If FormGeral.numeroDoBlocoA_01 = "1" Then
            Dim nbloco As String = ComboBoxNumeroDiluicaoBloco.Text
            ' A count of n paints A1 yellow and then n red circles in the order B1, C1, D1, A4,
            ' B4, C4, D4. For example, "3" gives B1 to D1 red. Text outside 1 to 7 leaves the
            ' block gray.
            Select Case nbloco
                Case "1"
                    OvalShapeA1.BackColor = Color.Yellow
                    OvalShapeB1.BackColor = Color.Red
                Case "2"
                    OvalShapeA1.BackColor = Color.Yellow
                    OvalShapeB1.BackColor = Color.Red
                    OvalShapeC1.BackColor = Color.Red
                Case "3"
                    OvalShapeA1.BackColor = Color.Yellow
                    OvalShapeB1.BackColor = Color.Red
                    OvalShapeC1.BackColor = Color.Red
                    OvalShapeD1.BackColor = Color.Red
                Case "4"
                    OvalShapeA1.BackColor = Color.Yellow
                    OvalShapeB1.BackColor = Color.Red
                    OvalShapeC1.BackColor = Color.Red
                    OvalShapeD1.BackColor = Color.Red
                    OvalShapeA4.BackColor = Color.Red
                Case "5"
                    OvalShapeA1.BackColor = Color.Yellow
                    OvalShapeB1.BackColor = Color.Red
                    OvalShapeC1.BackColor = Color.Red
                    OvalShapeD1.BackColor = Color.Red
                    OvalShapeA4.BackColor = Color.Red
                    OvalShapeB4.BackColor = Color.Red
                Case "6"
                    OvalShapeA1.BackColor = Color.Yellow
                    OvalShapeB1.BackColor = Color.Red
                    OvalShapeC1.BackColor = Color.Red
                    OvalShapeD1.BackColor = Color.Red
                    OvalShapeA4.BackColor = Color.Red
                    OvalShapeB4.BackColor = Color.Red
                    OvalShapeC4.BackColor = Color.Red
                Case "7"
                    OvalShapeA1.BackColor = Color.Yellow
                    OvalShapeB1.BackColor = Color.Red
                    OvalShapeC1.BackColor = Color.Red
                    OvalShapeD1.BackColor = Color.Red
                    OvalShapeA4.BackColor = Color.Red
                    OvalShapeB4.BackColor = Color.Red
                    OvalShapeC4.BackColor = Color.Red
                    OvalShapeD4.BackColor = Color.Red
            End Select

            ' Standards are painted black from D4 backward, after the red, so they override it.
            ' For example, 7 dilutions and 2 standards end with C4 and D4 black. Counts other than
            ' 1 to 3 paint none.
            Dim whatVariable As Int32 = FormGeral.numeroPadroesPorBloco
            If whatVariable = "1" Then
                OvalShapeD4.BackColor = Color.Black
            ElseIf whatVariable = "2" Then
                OvalShapeC4.BackColor = Color.Black
                OvalShapeD4.BackColor = Color.Black
            ElseIf whatVariable = "3" Then
                OvalShapeB4.BackColor = Color.Black
                OvalShapeC4.BackColor = Color.Black
                OvalShapeD4.BackColor = Color.Black
            End If


        ElseIf FormGeral.numeroDoBlocoA_01 = "2" Then
            OvalShapeA1.BackColor = Color.Yellow
            OvalShapeB1.BackColor = Color.Beige
            OvalShapeC1.BackColor = Color.Beige
            OvalShapeD1.BackColor = Color.Beige
            OvalShapeA4.BackColor = Color.Beige
            OvalShapeB4.BackColor = Color.Beige
            OvalShapeC4.BackColor = Color.Beige
            OvalShapeD4.BackColor = Color.Beige


            Dim nbloco2 As String = ComboBoxNumeroDiluicaoBloco.Text
            Select Case nbloco2
                Case "1"
                    OvalShape2A1.BackColor = Color.Yellow
                    OvalShape2B1.BackColor = Color.Red
                Case "2"
                    OvalShape2A1.BackColor = Color.Yellow
                    OvalShape2B1.BackColor = Color.Red
                    OvalShape2C1.BackColor = Color.Red
                Case "3"
                    OvalShape2A1.BackColor = Color.Yellow
                    OvalShape2B1.BackColor = Color.Red
                    OvalShape2C1.BackColor = Color.Red
                    OvalShape2D1.BackColor = Color.Red
                Case "4"
                    OvalShape2A1.BackColor = Color.Yellow
                    OvalShape2B1.BackColor = Color.Red
                    OvalShape2C1.BackColor = Color.Red
                    OvalShape2D1.BackColor = Color.Red
                    OvalShape2A4.BackColor = Color.Red
                Case "5"
                    OvalShape2A1.BackColor = Color.Yellow
                    OvalShape2B1.BackColor = Color.Red
                    OvalShape2C1.BackColor = Color.Red
                    OvalShape2D1.BackColor = Color.Red
                    OvalShape2A4.BackColor = Color.Red
                    OvalShape2B4.BackColor = Color.Red
                Case "6"
                    OvalShape2A1.BackColor = Color.Yellow
                    OvalShape2B1.BackColor = Color.Red
                    OvalShape2C1.BackColor = Color.Red
                    OvalShape2D1.BackColor = Color.Red
                    OvalShape2A4.BackColor = Color.Red
                    OvalShape2B4.BackColor = Color.Red
                    OvalShape2C4.BackColor = Color.Red
                Case "7"
                    OvalShape2A1.BackColor = Color.Yellow
                    OvalShape2B1.BackColor = Color.Red
                    OvalShape2C1.BackColor = Color.Red
                    OvalShape2D1.BackColor = Color.Red
                    OvalShape2A4.BackColor = Color.Red
                    OvalShape2B4.BackColor = Color.Red
                    OvalShape2C4.BackColor = Color.Red
                    OvalShape2D4.BackColor = Color.Red
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Hides all fourteen free-entry text boxes, so later code can show only the ones it needs.
    ''' </summary>
    Private Sub EscondeTextBoxLivre()
        TextBoxLivre1.Hide()
        TextBoxLivre2.Hide()
        TextBoxLivre3.Hide()
        TextBoxLivre4.Hide()
        TextBoxLivre5.Hide()
        TextBoxLivre6.Hide()
        TextBoxLivre7.Hide()
        TextBoxLivre8.Hide()
        TextBoxLivre9.Hide()
        TextBoxLivre10.Hide()
        TextBoxLivre11.Hide()
        TextBoxLivre12.Hide()
        TextBoxLivre13.Hide()
        TextBoxLivre14.Hide()
    End Sub

End Class
