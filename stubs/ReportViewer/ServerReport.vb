' Stands in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not to be had here.
Namespace Microsoft.Reporting.WinForms
    Public Class ServerReport
        Public Property BearerToken As String
    End Class
End Namespace
