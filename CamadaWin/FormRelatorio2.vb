Public Class FormRelatorio2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without this call the viewer stays blank; fill DataSet1 before loading.
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
