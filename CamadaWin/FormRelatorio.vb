''' <summary>
''' Renders the report viewer's report as soon as the form loads.
''' </summary>
Public Class FormRelatorio

    Private Sub FormRelatorio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
