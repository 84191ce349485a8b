Partial Public Class FormAmostra10
    Inherits System.Windows.Forms.Form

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
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_10)
        FormGeral.numeroDiluicoesPorBlocoA_10 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        EscondeTextBoxLivre()
        PintaBloco()
        Me.Refresh()

        Select Case FormGeral.numeroDoBlocoA_10
            Case 1
                If OvalShapeB1.BackColor = Color.Red Then TextBoxLivre1.Show()
                If OvalShapeC1.BackColor = Color.Red Then TextBoxLivre2.Show()
                If OvalShapeD1.BackColor = Color.Red Then TextBoxLivre3.Show()
                If OvalShapeA4.BackColor = Color.Red Then TextBoxLivre4.Show()
                If OvalShapeB4.BackColor = Color.Red Then TextBoxLivre5.Show()
                If OvalShapeC4.BackColor = Color.Red Then TextBoxLivre6.Show()
                If OvalShapeD4.BackColor = Color.Red Then TextBoxLivre7.Show()
            Case 2
                If OvalShape2B1.BackColor = Color.Red Then TextBoxLivre8.Show()
                If OvalShape2C1.BackColor = Color.Red Then TextBoxLivre9.Show()
                If OvalShape2D1.BackColor = Color.Red Then TextBoxLivre10.Show()
                If OvalShape2A4.BackColor = Color.Red Then TextBoxLivre11.Show()
                If OvalShape2B4.BackColor = Color.Red Then TextBoxLivre12.Show()
                If OvalShape2C4.BackColor = Color.Red Then TextBoxLivre13.Show()
                If OvalShape2D4.BackColor = Color.Red Then TextBoxLivre14.Show()
        End Select
    End Sub

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_10)
        FormGeral.numeroDoBlocoA_10 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_10 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1 Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()
        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2 Then
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()
        End If
        Me.Refresh()
        PreSelecionaAmostra()
        PintaBloco()
    End Sub

    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxLivre1.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre8.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre14.KeyPress, TextBoxConcentracao.KeyPress
        ' Only digits, the comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22) reach the box.
        If Not (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 24 Or Asc(e.KeyChar) = 22) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If SalvaAmostra() Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' FormBPL opens even when the save fails, as on the sibling panels.
        Dim frm = New FormBPL
        SalvaAmostra()
        frm.Show()
    End Sub
End Class
