' Shows a second view of the sample results that FormResultados computes, with a choice of three
' incubation times taken from the general form's third child form. Each refresh pushes the chosen
' time into FormResultados, asks it to recalculate, and copies its results grid, its result boxes
' and table 8 of the report data into this form. Refreshes happen on load, on a change of time,
' and from a button. FormResultados holds the shared state, so its own time selection always ends
' up equal to the one chosen here. In the same file, FormResultados turns the selected sample
' label into a number from 1 to 14, copies that sample's seven free fields, and loads its results.
Partial Public Class FormResultadosGrafico
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxTempoIncubacao As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Mirrors FormResultados.DataGridView1 with one extra leading column, so it needs at least one
    ''' more column than that grid, or the copy in mostraResultados goes out of range.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gamma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GamaRegre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub FormResultadosGrafico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is built only while the box is empty. When it already has text, the existing
        ' items and choice are kept and only the results are refreshed.
        If ComboBoxTempoIncubacao.Text = "" Then

            ComboBoxTempoIncubacao.Items.Clear()
            ' Items go in first, second, third incubation order, and two equal time texts become
            ' two separate items.
            ComboBoxTempoIncubacao.Items.AddRange(New Object() {FormGeral.frmchild3.ComboBox1aIncubacao.Text, FormGeral.frmchild3.ComboBox2aIncubacao.Text, FormGeral.frmchild3.ComboBox3aIncubacao.Text})
            ' Starts at the time FormResultados shows, so opening this form does not change it.
            ComboBoxTempoIncubacao.Text = FormResultados.ComboBoxTempoIncubacao.Text
        End If
        ' Builds both grids and the result boxes for the current time before the user sees the
        ' form.
        mostraResultados()
        ' Set after the grid is filled. With EditOnEnter a cell enters edit mode as soon as it
        ' gets focus, so a single click is enough to change it.
        DataGridView1.EditMode = DataGridViewEditMode.EditOnEnter
    End Sub

    Private Sub ComboBoxTempoIncubacao_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxTempoIncubacao.SelectedIndexChanged
        ' Choosing another time recomputes through FormResultados, so the combo box there moves to
        ' the same time.
        mostraResultados()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Reruns the whole copy, picking up any change made meanwhile to FormResultados' inputs or
        ' to report table 8.
        mostraResultados()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Closing does not restore FormResultados' earlier time; it keeps the last time chosen
        ' here.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the selected sample at the incubation time chosen here. FormResultados computes it
    ''' (recalcula) and this form copies its grid, its CE table and its result boxes.
    ''' </summary>
    Private Sub mostraResultados()
        ' This form shows whatever FormResultados holds after recalcula, so the time must be set
        ' there first. Copying before this assignment would show the results of the previous time.
        FormResultados.ComboBoxTempoIncubacao.Text = ComboBoxTempoIncubacao.Text
        FormResultados.recalcula()
        ' Both grids are cleared before filling, so repeated calls rebuild the rows instead of
        ' appending to them.
        DataGridView1.Rows.Clear()
        ' Rows are matched by index, so row i there becomes row i here. For example, 5 rows of 13
        ' cells there give 5 new rows here with cells 1 to 13 filled.
        For i = 0 To FormResultados.DataGridView1.Rows.Count - 1
            DataGridView1.Rows.Add()
            ' Column 0 here is the "Sel." box, so every column of FormResultados sits one to the right.
            For j = 0 To FormResultados.DataGridView1.Columns.Count - 1
                DataGridView1.Rows(i).Cells(j + 1).Value = FormResultados.DataGridView1.Rows(i).Cells(j).Value
            Next
        Next
        ' Gets one row per row of table 8 in FormGeral.dadoRelatorio, holding that row's "CEs" and
        ' "Valor" fields in that order.
        DataGridView2.Rows.Clear()
        For Each linha As DataRow In FormGeral.dadoRelatorio.Tables(8).Rows
            DataGridView2.Rows.Add(linha("CEs"), linha("Valor"))
        Next
        ' The seven result boxes are copied as text after recalcula, so they belong to the same
        ' time as the grid above.
        TextBoxCorrecao01.Text = FormResultados.TextBoxCorrecao01.Text
        TextBoxCorrecao02.Text = FormResultados.TextBoxCorrecao02.Text
        TextBoxFKT.Text = FormResultados.TextBoxFKT.Text
        TextBoxLimite.Text = FormResultados.TextBoxLimite.Text
        TextBoxCE20.Text = FormResultados.TextBoxCE20.Text
        TextBoxCE50.Text = FormResultados.TextBoxCE50.Text
        TextBoxABNT.Text = FormResultados.TextBoxABNT.Text
    End Sub
End Class
Partial Public Class FormResultados

    ''' <summary>
    ''' Maps the label in FormGeral.AmostraSelecionada to a sample number from 1 to 14. It copies
    ''' that sample's seven free-text fields from the matching child form under frmchild4, then
    ''' loads its results. Each sample needs its own case because each one reads a separately named
    ''' form.
    ''' </summary>
    Private Sub PegaAmostraSelecionada()

        ' Exact, case-sensitive match on a two-digit, zero-padded label such as "Amostra 07".
        ' There is no Case Else, so any other value leaves estaAmostra and the seven livre fields
        ' as they were, and the results are loaded for that estaAmostra.
        Select Case FormGeral.AmostraSelecionada.ToString

            ' Samples 1 to 7 fill livre01 to livre07 from their own TextBoxLivre1 to
            ' TextBoxLivre7, in that order.
            Case "Amostra 01"
                ' estaAmostra keeps this number after the method returns and is the value passed
                ' to pegaResultados below.
                estaAmostra = 1
                ' The text is read at this moment, so a later edit in the child form reaches
                ' livre01 only on the next call.
                livre01 = FormGeral.frmchild4.frmchildAmostra01.TextBoxLivre1.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra01.TextBoxLivre2.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra01.TextBoxLivre3.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra01.TextBoxLivre4.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra01.TextBoxLivre5.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra01.TextBoxLivre6.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra01.TextBoxLivre7.Text

            Case "Amostra 02"
                estaAmostra = 2
                livre01 = FormGeral.frmchild4.frmchildAmostra02.TextBoxLivre1.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra02.TextBoxLivre2.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra02.TextBoxLivre3.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra02.TextBoxLivre4.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra02.TextBoxLivre5.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra02.TextBoxLivre6.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra02.TextBoxLivre7.Text

            Case "Amostra 03"
                estaAmostra = 3
                livre01 = FormGeral.frmchild4.frmchildAmostra03.TextBoxLivre1.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra03.TextBoxLivre2.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra03.TextBoxLivre3.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra03.TextBoxLivre4.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra03.TextBoxLivre5.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra03.TextBoxLivre6.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra03.TextBoxLivre7.Text

            Case "Amostra 04"
                estaAmostra = 4
                livre01 = FormGeral.frmchild4.frmchildAmostra04.TextBoxLivre1.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra04.TextBoxLivre2.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra04.TextBoxLivre3.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra04.TextBoxLivre4.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra04.TextBoxLivre5.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra04.TextBoxLivre6.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra04.TextBoxLivre7.Text

            Case "Amostra 05"
                estaAmostra = 5
                livre01 = FormGeral.frmchild4.frmchildAmostra05.TextBoxLivre1.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra05.TextBoxLivre2.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra05.TextBoxLivre3.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra05.TextBoxLivre4.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra05.TextBoxLivre5.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra05.TextBoxLivre6.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra05.TextBoxLivre7.Text

            Case "Amostra 06"
                estaAmostra = 6
                livre01 = FormGeral.frmchild4.frmchildAmostra06.TextBoxLivre1.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra06.TextBoxLivre2.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra06.TextBoxLivre3.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra06.TextBoxLivre4.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra06.TextBoxLivre5.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra06.TextBoxLivre6.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra06.TextBoxLivre7.Text

            Case "Amostra 07"
                estaAmostra = 7
                livre01 = FormGeral.frmchild4.frmchildAmostra07.TextBoxLivre1.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra07.TextBoxLivre2.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra07.TextBoxLivre3.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra07.TextBoxLivre4.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra07.TextBoxLivre5.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra07.TextBoxLivre6.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra07.TextBoxLivre7.Text

            ' From sample 8 on, the child forms' free boxes are named TextBoxLivre8 to
            ' TextBoxLivre14, but they still fill livre01 to livre07 in order. For "Amostra 10",
            ' TextBoxLivre12 ends up in livre05.
            Case "Amostra 08"
                estaAmostra = 8
                livre01 = FormGeral.frmchild4.frmchildAmostra08.TextBoxLivre8.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra08.TextBoxLivre9.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra08.TextBoxLivre10.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra08.TextBoxLivre11.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra08.TextBoxLivre12.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra08.TextBoxLivre13.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra08.TextBoxLivre14.Text

            Case "Amostra 09"
                estaAmostra = 9
                livre01 = FormGeral.frmchild4.frmchildAmostra09.TextBoxLivre8.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra09.TextBoxLivre9.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra09.TextBoxLivre10.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra09.TextBoxLivre11.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra09.TextBoxLivre12.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra09.TextBoxLivre13.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra09.TextBoxLivre14.Text

            Case "Amostra 10"
                estaAmostra = 10
                livre01 = FormGeral.frmchild4.frmchildAmostra10.TextBoxLivre8.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra10.TextBoxLivre9.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra10.TextBoxLivre10.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra10.TextBoxLivre11.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra10.TextBoxLivre12.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra10.TextBoxLivre13.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra10.TextBoxLivre14.Text

            Case "Amostra 11"
                estaAmostra = 11
                livre01 = FormGeral.frmchild4.frmchildAmostra11.TextBoxLivre8.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra11.TextBoxLivre9.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra11.TextBoxLivre10.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra11.TextBoxLivre11.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra11.TextBoxLivre12.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra11.TextBoxLivre13.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra11.TextBoxLivre14.Text

            Case "Amostra 12"
                estaAmostra = 12
                livre01 = FormGeral.frmchild4.frmchildAmostra12.TextBoxLivre8.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra12.TextBoxLivre9.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra12.TextBoxLivre10.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra12.TextBoxLivre11.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra12.TextBoxLivre12.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra12.TextBoxLivre13.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra12.TextBoxLivre14.Text

            Case "Amostra 13"
                estaAmostra = 13
                livre01 = FormGeral.frmchild4.frmchildAmostra13.TextBoxLivre8.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra13.TextBoxLivre9.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra13.TextBoxLivre10.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra13.TextBoxLivre11.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra13.TextBoxLivre12.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra13.TextBoxLivre13.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra13.TextBoxLivre14.Text

            Case "Amostra 14"
                ' The number set in each case equals the digits of its label, so "Amostra 14"
                ' gives 14, the highest value this method assigns.
                estaAmostra = 14
                livre01 = FormGeral.frmchild4.frmchildAmostra14.TextBoxLivre8.Text
                livre02 = FormGeral.frmchild4.frmchildAmostra14.TextBoxLivre9.Text
                livre03 = FormGeral.frmchild4.frmchildAmostra14.TextBoxLivre10.Text
                livre04 = FormGeral.frmchild4.frmchildAmostra14.TextBoxLivre11.Text
                livre05 = FormGeral.frmchild4.frmchildAmostra14.TextBoxLivre12.Text
                livre06 = FormGeral.frmchild4.frmchildAmostra14.TextBoxLivre13.Text
                livre07 = FormGeral.frmchild4.frmchildAmostra14.TextBoxLivre14.Text

        End Select
        ' The free "Livre" dilution factors are read above, so the results use this sample's.
        pegaResultados(estaAmostra)

    End Sub

End Class
