''' <summary>
''' When the dilution-series combo box changes, the form refills the pre-dilution combo box with
''' that series' allowed factors, matching the series by its exact displayed text.
''' </summary>
Public Class Form6
    Dim valorBP As Integer

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InserirRetirarTab()
    End Sub
    Sub InserirRetirarTab()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim folderDlg As New FolderBrowserDialog
        If (folderDlg.ShowDialog() = DialogResult.OK) Then
        End If
    End Sub

    Private Sub ComboBoxSerieDiluicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSerieDiluicoes.SelectedIndexChanged
        ' Each branch clears before adding, so lists never mix; text matching no branch leaves the
        ' list unchanged.
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 2" Then
            ComboBoxPreDiluicao.Items.Clear()
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 4, 8, 16, 32, 64, 128, 256})
        End If
        If ComboBoxSerieDiluicoes.Text = "Geométrica multiplo de 1,5" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' Powers of two merged with three times each power of two, e.g. 12 = 3 × 4.
            ComboBoxPreDiluicao.Items.AddRange(New Object() {1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256})
        End If
        If ComboBoxSerieDiluicoes.Text = "Livre" Then
            ComboBoxPreDiluicao.Items.Clear()
            ' A text entry, not a number.
            ComboBoxPreDiluicao.Items.Add("Livre")
        End If
    End Sub
End Class
