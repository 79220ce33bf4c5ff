Partial Class FormSNg
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSNg))
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Vopros"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Вопрос"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.Za.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Za.HeaderText = "За"
        Me.Za.Name = "Za"
        Me.Prot.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Prot.HeaderText = "Против"
        Me.Prot.Name = "Prot"
        Me.Vozder.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Vozder.HeaderText = "Воздерж."
        Me.Vozder.Name = "Vozder"
        'OtvetGolosBindingSource
        Me.OtvetGolosBindingSource.DataMember = "OtvetGolos"
        Me.OtvetGolosBindingSource.DataSource = Me.SYTEVODataSet
        'DolgUcEEBindingSource
        Me.DolgUcEEBindingSource.DataMember = "DolgUcEE"
        Me.DolgUcEEBindingSource.DataSource = Me.SYTEVODataSet
        'StatRashFFuBindingSource
        Me.StatRashFFuBindingSource.DataMember = "StatRashFFu"
        Me.StatRashFFuBindingSource.DataSource = Me.SYTEVODataSet
        'MonitorPrihUcFuBindingSource
        Me.MonitorPrihUcFuBindingSource.DataMember = "MonitorPrihUcFu"
        Me.MonitorPrihUcFuBindingSource.DataSource = Me.SYTEVODataSet
        'MonitorBudUcFuBindingSource
        Me.MonitorBudUcFuBindingSource.DataMember = "MonitorBudUcFu"
        Me.MonitorBudUcFuBindingSource.DataSource = Me.SYTEVODataSet
        'TypSm1BindingSource
        Me.TypSm1BindingSource.DataMember = "TypSm1"
        Me.TypSm1BindingSource.DataSource = Me.SYTEVODataSet
        'SYTEVODataSet2
        Me.SYTEVODataSet2.DataSetName = "SYTEVODataSet"
        Me.SYTEVODataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'KvitEEFu1BindingSource
        Me.KvitEEFu1BindingSource.DataMember = "KvitEEFu1"
        Me.KvitEEFu1BindingSource.DataSource = Me.SYTEVODataSet
        'TariffEEFuBindingSource
        Me.TariffEEFuBindingSource.DataMember = "TariffEEFu"
        Me.TariffEEFuBindingSource.DataSource = Me.SYTEVODataSet
        'SYTEVODataSet1
        Me.SYTEVODataSet1.DataSetName = "SYTEVODataSet"
        Me.SYTEVODataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TPeriodTableAdapter
        Me.TPeriodTableAdapter.ClearBeforeFill = True
        'TypSmTableAdapter
        Me.TypSmTableAdapter.ClearBeforeFill = True
        'MonitorBudUcFuTableAdapter
        Me.MonitorBudUcFuTableAdapter.ClearBeforeFill = True
        'MonitorPrihUcFuTableAdapter
        Me.MonitorPrihUcFuTableAdapter.ClearBeforeFill = True
        'MonitorBudUcNFuTableAdapter1
        Me.MonitorBudUcNFuTableAdapter1.ClearBeforeFill = True
        'MonitorPrihUcNFuTableAdapter1
        Me.MonitorPrihUcNFuTableAdapter1.ClearBeforeFill = True
        'BudRTableAdapter1
        Me.BudRTableAdapter1.ClearBeforeFill = True
        'BudPTableAdapter1
        Me.BudPTableAdapter1.ClearBeforeFill = True
        'SumBudRashFuTableAdapter1
        Me.SumBudRashFuTableAdapter1.ClearBeforeFill = True
        'SumStatRashFuTableAdapter1
        Me.SumStatRashFuTableAdapter1.ClearBeforeFill = True
        'KvitEEFu1TableAdapter
        Me.KvitEEFu1TableAdapter.ClearBeforeFill = True
        'UcastkiHozEEFuTableAdapter
        Me.UcastkiHozEEFuTableAdapter.ClearBeforeFill = True
        'TRashScFuTableAdapter
        Me.TRashScFuTableAdapter.ClearBeforeFill = True
        'StatRashFFuTableAdapter1
        Me.StatRashFFuTableAdapter1.ClearBeforeFill = True
        'ObjavyTableAdapter1
        Me.ObjavyTableAdapter1.ClearBeforeFill = True
        'DannyeTableAdapter1
        Me.DannyeTableAdapter1.ClearBeforeFill = True
        'UcetEETableAdapter
        Me.UcetEETableAdapter.ClearBeforeFill = True
        'TariffEEFuTableAdapter1
        Me.TariffEEFuTableAdapter1.ClearBeforeFill = True
        'PokNeVnesenyTableAdapter
        Me.PokNeVnesenyTableAdapter.ClearBeforeFill = True
        'UcetWTableAdapter
        Me.UcetWTableAdapter.ClearBeforeFill = True
        'SYTEVODataSetBindingSource
        Me.SYTEVODataSetBindingSource.DataSource = Me.SYTEVODataSet
        Me.SYTEVODataSetBindingSource.Position = 0
        'TPrihEETableAdapter
        Me.TPrihEETableAdapter.ClearBeforeFill = True
        'UcetEEHozTableAdapter
        Me.UcetEEHozTableAdapter.ClearBeforeFill = True
        'DolgUcEETableAdapter
        Me.DolgUcEETableAdapter.ClearBeforeFill = True
        'TariffWTableAdapter
        Me.TariffWTableAdapter.ClearBeforeFill = True
        'UcetWHozTableAdapter
        Me.UcetWHozTableAdapter.ClearBeforeFill = True
        'TPrihWTableAdapter
        Me.TPrihWTableAdapter.ClearBeforeFill = True
        'DolgiUcWTableAdapter
        Me.DolgiUcWTableAdapter.ClearBeforeFill = True
        'UcastkiHozWTableAdapter
        Me.UcastkiHozWTableAdapter.ClearBeforeFill = True
        'TypSm1TableAdapter
        Me.TypSm1TableAdapter.ClearBeforeFill = True
        'DolgUcEE1TableAdapter
        Me.DolgUcEE1TableAdapter.ClearBeforeFill = True
        'DolgiUcW1TableAdapter
        Me.DolgiUcW1TableAdapter.ClearBeforeFill = True
        'UcastkiTableAdapter
        Me.UcastkiTableAdapter.ClearBeforeFill = True
        'MonitorBudUcBindingSource
        Me.MonitorBudUcBindingSource.DataMember = "MonitorBudUc"
        Me.MonitorBudUcBindingSource.DataSource = Me.SYTEVODataSet
        'MonitorBudUcTableAdapter
        Me.MonitorBudUcTableAdapter.ClearBeforeFill = True
        'MonitorPrihUcBindingSource
        Me.MonitorPrihUcBindingSource.DataMember = "MonitorPrihUc"
        Me.MonitorPrihUcBindingSource.DataSource = Me.SYTEVODataSet
        'MonitorPrihUcTableAdapter
        Me.MonitorPrihUcTableAdapter.ClearBeforeFill = True
        'DolgHozPrPerBindingSource
        Me.DolgHozPrPerBindingSource.DataMember = "DolgHozPrPer"
        Me.DolgHozPrPerBindingSource.DataSource = Me.SYTEVODataSet
        'DolgHozPrPerTableAdapter
        Me.DolgHozPrPerTableAdapter.ClearBeforeFill = True
        'StatRashTableAdapter
        Me.StatRashTableAdapter.ClearBeforeFill = True
        'ObjavyTableAdapter
        Me.ObjavyTableAdapter.ClearBeforeFill = True
        'DolgiUcEEPotTableAdapter
        Me.DolgiUcEEPotTableAdapter.ClearBeforeFill = True
        'DolgUcDrPerTableAdapter
        Me.DolgUcDrPerTableAdapter.ClearBeforeFill = True
        'HozjainBindingSource
        Me.HozjainBindingSource.DataMember = "Hozjain"
        Me.HozjainBindingSource.DataSource = Me.SYTEVODataSet
        'HozjainTableAdapter
        Me.HozjainTableAdapter.ClearBeforeFill = True
        'SumTarifBindingSource
        Me.SumTarifBindingSource.DataMember = "SumTarif"
        Me.SumTarifBindingSource.DataSource = Me.SYTEVODataSet
        'SumTarifTableAdapter
        Me.SumTarifTableAdapter.ClearBeforeFill = True
        'Hozjain1TableAdapter
        Me.Hozjain1TableAdapter.ClearBeforeFill = True
        'Dannye1TableAdapter
        Me.Dannye1TableAdapter.ClearBeforeFill = True
        'RScTableAdapter
        Me.RScTableAdapter.ClearBeforeFill = True
        'OperEEUcNITableAdapter
        Me.OperEEUcNITableAdapter.ClearBeforeFill = True
        'OperPotNITableAdapter
        Me.OperPotNITableAdapter.ClearBeforeFill = True
        'GolosTableAdapter
        Me.GolosTableAdapter.ClearBeforeFill = True
        'OtvetGolosTableAdapter
        Me.OtvetGolosTableAdapter.ClearBeforeFill = True
        'OtvetFIOTableAdapter
        Me.OtvetFIOTableAdapter.ClearBeforeFill = True
        'VoprosGolosTableAdapter
        Me.VoprosGolosTableAdapter.ClearBeforeFill = True
        'OtvetGolosCNameBindingSource
        Me.OtvetGolosCNameBindingSource.DataMember = "OtvetGolosCName"
        Me.OtvetGolosCNameBindingSource.DataSource = Me.SYTEVODataSet
        'OtvetGolosCNameTableAdapter
        Me.OtvetGolosCNameTableAdapter.ClearBeforeFill = True
        'UcastkiHozBindingSource
        Me.UcastkiHozBindingSource.DataMember = "UcastkiHoz"
        Me.UcastkiHozBindingSource.DataSource = Me.SYTEVODataSet
        'UcastkiHozTableAdapter
        Me.UcastkiHozTableAdapter.ClearBeforeFill = True
        'UcastkiGazTableAdapter
        Me.UcastkiGazTableAdapter.ClearBeforeFill = True
        'OperGUcNITableAdapter
        Me.OperGUcNITableAdapter.ClearBeforeFill = True
        'UcetGTableAdapter
        Me.UcetGTableAdapter.ClearBeforeFill = True
        'OperEEUcAllNITableAdapter
        Me.OperEEUcAllNITableAdapter.ClearBeforeFill = True
        'DolgUcEEpTableAdapter
        Me.DolgUcEEpTableAdapter.ClearBeforeFill = True
        'UcetEEKvitTableAdapter
        Me.UcetEEKvitTableAdapter.ClearBeforeFill = True
        'IdGolNoTableAdapter
        Me.IdGolNoTableAdapter.ClearBeforeFill = True
        'OtvetVoprosRepBindingSource
        Me.OtvetVoprosRepBindingSource.DataMember = "OtvetVoprosRep"
        Me.OtvetVoprosRepBindingSource.DataSource = Me.SYTEVODataSet
        'OtvetVoprosRepTableAdapter
        Me.OtvetVoprosRepTableAdapter.ClearBeforeFill = True
        'VoprosGolosRep0BindingSource
        Me.VoprosGolosRep0BindingSource.DataMember = "VoprosGolosRep0"
        Me.VoprosGolosRep0BindingSource.DataSource = Me.SYTEVODataSet
        'VoprosGolosRep0TableAdapter
        Me.VoprosGolosRep0TableAdapter.ClearBeforeFill = True
        'NeGolosBindingSource
        Me.NeGolosBindingSource.DataMember = "NeGolos"
        Me.NeGolosBindingSource.DataSource = Me.SYTEVODataSet
        'NeGolosTableAdapter
        Me.NeGolosTableAdapter.ClearBeforeFill = True
        'FormSNg
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1020, 760)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.About)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "FormSNg"
        Me.RightToLeftLayout = True
        Me.Text = "Личный кабинет"
        CType(Me.ObjavyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureQR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureEE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RScBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgPereplEE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgiUcEEPotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridPrihEE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPrihEEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridEE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcetEEHozBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcetEEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcastkiHozEEFuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.OperEEUcVm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperEEUcAllNIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperPoter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperPotNIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperEEUc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperEEUcNIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgPereplW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgiUcWBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridPrihW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPrihWBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcetWHozBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcastkiHozWBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gaz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperGUcNIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcastkiGazBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.BudPrih, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudRash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypSmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.StatRashBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRashod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRashScFuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.Dolgi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgUcDrPerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.VoprosGolos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoprosGolosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtvetGolos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtvetFIOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GolosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkRowChangeEventBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtvetGolosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgUcEEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatRashFFuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonitorPrihUcFuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonitorBudUcFuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypSm1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KvitEEFu1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffEEFuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SYTEVODataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonitorBudUcBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonitorPrihUcBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DolgHozPrPerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HozjainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SumTarifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtvetGolosCNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcastkiHozBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtvetVoprosRepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoprosGolosRep0BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NeGolosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
