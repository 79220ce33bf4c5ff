' Prepares the owner's main form after login. The load handler points every table adapter at the
' login form's connection string, then fills the data for the user named in that login field. It
' reads the first row of the Dannye table to decide which tabs, columns and labels stay visible.
' It also picks the working period and starts the announcement display. PozSpiskov runs last to
' fix bound lists left with nothing chosen. The two plot-selection handlers reset the charge
' fields and start a timer, and its tick recomputes for the chosen plot.
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Runtime.CompilerServices
Imports QRCoder

Partial Public Class FormSNg
    Inherits Form

    ''' <summary>
    ''' Public 8-point strikeout sans-serif font, created once for each form instance.
    ''' </summary>
    Public FontS As New Font(FontFamily.GenericSansSerif, 8, FontStyle.Strikeout)

    ''' <summary>
    ''' InitializeComponent must run first, because it creates every adapter, binding source and
    ''' control that the Load handler uses.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Any exception not caught by an inner Try jumps to the Catch at the end. That skips the
    ''' remaining steps, shows the fallback banner and a message box, and the Finally still restores
    ''' the cursor.
    ''' </summary>
    Private Sub FormSNg_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            VisiblMsg = True

            ' Each adapter gets the login connection string before any Fill or GetData call. An
            ' adapter left out would keep the connection string it was created with.
            Cs = My.Forms.LoginForm1.Cs
            Me.TPeriodTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.TypSmTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.TypSm1TableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.MonitorBudUcFuTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.MonitorBudUcNFuTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.MonitorPrihUcFuTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.MonitorPrihUcNFuTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.ObjavyTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.KvitEEFu1TableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.BudPTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.BudRTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.SumBudRashFuTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.SumStatRashFuTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcastkiHozEEFuTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcastkiHozTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.TRashScFuTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.StatRashFFuTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DannyeTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcetEETableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.TariffEEFuTableAdapter1.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.PokNeVnesenyTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcetWTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgUcEETableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcetWTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.TariffWTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcetWHozTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.TPrihWTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgiUcWTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcastkiHozWTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcetEEHozTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.TPrihEETableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgUcEE1TableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgiUcW1TableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcastkiTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgHozPrPerTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.MonitorBudUcTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.MonitorPrihUcTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.StatRashTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.ObjavyTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgiUcEEPotTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgUcDrPerTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.HozjainTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.SumTarifTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.Hozjain1TableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.Dannye1TableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.RScTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OperEEUcNITableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OperPotNITableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.GolosTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OtvetFIOTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OtvetGolosTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OtvetGolosCNameTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.VoprosGolosTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcastkiGazTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OperGUcNITableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcetGTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OperEEUcAllNITableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.DolgUcEEpTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.UcetEEKvitTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.IdGolNoTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.OtvetVoprosRepTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            Me.NeGolosTableAdapter.Connection.ConnectionString = My.Forms.LoginForm1.Cs
            ' From here on, the login user name is the key for every owner-specific query.
            Me.GolosTableAdapter.Fill(Me.SYTEVODataSet.Golos)
            Me.UcastkiHozTableAdapter.Fill(SYTEVODataSet.UcastkiHoz, My.Forms.LoginForm1.UsernameTextBox.Text)
            Me.UcastkiGazTableAdapter.Fill(Me.SYTEVODataSet.UcastkiGaz, My.Forms.LoginForm1.UsernameTextBox.Text)
            ' NraUc stays a single space when the owner has no plots. Otherwise it is each NomUc
            ' followed by a space, then the label and the phone. For example, plots 12 and 15 give
            ' "12 15 " plus the label and Tlf.
            PosG = -1
            NraUc = " "
            KolUc = UcastkiHozBindingSource.Count
            If KolUc > 0 Then
                NraUc = ""
                For i = 0 To KolUc - 1
                    ' The loop runs over the binding source count but indexes fresh GetData
                    ' results, so both must return the same rows in the same order.
                    NraUc = NraUc + UcastkiHozTableAdapter.GetData(My.Forms.LoginForm1.UsernameTextBox.Text).ElementAt(i).NomUc + " "
                Next
                ' First throws when there is no Hozjain row for this user, and the outer Catch
                ' then reports the server message.
                NraUc = NraUc + "Тел: " + HozjainTableAdapter.GetData(My.Forms.LoginForm1.UsernameTextBox.Text).First.Tlf
            End If

            ' When there are NeGolos rows, one message lists every NazvaGolos, each followed by a
            ' line feed.
            Me.NeGolosTableAdapter.Fill(Me.SYTEVODataSet.NeGolos, My.Forms.LoginForm1.UsernameTextBox.Text)
            If Me.NeGolosBindingSource.Count > 0 Then
                Dim sxx = " "
                For i = 0 To Me.NeGolosBindingSource.Count - 1
                    sxx = sxx + NeGolosTableAdapter.GetData(My.Forms.LoginForm1.UsernameTextBox.Text).ElementAt(i).NazvaGolos + Chr(10)
                Next

                MsgBox("Есть активные голосования:" + Chr(10) + sxx, vbInformation, "Внимание!")

            End If

            ' First throws on an empty Dannye table, and that ends the load through the outer
            ' Catch.
            Inn = DannyeTableAdapter1.GetData().First.Inn
            Nazva = DannyeTableAdapter1.GetData().First.Nazva

            RScTableAdapter.Fill(SYTEVODataSet.RSc)
            VybRs = Dannye1TableAdapter.GetData().First.VybRSc
            PoteriVm = Dannye1TableAdapter.GetData().First.PoteriVM
            ' When PoteriVm is true, the related button and picture are hidden.
            If PoteriVm Then BKvitanPot.Visible = False
            If PoteriVm Then PicturePot.Visible = False
            Me.IdDataGridViewTextBoxColumn1.Visible = False
            Me.IdDataGridViewTextBoxColumn2.Visible = False
            Me.IdVoprDataGridViewTextBoxColumn.Visible = False
            Me.IDDataGridViewTextBoxColumn3.Visible = False

            ' Tochka records whether "5.1" parses as a number under the current culture's
            ' settings.
            If IsNumeric("5.1") Then Tochka = True Else Tochka = False

            ' The three label/checkbox pairs appear only when VybRSc is set in the Dannye row.
            If VybRs Then
                Label42.Visible = True
                CheckRs.Visible = True
                Label70.Visible = True
                CheckRs1.Visible = True
                Label82.Visible = True
                CheckRs2.Visible = True
            End If

            Me.WindowState = FormWindowState.Maximized

            ' Both flags start cleared. The plot-selection handlers set FlUc and clear FlVnesEE.
            FlUc = False
            FlVnesEE = False

            ' The report is 96% of screen width, so a 1920-pixel screen gives 1843.2, which is
            ' stored as 1843.
            ReportViewer1.Width = My.Computer.Screen.Bounds.Width * 0.96


            ObjavyTableAdapter.Fill(Me.SYTEVODataSet.Objavy)

            Me.TypSm1TableAdapter.Fill(Me.SYTEVODataSet.TypSm1)

            Me.TPeriodTableAdapter.Fill(Me.SYTEVODataSet.TPeriod)

            Hozjain.Text = My.Forms.LoginForm1.UsernameTextBox.Text
            ' Hozjain.Text now holds the login name and serves as the owner key for the later
            ' fills.
            ClenT = HozjainTableAdapter.Cl(Hozjain.Text)
            ' When MinId returns a nonzero id, the vote list selects that item.
            If IdGolNoTableAdapter.MinId(Hozjain.Text) <> 0 Then
                NazvaGolos.SelectedValue = IdGolNoTableAdapter.MinId(Hozjain.Text)
            End If

            Try
                ' Errors from UpdateDatL are ignored so that login continues.
                Hozjain1TableAdapter.UpdateDatL(Trim(My.Forms.LoginForm1.UsernameTextBox.Text))
            Catch ex As Exception

            End Try

            ' The saved period is selected only if TPeriod contains it.
            If TPeriodTableAdapter.CountPer(My.Settings.PeriodEnter) > 0 Then
                Period.SelectedValue = My.Settings.PeriodEnter
            Else

            End If

            Try
                ' AktPeriod then overrides the saved period. The saved one stays only if reading
                ' AktPeriod throws, for example on an empty table.
                Period.SelectedValue = DannyeTableAdapter1.GetData().ElementAt(0).AktPeriod
            Catch ex As Exception
            End Try


            Me.IdVoprDataGridViewTextBoxColumn.Visible = False
            ReValBDG()

            DateTimePicker1.Value = DateTime.Now.AddDays(-8)

            ' This fill reads Period.SelectedValue, so it depends on the period chosen above.
            StatRashFFuTableAdapter1.Fill(SYTEVODataSet.StatRashFFu, Period.SelectedValue, SpTSmB.SelectedValue)
            StatRashTableAdapter.Fill(Me.SYTEVODataSet.StatRash, Period.SelectedValue, -1)
            UcastkiHozEEFuTableAdapter.Fill(SYTEVODataSet.UcastkiHozEEFu, Hozjain.Text)
            UcastkiHozWTableAdapter.Fill(SYTEVODataSet.UcastkiHozW, Hozjain.Text)

            ' These are the same "_" placeholders that the plot-selection handlers write.
            Nacisl1.Text = "_"
            Nacisl2d.Text = "_"
            Nacisl2n.Text = "_"
            SpStRashFiltr.Visible = False
            SpSmFiltr.Visible = False

            ' The filter is set before the fill, so only rows with Visibl = 1 are shown.
            Me.TypSmBindingSource.Filter = "Visibl = 1"
            TypSmTableAdapter.Fill(Me.SYTEVODataSet.TypSm)

            ' When the TypSm count query returns 0, both tabs are removed regardless of LKBDG.
            If TypSmTableAdapter.Count = 0 Then
                Me.TabControl1.TabPages.Remove(Me.TabPage5)
                Me.TabControl1.TabPages.Remove(Me.TabPage4)
            End If

            If Not DannyeTableAdapter1.GetData().First.LKBDG Then
                Me.TabControl1.TabPages.Remove(Me.TabPage4)
            End If

            ' An exception inside this block is swallowed and skips only the checks after it here.
            ' For example, if the address lookup throws, the EE, debt and gas tabs stay. Execution
            ' then resumes at the LKRash check.
            Try

                If DannyeTableAdapter1.GetData().First.LKAdr Then
                    If HozjainTableAdapter.GetData(Hozjain.Text).Count > 0 Then
                        Adres.Text = HozjainTableAdapter.GetData(Hozjain.Text).First.Adress
                        Tlfon.Text = HozjainTableAdapter.GetData(Hozjain.Text).First.Tlf
                        Email.Text = HozjainTableAdapter.GetData(Hozjain.Text).First.EMail
                    End If
                Else
                    Adres.Visible = False
                    Tlfon.Visible = False
                    Email.Visible = False
                    Label2.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                End If

                ' Or evaluates both sides. SumTar returns no value for an owner without plots.
                If If(SumTarifTableAdapter.SumTar(Hozjain.Text), 0) = 0 Or DannyeTableAdapter1.GetData().First.EE = False Then
                    ' Removal happens when the tariff sum is 0 or missing, or when EE is off in
                    ' Dannye.
                    Me.TabControl1.TabPages.Remove(Me.TabPage3)
                    Me.TabControl1.TabPages.Remove(TabPage9)
                End If
                If Not DannyeTableAdapter1.GetData().First.LKDolg Then
                    Me.TabControl1.TabPages.Remove(Me.TabPage8)
                Else
                    ' The debt grid is filled with "_" and the LKGranDolg value from Dannye.
                    DolgUcDrPerTableAdapter.Fill(Me.SYTEVODataSet.DolgUcDrPer, "_", DannyeTableAdapter1.GetData().First.LKGranDolg)
                End If

                ' Without LKDolgFIO the name column is hidden and the grid is sorted by plot
                ' number.
                If Not DannyeTableAdapter1.GetData().First.LKDolgFIO Then
                    FIODataGridViewTextBoxColumn.Visible = False
                    Dolgi.Sort(NomUcDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Ascending)
                End If

                ' The gas tab is removed if gas is off or the owner has no gas plots.
                If Not DannyeTableAdapter1.GetData().First.Gaz Or UcastkiGazBindingSource.Count = 0 Then
                    Me.TabControl1.TabPages.Remove(Me.TabPage11)
                End If

            Catch ex As Exception

            End Try



            If Not DannyeTableAdapter1.GetData().First.LKRash Then
                Me.TabControl1.TabPages.Remove(Me.TabPage5)
            End If

            If Not DannyeTableAdapter1.GetData().First.W Then
                Me.TabControl1.TabPages.Remove(Me.TabPage6)
            End If

            ' A missing or empty Site value removes TabPage1.
            SSiteSt = DannyeTableAdapter1.GetData().ElementAt(0).Site
            If SSiteSt = "" Or IsNothing(SSiteSt) Then
                Me.TabControl1.TabPages.Remove(Me.TabPage1)

            End If

            ' Sob is a fixed PDF path under the user's local application data folder.
            Sob = Application.LocalUserAppDataPath + "\ObTMP.pdf"

            ' Kob is the index of the last announcement, so 3 rows give 2 and none gives -1.
            Kob = Me.ObjavyTableAdapter1.GetData().Count - 1

            ' The designer hides the site button and the announcement list with its buttons.
            SSite.Visible = True
            ' With at least one announcement, the navigation buttons appear, Hdoc is set and
            ' Timer1 starts. The browser also loads the site, and the list moves to the newest
            ' row.
            If Kob >= 0 Then
                TextOb.Visible = True
                ButtonBB.Visible = True
                ButtonB.Visible = True
                ButtonF.Visible = True
                ButtonFF.Visible = True
                Hdoc = True
                Timer1.Start()
                WebBrowser1.Navigate(SSiteSt)
                Me.ObjavyBindingSource.MoveLast()


            Else
                ' With no announcements, the browser shows a scrolling banner instead of the site.
                WebBrowser1.DocumentText = "<html> <marquee width=100% height=50 hspasce=5 vspace=5 align=top bgcolor=#e0e0e0 direction=left loop=infinity behavior=scroll scrollamount=2 scrolldelay=1><h1>Информации пока нет! Переход на сайт - кнопка Сайт</h1></marquee> </html>"
            End If

        Catch
            ' This fallback banner and message box replace the normal display after any uncaught
            ' load error.
            WebBrowser1.DocumentText = "<html> <marquee width=100% height=50 hspasce=5 vspace=5 align=top bgcolor=#e0e0e0 direction=left loop=infinity behavior=scroll scrollamount=2 scrolldelay=1><h1>Информации пока нет!</h1></marquee> </html>"
            i = MsgBox("Отсутствует соединение с сервером")
        Finally
            Cursor.Current = Cursors.Default
        End Try

        ' Both reports refresh after the Try, so they refresh even when loading failed.
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        Me.IDDataGridViewTextBoxColumn3.Visible = False
        ' PozSpiskov runs last, after every list has been filled and bound.
        PozSpiskov(Me)
    End Sub

    ''' <summary>
    ''' Under Mono a bound list filled with two or more rows shows its first row with nothing chosen
    ''' (SelectedIndex -1). Each such list, in K or inside it, is set to its row, as .NET does itself.
    ''' </summary>
    Public Sub PozSpiskov(K As Control)
        ' TryCast gives Nothing for controls that are not ComboBoxes, so only bound combos are
        ' changed.
        Dim Sp = TryCast(K, ComboBox)
        If Not IsNothing(Sp) AndAlso Not IsNothing(Sp.DataSource) AndAlso Sp.SelectedIndex = -1 Then
            ' Position comes from the list's currency manager. A combo with 3 rows at Position 0
            ' and SelectedIndex -1 becomes index 0.
            Sp.SelectedIndex = Sp.BindingContext(Sp.DataSource).Position
        End If
        ' The recursion visits every child, so lists on tab pages and panels are covered too.
        For Each D As Control In K.Controls
            PozSpiskov(D)
        Next
    End Sub

    ''' <summary>
    ''' The recalculation is left to TimerUcEE, so it runs on a later tick after this event returns.
    ''' </summary>
    Private Sub NomUc_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NomUc.SelectionChangeCommitted
        Nacisl1.Text = "_"
        Nacisl2d.Text = "_"
        Nacisl2n.Text = "_"
        ' FlUc marks that a plot was chosen by hand. Load clears this flag.
        FlUc = True
        FlVnesEE = False
        ' The timer restarts the deferred EE and Pot recalculation for the newly chosen plot.
        Me.TimerUcEE.Start()

    End Sub

    ''' <summary>
    ''' This is the water counterpart of the EE handler above. It clears FlVnesW and uses TimerUcW.
    ''' </summary>
    Private Sub NomUcW_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NomUcW.SelectionChangeCommitted
        Nacisl1.Text = "_"
        Nacisl2d.Text = "_"
        Nacisl2n.Text = "_"
        FlUc = True
        FlVnesW = False
        Me.TimerUcW.Start()

    End Sub

    ''' <summary>
    ''' Stopping first makes the timer fire only once for each selection.
    ''' </summary>
    Private Sub TimerUcEE_Tick(sender As Object, e As EventArgs) Handles TimerUcEE.Tick
        Me.TimerUcEE.Stop()
        ReNomUcEE()
        ' The plot data is reloaded before both receipt routines run for the new plot.
        KvitanEE()
        KvitanPot()

    End Sub

    Private Sub TimerUcW_Tick(sender As Object, e As EventArgs) Handles TimerUcW.Tick
        ' Stopping first makes the water timer fire only once per selection, before the plot is
        ' reloaded and the receipt is built.
        Me.TimerUcW.Stop()
        ReNomUcW()
        KvitanW()

    End Sub

    ''' <summary>
    ''' This is a public entry point that only reloads the EE data for the current plot.
    ''' </summary>
    Sub ReValEE()
        ReNomUcEE()
    End Sub

End Class
