Partial Public Class FormResultados
    Inherits System.Windows.Forms.Form

    Private Sub FormResultados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A time already set before the form loads is kept; the list is rebuilt from the main
        ' screen only when the box is empty.
        If ComboBoxTempoIncubacao.Text = "" Then
            ComboBoxTempoIncubacao.Items.Clear()
            ' The three texts are copied as they are, so blank or repeated times on the main
            ' screen become blank or repeated items.
            ComboBoxTempoIncubacao.Items.AddRange(New Object() {FormGeral.frmchild3.ComboBox1aIncubacao.Text, FormGeral.frmchild3.ComboBox2aIncubacao.Text, FormGeral.frmchild3.ComboBox3aIncubacao.Text})
            ' Selects the first incubation time; if it is blank, the box stays empty.
            ComboBoxTempoIncubacao.Text = FormGeral.frmchild3.ComboBox1aIncubacao.Text
        End If

        ' Rows tall enough for the 12-point italic that marks an edited reading (Mono draws no text
        ' in a cell too low for its font).
        DataGridView1.RowTemplate.Height = 26
        DataGridViewREF01.RowTemplate.Height = 26
        DataGridViewREF02.RowTemplate.Height = 26
        DataGridViewREF03.RowTemplate.Height = 26
        PegaAmostraSelecionada()
        ' Cells start editing as soon as they get focus, with no extra click.
        DataGridView1.EditMode = Windows.Forms.DataGridViewEditMode.EditOnEnter
    End Sub
End Class
