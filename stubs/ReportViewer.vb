' Stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), a report renderer that no
' package registry serves for Mono. It draws no report layout: RefreshReport shows the rows of the
' report's data source in a grid.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits System.Windows.Forms.DataGridView

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            [ReadOnly] = True
            AllowUserToAddRows = False
        End Sub

        Public Sub RefreshReport()
            DataSource = LocalReport.DataSources(0).Value
        End Sub
    End Class
End Namespace
