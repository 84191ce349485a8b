' Handles the sample form's events. Choosing a block or a dilution count stores the choice in
' shared FormGeral fields, repaints the block and shows the free-entry text boxes for positions
' drawn red. The block number chooses between two sets of seven text boxes (1–7 for block 1, 8–14
' for block 2), and between GroupBoxLivre and GroupBoxLivre2. All numeric text boxes share one key
' filter. Each navigation button first calls SalvaAmostra; when it returns True, the button
' records the test type where needed, opens the next form and disables the sample forms through
' FormGeral.
Imports CamadaBLL.Classes
Imports CamadaDTO
Imports Microsoft.Reporting.WinForms

Partial Public Class FormAmostra02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every free-entry box to hidden, so only the boxes shown again for the current block's
    ''' red positions stay visible.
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

    Private Sub ComboBoxNumeroDiluicaoBloco_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNumeroDiluicaoBloco.SelectedIndexChanged

        ' This is computed before the new dilution count is stored, and it uses the block number
        ' already held in FormGeral.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_02))
        ' An empty selection converts to 0 through CInt(Nothing).
        FormGeral.numeroDiluicoesPorBlocoA_02 = CInt(ComboBoxNumeroDiluicaoBloco.SelectedItem)
        EscondeTextBoxLivre()
        ' The checks below read each shape's BackColor as it stands after PintaBloco, so painting
        ' has to come first.
        PintaBloco()

        Refresh()

        ' Only blocks 1 and 2 are handled; any other value, including 0, leaves every free-entry
        ' box hidden.
        Select Case (FormGeral.numeroDoBlocoA_02)

            Case 1

                ' Positions B1, C1, D1, A4, B4, C4 and D4 map in order to TextBoxLivre1–7; for
                ' example, a red C4 in block 1 shows TextBoxLivre6.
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

                ' The same seven positions on the second block's shapes are offset by seven boxes,
                ' so a red 2C4 shows TextBoxLivre13.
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

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(sender As Object, e As EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed
        ' This is evaluated with the previous block number, because the new selection is stored
        ' only on the next statement.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_02))

        FormGeral.numeroDoBlocoA_02 = CInt(ComboBoxNumeroDoBloco.SelectedItem)
        FormGeral.numeroDiluicoesPorBlocoA_02 = CInt(ComboBoxNumeroDiluicaoBloco.SelectedItem)

        ' With any series other than Livre, or a block other than 1 or 2, both group boxes keep
        ' their current visibility.
        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1 Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()

        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2 Then
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()

        End If

        Refresh()
        PreSelecionaAmostra()
        PintaBloco()

    End Sub


    ''' <summary>
    ''' One handler serves all fourteen free-entry boxes and TextBoxConcentracao, so any change to
    ''' the filter applies to all of them.
    ''' </summary>
    Private Sub TextBoxLivre1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxLivre13.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre14.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre8.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre1.KeyPress, TextBoxConcentracao.KeyPress
        ' Accepts digits, comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22); any other key is
        ' dropped.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 24 Or Asc(e.KeyChar) = 22 Then

        Else

            ' Marking the key as handled stops the character from reaching the text box.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' When SalvaAmostra returns False, nothing opens and the user stays on this form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim resultado As Boolean
        resultado = SalvaAmostra()

        If resultado = True Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the manual and automatic buttons, this button leaves FormGeral.TipoEnsaio unchanged.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim resultado As Boolean
        resultado = SalvaAmostra()

        If resultado = True Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim resultado As Boolean
        resultado = SalvaAmostra()

        If resultado = True Then
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave

    End Sub

    ''' <summary>
    ''' FormBPL opens whatever SalvaAmostra returns, and each click creates a new instance.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SalvaAmostra()
        Dim frmbpl As New FormBPL
        frmbpl.Show()
    End Sub

End Class
