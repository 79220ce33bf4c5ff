Imports System.Data.SqlClient
Imports ObleRo.SYTEVODataSetTableAdapters

''' <summary>The rules the data layer rests on, through the program's own TableAdapters.</summary>
Public Class DataLayerTests

    ''' <summary>An owner with one plot (electricity and water tariff 1); returns the plot number.</summary>
    Friend Shared Function NewOwnerWithPlot(fio As String, nomUc As String) As String
        ' The plot is then found by FIO, so the helper relies on that name being new. A second
        ' owner with the same FIO would make the SELECT insert the plot once per owner.
        Harness.Exec("INSERT INTO Hozjain (FIO, Tlf, Password, Cl) VALUES (@p0, '', '1', 1)", fio)
        Harness.Exec("INSERT INTO Ucastki (NomUc, Hozjain, TarifE, NDolgEE, TarifW, NDolgW, PrDogovor) " &
                     "SELECT @p0, Id, 1, 0, 1, 0, 0 FROM Hozjain WHERE FIO = @p1", nomUc, fio)
        Return nomUc
    End Function

    <Fact>
    Public Sub LoginFunctionAcceptsOnlyTheRightPassword()
        Dim a As New InOutHTableAdapter()
        a.Connection.ConnectionString = Harness.Cs
        ' The seeded owner's password 222 yields exactly one row, and a single wrong character
        ' yields none.
        Assert.Equal(1, a.GetData("Хозяин  73", "222").Count)
        Assert.Equal(0, a.GetData("Хозяин  73", "223").Count)
    End Sub

    <Fact>
    Public Sub ElectricityDebtAndOverpaymentFollowFromChargesAndPayments()
        Dim nomUc = NewOwnerWithPlot("Тест Долг ЭЭ", "DL-1")
        Harness.Exec("INSERT INTO UcetEE (DataSnPok, Nacisleno, NomUc, Tarif, Beg) VALUES (@p0, 550, @p1, 1, 0)", Date.Today, nomUc)
        ' The item is created under the existing type 'Оплата ЭЭ'. Without that type the SELECT
        ' inserts nothing and the payments below would insert nothing either.
        Harness.Exec("INSERT INTO StatPrih (NStPrih, TypSm, Poteri) SELECT 'ЭЭ за месяц', Id, 0 FROM TypSm WHERE NTypSm = 'Оплата ЭЭ'")
        Dim pay = "INSERT INTO TPrih (Data, Summa, Opisanie, StPrih, NomUc, Period) SELECT @p0, @p1, 'ЭЭ', Id, @p2, '2024-2025' FROM StatPrih WHERE NStPrih = 'ЭЭ за месяц'"
        Harness.Exec(pay, Date.Today, 200D, nomUc)
        Dim a As New DolgiUcEEPotTableAdapter()
        a.Connection.ConnectionString = Harness.Cs
        ' The charge is 550 and 200 has been paid, so the debt is 550 − 200 = 350.
        Assert.Equal(350D, a.DolgEE("Тест Долг ЭЭ", nomUc).Value)
        Harness.Exec(pay, Date.Today, 400D, nomUc)
        Assert.Equal(0D, a.DolgEE("Тест Долг ЭЭ", nomUc).Value)
        ' With 600 paid against 550 charged, the debt reads 0 and the excess of 50 appears as
        ' overpayment.
        Assert.Equal(50D, CDec(a.GetData("Тест Долг ЭЭ").First.Переплата_по_ЭЭ))
    End Sub

    <Fact>
    Public Sub ReadingInsertWritesOneRow()
        Dim nomUc = NewOwnerWithPlot("Тест Вставка", "IN-1")
        Dim a As New UcetWTableAdapter()
        a.Connection.ConnectionString = Harness.Cs
        ' Insert returns the rows affected, so 1 means exactly one reading was written.
        Assert.Equal(1, a.Insert(Date.Today, 123.45D, nomUc, 10, 5, 1, False, 10, 5))
        Dim row = a.GetData(nomUc).Single()
        Assert.Equal(123.45D, row.Nacisleno)
        Assert.Equal(10.0F, row.KM)
    End Sub

    <Fact>
    Public Sub BudgetFunctionsFilterByEstimateWithMinusOneForAll()
        Harness.Exec("INSERT INTO TypSm (NTypSm, Visibl) VALUES ('Смета Т1', 1), ('Смета Т2', 1)")
        ' T-SQL's + joins the strings, giving each estimate one 1000 item in 2030-2031.
        Harness.Exec("INSERT INTO StatRash (NStRash, Period, TypSm, Summa) SELECT 'Статья ' + NTypSm, '2030-2031', Id, 1000 FROM TypSm WHERE NTypSm IN ('Смета Т1', 'Смета Т2')")
        Dim ts = CInt(Harness.Scalar("SELECT Id FROM TypSm WHERE NTypSm = 'Смета Т1'"))
        Dim a As New BudRTableAdapter()
        a.Connection.ConnectionString = Harness.Cs
        ' −1 means all estimates: both items come back. Passing the first estimate's Id keeps only
        ' its own item.
        Assert.Equal(2, a.GetData("2030-2031", -1).Count)
        Assert.Equal("Статья Смета Т1", a.GetData("2030-2031", ts).Single().Статья_расходов)
    End Sub

    <Fact>
    Public Sub FailingStatementReachesTheProgramAsSqlException()
        NewOwnerWithPlot("Тест Ошибка", "ER-1")
        Dim a As New UcastkiTableAdapter()
        a.Connection.ConnectionString = Harness.Cs
        ' ER-1 was already created above. Inserting it again with no owner must surface as
        ' SqlException, not another exception type.
        Assert.Throws(Of SqlException)(Function() a.Insert("ER-1", Nothing, 1, 0, 1, 0, False))
    End Sub
End Class
