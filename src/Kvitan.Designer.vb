<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kvitan
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DannyeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYTEVODataSet = New ObleRo.SYTEVODataSet()
        Me.DannyeTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DannyeTableAdapter()
        Me.BClose = New System.Windows.Forms.Button()
        Me.RScTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.RScTableAdapter()
        Me.QRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DannyeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(396, 246)
        Me.ReportViewer1.TabIndex = 0
        '
        'ReportViewer
        '
        Me.ReportViewer.LocalReport.ReportEmbeddedResource = "ObleRo.Kvitan.rdlc"
        Me.ReportViewer.Location = New System.Drawing.Point(11, 11)
        Me.ReportViewer.Margin = New System.Windows.Forms.Padding(2)
        Me.ReportViewer.Name = "ReportViewer"
        Me.ReportViewer.ServerReport.BearerToken = Nothing
        Me.ReportViewer.ShowBackButton = False
        Me.ReportViewer.ShowFindControls = False
        Me.ReportViewer.ShowPageNavigationControls = False
        Me.ReportViewer.ShowRefreshButton = False
        Me.ReportViewer.ShowStopButton = False
        Me.ReportViewer.Size = New System.Drawing.Size(791, 579)
        Me.ReportViewer.TabIndex = 0
        Me.ReportViewer.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'DannyeBindingSource
        '
        Me.DannyeBindingSource.DataMember = "Dannye"
        Me.DannyeBindingSource.DataSource = Me.SYTEVODataSet
        '
        'SYTEVODataSet
        '
        Me.SYTEVODataSet.DataSetName = "SYTEVODataSet"
        Me.SYTEVODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DannyeTableAdapter
        '
        Me.DannyeTableAdapter.ClearBeforeFill = True
        '
        'BClose
        '
        Me.BClose.Location = New System.Drawing.Point(355, 610)
        Me.BClose.Margin = New System.Windows.Forms.Padding(2)
        Me.BClose.Name = "BClose"
        Me.BClose.Size = New System.Drawing.Size(86, 34)
        Me.BClose.TabIndex = 1
        Me.BClose.Text = "Закрыть"
        Me.BClose.UseVisualStyleBackColor = True
        '
        'RScTableAdapter
        '
        Me.RScTableAdapter.ClearBeforeFill = True
        '
        'QRBindingSource
        '
        Me.QRBindingSource.DataMember = "QRTable"
        Me.QRBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Kvitan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(822, 645)
        Me.Controls.Add(Me.BClose)
        Me.Controls.Add(Me.ReportViewer)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Kvitan"
        Me.ShowIcon = False
        Me.Text = "Квитанция на оплату"
        CType(Me.DannyeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DannyeBindingSource As BindingSource
    Friend WithEvents SYTEVODataSet As SYTEVODataSet
    Friend WithEvents DannyeTableAdapter As SYTEVODataSetTableAdapters.DannyeTableAdapter
    Friend WithEvents BClose As Button
    Friend WithEvents RScTableAdapter As SYTEVODataSetTableAdapters.RScTableAdapter
    Friend WithEvents QRBindingSource As BindingSource
End Class
