Partial Class FormSNg
    Inherits System.Windows.Forms.Form

    Friend WithEvents ИзрасходованоDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ОстатокDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ПерерасходDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Za As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Prot As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Vozder As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VoprosGolos As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZaV As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Protiv As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Vozderg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ClvoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IdVoprDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vopros As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtvZaDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OtvProtDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OtvVozdDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KolGolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoGol As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReportViewerBul As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents OtvetVoprosRepBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OtvetVoprosRepTableAdapter As SYTEVODataSetTableAdapters.OtvetVoprosRepTableAdapter
    Friend WithEvents VoprosGolosRep0BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VoprosGolosRep0TableAdapter As SYTEVODataSetTableAdapters.VoprosGolosRep0TableAdapter
    Friend WithEvents BBulut0 As System.Windows.Forms.Button
    Friend WithEvents NeGolosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NeGolosTableAdapter As SYTEVODataSetTableAdapters.NeGolosTableAdapter
End Class
