' Handles the UI events of one sample's dilution-block form. Picking a block number or a dilution
' count recomputes selecaoIncial through FormGeral.frmchild4 and stores the choice in shared
' FormGeral fields. It then repaints the block and shows the free-entry text boxes for positions
' painted red. Three buttons open the next form, and call FormGeral.desabilita_amostras, only when
' SalvaAmostra returns True. One KeyPress handler, shared by the concentration box and every
' free-entry box, filters typed characters.
Imports System.Drawing.Color
Partial Public Class FormAmostra05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides all fourteen free-entry boxes so that the dilution handler can start from a blank
    ''' state and re-show only the ones that apply.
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

    ''' <summary>
    ''' The boxes are hidden first, and the colour checks run after PintaBloco and Refresh. As a
    ''' result, a box ends up visible only if its position is red after the repaint.
    ''' </summary>
    Private Sub ComboBoxNumeroDiluicaoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDiluicaoBloco.SelectedIndexChanged

        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_05)
        FormGeral.numeroDiluicoesPorBlocoA_05 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        EscondeTextBoxLivre()

        PintaBloco()
        Me.Refresh()

        ' In block 1, shapes B1, C1, D1 and A4–D4 map in order to boxes 1–7. In block 2, the
        ' 2-prefixed shapes map to boxes 8–14. Any other block number leaves every box hidden.
        Select Case FormGeral.numeroDoBlocoA_05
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

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed

        ' selecaoIncial is computed from numeroDoBlocoA_05 before the next line overwrites it. So
        ' if the user moves from block 1 to block 2, the calculation still receives block 1.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_05)
        FormGeral.numeroDoBlocoA_05 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_05 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' Only the "Livre" series with block 1 or block 2 changes which group box is visible. Any
        ' other combination leaves both group boxes as they were.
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

        ' Keys are filtered here: digits, comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22)
        ' pass. Any other key gets Handled = True and never reaches the box. Char.IsNumber also
        ' accepts non-ASCII numeric characters.
        If Char.IsNumber(e.KeyChar) OrElse Asc(e.KeyChar) = 44 OrElse Asc(e.KeyChar) = 3 OrElse Asc(e.KeyChar) = 8 OrElse Asc(e.KeyChar) = 24 OrElse Asc(e.KeyChar) = 22 Then
        Else
            e.Handled = True
        End If


    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' If SalvaAmostra returns False, nothing else happens. Otherwise, manual mode is recorded
        ' and FormManual opens.
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' This works like the manual and automatic buttons, except that FormGeral.TipoEnsaio is
        ' left as it was.
        If SalvaAmostra() Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If SalvaAmostra() Then
            ' This follows the same save-then-open pattern as Button4, but records automatic mode
            ' and opens FormExecucaoServico.
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Unlike the other buttons, this one ignores the result of SalvaAmostra. A new FormBPL
        ' opens on every click, even when the save returns False.
        Dim account As New FormBPL
        SalvaAmostra()
        account.Show()

    End Sub
End Class
