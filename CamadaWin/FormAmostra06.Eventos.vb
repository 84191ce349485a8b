' Handles events for a sample-entry form on one block of positions. The block and dilution combo
' boxes write their choices into shared fields on FormGeral and repaint the block. After
' repainting, the free-entry text boxes beside positions painted red are shown, and key filtering
' keeps those boxes numeric. The action buttons save the sample first and only move on when the
' save succeeds. selecaoIncial is always computed from the block number stored before this form
' overwrites it.
Imports CamadaBLL
Imports CamadaDTO
Imports System.Data.SqlClient

Partial Public Class FormAmostra06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides all fourteen free-entry boxes, so only the ones shown again for the current block stay
    ''' visible.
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

        ' Uses FormGeral.numeroDoBlocoA_06 as it stands, because this handler changes only the
        ' dilution count and not the block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_06)

        FormGeral.numeroDiluicoesPorBlocoA_06 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        EscondeTextBoxLivre()

        ' The checks below read each shape's BackColor after PintaBloco runs, so they see whatever
        ' colours it assigns for the new dilution count.
        PintaBloco()
        Refresh()

        ' In block 1, positions B1, C1, D1 and A4 to D4 map to boxes 1 to 7. In block 2, the same
        ' positions map to boxes 8 to 14. Any other block number leaves every box hidden.
        Select Case FormGeral.numeroDoBlocoA_06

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

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(sender As Object, e As EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed

        ' Runs before the block number is overwritten on the next line, so it is computed from the
        ' previously selected block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_06)

        FormGeral.numeroDoBlocoA_06 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_06 = ComboBoxNumeroDiluicaoBloco.SelectedItem


        ' The group boxes are toggled only for the "Livre" series. For any other series, their
        ' visibility is left unchanged.
        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1 Then
            Me.GroupBoxLivre.Show()
            Me.GroupBoxLivre2.Hide()
        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2 Then
            Me.GroupBoxLivre.Hide()
            Me.GroupBoxLivre2.Show()
        End If


        Me.Refresh()

        ' PreSelecionaAmostra runs before PintaBloco.
        PreSelecionaAmostra()
        PintaBloco()
    End Sub

    Private Sub TextBoxLivre1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxLivre1.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre7.KeyPress, TextBoxConcentracao.KeyPress, TextBoxLivre8.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre14.KeyPress

        ' Accepts digits, the comma (44) used as decimal separator, Ctrl+C (3), Backspace (8), Ctrl+X (24)
        ' and Ctrl+V (22). Any other key is swallowed by setting Handled.
        If Not Char.IsNumber(e.KeyChar) AndAlso Asc(e.KeyChar) <> 44 AndAlso Asc(e.KeyChar) <> 3 AndAlso Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 24 AndAlso Asc(e.KeyChar) <> 22 Then
            ' For example, a period (46) is swallowed, so a decimal value must be typed as "2,5"
            ' rather than "2.5".
            e.Handled = True
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click


        ' Moves to the next form only when SalvaAmostra returns True. On False, the user stays on
        ' this form.
        If SalvaAmostra() Then

            ' TipoEnsaio is set before FormManual is shown.
            FormGeral.TipoEnsaio = "Manual"

            FormManual.Show()

            FormGeral.desabilita_amostras()

        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        If SalvaAmostra() Then

            FormResultados.Show()

            FormGeral.desabilita_amostras()

        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        If SalvaAmostra() Then

            ' Marks the run as automatic before FormExecucaoServico is opened.
            FormGeral.TipoEnsaio = "Auto"

            FormExecucaoServico.Show()

            FormGeral.desabilita_amostras()

        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim formbpl As New FormBPL

        ' The save result isn't checked here, so FormBPL opens whether or not saving succeeded.
        SalvaAmostra()

        formbpl.Show()
    End Sub

End Class
