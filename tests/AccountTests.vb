''' <summary>
''' Seeds one plot with a 1500 charge in the current period, a 1200 charge in the earlier period and
''' one 500 payment. It then logs in, opens the second tab and checks the report's rendered text.
''' </summary>
Public Class AccountTests
    Private Const Uc = "Т-ВЗ1"

    <Fact>
    Public Sub ChargesAndPaymentsOfThePeriodAreShown()
        ' Removing the plot's charges, payments and the plot itself first lets the test run again
        ' on the same database.
        Exec("DELETE FROM BudUc WHERE NomUc = @p0", Uc)
        Exec("DELETE FROM TPrih WHERE NomUc = @p0", Uc)
        Exec("DELETE FROM Ucastki WHERE NomUc = @p0", Uc)
        Exec("INSERT INTO Ucastki (NomUc, Hozjain) VALUES (@p0, (SELECT Id FROM Hozjain WHERE FIO = @p1))", Uc, "Хозяин  73")
        ' The charge type and its item are created only when missing, so repeated runs add none.
        ' MAX(Id) then picks one item either way.
        If CInt(Scalar("SELECT COUNT(*) FROM TypSm WHERE NTypSm = @p0", "Членские взносы")) = 0 Then
            Exec("INSERT INTO TypSm (NTypSm) VALUES (@p0)", "Членские взносы")
            Exec("INSERT INTO StatPrih (NStPrih, TypSm) VALUES (@p0, (SELECT MAX(Id) FROM TypSm WHERE NTypSm = @p1))", "Членский взнос", "Членские взносы")
        End If
        Dim st = Scalar("SELECT MAX(Id) FROM StatPrih WHERE NStPrih = @p0", "Членский взнос")
        Exec("INSERT INTO BudUc (NomUc, StPrih, Summa, Peni, DatNac, Period) VALUES (@p0, @p1, 1500, 0, @p2, @p3)", Uc, st, New Date(2024, 6, 1), "2024-2025")
        ' This 1200 charge, less the 500 payment below, gives the debt of 700 asserted at the end.
        ' Being in 2023-2024, it must not be listed among the current period's charges.
        Exec("INSERT INTO BudUc (NomUc, StPrih, Summa, Peni, DatNac, Period) VALUES (@p0, @p1, 1200, 0, @p2, @p3)", Uc, st, New Date(2023, 6, 1), "2023-2024")
        Exec("INSERT INTO TPrih (Data, Summa, Opisanie, StPrih, NomUc, Period, OtKogo) VALUES (@p0, 500, @p1, @p2, @p3, @p4, @p5)", New Date(2024, 7, 1), "Взнос за участок", st, Uc, "2024-2025", "Хозяин  73")
        Ui(Sub()
               Dim f = Login()
               f.TabControl1.SelectedTab = f.TabPage2
               Dim report = f.ReportViewer1.RenderedText
               Assert.Contains("Period: 2024-2025", report)
               Assert.Contains("NomUc: " & Uc & "; NStPrih: Членский взнос; Summa: 1500", report)
               Assert.DoesNotContain("Summa: 1200", report)
               Assert.Contains("Opisanie: Взнос за участок; Summa: 500", report)
               ' The earlier period's charge less all payments is carried as debt.
               Assert.Contains("NomUc: " & Uc & "; FIO: Хозяин  73; SumDolg: 700", report)
           End Sub)
    End Sub
End Class
