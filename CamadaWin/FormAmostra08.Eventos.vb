' Event handlers for one sample form store block and dilution choices in shared FormGeral fields,
' redraw the block, reveal free-entry text boxes, filter numeric keys and open follow-on forms.
' Both block combo handlers take selecaoIncial from calculaEspacoNoBlocoPorAmostra using the block
' number held before the new choice is stored, then call PintaBloco. The navigation buttons call
' SalvaAmostra first; three go on only when it returns True and then call
' FormGeral.desabilita_amostras.
Imports CamadaBLL
Imports CamadaDTO
Imports System.Data.SqlClient

Partial Public Class FormAmostra08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides all fourteen free-entry boxes, seven per block, so the dilution handler starts with
    ''' none visible and shows only those matching red circles.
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
        ' Uses numeroDoBlocoA_08 as it stands; the dilution count is stored only afterwards.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_08)
        FormGeral.numeroDiluicoesPorBlocoA_08 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' Hiding, then painting and refreshing, means the colour checks below read the circles as
        ' PintaBloco left them, and boxes from an earlier choice do not stay visible.
        EscondeTextBoxLivre()
        PintaBloco()

        Me.Refresh()

        ' Each red circle shows its paired box: block 1 maps circles B1, C1, D1 and A4 to D4 onto
        ' boxes 1 to 7, block 2 maps the 2-prefixed circles onto boxes 8 to 14; any other block
        ' number shows none.
        Select Case FormGeral.numeroDoBlocoA_08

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
        ' Reads the block number before the next line overwrites it, so selecaoIncial reflects the
        ' previous block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_08)
        FormGeral.numeroDoBlocoA_08 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_08 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' With series Livre, block 1 shows GroupBoxLivre and block 2 shows GroupBoxLivre2, each
        ' hiding the other; for any other series or block both group boxes keep their current
        ' visibility.
        Dim photo1 As Boolean = ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1
        If photo1 = True Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()
        Else
            Dim photo2 As Boolean = ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2
            If photo2 = True Then
                GroupBoxLivre.Hide()
                GroupBoxLivre2.Show()
            End If
        End If
        Me.Refresh()

        ' Runs after both shared FormGeral fields are updated and before PintaBloco.
        PreSelecionaAmostra()
        PintaBloco()
    End Sub

    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        TextBoxConcentracao.KeyPress, TextBoxLivre1.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre3.KeyPress, _
        TextBoxLivre4.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre7.KeyPress, _
        TextBoxLivre8.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre11.KeyPress, _
        TextBoxLivre12.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre14.KeyPress
        ' Accepts digits, the comma (ASCII 44) as decimal separator, backspace (8), Ctrl+C (3),
        ' Ctrl+X (24) and Ctrl+V (22); any other key is swallowed by setting Handled.
        If Char.IsNumber(e.KeyChar) OrElse Asc(e.KeyChar) = 44 OrElse Asc(e.KeyChar) = 3 _
            OrElse Asc(e.KeyChar) = 8 OrElse Asc(e.KeyChar) = 24 OrElse Asc(e.KeyChar) = 22 Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The manual run form opens, with TipoEnsaio set to Manual, only when SalvaAmostra returns
    ''' True.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim naoDeuErro As Boolean = SalvaAmostra()
        If naoDeuErro = True Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    ''' <summary>
    ''' Same save gate, but TipoEnsaio keeps its previous value before the results form opens.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim naoDeuErro As Boolean = SalvaAmostra()
        If naoDeuErro = True Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    ''' <summary>
    ''' Same gate as Button4, marking the run as Auto and opening FormExecucaoServico.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim naoDeuErro As Boolean = SalvaAmostra()
        If naoDeuErro = True Then
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
    End Sub

    ''' <summary>
    ''' A new FormBPL is built on every click and shown whatever SalvaAmostra returns, with no call
    ''' to desabilita_amostras.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim FormExemploBPL As FormBPL
        FormExemploBPL = New FormBPL

        SalvaAmostra()

        FormExemploBPL.Show()

    End Sub
End Class
