' Handles editing of sample results in the form's four grids, plus the buttons that reload results
' or open other forms. When a cell in column 3 or 4 is validated, the handler maps the column and
' the incubation combo to a time code (T0 to T3). It then saves the typed value, with its comma
' turned into a dot, under the sample named in column 2. If the value changed, it also marks the
' cell with a trailing asterisk in italics and adds the sample to the comma-delimited "alterados"
' list for that test and time. The test number comes from FormGeral.numeroEnsaio and the time
' labels from FormGeral.frmchild3, while several buttons call recalcula (PegaAmostraSelecionada,
' then pegaResultados) before showing another form.
Imports CamadaBLL
Imports CamadaDTO
Imports System.Drawing.Drawing2D

Imports System.Drawing.Printing

Imports Microsoft.Reporting.WinForms

Partial Public Class FormResultados
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Any change of incubation time reloads the results for the current sample, so the grids show
    ''' data for the newly chosen time.
    ''' </summary>
    Private Sub ComboBoxTempoIncubacao_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxTempoIncubacao.SelectedIndexChanged
        pegaResultados(estaAmostra)
    End Sub

    ''' <summary>
    ''' Bound to five click and enter events so valorEntrada holds the current cell's text as soon
    ''' as a cell is reached. If CurrentCell or its Value is Nothing, the exception is swallowed and
    ''' valorEntrada keeps its previous content.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick, DataGridView1.CellEnter, DataGridView1.CellDoubleClick, DataGridView1.CellContentClick, DataGridView1.CellContentDoubleClick
        Try
            valorEntrada = DataGridView1.CurrentCell.Value.ToString
        Catch ex As Exception

        End Try
        'Este Try manda ver sobre o valor inicial, antes de ser alterado
    End Sub

    ''' <summary>
    ''' Saves the edited value of column 3 (time T0) or column 4 (the incubation time chosen in the
    ''' combo); other columns are only refreshed. It runs on every validation, so leaving an
    ''' unchanged cell still writes its value again.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(sender As System.Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        'evento salva   
        If e.ColumnIndex = 3 Or e.ColumnIndex = 4 Then
            Dim numero As Integer = FormGeral.numeroEnsaio
            Dim gravaEnsaio As EnsaioAmostraResultadoBLL = New EnsaioAmostraResultadoBLL
            Dim tempoIncucao As String = ComboBoxTempoIncubacao.Text
            ' The row index is kept as text and converted back each time it is used to index Rows.
            Dim linhaCorrente As String = DataGridView1.CurrentRow.Index.ToString
            ' Convert.ToString gives an empty string when the cell holds no value yet.
            Dim valorInicial As String = Convert.ToString(DataGridView1.Rows(linhaCorrente).Cells(e.ColumnIndex).Value)
            ' EditedFormattedValue is what the user typed, not yet committed to Value, so
            ' comparing it with valorInicial detects an edit before the grid accepts it.
            Dim valorApresentado As String = DataGridView1.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue.ToString


            Dim clstring As String
            clstring = CType(DataGridView1.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue, String)
            ' The key filter lets the user type a comma as decimal separator; it becomes a dot for
            ' storage, e.g. typed 2,75 is saved as 2.75.
            clstring = clstring.Replace(",", ".")

            ' Column 2 holds the sample identifier, used both as the attribute name the value is
            ' saved under and as the entry added to the alterados list.
            Dim Amostra As String = DataGridView1.Rows(linhaCorrente).Cells(2).Value.ToString
            ' verifica qual coluna da tabela foi alterada e aciona a tabela da resposta
            If e.ColumnIndex = 3 Then
                tempoIncucao = "T0"
            Else
                ' Column 4 maps the combo text to T1, T2 or T3 by comparing it with the three
                ' incubation combos of FormGeral.frmchild3 in that order, so the first equal text
                ' wins. If none matches, the raw combo text is passed on as the time.
                Select Case tempoIncucao
                    Case FormGeral.frmchild3.ComboBox1aIncubacao.Text
                        tempoIncucao = "T1"
                    Case FormGeral.frmchild3.ComboBox2aIncubacao.Text
                        tempoIncucao = "T2"
                    Case FormGeral.frmchild3.ComboBox3aIncubacao.Text
                        tempoIncucao = "T3"
                End Select
            End If
            ' Only when the typed text differs from the stored value is the cell marked. The
            ' asterisk appended to Value and the italic font flag it on screen, while the saved
            ' result (clstring) never carries the asterisk.
            If valorApresentado <> valorInicial Then
                DataGridView1.Rows(linhaCorrente).Cells(e.ColumnIndex).Value = valorApresentado & "*"
                _ensaioResultado = gravaEnsaio.GetEnsaioAmostrasPorEnsaioIncubacao(numero, tempoIncucao)
                Dim textoalterados = _ensaioResultado.alterados
                Dim textoamostra As String = "," + Amostra + ","
                ' InStr returns 0 when the comma-wrapped sample is absent; the wrapping keeps
                ' sample 1 from matching inside 12. Example: alterados ",5," and sample 7 gives
                ' ",,5,,7,", and a later search for ",7," finds it, so the sample is not added
                ' twice.
                Dim resultado As Integer = InStr(textoalterados, textoamostra)
                If resultado = 0 Then
                    gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, "alterados", "," + textoalterados + "," + Amostra + ",")
                End If
                DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.Font = New Font("Arial", 12, FontStyle.Italic)
            End If
            ' Saved whether or not the value changed, after the alterados list has been read and
            ' possibly extended.
            gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, Amostra, clstring)

        End If
        ' Repaints the grid so the asterisk and italic font appear at once.
        DataGridView1.Refresh()
    End Sub

    Private Sub dgv1_EditingControlShowing(sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing, DataGridViewREF01.EditingControlShowing, DataGridViewREF02.EditingControlShowing
        ' Removing before adding keeps a single KeyPress subscription on the editing control,
        ' which the grid reuses across edits and would otherwise collect one more handler each
        ' time.
        RemoveHandler e.Control.KeyPress, New KeyPressEventHandler(AddressOf TextboxNumeric_KeyPress)
        AddHandler e.Control.KeyPress, New KeyPressEventHandler(AddressOf TextboxNumeric_KeyPress)
    End Sub

    ''' <summary>
    ''' Allows only digits 0 to 9 (codes 48 to 57), backspace (8) and comma (44). Any other
    ''' character is swallowed by setting Handled, so minus signs and dots cannot be typed.
    ''' </summary>
    Private Sub TextboxNumeric_KeyPress(sender As Object, ByVal e As KeyPressEventArgs)
        Dim blnControlChar As Boolean = True
        If (e.KeyChar >= Convert.ToChar(48) And e.KeyChar <= Convert.ToChar(57)) Then
        ElseIf (e.KeyChar = Convert.ToChar(8)) Then
        ElseIf (e.KeyChar = Convert.ToChar(44)) Then
        Else
            blnControlChar = False
        End If

        If blnControlChar Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same steps as DataGridView1_CellValidating, applied to DataGridViewREF01; a change to the
    ''' save rules has to be repeated in all four handlers.
    ''' </summary>
    Private Sub DataGridViewREF01_CellValidating(sender As System.Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridViewREF01.CellValidating
        'evento salva   
        If e.ColumnIndex = 3 Or e.ColumnIndex = 4 Then
            Dim numero As Integer = FormGeral.numeroEnsaio
            Dim gravaEnsaio As EnsaioAmostraResultadoBLL = New EnsaioAmostraResultadoBLL
            Dim tempoIncucao As String = ComboBoxTempoIncubacao.Text
            Dim linhaCorrente As String = DataGridViewREF01.CurrentRow.Index.ToString
            Dim valorInicial As String = Convert.ToString(DataGridViewREF01.Rows(linhaCorrente).Cells(e.ColumnIndex).Value)
            Dim valorApresentado As String = DataGridViewREF01.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue.ToString


            Dim clstring As String
            clstring = CType(DataGridViewREF01.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue, String)
            clstring = clstring.Replace(",", ".")

            Dim Amostra As String = DataGridViewREF01.Rows(linhaCorrente).Cells(2).Value.ToString
            ' verifica qual coluna da tabela foi alterada e aciona a tabela da resposta
            If e.ColumnIndex = 3 Then
                tempoIncucao = "T0"
            Else
                Select Case tempoIncucao
                    Case FormGeral.frmchild3.ComboBox1aIncubacao.Text
                        tempoIncucao = "T1"
                    Case FormGeral.frmchild3.ComboBox2aIncubacao.Text
                        tempoIncucao = "T2"
                    Case FormGeral.frmchild3.ComboBox3aIncubacao.Text
                        tempoIncucao = "T3"
                End Select
            End If
            If valorApresentado <> valorInicial Then
                DataGridViewREF01.Rows(linhaCorrente).Cells(e.ColumnIndex).Value = valorApresentado & "*"
                _ensaioResultado = gravaEnsaio.GetEnsaioAmostrasPorEnsaioIncubacao(numero, tempoIncucao)
                Dim textoalterados = _ensaioResultado.alterados
                Dim textoamostra As String = "," + Amostra + ","
                Dim resultado As Integer = InStr(textoalterados, textoamostra)
                If resultado = 0 Then
                    gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, "alterados", "," + textoalterados + "," + Amostra + ",")
                End If
                DataGridViewREF01.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.Font = New Font("Arial", 12, FontStyle.Italic)
            End If
            gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, Amostra, clstring)

        End If
        DataGridViewREF01.Refresh()
    End Sub

    ''' <summary>
    ''' Same steps as DataGridView1_CellValidating, applied to DataGridViewREF02.
    ''' </summary>
    Private Sub DataGridViewREF02_CellValidating(sender As System.Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridViewREF02.CellValidating
        'evento salva   
        If e.ColumnIndex = 3 Or e.ColumnIndex = 4 Then
            Dim numero As Integer = FormGeral.numeroEnsaio
            Dim gravaEnsaio As EnsaioAmostraResultadoBLL = New EnsaioAmostraResultadoBLL
            Dim tempoIncucao As String = ComboBoxTempoIncubacao.Text
            Dim linhaCorrente As String = DataGridViewREF02.CurrentRow.Index.ToString
            Dim valorInicial As String = Convert.ToString(DataGridViewREF02.Rows(linhaCorrente).Cells(e.ColumnIndex).Value)
            Dim valorApresentado As String = DataGridViewREF02.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue.ToString


            Dim clstring As String
            clstring = CType(DataGridViewREF02.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue, String)
            clstring = clstring.Replace(",", ".")

            Dim Amostra As String = DataGridViewREF02.Rows(linhaCorrente).Cells(2).Value.ToString
            ' verifica qual coluna da tabela foi alterada e aciona a tabela da resposta
            If e.ColumnIndex = 3 Then
                tempoIncucao = "T0"
            Else
                Select Case tempoIncucao
                    Case FormGeral.frmchild3.ComboBox1aIncubacao.Text
                        tempoIncucao = "T1"
                    Case FormGeral.frmchild3.ComboBox2aIncubacao.Text
                        tempoIncucao = "T2"
                    Case FormGeral.frmchild3.ComboBox3aIncubacao.Text
                        tempoIncucao = "T3"
                End Select
            End If
            If valorApresentado <> valorInicial Then
                DataGridViewREF02.Rows(linhaCorrente).Cells(e.ColumnIndex).Value = valorApresentado & "*"
                _ensaioResultado = gravaEnsaio.GetEnsaioAmostrasPorEnsaioIncubacao(numero, tempoIncucao)
                Dim textoalterados = _ensaioResultado.alterados
                Dim textoamostra As String = "," + Amostra + ","
                Dim resultado As Integer = InStr(textoalterados, textoamostra)
                If resultado = 0 Then
                    gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, "alterados", "," + textoalterados + "," + Amostra + ",")
                End If
                DataGridViewREF02.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.Font = New Font("Arial", 12, FontStyle.Italic)
            End If
            gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, Amostra, clstring)

        End If
        DataGridViewREF02.Refresh()
    End Sub


    ''' <summary>
    ''' Same steps as DataGridView1_CellValidating, applied to DataGridViewREF03.
    ''' </summary>
    Private Sub DataGridViewREF03_CellValidating(sender As System.Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridViewREF03.CellValidating
        'evento salva   
        If e.ColumnIndex = 3 Or e.ColumnIndex = 4 Then
            Dim numero As Integer = FormGeral.numeroEnsaio
            Dim gravaEnsaio As EnsaioAmostraResultadoBLL = New EnsaioAmostraResultadoBLL
            Dim tempoIncucao As String = ComboBoxTempoIncubacao.Text
            Dim linhaCorrente As String = DataGridViewREF03.CurrentRow.Index.ToString
            Dim valorInicial As String = Convert.ToString(DataGridViewREF03.Rows(linhaCorrente).Cells(e.ColumnIndex).Value)
            Dim valorApresentado As String = DataGridViewREF03.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue.ToString


            Dim clstring As String
            clstring = CType(DataGridViewREF03.Rows(linhaCorrente).Cells(e.ColumnIndex).EditedFormattedValue, String)
            clstring = clstring.Replace(",", ".")

            Dim Amostra As String = DataGridViewREF03.Rows(linhaCorrente).Cells(2).Value.ToString
            ' verifica qual coluna da tabela foi alterada e aciona a tabela da resposta
            If e.ColumnIndex = 3 Then
                tempoIncucao = "T0"
            Else
                Select Case tempoIncucao
                    Case FormGeral.frmchild3.ComboBox1aIncubacao.Text
                        tempoIncucao = "T1"
                    Case FormGeral.frmchild3.ComboBox2aIncubacao.Text
                        tempoIncucao = "T2"
                    Case FormGeral.frmchild3.ComboBox3aIncubacao.Text
                        tempoIncucao = "T3"
                End Select
            End If
            If valorApresentado <> valorInicial Then
                DataGridViewREF03.Rows(linhaCorrente).Cells(e.ColumnIndex).Value = valorApresentado & "*"
                _ensaioResultado = gravaEnsaio.GetEnsaioAmostrasPorEnsaioIncubacao(numero, tempoIncucao)
                Dim textoalterados = _ensaioResultado.alterados
                Dim textoamostra As String = "," + Amostra + ","
                Dim resultado As Integer = InStr(textoalterados, textoamostra)
                If resultado = 0 Then
                    gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, "alterados", "," + textoalterados + "," + Amostra + ",")
                End If
                DataGridViewREF03.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.Font = New Font("Arial", 12, FontStyle.Italic)
            End If
            gravaEnsaio.SalvaAtributoEnsaioResultado(numero, tempoIncucao, Amostra, clstring)

        End If
        DataGridViewREF03.Refresh()
    End Sub

    ''' <summary>
    ''' Reloads results for estaAmostra without first calling PegaAmostraSelecionada, unlike
    ''' recalcula.
    ''' </summary>
    Private Sub alteraCelula()

        pegaResultados(estaAmostra)

    End Sub


    ''' <summary>
    ''' Results are reloaded before FormGraficos is shown, so the reload is finished when the chart
    ''' form opens.
    ''' </summary>
    Private Sub ButtonGraficos_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGraficos.Click
        pegaResultados(estaAmostra)
        FormGraficos.Show()
    End Sub

    Private Sub TabPageAmostra_Click(sender As System.Object, e As System.EventArgs) Handles TabPageAmostra.Click

    End Sub

    ''' <summary>
    ''' The form's default instance is shown first and then its text box is filled with
    ''' textoObservacao.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        FormObservcao.Show()
        FormObservcao.TextBox1.Text = textoObservacao
    End Sub

    ''' <summary>
    ''' Recalculates first, then opens the report form.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        recalcula()
        FormRelatorio.Show()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Show is non-modal and returns at once, so recalcula runs right after FormAlteraDil opens,
    ''' not after the user finishes with it.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        FormAlteraDil.Show()
        recalcula()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        recalcula()
    End Sub

    ''' <summary>
    ''' Here the order is reversed: the results are recalculated before FormAlteraConc is shown.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        recalcula()
        FormAlteraConc.Show()
    End Sub

    ''' <summary>
    ''' Public, so it can be called from outside this form. PegaAmostraSelecionada runs first, and
    ''' pegaResultados then reloads the grids for estaAmostra.
    ''' </summary>
    Public Sub recalcula()
        PegaAmostraSelecionada()
        pegaResultados(estaAmostra)

    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        FormResultadosGrafico.Show()
    End Sub

    Private Sub TextBoxCE20_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxCE20.TextChanged

    End Sub

    ''' <summary>
    ''' Recalculates first, then opens the second report form.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        recalcula()
        FormRelatorio2.Show()
    End Sub
End Class
