' Stands in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not to be had here.
Namespace Microsoft.Reporting.WinForms
    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum
End Namespace
