' Event handlers that let the user pick a block and a number of dilutions per block for this
' sample, and then show the matching free-entry text boxes. Both combo handlers write the choices
' into shared fields on FormGeral and repaint the block with PintaBloco. The handlers then reveal
' only the text boxes whose oval positions ended up red. The action buttons first save the sample
' through SalvaAmostra. On success they set FormGeral.TipoEnsaio where needed, open the next form
' and disable the sample forms through FormGeral.
Imports CamadaBLL
Imports CamadaDTO


Partial Public Class FormAmostra13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides all fourteen free-entry boxes, across both blocks, so that a refresh can start from a
    ''' blank state.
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

        ' The block number passed here is the one already stored in FormGeral, because this
        ' handler never changes it.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_13)

        FormGeral.numeroDiluicoesPorBlocoA_13 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        ' Clearing every box first stops boxes shown for an earlier dilution count from staying
        ' visible once fewer positions are red.
        EscondeTextBoxLivre()
        PintaBloco()
        Me.Refresh()

        ' The red checks below read the ovals' colours after PintaBloco has run. Block 1 maps to
        ' boxes 1 to 7 and block 2 to boxes 8 to 14, and any other block number shows none.
        Select Case FormGeral.numeroDoBlocoA_13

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

        ' This runs before the block number is overwritten below, so it uses the previously stored
        ' block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_13)

        FormGeral.numeroDoBlocoA_13 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_13 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' The group boxes are switched only when the series is "Livre". Otherwise their visibility
        ' is left as it was.
        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1 Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()
        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2 Then
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()
        End If

        Me.Refresh()
        ' PreSelecionaAmostra runs before PintaBloco, after the stored block and dilution values
        ' have been updated.
        PreSelecionaAmostra()
        PintaBloco()


    End Sub

    ''' <summary>
    ''' One handler serves the concentration box and all fourteen free-entry boxes.
    ''' </summary>
    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxConcentracao.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre1.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre14.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre8.KeyPress
        ' Char.IsNumber accepts any Unicode numeric character, not only 0-9. Besides digits, only
        ' comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22) get through, so a period is
        ' rejected.
        If Not Char.IsNumber(e.KeyChar) AndAlso Asc(e.KeyChar) <> 44 AndAlso Asc(e.KeyChar) <> 3 AndAlso Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 24 AndAlso Asc(e.KeyChar) <> 22 Then
            ' Marking the key as handled keeps the rejected character out of the text box.
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If SalvaAmostra() Then
            ' Button5 below leaves TipoEnsaio unchanged, while this button and Button2 set it to
            ' "Manual" and "Auto" respectively.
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


    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' A new FormBPL is created on every click, so repeated clicks open separate windows.
        Dim BPL = New FormBPL

        ' The result of the save is ignored, so the form opens even if saving fails.
        SalvaAmostra()

        BPL.Show()

    End Sub

End Class
