' Handles the form's buttons: closing disables the pause button, then closes the form, while the
' pause button stops or restarts Timer1.
Partial Public Class FormExecucaoServico
    Inherits System.Windows.Forms.Form

    Private Sub ButtonFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFechar.Click
        ButtonParar.Enabled = False
        Me.Close()
    End Sub

    Private Sub ButtonParar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonParar.Click
        ' The caption itself holds the state, and any caption other than PAUSAR restarts the
        ' timer.
        If ButtonParar.Text = "PAUSAR" Then
            Timer1.Stop()
            ButtonParar.Text = "CONTINUA"
        Else
            Timer1.Start()
            ButtonParar.Text = "PAUSAR"
        End If
    End Sub
End Class
