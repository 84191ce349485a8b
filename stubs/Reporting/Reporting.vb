' Stand-in for Microsoft.Reporting.WinForms (the report viewer control and its local report): only the
' members the report and chart forms call. The .rdlc layouts are not rendered: RefreshReport shows each
' data source it was given, by name, with its rows in a read-only grid.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits Panel

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Sub RefreshReport()
            Controls.Clear()
            For Each fonte In LocalReport.DataSources
                Dim titulo As New Label With {.Text = fonte.Name, .Dock = DockStyle.Top, .Font = New Font(Font, FontStyle.Bold)}
                Dim grade As New DataGridView With {.DataSource = fonte.Value, .Dock = DockStyle.Top, .Height = 160,
                    .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
                Controls.Add(titulo)
                titulo.BringToFront()
                Controls.Add(grade)
                grade.BringToFront()
            Next
        End Sub
    End Class

End Namespace
