Partial Public Class FormAmostra11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This covers the boxes of both groups, 1-7 and 8-14.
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
        ' This reads the block number already stored in FormGeral. The block combo does not change
        ' it here.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_11)

        FormGeral.numeroDiluicoesPorBlocoA_11 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        ' Hiding every box first clears boxes left from the previous dilution count. PintaBloco
        ' must run before the checks below, because a box is shown only when its well is red after
        ' repainting.
        EscondeTextBoxLivre()
        PintaBloco()
        Me.Refresh()

        ' Block 1 maps its seven wells to TextBoxLivre1-7 and block 2 maps them to
        ' TextBoxLivre8-14. Any other block number leaves all boxes hidden.
        Select Case FormGeral.numeroDoBlocoA_11
            Case 1
                If OvalShapeB1.BackColor = Color.Red Then
                    TextBoxLivre1.Show()
                End If
                If OvalShapeC1.BackColor = Color.Red Then
                    TextBoxLivre2.Show()
                End If
                If OvalShapeD1.BackColor = Color.Red Then
                    TextBoxLivre3.Show()
                End If
                If OvalShapeA4.BackColor = Color.Red Then
                    TextBoxLivre4.Show()
                End If
                If OvalShapeB4.BackColor = Color.Red Then
                    TextBoxLivre5.Show()
                End If
                If OvalShapeC4.BackColor = Color.Red Then
                    TextBoxLivre6.Show()
                End If
                If OvalShapeD4.BackColor = Color.Red Then
                    TextBoxLivre7.Show()
                End If
            Case 2

                If OvalShape2B1.BackColor = Color.Red Then
                    TextBoxLivre8.Show()
                End If
                If OvalShape2C1.BackColor = Color.Red Then
                    TextBoxLivre9.Show()
                End If
                If OvalShape2D1.BackColor = Color.Red Then
                    TextBoxLivre10.Show()
                End If
                If OvalShape2A4.BackColor = Color.Red Then
                    TextBoxLivre11.Show()
                End If
                If OvalShape2B4.BackColor = Color.Red Then
                    TextBoxLivre12.Show()
                End If
                If OvalShape2C4.BackColor = Color.Red Then
                    TextBoxLivre13.Show()
                End If
                If OvalShape2D4.BackColor = Color.Red Then
                    TextBoxLivre14.Show()
                End If
        End Select

    End Sub

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed

        ' This uses the block stored before the new selection is written to FormGeral on the next
        ' line.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_11)
        FormGeral.numeroDoBlocoA_11 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_11 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        ' Group visibility changes only for the "Livre" series with block 1 or 2. In every other
        ' case both groups keep their current state.
        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1 Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()
        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2 Then
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()
        End If
        Me.Refresh()
        ' PintaBloco runs after the block and dilution count are stored in FormGeral, so it paints
        ' with the new values.
        PreSelecionaAmostra()
        PintaBloco()
    End Sub

    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxLivre1.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre8.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre14.KeyPress, TextBoxConcentracao.KeyPress
        ' Setting Handled drops the key before it reaches the box. Allowed are digits
        ' (Char.IsNumber also accepts other Unicode numerals), 44 for the comma decimal separator,
        ' and the control codes 3 (Ctrl+C), 8 (Backspace), 24 (Ctrl+X) and 22 (Ctrl+V). TextBoxConcentracao
        ' shares this filter.
        If Not (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 24 Or Asc(e.KeyChar) = 22) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The next screen opens only when SalvaAmostra returns True. On a failed save the user
        ' stays on this form.
        If SalvaAmostra() Then
            ' TipoEnsaio is set before Show, so the value is already in place when FormManual
            ' loads.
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
            ' This is set before Show, so FormExecucaoServico sees "Auto" from the start.
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm = New FormBPL
        ' The save result is ignored here, so FormBPL opens even if saving fails.
        SalvaAmostra()

        frm.Show()

    End Sub
End Class
