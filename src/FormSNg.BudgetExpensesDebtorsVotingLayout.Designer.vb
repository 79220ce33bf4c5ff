Partial Class FormSNg
    Inherits System.Windows.Forms.Form

    'Требуется следующая процедура для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BudPrih.AutoGenerateColumns = False
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BudPrih.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle61
        Me.BudPrih.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudPrih.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.СтатьяПриходаDataGridViewTextBoxColumn, Me.БюджетDataGridViewTextBoxColumn1, Me.ПоступилоDataGridViewTextBoxColumn, Me.НеСобраноDataGridViewTextBoxColumn})
        Me.BudPrih.DataSource = Me.BudPBindingSource
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BudPrih.DefaultCellStyle = DataGridViewCellStyle62
        Me.BudPrih.Location = New System.Drawing.Point(637, 46)
        Me.BudPrih.Margin = New System.Windows.Forms.Padding(2)
        Me.BudPrih.Name = "BudPrih"
        Me.BudPrih.ReadOnly = True
        Me.BudPrih.RowHeadersVisible = False
        Me.BudPrih.RowTemplate.Height = 24
        Me.BudPrih.Size = New System.Drawing.Size(535, 312)
        Me.BudPrih.TabIndex = 5
        '
        'СтатьяПриходаDataGridViewTextBoxColumn
        '
        Me.СтатьяПриходаDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.СтатьяПриходаDataGridViewTextBoxColumn.DataPropertyName = "Статья прихода"
        Me.СтатьяПриходаDataGridViewTextBoxColumn.HeaderText = "Статья прихода"
        Me.СтатьяПриходаDataGridViewTextBoxColumn.Name = "СтатьяПриходаDataGridViewTextBoxColumn"
        Me.СтатьяПриходаDataGridViewTextBoxColumn.ReadOnly = True
        '
        'БюджетDataGridViewTextBoxColumn1
        '
        Me.БюджетDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.БюджетDataGridViewTextBoxColumn1.DataPropertyName = "Бюджет"
        DataGridViewCellStyle63.Format = "C2"
        DataGridViewCellStyle63.NullValue = "0"
        Me.БюджетDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle63
        Me.БюджетDataGridViewTextBoxColumn1.HeaderText = "Бюджет"
        Me.БюджетDataGridViewTextBoxColumn1.Name = "БюджетDataGridViewTextBoxColumn1"
        Me.БюджетDataGridViewTextBoxColumn1.ReadOnly = True
        Me.БюджетDataGridViewTextBoxColumn1.Width = 72
        '
        'ПоступилоDataGridViewTextBoxColumn
        '
        Me.ПоступилоDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ПоступилоDataGridViewTextBoxColumn.DataPropertyName = "Поступило"
        DataGridViewCellStyle64.Format = "C2"
        DataGridViewCellStyle64.NullValue = "0"
        Me.ПоступилоDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle64
        Me.ПоступилоDataGridViewTextBoxColumn.HeaderText = "Поступило"
        Me.ПоступилоDataGridViewTextBoxColumn.Name = "ПоступилоDataGridViewTextBoxColumn"
        Me.ПоступилоDataGridViewTextBoxColumn.ReadOnly = True
        Me.ПоступилоDataGridViewTextBoxColumn.Width = 86
        '
        'НеСобраноDataGridViewTextBoxColumn
        '
        Me.НеСобраноDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.НеСобраноDataGridViewTextBoxColumn.DataPropertyName = "Не собрано"
        DataGridViewCellStyle65.Format = "C2"
        DataGridViewCellStyle65.NullValue = "0"
        Me.НеСобраноDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle65
        Me.НеСобраноDataGridViewTextBoxColumn.HeaderText = "Не собрано"
        Me.НеСобраноDataGridViewTextBoxColumn.Name = "НеСобраноDataGridViewTextBoxColumn"
        Me.НеСобраноDataGridViewTextBoxColumn.ReadOnly = True
        Me.НеСобраноDataGridViewTextBoxColumn.Width = 91
        '
        'BudPBindingSource
        '
        Me.BudPBindingSource.DataMember = "BudP"
        Me.BudPBindingSource.DataSource = Me.SYTEVODataSet
        '
        'BudRash
        '
        Me.BudRash.AllowUserToAddRows = False
        Me.BudRash.AllowUserToDeleteRows = False
        Me.BudRash.AutoGenerateColumns = False
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BudRash.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle66
        Me.BudRash.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudRash.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.СтатьяРасходовDataGridViewTextBoxColumn, Me.БюджетDataGridViewTextBoxColumn, Me.НаполнениеDataGridViewTextBoxColumn, Me.ИзрасходованоDataGridViewTextBoxColumn, Me.ОстатокDataGridViewTextBoxColumn, Me.ПерерасходDataGridViewTextBoxColumn})
        Me.BudRash.DataSource = Me.BudRBindingSource
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BudRash.DefaultCellStyle = DataGridViewCellStyle67
        Me.BudRash.Location = New System.Drawing.Point(10, 46)
        Me.BudRash.Margin = New System.Windows.Forms.Padding(2)
        Me.BudRash.Name = "BudRash"
        Me.BudRash.ReadOnly = True
        Me.BudRash.RowHeadersVisible = False
        Me.BudRash.RowTemplate.Height = 24
        Me.BudRash.Size = New System.Drawing.Size(608, 312)
        Me.BudRash.TabIndex = 4
        '
        'СтатьяРасходовDataGridViewTextBoxColumn
        '
        Me.СтатьяРасходовDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.СтатьяРасходовDataGridViewTextBoxColumn.DataPropertyName = "Статья расходов"
        Me.СтатьяРасходовDataGridViewTextBoxColumn.HeaderText = "Статья расходов"
        Me.СтатьяРасходовDataGridViewTextBoxColumn.Name = "СтатьяРасходовDataGridViewTextBoxColumn"
        Me.СтатьяРасходовDataGridViewTextBoxColumn.ReadOnly = True
        '
        'БюджетDataGridViewTextBoxColumn
        '
        Me.БюджетDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.БюджетDataGridViewTextBoxColumn.DataPropertyName = "Бюджет"
        DataGridViewCellStyle68.Format = "C2"
        DataGridViewCellStyle68.NullValue = "0"
        Me.БюджетDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle68
        Me.БюджетDataGridViewTextBoxColumn.HeaderText = "Бюджет"
        Me.БюджетDataGridViewTextBoxColumn.Name = "БюджетDataGridViewTextBoxColumn"
        Me.БюджетDataGridViewTextBoxColumn.ReadOnly = True
        Me.БюджетDataGridViewTextBoxColumn.ToolTipText = "Планируемые суммы"
        Me.БюджетDataGridViewTextBoxColumn.Width = 72
        '
        'НаполнениеDataGridViewTextBoxColumn
        '
        Me.НаполнениеDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.НаполнениеDataGridViewTextBoxColumn.DataPropertyName = "Наполнение"
        DataGridViewCellStyle69.Format = "C2"
        DataGridViewCellStyle69.NullValue = "0"
        Me.НаполнениеDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle69
        Me.НаполнениеDataGridViewTextBoxColumn.HeaderText = "Наполнение"
        Me.НаполнениеDataGridViewTextBoxColumn.Name = "НаполнениеDataGridViewTextBoxColumn"
        Me.НаполнениеDataGridViewTextBoxColumn.ReadOnly = True
        Me.НаполнениеDataGridViewTextBoxColumn.Width = 94
        '
        'ИзрасходованоDataGridViewTextBoxColumn
        '
        Me.ИзрасходованоDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ИзрасходованоDataGridViewTextBoxColumn.DataPropertyName = "Израсходовано"
        DataGridViewCellStyle70.Format = "C2"
        DataGridViewCellStyle70.NullValue = "0"
        Me.ИзрасходованоDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle70
        Me.ИзрасходованоDataGridViewTextBoxColumn.HeaderText = "Израсходовано"
        Me.ИзрасходованоDataGridViewTextBoxColumn.Name = "ИзрасходованоDataGridViewTextBoxColumn"
        Me.ИзрасходованоDataGridViewTextBoxColumn.ReadOnly = True
        Me.ИзрасходованоDataGridViewTextBoxColumn.Width = 111
        '
        'ОстатокDataGridViewTextBoxColumn
        '
        Me.ОстатокDataGridViewTextBoxColumn.DataPropertyName = "Остаток"
        Me.ОстатокDataGridViewTextBoxColumn.HeaderText = "Остаток"
        Me.ОстатокDataGridViewTextBoxColumn.Name = "ОстатокDataGridViewTextBoxColumn"
        Me.ОстатокDataGridViewTextBoxColumn.ReadOnly = True
        Me.ОстатокDataGridViewTextBoxColumn.Visible = False
        Me.ОстатокDataGridViewTextBoxColumn.Width = 5
        '
        'ПерерасходDataGridViewTextBoxColumn
        '
        Me.ПерерасходDataGridViewTextBoxColumn.DataPropertyName = "Перерасход"
        Me.ПерерасходDataGridViewTextBoxColumn.HeaderText = "Перерасход"
        Me.ПерерасходDataGridViewTextBoxColumn.Name = "ПерерасходDataGridViewTextBoxColumn"
        Me.ПерерасходDataGridViewTextBoxColumn.ReadOnly = True
        Me.ПерерасходDataGridViewTextBoxColumn.Visible = False
        Me.ПерерасходDataGridViewTextBoxColumn.Width = 5
        '
        'BudRBindingSource
        '
        Me.BudRBindingSource.DataMember = "BudR"
        Me.BudRBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(356, 15)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Смета"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 15)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Отчетный период"
        '
        'SpTSmB
        '
        Me.SpTSmB.DataSource = Me.TypSmBindingSource
        Me.SpTSmB.DisplayMember = "NTypSm"
        Me.SpTSmB.FormattingEnabled = True
        Me.SpTSmB.Location = New System.Drawing.Point(407, 15)
        Me.SpTSmB.Margin = New System.Windows.Forms.Padding(2)
        Me.SpTSmB.Name = "SpTSmB"
        Me.SpTSmB.Size = New System.Drawing.Size(124, 21)
        Me.SpTSmB.TabIndex = 1
        Me.SpTSmB.ValueMember = "Id"
        '
        'TypSmBindingSource
        '
        Me.TypSmBindingSource.DataMember = "TypSm"
        Me.TypSmBindingSource.DataSource = Me.SYTEVODataSet
        '
        'PeriodB
        '
        Me.PeriodB.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.LinkBindingSource1, "Period", True))
        Me.PeriodB.DataSource = Me.TPeriodBindingSource
        Me.PeriodB.DisplayMember = "Period"
        Me.PeriodB.FormattingEnabled = True
        Me.PeriodB.Location = New System.Drawing.Point(159, 15)
        Me.PeriodB.Margin = New System.Windows.Forms.Padding(2)
        Me.PeriodB.Name = "PeriodB"
        Me.PeriodB.Size = New System.Drawing.Size(111, 21)
        Me.PeriodB.TabIndex = 0
        Me.PeriodB.ValueMember = "Period"
        '
        'LinkBindingSource1
        '
        Me.LinkBindingSource1.DataMember = "Link"
        Me.LinkBindingSource1.DataSource = Me.SYTEVODataSet
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.RashFiltrSm)
        Me.TabPage5.Controls.Add(Me.RashFiltr)
        Me.TabPage5.Controls.Add(Me.SpSmFiltr)
        Me.TabPage5.Controls.Add(Me.SpStRashFiltr)
        Me.TabPage5.Controls.Add(Me.DateTimePicker2)
        Me.TabPage5.Controls.Add(Me.DateTimePicker1)
        Me.TabPage5.Controls.Add(Me.TRashod)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Size = New System.Drawing.Size(1232, 700)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Расходы"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RashFiltrSm
        '
        Me.RashFiltrSm.AutoSize = True
        Me.RashFiltrSm.Location = New System.Drawing.Point(495, 518)
        Me.RashFiltrSm.Margin = New System.Windows.Forms.Padding(2)
        Me.RashFiltrSm.Name = "RashFiltrSm"
        Me.RashFiltrSm.Size = New System.Drawing.Size(123, 17)
        Me.RashFiltrSm.TabIndex = 8
        Me.RashFiltrSm.Text = "Фильтр по сметам"
        Me.RashFiltrSm.UseVisualStyleBackColor = True
        '
        'RashFiltr
        '
        Me.RashFiltr.AutoSize = True
        Me.RashFiltr.Location = New System.Drawing.Point(495, 485)
        Me.RashFiltr.Margin = New System.Windows.Forms.Padding(2)
        Me.RashFiltr.Name = "RashFiltr"
        Me.RashFiltr.Size = New System.Drawing.Size(126, 17)
        Me.RashFiltr.TabIndex = 7
        Me.RashFiltr.Text = "Фильтр по статьям"
        Me.RashFiltr.UseVisualStyleBackColor = True
        '
        'SpSmFiltr
        '
        Me.SpSmFiltr.DataSource = Me.TypSmBindingSource
        Me.SpSmFiltr.DisplayMember = "NTypSm"
        Me.SpSmFiltr.FormattingEnabled = True
        Me.SpSmFiltr.Location = New System.Drawing.Point(625, 518)
        Me.SpSmFiltr.Margin = New System.Windows.Forms.Padding(2)
        Me.SpSmFiltr.Name = "SpSmFiltr"
        Me.SpSmFiltr.Size = New System.Drawing.Size(271, 21)
        Me.SpSmFiltr.TabIndex = 6
        Me.SpSmFiltr.ValueMember = "Id"
        '
        'SpStRashFiltr
        '
        Me.SpStRashFiltr.DataSource = Me.StatRashBindingSource
        Me.SpStRashFiltr.DisplayMember = "NStRash"
        Me.SpStRashFiltr.FormattingEnabled = True
        Me.SpStRashFiltr.Location = New System.Drawing.Point(625, 481)
        Me.SpStRashFiltr.Margin = New System.Windows.Forms.Padding(2)
        Me.SpStRashFiltr.Name = "SpStRashFiltr"
        Me.SpStRashFiltr.Size = New System.Drawing.Size(271, 21)
        Me.SpStRashFiltr.TabIndex = 5
        Me.SpStRashFiltr.ValueMember = "Id"
        '
        'StatRashBindingSource
        '
        Me.StatRashBindingSource.DataMember = "StatRash"
        Me.StatRashBindingSource.DataSource = Me.SYTEVODataSet
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(295, 518)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(135, 20)
        Me.DateTimePicker2.TabIndex = 2
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(122, 518)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(135, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'TRashod
        '
        Me.TRashod.AllowUserToAddRows = False
        Me.TRashod.AllowUserToDeleteRows = False
        Me.TRashod.AutoGenerateColumns = False
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRashod.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle71
        Me.TRashod.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TRashod.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataDataGridViewTextBoxColumn1, Me.NStRashDataGridViewTextBoxColumn, Me.SummaDataGridViewTextBoxColumn2, Me.ODDDataGridViewTextBoxColumn})
        Me.TRashod.DataSource = Me.TRashScFuBindingSource
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TRashod.DefaultCellStyle = DataGridViewCellStyle72
        Me.TRashod.Location = New System.Drawing.Point(4, 5)
        Me.TRashod.Margin = New System.Windows.Forms.Padding(2)
        Me.TRashod.Name = "TRashod"
        Me.TRashod.ReadOnly = True
        Me.TRashod.RowTemplate.Height = 24
        Me.TRashod.Size = New System.Drawing.Size(1183, 443)
        Me.TRashod.TabIndex = 0
        '
        'DataDataGridViewTextBoxColumn1
        '
        Me.DataDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataDataGridViewTextBoxColumn1.DataPropertyName = "Data"
        DataGridViewCellStyle73.Format = "d"
        DataGridViewCellStyle73.NullValue = Nothing
        Me.DataDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataDataGridViewTextBoxColumn1.HeaderText = "Дата"
        Me.DataDataGridViewTextBoxColumn1.Name = "DataDataGridViewTextBoxColumn1"
        Me.DataDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataDataGridViewTextBoxColumn1.Width = 58
        '
        'NStRashDataGridViewTextBoxColumn
        '
        Me.NStRashDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NStRashDataGridViewTextBoxColumn.DataPropertyName = "NStRash"
        Me.NStRashDataGridViewTextBoxColumn.HeaderText = "Статья расходов"
        Me.NStRashDataGridViewTextBoxColumn.Name = "NStRashDataGridViewTextBoxColumn"
        Me.NStRashDataGridViewTextBoxColumn.ReadOnly = True
        Me.NStRashDataGridViewTextBoxColumn.Width = 107
        '
        'SummaDataGridViewTextBoxColumn2
        '
        Me.SummaDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.SummaDataGridViewTextBoxColumn2.DataPropertyName = "Summa"
        DataGridViewCellStyle74.Format = "C2"
        DataGridViewCellStyle74.NullValue = Nothing
        Me.SummaDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle74
        Me.SummaDataGridViewTextBoxColumn2.HeaderText = "Сумма"
        Me.SummaDataGridViewTextBoxColumn2.Name = "SummaDataGridViewTextBoxColumn2"
        Me.SummaDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SummaDataGridViewTextBoxColumn2.Width = 66
        '
        'ODDDataGridViewTextBoxColumn
        '
        Me.ODDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ODDDataGridViewTextBoxColumn.DataPropertyName = "ODD"
        Me.ODDDataGridViewTextBoxColumn.HeaderText = "На что потрачено"
        Me.ODDDataGridViewTextBoxColumn.Name = "ODDDataGridViewTextBoxColumn"
        Me.ODDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ODDDataGridViewTextBoxColumn.Width = 110
        '
        'TRashScFuBindingSource
        '
        Me.TRashScFuBindingSource.DataMember = "TRashScFu"
        Me.TRashScFuBindingSource.DataSource = Me.SYTEVODataSet
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.Dolgi)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1232, 700)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Должники"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Dolgi
        '
        Me.Dolgi.AllowUserToAddRows = False
        Me.Dolgi.AllowUserToDeleteRows = False
        Me.Dolgi.AutoGenerateColumns = False
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle75.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dolgi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle75
        Me.Dolgi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dolgi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomUcDataGridViewTextBoxColumn, Me.FIODataGridViewTextBoxColumn, Me.SumDolgDataGridViewTextBoxColumn, Me.SmetaDataGridViewTextBoxColumn})
        Me.Dolgi.DataSource = Me.DolgUcDrPerBindingSource
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dolgi.DefaultCellStyle = DataGridViewCellStyle76
        Me.Dolgi.Location = New System.Drawing.Point(11, 10)
        Me.Dolgi.Name = "Dolgi"
        Me.Dolgi.ReadOnly = True
        Me.Dolgi.RowHeadersVisible = False
        Me.Dolgi.Size = New System.Drawing.Size(693, 471)
        Me.Dolgi.TabIndex = 0
        '
        'NomUcDataGridViewTextBoxColumn
        '
        Me.NomUcDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomUcDataGridViewTextBoxColumn.DataPropertyName = "NomUc"
        Me.NomUcDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.NomUcDataGridViewTextBoxColumn.HeaderText = "Участок"
        Me.NomUcDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.NomUcDataGridViewTextBoxColumn.Name = "NomUcDataGridViewTextBoxColumn"
        Me.NomUcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FIODataGridViewTextBoxColumn
        '
        Me.FIODataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FIODataGridViewTextBoxColumn.DataPropertyName = "FIO"
        Me.FIODataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.FIODataGridViewTextBoxColumn.HeaderText = "Владелец"
        Me.FIODataGridViewTextBoxColumn.MinimumWidth = 150
        Me.FIODataGridViewTextBoxColumn.Name = "FIODataGridViewTextBoxColumn"
        Me.FIODataGridViewTextBoxColumn.ReadOnly = True
        '
        'SumDolgDataGridViewTextBoxColumn
        '
        Me.SumDolgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SumDolgDataGridViewTextBoxColumn.DataPropertyName = "SumDolg"
        DataGridViewCellStyle77.Format = "C2"
        DataGridViewCellStyle77.NullValue = Nothing
        Me.SumDolgDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle77
        Me.SumDolgDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.SumDolgDataGridViewTextBoxColumn.HeaderText = "Сумма долга"
        Me.SumDolgDataGridViewTextBoxColumn.MinimumWidth = 70
        Me.SumDolgDataGridViewTextBoxColumn.Name = "SumDolgDataGridViewTextBoxColumn"
        Me.SumDolgDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SmetaDataGridViewTextBoxColumn
        '
        Me.SmetaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SmetaDataGridViewTextBoxColumn.DataPropertyName = "Smeta"
        Me.SmetaDataGridViewTextBoxColumn.FillWeight = 20.0!
        Me.SmetaDataGridViewTextBoxColumn.HeaderText = "По смете"
        Me.SmetaDataGridViewTextBoxColumn.MinimumWidth = 80
        Me.SmetaDataGridViewTextBoxColumn.Name = "SmetaDataGridViewTextBoxColumn"
        Me.SmetaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DolgUcDrPerBindingSource
        '
        Me.DolgUcDrPerBindingSource.DataMember = "DolgUcDrPer"
        Me.DolgUcDrPerBindingSource.DataSource = Me.SYTEVODataSet
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Controls.Add(Me.BBulut0)
        Me.TabPage10.Controls.Add(Me.ReportViewerBul)
        Me.TabPage10.Controls.Add(Me.VoprosGolos)
        Me.TabPage10.Controls.Add(Me.BSynhr)
        Me.TabPage10.Controls.Add(Me.Label80)
        Me.TabPage10.Controls.Add(Me.Label79)
        Me.TabPage10.Controls.Add(Me.Label78)
        Me.TabPage10.Controls.Add(Me.Label77)
        Me.TabPage10.Controls.Add(Me.Label76)
        Me.TabPage10.Controls.Add(Me.BGolos)
        Me.TabPage10.Controls.Add(Me.Label75)
        Me.TabPage10.Controls.Add(Me.OtvetGolos)
        Me.TabPage10.Controls.Add(Me.Label74)
        Me.TabPage10.Controls.Add(Me.NazvaGolos)
        Me.TabPage10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1232, 700)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Голосование"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'BBulut0
        '
        Me.BBulut0.Location = New System.Drawing.Point(796, 298)
        Me.BBulut0.Name = "BBulut0"
        Me.BBulut0.Size = New System.Drawing.Size(150, 61)
        Me.BBulut0.TabIndex = 44
        Me.BBulut0.Text = "Шаблон бюлетеня владельца"
        Me.BBulut0.UseVisualStyleBackColor = True
        '
        'ReportViewerBul
        '
        Me.ReportViewerBul.AutoScroll = True
        Me.ReportViewerBul.AutoSize = True
        Me.ReportViewerBul.LocalReport.ReportEmbeddedResource = "ObleRo.Bulut.rdlc"
        Me.ReportViewerBul.Location = New System.Drawing.Point(988, 85)
        Me.ReportViewerBul.Margin = New System.Windows.Forms.Padding(2)
        Me.ReportViewerBul.Name = "ReportViewerBul"
        Me.ReportViewerBul.ServerReport.BearerToken = Nothing
        Me.ReportViewerBul.ShowBackButton = False
        Me.ReportViewerBul.ShowFindControls = False
        Me.ReportViewerBul.ShowRefreshButton = False
        Me.ReportViewerBul.ShowStopButton = False
        Me.ReportViewerBul.Size = New System.Drawing.Size(815, 543)
        Me.ReportViewerBul.TabIndex = 43
        Me.ReportViewerBul.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'VoprosGolos
        '
        Me.VoprosGolos.AllowUserToAddRows = False
        Me.VoprosGolos.AllowUserToDeleteRows = False
        Me.VoprosGolos.AutoGenerateColumns = False
        Me.VoprosGolos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.VoprosGolos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoprosGolos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.ZaV, Me.Protiv, Me.Vozderg, Me.ClvoDataGridViewCheckBoxColumn})
        Me.VoprosGolos.DataSource = Me.VoprosGolosBindingSource
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle78.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle78.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VoprosGolos.DefaultCellStyle = DataGridViewCellStyle78
        Me.VoprosGolos.Location = New System.Drawing.Point(28, 85)
        Me.VoprosGolos.Name = "VoprosGolos"
        Me.VoprosGolos.ReadOnly = True
        Me.VoprosGolos.RowHeadersVisible = False
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VoprosGolos.RowsDefaultCellStyle = DataGridViewCellStyle79
        Me.VoprosGolos.Size = New System.Drawing.Size(749, 434)
        Me.VoprosGolos.TabIndex = 12
        '
        'IDDataGridViewTextBoxColumn3
        '
        Me.IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
        Me.IDDataGridViewTextBoxColumn3.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "NomVopr"
        Me.DataGridViewTextBoxColumn16.HeaderText = "№"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 44
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Vopros"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Вопрос"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'ZaV
        '
        Me.ZaV.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ZaV.HeaderText = "За"
        Me.ZaV.Name = "ZaV"
        Me.ZaV.ReadOnly = True
        Me.ZaV.Width = 28
        '
        'Protiv
        '
        Me.Protiv.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Protiv.HeaderText = "Против"
        Me.Protiv.Name = "Protiv"
        Me.Protiv.ReadOnly = True
        Me.Protiv.Width = 56
        '
        'Vozderg
        '
        Me.Vozderg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Vozderg.HeaderText = "Воздерж."
        Me.Vozderg.Name = "Vozderg"
        Me.Vozderg.ReadOnly = True
        Me.Vozderg.Width = 69
        '
        'ClvoDataGridViewCheckBoxColumn
        '
        Me.ClvoDataGridViewCheckBoxColumn.DataPropertyName = "Clvo"
        Me.ClvoDataGridViewCheckBoxColumn.HeaderText = "Clvo"
        Me.ClvoDataGridViewCheckBoxColumn.Name = "ClvoDataGridViewCheckBoxColumn"
        Me.ClvoDataGridViewCheckBoxColumn.ReadOnly = True
        Me.ClvoDataGridViewCheckBoxColumn.Visible = False
        '
        'VoprosGolosBindingSource
        '
        Me.VoprosGolosBindingSource.DataMember = "VoprosGolos"
        Me.VoprosGolosBindingSource.DataSource = Me.SYTEVODataSet
        '
        'BSynhr
        '
        Me.BSynhr.Location = New System.Drawing.Point(793, 194)
        Me.BSynhr.Name = "BSynhr"
        Me.BSynhr.Size = New System.Drawing.Size(154, 52)
        Me.BSynhr.TabIndex = 11
        Me.BSynhr.Text = "Обновить данные с сервера"
        Me.BSynhr.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(807, 113)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(120, 13)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "Идет голосование "
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(797, 55)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(151, 13)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "Окончание голосования"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.Location = New System.Drawing.Point(797, 20)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(130, 13)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "Начало голосования"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.Location = New System.Drawing.Point(600, 55)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(140, 13)
        Me.Label77.TabIndex = 7
        Me.Label77.Text = "Количество голосов - "
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label76.Location = New System.Drawing.Point(139, 39)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(113, 13)
        Me.Label76.TabIndex = 6
        Me.Label76.Text = "Голосуют участки"
        '
        'BGolos
        '
        Me.BGolos.Enabled = False
        Me.BGolos.Location = New System.Drawing.Point(791, 141)
        Me.BGolos.Name = "BGolos"
        Me.BGolos.Size = New System.Drawing.Size(157, 34)
        Me.BGolos.TabIndex = 5
        Me.BGolos.Text = "Проголосовать"
        Me.BGolos.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.Location = New System.Drawing.Point(139, 69)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(122, 13)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "Вы проголосовали:"
        '
        'OtvetGolos
        '
        Me.OtvetGolos.AllowUserToAddRows = False
        Me.OtvetGolos.AllowUserToDeleteRows = False
        Me.OtvetGolos.AutoGenerateColumns = False
        Me.OtvetGolos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.OtvetGolos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OtvetGolos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdVoprDataGridViewTextBoxColumn, Me.Column1, Me.Vopros, Me.OtvZaDataGridViewCheckBoxColumn, Me.OtvProtDataGridViewCheckBoxColumn, Me.OtvVozdDataGridViewCheckBoxColumn, Me.DataDataGridViewTextBoxColumn5, Me.KolGolDataGridViewTextBoxColumn, Me.CompNameDataGridViewTextBoxColumn, Me.NoGol})
        Me.OtvetGolos.DataSource = Me.OtvetFIOBindingSource
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OtvetGolos.DefaultCellStyle = DataGridViewCellStyle80
        Me.OtvetGolos.Location = New System.Drawing.Point(28, 85)
        Me.OtvetGolos.Name = "OtvetGolos"
        Me.OtvetGolos.ReadOnly = True
        Me.OtvetGolos.RowHeadersVisible = False
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OtvetGolos.RowsDefaultCellStyle = DataGridViewCellStyle81
        Me.OtvetGolos.Size = New System.Drawing.Size(749, 443)
        Me.OtvetGolos.TabIndex = 2
        Me.OtvetGolos.Visible = False
        '
        'IdVoprDataGridViewTextBoxColumn
        '
        Me.IdVoprDataGridViewTextBoxColumn.DataPropertyName = "IdVopr"
        Me.IdVoprDataGridViewTextBoxColumn.HeaderText = "IdVopr"
        Me.IdVoprDataGridViewTextBoxColumn.Name = "IdVoprDataGridViewTextBoxColumn"
        Me.IdVoprDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdVoprDataGridViewTextBoxColumn.Visible = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Column1.DataPropertyName = "NomVopr"
        Me.Column1.HeaderText = "№"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 44
        '
        'Vopros
        '
        Me.Vopros.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Vopros.DataPropertyName = "Vopros"
        Me.Vopros.HeaderText = "Вопрос"
        Me.Vopros.Name = "Vopros"
        Me.Vopros.ReadOnly = True
        '
        'OtvZaDataGridViewCheckBoxColumn
        '
        Me.OtvZaDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OtvZaDataGridViewCheckBoxColumn.DataPropertyName = "OtvZa"
        Me.OtvZaDataGridViewCheckBoxColumn.HeaderText = "За"
        Me.OtvZaDataGridViewCheckBoxColumn.Name = "OtvZaDataGridViewCheckBoxColumn"
        Me.OtvZaDataGridViewCheckBoxColumn.ReadOnly = True
        Me.OtvZaDataGridViewCheckBoxColumn.Width = 28
        '
        'OtvProtDataGridViewCheckBoxColumn
        '
        Me.OtvProtDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OtvProtDataGridViewCheckBoxColumn.DataPropertyName = "OtvProt"
        Me.OtvProtDataGridViewCheckBoxColumn.HeaderText = "Против"
        Me.OtvProtDataGridViewCheckBoxColumn.Name = "OtvProtDataGridViewCheckBoxColumn"
        Me.OtvProtDataGridViewCheckBoxColumn.ReadOnly = True
        Me.OtvProtDataGridViewCheckBoxColumn.Width = 56
        '
        'OtvVozdDataGridViewCheckBoxColumn
        '
        Me.OtvVozdDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OtvVozdDataGridViewCheckBoxColumn.DataPropertyName = "OtvVozd"
        Me.OtvVozdDataGridViewCheckBoxColumn.HeaderText = "Воздерж."
        Me.OtvVozdDataGridViewCheckBoxColumn.Name = "OtvVozdDataGridViewCheckBoxColumn"
        Me.OtvVozdDataGridViewCheckBoxColumn.ReadOnly = True
        Me.OtvVozdDataGridViewCheckBoxColumn.Width = 69
        '
        'DataDataGridViewTextBoxColumn5
        '
        Me.DataDataGridViewTextBoxColumn5.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn5.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn5.Name = "DataDataGridViewTextBoxColumn5"
        Me.DataDataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataDataGridViewTextBoxColumn5.Visible = False
        '
        'KolGolDataGridViewTextBoxColumn
        '
        Me.KolGolDataGridViewTextBoxColumn.DataPropertyName = "KolGol"
        Me.KolGolDataGridViewTextBoxColumn.HeaderText = "KolGol"
        Me.KolGolDataGridViewTextBoxColumn.Name = "KolGolDataGridViewTextBoxColumn"
        Me.KolGolDataGridViewTextBoxColumn.ReadOnly = True
        Me.KolGolDataGridViewTextBoxColumn.Visible = False
        '
        'CompNameDataGridViewTextBoxColumn
        '
        Me.CompNameDataGridViewTextBoxColumn.DataPropertyName = "CompName"
        Me.CompNameDataGridViewTextBoxColumn.HeaderText = "CompName"
        Me.CompNameDataGridViewTextBoxColumn.Name = "CompNameDataGridViewTextBoxColumn"
        Me.CompNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompNameDataGridViewTextBoxColumn.Visible = False
        '
        'NoGol
        '
        Me.NoGol.DataPropertyName = "NoGol"
        Me.NoGol.HeaderText = "NoGol"
        Me.NoGol.Name = "NoGol"
        Me.NoGol.ReadOnly = True
        Me.NoGol.Visible = False
        '
        'OtvetFIOBindingSource
        '
        Me.OtvetFIOBindingSource.DataMember = "OtvetFIO"
        Me.OtvetFIOBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label74.Location = New System.Drawing.Point(22, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(84, 13)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Голосование"
        '
        'NazvaGolos
        '
        Me.NazvaGolos.DataSource = Me.GolosBindingSource
        Me.NazvaGolos.DisplayMember = "NazvaGolos"
        Me.NazvaGolos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NazvaGolos.FormattingEnabled = True
        Me.NazvaGolos.Location = New System.Drawing.Point(142, 15)
        Me.NazvaGolos.Name = "NazvaGolos"
        Me.NazvaGolos.Size = New System.Drawing.Size(632, 21)
        Me.NazvaGolos.TabIndex = 0
        Me.NazvaGolos.ValueMember = "Id"
        '
        'GolosBindingSource
        '
        Me.GolosBindingSource.DataMember = "Golos"
        Me.GolosBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TimerMonit
        '
        Me.TimerMonit.Interval = 200
        '
        'About
        '
        Me.About.Location = New System.Drawing.Point(1124, -1)
        Me.About.Margin = New System.Windows.Forms.Padding(2)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(116, 21)
        Me.About.TabIndex = 1
        Me.About.Text = "О программе"
        Me.About.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1062, -1)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 21)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Справка"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'TimerUcEE
        '
        Me.TimerUcEE.Interval = 300
        '
        'TimerUcW
        '
        Me.TimerUcW.Interval = 200
        '
        'TimerValRash
        '
        Me.TimerValRash.Interval = 200
        '
        'TimerObnSt
        '
        Me.TimerObnSt.Interval = 200
        '
        'LinkRowChangeEventBindingSource
        '
        Me.LinkRowChangeEventBindingSource.DataSource = GetType(SYTEVODataSet.LinkRowChangeEvent)
        '
        'TimerGolos
        '
        Me.TimerGolos.Interval = 200
        '
        'TimerValGol
        '
        Me.TimerValGol.Interval = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NomVopr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "№"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    End Sub

End Class
