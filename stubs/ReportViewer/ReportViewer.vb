' Stands in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not to be had here.
' The control shows the rendered report as plain text in a read-only text box.
Namespace Microsoft.Reporting.WinForms
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private ReadOnly _serverReport As New ServerReport()
        Private ReadOnly _page As New TextBox()

        Public Sub New()
            _page.Multiline = True
            _page.ReadOnly = True
            _page.ScrollBars = ScrollBars.Both
            _page.WordWrap = False
            _page.Dock = DockStyle.Fill
            Controls.Add(_page)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public ReadOnly Property ServerReport As ServerReport
            Get
                Return _serverReport
            End Get
        End Property

        Public Property ShowBackButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowPageNavigationControls As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowStopButton As Boolean = True
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent

        ' What the control shows: the rendered report, or the error text.
        Public ReadOnly Property RenderedText As String
            Get
                Return _page.Text
            End Get
        End Property

        Public Sub RefreshReport()
            Try
                _page.Text = _localReport.Render()
            Catch ex As Exception
                _page.Text = "An error occurred during local report processing." & Environment.NewLine & ex.Message
            End Try
        End Sub
    End Class
End Namespace
