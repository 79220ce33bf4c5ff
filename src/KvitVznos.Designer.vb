<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KvitVznos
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NomUc = New System.Windows.Forms.ComboBox()
        Me.UcastkiHozBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYTEVODataSet = New ObleRo.SYTEVODataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Smeta = New System.Windows.Forms.ComboBox()
        Me.DolgUcStatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Summa = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckRs = New System.Windows.Forms.ComboBox()
        Me.RScBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BKvitan = New System.Windows.Forms.Button()
        Me.BClose = New System.Windows.Forms.Button()
        Me.UcastkiHozTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcastkiHozTableAdapter()
        Me.DolgUcStatTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgUcStatTableAdapter()
        Me.RScTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.RScTableAdapter()
        CType(Me.UcastkiHozBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgUcStatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RScBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Участок"
        '
        'NomUc
        '
        Me.NomUc.DataSource = Me.UcastkiHozBindingSource
        Me.NomUc.DisplayMember = "NomUc"
        Me.NomUc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NomUc.FormattingEnabled = True
        Me.NomUc.Location = New System.Drawing.Point(135, 12)
        Me.NomUc.Name = "NomUc"
        Me.NomUc.Size = New System.Drawing.Size(121, 21)
        Me.NomUc.TabIndex = 1
        Me.NomUc.ValueMember = "NomUc"
        '
        'UcastkiHozBindingSource
        '
        Me.UcastkiHozBindingSource.DataMember = "UcastkiHoz"
        Me.UcastkiHozBindingSource.DataSource = Me.SYTEVODataSet
        '
        'SYTEVODataSet
        '
        Me.SYTEVODataSet.DataSetName = "SYTEVODataSet"
        Me.SYTEVODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Назначение платежа"
        '
        'Smeta
        '
        Me.Smeta.DataSource = Me.DolgUcStatBindingSource
        Me.Smeta.DisplayMember = "Smeta"
        Me.Smeta.FormattingEnabled = True
        Me.Smeta.Location = New System.Drawing.Point(135, 39)
        Me.Smeta.Name = "Smeta"
        Me.Smeta.Size = New System.Drawing.Size(260, 21)
        Me.Smeta.TabIndex = 3
        Me.Smeta.ValueMember = "Dolg"
        '
        'DolgUcStatBindingSource
        '
        Me.DolgUcStatBindingSource.DataMember = "DolgUcStat"
        Me.DolgUcStatBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Сумма, руб."
        '
        'Summa
        '
        Me.Summa.Location = New System.Drawing.Point(135, 66)
        Me.Summa.Name = "Summa"
        Me.Summa.Size = New System.Drawing.Size(121, 20)
        Me.Summa.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "На расчетный счет:"
        Me.Label4.Visible = False
        '
        'CheckRs
        '
        Me.CheckRs.DataSource = Me.RScBindingSource
        Me.CheckRs.DisplayMember = "Naz"
        Me.CheckRs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CheckRs.FormattingEnabled = True
        Me.CheckRs.Location = New System.Drawing.Point(135, 93)
        Me.CheckRs.Name = "CheckRs"
        Me.CheckRs.Size = New System.Drawing.Size(121, 21)
        Me.CheckRs.TabIndex = 7
        Me.CheckRs.ValueMember = "ID"
        Me.CheckRs.Visible = False
        '
        'RScBindingSource
        '
        Me.RScBindingSource.DataMember = "RSc"
        Me.RScBindingSource.DataSource = Me.SYTEVODataSet
        '
        'BKvitan
        '
        Me.BKvitan.Location = New System.Drawing.Point(135, 128)
        Me.BKvitan.Name = "BKvitan"
        Me.BKvitan.Size = New System.Drawing.Size(148, 34)
        Me.BKvitan.TabIndex = 8
        Me.BKvitan.Text = "Квитанция на оплату"
        Me.BKvitan.UseVisualStyleBackColor = True
        '
        'BClose
        '
        Me.BClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BClose.Location = New System.Drawing.Point(309, 128)
        Me.BClose.Name = "BClose"
        Me.BClose.Size = New System.Drawing.Size(86, 34)
        Me.BClose.TabIndex = 9
        Me.BClose.Text = "Закрыть"
        Me.BClose.UseVisualStyleBackColor = True
        '
        'UcastkiHozTableAdapter
        '
        Me.UcastkiHozTableAdapter.ClearBeforeFill = True
        '
        'DolgUcStatTableAdapter
        '
        Me.DolgUcStatTableAdapter.ClearBeforeFill = True
        '
        'RScTableAdapter
        '
        Me.RScTableAdapter.ClearBeforeFill = True
        '
        'KvitVznos
        '
        Me.AcceptButton = Me.BKvitan
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BClose
        Me.ClientSize = New System.Drawing.Size(409, 176)
        Me.Controls.Add(Me.BClose)
        Me.Controls.Add(Me.BKvitan)
        Me.Controls.Add(Me.CheckRs)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Summa)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Smeta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NomUc)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KvitVznos"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Квитанция на оплату взносов"
        CType(Me.UcastkiHozBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgUcStatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RScBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents NomUc As ComboBox
    Friend WithEvents UcastkiHozBindingSource As BindingSource
    Friend WithEvents SYTEVODataSet As SYTEVODataSet
    Friend WithEvents Label2 As Label
    Friend WithEvents Smeta As ComboBox
    Friend WithEvents DolgUcStatBindingSource As BindingSource
    Friend WithEvents Label3 As Label
    Friend WithEvents Summa As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents CheckRs As ComboBox
    Friend WithEvents RScBindingSource As BindingSource
    Friend WithEvents BKvitan As Button
    Friend WithEvents BClose As Button
    Friend WithEvents UcastkiHozTableAdapter As SYTEVODataSetTableAdapters.UcastkiHozTableAdapter
    Friend WithEvents DolgUcStatTableAdapter As SYTEVODataSetTableAdapters.DolgUcStatTableAdapter
    Friend WithEvents RScTableAdapter As SYTEVODataSetTableAdapters.RScTableAdapter
End Class
