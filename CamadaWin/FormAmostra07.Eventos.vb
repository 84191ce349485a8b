' Handles the events of a sample-setup form whose partial class is split across files. It keeps
' FormGeral's shared block number and dilutions-per-block for this sample in step with two combo
' boxes. When either combo box changes, it recomputes selecaoIncial through FormGeral.frmchild4
' and repaints the block. For the free ("Livre") series, it also shows one free-entry text box for
' each well drawn in red. Navigation buttons call SalvaAmostra and move on to the manual, results
' or execution form only when it returns True, then disable the sample forms through FormGeral.
Imports CamadaDTO
Imports CamadaBLL

Partial Public Class FormAmostra07
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' Hides all fourteen free-entry boxes so that the dilution handler starts from a blank state
    ''' and shows only those matching red wells.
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


        ' This uses the block number already stored in FormGeral, and it runs before the new
        ' dilution count is stored on the next line.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_07)

        FormGeral.numeroDiluicoesPorBlocoA_07 = ComboBoxNumeroDiluicaoBloco.SelectedItem

        ' The order matters: hide every box, repaint, refresh, then read the well colours. That
        ' way the checks below see the colours PintaBloco has just set rather than the previous
        ' ones.
        EscondeTextBoxLivre()

        PintaBloco()

        Me.Refresh()

        ' Block 1 maps wells B1, C1, D1, A4, B4, C4 and D4 to TextBoxLivre1 to 7, in that order.
        ' Block 2 maps the same positions to TextBoxLivre8 to 14. Any other block number leaves
        ' every box hidden.
        Select Case FormGeral.numeroDoBlocoA_07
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
        ' This runs before the newly chosen block is stored, so selecaoIncial is computed for the
        ' block that was selected before the drop-down closed.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_07)

        FormGeral.numeroDoBlocoA_07 = ComboBoxNumeroDoBloco.SelectedItem
        FormGeral.numeroDiluicoesPorBlocoA_07 = ComboBoxNumeroDiluicaoBloco.SelectedItem


        ' For the Livre series, block 1 shows GroupBoxLivre and block 2 shows GroupBoxLivre2,
        ' never both. Any other series or block value leaves both group boxes as they were.
        If ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 1 Then
            GroupBoxLivre.Show()
            GroupBoxLivre2.Hide()

        ElseIf ComboBoxSerieDiluicoes.Text = "Livre" And ComboBoxNumeroDoBloco.SelectedItem = 2 Then
            GroupBoxLivre.Hide()
            GroupBoxLivre2.Show()
        End If
        ' Refreshing first draws the group-box change before PreSelecionaAmostra and PintaBloco
        ' run.
        Me.Refresh()
        PreSelecionaAmostra()
        PintaBloco()

    End Sub

 
    ''' <summary>
    ''' One handler is shared by the concentration box and all fourteen free-entry boxes.
    ''' </summary>
    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxConcentracao.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre1.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre14.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre8.KeyPress
        ' Lets through digits (Char.IsNumber, which also accepts other Unicode numeric
        ' characters), the comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22). Any other key is
        ' swallowed by setting Handled.
        If Not (Char.IsNumber(e.KeyChar) OrElse Asc(e.KeyChar) = 44 OrElse Asc(e.KeyChar) = 3 OrElse Asc(e.KeyChar) = 8 OrElse Asc(e.KeyChar) = 24 OrElse Asc(e.KeyChar) = 22) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ForaAuto As Boolean
        ForaAuto = SalvaAmostra()
        ' The manual form opens only when SalvaAmostra returns True, and TipoEnsaio is set to
        ' "Manual" before it is shown.
        If ForaAuto Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ForaAuto As Boolean
        ForaAuto = SalvaAmostra()
        ' The results form uses the same gate, and TipoEnsaio is left unchanged.
        If ForaAuto Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ForaAuto As Boolean
        ForaAuto = SalvaAmostra()
        If ForaAuto Then
            ' The execution form uses the same gate, with TipoEnsaio set to "Auto".
            FormGeral.TipoEnsaio = "Auto"
            FormExecucaoServico.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub
    
    Private Sub FormAmostra01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim formulario As New FormBPL
        ' The return value is not checked here, so a new FormBPL opens whatever SalvaAmostra
        ' returns, and the sample forms stay enabled.
        SalvaAmostra()
        formulario.Show()


    End Sub


End Class
