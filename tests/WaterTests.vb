''' <summary>
''' Runs one water reading from start to finish. It seeds a tariff type, a plot with an earlier
''' reading of 10 cold and 5 hot, and a price of 40 cold and 200 hot. It then enters 13 and 6 on the
''' form and checks the charge in the debt grid and in the stored row.
''' </summary>
Public Class WaterTests
    Private Const Uc = "Т-В1"

    <Fact>
    Public Sub EnteredWaterReadingsAreChargedAndTheDebtGrows()
        ' The type is inserted only when missing, so reruns do not add copies of it.
        If CInt(Scalar("SELECT COUNT(*) FROM TypTarW WHERE TypTarif = @p0", "Счетчики ХВ и ГВ")) = 0 Then
            Exec("INSERT INTO TypTarW (TypTarif) VALUES (@p0)", "Счетчики ХВ и ГВ")
        End If
        Dim tar = Scalar("SELECT MAX(Id) FROM TypTarW WHERE TypTarif = @p0", "Счетчики ХВ и ГВ")
        ' Readings are deleted before the plot row, so each run starts with only the seeded
        ' reading.
        Exec("DELETE FROM UcetW WHERE NomUc = @p0", Uc)
        Exec("DELETE FROM Ucastki WHERE NomUc = @p0", Uc)
        Exec("INSERT INTO Ucastki (NomUc, Hozjain, TarifW) VALUES (@p0, (SELECT Id FROM Hozjain WHERE FIO = @p1), @p2)", Uc, "Хозяин  73", tar)
        Exec("INSERT INTO UcetW (DataSnPok, Nacisleno, NomUc, KM, KMg, Tarif, Beg) VALUES (@p0, 0, @p1, 10, 5, @p2, @p3)", Today.AddMonths(-1), Uc, tar, True)
        ' Any price starting today or later is removed, so 40/200 is the only row dated today.
        Exec("DELETE FROM TariffW WHERE DataN >= @p0", Today)
        Exec("INSERT INTO TariffW (DataN, Cool, Hot) VALUES (@p0, 40, 200)", Today)
        Ui(Sub()
               Dim f = Login()
               f.NomUcW.SelectedValue = Uc
               f.TabControl1.SelectedTab = f.TabPage6
               Assert.Equal("10", f.ProshCool.Text)
               Assert.Equal("5", f.ProshHot.Text)
               Assert.Equal("Счетчики ХВ и ГВ", f.TarifW.Text)
               f.NastCool.Text = "13"
               f.NastHot.Text = "6"
               f.VnestiPokW.PerformClick()
               Assert.False(f.VnestiPokW.Visible)
               Dim row = f.DolgPereplW.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CType(r.DataBoundItem, DataRowView)("Участок").ToString() = Uc)
               ' 3 cold units at 40 plus 1 hot unit at 200 gives 120 + 200 = 320.
               Assert.Equal(320D, CDec(CType(row.DataBoundItem, DataRowView)("Долг_по_Воде")))
           End Sub)
        ' The entered reading is the row with Beg False, and its differences are 13 − 10 = 3 and 6
        ' − 5 = 1.
        Assert.Equal(3.0!, CSng(Scalar("SELECT dKM FROM UcetW WHERE NomUc = @p0 AND Beg = @p1", Uc, False)))
        Assert.Equal(1.0!, CSng(Scalar("SELECT dKMg FROM UcetW WHERE NomUc = @p0 AND Beg = @p1", Uc, False)))
        Assert.Equal(320D, CDec(Scalar("SELECT Nacisleno FROM UcetW WHERE NomUc = @p0 AND Beg = @p1", Uc, False)))
    End Sub
End Class
