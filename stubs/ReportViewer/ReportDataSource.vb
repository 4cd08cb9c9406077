' Stands in for ReportDataSource of Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not available
' here and does not run on Mono: it pairs the name of a report's DataSet with the data that fills it
' (a BindingSource or a DataTable).
Namespace Global.Microsoft.Reporting.WinForms
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
