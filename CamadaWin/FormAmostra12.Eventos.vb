' Event handlers for a sample form that lets the user pick a block and a dilution count, paints
' the block, and then opens the next screen once the sample has been saved. Both combo handlers
' follow the same path: get a selection from FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra,
' write the choices into shared FormGeral fields, and repaint through PintaBloco. The free-entry
' text boxes and group boxes are shown or hidden to match the chosen block and the painted shapes.
' The navigation buttons depend on SalvaAmostra returning True before they move on.
Imports CamadaBLL
Imports CamadaDTO
Partial Public Class FormAmostra12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides all fourteen free-entry boxes so that each repaint starts from a blank state. The
    ''' dilution handler then shows only the boxes it needs.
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
    ''' Block 1 uses TextBoxLivre1–7 and block 2 uses TextBoxLivre8–14. Any other block number
    ''' leaves every box hidden.
    ''' </summary>
    Private Sub ComboBoxNumeroDiluicaoBloco_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxNumeroDiluicaoBloco.SelectedIndexChanged
        ' This call uses the block number that is stored before the handler changes anything.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_12))
        FormGeral.numeroDiluicoesPorBlocoA_12 = CInt(ComboBoxNumeroDiluicaoBloco.SelectedItem)
        ' The order matters: hide every box, paint the block for the new dilution count, refresh,
        ' and only then read the shape colours. A box is shown only when its paired shape was
        ' painted red for the current selection.
        EscondeTextBoxLivre()
        PintaBloco()
        Refresh()
        Select Case FormGeral.numeroDoBlocoA_12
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


    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(sender As System.Object, e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed
        ' The selection is computed from the previous block number, because
        ' FormGeral.numeroDoBlocoA_12 is overwritten on the next line.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(CStr(NumeroDestaAmostra), CStr(FormGeral.numeroDoBlocoA_12))
        FormGeral.numeroDoBlocoA_12 = CInt(ComboBoxNumeroDoBloco.SelectedItem)
        FormGeral.numeroDiluicoesPorBlocoA_12 = CInt(ComboBoxNumeroDiluicaoBloco.SelectedItem)

        ' These group boxes change only when the series is "Livre". Block 1 shows GroupBoxLivre
        ' and block 2 shows GroupBoxLivre2. Any other series or block leaves both as they are.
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
    ''' One handler filters the concentration box and all fourteen free-entry boxes.
    ''' </summary>
    Private Sub TextBoxLivre1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxConcentracao.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre1.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre14.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre8.KeyPress
        Select Case True
            ' Accepts digits, comma (44), Ctrl+C (3), backspace (8), Ctrl+X (24) and Ctrl+V (22). A period or
            ' any other key is swallowed, so the comma is the only separator that can be typed.
            Case Char.IsNumber(e.KeyChar), Asc(e.KeyChar) = 44, Asc(e.KeyChar) = 3, Asc(e.KeyChar) = 8, Asc(e.KeyChar) = 24, Asc(e.KeyChar) = 22

            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' The sample is saved before the test type is set to "Manual". The manual screen opens and
        ' the sample forms are disabled only if the save succeeded.
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' The results screen opens only after a successful save.
        If SalvaAmostra() Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Same flow as the manual button, but it records "Auto" and opens the execution form.
        If SalvaAmostra() Then
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(sender As Object, e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' A new FormBPL is created on every click. It is shown whether or not SalvaAmostra
        ' succeeds, because the save result is not checked here.
        Dim ChildBPL As FormBPL
        ChildBPL = New FormBPL
        SalvaAmostra()
        ChildBPL.Show()

    End Sub


End Class
