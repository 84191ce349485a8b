' Event handlers for one sample's input form. Its choices are written into shared fields on
' FormGeral, and the block display is redrawn through PintaBloco. Typed input in the free-entry
' boxes is limited to numeric keys. Each button saves the sample through SalvaAmostra. Three of
' the buttons open the next screen only when that save returns True, and they then call
' FormGeral.desabilita_amostras.
Imports CamadaDTO
Imports CamadaBLL

Partial Public Class FormAmostra01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the free-entry boxes in two parallel runs, 1 up to n and 8 up to 7+n, where n is the
    ''' chosen dilution count. For "3" that gives boxes 1, 2, 3 and 8, 9, 10. The Select only calls
    ''' Show, so boxes past the count stay as EscondeTextBoxLivre left them.
    ''' </summary>
    Private Sub ComboBoxNumeroDiluicaoBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDiluicaoBloco.SelectedIndexChanged
        ' selecaoIncial and the shared FormGeral count are both updated before PintaBloco is
        ' called, so the redraw happens after the new values are in place.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, 1)
        FormGeral.numeroDiluicoesPorBlocoA_01 = ComboBoxNumeroDiluicaoBloco.SelectedItem
        PintaBloco()
        EscondeTextBoxLivre()
        ' Matching is on the item's string value. An item outside "1" to "7", or no selection,
        ' matches no case, so no box is shown.
        Select Case ComboBoxNumeroDiluicaoBloco.SelectedItem
            Case "1"
                Me.TextBoxLivre1.Show()
                Me.TextBoxLivre8.Show()
            Case "2"
                Me.TextBoxLivre1.Show()
                Me.TextBoxLivre2.Show()
                Me.TextBoxLivre8.Show()
                Me.TextBoxLivre9.Show()
            Case "3"
                Me.TextBoxLivre1.Show()
                Me.TextBoxLivre2.Show()
                Me.TextBoxLivre3.Show()
                Me.TextBoxLivre8.Show()
                Me.TextBoxLivre9.Show()
                Me.TextBoxLivre10.Show()
            Case "4"
                Me.TextBoxLivre1.Show()
                Me.TextBoxLivre2.Show()
                Me.TextBoxLivre3.Show()
                Me.TextBoxLivre4.Show()
                Me.TextBoxLivre8.Show()
                Me.TextBoxLivre9.Show()
                Me.TextBoxLivre10.Show()
                Me.TextBoxLivre11.Show()
            Case "5"
                Me.TextBoxLivre1.Show()
                Me.TextBoxLivre2.Show()
                Me.TextBoxLivre3.Show()
                Me.TextBoxLivre4.Show()
                Me.TextBoxLivre5.Show()
                Me.TextBoxLivre8.Show()
                Me.TextBoxLivre9.Show()
                Me.TextBoxLivre10.Show()
                Me.TextBoxLivre11.Show()
                Me.TextBoxLivre12.Show()
            Case "6"
                Me.TextBoxLivre1.Show()
                Me.TextBoxLivre2.Show()
                Me.TextBoxLivre3.Show()
                Me.TextBoxLivre4.Show()
                Me.TextBoxLivre5.Show()
                Me.TextBoxLivre6.Show()
                Me.TextBoxLivre8.Show()
                Me.TextBoxLivre9.Show()
                Me.TextBoxLivre10.Show()
                Me.TextBoxLivre11.Show()
                Me.TextBoxLivre12.Show()
                Me.TextBoxLivre13.Show()
            Case "7"
                Me.TextBoxLivre1.Show()
                Me.TextBoxLivre2.Show()
                Me.TextBoxLivre3.Show()
                Me.TextBoxLivre4.Show()
                Me.TextBoxLivre5.Show()
                Me.TextBoxLivre6.Show()
                Me.TextBoxLivre7.Show()
                Me.TextBoxLivre8.Show()
                Me.TextBoxLivre9.Show()
                Me.TextBoxLivre10.Show()
                Me.TextBoxLivre11.Show()
                Me.TextBoxLivre12.Show()
                Me.TextBoxLivre13.Show()
                Me.TextBoxLivre14.Show()
        End Select

    End Sub

    ''' <summary>
    ''' DropDownClosed is raised each time the list closes, even when the item did not change, so
    ''' the block number is stored and the block redrawn every time. A selection change made without
    ''' opening the list does not reach this handler.
    ''' </summary>
    Private Sub ComboBoxNumeroDoBloco_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroDoBloco.DropDownClosed
        FormGeral.numeroDoBlocoA_01 = ComboBoxNumeroDoBloco.SelectedItem
        PintaBloco()

    End Sub
    ''' <summary>
    ''' The result of SalvaAmostra is ignored here. A new FormBPL is created and shown on every
    ''' click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SalvaAmostra()
        Dim form As New FormBPL
        form.Show()

    End Sub

    Private Sub TextBoxLivre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxConcentracao.KeyPress, TextBoxLivre6.KeyPress, TextBoxLivre5.KeyPress, TextBoxLivre4.KeyPress, TextBoxLivre7.KeyPress, TextBoxLivre3.KeyPress, TextBoxLivre2.KeyPress, TextBoxLivre1.KeyPress, TextBoxLivre13.KeyPress, TextBoxLivre12.KeyPress, TextBoxLivre11.KeyPress, TextBoxLivre14.KeyPress, TextBoxLivre10.KeyPress, TextBoxLivre9.KeyPress, TextBoxLivre8.KeyPress
        ' Let through only digits, the comma (44), Ctrl+C (3), Backspace (8), Ctrl+X (24) and Ctrl+V (22). Any
        ' other key is dropped by setting Handled, so it never reaches the box. This one handler
        ' also covers TextBoxConcentracao.
        If Char.IsNumber(e.KeyChar) OrElse Asc(e.KeyChar) = 44 OrElse Asc(e.KeyChar) = 3 OrElse Asc(e.KeyChar) = 8 OrElse Asc(e.KeyChar) = 24 OrElse Asc(e.KeyChar) = 22 Then
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Manual run: the test type is set to "Manual" before FormManual is shown. The default form
    ''' instance is used, so repeated clicks reuse the same window.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim flag As Boolean
        flag = SalvaAmostra()
        If flag = True Then
            FormGeral.TipoEnsaio = "Manual"
            FormManual.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    ''' <summary>
    ''' organizaTudo runs before the save. FormGeral.TipoEnsaio is left as it was.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim flag As Boolean
        organizaTudo()
        flag = SalvaAmostra()
        If flag = True Then
            FormResultados.Show()
            FormGeral.desabilita_amostras()
        End If
    End Sub

    ''' <summary>
    ''' Automatic run: unlike Button4, the samples are disabled before the execution form is shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim flag As Boolean
        flag = SalvaAmostra()
        If flag = True Then
            FormGeral.TipoEnsaio = "Auto"
            FormGeral.desabilita_amostras()
            FormExecucaoServico.Show()
        End If

    End Sub

End Class
