Imports System.Globalization
Imports Microsoft.Reporting.WinForms

Partial Public Class FormSNg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The owner's charges and payments for the chosen period: the MonitorUc report.
    ''' </summary>
    Public Sub ReValMonitor()
        ' A failure in any fill or in the report setup lands in the Catch, and the report then
        ' keeps whatever it showed before.
        Try
            MonitorBudUcTableAdapter.Fill(SYTEVODataSet.MonitorBudUc, CType(Period.SelectedValue, String), Hozjain.Text, -1)
            MonitorPrihUcTableAdapter.Fill(SYTEVODataSet.MonitorPrihUc, CType(Period.SelectedValue, String), Hozjain.Text, -1)
            ' Debts from other periods, any above zero.
            DolgHozPrPerTableAdapter.Fill(SYTEVODataSet.DolgHozPrPer, CType(Period.SelectedValue, String), 0, Hozjain.Text)
            ' Cleared first so that each call leaves exactly the three named sources, not another
            ' set added on every period change.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", MonitorBudUcBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", MonitorPrihUcBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet3", DolgHozPrPerBindingSource))
            p1 = New ReportParameter("Period", CType(Period.SelectedValue, String))
            p2 = New ReportParameter("FIO", Hozjain.Text)
            ' p1 and p2 are form fields that this call overwrites; the report gets the period and
            ' owner name.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1, p2})
            ReportViewer1.RefreshReport()
        Catch
            i = MsgBox("Отсутствует соединение с сервером", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' The Электроэнергия tab for the chosen plot: previous readings, tariff, the window for entering
    ''' readings, reading history, payments, debts and overpayments.
    ''' </summary>
    Public Sub ReNomUcEE()
        Try
            ' Nothing chosen in NomUc leaves the whole tab untouched, including the text from the
            ' previous plot.
            If IsNothing(NomUc.SelectedValue) Then Exit Sub
            Dim NU As String = CType(NomUc.SelectedValue, String)
            Dim Pok As SYTEVODataSet.UcetEERow = Nothing
            UcetEETableAdapter.Fill(SYTEVODataSet.UcetEE, NU)
            ' The first row of the filled UcetEE is taken as the previous reading, so the choice
            ' rests on the order the query returns. An empty table leaves Pok as Nothing.
            If SYTEVODataSet.UcetEE.Count > 0 Then Pok = SYTEVODataSet.UcetEE(0)
            ZTarif = UcastkiTableAdapter.TarifE(NU)
            ZPrDog = UcastkiTableAdapter.PrDog(NU)

            ' Cleared before filling so that a plot without readings shows no values left over
            ' from the previously chosen plot.
            ProshKWTO.Text = ""
            ProshKWTDD.Text = ""
            ProshKWTDN.Text = ""
            ProshData.Text = ""
            Tarif.Text = ""
            If Not IsNothing(Pok) Then
                ' CStr uses the current culture, so 1234.5 may show as "1234,5". Chislo later
                ' turns the comma back into a point, so RaschetStr can still read it.
                If Not Pok.IsKWNull Then ProshKWTO.Text = CStr(CDec(Pok.KW))
                If Not Pok.IsKWdenNull Then ProshKWTDD.Text = CStr(CDec(Pok.KWden))
                If Not Pok.IsKWnochNull Then ProshKWTDN.Text = CStr(CDec(Pok.KWnoch))
                ProshData.Text = Pok.DataSnPok.ToShortDateString
                Tarif.Text = UcetEETableAdapter.NazvTarif(Pok.Id)
            End If

            Dim Tar = TariffEEFuTableAdapter1.GetData(Today)
            ' With no tariff row for today, the TekTar boxes keep their earlier text.
            If Tar.Count > 0 Then
                ' The tariff in force is the latest by date.
                TekTar1.Text = CStr(Tar(Tar.Count - 1).Odnotar)
                TekTar2d.Text = CStr(Tar(Tar.Count - 1).DvuhtarDen)
                TekTar2n.Text = CStr(Tar(Tar.Count - 1).DvuhtarNoch)
            End If

            ' Only the tariff rows with a previous reading can be entered.
            NastKWTO.Text = ""
            NastKWTDD.Text = ""
            NastKWTDN.Text = ""
            ' A row is enabled only when it has a previous reading. RaschetStr skips the same
            ' rows, so a disabled row never blocks the calculation.
            NastKWTO.Enabled = ProshKWTO.Text <> ""
            NastKWTDD.Enabled = ProshKWTDD.Text <> ""
            NastKWTDN.Enabled = ProshKWTDN.Text <> ""
            RashodEE1.Text = ""
            RashodEE2d.Text = ""
            RashodEE2n.Text = ""
            ' "_" is not a number, so Chislo rejects it and VnestiPok adds nothing for a row whose
            ' charge was never calculated.
            Nacisl1.Text = "_"
            Nacisl2d.Text = "_"
            Nacisl2n.Text = "_"
            NacislenoEE.Text = ""

            UcetEEHozTableAdapter.Fill(SYTEVODataSet.UcetEEHoz, Hozjain.Text)
            TPrihEETableAdapter.Fill(SYTEVODataSet.TPrihEE, Hozjain.Text, NU)
            DolgiUcEEPotTableAdapter.Fill(SYTEVODataSet.DolgiUcEEPot, Hozjain.Text)

            ' First throws when Dannye is empty, which ends in the Catch with the entry window
            ' left as it was.
            Dim Dn = DannyeTableAdapter1.GetData().First
            Dim Okno As Boolean = False
            ' The checks run in order: no reading at all, then already entered this month, then
            ' outside the day window, and only then is entry opened. For example, with days 20 to
            ' 25 and today the 18th, the window message is shown.
            If IsNothing(Pok) Then
                Predupr.Text = "Нет начальных показаний счетчика"
            ElseIf CBool(FlVnesEE) Or (Pok.DataSnPok.Month = Today.Month And Pok.DataSnPok.Year = Today.Year) Then
                Predupr.Text = "Показания за текущий месяц внесены"
            ElseIf Today.Day < Dn.NDenEE Or Today.Day > Dn.KDenEE Then
                Predupr.Text = "Показания принимаются с " & Dn.NDenEE & " по " & Dn.KDenEE & " число месяца"
            Else
                Predupr.Text = "Занесение текущих показаний"
                Okno = True
            End If
            ' Every entry control follows the one flag, so the boxes and buttons appear and
            ' disappear together.
            NastKWTO.Visible = Okno
            NastKWTDD.Visible = Okno
            NastKWTDN.Visible = Okno
            VnestiPok.Visible = Okno
            Okruglen.Visible = Okno
            CheckOkrugl.Visible = Okno

        Catch
            i = MsgBox("Отсутствует соединение с сервером", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' The Вода tab for the chosen plot, as ReNomUcEE.
    ''' </summary>
    Public Sub ReNomUcW()
        Try
            If IsNothing(NomUcW.SelectedValue) Then Exit Sub
            Dim NU As String = CType(NomUcW.SelectedValue, String)
            Dim Pok As SYTEVODataSet.UcetWRow = Nothing
            UcetWTableAdapter.Fill(SYTEVODataSet.UcetW, NU)
            ' As in ReNomUcEE, the first filled row is the previous reading.
            If SYTEVODataSet.UcetW.Count > 0 Then Pok = SYTEVODataSet.UcetW(0)
            ZTarifW = UcastkiTableAdapter.TarifW(NU)

            ProshCool.Text = ""
            ProshHot.Text = ""
            ProshDataW.Text = ""
            TarifW.Text = ""
            If Not IsNothing(Pok) Then
                If Not Pok.IsKMNull Then ProshCool.Text = CStr(CDec(Pok.KM))
                If Not Pok.IsKMgNull Then ProshHot.Text = CStr(CDec(Pok.KMg))
                ProshDataW.Text = Pok.DataSnPok.ToShortDateString
                TarifW.Text = UcetWTableAdapter.NazvTarif(Pok.Id)
            End If

            Dim Tar = TariffWTableAdapter.GetData(Today)
            If Tar.Count > 0 Then
                ' Here the first tariff row is used, while ReNomUcEE takes the last one.
                TekTarCool.Text = CStr(Tar(0).Cool)
                TekTarHot.Text = CStr(Tar(0).Hot)
            End If

            NastCool.Text = ""
            NastHot.Text = ""
            NastCool.Enabled = ProshCool.Text <> ""
            NastHot.Enabled = ProshHot.Text <> ""
            RashodCool.Text = ""
            RashodHot.Text = ""
            NacislCool.Text = "_"
            NacislHot.Text = "_"
            NacislenoW.Text = ""

            UcetWHozTableAdapter.Fill(SYTEVODataSet.UcetWHoz, Hozjain.Text)
            ' Water payments are filled by period and owner, unlike the electricity payments,
            ' which are filled by owner and plot.
            TPrihWTableAdapter.Fill(SYTEVODataSet.TPrihW, CType(Period.SelectedValue, String), Hozjain.Text)
            DolgiUcWTableAdapter.Fill(SYTEVODataSet.DolgiUcW, Hozjain.Text)

            Dim Dn = DannyeTableAdapter1.GetData().First
            Dim Okno As Boolean = False
            If IsNothing(Pok) Then
                PreduprW.Text = "Нет начальных показаний счетчиков"
            ElseIf CBool(FlVnesW) Or (Pok.DataSnPok.Month = Today.Month And Pok.DataSnPok.Year = Today.Year) Then
                PreduprW.Text = "Показания за текущий месяц внесены"
            ElseIf Today.Day < Dn.NDenW Or Today.Day > Dn.KDenW Then
                PreduprW.Text = "Показания принимаются с " & Dn.NDenW & " по " & Dn.KDenW & " число месяца"
            Else
                PreduprW.Text = "Занесение текущих показаний"
                Okno = True
            End If
            NastCool.Visible = Okno
            NastHot.Visible = Okno
            VnestiPokW.Visible = Okno
            OkruglenW.Visible = Okno
            CheckOkruglW.Visible = Okno

        Catch
            i = MsgBox("Отсутствует соединение с сервером", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' The number in a box; the decimal separator is a point or a comma.
    ''' </summary>
    Private Function Chislo(T As String, ByRef V As Decimal) As Boolean
        ' For example, " 12,5 " becomes "12.5" and gives 12.5. On a failed parse TryParse sets V
        ' to 0 and the result is False.
        Return Decimal.TryParse(Trim(T).Replace(",", "."), NumberStyles.Number, CultureInfo.InvariantCulture, V)
    End Function

    ''' <summary>
    ''' One tariff row: the current reading not below the previous one, consumption and charge by the
    ''' tariff. With Okrugl the reading is rounded to whole units. A row without a previous reading is skipped.
    ''' </summary>
    Private Function RaschetStr(Prosh As TextBox, Nast As TextBox, Rashod As TextBox, TekTar As TextBox, Nacisl As TextBox, Okrugl As Boolean, ByRef Summa As Decimal) As Boolean
        Dim P, N, T As Decimal
        ' A row with no previous reading returns True without touching Summa or its output boxes.
        If Prosh.Text = "" Then Return True
        If Not Chislo(Nast.Text, N) Then
            MsgBox("Введите текущие показания", MsgBoxStyle.Exclamation, "")
            Return False
        End If
        If Okrugl Then
            ' Half units round away from zero, so 1234.5 becomes 1235. The rounded value is
            ' written back, so the value stored later matches what is shown.
            N = Math.Round(N, 0, MidpointRounding.AwayFromZero)
            Nast.Text = CStr(N)
        End If
        ' The previous reading came from CStr in ReNomUcEE, and its parse result is not checked.
        Chislo(Prosh.Text, P)
        If N < P Then
            MsgBox("Текущие показания меньше прошлых: " & Prosh.Text, MsgBoxStyle.Exclamation, "")
            Return False
        End If
        ' An empty or unreadable tariff leaves T at 0, and the row is then charged 0.
        Chislo(TekTar.Text, T)
        Rashod.Text = CStr(N - P)
        ' For example, previous 1200, current 1350 and tariff 5.47 give 150 units and a charge of
        ' 820.50.
        Nacisl.Text = CStr(Math.Round((N - P) * T, 2, MidpointRounding.AwayFromZero))
        ' Summa adds the rounded row charges, so the total always equals the sum of the charges
        ' shown.
        Summa = Summa + Math.Round((N - P) * T, 2, MidpointRounding.AwayFromZero)
        Return True
    End Function

    ''' <summary>
    ''' Electricity consumption and charge; with CheckOkrugl the month's charge is rounded to roubles.
    ''' </summary>
    Private Function RaschetEE(Okrugl As Boolean) As Boolean
        Dim Summa As Decimal = 0
        ' The first failing row stops the calculation, and the output boxes of the rows after it
        ' keep their old text.
        If Not RaschetStr(ProshKWTO, NastKWTO, RashodEE1, TekTar1, Nacisl1, Okrugl, Summa) Then Return False
        If Not RaschetStr(ProshKWTDD, NastKWTDD, RashodEE2d, TekTar2d, Nacisl2d, Okrugl, Summa) Then Return False
        If Not RaschetStr(ProshKWTDN, NastKWTDN, RashodEE2n, TekTar2n, Nacisl2n, Okrugl, Summa) Then Return False
        ' This rounding is separate from Okrugl: CheckOkrugl rounds the month's total. For
        ' example, 820.50 + 310.25 = 1130.75 becomes 1131.
        If CheckOkrugl.Checked Then Summa = Math.Round(Summa, 0, MidpointRounding.AwayFromZero)
        NacislenoEE.Text = CStr(Summa)
        Return True
    End Function

    ''' <summary>
    ''' The same calculation for the cold and hot rows, with CheckOkruglW rounding the total.
    ''' </summary>
    Private Function RaschetW(Okrugl As Boolean) As Boolean
        Dim Summa As Decimal = 0
        If Not RaschetStr(ProshCool, NastCool, RashodCool, TekTarCool, NacislCool, Okrugl, Summa) Then Return False
        If Not RaschetStr(ProshHot, NastHot, RashodHot, TekTarHot, NacislHot, Okrugl, Summa) Then Return False
        If CheckOkruglW.Checked Then Summa = Math.Round(Summa, 0, MidpointRounding.AwayFromZero)
        NacislenoW.Text = CStr(Summa)
        Return True
    End Function

    ''' <summary>
    ''' The value of a box to write: Nothing when the tariff row is not used.
    ''' </summary>
    Private Function Pokaz(T As TextBox) As Single?
        ' An empty or unreadable box, such as a disabled row, gives Nothing rather than 0. A
        ' readable value is narrowed to Single.
        Dim V As Decimal
        If Chislo(T.Text, V) Then Return CSng(V)
        Return Nothing
    End Function

    Private Sub VnestiPok_Click(sender As Object, e As EventArgs) Handles VnestiPok.Click
        ' Readings are not rounded here. Any rounding already applied by Okruglen stays in the
        ' boxes and is stored as shown.
        If Not RaschetEE(False) Then Exit Sub
        Try
            Dim NU As String = CType(NomUc.SelectedValue, String)
            Dim Nac As Decimal = 0
            ' Nac is the total that may have been rounded by CheckOkrugl.
            Chislo(NacislenoEE.Text, Nac)
            ' Nagorelo is the charge for what was used, before the payment rounding: the losses are counted from it.
            Dim Nag As Decimal = 0
            ' Nag sums the unrounded row charges, skipping "_". In the example above, Nag is
            ' 1130.75 while Nac is 1131.
            For Each T In {Nacisl1, Nacisl2d, Nacisl2n}
                Dim V As Decimal
                If Chislo(T.Text, V) Then Nag = Nag + V
            Next
            ' Unused reading rows are stored as Nothing, while empty consumption boxes are stored
            ' as 0. The losses figure is looked up for the current year and month.
            UcetEETableAdapter.Insert(Today, Nac, NU, Pokaz(NastKWTO), Pokaz(NastKWTDD), Pokaz(NastKWTDN),
                                      UcastkiTableAdapter.TarifE(NU), False,
                                      If(Pokaz(RashodEE1), 0), If(Pokaz(RashodEE2d), 0), If(Pokaz(RashodEE2n), 0),
                                      CSng(UcetEETableAdapter.PoteriMax(Today.Year, Today.Month)),
                                      UcastkiTableAdapter.PrDog(NU), CSng(Nag))
            ' This flag makes the reload below report the readings as entered and hide the entry
            ' window.
            FlVnesEE = True
        Catch
            i = MsgBox("Отсутствует соединение с сервером", MsgBoxStyle.OkOnly, "")
            ' On failure the tab is not reloaded, so the entered values stay visible for another
            ' try.
            Exit Sub
        End Try
        ' The reload runs only after a successful insert, followed by the receipts, in the same
        ' order as TimerUcEE_Tick.
        ReNomUcEE()
        KvitanEE()
        KvitanPot()
    End Sub

    Private Sub VnestiPokW_Click(sender As Object, e As EventArgs) Handles VnestiPokW.Click
        If Not RaschetW(False) Then Exit Sub
        Try
            Dim NU As String = CType(NomUcW.SelectedValue, String)
            Dim Nac As Decimal = 0
            Chislo(NacislenoW.Text, Nac)
            UcetWTableAdapter.Insert(Today, Nac, NU, Pokaz(NastCool), Pokaz(NastHot),
                                     UcastkiTableAdapter.TarifW(NU), False,
                                     If(Pokaz(RashodCool), 0), If(Pokaz(RashodHot), 0))
            ' This flag makes ReNomUcW report the readings as entered.
            FlVnesW = True
        Catch
            i = MsgBox("Отсутствует соединение с сервером", MsgBoxStyle.OkOnly, "")
            Exit Sub
        End Try
        ReNomUcW()
        KvitanW()
    End Sub

    ''' <summary>
    ''' Rounds and recalculates only; nothing is stored until VnestiPok is clicked.
    ''' </summary>
    Private Sub Okruglen_Click(sender As Object, e As EventArgs) Handles Okruglen.Click
        RaschetEE(True)
    End Sub

    Private Sub OkruglenW_Click(sender As Object, e As EventArgs) Handles OkruglenW.Click
        RaschetW(True)
    End Sub

End Class
