''' <summary>
''' Windows form that refreshes its report viewer on load so the report renders when shown.
''' </summary>
Public Class FormGraficos
    Private Sub FormGraficos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub graficoInibicaoConcentracao(ByVal x As ArrayList, ByVal y As ArrayList)

    End Sub
End Class
