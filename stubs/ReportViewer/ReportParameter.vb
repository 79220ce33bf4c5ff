' Stands in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not to be had here.
Imports System.Collections.Specialized

Namespace Microsoft.Reporting.WinForms
    Public Class ReportParameter
        Private ReadOnly _values As New StringCollection()

        Public Sub New(name As String, value As String)
            Me.Name = name
            _values.Add(value)
        End Sub

        Public Property Name As String

        Public ReadOnly Property Values As StringCollection
            Get
                Return _values
            End Get
        End Property
    End Class
End Namespace
