' Handles the sample form's block and dilution selectors, a numeric-only key filter, and the
' buttons that save the sample and open follow-on forms. Choosing a block or a dilution count
' stores the choice in shared fields on FormGeral and repaints the block through PintaBloco.
' Afterwards, one free-entry text box is shown for each well whose shape is red in the current
' block. EscondeTextBoxLivre hides every free box first, so boxes from an earlier block or
' dilution count do not stay visible. Button2, Button4 and Button5 continue only when SalvaAmostra
' returns True; each then opens its form and calls FormGeral.desabilita_amostras.
Partial Public Class FormAmostra03
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides all fourteen free-entry boxes; both block layouts share this set, with boxes 1–7 for
    ''' block 1 and 8–14 for block 2.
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
        ' The block number is not changed here, so this uses the block already stored in
        ' FormGeral.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_03))
        FormGeral.numeroDiluicoesPorBlocoA_03 = CInt(ComboBoxNumeroDiluicaoBloco.SelectedItem)
        EscondeTextBoxLivre()

        ' The shape colours are repainted before the checks below, so the Red tests read the
        ' colours for the new dilution count.
        PintaBloco()
        Me.Refresh()

        ' Each block maps the same well positions (B1, C1, D1, A4, B4, C4, D4) to its own seven
        ' boxes. A block number other than 1 or 2 leaves every box hidden.
        Select Case FormGeral.numeroDoBlocoA_03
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

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed

        ' Runs before the next line overwrites numeroDoBlocoA_03, so the space is computed for the
        ' previously selected block, not the new one.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_03))
        FormGeral.numeroDoBlocoA_03 = CInt(ComboBoxNumeroDoBloco.SelectedItem)
        FormGeral.numeroDiluicoesPorBlocoA_03 = CInt(ComboBoxNumeroDiluicaoBloco.SelectedItem)

        ' Only the "Livre" series switches group boxes: block 1 shows GroupBoxLivre and block 2
        ' shows GroupBoxLivre2. Any other series leaves both group boxes as they were.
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

    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxConcentracao.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre1.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre14.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre8.KeyPress
        ' Lets through digits, the comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22); any
        ' other key is swallowed by setting Handled. Char.IsNumber also accepts non-ASCII numeric
        ' characters.
        If Char.IsNumber(e.KeyChar) = False And Asc(e.KeyChar) <> 44 And Asc(e.KeyChar) <> 3 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 24 And Asc(e.KeyChar) <> 22 Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The manual flow opens only after a successful save, and TipoEnsaio is set to "Manual"
        ' before FormManual is shown.
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If SalvaAmostra() Then
            ' Unlike the other two flows, this one leaves FormGeral.TipoEnsaio unchanged.
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If SalvaAmostra() Then
            ' Same pattern as the manual button, but it sets TipoEnsaio to "Auto" and opens
            ' FormExecucaoServico.
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim form As New FormBPL

        ' The result of SalvaAmostra is not checked here, so a new FormBPL opens whether or not
        ' the save succeeded, and the sample forms are not disabled.
        SalvaAmostra()
        form.Show()

    End Sub
End Class
