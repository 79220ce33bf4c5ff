''' <summary>
''' Checks electricity readings on the main form's third tab: a valid reading is stored and charged,
''' a lower one is refused, and rounding changes only the form. OpenPlot resets the owner's plots,
''' readings and today's tariff before logging in. Dolg reads the first plot's debt from the form's
''' grid, and Readings counts that plot's rows in the database.
''' </summary>
Public Class ElectricityTests
    Private Const Uc = "Т-ЭЭ1"

    ''' <summary>
    ''' Two single-rate plots of the owner, his only ones, with opening readings of 100 kWh (Т-ЭЭ1)
    ''' and 200 kWh (Т-ЭЭ2) last month, no debt, and the tariff 5.50 per kWh from today; the
    ''' Электроэнергия tab opened without choosing a plot, so on the first one.
    ''' </summary>
    Private Shared Function OpenPlot() As FormSNg
        ' The tariff type is created only when missing and then taken by MAX(Id), so repeated runs
        ' share one.
        If CInt(Scalar("SELECT COUNT(*) FROM TypTarEE WHERE TypTarif = @p0", "Однотарифный")) = 0 Then
            Exec("INSERT INTO TypTarEE (TypTarif) VALUES (@p0)", "Однотарифный")
        End If
        Dim tar = Scalar("SELECT MAX(Id) FROM TypTarEE WHERE TypTarif = @p0", "Однотарифный")
        Exec("DELETE FROM UcetEE WHERE NomUc IN (@p0, 'Т-ЭЭ2')", Uc)
        ' All the owner's plots go, including one left by the account test, so the two below are
        ' his only plots.
        Exec("DELETE FROM Ucastki WHERE Hozjain IN (SELECT Id FROM Hozjain WHERE FIO = @p0)", "Хозяин  73")
        For Each p In {(Uc, 100), ("Т-ЭЭ2", 200)}
            Exec("INSERT INTO Ucastki (NomUc, Hozjain, TarifE) VALUES (@p0, (SELECT Id FROM Hozjain WHERE FIO = @p1), @p2)", p.Item1, "Хозяин  73", tar)
            Exec("INSERT INTO UcetEE (DataSnPok, Nacisleno, NomUc, KW, Tarif, Beg) VALUES (@p0, 0, @p1, @p2, @p3, @p4)", Today.AddMonths(-1), p.Item1, p.Item2, tar, True)
        Next
        ' Tariffs dated today or later are replaced, so 5.5 is the single-rate price in force.
        Exec("DELETE FROM TariffEE WHERE DataN >= @p0", Today)
        Exec("INSERT INTO TariffEE (DataN, Odnotar, DvuhtarDen, DvuhtarNoch) VALUES (@p0, 5.5, 6, 3)", Today)
        Dim f = Login()
        f.TabControl1.SelectedTab = f.TabPage3
        Return f
    End Function

    Private Shared Function Dolg(f As FormSNg) As Decimal
        ' Single throws if the plot's row is missing from the grid or appears twice.
        Dim row = f.DolgPereplEE.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CType(r.DataBoundItem, DataRowView)("Участок").ToString() = Uc)
        Return CDec(CType(row.DataBoundItem, DataRowView)("Долг по ЭЭ"))
    End Function

    Private Shared Function Readings() As Integer
        Return CInt(Scalar("SELECT COUNT(*) FROM UcetEE WHERE NomUc = @p0", Uc))
    End Function

    <Fact>
    Public Sub EnteredReadingIsChargedAndTheDebtGrows()
        Ui(Sub()
               Dim f = OpenPlot()
               Assert.Equal("100", f.ProshKWTO.Text)
               Assert.Equal("Однотарифный", f.Tarif.Text)
               Assert.Equal(5.5D, CDec(f.TekTar1.Text))
               Assert.Equal(0D, Dolg(f))
               f.NastKWTO.Text = "150"
               f.VnestiPok.PerformClick()
               Assert.Equal("Показания за текущий месяц внесены", f.Predupr.Text)
               Assert.False(f.VnestiPok.Visible)
               ' 150 − 100 = 50 kWh at 5.5 per kWh charges 275, which becomes the whole debt since
               ' none was owed before.
               Assert.Equal(275D, Dolg(f))
           End Sub)
        ' Beg False selects the row the button wrote, apart from the opening row written with
        ' True.
        Assert.Equal(150.0!, CSng(Scalar("SELECT KW FROM UcetEE WHERE NomUc = @p0 AND Beg = @p1", Uc, False)))
        Assert.Equal(50.0!, CSng(Scalar("SELECT dKW FROM UcetEE WHERE NomUc = @p0 AND Beg = @p1", Uc, False)))
        Assert.Equal(275D, CDec(Scalar("SELECT Nacisleno FROM UcetEE WHERE NomUc = @p0 AND Beg = @p1", Uc, False)))
    End Sub

    <Fact>
    Public Sub ReadingBelowThePreviousIsRefused()
        Ui(Sub()
               Dim f = OpenPlot()
               Messages.Clear()
               f.NastKWTO.Text = "90"
               f.VnestiPok.PerformClick()
               Assert.Contains(Messages, Function(m) m.Contains("меньше прошлых"))
               Assert.True(f.VnestiPok.Visible)
           End Sub)
        ' Only the opening reading remains.
        Assert.Equal(1, Readings())
    End Sub

    <Fact>
    Public Sub RoundingRoundsReadingAndSumAndWritesNothing()
        Ui(Sub()
               Dim f = OpenPlot()
               ' The comma is the decimal mark the form parses. 150.6 rounds to 151, so 51 kWh ×
               ' 5.5 = 280.5, and the sum rounds to 281.
               f.NastKWTO.Text = "150,6"
               f.CheckOkrugl.Checked = True
               f.Okruglen.PerformClick()
               Assert.Equal("151", f.NastKWTO.Text)
               Assert.Equal("51", f.RashodEE1.Text)
               Assert.Equal(280.5D, CDec(f.Nacisl1.Text))
               Assert.Equal(281D, CDec(f.NacislenoEE.Text))
           End Sub)
        Assert.Equal(1, Readings())
    End Sub
End Class
