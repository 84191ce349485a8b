''' <summary>
''' Renders the report in its viewer control once the form loads.
''' </summary>
Public Class FormRelatorio2

    Private Sub FormRelatorio2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
