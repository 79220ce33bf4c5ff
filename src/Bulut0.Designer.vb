<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Bulut0
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ReportViewerBul = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.VoprosGolosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYTEVODataSet = New ObleRo.SYTEVODataSet()
        Me.VoprosGolosTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.VoprosGolosTableAdapter()
        CType(Me.VoprosGolosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewerBul
        '
        Me.ReportViewerBul.AutoScroll = True
        Me.ReportViewerBul.AutoSize = True
        Me.ReportViewerBul.LocalReport.ReportEmbeddedResource = "ObleRo.Bulut0.rdlc"
        Me.ReportViewerBul.Location = New System.Drawing.Point(11, 11)
        Me.ReportViewerBul.Margin = New System.Windows.Forms.Padding(2)
        Me.ReportViewerBul.Name = "ReportViewerBul"
        Me.ReportViewerBul.ServerReport.BearerToken = Nothing
        Me.ReportViewerBul.ShowBackButton = False
        Me.ReportViewerBul.ShowFindControls = False
        Me.ReportViewerBul.ShowRefreshButton = False
        Me.ReportViewerBul.ShowStopButton = False
        Me.ReportViewerBul.Size = New System.Drawing.Size(893, 521)
        Me.ReportViewerBul.TabIndex = 44
        Me.ReportViewerBul.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'VoprosGolosBindingSource
        '
        Me.VoprosGolosBindingSource.DataMember = "VoprosGolos"
        Me.VoprosGolosBindingSource.DataSource = Me.SYTEVODataSet
        '
        'SYTEVODataSet
        '
        Me.SYTEVODataSet.DataSetName = "SYTEVODataSet"
        Me.SYTEVODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VoprosGolosTableAdapter
        '
        Me.VoprosGolosTableAdapter.ClearBeforeFill = True
        '
        'Bulut0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1062, 450)
        Me.Controls.Add(Me.ReportViewerBul)
        Me.Name = "Bulut0"
        Me.ShowIcon = False
        Me.Text = "Шаблон для голосования"
        CType(Me.VoprosGolosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewerBul As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VoprosGolosBindingSource As BindingSource
    Friend WithEvents SYTEVODataSet As ObleRo.SYTEVODataSet
    Friend WithEvents VoprosGolosTableAdapter As ObleRo.SYTEVODataSetTableAdapters.VoprosGolosTableAdapter
End Class
