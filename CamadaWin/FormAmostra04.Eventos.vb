' Handles a sample form's user events: choosing a block and a dilution count, typing numeric
' values, and saving the sample before opening a follow-up form. Both combo box handlers recompute
' selecaoIncial through FormGeral.frmchild4, write the choice into FormGeral's shared block
' fields, and repaint the block with PintaBloco. After painting, the oval colours decide which
' free-entry text boxes become visible. The navigation buttons open the next form only when
' SalvaAmostra returns True; Button1 does not check it.
Imports CamadaDTO
Imports CamadaBLL
Partial Public Class FormAmostra04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets all fourteen free-entry boxes so that only those shown again for the current layout
    ''' remain visible.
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
        ' Uses the block number still stored in FormGeral, because this handler changes only the
        ' dilution count.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_04)
        FormGeral.numeroDiluicoesPorBlocoA_04 = Me.ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' Hiding every box before painting keeps boxes from a previous block or dilution count
        ' from staying on screen.
        EscondeTextBoxLivre()
        PintaBloco()
        Me.Refresh()

        ' Boxes 1 to 7 belong to block 1 and boxes 8 to 14 to block 2. Each box appears only if
        ' PintaBloco painted its oval red, so this check must come after the painting. Any other
        ' block number shows no box.
        Select Case (FormGeral.numeroDoBlocoA_04)
            Case 1
                If (OvalShapeB1.BackColor = Color.Red) Then TextBoxLivre1.Show()
                If (OvalShapeC1.BackColor = Color.Red) Then TextBoxLivre2.Show()
                If (OvalShapeD1.BackColor = Color.Red) Then TextBoxLivre3.Show()
                If (OvalShapeA4.BackColor = Color.Red) Then TextBoxLivre4.Show()
                If (OvalShapeB4.BackColor = Color.Red) Then TextBoxLivre5.Show()
                If (OvalShapeC4.BackColor = Color.Red) Then TextBoxLivre6.Show()
                If (OvalShapeD4.BackColor = Color.Red) Then TextBoxLivre7.Show()

            Case 2
                If (OvalShape2B1.BackColor = Color.Red) Then TextBoxLivre8.Show()
                If (OvalShape2C1.BackColor = Color.Red) Then TextBoxLivre9.Show()
                If (OvalShape2D1.BackColor = Color.Red) Then TextBoxLivre10.Show()
                If (OvalShape2A4.BackColor = Color.Red) Then TextBoxLivre11.Show()
                If (OvalShape2B4.BackColor = Color.Red) Then TextBoxLivre12.Show()
                If (OvalShape2C4.BackColor = Color.Red) Then TextBoxLivre13.Show()
                If (OvalShape2D4.BackColor = Color.Red) Then TextBoxLivre14.Show()

        End Select

    End Sub

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed
        ' Runs before the next line overwrites numeroDoBlocoA_04, so the space is computed for the
        ' block selected before this change.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_04)
        FormGeral.numeroDoBlocoA_04 = Me.ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_04 = Me.ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' The group boxes switch only for the "Livre" series. For any other series, or for a block
        ' other than 1 or 2, their visibility stays as it was.
        If (Me.ComboBoxSerieDiluicoes.Text = "Livre" And Me.ComboBoxNumeroDoBloco.SelectedItem = 1) Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()

        ElseIf (Me.ComboBoxSerieDiluicoes.Text = "Livre" And Me.ComboBoxNumeroDoBloco.SelectedItem = 2) Then
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()

        End If

        Me.Refresh()
        ' Called after both shared block fields are updated, and before PintaBloco repaints the
        ' block.
        PreSelecionaAmostra()
        PintaBloco()

    End Sub

    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
     TextBoxLivre1.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre7.KeyPress _
     , TextBoxLivre8.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre14.KeyPress _
     , TextBoxConcentracao.KeyPress

        ' Lets through digits, the comma used as decimal separator, Ctrl+C (3), Backspace (8), Ctrl+X (24)
        ' and Ctrl+V (22), and swallows every other key. Char.IsNumber also accepts non-ASCII numeric
        ' characters.
        If Char.IsNumber(e.KeyChar) = False And Asc(e.KeyChar) <> 44 And Asc(e.KeyChar) <> 3 And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 24 _
            And Asc(e.KeyChar) <> 22 Then
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' On a successful save, marks the test type as "Manual" in FormGeral before opening FormManual
    ''' and disabling the samples.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()

        End If

    End Sub

    ''' <summary>
    ''' Opens the results form without changing FormGeral.TipoEnsaio.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If SalvaAmostra() Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If

    End Sub

    ''' <summary>
    ''' On a successful save, marks the test type as "Auto" before opening FormExecucaoServico.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If

    End Sub

    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    ''' <summary>
    ''' Unlike the other buttons, this opens FormBPL even when SalvaAmostra fails, and it leaves the
    ''' samples enabled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim form As New FormBPL
        SalvaAmostra()
        form.Show()

    End Sub
End Class
