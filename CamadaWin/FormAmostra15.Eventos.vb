' Drives one sample's dilution-block screen. The block and dilution combo boxes store their
' selections in shared FormGeral fields, then repaint the block and show the free-entry text boxes
' beside positions coloured red. Changing the dilution count hides all fourteen text boxes first,
' so only boxes for shapes that are red after repainting reappear. Three of the buttons call
' SalvaAmostra first, and open the next form and disable the samples only when it returns True.
' The numeric text boxes and the concentration box share one key filter.
Partial Public Class FormAmostra15
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every free-entry box; callers then show only those whose shape is red, so this must
    ''' run before that check.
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

    Private Sub ComboBoxNumeroDiluicaoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDiluicaoBloco.SelectedIndexChanged

        ' Runs before the new dilution count is stored below, so it is computed with the previous
        ' FormGeral.numeroDiluicoesPorBlocoA_15 value.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_15))

        FormGeral.numeroDiluicoesPorBlocoA_15 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' BackColor is read only after hiding, PintaBloco and Refresh, so the checks below see the
        ' repainted block rather than the colours from before the change.
        EscondeTextBoxLivre()
        PintaBloco()
        Refresh()

        ' Block 1 maps to boxes 1 to 7 and block 2 to boxes 8 to 14; any other block number leaves
        ' every box hidden.
        Select Case FormGeral.numeroDoBlocoA_15 'atualizar quando o nmr de blocos mudar

            Case 1
                If OvalShapeB1.BackColor = Drawing.Color.Red Then TextBoxLivre1.Show()
                If OvalShapeC1.BackColor = Drawing.Color.Red Then TextBoxLivre2.Show()
                If OvalShapeD1.BackColor = Drawing.Color.Red Then TextBoxLivre3.Show()

                If OvalShapeA4.BackColor = Drawing.Color.Red Then TextBoxLivre4.Show()
                If OvalShapeB4.BackColor = Drawing.Color.Red Then TextBoxLivre5.Show()
                If OvalShapeC4.BackColor = Drawing.Color.Red Then TextBoxLivre6.Show()
                If OvalShapeD4.BackColor = Drawing.Color.Red Then TextBoxLivre7.Show()

            Case 2
                If OvalShape2B1.BackColor = Drawing.Color.Red Then TextBoxLivre8.Show()
                If OvalShape2C1.BackColor = Drawing.Color.Red Then TextBoxLivre9.Show()
                If OvalShape2D1.BackColor = Drawing.Color.Red Then TextBoxLivre10.Show()

                If OvalShape2A4.BackColor = Drawing.Color.Red Then TextBoxLivre11.Show()
                If OvalShape2B4.BackColor = Drawing.Color.Red Then TextBoxLivre12.Show()
                If OvalShape2C4.BackColor = Drawing.Color.Red Then TextBoxLivre13.Show()
                If OvalShape2D4.BackColor = Drawing.Color.Red Then TextBoxLivre14.Show()

        End Select

    End Sub

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed

        ' Captured before FormGeral.numeroDoBlocoA_15 is overwritten on the next line, so it uses
        ' the previously selected block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_15))

        FormGeral.numeroDoBlocoA_15 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_15 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        'Atualizando GroupBox Livre 

        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1 Then

            ' Applies only when the series is "Livre": block 1 shows the first group and block 2
            ' the second, and any other combination leaves both groups as they were.
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()

        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2 Then

            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()
        End If

        ' Unlike the dilution handler, this one does not hide or re-show the individual free-entry
        ' text boxes.
        Refresh()
        PreSelecionaAmostra()
        PintaBloco()

    End Sub

    Private Sub TextBoxLivre1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxLivre1.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre8.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre14.KeyPress, TextBoxConcentracao.KeyPress

        ' Accepts digits, comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22); every other key
        ' is swallowed. Char.IsNumber also accepts non-ASCII numeric characters, not only 0-9.
        If Not Char.IsNumber(e.KeyChar) AndAlso Not Asc(e.KeyChar) = 44 AndAlso Not Asc(e.KeyChar) = 3 AndAlso Not Asc(e.KeyChar) = 8 AndAlso Not Asc(e.KeyChar) = 24 AndAlso Not Asc(e.KeyChar) = 22 Then
            e.Handled = True
        End If


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim controle As Boolean
        ' If saving fails, no form is opened and the samples stay enabled.
        controle = SalvaAmostra()
        If controle = True Then

            ' The test type is set before FormManual is shown, so the shared field already holds
            ' "Manual" when that form opens.
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()

        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim controle As Boolean
        controle = SalvaAmostra()
        If controle = True Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim controle As Boolean
        controle = SalvaAmostra()
        If controle = True Then
            ' Same save-then-open pattern as Button4, but with the test type set to "Auto".
            FormGeral.TipoEnsaio = "Auto"

            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Creates a new FormBPL on each click, without saving the sample first.
        Dim q As New FormBPL
        q.Show()
    End Sub


End Class
