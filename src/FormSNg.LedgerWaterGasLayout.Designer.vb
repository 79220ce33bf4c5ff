Partial Class FormSNg
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        OperPotNIBindingSource.DataMember = "OperPotNI"
        OperPotNIBindingSource.DataSource = Me.SYTEVODataSet
        OperEEUc.AllowUserToAddRows = False
        OperEEUc.AllowUserToDeleteRows = False
        OperEEUc.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        OperEEUc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        OperEEUc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        OperEEUc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomUcDataGridViewTextBoxColumn1, Me.DataDataGridViewTextBoxColumn, Me.OperSDataGridViewTextBoxColumn, Me.DolgDataGridViewTextBoxColumn, Me.PereplDataGridViewTextBoxColumn, Me.PrDogDataGridViewTextBoxColumn, Me.TADataGridViewTextBoxColumn, Me.DTADataGridViewTextBoxColumn, Me.T1DataGridViewTextBoxColumn, Me.DT1DataGridViewTextBoxColumn, Me.T2DataGridViewTextBoxColumn, Me.DT2DataGridViewTextBoxColumn, Me.TarifDataGridViewTextBoxColumn1})
        OperEEUc.DataSource = Me.OperEEUcNIBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        OperEEUc.DefaultCellStyle = DataGridViewCellStyle2
        OperEEUc.Location = New System.Drawing.Point(8, 62)
        OperEEUc.Name = "OperEEUc"
        OperEEUc.ReadOnly = True
        OperEEUc.RowHeadersVisible = False
        OperEEUc.Size = New System.Drawing.Size(1281, 365)
        OperEEUc.TabIndex = 4
        Me.NomUcDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomUcDataGridViewTextBoxColumn1.DataPropertyName = "NomUc"
        Me.NomUcDataGridViewTextBoxColumn1.HeaderText = "Участок"
        Me.NomUcDataGridViewTextBoxColumn1.Name = "NomUcDataGridViewTextBoxColumn1"
        Me.NomUcDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "Data"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataDataGridViewTextBoxColumn.HeaderText = "Дата"
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ReadOnly = True
        Me.OperSDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OperSDataGridViewTextBoxColumn.DataPropertyName = "OperS"
        Me.OperSDataGridViewTextBoxColumn.FillWeight = 200.0!
        Me.OperSDataGridViewTextBoxColumn.HeaderText = "Действие (сумма)"
        Me.OperSDataGridViewTextBoxColumn.Name = "OperSDataGridViewTextBoxColumn"
        Me.OperSDataGridViewTextBoxColumn.ReadOnly = True
        Me.DolgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DolgDataGridViewTextBoxColumn.DataPropertyName = "Dolg"
        Me.DolgDataGridViewTextBoxColumn.HeaderText = "Задолженность на дату"
        Me.DolgDataGridViewTextBoxColumn.Name = "DolgDataGridViewTextBoxColumn"
        Me.DolgDataGridViewTextBoxColumn.ReadOnly = True
        Me.PereplDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PereplDataGridViewTextBoxColumn.DataPropertyName = "Perepl"
        Me.PereplDataGridViewTextBoxColumn.HeaderText = "Переплата на дату"
        Me.PereplDataGridViewTextBoxColumn.Name = "PereplDataGridViewTextBoxColumn"
        Me.PereplDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrDogDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.PrDogDataGridViewTextBoxColumn.DataPropertyName = "PrDog"
        Me.PrDogDataGridViewTextBoxColumn.HeaderText = "Пр. договор"
        Me.PrDogDataGridViewTextBoxColumn.Name = "PrDogDataGridViewTextBoxColumn"
        Me.PrDogDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrDogDataGridViewTextBoxColumn.Width = 86
        Me.TADataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TADataGridViewTextBoxColumn.DataPropertyName = "TA"
        Me.TADataGridViewTextBoxColumn.HeaderText = "Однотарифный показания"
        Me.TADataGridViewTextBoxColumn.Name = "TADataGridViewTextBoxColumn"
        Me.TADataGridViewTextBoxColumn.ReadOnly = True
        Me.DTADataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DTADataGridViewTextBoxColumn.DataPropertyName = "dTA"
        Me.DTADataGridViewTextBoxColumn.HeaderText = "Однотарифный расход"
        Me.DTADataGridViewTextBoxColumn.Name = "DTADataGridViewTextBoxColumn"
        Me.DTADataGridViewTextBoxColumn.ReadOnly = True
        Me.T1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.T1DataGridViewTextBoxColumn.DataPropertyName = "T1"
        Me.T1DataGridViewTextBoxColumn.HeaderText = "День (Т1) показания"
        Me.T1DataGridViewTextBoxColumn.Name = "T1DataGridViewTextBoxColumn"
        Me.T1DataGridViewTextBoxColumn.ReadOnly = True
        Me.DT1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DT1DataGridViewTextBoxColumn.DataPropertyName = "dT1"
        Me.DT1DataGridViewTextBoxColumn.HeaderText = "День (Т1) расход"
        Me.DT1DataGridViewTextBoxColumn.Name = "DT1DataGridViewTextBoxColumn"
        Me.DT1DataGridViewTextBoxColumn.ReadOnly = True
        Me.T2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.T2DataGridViewTextBoxColumn.DataPropertyName = "T2"
        Me.T2DataGridViewTextBoxColumn.HeaderText = "Ночь (Т2) показания"
        Me.T2DataGridViewTextBoxColumn.Name = "T2DataGridViewTextBoxColumn"
        Me.T2DataGridViewTextBoxColumn.ReadOnly = True
        Me.DT2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DT2DataGridViewTextBoxColumn.DataPropertyName = "dT2"
        Me.DT2DataGridViewTextBoxColumn.HeaderText = "Ночь (Т2) расход"
        Me.DT2DataGridViewTextBoxColumn.Name = "DT2DataGridViewTextBoxColumn"
        Me.DT2DataGridViewTextBoxColumn.ReadOnly = True
        Me.TarifDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TarifDataGridViewTextBoxColumn1.DataPropertyName = "Tarif"
        Me.TarifDataGridViewTextBoxColumn1.FillWeight = 150.0!
        Me.TarifDataGridViewTextBoxColumn1.HeaderText = "Тариф"
        Me.TarifDataGridViewTextBoxColumn1.Name = "TarifDataGridViewTextBoxColumn1"
        Me.TarifDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'OperEEUcNIBindingSource
        '
        Me.OperEEUcNIBindingSource.DataMember = "OperEEUcNI"
        Me.OperEEUcNIBindingSource.DataSource = Me.SYTEVODataSet3
        '
        'SYTEVODataSet3
        '
        Me.SYTEVODataSet3.DataSetName = "SYTEVODataSet"
        Me.SYTEVODataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Label71.Location = New System.Drawing.Point(58, 26)
        Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(54, 15)
        Label71.TabIndex = 3
        Label71.Text = "Участок"
        '
        'NomUcEE
        '
        NomUcEE.DataSource = Me.UcastkiHozEEFuBindingSource
        NomUcEE.DisplayMember = "NomUc"
        NomUcEE.FormattingEnabled = True
        NomUcEE.Location = New System.Drawing.Point(147, 25)
        NomUcEE.Margin = New System.Windows.Forms.Padding(2)
        NomUcEE.Name = "NomUcEE"
        NomUcEE.Size = New System.Drawing.Size(138, 21)
        NomUcEE.TabIndex = 2
        NomUcEE.ValueMember = "NomUc"
        '
        'TabPage6
        '
        TabPage6.AutoScroll = True
        TabPage6.Controls.Add(PictureW)
        TabPage6.Controls.Add(Label70)
        TabPage6.Controls.Add(CheckRs1)
        TabPage6.Controls.Add(BKvitanW)
        TabPage6.Controls.Add(DolgPereplW)
        TabPage6.Controls.Add(Label49)
        TabPage6.Controls.Add(Label69)
        TabPage6.Controls.Add(DataGridPrihW)
        TabPage6.Controls.Add(DataGridW)
        TabPage6.Controls.Add(ProshDataW)
        TabPage6.Controls.Add(OkruglenW)
        TabPage6.Controls.Add(CheckOkruglW)
        TabPage6.Controls.Add(VnestiPokW)
        TabPage6.Controls.Add(Label44)
        TabPage6.Controls.Add(Label45)
        TabPage6.Controls.Add(Label46)
        TabPage6.Controls.Add(Label47)
        TabPage6.Controls.Add(Label48)
        TabPage6.Controls.Add(PreduprW)
        TabPage6.Controls.Add(NacislenoW)
        TabPage6.Controls.Add(Label50)
        TabPage6.Controls.Add(Label51)
        TabPage6.Controls.Add(Label52)
        TabPage6.Controls.Add(Label53)
        TabPage6.Controls.Add(Label54)
        TabPage6.Controls.Add(Label55)
        TabPage6.Controls.Add(Label56)
        TabPage6.Controls.Add(Label57)
        TabPage6.Controls.Add(Label58)
        TabPage6.Controls.Add(Label59)
        TabPage6.Controls.Add(NacislHot)
        TabPage6.Controls.Add(NacislCool)
        TabPage6.Controls.Add(TekTarHot)
        TabPage6.Controls.Add(TekTarCool)
        TabPage6.Controls.Add(RashodHot)
        TabPage6.Controls.Add(RashodCool)
        TabPage6.Controls.Add(NastHot)
        TabPage6.Controls.Add(NastCool)
        TabPage6.Controls.Add(Label60)
        TabPage6.Controls.Add(Label61)
        TabPage6.Controls.Add(Label62)
        TabPage6.Controls.Add(Label63)
        TabPage6.Controls.Add(ProshHot)
        TabPage6.Controls.Add(ProshCool)
        TabPage6.Controls.Add(Label64)
        TabPage6.Controls.Add(Label65)
        TabPage6.Controls.Add(Label66)
        TabPage6.Controls.Add(TarifW)
        TabPage6.Controls.Add(Label67)
        TabPage6.Controls.Add(NomUcW)
        TabPage6.Location = New System.Drawing.Point(4, 22)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New System.Windows.Forms.Padding(3)
        TabPage6.Size = New System.Drawing.Size(1232, 700)
        TabPage6.TabIndex = 5
        TabPage6.Text = "Вода"
        TabPage6.UseVisualStyleBackColor = True
        '
        'PictureW
        '
        PictureW.Location = New System.Drawing.Point(315, 501)
        PictureW.Name = "PictureW"
        PictureW.Size = New System.Drawing.Size(198, 198)
        PictureW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        PictureW.TabIndex = 228
        PictureW.TabStop = False
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(22, 514)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(106, 13)
        Label70.TabIndex = 227
        Label70.Text = "На расчетный счет:"
        Label70.Visible = False
        '
        'CheckRs1
        '
        CheckRs1.DataSource = Me.RScBindingSource
        CheckRs1.DisplayMember = "Naz"
        CheckRs1.FormattingEnabled = True
        CheckRs1.Location = New System.Drawing.Point(144, 512)
        CheckRs1.Name = "CheckRs1"
        CheckRs1.Size = New System.Drawing.Size(121, 21)
        CheckRs1.TabIndex = 226
        CheckRs1.ValueMember = "ID"
        CheckRs1.Visible = False
        '
        'BKvitanW
        '
        BKvitanW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        BKvitanW.Location = New System.Drawing.Point(117, 566)
        BKvitanW.Margin = New System.Windows.Forms.Padding(2)
        BKvitanW.Name = "BKvitanW"
        BKvitanW.Size = New System.Drawing.Size(148, 52)
        BKvitanW.TabIndex = 225
        BKvitanW.Text = "Квитанция на оплату"
        BKvitanW.UseVisualStyleBackColor = True
        '
        'DolgPereplW
        '
        DolgPereplW.AllowUserToAddRows = False
        DolgPereplW.AllowUserToDeleteRows = False
        DolgPereplW.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DolgPereplW.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        DolgPereplW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DolgPereplW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.УчастокDataGridViewTextBoxColumn1, Me.ДолгпоВодеDataGridViewTextBoxColumn, Me.ПереплатаповодеDataGridViewTextBoxColumn})
        DolgPereplW.DataSource = Me.DolgiUcWBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DolgPereplW.DefaultCellStyle = DataGridViewCellStyle5
        DolgPereplW.Location = New System.Drawing.Point(626, 566)
        DolgPereplW.Name = "DolgPereplW"
        DolgPereplW.ReadOnly = True
        DolgPereplW.RowHeadersVisible = False
        DolgPereplW.Size = New System.Drawing.Size(408, 105)
        DolgPereplW.TabIndex = 224
        '
        'УчастокDataGridViewTextBoxColumn1
        '
        Me.УчастокDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.УчастокDataGridViewTextBoxColumn1.DataPropertyName = "Участок"
        Me.УчастокDataGridViewTextBoxColumn1.HeaderText = "Участок"
        Me.УчастокDataGridViewTextBoxColumn1.Name = "УчастокDataGridViewTextBoxColumn1"
        Me.УчастокDataGridViewTextBoxColumn1.ReadOnly = True
        Me.УчастокDataGridViewTextBoxColumn1.Width = 90
        '
        'ДолгпоВодеDataGridViewTextBoxColumn
        '
        Me.ДолгпоВодеDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ДолгпоВодеDataGridViewTextBoxColumn.DataPropertyName = "Долг_по_Воде"
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.ДолгпоВодеDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ДолгпоВодеDataGridViewTextBoxColumn.FillWeight = 110.0!
        Me.ДолгпоВодеDataGridViewTextBoxColumn.HeaderText = "Долг"
        Me.ДолгпоВодеDataGridViewTextBoxColumn.Name = "ДолгпоВодеDataGridViewTextBoxColumn"
        Me.ДолгпоВодеDataGridViewTextBoxColumn.ReadOnly = True
        Me.ДолгпоВодеDataGridViewTextBoxColumn.Width = 110
        '
        'ПереплатаповодеDataGridViewTextBoxColumn
        '
        Me.ПереплатаповодеDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ПереплатаповодеDataGridViewTextBoxColumn.DataPropertyName = "Переплата_по_воде"
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.ПереплатаповодеDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.ПереплатаповодеDataGridViewTextBoxColumn.HeaderText = "Переплата"
        Me.ПереплатаповодеDataGridViewTextBoxColumn.Name = "ПереплатаповодеDataGridViewTextBoxColumn"
        Me.ПереплатаповодеDataGridViewTextBoxColumn.ReadOnly = True
        Me.ПереплатаповодеDataGridViewTextBoxColumn.Width = 110
        '
        'DolgiUcWBindingSource
        '
        Me.DolgiUcWBindingSource.DataMember = "DolgiUcW"
        Me.DolgiUcWBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Label49.Location = New System.Drawing.Point(623, 272)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(164, 15)
        Label49.TabIndex = 223
        Label49.Text = "Оплата потребления воды"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Label69.Location = New System.Drawing.Point(623, 4)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(176, 15)
        Label69.TabIndex = 222
        Label69.Text = "Снятие показаний счетчиков"
        '
        'DataGridPrihW
        '
        DataGridPrihW.AllowUserToAddRows = False
        DataGridPrihW.AllowUserToDeleteRows = False
        DataGridPrihW.AutoGenerateColumns = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridPrihW.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        DataGridPrihW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridPrihW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataDataGridViewTextBoxColumn3, Me.SummaDataGridViewTextBoxColumn4, Me.OpisanieDataGridViewTextBoxColumn2})
        DataGridPrihW.DataSource = Me.TPrihWBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridPrihW.DefaultCellStyle = DataGridViewCellStyle9
        DataGridPrihW.Location = New System.Drawing.Point(622, 289)
        DataGridPrihW.Name = "DataGridPrihW"
        DataGridPrihW.ReadOnly = True
        DataGridPrihW.RowHeadersVisible = False
        DataGridPrihW.Size = New System.Drawing.Size(550, 225)
        DataGridPrihW.TabIndex = 221
        '
        'DataDataGridViewTextBoxColumn3
        '
        Me.DataDataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataDataGridViewTextBoxColumn3.DataPropertyName = "Data"
        DataGridViewCellStyle10.Format = "d"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataDataGridViewTextBoxColumn3.HeaderText = "Дата"
        Me.DataDataGridViewTextBoxColumn3.Name = "DataDataGridViewTextBoxColumn3"
        Me.DataDataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataDataGridViewTextBoxColumn3.Width = 90
        '
        'SummaDataGridViewTextBoxColumn4
        '
        Me.SummaDataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SummaDataGridViewTextBoxColumn4.DataPropertyName = "Summa"
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.SummaDataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle11
        Me.SummaDataGridViewTextBoxColumn4.HeaderText = "Сумма"
        Me.SummaDataGridViewTextBoxColumn4.Name = "SummaDataGridViewTextBoxColumn4"
        Me.SummaDataGridViewTextBoxColumn4.ReadOnly = True
        Me.SummaDataGridViewTextBoxColumn4.Width = 90
        '
        'OpisanieDataGridViewTextBoxColumn2
        '
        Me.OpisanieDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OpisanieDataGridViewTextBoxColumn2.DataPropertyName = "Opisanie"
        Me.OpisanieDataGridViewTextBoxColumn2.HeaderText = "Назначение платежа"
        Me.OpisanieDataGridViewTextBoxColumn2.Name = "OpisanieDataGridViewTextBoxColumn2"
        Me.OpisanieDataGridViewTextBoxColumn2.ReadOnly = True
        Me.OpisanieDataGridViewTextBoxColumn2.Width = 127
        '
        'TPrihWBindingSource
        '
        Me.TPrihWBindingSource.DataMember = "TPrihW"
        Me.TPrihWBindingSource.DataSource = Me.SYTEVODataSet
        '
        'DataGridW
        '
        DataGridW.AllowUserToAddRows = False
        DataGridW.AllowUserToDeleteRows = False
        DataGridW.AutoGenerateColumns = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridW.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        DataGridW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.NomUcDataGridViewTextBoxColumn3, Me.DataSnPokDataGridViewTextBoxColumn1, Me.NacislenoDataGridViewTextBoxColumn1, Me.KMDataGridViewTextBoxColumn, Me.KMgDataGridViewTextBoxColumn, Me.TarifDataGridViewTextBoxColumn, Me.BegDataGridViewCheckBoxColumn, Me.DKMDataGridViewTextBoxColumn, Me.DKMgDataGridViewTextBoxColumn, Me.FIODataGridViewTextBoxColumn1})
        DataGridW.DataSource = Me.UcetWHozBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridW.DefaultCellStyle = DataGridViewCellStyle13
        DataGridW.Location = New System.Drawing.Point(622, 23)
        DataGridW.Margin = New System.Windows.Forms.Padding(2)
        DataGridW.Name = "DataGridW"
        DataGridW.ReadOnly = True
        DataGridW.RowHeadersVisible = False
        DataGridW.RowTemplate.Height = 24
        DataGridW.RowTemplate.ReadOnly = True
        DataGridW.Size = New System.Drawing.Size(550, 235)
        DataGridW.TabIndex = 220
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        '
        'NomUcDataGridViewTextBoxColumn3
        '
        Me.NomUcDataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.NomUcDataGridViewTextBoxColumn3.DataPropertyName = "NomUc"
        Me.NomUcDataGridViewTextBoxColumn3.HeaderText = "Участок"
        Me.NomUcDataGridViewTextBoxColumn3.Name = "NomUcDataGridViewTextBoxColumn3"
        Me.NomUcDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataSnPokDataGridViewTextBoxColumn1
        '
        Me.DataSnPokDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataSnPokDataGridViewTextBoxColumn1.DataPropertyName = "DataSnPok"
        DataGridViewCellStyle14.Format = "d"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataSnPokDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataSnPokDataGridViewTextBoxColumn1.HeaderText = "Дата снятия показаний"
        Me.DataSnPokDataGridViewTextBoxColumn1.Name = "DataSnPokDataGridViewTextBoxColumn1"
        Me.DataSnPokDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataSnPokDataGridViewTextBoxColumn1.Width = 110
        '
        'NacislenoDataGridViewTextBoxColumn1
        '
        Me.NacislenoDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.NacislenoDataGridViewTextBoxColumn1.DataPropertyName = "Nacisleno"
        DataGridViewCellStyle15.Format = "C2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.NacislenoDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle15
        Me.NacislenoDataGridViewTextBoxColumn1.HeaderText = "Начислено"
        Me.NacislenoDataGridViewTextBoxColumn1.Name = "NacislenoDataGridViewTextBoxColumn1"
        Me.NacislenoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KMDataGridViewTextBoxColumn
        '
        Me.KMDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.KMDataGridViewTextBoxColumn.DataPropertyName = "KM"
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.KMDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.KMDataGridViewTextBoxColumn.HeaderText = "ХВ  куб м"
        Me.KMDataGridViewTextBoxColumn.Name = "KMDataGridViewTextBoxColumn"
        Me.KMDataGridViewTextBoxColumn.ReadOnly = True
        Me.KMDataGridViewTextBoxColumn.Width = 90
        '
        'KMgDataGridViewTextBoxColumn
        '
        Me.KMgDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.KMgDataGridViewTextBoxColumn.DataPropertyName = "KMg"
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.KMgDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.KMgDataGridViewTextBoxColumn.HeaderText = "ГВ куб м"
        Me.KMgDataGridViewTextBoxColumn.Name = "KMgDataGridViewTextBoxColumn"
        Me.KMgDataGridViewTextBoxColumn.ReadOnly = True
        Me.KMgDataGridViewTextBoxColumn.Width = 90
        '
        'TarifDataGridViewTextBoxColumn
        '
        Me.TarifDataGridViewTextBoxColumn.DataPropertyName = "Tarif"
        Me.TarifDataGridViewTextBoxColumn.HeaderText = "Tarif"
        Me.TarifDataGridViewTextBoxColumn.Name = "TarifDataGridViewTextBoxColumn"
        Me.TarifDataGridViewTextBoxColumn.ReadOnly = True
        Me.TarifDataGridViewTextBoxColumn.Visible = False
        '
        'BegDataGridViewCheckBoxColumn
        '
        Me.BegDataGridViewCheckBoxColumn.DataPropertyName = "Beg"
        Me.BegDataGridViewCheckBoxColumn.HeaderText = "Beg"
        Me.BegDataGridViewCheckBoxColumn.Name = "BegDataGridViewCheckBoxColumn"
        Me.BegDataGridViewCheckBoxColumn.ReadOnly = True
        Me.BegDataGridViewCheckBoxColumn.Visible = False
        '
        'DKMDataGridViewTextBoxColumn
        '
        Me.DKMDataGridViewTextBoxColumn.DataPropertyName = "dKM"
        Me.DKMDataGridViewTextBoxColumn.HeaderText = "dKM"
        Me.DKMDataGridViewTextBoxColumn.Name = "DKMDataGridViewTextBoxColumn"
        Me.DKMDataGridViewTextBoxColumn.ReadOnly = True
        Me.DKMDataGridViewTextBoxColumn.Visible = False
        '
        'DKMgDataGridViewTextBoxColumn
        '
        Me.DKMgDataGridViewTextBoxColumn.DataPropertyName = "dKMg"
        Me.DKMgDataGridViewTextBoxColumn.HeaderText = "dKMg"
        Me.DKMgDataGridViewTextBoxColumn.Name = "DKMgDataGridViewTextBoxColumn"
        Me.DKMgDataGridViewTextBoxColumn.ReadOnly = True
        Me.DKMgDataGridViewTextBoxColumn.Visible = False
        '
        'FIODataGridViewTextBoxColumn1
        '
        Me.FIODataGridViewTextBoxColumn1.DataPropertyName = "FIO"
        Me.FIODataGridViewTextBoxColumn1.HeaderText = "FIO"
        Me.FIODataGridViewTextBoxColumn1.Name = "FIODataGridViewTextBoxColumn1"
        Me.FIODataGridViewTextBoxColumn1.ReadOnly = True
        Me.FIODataGridViewTextBoxColumn1.Visible = False
        '
        'UcetWHozBindingSource
        '
        Me.UcetWHozBindingSource.DataMember = "UcetWHoz"
        Me.UcetWHozBindingSource.DataSource = Me.SYTEVODataSet
        '
        'ProshDataW
        '
        ProshDataW.DisplayMember = "KrData"
        ProshDataW.Enabled = False
        ProshDataW.FormattingEnabled = True
        ProshDataW.Location = New System.Drawing.Point(91, 75)
        ProshDataW.Name = "ProshDataW"
        ProshDataW.Size = New System.Drawing.Size(120, 21)
        ProshDataW.TabIndex = 219
        ProshDataW.ValueMember = "KrData"
        '
        'OkruglenW
        '
        OkruglenW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        OkruglenW.Location = New System.Drawing.Point(14, 361)
        OkruglenW.Margin = New System.Windows.Forms.Padding(2)
        OkruglenW.Name = "OkruglenW"
        OkruglenW.Size = New System.Drawing.Size(148, 55)
        OkruglenW.TabIndex = 216
        OkruglenW.Text = "Применить округление показаний"
        OkruglenW.UseVisualStyleBackColor = True
        OkruglenW.Visible = False
        '
        'CheckOkruglW
        '
        CheckOkruglW.AutoSize = True
        CheckOkruglW.Location = New System.Drawing.Point(209, 382)
        CheckOkruglW.Margin = New System.Windows.Forms.Padding(2)
        CheckOkruglW.Name = "CheckOkruglW"
        CheckOkruglW.Size = New System.Drawing.Size(126, 17)
        CheckOkruglW.TabIndex = 215
        CheckOkruglW.Text = "Округление оплаты"
        CheckOkruglW.UseVisualStyleBackColor = True
        CheckOkruglW.Visible = False
        '
        'VnestiPokW
        '
        VnestiPokW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        VnestiPokW.Location = New System.Drawing.Point(187, 424)
        VnestiPokW.Margin = New System.Windows.Forms.Padding(2)
        VnestiPokW.Name = "VnestiPokW"
        VnestiPokW.Size = New System.Drawing.Size(148, 52)
        VnestiPokW.TabIndex = 214
        VnestiPokW.Text = "Запомнить показания"
        VnestiPokW.UseVisualStyleBackColor = True
        VnestiPokW.Visible = False
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(249, 22)
        Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(40, 13)
        Label44.TabIndex = 213
        Label44.Text = "Тариф"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(315, 314)
        Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(112, 13)
        Label45.TabIndex = 212
        Label45.Text = "Начислено за месяц"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(460, 200)
        Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(62, 13)
        Label46.TabIndex = 211
        Label46.Text = "Начислено"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(264, 200)
        Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(86, 13)
        Label47.TabIndex = 210
        Label47.Text = "Текущий тариф"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(38, 200)
        Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(72, 13)
        Label48.TabIndex = 209
        Label48.Text = "Расход воды"
        '
        'PreduprW
        '
        PreduprW.AutoSize = True
        PreduprW.Location = New System.Drawing.Point(379, 59)
        PreduprW.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        PreduprW.Name = "PreduprW"
        PreduprW.Size = New System.Drawing.Size(164, 13)
        PreduprW.TabIndex = 208
        PreduprW.Text = "Занесение текущих показаний"
        '
        'NacislenoW
        '
        NacislenoW.Location = New System.Drawing.Point(438, 314)
        NacislenoW.Margin = New System.Windows.Forms.Padding(2)
        NacislenoW.Name = "NacislenoW"
        NacislenoW.ReadOnly = True
        NacislenoW.Size = New System.Drawing.Size(98, 20)
        NacislenoW.TabIndex = 207
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(549, 271)
        Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(28, 13)
        Label50.TabIndex = 206
        Label50.Text = "Руб."
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(549, 236)
        Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(28, 13)
        Label51.TabIndex = 205
        Label51.Text = "Руб."
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(362, 271)
        Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(58, 13)
        Label52.TabIndex = 204
        Label52.Text = "Руб/куб м"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(362, 236)
        Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(58, 13)
        Label53.TabIndex = 203
        Label53.Text = "Руб/куб м"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(206, 271)
        Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(35, 13)
        Label54.TabIndex = 202
        Label54.Text = "куб м"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(206, 236)
        Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(35, 13)
        Label55.TabIndex = 201
        Label55.Text = "куб м"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(511, 157)
        Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(35, 13)
        Label56.TabIndex = 200
        Label56.Text = "куб м"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(511, 122)
        Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(35, 13)
        Label57.TabIndex = 199
        Label57.Text = "куб м"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(209, 157)
        Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(35, 13)
        Label58.TabIndex = 198
        Label58.Text = "куб м"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(209, 122)
        Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(35, 13)
        Label59.TabIndex = 197
        Label59.Text = "куб м"
        '
        'NacislHot
        '
        NacislHot.Location = New System.Drawing.Point(438, 268)
        NacislHot.Margin = New System.Windows.Forms.Padding(2)
        NacislHot.Name = "NacislHot"
        NacislHot.ReadOnly = True
        NacislHot.Size = New System.Drawing.Size(100, 20)
        NacislHot.TabIndex = 196
        '
        'NacislCool
        '
        NacislCool.Location = New System.Drawing.Point(438, 233)
        NacislCool.Margin = New System.Windows.Forms.Padding(2)
        NacislCool.Name = "NacislCool"
        NacislCool.ReadOnly = True
        NacislCool.Size = New System.Drawing.Size(100, 20)
        NacislCool.TabIndex = 195
        '
        'TekTarHot
        '
        TekTarHot.Location = New System.Drawing.Point(250, 268)
        TekTarHot.Margin = New System.Windows.Forms.Padding(2)
        TekTarHot.Name = "TekTarHot"
        TekTarHot.ReadOnly = True
        TekTarHot.Size = New System.Drawing.Size(100, 20)
        TekTarHot.TabIndex = 194
        '
        'TekTarCool
        '
        TekTarCool.Location = New System.Drawing.Point(250, 233)
        TekTarCool.Margin = New System.Windows.Forms.Padding(2)
        TekTarCool.Name = "TekTarCool"
        TekTarCool.ReadOnly = True
        TekTarCool.Size = New System.Drawing.Size(100, 20)
        TekTarCool.TabIndex = 193
        '
        'RashodHot
        '
        RashodHot.Location = New System.Drawing.Point(90, 268)
        RashodHot.Margin = New System.Windows.Forms.Padding(2)
        RashodHot.Name = "RashodHot"
        RashodHot.ReadOnly = True
        RashodHot.Size = New System.Drawing.Size(100, 20)
        RashodHot.TabIndex = 192
        '
        'RashodCool
        '
        RashodCool.Location = New System.Drawing.Point(90, 233)
        RashodCool.Margin = New System.Windows.Forms.Padding(2)
        RashodCool.Name = "RashodCool"
        RashodCool.ReadOnly = True
        RashodCool.Size = New System.Drawing.Size(100, 20)
        RashodCool.TabIndex = 191
        '
        'NastHot
        '
        NastHot.Location = New System.Drawing.Point(397, 153)
        NastHot.Margin = New System.Windows.Forms.Padding(2)
        NastHot.Name = "NastHot"
        NastHot.Size = New System.Drawing.Size(100, 20)
        NastHot.TabIndex = 190
        '
        'NastCool
        '
        NastCool.Location = New System.Drawing.Point(397, 118)
        NastCool.Margin = New System.Windows.Forms.Padding(2)
        NastCool.Name = "NastCool"
        NastCool.Size = New System.Drawing.Size(100, 20)
        NastCool.TabIndex = 189
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(13, 263)
        Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(48, 13)
        Label60.TabIndex = 188
        Label60.Text = "Горячая"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(14, 233)
        Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(56, 13)
        Label61.TabIndex = 187
        Label61.Text = "Холодная"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(318, 157)
        Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(48, 13)
        Label62.TabIndex = 186
        Label62.Text = "Горячая"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(319, 122)
        Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(56, 13)
        Label63.TabIndex = 185
        Label63.Text = "Холодная"
        '
        'ProshHot
        '
        ProshHot.Location = New System.Drawing.Point(91, 153)
        ProshHot.Margin = New System.Windows.Forms.Padding(2)
        ProshHot.Name = "ProshHot"
        ProshHot.ReadOnly = True
        ProshHot.Size = New System.Drawing.Size(100, 20)
        ProshHot.TabIndex = 184
        '
        'ProshCool
        '
        ProshCool.Location = New System.Drawing.Point(91, 118)
        ProshCool.Margin = New System.Windows.Forms.Padding(2)
        ProshCool.Name = "ProshCool"
        ProshCool.ReadOnly = True
        ProshCool.Size = New System.Drawing.Size(100, 20)
        ProshCool.TabIndex = 183
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(11, 157)
        Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(48, 13)
        Label64.TabIndex = 182
        Label64.Text = "Горячая"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(11, 122)
        Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(56, 13)
        Label65.TabIndex = 181
        Label65.Text = "Холодная"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(88, 59)
        Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(152, 13)
        Label66.TabIndex = 180
        Label66.Text = "Прошлые показания на дату"
        '
        'TarifW
        '
        TarifW.Location = New System.Drawing.Point(292, 20)
        TarifW.Margin = New System.Windows.Forms.Padding(2)
        TarifW.Name = "TarifW"
        TarifW.ReadOnly = True
        TarifW.Size = New System.Drawing.Size(285, 20)
        TarifW.TabIndex = 179
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(31, 23)
        Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(49, 13)
        Label67.TabIndex = 178
        Label67.Text = "Участок"
        '
        'NomUcW
        '
        NomUcW.DataSource = Me.UcastkiHozWBindingSource
        NomUcW.DisplayMember = "NomUc"
        NomUcW.FormattingEnabled = True
        NomUcW.Location = New System.Drawing.Point(91, 21)
        NomUcW.Margin = New System.Windows.Forms.Padding(2)
        NomUcW.Name = "NomUcW"
        NomUcW.Size = New System.Drawing.Size(105, 21)
        NomUcW.TabIndex = 177
        NomUcW.ValueMember = "NomUc"
        '
        'UcastkiHozWBindingSource
        '
        Me.UcastkiHozWBindingSource.DataMember = "UcastkiHozW"
        Me.UcastkiHozWBindingSource.DataSource = Me.SYTEVODataSet
        '
        'TabPage11
        '
        TabPage11.Controls.Add(PictureG)
        TabPage11.Controls.Add(Label82)
        TabPage11.Controls.Add(CheckRs2)
        TabPage11.Controls.Add(Gaz)
        TabPage11.Controls.Add(BKvitGaz)
        TabPage11.Controls.Add(Label81)
        TabPage11.Controls.Add(NomUcGaz)
        TabPage11.Location = New System.Drawing.Point(4, 22)
        TabPage11.Name = "TabPage11"
        TabPage11.Size = New System.Drawing.Size(1232, 700)
        TabPage11.TabIndex = 10
        TabPage11.Text = "Газ"
        TabPage11.UseVisualStyleBackColor = True
        '
        'PictureG
        '
        PictureG.Location = New System.Drawing.Point(595, 19)
        PictureG.Name = "PictureG"
        PictureG.Size = New System.Drawing.Size(198, 198)
        PictureG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        PictureG.TabIndex = 230
        PictureG.TabStop = False
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Location = New System.Drawing.Point(313, 96)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(106, 13)
        Label82.TabIndex = 229
        Label82.Text = "На расчетный счет:"
        Label82.Visible = False
        '
        'CheckRs2
        '
        CheckRs2.DataSource = Me.RScBindingSource
        CheckRs2.DisplayMember = "Naz"
        CheckRs2.FormattingEnabled = True
        CheckRs2.Location = New System.Drawing.Point(435, 94)
        CheckRs2.Name = "CheckRs2"
        CheckRs2.Size = New System.Drawing.Size(141, 21)
        CheckRs2.TabIndex = 228
        CheckRs2.ValueMember = "ID"
        CheckRs2.Visible = False
        '
        'Gaz
        '
        Gaz.AllowUserToAddRows = False
        Gaz.AllowUserToDeleteRows = False
        Gaz.AutoGenerateColumns = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Gaz.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Gaz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Gaz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomUcDataGridViewTextBoxColumn5, Me.DataDataGridViewTextBoxColumn6, Me.OperSDataGridViewTextBoxColumn1, Me.DolgDataGridViewTextBoxColumn2, Me.PereplDataGridViewTextBoxColumn2, Me.PokDataGridViewTextBoxColumn, Me.DPokDataGridViewTextBoxColumn})
        Gaz.DataSource = Me.OperGUcNIBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Gaz.DefaultCellStyle = DataGridViewCellStyle19
        Gaz.Location = New System.Drawing.Point(8, 225)
        Gaz.Name = "Gaz"
        Gaz.ReadOnly = True
        Gaz.RowHeadersVisible = False
        Gaz.Size = New System.Drawing.Size(1084, 419)
        Gaz.TabIndex = 3
        '
        'NomUcDataGridViewTextBoxColumn5
        '
        Me.NomUcDataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomUcDataGridViewTextBoxColumn5.DataPropertyName = "NomUc"
        Me.NomUcDataGridViewTextBoxColumn5.HeaderText = "Участок"
        Me.NomUcDataGridViewTextBoxColumn5.Name = "NomUcDataGridViewTextBoxColumn5"
        Me.NomUcDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataDataGridViewTextBoxColumn6
        '
        Me.DataDataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataDataGridViewTextBoxColumn6.DataPropertyName = "Data"
        DataGridViewCellStyle20.Format = "D"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataDataGridViewTextBoxColumn6.HeaderText = "Дата"
        Me.DataDataGridViewTextBoxColumn6.Name = "DataDataGridViewTextBoxColumn6"
        Me.DataDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'OperSDataGridViewTextBoxColumn1
        '
        Me.OperSDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OperSDataGridViewTextBoxColumn1.DataPropertyName = "OperS"
        Me.OperSDataGridViewTextBoxColumn1.FillWeight = 160.0!
        Me.OperSDataGridViewTextBoxColumn1.HeaderText = "Действие (Сумма)"
        Me.OperSDataGridViewTextBoxColumn1.Name = "OperSDataGridViewTextBoxColumn1"
        Me.OperSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DolgDataGridViewTextBoxColumn2
        '
        Me.DolgDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DolgDataGridViewTextBoxColumn2.DataPropertyName = "Dolg"
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DolgDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle21
        Me.DolgDataGridViewTextBoxColumn2.HeaderText = "Задолженность на дату"
        Me.DolgDataGridViewTextBoxColumn2.Name = "DolgDataGridViewTextBoxColumn2"
        Me.DolgDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PereplDataGridViewTextBoxColumn2
        '
        Me.PereplDataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PereplDataGridViewTextBoxColumn2.DataPropertyName = "Perepl"
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.PereplDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle22
        Me.PereplDataGridViewTextBoxColumn2.HeaderText = "Переплата на дату"
        Me.PereplDataGridViewTextBoxColumn2.Name = "PereplDataGridViewTextBoxColumn2"
        Me.PereplDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PokDataGridViewTextBoxColumn
        '
        Me.PokDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PokDataGridViewTextBoxColumn.DataPropertyName = "Pok"
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.PokDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.PokDataGridViewTextBoxColumn.HeaderText = "Показания"
        Me.PokDataGridViewTextBoxColumn.Name = "PokDataGridViewTextBoxColumn"
        Me.PokDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DPokDataGridViewTextBoxColumn
        '
        Me.DPokDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DPokDataGridViewTextBoxColumn.DataPropertyName = "dPok"
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DPokDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.DPokDataGridViewTextBoxColumn.HeaderText = "Расход"
        Me.DPokDataGridViewTextBoxColumn.Name = "DPokDataGridViewTextBoxColumn"
        Me.DPokDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OperGUcNIBindingSource
        '
        Me.OperGUcNIBindingSource.DataMember = "OperGUcNI"
        Me.OperGUcNIBindingSource.DataSource = Me.SYTEVODataSet
        '
        'BKvitGaz
        '
        BKvitGaz.Location = New System.Drawing.Point(103, 83)
        BKvitGaz.Name = "BKvitGaz"
        BKvitGaz.Size = New System.Drawing.Size(159, 39)
        BKvitGaz.TabIndex = 2
        BKvitGaz.Text = "Квитанция на оплату"
        BKvitGaz.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Location = New System.Drawing.Point(36, 22)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(49, 13)
        Label81.TabIndex = 1
        Label81.Text = "Участок"
        '
        'NomUcGaz
        '
        NomUcGaz.DataSource = Me.UcastkiGazBindingSource
        NomUcGaz.DisplayMember = "NomUc"
        NomUcGaz.FormattingEnabled = True
        NomUcGaz.Location = New System.Drawing.Point(106, 19)
        NomUcGaz.Name = "NomUcGaz"
        NomUcGaz.Size = New System.Drawing.Size(156, 21)
        NomUcGaz.TabIndex = 0
        NomUcGaz.ValueMember = "NomUc"
        '
        'UcastkiGazBindingSource
        '
        Me.UcastkiGazBindingSource.DataMember = "UcastkiGaz"
        Me.UcastkiGazBindingSource.DataSource = Me.SYTEVODataSet
        '
        'TabPage4
        '
        TabPage4.AutoScroll = True
        TabPage4.Controls.Add(Label41)
        TabPage4.Controls.Add(Label40)
        TabPage4.Controls.Add(Label39)
        TabPage4.Controls.Add(SumRash)
        TabPage4.Controls.Add(SumBudget)
        TabPage4.Controls.Add(BudPrih)
        TabPage4.Controls.Add(BudRash)
        TabPage4.Controls.Add(Label7)
        TabPage4.Controls.Add(Label6)
        TabPage4.Controls.Add(SpTSmB)
        TabPage4.Controls.Add(PeriodB)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Margin = New System.Windows.Forms.Padding(2)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(2)
        TabPage4.Size = New System.Drawing.Size(1232, 700)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Бюджет"
        TabPage4.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(46, 512)
        Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(421, 13)
        Label41.TabIndex = 10
        Label41.Text = "   ""Израсходовано""  -  суммы израсходованные по статьям на сегодняшний день"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(46, 479)
        Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(518, 13)
        Label40.TabIndex = 9
        Label40.Text = "   ""Наполнение"" - распределенные пропорционально статьям средства собранные на текущий " &
    "день"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(46, 447)
        Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(369, 13)
        Label39.TabIndex = 8
        Label39.Text = "* ""Бюджет"" - суммы по статьям, запланированные на текущий период "
        '
        'SumRash
        '
        SumRash.Location = New System.Drawing.Point(514, 366)
        SumRash.Margin = New System.Windows.Forms.Padding(2)
        SumRash.Name = "SumRash"
        SumRash.ReadOnly = True
        SumRash.Size = New System.Drawing.Size(94, 20)
        SumRash.TabIndex = 7
        '
        'SumBudget
        '
        SumBudget.Location = New System.Drawing.Point(327, 369)
        SumBudget.Margin = New System.Windows.Forms.Padding(2)
        SumBudget.Name = "SumBudget"
        SumBudget.ReadOnly = True
        SumBudget.Size = New System.Drawing.Size(96, 20)
        SumBudget.TabIndex = 6
        '
        'BudPrih
        '
        BudPrih.AllowUserToAddRows = False
        BudPrih.AllowUserToDeleteRows = False
    End Sub

End Class
