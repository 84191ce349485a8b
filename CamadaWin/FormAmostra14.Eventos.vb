' Lets the user place this sample's dilutions on one of two blocks and, in free ("Livre") series
' mode, type values beside chosen positions. Changing the block or the dilution count first calls
' FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra to release the sample's current space. It
' then writes the new choice into the shared FormGeral fields numeroDoBlocoA_14 and
' numeroDiluicoesPorBlocoA_14 and repaints the block. The dilution handler then shows free-entry
' text boxes beside oval positions painted red. The action buttons call SalvaAmostra first and
' open the next form only when that save returns True.
Partial Public Class FormAmostra14
    Inherits System.Windows.Forms.Form


#Region "Codigo Livre"

    ''' <summary>
    ''' Resets every free-entry box so the dilution handler can re-show just the ones matching the
    ''' newly painted positions.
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

    Private Sub ComboBoxNumeroDiluicaoBloco_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBoxNumeroDiluicaoBloco.SelectedIndexChanged

        'dessaloca o espaço dessa amostra para realocar
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_14)

        FormGeral.numeroDiluicoesPorBlocoA_14 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        EscondeTextBoxLivre()
        ' The colour tests below read the ovals after PintaBloco and Refresh, so this order has to
        ' stay.
        PintaBloco()
        Me.Refresh()

        ' Block numbers start at 1. Block 1 maps to Case 0 and boxes 1–7, and block 2 maps to Case
        ' 1 and boxes 8–14. Any other block shows no box. Example: on block 2 with only
        ' OvalShape2C4 red, just TextBoxLivre13 appears.
        Select Case FormGeral.numeroDoBlocoA_14 - 1
            Case 0

                ' This parses as (BackColor = Color.Red) = True, so it is a plain equality test on
                ' the colour.
                If OvalShapeB1.BackColor = Color.Red = True Then
                    TextBoxLivre1.Show()
                End If
                If OvalShapeC1.BackColor = Color.Red = True Then
                    TextBoxLivre2.Show()
                End If
                If OvalShapeD1.BackColor = Color.Red = True Then
                    TextBoxLivre3.Show()
                End If
                If OvalShapeA4.BackColor = Color.Red = True Then
                    TextBoxLivre4.Show()
                End If
                If OvalShapeB4.BackColor = Color.Red = True Then
                    TextBoxLivre5.Show()
                End If
                If OvalShapeC4.BackColor = Color.Red = True Then
                    TextBoxLivre6.Show()
                End If
                If OvalShapeD4.BackColor = Color.Red = True Then
                    TextBoxLivre7.Show()
                End If

            Case 1

                If OvalShape2B1.BackColor = Color.Red = True Then
                    TextBoxLivre8.Show()
                End If
                If OvalShape2C1.BackColor = Color.Red = True Then
                    TextBoxLivre9.Show()
                End If
                If OvalShape2D1.BackColor = Color.Red = True Then
                    TextBoxLivre10.Show()
                End If
                If OvalShape2A4.BackColor = Color.Red = True Then
                    TextBoxLivre11.Show()
                End If
                If OvalShape2B4.BackColor = Color.Red = True Then
                    TextBoxLivre12.Show()
                End If
                If OvalShape2C4.BackColor = Color.Red = True Then
                    TextBoxLivre13.Show()
                End If
                If OvalShape2D4.BackColor = Color.Red = True Then
                    TextBoxLivre14.Show()
                End If

        End Select

    End Sub

    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(sender As Object, e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed

        'dessaloca o espaço dessa amostra para realocar
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_14)

        FormGeral.numeroDoBlocoA_14 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_14 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' The group boxes swap only in "Livre" mode: block 1 shows the first group and block 2 the
        ' second. Any other series text leaves both group boxes as they were.
        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = (1) Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()
        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = (2) Then
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()
        End If
        Me.Refresh()
        ' PreSelecionaAmostra runs only after the new block and dilution count are stored in
        ' FormGeral.
        PreSelecionaAmostra()

        PintaBloco()
    End Sub

    ''' <summary>
    ''' One handler serves all fourteen free-entry boxes and the concentration box.
    ''' </summary>
    Private Sub TextBoxLivre1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxLivre1.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre8.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre14.KeyPress, TextBoxConcentracao.KeyPress


        ' Digits, comma (44), Ctrl+C (3), backspace (8), Ctrl+X (24) and Ctrl+V (22) pass through; any other
        ' key is dropped by marking it handled.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 24 Or Asc(e.KeyChar) = 22 Then

        Else
            e.Handled = True
        End If

    End Sub


#End Region

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        ' If SalvaAmostra returns False, nothing opens and the samples stay enabled.
        If SalvaAmostra() Then
            ' The manual path differs from Button2 only in the TipoEnsaio value and the form it
            ' opens.
            FormGeral.TipoEnsaio = "Manual"

            FormManual.Show()
            FormGeral.desabilita_amostras()

        End If

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        If SalvaAmostra() Then

            ' The results path leaves FormGeral.TipoEnsaio unchanged.
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If

    End Sub

    'BOTAO PARA EXIBIR POPUP
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        If SalvaAmostra() Then

            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()

        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(sender As Object, e As System.EventArgs) Handles MyBase.MouseLeave
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' A new FormBPL is created on every click, so repeated clicks open separate windows.
        Dim bpl As New FormBPL

        bpl.Show()
    End Sub
End Class
