' Stands in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not to be had here.
Namespace Microsoft.Reporting.WinForms
    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class
End Namespace
