Partial Class FormSNg
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSNg))
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ObjavyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYTEVODataSet = New ObleRo.SYTEVODataSet()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextOb = New System.Windows.Forms.ComboBox()
        Me.ButtonFF = New System.Windows.Forms.Button()
        Me.ButtonF = New System.Windows.Forms.Button()
        Me.ButtonB = New System.Windows.Forms.Button()
        Me.ButtonBB = New System.Windows.Forms.Button()
        Me.SSite = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureQR = New System.Windows.Forms.PictureBox()
        Me.Email = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tlfon = New System.Windows.Forms.TextBox()
        Me.Adres = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.BKvitan = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Hozjain = New System.Windows.Forms.TextBox()
        Me.LinkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Period = New System.Windows.Forms.ComboBox()
        Me.TPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureEE = New System.Windows.Forms.PictureBox()
        Me.PicturePot = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CheckRs = New System.Windows.Forms.ComboBox()
        Me.RScBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BKvitanPot = New System.Windows.Forms.Button()
        Me.BKvitanEE = New System.Windows.Forms.Button()
        Me.DolgPereplEE = New System.Windows.Forms.DataGridView()
        Me.УчастокDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ПредыдущаяОплатаDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ПереплатаПоЭЭDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ДолгПоЭЭDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NacUcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredOplataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PereplPoterEEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DolgPoterEEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DolgiUcEEPotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.DataGridPrihEE = New System.Windows.Forms.DataGridView()
        Me.DataDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpisanieDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TPrihEEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridEE = New System.Windows.Forms.DataGridView()
        Me.NomUcDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSnPokDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NacislenoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KWdenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KWnochDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poteri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UcetEEHozBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Okruglen = New System.Windows.Forms.Button()
        Me.CheckOkrugl = New System.Windows.Forms.CheckBox()
        Me.VnestiPok = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Predupr = New System.Windows.Forms.Label()
        Me.NacislenoEE = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Nacisl2n = New System.Windows.Forms.TextBox()
        Me.Nacisl2d = New System.Windows.Forms.TextBox()
        Me.Nacisl1 = New System.Windows.Forms.TextBox()
        Me.TekTar2n = New System.Windows.Forms.TextBox()
        Me.TekTar2d = New System.Windows.Forms.TextBox()
        Me.TekTar1 = New System.Windows.Forms.TextBox()
        Me.RashodEE2n = New System.Windows.Forms.TextBox()
        Me.RashodEE2d = New System.Windows.Forms.TextBox()
        Me.RashodEE1 = New System.Windows.Forms.TextBox()
        Me.NastKWTDN = New System.Windows.Forms.TextBox()
        Me.NastKWTDD = New System.Windows.Forms.TextBox()
        Me.NastKWTO = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ProshKWTDN = New System.Windows.Forms.TextBox()
        Me.UcetEEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProshKWTDD = New System.Windows.Forms.TextBox()
        Me.ProshKWTO = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProshData = New System.Windows.Forms.TextBox()
        Me.Tarif = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NomUc = New System.Windows.Forms.ComboBox()
        Me.UcastkiHozEEFuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.OperEEUcVm = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperEEUcAllNIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.OperPoter = New System.Windows.Forms.DataGridView()
        Me.NomUcDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrDogDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcPotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaPotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DolgDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PereplDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperPotNIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OperEEUc = New System.Windows.Forms.DataGridView()
        Me.NomUcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DolgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PereplDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrDogDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DTADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DT1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DT2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TarifDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperEEUcNIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYTEVODataSet3 = New ObleRo.SYTEVODataSet()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.NomUcEE = New System.Windows.Forms.ComboBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PictureW = New System.Windows.Forms.PictureBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.CheckRs1 = New System.Windows.Forms.ComboBox()
        Me.BKvitanW = New System.Windows.Forms.Button()
        Me.DolgPereplW = New System.Windows.Forms.DataGridView()
        Me.УчастокDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ДолгпоВодеDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ПереплатаповодеDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DolgiUcWBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.DataGridPrihW = New System.Windows.Forms.DataGridView()
        Me.DataDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpisanieDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TPrihWBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridW = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomUcDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSnPokDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NacislenoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KMgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TarifDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BegDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DKMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DKMgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FIODataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UcetWHozBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProshDataW = New System.Windows.Forms.ComboBox()
        Me.OkruglenW = New System.Windows.Forms.Button()
        Me.CheckOkruglW = New System.Windows.Forms.CheckBox()
        Me.VnestiPokW = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PreduprW = New System.Windows.Forms.Label()
        Me.NacislenoW = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.NacislHot = New System.Windows.Forms.TextBox()
        Me.NacislCool = New System.Windows.Forms.TextBox()
        Me.TekTarHot = New System.Windows.Forms.TextBox()
        Me.TekTarCool = New System.Windows.Forms.TextBox()
        Me.RashodHot = New System.Windows.Forms.TextBox()
        Me.RashodCool = New System.Windows.Forms.TextBox()
        Me.NastHot = New System.Windows.Forms.TextBox()
        Me.NastCool = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.ProshHot = New System.Windows.Forms.TextBox()
        Me.ProshCool = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TarifW = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.NomUcW = New System.Windows.Forms.ComboBox()
        Me.UcastkiHozWBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.PictureG = New System.Windows.Forms.PictureBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.CheckRs2 = New System.Windows.Forms.ComboBox()
        Me.Gaz = New System.Windows.Forms.DataGridView()
        Me.NomUcDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DolgDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PereplDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PokDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DPokDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperGUcNIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BKvitGaz = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.NomUcGaz = New System.Windows.Forms.ComboBox()
        Me.UcastkiGazBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.SumRash = New System.Windows.Forms.TextBox()
        Me.SumBudget = New System.Windows.Forms.TextBox()
        Me.BudPrih = New System.Windows.Forms.DataGridView()
        Me.СтатьяПриходаDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.БюджетDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ПоступилоDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.НеСобраноDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BudRash = New System.Windows.Forms.DataGridView()
        Me.СтатьяРасходовDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.БюджетDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.НаполнениеDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ИзрасходованоDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ОстатокDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ПерерасходDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SpTSmB = New System.Windows.Forms.ComboBox()
        Me.TypSmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodB = New System.Windows.Forms.ComboBox()
        Me.LinkBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.RashFiltrSm = New System.Windows.Forms.CheckBox()
        Me.RashFiltr = New System.Windows.Forms.CheckBox()
        Me.SpSmFiltr = New System.Windows.Forms.ComboBox()
        Me.SpStRashFiltr = New System.Windows.Forms.ComboBox()
        Me.StatRashBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TRashod = New System.Windows.Forms.DataGridView()
        Me.DataDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NStRashDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SummaDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ODDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TRashScFuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Dolgi = New System.Windows.Forms.DataGridView()
        Me.NomUcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FIODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumDolgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmetaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DolgUcDrPerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.BBulut0 = New System.Windows.Forms.Button()
        Me.ReportViewerBul = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.VoprosGolos = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZaV = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Protiv = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Vozderg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ClvoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VoprosGolosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSynhr = New System.Windows.Forms.Button()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.BGolos = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.OtvetGolos = New System.Windows.Forms.DataGridView()
        Me.IdVoprDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vopros = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtvZaDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OtvProtDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OtvVozdDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KolGolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoGol = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OtvetFIOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label74 = New System.Windows.Forms.Label()
        Me.NazvaGolos = New System.Windows.Forms.ComboBox()
        Me.GolosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerMonit = New System.Windows.Forms.Timer(Me.components)
        Me.About = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TimerUcEE = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUcW = New System.Windows.Forms.Timer(Me.components)
        Me.TimerValRash = New System.Windows.Forms.Timer(Me.components)
        Me.TimerObnSt = New System.Windows.Forms.Timer(Me.components)
        Me.LinkRowChangeEventBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimerUcEE2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerGolos = New System.Windows.Forms.Timer(Me.components)
        Me.TimerValGol = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Za = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Prot = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Vozder = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OtvetGolosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DolgUcEEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatRashFFuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonitorPrihUcFuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonitorBudUcFuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypSm1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYTEVODataSet2 = New ObleRo.SYTEVODataSet()
        Me.KvitEEFu1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TariffEEFuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYTEVODataSet1 = New ObleRo.SYTEVODataSet()
        Me.TPeriodTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.TPeriodTableAdapter()
        Me.TypSmTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.TypSmTableAdapter()
        Me.MonitorBudUcFuTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.MonitorBudUcFuTableAdapter()
        Me.MonitorPrihUcFuTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.MonitorPrihUcFuTableAdapter()
        Me.MonitorBudUcNFuTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.MonitorBudUcNFuTableAdapter()
        Me.MonitorPrihUcNFuTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.MonitorPrihUcNFuTableAdapter()
        Me.BudRTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.BudRTableAdapter()
        Me.BudPTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.BudPTableAdapter()
        Me.SumBudRashFuTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.SumBudRashFuTableAdapter()
        Me.SumStatRashFuTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.SumStatRashFuTableAdapter()
        Me.KvitEEFu1TableAdapter = New ObleRo.SYTEVODataSetTableAdapters.KvitEEFu1TableAdapter()
        Me.UcastkiHozEEFuTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcastkiHozEEFuTableAdapter()
        Me.TRashScFuTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.TRashScFuTableAdapter()
        Me.StatRashFFuTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.StatRashFFuTableAdapter()
        Me.ObjavyTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.ObjavyTableAdapter()
        Me.DannyeTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.DannyeTableAdapter()
        Me.UcetEETableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcetEETableAdapter()
        Me.TariffEEFuTableAdapter1 = New ObleRo.SYTEVODataSetTableAdapters.TariffEEFuTableAdapter()
        Me.PokNeVnesenyTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.PokNeVnesenyTableAdapter()
        Me.UcetWTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcetWTableAdapter()
        Me.SYTEVODataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TPrihEETableAdapter = New ObleRo.SYTEVODataSetTableAdapters.TPrihEETableAdapter()
        Me.UcetEEHozTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcetEEHozTableAdapter()
        Me.DolgUcEETableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgUcEETableAdapter()
        Me.TariffWTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.TariffWTableAdapter()
        Me.UcetWHozTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcetWHozTableAdapter()
        Me.TPrihWTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.TPrihWTableAdapter()
        Me.DolgiUcWTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgiUcWTableAdapter()
        Me.UcastkiHozWTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcastkiHozWTableAdapter()
        Me.TypSm1TableAdapter = New ObleRo.SYTEVODataSetTableAdapters.TypSm1TableAdapter()
        Me.DolgUcEE1TableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgUcEE1TableAdapter()
        Me.DolgiUcW1TableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgiUcW1TableAdapter()
        Me.UcastkiTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcastkiTableAdapter()
        Me.MonitorBudUcBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonitorBudUcTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.MonitorBudUcTableAdapter()
        Me.MonitorPrihUcBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MonitorPrihUcTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.MonitorPrihUcTableAdapter()
        Me.DolgHozPrPerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DolgHozPrPerTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgHozPrPerTableAdapter()
        Me.StatRashTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.StatRashTableAdapter()
        Me.ObjavyTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.ObjavyTableAdapter()
        Me.DolgiUcEEPotTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgiUcEEPotTableAdapter()
        Me.DolgUcDrPerTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgUcDrPerTableAdapter()
        Me.HozjainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HozjainTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.HozjainTableAdapter()
        Me.SumTarifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SumTarifTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.SumTarifTableAdapter()
        Me.Hozjain1TableAdapter = New ObleRo.SYTEVODataSetTableAdapters.Hozjain1TableAdapter()
        Me.Dannye1TableAdapter = New ObleRo.SYTEVODataSetTableAdapters.Dannye1TableAdapter()
        Me.RScTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.RScTableAdapter()
        Me.OperEEUcNITableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OperEEUcNITableAdapter()
        Me.OperPotNITableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OperPotNITableAdapter()
        Me.GolosTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.GolosTableAdapter()
        Me.OtvetGolosTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OtvetGolosTableAdapter()
        Me.OtvetFIOTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OtvetFIOTableAdapter()
        Me.VoprosGolosTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.VoprosGolosTableAdapter()
        Me.OtvetGolosCNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtvetGolosCNameTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OtvetGolosCNameTableAdapter()
        Me.UcastkiHozBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UcastkiHozTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcastkiHozTableAdapter()
        Me.UcastkiGazTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcastkiGazTableAdapter()
        Me.OperGUcNITableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OperGUcNITableAdapter()
        Me.UcetGTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcetGTableAdapter()
        Me.OperEEUcAllNITableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OperEEUcAllNITableAdapter()
        Me.DolgUcEEpTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.DolgUcEEpTableAdapter()
        Me.UcetEEKvitTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.UcetEEKvitTableAdapter()
        Me.IdGolNoTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.IdGolNoTableAdapter()
        Me.OtvetVoprosRepBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OtvetVoprosRepTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.OtvetVoprosRepTableAdapter()
        Me.VoprosGolosRep0BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoprosGolosRep0TableAdapter = New ObleRo.SYTEVODataSetTableAdapters.VoprosGolosRep0TableAdapter()
        Me.NeGolosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NeGolosTableAdapter = New ObleRo.SYTEVODataSetTableAdapters.NeGolosTableAdapter()
        CType(Me.ObjavyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureQR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureEE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RScBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgPereplEE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgiUcEEPotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridPrihEE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPrihEEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridEE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcetEEHozBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcetEEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcastkiHozEEFuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.OperEEUcVm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperEEUcAllNIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperPoter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperPotNIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperEEUc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperEEUcNIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgPereplW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgiUcWBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridPrihW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPrihWBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcetWHozBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcastkiHozWBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperGUcNIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcastkiGazBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.BudPrih, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudRash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypSmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.StatRashBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRashod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRashScFuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.Dolgi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgUcDrPerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.VoprosGolos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoprosGolosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtvetGolos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtvetFIOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GolosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkRowChangeEventBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtvetGolosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgUcEEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatRashFFuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonitorPrihUcFuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonitorBudUcFuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypSm1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KvitEEFu1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffEEFuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SYTEVODataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonitorBudUcBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonitorPrihUcBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DolgHozPrPerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HozjainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SumTarifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtvetGolosCNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcastkiHozBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtvetVoprosRepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoprosGolosRep0BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NeGolosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ObjavyBindingSource
        '
        Me.ObjavyBindingSource.DataMember = "Objavy"
        Me.ObjavyBindingSource.DataSource = Me.SYTEVODataSet
        '
        'SYTEVODataSet
        '
        Me.SYTEVODataSet.DataSetName = "SYTEVODataSet"
        Me.SYTEVODataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1240, 743)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.PictureBox1)
        Me.TabPage7.Controls.Add(Me.ReportViewer2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1232, 717)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Объявление"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.ObjavyBindingSource, "File", True))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(94, 55)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(323, 243)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'ReportViewer2
        '
        Me.ReportViewer2.AutoScroll = True
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.ObjavyBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "ObleRo.Obyava.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Margin = New System.Windows.Forms.Padding(2)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.ShowBackButton = False
        Me.ReportViewer2.ShowFindControls = False
        Me.ReportViewer2.ShowPageNavigationControls = False
        Me.ReportViewer2.ShowRefreshButton = False
        Me.ReportViewer2.ShowStopButton = False
        Me.ReportViewer2.Size = New System.Drawing.Size(1232, 717)
        Me.ReportViewer2.TabIndex = 8
        Me.ReportViewer2.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.TextOb)
        Me.TabPage1.Controls.Add(Me.ButtonFF)
        Me.TabPage1.Controls.Add(Me.ButtonF)
        Me.TabPage1.Controls.Add(Me.ButtonB)
        Me.TabPage1.Controls.Add(Me.ButtonBB)
        Me.TabPage1.Controls.Add(Me.SSite)
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(1232, 700)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Сайт"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextOb
        '
        Me.TextOb.DataSource = Me.ObjavyBindingSource
        Me.TextOb.DisplayMember = "Name"
        Me.TextOb.FormattingEnabled = True
        Me.TextOb.Location = New System.Drawing.Point(243, 7)
        Me.TextOb.Margin = New System.Windows.Forms.Padding(2)
        Me.TextOb.Name = "TextOb"
        Me.TextOb.Size = New System.Drawing.Size(527, 21)
        Me.TextOb.TabIndex = 6
        Me.TextOb.ValueMember = "Id"
        Me.TextOb.Visible = False
        '
        'ButtonFF
        '
        Me.ButtonFF.Location = New System.Drawing.Point(206, 6)
        Me.ButtonFF.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonFF.Name = "ButtonFF"
        Me.ButtonFF.Size = New System.Drawing.Size(30, 23)
        Me.ButtonFF.TabIndex = 5
        Me.ButtonFF.Text = ">>"
        Me.ButtonFF.UseVisualStyleBackColor = True
        Me.ButtonFF.Visible = False
        '
        'ButtonF
        '
        Me.ButtonF.Location = New System.Drawing.Point(172, 6)
        Me.ButtonF.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonF.Name = "ButtonF"
        Me.ButtonF.Size = New System.Drawing.Size(30, 23)
        Me.ButtonF.TabIndex = 4
        Me.ButtonF.Text = ">"
        Me.ButtonF.UseVisualStyleBackColor = True
        Me.ButtonF.Visible = False
        '
        'ButtonB
        '
        Me.ButtonB.Location = New System.Drawing.Point(123, 6)
        Me.ButtonB.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonB.Name = "ButtonB"
        Me.ButtonB.Size = New System.Drawing.Size(30, 23)
        Me.ButtonB.TabIndex = 3
        Me.ButtonB.Text = "<"
        Me.ButtonB.UseVisualStyleBackColor = True
        Me.ButtonB.Visible = False
        '
        'ButtonBB
        '
        Me.ButtonBB.Location = New System.Drawing.Point(88, 6)
        Me.ButtonBB.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonBB.Name = "ButtonBB"
        Me.ButtonBB.Size = New System.Drawing.Size(30, 23)
        Me.ButtonBB.TabIndex = 2
        Me.ButtonBB.Text = "<<"
        Me.ButtonBB.UseVisualStyleBackColor = True
        Me.ButtonBB.Visible = False
        '
        'SSite
        '
        Me.SSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SSite.Location = New System.Drawing.Point(10, 6)
        Me.SSite.Margin = New System.Windows.Forms.Padding(2)
        Me.SSite.Name = "SSite"
        Me.SSite.Size = New System.Drawing.Size(66, 23)
        Me.SSite.TabIndex = 1
        Me.SSite.Text = "Сайт"
        Me.SSite.UseVisualStyleBackColor = True
        Me.SSite.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Location = New System.Drawing.Point(2, 7)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(2)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(15, 16)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1204, 3152)
        Me.WebBrowser1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.PictureQR)
        Me.TabPage2.Controls.Add(Me.Email)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Tlfon)
        Me.TabPage2.Controls.Add(Me.Adres)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.ReportViewer1)
        Me.TabPage2.Controls.Add(Me.BKvitan)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Hozjain)
        Me.TabPage2.Controls.Add(Me.Period)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(1232, 700)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Начисления и платежи"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureQR
        '
        Me.PictureQR.Location = New System.Drawing.Point(172, 607)
        Me.PictureQR.Name = "PictureQR"
        Me.PictureQR.Size = New System.Drawing.Size(193, 193)
        Me.PictureQR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureQR.TabIndex = 24
        Me.PictureQR.TabStop = False
        Me.PictureQR.Visible = False
        '
        'Email
        '
        Me.Email.Location = New System.Drawing.Point(1025, 28)
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        Me.Email.Size = New System.Drawing.Size(191, 20)
        Me.Email.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(967, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "E-mail"
        '
        'Tlfon
        '
        Me.Tlfon.Location = New System.Drawing.Point(742, 28)
        Me.Tlfon.Name = "Tlfon"
        Me.Tlfon.ReadOnly = True
        Me.Tlfon.Size = New System.Drawing.Size(191, 20)
        Me.Tlfon.TabIndex = 21
        '
        'Adres
        '
        Me.Adres.Location = New System.Drawing.Point(729, 5)
        Me.Adres.Name = "Adres"
        Me.Adres.ReadOnly = True
        Me.Adres.Size = New System.Drawing.Size(487, 20)
        Me.Adres.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(684, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Телефон"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(685, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Адрес"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "ObleRo.MonitorUc.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(8, 48)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(1212, 544)
        Me.ReportViewer1.TabIndex = 17
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'BKvitan
        '
        Me.BKvitan.Location = New System.Drawing.Point(33, 599)
        Me.BKvitan.Margin = New System.Windows.Forms.Padding(2)
        Me.BKvitan.Name = "BKvitan"
        Me.BKvitan.Size = New System.Drawing.Size(97, 45)
        Me.BKvitan.TabIndex = 16
        Me.BKvitan.Text = "Квитанция на оплату"
        Me.BKvitan.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(289, 20)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Владелец"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Отчетный период"
        '
        'Hozjain
        '
        Me.Hozjain.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.LinkBindingSource, "Hozjain", True))
        Me.Hozjain.Location = New System.Drawing.Point(365, 16)
        Me.Hozjain.Margin = New System.Windows.Forms.Padding(2)
        Me.Hozjain.Name = "Hozjain"
        Me.Hozjain.ReadOnly = True
        Me.Hozjain.Size = New System.Drawing.Size(305, 20)
        Me.Hozjain.TabIndex = 1
        '
        'LinkBindingSource
        '
        Me.LinkBindingSource.DataMember = "Link"
        Me.LinkBindingSource.DataSource = Me.SYTEVODataSet
        '
        'Period
        '
        Me.Period.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.LinkBindingSource, "Period", True))
        Me.Period.DataSource = Me.TPeriodBindingSource
        Me.Period.DisplayMember = "Period"
        Me.Period.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Period.Location = New System.Drawing.Point(126, 15)
        Me.Period.Margin = New System.Windows.Forms.Padding(2)
        Me.Period.Name = "Period"
        Me.Period.Size = New System.Drawing.Size(158, 21)
        Me.Period.TabIndex = 0
        Me.Period.ValueMember = "Period"
        '
        'TPeriodBindingSource
        '
        Me.TPeriodBindingSource.DataMember = "TPeriod"
        Me.TPeriodBindingSource.DataSource = Me.SYTEVODataSet
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.PictureEE)
        Me.TabPage3.Controls.Add(Me.PicturePot)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.CheckRs)
        Me.TabPage3.Controls.Add(Me.BKvitanPot)
        Me.TabPage3.Controls.Add(Me.BKvitanEE)
        Me.TabPage3.Controls.Add(Me.DolgPereplEE)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.DataGridPrihEE)
        Me.TabPage3.Controls.Add(Me.DataGridEE)
        Me.TabPage3.Controls.Add(Me.Okruglen)
        Me.TabPage3.Controls.Add(Me.CheckOkrugl)
        Me.TabPage3.Controls.Add(Me.VnestiPok)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Predupr)
        Me.TabPage3.Controls.Add(Me.NacislenoEE)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Nacisl2n)
        Me.TabPage3.Controls.Add(Me.Nacisl2d)
        Me.TabPage3.Controls.Add(Me.Nacisl1)
        Me.TabPage3.Controls.Add(Me.TekTar2n)
        Me.TabPage3.Controls.Add(Me.TekTar2d)
        Me.TabPage3.Controls.Add(Me.TekTar1)
        Me.TabPage3.Controls.Add(Me.RashodEE2n)
        Me.TabPage3.Controls.Add(Me.RashodEE2d)
        Me.TabPage3.Controls.Add(Me.RashodEE1)
        Me.TabPage3.Controls.Add(Me.NastKWTDN)
        Me.TabPage3.Controls.Add(Me.NastKWTDD)
        Me.TabPage3.Controls.Add(Me.NastKWTO)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.ProshKWTDN)
        Me.TabPage3.Controls.Add(Me.ProshKWTDD)
        Me.TabPage3.Controls.Add(Me.ProshKWTO)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.ProshData)
        Me.TabPage3.Controls.Add(Me.Tarif)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.NomUc)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(1232, 700)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Электроэнергия"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureEE
        '
        Me.PictureEE.Location = New System.Drawing.Point(167, 486)
        Me.PictureEE.Name = "PictureEE"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
