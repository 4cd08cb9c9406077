' Stands in for LocalReport of Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not available here
' and does not run on Mono: it holds the name of the report (.rdlc) embedded in the program and the data sources
' that ReportViewer.RefreshReport shows.
Namespace Global.Microsoft.Reporting.WinForms
    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class
End Namespace
