''' <summary>The main window's own jobs: the tabs the association allows, the EE and gas ledgers, budget, expenses, debtors.</summary>
Public Class MainWindowTests
    ''' <summary>
    ''' The owner's name as stored in Hozjain.FIO, double space included; each helper finds the
    ''' owner's Id by this exact text.
    ''' </summary>
    Private Const Owner As String = "Хозяин  73"

    ''' <summary>A plot of the owner made anew, without readings, charges or payments.</summary>
    Private Shared Sub Plot(uc As String, Optional tarifE As Integer = 0, Optional gaz As Boolean = False)
        ' Readings, budget rows and payments of the plot number are deleted before the plot
        ' itself, so a rerun starts from an empty ledger with no rows left from an earlier run.
        For Each t In {"UcetEE", "UcetG", "BudUc", "TPrih", "Ucastki"}
            Exec("DELETE FROM " & t & " WHERE NomUc = @p0", uc)
        Next
        ' The owner's Id is looked up by name inside the INSERT; if no Hozjain row has that FIO,
        ' no plot is inserted at all.
        Exec("INSERT INTO Ucastki (NomUc, Hozjain, TarifE, Gaz) SELECT @p0, Id, @p2, @p3 FROM Hozjain WHERE FIO = @p1", uc, Owner, tarifE, gaz)
    End Sub

    ''' <summary>An estimate made anew, without expense items or expenses.</summary>
    Private Shared Function Estimate(name As String) As Integer
        ' Expenses go first, then expense items, then the estimate, each found through the next,
        ' so the joins still reach their rows before those are removed.
        Exec("DELETE FROM TRash WHERE StRash IN (SELECT s.Id FROM StatRash s JOIN TypSm t ON t.Id = s.TypSm WHERE t.NTypSm = @p0)", name)
        Exec("DELETE FROM StatRash WHERE TypSm IN (SELECT Id FROM TypSm WHERE NTypSm = @p0)", name)
        Exec("DELETE FROM TypSm WHERE NTypSm = @p0", name)
        Exec("INSERT INTO TypSm (NTypSm) VALUES (@p0)", name)
        ' Earlier estimates of this name were just deleted, so MAX(Id) is the row inserted above.
        Return CInt(Scalar("SELECT MAX(Id) FROM TypSm WHERE NTypSm = @p0", name))
    End Function

    ''' <summary>An income item of the (first) estimate of that name, made anew.</summary>
    Private Shared Function Item(estimate As String, name As String) As Integer
        Exec("DELETE FROM StatPrih WHERE NStPrih = @p0", name)
        ' MIN(Id) ties the item to the oldest estimate of that name; with none, the aggregate
        ' still yields one row and TypSm is NULL.
        Exec("INSERT INTO StatPrih (NStPrih, TypSm) SELECT @p0, MIN(Id) FROM TypSm WHERE NTypSm = @p1", name, estimate)
        Return CInt(Scalar("SELECT MAX(Id) FROM StatPrih WHERE NStPrih = @p0", name))
    End Function

    Private Shared Sub Pay(uc As String, st As Integer, day As Date, sum As Decimal)
        ' Every payment is booked to the fixed period '2024-2025'.
        Exec("INSERT INTO TPrih (Data, Summa, StPrih, NomUc, Period) VALUES (@p0, @p1, @p2, @p3, '2024-2025')", day, sum, st, uc)
    End Sub

    ''' <summary>What a grid shows: per row the given columns, trimmed, spaces squeezed, joined by "|".</summary>
    Private Shared Function Shown(grid As DataGridView, ParamArray cols() As String) As String()
        ' Rows without a bound item, such as the new-row placeholder, are skipped. Values come
        ' from the bound DataRowView, not from cell formatting, so expected strings keep database
        ' forms like "4000.0000"; collapsing whitespace makes padding irrelevant.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.DataBoundItem IsNot Nothing).
            Select(Function(r) String.Join("|", cols.Select(Function(c) Text.RegularExpressions.Regex.Replace(CType(r.DataBoundItem, DataRowView)(c).ToString(), "\s+", " ").Trim()))).ToArray()
    End Function

    ''' <summary>What the user's choice in a list does.</summary>
    Private Shared Sub Pick(list As ComboBox, value As Object)
        ' WinForms raises SelectionChangeCommitted only for user choices, not when SelectedValue
        ' is set in code. The protected OnSelectionChangeCommitted is therefore invoked by
        ' reflection, so the form's handlers run as after a real pick.
        list.SelectedValue = value
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
    End Sub

    Private Shared Function Tabs(f As FormSNg) As String()
        ' Captions in on-screen order, so the assertions check both which tabs exist and their
        ' order.
        Return f.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
    End Function

    <Fact>
    Public Sub TabsFollowTheAssociationsFlagsAndTheOwnerIsShown()
        Try
            ' Removing every plot of the owner makes the first login the case without plots.
            Exec("DELETE FROM Ucastki WHERE Hozjain IN (SELECT Id FROM Hozjain WHERE FIO = @p0)", Owner)
            ' An owner without plots has no electricity or gas to see.
            Ui(Sub() Assert.Equal({"Объявление", "Сайт", "Начисления и платежи", "Вода", "Бюджет", "Расходы", "Должники", "Голосование"}, Tabs(Login())))
            ' One plot with TarifE 1 and gas on is expected to add both electricity tabs and the
            ' gas tab.
            Plot("Т-ОК1", 1, True)
            Exec("UPDATE Hozjain SET Tlf = '555-01', Adress = 'ул. Садовая, 1', EMail = 'h@sad.ru' WHERE FIO = @p0", Owner)
            Ui(Sub()
                   Dim f = Login()
                   Assert.Equal({"Объявление", "Сайт", "Начисления и платежи", "Электроэнергия", "Начисления и оплаты ЭЭ", "Вода",
                                 "Газ", "Бюджет", "Расходы", "Должники", "Голосование"}, Tabs(f))
                   Assert.Equal(Owner, f.Hozjain.Text)
                   ' NraUc is expected to join the plot number and the owner's phone.
                   Assert.Equal("Т-ОК1 Тел: 555-01", f.NraUc)
                   Assert.Equal({"ул. Садовая, 1", "555-01", "h@sad.ru"}, {f.Adres.Text, f.Tlfon.Text, f.Email.Text})
               End Sub)
            ' With every section flag off and Site empty, only the announcement, charges and
            ' voting tabs should remain.
            Exec("UPDATE Dannye SET EE = false, W = false, Gaz = false, LKBDG = false, LKRash = false, LKDolg = false, Site = ''")
            Ui(Sub() Assert.Equal({"Объявление", "Начисления и платежи", "Голосование"}, Tabs(Login())))
        Finally
            ' Other tests expect these sections on and the site set, so the flags are restored
            ' even when an assertion fails; the owner's contact fields are cleared for the same
            ' reason.
            Exec("UPDATE Dannye SET EE = true, W = true, Gaz = true, LKBDG = true, LKRash = true, LKDolg = true, Site = 'about:blank'")
            Exec("UPDATE Hozjain SET Tlf = NULL, Adress = NULL, EMail = NULL WHERE FIO = @p0", Owner)
        End Try
    End Sub

    <Fact>
    Public Sub ElectricityLedgerShowsTheOperationsWithTheDebtAtEachDate()
        ' The two-rate tariff type is created only when absent; its Id becomes the plot's TarifE.
        If CInt(Scalar("SELECT COUNT(*) FROM TypTarEE WHERE TypTarif = 'Двухтарифный'")) = 0 Then Exec("INSERT INTO TypTarEE (TypTarif) VALUES ('Двухтарифный')")
        Dim tar = CInt(Scalar("SELECT MAX(Id) FROM TypTarEE WHERE TypTarif = 'Двухтарифный'"))
        Plot("Т-ЖЭ1", tar)
        ' The Beg row holds the opening readings, 100 by day and 50 by night, with nothing
        ' charged.
        Exec("INSERT INTO UcetEE (DataSnPok, Nacisleno, NomUc, KWden, KWnoch, Tarif, Beg) VALUES ('2024-05-10', 0, 'Т-ЖЭ1', 100, 50, @p0, true)", tar)
        ' Next readings 130 and 60 give deltas of 30 and 10, charged 210.
        Exec("INSERT INTO UcetEE (DataSnPok, Nacisleno, NomUc, KWden, KWnoch, Tarif, dKWden, dKWnoch) VALUES ('2024-06-10', 210, 'Т-ЖЭ1', 130, 60, @p0, 30, 10)", tar)
        Pay("Т-ЖЭ1", Item("Оплата ЭЭ", "ЭЭ Т-ЖЭ1"), New Date(2024, 6, 20), 200)
        Ui(Sub()
               Dim f = Login()
               ' The plot is chosen before the ledger tab opens, so the tab shows this plot's
               ' ledger.
               f.NomUcEE.SelectedValue = "Т-ЖЭ1"
               f.TabControl1.SelectedTab = f.TabPage9
               ' Debt after each row: none at the opening, 210 after the charge, then 210 - 200
               ' paid = 10.
               Assert.Equal({"Начальные показания ( 0.00)||100.0|0.0|50.0|0.0|Двухтарифный",
                             "Начислено ( 210.00)|210.00|130.0|30.0|60.0|10.0|Двухтарифный",
                             "Оплата ( 200.00)|10.00|||||"}, Shown(f.OperEEUc, "OperS", "Dolg", "T1", "dT1", "T2", "dT2", "Tarif"))
               ' No single-rate readings: their columns are hidden.
               Assert.False(f.TADataGridViewTextBoxColumn.Visible Or f.DTADataGridViewTextBoxColumn.Visible)
               Assert.True(f.T1DataGridViewTextBoxColumn.Visible And f.T2DataGridViewTextBoxColumn.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub GasTabShowsTheLedgerAndAQrForTheDebt()
        Try
            Plot("Т-Г1", gaz:=True)
            ' Opening gas reading 100 with nothing charged; the next, 130, is a delta of 30
            ' charged 300.
            Exec("INSERT INTO UcetG (DataSnPok, NomUc, Nacisleno, Pok) VALUES ('2024-03-01', 'Т-Г1', 0, 100)")
            Exec("INSERT INTO UcetG (DataSnPok, NomUc, Nacisleno, Pok, dPok) VALUES ('2024-04-01', 'Т-Г1', 300, 130, 30)")
            Pay("Т-Г1", Item("Оплата газа", "Газ Т-Г1"), New Date(2024, 4, 10), 120)
            ' These bank details fill the payee fields of the expected QR payload; the finally
            ' block clears them again.
            Exec("UPDATE Dannye SET Rsc = '40703810000000000001', Bank = 'ПАО Банк', Bik = '044525000', KorSc = '30101810400000000225'")
            Ui(Sub()
                   Dim f = Login()
                   f.NomUcGaz.SelectedValue = "Т-Г1"
                   f.TabControl1.SelectedTab = f.TabPage11
                   ' Debt goes 0, then 300, then 300 - 120 paid = 180.
                   Assert.Equal({"Начислено ( 0.00)||100.0|0.0", "Начислено ( 300.00)|300.00|130.0|30.0", "Оплата ( 120.00)|180.00||"},
                                Shown(f.Gaz, "OperS", "Dolg", "Pok", "dPok"))
                   ' The QR is for the debt of the last row, 180.00.
                   Dim qr = New QRCoder.QRCode(New QRCoder.QRCodeGenerator().CreateQrCode("ST00012|Name=Демо|PersonalAcc=40703810000000000001|BankName=ПАО Банк|BIC=044525000|CorrespAcc=30101810400000000225|PayeeINN=0000000000|Purpose=Оплата газа, участок Т-Г1|Sum=18000|LastName=" & Owner, QRCoder.QRCodeGenerator.ECCLevel.M, True)).GetGraphic(5)
                   Assert.NotNull(f.PictureG.Image)
                   Dim png = Function(img As Image)
                                 Using ms As New IO.MemoryStream()
                                     img.Save(ms, Imaging.ImageFormat.Png)
                                     Return ms.ToArray()
                                 End Using
                             End Function
                   ' Both images are encoded to PNG the same way, so equal pictures give equal
                   ' bytes. The payload's Sum=18000 is the 180.00 debt in kopecks.
                   Assert.Equal(png(qr), png(f.PictureG.Image))
               End Sub)
        Finally
            Exec("UPDATE Dannye SET Rsc = NULL, Bank = NULL, Bik = NULL, KorSc = NULL")
        End Try
    End Sub

    <Fact>
    Public Sub BudgetShowsItemsAndTotalsOfTheEstimate()
        ' A fresh estimate; its Id is the value picked in SpTSmB.
        Dim ts = Estimate("Смета бюджета МО")
        ' The two 2024-2025 items total 10000. Свет Т-Б belongs to 2023-2024 and is expected to
        ' stay off the grid.
        Exec("INSERT INTO StatRash (NStRash, Period, TypSm, Summa) VALUES ('Охрана Т-Б', '2024-2025', @p0, 6000), ('Дороги Т-Б', '2024-2025', @p0, 4000), ('Свет Т-Б', '2023-2024', @p0, 900)", ts)
        ' The 1500 spent on Охрана becomes that row's Израсходовано and the SumRash total.
        Exec("INSERT INTO TRash (Data, StRash, Summa, Period) SELECT '2024-06-01', Id, 1500, '2024-2025' FROM StatRash WHERE NStRash = 'Охрана Т-Б'")
        Plot("Т-Б1")
        Dim st = Item("Смета бюджета МО", "Взнос Т-Б")
        ' A planned income of 10000; the 5000 payment below leaves 5000 not collected.
        Exec("INSERT INTO BudUc (NomUc, StPrih, Summa, Period) VALUES ('Т-Б1', @p0, 10000, '2024-2025')", st)
        Pay("Т-Б1", st, New Date(2024, 6, 1), 5000)
        Ui(Sub()
               Dim f = Login()
               f.TabControl1.SelectedTab = f.TabPage4
               Pick(f.SpTSmB, ts)
               ' Picking the estimate is expected to set the period its items use.
               Assert.Equal("2024-2025", f.PeriodB.SelectedValue)
               ' The expected Наполнение values are the 5000 received, split by each item's share
               ' of 10000: 4000 gives 2000 and 6000 gives 3000.
               Assert.Equal({"Дороги Т-Б|4000.0000|2000|0.0000", "Охрана Т-Б|6000.0000|3000|1500.0000"},
                            Shown(f.BudRash, "Статья расходов", "Бюджет", "Наполнение", "Израсходовано"))
               Assert.Equal({"Взнос Т-Б|10000.0000|5000.0000|5000.0000"}, Shown(f.BudPrih, "Статья прихода", "Бюджет", "Поступило", "Не собрано"))
               Assert.Equal(FormatCurrency(10000, 2), f.SumBudget.Text)
               Assert.Equal(FormatCurrency(1500, 2), f.SumRash.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub ExpensesBetweenTheDatesAndTheItemFilter()
        Dim ts = Estimate("Смета расходов МО")
        Exec("INSERT INTO StatRash (NStRash, Period, TypSm) VALUES ('Краска Т-Р', '2024-2025', @p0), ('Песок Т-Р', '2024-2025', @p0)", ts)
        ' Id of the sand item, picked later in the item filter.
        Dim sand = CInt(Scalar("SELECT Id FROM StatRash WHERE NStRash = 'Песок Т-Р'"))
        ' Each tuple is days before today, item, sum and description. The entry 20 days back is
        ' expected to fall outside the grid's default dates, so only the first two appear.
        For Each e In {(-3, "Краска Т-Р", 700, "забор"), (-2, "Песок Т-Р", 300, "дорожки"), (-20, "Краска Т-Р", 999, "давно")}
            Exec("INSERT INTO TRash (Data, StRash, Summa, Period, ODD) SELECT @p0, Id, @p1, '2024-2025', @p2 FROM StatRash WHERE NStRash = @p3", Today.AddDays(e.Item1), e.Item3, e.Item4, e.Item2)
        Next
        ' A period with no expense items, deleted first so the insert never duplicates it.
        Exec("DELETE FROM TPeriod WHERE Period = '2032-2033'")
        Exec("INSERT INTO TPeriod (Period) VALUES ('2032-2033')")
        Ui(Sub()
               Dim f = Login()
               f.TabControl1.SelectedTab = f.TabPage5
               Pump(1000)
               Assert.Equal({"Краска Т-Р|700.0000|забор", "Песок Т-Р|300.0000|дорожки"}, Shown(f.TRashod, "NStRash", "Summa", "ODD"))
               ' With the filter on and the sand item picked, only the sand expense should remain,
               ' and the item list should show.
               f.RashFiltr.Checked = True
               Pick(f.SpStRashFiltr, sand)
               Pump(1000)
               Assert.True(f.SpStRashFiltr.Visible)
               Assert.Equal({"Песок Т-Р|300.0000|дорожки"}, Shown(f.TRashod, "NStRash", "Summa", "ODD"))
               ' A period without expense items empties the item list, and the expenses follow the period.
               f.TabControl1.SelectedTab = f.TabPage1
               Pick(f.Period, "2032-2033")
               f.TabControl1.SelectedTab = f.TabPage5
               Pump(1000)
               Assert.Empty(Shown(f.TRashod, "NStRash"))
           End Sub)
    End Sub

    <Fact>
    Public Sub DebtorsAboveTheLimitAreListed()
        Try
            Estimate("Взносы Т-Д")
            Dim st = Item("Взносы Т-Д", "Взнос Т-Д")
            ' Each tuple is plot, planned fee and amount paid: Т-Д1 owes 2500 - 500 = 2000 and
            ' Т-Д2 owes 1500 - 800 = 700.
            For Each p In {("Т-Д1", 2500, 500), ("Т-Д2", 1500, 800)}
                Plot(p.Item1)
                Exec("INSERT INTO BudUc (NomUc, StPrih, Summa, Period) VALUES (@p0, @p1, @p2, '2023-2024')", p.Item1, st, p.Item2)
                Pay(p.Item1, st, New Date(2024, 6, 1), p.Item3)
            Next
            ' With a limit of 1000, only Т-Д1's 2000 exceeds it and Т-Д2's 700 is left out; the
            ' finally block resets the limit to 0.
            Exec("UPDATE Dannye SET LKGranDolg = 1000")
            Ui(Sub()
                   Dim f = Login()
                   f.TabControl1.SelectedTab = f.TabPage8
                   ' Other plots in the database may be in debt too, so only this test's plots are
                   ' compared.
                   Dim mine = Shown(f.Dolgi, "NomUc", "SumDolg", "Smeta").Where(Function(r) r.StartsWith("Т-Д")).ToArray()
                   Assert.Equal({"Т-Д1|2000.0000|Взносы Т-Д"}, mine)
               End Sub)
        Finally
            Exec("UPDATE Dannye SET LKGranDolg = 0")
        End Try
    End Sub
End Class
