Partial Class FormSNg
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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureEE.Size = New System.Drawing.Size(198, 198)
        Me.PictureEE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureEE.TabIndex = 64
        Me.PictureEE.TabStop = False
        '
        'PicturePot
        '
        Me.PicturePot.Location = New System.Drawing.Point(390, 486)
        Me.PicturePot.Name = "PicturePot"
        Me.PicturePot.Size = New System.Drawing.Size(198, 198)
        Me.PicturePot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicturePot.TabIndex = 63
        Me.PicturePot.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(14, 488)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(106, 13)
        Me.Label42.TabIndex = 62
        Me.Label42.Text = "На расчетный счет:"
        Me.Label42.Visible = False
        '
        'CheckRs
        '
        Me.CheckRs.DataSource = Me.RScBindingSource
        Me.CheckRs.DisplayMember = "Naz"
        Me.CheckRs.FormattingEnabled = True
        Me.CheckRs.Location = New System.Drawing.Point(14, 505)
        Me.CheckRs.Name = "CheckRs"
        Me.CheckRs.Size = New System.Drawing.Size(146, 21)
        Me.CheckRs.TabIndex = 61
        Me.CheckRs.ValueMember = "ID"
        Me.CheckRs.Visible = False
        '
        'RScBindingSource
        '
        Me.RScBindingSource.DataMember = "RSc"
        Me.RScBindingSource.DataSource = Me.SYTEVODataSet
        '
        'BKvitanPot
        '
        Me.BKvitanPot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.BKvitanPot.Location = New System.Drawing.Point(14, 600)
        Me.BKvitanPot.Margin = New System.Windows.Forms.Padding(2)
        Me.BKvitanPot.Name = "BKvitanPot"
        Me.BKvitanPot.Size = New System.Drawing.Size(148, 52)
        Me.BKvitanPot.TabIndex = 60
        Me.BKvitanPot.Text = "Квитанция на оплату потерь"
        Me.BKvitanPot.UseVisualStyleBackColor = True
        '
        'BKvitanEE
        '
        Me.BKvitanEE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.BKvitanEE.Location = New System.Drawing.Point(14, 540)
        Me.BKvitanEE.Margin = New System.Windows.Forms.Padding(2)
        Me.BKvitanEE.Name = "BKvitanEE"
        Me.BKvitanEE.Size = New System.Drawing.Size(148, 52)
        Me.BKvitanEE.TabIndex = 59
        Me.BKvitanEE.Text = "Квитанция на оплату ЭЭ"
        Me.BKvitanEE.UseVisualStyleBackColor = True
        '
        'DolgPereplEE
        '
        Me.DolgPereplEE.AllowUserToAddRows = False
        Me.DolgPereplEE.AllowUserToDeleteRows = False
        Me.DolgPereplEE.AutoGenerateColumns = False
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DolgPereplEE.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DolgPereplEE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DolgPereplEE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.УчастокDataGridViewTextBoxColumn, Me.ПредыдущаяОплатаDataGridViewTextBoxColumn, Me.ПереплатаПоЭЭDataGridViewTextBoxColumn, Me.ДолгПоЭЭDataGridViewTextBoxColumn, Me.NacUcDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn2, Me.PredOplataDataGridViewTextBoxColumn, Me.PereplPoterEEDataGridViewTextBoxColumn, Me.DolgPoterEEDataGridViewTextBoxColumn})
        Me.DolgPereplEE.DataSource = Me.DolgiUcEEPotBindingSource
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DolgPereplEE.DefaultCellStyle = DataGridViewCellStyle26
        Me.DolgPereplEE.Location = New System.Drawing.Point(622, 566)
        Me.DolgPereplEE.Name = "DolgPereplEE"
        Me.DolgPereplEE.ReadOnly = True
        Me.DolgPereplEE.RowHeadersVisible = False
        Me.DolgPereplEE.Size = New System.Drawing.Size(600, 105)
        Me.DolgPereplEE.TabIndex = 58
        '
        'УчастокDataGridViewTextBoxColumn
        '
        Me.УчастокDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.УчастокDataGridViewTextBoxColumn.DataPropertyName = "Участок"
        Me.УчастокDataGridViewTextBoxColumn.HeaderText = "Участок"
        Me.УчастокDataGridViewTextBoxColumn.Name = "УчастокDataGridViewTextBoxColumn"
        Me.УчастокDataGridViewTextBoxColumn.ReadOnly = True
        Me.УчастокDataGridViewTextBoxColumn.Width = 60
        '
        'ПредыдущаяОплатаDataGridViewTextBoxColumn
        '
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn.DataPropertyName = "Предыдущая оплата"
        DataGridViewCellStyle27.Format = "d"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn.HeaderText = "Предыдущая оплата ЭЭ"
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn.Name = "ПредыдущаяОплатаDataGridViewTextBoxColumn"
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn.ReadOnly = True
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn.Width = 88
        '
        'ПереплатаПоЭЭDataGridViewTextBoxColumn
        '
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn.DataPropertyName = "Переплата по ЭЭ"
        DataGridViewCellStyle28.Format = "C2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn.HeaderText = "Переплата по ЭЭ"
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn.Name = "ПереплатаПоЭЭDataGridViewTextBoxColumn"
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn.ReadOnly = True
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn.Width = 88
        '
        'ДолгПоЭЭDataGridViewTextBoxColumn
        '
        Me.ДолгПоЭЭDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ДолгПоЭЭDataGridViewTextBoxColumn.DataPropertyName = "Долг по ЭЭ"
        DataGridViewCellStyle29.Format = "C2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.ДолгПоЭЭDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.ДолгПоЭЭDataGridViewTextBoxColumn.HeaderText = "Долг по ЭЭ"
        Me.ДолгПоЭЭDataGridViewTextBoxColumn.Name = "ДолгПоЭЭDataGridViewTextBoxColumn"
        Me.ДолгПоЭЭDataGridViewTextBoxColumn.ReadOnly = True
        Me.ДолгПоЭЭDataGridViewTextBoxColumn.Width = 88
        '
        'NacUcDataGridViewTextBoxColumn
        '
        Me.NacUcDataGridViewTextBoxColumn.DataPropertyName = "NacUc"
        Me.NacUcDataGridViewTextBoxColumn.HeaderText = "NacUc"
        Me.NacUcDataGridViewTextBoxColumn.Name = "NacUcDataGridViewTextBoxColumn"
        Me.NacUcDataGridViewTextBoxColumn.ReadOnly = True
        Me.NacUcDataGridViewTextBoxColumn.Visible = False
        '
        'IdDataGridViewTextBoxColumn2
        '
        Me.IdDataGridViewTextBoxColumn2.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn2.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn2.Name = "IdDataGridViewTextBoxColumn2"
        Me.IdDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn2.Visible = False
        '
        'PredOplataDataGridViewTextBoxColumn
        '
        Me.PredOplataDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PredOplataDataGridViewTextBoxColumn.DataPropertyName = "PredOplata"
        DataGridViewCellStyle30.Format = "d"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.PredOplataDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.PredOplataDataGridViewTextBoxColumn.HeaderText = "Предыдущая оплата потерь"
        Me.PredOplataDataGridViewTextBoxColumn.Name = "PredOplataDataGridViewTextBoxColumn"
        Me.PredOplataDataGridViewTextBoxColumn.ReadOnly = True
        Me.PredOplataDataGridViewTextBoxColumn.Width = 88
        '
        'PereplPoterEEDataGridViewTextBoxColumn
        '
        Me.PereplPoterEEDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PereplPoterEEDataGridViewTextBoxColumn.DataPropertyName = "PereplPoterEE"
        DataGridViewCellStyle31.Format = "C2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.PereplPoterEEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.PereplPoterEEDataGridViewTextBoxColumn.HeaderText = "Переплата по потерям"
        Me.PereplPoterEEDataGridViewTextBoxColumn.Name = "PereplPoterEEDataGridViewTextBoxColumn"
        Me.PereplPoterEEDataGridViewTextBoxColumn.ReadOnly = True
        Me.PereplPoterEEDataGridViewTextBoxColumn.Width = 88
        '
        'DolgPoterEEDataGridViewTextBoxColumn
        '
        Me.DolgPoterEEDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DolgPoterEEDataGridViewTextBoxColumn.DataPropertyName = "DolgPoterEE"
        DataGridViewCellStyle32.Format = "C2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.DolgPoterEEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.DolgPoterEEDataGridViewTextBoxColumn.HeaderText = "Долг по потерям"
        Me.DolgPoterEEDataGridViewTextBoxColumn.Name = "DolgPoterEEDataGridViewTextBoxColumn"
        Me.DolgPoterEEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DolgPoterEEDataGridViewTextBoxColumn.Width = 88
        '
        'DolgiUcEEPotBindingSource
        '
        Me.DolgiUcEEPotBindingSource.DataMember = "DolgiUcEEPot"
        Me.DolgiUcEEPotBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.Location = New System.Drawing.Point(623, 272)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(143, 15)
        Me.Label68.TabIndex = 57
        Me.Label68.Text = "Оплата потребления ЭЭ"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.Location = New System.Drawing.Point(623, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(176, 15)
        Me.Label43.TabIndex = 56
        Me.Label43.Text = "Снятие показаний счетчиков"
        '
        'DataGridPrihEE
        '
        Me.DataGridPrihEE.AllowUserToAddRows = False
        Me.DataGridPrihEE.AllowUserToDeleteRows = False
        Me.DataGridPrihEE.AutoGenerateColumns = False
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridPrihEE.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridPrihEE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridPrihEE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataDataGridViewTextBoxColumn2, Me.SummaDataGridViewTextBoxColumn3, Me.OpisanieDataGridViewTextBoxColumn1})
        Me.DataGridPrihEE.DataSource = Me.TPrihEEBindingSource
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridPrihEE.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridPrihEE.Location = New System.Drawing.Point(622, 289)
        Me.DataGridPrihEE.Name = "DataGridPrihEE"
        Me.DataGridPrihEE.ReadOnly = True
        Me.DataGridPrihEE.RowHeadersVisible = False
        Me.DataGridPrihEE.Size = New System.Drawing.Size(550, 225)
        Me.DataGridPrihEE.TabIndex = 55
        '
        'DataDataGridViewTextBoxColumn2
        '
        Me.DataDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataDataGridViewTextBoxColumn2.DataPropertyName = "Data"
        DataGridViewCellStyle35.Format = "d"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.DataDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataDataGridViewTextBoxColumn2.HeaderText = "Дата"
        Me.DataDataGridViewTextBoxColumn2.Name = "DataDataGridViewTextBoxColumn2"
        Me.DataDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataDataGridViewTextBoxColumn2.Width = 90
        '
        'SummaDataGridViewTextBoxColumn3
        '
        Me.SummaDataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SummaDataGridViewTextBoxColumn3.DataPropertyName = "Summa"
        DataGridViewCellStyle36.Format = "C2"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.SummaDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle36
        Me.SummaDataGridViewTextBoxColumn3.HeaderText = "Сумма"
        Me.SummaDataGridViewTextBoxColumn3.Name = "SummaDataGridViewTextBoxColumn3"
        Me.SummaDataGridViewTextBoxColumn3.ReadOnly = True
        Me.SummaDataGridViewTextBoxColumn3.Width = 90
        '
        'OpisanieDataGridViewTextBoxColumn1
        '
        Me.OpisanieDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OpisanieDataGridViewTextBoxColumn1.DataPropertyName = "Opisanie"
        Me.OpisanieDataGridViewTextBoxColumn1.HeaderText = "Назначение платежа"
        Me.OpisanieDataGridViewTextBoxColumn1.Name = "OpisanieDataGridViewTextBoxColumn1"
        Me.OpisanieDataGridViewTextBoxColumn1.ReadOnly = True
        Me.OpisanieDataGridViewTextBoxColumn1.Width = 127
        '
        'TPrihEEBindingSource
        '
        Me.TPrihEEBindingSource.DataMember = "TPrihEE"
        Me.TPrihEEBindingSource.DataSource = Me.SYTEVODataSet
        '
        'DataGridEE
        '
        Me.DataGridEE.AllowUserToAddRows = False
        Me.DataGridEE.AllowUserToDeleteRows = False
        Me.DataGridEE.AutoGenerateColumns = False
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridEE.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridEE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridEE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomUcDataGridViewTextBoxColumn2, Me.DataSnPokDataGridViewTextBoxColumn, Me.NacislenoDataGridViewTextBoxColumn, Me.KWDataGridViewTextBoxColumn, Me.KWdenDataGridViewTextBoxColumn, Me.KWnochDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn, Me.Poteri})
        Me.DataGridEE.DataSource = Me.UcetEEHozBindingSource
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridEE.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridEE.Location = New System.Drawing.Point(622, 23)
        Me.DataGridEE.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridEE.Name = "DataGridEE"
        Me.DataGridEE.ReadOnly = True
        Me.DataGridEE.RowHeadersVisible = False
        Me.DataGridEE.RowTemplate.Height = 24
        Me.DataGridEE.RowTemplate.ReadOnly = True
        Me.DataGridEE.Size = New System.Drawing.Size(600, 235)
        Me.DataGridEE.TabIndex = 54
        '
        'NomUcDataGridViewTextBoxColumn2
        '
        Me.NomUcDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.NomUcDataGridViewTextBoxColumn2.DataPropertyName = "NomUc"
        Me.NomUcDataGridViewTextBoxColumn2.HeaderText = "Участок"
        Me.NomUcDataGridViewTextBoxColumn2.Name = "NomUcDataGridViewTextBoxColumn2"
        Me.NomUcDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NomUcDataGridViewTextBoxColumn2.Width = 70
        '
        'DataSnPokDataGridViewTextBoxColumn
        '
        Me.DataSnPokDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataSnPokDataGridViewTextBoxColumn.DataPropertyName = "DataSnPok"
        DataGridViewCellStyle39.Format = "d"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.DataSnPokDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataSnPokDataGridViewTextBoxColumn.HeaderText = "Дата снятия показаний"
        Me.DataSnPokDataGridViewTextBoxColumn.Name = "DataSnPokDataGridViewTextBoxColumn"
        Me.DataSnPokDataGridViewTextBoxColumn.ReadOnly = True
        Me.DataSnPokDataGridViewTextBoxColumn.Width = 100
        '
        'NacislenoDataGridViewTextBoxColumn
        '
        Me.NacislenoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.NacislenoDataGridViewTextBoxColumn.DataPropertyName = "Nacisleno"
        DataGridViewCellStyle40.Format = "C2"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.NacislenoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle40
        Me.NacislenoDataGridViewTextBoxColumn.HeaderText = "Начислено"
        Me.NacislenoDataGridViewTextBoxColumn.Name = "NacislenoDataGridViewTextBoxColumn"
        Me.NacislenoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NacislenoDataGridViewTextBoxColumn.Width = 90
        '
        'KWDataGridViewTextBoxColumn
        '
        Me.KWDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.KWDataGridViewTextBoxColumn.DataPropertyName = "KW"
        DataGridViewCellStyle41.Format = "N2"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.KWDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle41
        Me.KWDataGridViewTextBoxColumn.HeaderText = "Однотариф. кВт*ч"
        Me.KWDataGridViewTextBoxColumn.Name = "KWDataGridViewTextBoxColumn"
        Me.KWDataGridViewTextBoxColumn.ReadOnly = True
        Me.KWDataGridViewTextBoxColumn.Width = 80
        '
        'KWdenDataGridViewTextBoxColumn
        '
        Me.KWdenDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.KWdenDataGridViewTextBoxColumn.DataPropertyName = "KWden"
        DataGridViewCellStyle42.Format = "N2"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.KWdenDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle42
        Me.KWdenDataGridViewTextBoxColumn.HeaderText = "День (Т1) кВт*ч"
        Me.KWdenDataGridViewTextBoxColumn.Name = "KWdenDataGridViewTextBoxColumn"
        Me.KWdenDataGridViewTextBoxColumn.ReadOnly = True
        Me.KWdenDataGridViewTextBoxColumn.Width = 80
        '
        'KWnochDataGridViewTextBoxColumn
        '
        Me.KWnochDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.KWnochDataGridViewTextBoxColumn.DataPropertyName = "KWnoch"
        DataGridViewCellStyle43.Format = "N2"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.KWnochDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle43
        Me.KWnochDataGridViewTextBoxColumn.HeaderText = "Ночь (Т2) кВт*ч"
        Me.KWnochDataGridViewTextBoxColumn.Name = "KWnochDataGridViewTextBoxColumn"
        Me.KWnochDataGridViewTextBoxColumn.ReadOnly = True
        Me.KWnochDataGridViewTextBoxColumn.Width = 80
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'Poteri
        '
        Me.Poteri.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Poteri.DataPropertyName = "Poteri"
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.Poteri.DefaultCellStyle = DataGridViewCellStyle44
        Me.Poteri.HeaderText = "Потери кВт*ч"
        Me.Poteri.Name = "Poteri"
        Me.Poteri.ReadOnly = True
        Me.Poteri.Width = 80
        '
        'UcetEEHozBindingSource
        '
        Me.UcetEEHozBindingSource.DataMember = "UcetEEHoz"
        Me.UcetEEHozBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Okruglen
        '
        Me.Okruglen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Okruglen.Location = New System.Drawing.Point(14, 372)
        Me.Okruglen.Margin = New System.Windows.Forms.Padding(2)
        Me.Okruglen.Name = "Okruglen"
        Me.Okruglen.Size = New System.Drawing.Size(148, 55)
        Me.Okruglen.TabIndex = 53
        Me.Okruglen.Text = "Применить округление показаний"
        Me.Okruglen.UseVisualStyleBackColor = True
        Me.Okruglen.Visible = False
        '
        'CheckOkrugl
        '
        Me.CheckOkrugl.AutoSize = True
        Me.CheckOkrugl.Location = New System.Drawing.Point(209, 392)
        Me.CheckOkrugl.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckOkrugl.Name = "CheckOkrugl"
        Me.CheckOkrugl.Size = New System.Drawing.Size(126, 17)
        Me.CheckOkrugl.TabIndex = 52
        Me.CheckOkrugl.Text = "Округление оплаты"
        Me.CheckOkrugl.UseVisualStyleBackColor = True
        Me.CheckOkrugl.Visible = False
        '
        'VnestiPok
        '
        Me.VnestiPok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.VnestiPok.Location = New System.Drawing.Point(187, 425)
        Me.VnestiPok.Margin = New System.Windows.Forms.Padding(2)
        Me.VnestiPok.Name = "VnestiPok"
        Me.VnestiPok.Size = New System.Drawing.Size(148, 52)
        Me.VnestiPok.TabIndex = 51
        Me.VnestiPok.Text = "Запомнить показания"
        Me.VnestiPok.UseVisualStyleBackColor = True
        Me.VnestiPok.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(249, 24)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 50
        Me.Label38.Text = "Тариф"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(315, 339)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(112, 13)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "Начислено за месяц"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(460, 215)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 13)
        Me.Label36.TabIndex = 48
        Me.Label36.Text = "Начислено"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(264, 215)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 13)
        Me.Label35.TabIndex = 47
        Me.Label35.Text = "Текущий тариф"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(100, 215)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 13)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "Расход ЭЭ"
        '
        'Predupr
        '
        Me.Predupr.AutoSize = True
        Me.Predupr.Location = New System.Drawing.Point(385, 59)
        Me.Predupr.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Predupr.Name = "Predupr"
        Me.Predupr.Size = New System.Drawing.Size(164, 13)
        Me.Predupr.TabIndex = 45
        Me.Predupr.Text = "Занесение текущих показаний"
        '
        'NacislenoEE
        '
        Me.NacislenoEE.Location = New System.Drawing.Point(438, 336)
        Me.NacislenoEE.Margin = New System.Windows.Forms.Padding(2)
        Me.NacislenoEE.Name = "NacislenoEE"
        Me.NacislenoEE.ReadOnly = True
        Me.NacislenoEE.Size = New System.Drawing.Size(100, 20)
        Me.NacislenoEE.TabIndex = 44
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(542, 303)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 13)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "Руб."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(542, 273)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 13)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "Руб."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(542, 243)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 13)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "Руб."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(354, 303)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 40
        Me.Label28.Text = "Руб/кВт*ч"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(354, 273)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 13)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "Руб/кВт*ч"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(354, 243)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 13)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "Руб/кВт*ч"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(197, 303)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "кВт*ч"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(197, 273)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "кВт*ч"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(197, 243)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "кВт*ч"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(492, 182)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 13)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "кВт*ч"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(492, 152)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 13)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "кВт*ч"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(492, 122)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "кВт*ч"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(197, 182)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "кВт*ч"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(197, 152)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "кВт*ч"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(197, 122)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 13)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "кВт*ч"
        '
        'Nacisl2n
        '
        Me.Nacisl2n.Location = New System.Drawing.Point(438, 300)
        Me.Nacisl2n.Margin = New System.Windows.Forms.Padding(2)
        Me.Nacisl2n.Name = "Nacisl2n"
        Me.Nacisl2n.ReadOnly = True
        Me.Nacisl2n.Size = New System.Drawing.Size(100, 20)
        Me.Nacisl2n.TabIndex = 28
        '
        'Nacisl2d
        '
        Me.Nacisl2d.Location = New System.Drawing.Point(438, 270)
        Me.Nacisl2d.Margin = New System.Windows.Forms.Padding(2)
        Me.Nacisl2d.Name = "Nacisl2d"
        Me.Nacisl2d.ReadOnly = True
        Me.Nacisl2d.Size = New System.Drawing.Size(100, 20)
        Me.Nacisl2d.TabIndex = 27
        '
        'Nacisl1
        '
        Me.Nacisl1.Location = New System.Drawing.Point(438, 240)
        Me.Nacisl1.Margin = New System.Windows.Forms.Padding(2)
        Me.Nacisl1.Name = "Nacisl1"
        Me.Nacisl1.ReadOnly = True
        Me.Nacisl1.Size = New System.Drawing.Size(100, 20)
        Me.Nacisl1.TabIndex = 26
        '
        'TekTar2n
        '
        Me.TekTar2n.Location = New System.Drawing.Point(250, 300)
        Me.TekTar2n.Margin = New System.Windows.Forms.Padding(2)
        Me.TekTar2n.Name = "TekTar2n"
        Me.TekTar2n.ReadOnly = True
        Me.TekTar2n.Size = New System.Drawing.Size(100, 20)
        Me.TekTar2n.TabIndex = 25
        '
        'TekTar2d
        '
        Me.TekTar2d.Location = New System.Drawing.Point(250, 270)
        Me.TekTar2d.Margin = New System.Windows.Forms.Padding(2)
        Me.TekTar2d.Name = "TekTar2d"
        Me.TekTar2d.ReadOnly = True
        Me.TekTar2d.Size = New System.Drawing.Size(100, 20)
        Me.TekTar2d.TabIndex = 24
        '
        'TekTar1
        '
        Me.TekTar1.Location = New System.Drawing.Point(250, 240)
        Me.TekTar1.Margin = New System.Windows.Forms.Padding(2)
        Me.TekTar1.Name = "TekTar1"
        Me.TekTar1.ReadOnly = True
        Me.TekTar1.Size = New System.Drawing.Size(100, 20)
        Me.TekTar1.TabIndex = 23
        '
        'RashodEE2n
        '
        Me.RashodEE2n.Location = New System.Drawing.Point(93, 300)
        Me.RashodEE2n.Margin = New System.Windows.Forms.Padding(2)
        Me.RashodEE2n.Name = "RashodEE2n"
        Me.RashodEE2n.ReadOnly = True
        Me.RashodEE2n.Size = New System.Drawing.Size(100, 20)
        Me.RashodEE2n.TabIndex = 22
        '
        'RashodEE2d
        '
        Me.RashodEE2d.Location = New System.Drawing.Point(93, 270)
        Me.RashodEE2d.Margin = New System.Windows.Forms.Padding(2)
        Me.RashodEE2d.Name = "RashodEE2d"
        Me.RashodEE2d.ReadOnly = True
        Me.RashodEE2d.Size = New System.Drawing.Size(100, 20)
        Me.RashodEE2d.TabIndex = 21
        '
        'RashodEE1
        '
        Me.RashodEE1.Location = New System.Drawing.Point(93, 240)
        Me.RashodEE1.Margin = New System.Windows.Forms.Padding(2)
        Me.RashodEE1.Name = "RashodEE1"
        Me.RashodEE1.ReadOnly = True
        Me.RashodEE1.Size = New System.Drawing.Size(100, 20)
        Me.RashodEE1.TabIndex = 20
        '
        'NastKWTDN
        '
        Me.NastKWTDN.Location = New System.Drawing.Point(388, 178)
        Me.NastKWTDN.Margin = New System.Windows.Forms.Padding(2)
        Me.NastKWTDN.Name = "NastKWTDN"
        Me.NastKWTDN.Size = New System.Drawing.Size(100, 20)
        Me.NastKWTDN.TabIndex = 19
        '
        'NastKWTDD
        '
        Me.NastKWTDD.Location = New System.Drawing.Point(388, 148)
        Me.NastKWTDD.Margin = New System.Windows.Forms.Padding(2)
        Me.NastKWTDD.Name = "NastKWTDD"
        Me.NastKWTDD.Size = New System.Drawing.Size(100, 20)
        Me.NastKWTDD.TabIndex = 18
        '
        'NastKWTO
        '
        Me.NastKWTO.Location = New System.Drawing.Point(388, 118)
        Me.NastKWTO.Margin = New System.Windows.Forms.Padding(2)
        Me.NastKWTO.Name = "NastKWTO"
        Me.NastKWTO.Size = New System.Drawing.Size(100, 20)
        Me.NastKWTO.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 303)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Ночь (Т2)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 273)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "День (Т1)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 243)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Однотарифный"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 182)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Ночь (Т2)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 152)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "День (Т1)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 122)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Однотарифный"
        '
        'ProshKWTDN
        '
        Me.ProshKWTDN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UcetEEBindingSource, "KWnoch", True))
        Me.ProshKWTDN.Location = New System.Drawing.Point(93, 178)
        Me.ProshKWTDN.Margin = New System.Windows.Forms.Padding(2)
        Me.ProshKWTDN.Name = "ProshKWTDN"
        Me.ProshKWTDN.ReadOnly = True
        Me.ProshKWTDN.Size = New System.Drawing.Size(100, 20)
        Me.ProshKWTDN.TabIndex = 10
        '
        'UcetEEBindingSource
        '
        Me.UcetEEBindingSource.DataMember = "UcetEE"
        Me.UcetEEBindingSource.DataSource = Me.SYTEVODataSet
        '
        'ProshKWTDD
        '
        Me.ProshKWTDD.Location = New System.Drawing.Point(93, 148)
        Me.ProshKWTDD.Margin = New System.Windows.Forms.Padding(2)
        Me.ProshKWTDD.Name = "ProshKWTDD"
        Me.ProshKWTDD.ReadOnly = True
        Me.ProshKWTDD.Size = New System.Drawing.Size(100, 20)
        Me.ProshKWTDD.TabIndex = 9
        '
        'ProshKWTO
        '
        Me.ProshKWTO.Location = New System.Drawing.Point(93, 118)
        Me.ProshKWTO.Margin = New System.Windows.Forms.Padding(2)
        Me.ProshKWTO.Name = "ProshKWTO"
        Me.ProshKWTO.ReadOnly = True
        Me.ProshKWTO.Size = New System.Drawing.Size(100, 20)
        Me.ProshKWTO.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 182)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Ночь (Т2)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 152)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "День (Т1)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 122)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Однотарифный"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(90, 59)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Прошлые показания на дату"
        '
        'ProshData
        '
        Me.ProshData.Location = New System.Drawing.Point(93, 75)
        Me.ProshData.Margin = New System.Windows.Forms.Padding(2)
        Me.ProshData.Name = "ProshData"
        Me.ProshData.ReadOnly = True
        Me.ProshData.Size = New System.Drawing.Size(120, 20)
        Me.ProshData.TabIndex = 3
        '
        'Tarif
        '
        Me.Tarif.Location = New System.Drawing.Point(292, 21)
        Me.Tarif.Margin = New System.Windows.Forms.Padding(2)
        Me.Tarif.Name = "Tarif"
        Me.Tarif.ReadOnly = True
        Me.Tarif.Size = New System.Drawing.Size(285, 20)
        Me.Tarif.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(31, 24)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Участок"
        '
        'NomUc
        '
        Me.NomUc.DataSource = Me.UcastkiHozEEFuBindingSource
        Me.NomUc.DisplayMember = "NomUc"
        Me.NomUc.FormattingEnabled = True
        Me.NomUc.Location = New System.Drawing.Point(93, 21)
        Me.NomUc.Margin = New System.Windows.Forms.Padding(2)
        Me.NomUc.Name = "NomUc"
        Me.NomUc.Size = New System.Drawing.Size(105, 21)
        Me.NomUc.TabIndex = 0
        Me.NomUc.ValueMember = "NomUc"
        '
        'UcastkiHozEEFuBindingSource
        '
        Me.UcastkiHozEEFuBindingSource.DataMember = "UcastkiHozEEFu"
        Me.UcastkiHozEEFuBindingSource.DataSource = Me.SYTEVODataSet
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.Add(Me.OperEEUcVm)
        Me.TabPage9.Controls.Add(Me.Label73)
        Me.TabPage9.Controls.Add(Me.Label72)
        Me.TabPage9.Controls.Add(Me.OperPoter)
        Me.TabPage9.Controls.Add(Me.OperEEUc)
        Me.TabPage9.Controls.Add(Me.Label71)
        Me.TabPage9.Controls.Add(Me.NomUcEE)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage9.Size = New System.Drawing.Size(1232, 700)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Начисления и оплаты ЭЭ"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'OperEEUcVm
        '
        Me.OperEEUcVm.AllowUserToAddRows = False
        Me.OperEEUcVm.AllowUserToDeleteRows = False
        Me.OperEEUcVm.AutoGenerateColumns = False
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OperEEUcVm.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.OperEEUcVm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OperEEUcVm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.OperEEUcVm.DataSource = Me.OperEEUcAllNIBindingSource
        Me.OperEEUcVm.Location = New System.Drawing.Point(8, 62)
        Me.OperEEUcVm.Name = "OperEEUcVm"
        Me.OperEEUcVm.ReadOnly = True
        Me.OperEEUcVm.RowHeadersVisible = False
        Me.OperEEUcVm.Size = New System.Drawing.Size(1281, 628)
        Me.OperEEUcVm.TabIndex = 8
        Me.OperEEUcVm.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "NomUc"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Участок"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Data"
        DataGridViewCellStyle46.Format = "d"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn4.HeaderText = "Дата"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OperS"
        Me.DataGridViewTextBoxColumn5.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Действие (сумма)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Dolg"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn6.HeaderText = "Задолженность на дату"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Perepl"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn7.HeaderText = "Переплата на дату"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PrDog"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Пр. договор"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 86
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TA"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn9.HeaderText = "Однотарифный показания"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "dTA"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn10.HeaderText = "Однотарифный расход"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "T1"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn11.HeaderText = "День (Т1) показания"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "dT1"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn12.HeaderText = "День (Т1) расход"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "T2"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn13.HeaderText = "Ночь (Т2) показания"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "dT2"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridViewTextBoxColumn14.HeaderText = "Ночь (Т2) расход"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Tarif"
        Me.DataGridViewTextBoxColumn15.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn15.HeaderText = "Тариф"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'OperEEUcAllNIBindingSource
        '
        Me.OperEEUcAllNIBindingSource.DataMember = "OperEEUcAllNI"
        Me.OperEEUcAllNIBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.Location = New System.Drawing.Point(8, 437)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(274, 15)
        Me.Label73.TabIndex = 7
        Me.Label73.Text = "Начисления и оплаты потерь электроэнергии"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.Location = New System.Drawing.Point(320, 28)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(229, 15)
        Me.Label72.TabIndex = 6
        Me.Label72.Text = "Начисления и оплаты электроэнергии"
        '
        'OperPoter
        '
        Me.OperPoter.AllowUserToAddRows = False
        Me.OperPoter.AllowUserToDeleteRows = False
        Me.OperPoter.AutoGenerateColumns = False
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OperPoter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle55
        Me.OperPoter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OperPoter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomUcDataGridViewTextBoxColumn4, Me.DataDataGridViewTextBoxColumn4, Me.OperDataGridViewTextBoxColumn, Me.PrDogDataGridViewTextBoxColumn1, Me.ProcPotDataGridViewTextBoxColumn, Me.SummaPotDataGridViewTextBoxColumn, Me.DolgDataGridViewTextBoxColumn1, Me.PereplDataGridViewTextBoxColumn1})
        Me.OperPoter.DataSource = Me.OperPotNIBindingSource
        Me.OperPoter.Location = New System.Drawing.Point(8, 455)
        Me.OperPoter.Name = "OperPoter"
        Me.OperPoter.ReadOnly = True
        Me.OperPoter.RowHeadersVisible = False
        Me.OperPoter.Size = New System.Drawing.Size(1281, 235)
        Me.OperPoter.TabIndex = 5
        '
        'NomUcDataGridViewTextBoxColumn4
        '
        Me.NomUcDataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomUcDataGridViewTextBoxColumn4.DataPropertyName = "NomUc"
        Me.NomUcDataGridViewTextBoxColumn4.HeaderText = "Участок"
        Me.NomUcDataGridViewTextBoxColumn4.Name = "NomUcDataGridViewTextBoxColumn4"
        Me.NomUcDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataDataGridViewTextBoxColumn4
        '
        Me.DataDataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataDataGridViewTextBoxColumn4.DataPropertyName = "Data"
        DataGridViewCellStyle56.Format = "d"
        DataGridViewCellStyle56.NullValue = Nothing
        Me.DataDataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataDataGridViewTextBoxColumn4.HeaderText = "Дата"
        Me.DataDataGridViewTextBoxColumn4.Name = "DataDataGridViewTextBoxColumn4"
        Me.DataDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'OperDataGridViewTextBoxColumn
        '
        Me.OperDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OperDataGridViewTextBoxColumn.DataPropertyName = "Oper"
        Me.OperDataGridViewTextBoxColumn.FillWeight = 200.0!
        Me.OperDataGridViewTextBoxColumn.HeaderText = "Действие"
        Me.OperDataGridViewTextBoxColumn.Name = "OperDataGridViewTextBoxColumn"
        Me.OperDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrDogDataGridViewTextBoxColumn1
        '
        Me.PrDogDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PrDogDataGridViewTextBoxColumn1.DataPropertyName = "PrDog"
        Me.PrDogDataGridViewTextBoxColumn1.HeaderText = "Пр. договор"
        Me.PrDogDataGridViewTextBoxColumn1.Name = "PrDogDataGridViewTextBoxColumn1"
        Me.PrDogDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PrDogDataGridViewTextBoxColumn1.Width = 86
        '
        'ProcPotDataGridViewTextBoxColumn
        '
        Me.ProcPotDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProcPotDataGridViewTextBoxColumn.DataPropertyName = "ProcPot"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ProcPotDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle57
        Me.ProcPotDataGridViewTextBoxColumn.HeaderText = "Процент потерь"
        Me.ProcPotDataGridViewTextBoxColumn.Name = "ProcPotDataGridViewTextBoxColumn"
        Me.ProcPotDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SummaPotDataGridViewTextBoxColumn
        '
        Me.SummaPotDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SummaPotDataGridViewTextBoxColumn.DataPropertyName = "SummaPot"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SummaPotDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle58
        Me.SummaPotDataGridViewTextBoxColumn.HeaderText = "Сумма потерь"
        Me.SummaPotDataGridViewTextBoxColumn.Name = "SummaPotDataGridViewTextBoxColumn"
        Me.SummaPotDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DolgDataGridViewTextBoxColumn1
        '
        Me.DolgDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DolgDataGridViewTextBoxColumn1.DataPropertyName = "Dolg"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DolgDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle59
        Me.DolgDataGridViewTextBoxColumn1.HeaderText = "Задолженность на дату"
        Me.DolgDataGridViewTextBoxColumn1.Name = "DolgDataGridViewTextBoxColumn1"
        Me.DolgDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PereplDataGridViewTextBoxColumn1
        '
        Me.PereplDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PereplDataGridViewTextBoxColumn1.DataPropertyName = "Perepl"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PereplDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle60
        Me.PereplDataGridViewTextBoxColumn1.HeaderText = "Переплата на дату"
        Me.PereplDataGridViewTextBoxColumn1.Name = "PereplDataGridViewTextBoxColumn1"
        Me.PereplDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'OperPotNIBindingSource
        '
    End Sub

End Class
