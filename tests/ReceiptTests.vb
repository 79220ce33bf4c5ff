Imports System.IO
Imports QRCoder

''' <summary>Payment QR codes on the tabs and the printable receipts (Kvitan, KvitVznos).</summary>
Public Class ReceiptTests
    ''' <summary>
    ''' The owner's name as stored in Hozjain.FIO; PutPlot and RemovePlot select the owner's plots
    ''' by it.
    ''' </summary>
    Private Const Owner As String = "Хозяин  73"

    ' The owner's plots Q1 and Q2, his only ones, each: EE debt 1234.56 (opening), water 500.05, gas;
    ' Q1 losses 45.50, gas 321.40; the association's bank details; two accounts to choose from
    ' (the program lists all but ID 1).
    Private Sub PutPlot()
        ' Clearing first lets the fixed account IDs 901 and 902 and the plot numbers be inserted
        ' even after a run that ended without cleanup.
        RemovePlot()
        Exec("UPDATE Dannye SET Rsc = '40703810000000000001', Bank = 'ПАО Банк', Bik = '044525000', KorSc = '30101810400000000225'")
        Exec("INSERT INTO RSc (ID, NomRS, NBank, BIK, RS, Naz) VALUES (901, '40703810000000000901', 'Банк А', '044525901', '30101810000000000901', 'Счет А'), (902, '40703810000000000902', 'Банк Б', '044525902', '30101810000000000902', 'Счет Б')")
        ' The VALUES list gives the owner both Q1 and Q2 in one statement, each with tariffs 1, EE
        ' debt 1234.56, water debt 500.05 and gas.
        Exec("INSERT INTO Ucastki (NomUc, Hozjain, TarifE, NDolgEE, TarifW, NDolgW, Gaz) SELECT n, Id, 1, 1234.56, 1, 500.05, true FROM Hozjain, (VALUES ('Q1'), ('Q2')) AS v (n) WHERE FIO = @p0", Owner)
        ' The ConctPot of 45.5 is the losses amount the losses receipt prints as 45.50.
        Exec("INSERT INTO UcetEE (DataSnPok, Nacisleno, NomUc, KW, ConctPot) VALUES (@p0, 0, 'Q1', 100, 45.5)", Date.Today.AddDays(-3))
        Exec("INSERT INTO UcetG (DataSnPok, NomUc, Nacisleno, Pok) VALUES (@p0, 'Q1', 321.4, 10)", Date.Today.AddDays(-3))
    End Sub

    Private Sub RemovePlot()
        ' Only Q1 gets readings and budget rows, so only Q1's are deleted here; both plots go with
        ' the owner's Ucastki delete.
        Exec("DELETE FROM UcetEE WHERE NomUc = 'Q1'")
        Exec("DELETE FROM UcetG WHERE NomUc = 'Q1'")
        Exec("DELETE FROM BudUc WHERE NomUc = 'Q1'")
        ' Income items are removed before the estimates they refer to; these are the rows the fee
        ' receipt test inserts.
        Exec("DELETE FROM StatPrih WHERE NStPrih IN ('Взнос Q1', 'Целевой Q1')")
        Exec("DELETE FROM TypSm WHERE NTypSm IN ('Взносы Q1', 'Целевые Q1')")
        Exec("DELETE FROM Ucastki WHERE Hozjain IN (SELECT Id FROM Hozjain WHERE FIO = @p0)", Owner)
        Exec("DELETE FROM RSc WHERE ID IN (901, 902)")
        ' Also turns off the account choice and meter-billed losses that some tests switch on.
        Exec("UPDATE Dannye SET Rsc = NULL, Bank = NULL, Bik = NULL, KorSc = NULL, VybRSc = false, PoteriVM = false")
    End Sub

    Private Shared Function Png(img As Image) As Byte()
        Using ms As New MemoryStream()
            ' Encoding both images as PNG turns a picture comparison into a byte comparison.
            img.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    ' The picture is the QR of exactly this payload.
    Private Shared Sub AssertQr(payload As String, img As Image)
        Assert.NotNull(img)
        ' Built with error correction M, forced UTF-8 for the Cyrillic text and 5 pixels per
        ' module, the settings the program's picture is expected to match.
        Dim expected = New QRCode(New QRCodeGenerator().CreateQrCode(payload, QRCodeGenerator.ECCLevel.M, True)).GetGraphic(5)
        Assert.Equal(Png(expected), Png(img))
    End Sub

    ' Clicks a button whose work ends in the modal receipt; a UI timer reads the receipt's report
    ' once it is up and closes it. Nothing when the receipt does not open.
    Private Shared Function ReceiptOf(click As Action) As String
        ' Stays Nothing unless a tick saw the receipt open.
        Dim text As String = Nothing
        Dim t As New Timer With {.Interval = 200}
        ' click() blocks while the receipt is shown modally, but the modal loop still dispatches
        ' timer ticks. This handler runs inside that loop, reads the rendered report and closes
        ' the form, which lets click() return.
        AddHandler t.Tick, Sub()
                   If Not Forms.Kvitan.Visible Then Return
                   text = Forms.Kvitan.ReportViewer.RenderedText
                   Forms.Kvitan.Close()
               End Sub
        t.Start()
        click()
        ' Stopped once click returns, so no tick fires during later steps.
        t.Stop()
        Return text
    End Function

    <Fact>
    Public Sub ElectricityTabShowsPaymentQrForThePlotsDebt()
        Try
            PutPlot()
            Ui(Sub()
                   Dim f = Login()
                   ' The plot is chosen before the tab opens, so the EE tab shows Q1.
                   f.NomUc.SelectedValue = "Q1"
                   f.TabControl1.SelectedTab = f.TabPage3
                   Pump()
                   ' Sum=123456 is the 1234.56 EE debt in kopecks; with the account choice off,
                   ' the payee fields are the Dannye bank details.
                   AssertQr("ST00012|Name=Демо|PersonalAcc=40703810000000000001|BankName=ПАО Банк|BIC=044525000|CorrespAcc=30101810400000000225|PayeeINN=0000000000|Purpose=Оплата ЭЭ, участок Q1|Sum=123456|LastName=" & Owner, f.PictureEE.Image)
               End Sub)
        Finally
            RemovePlot()
        End Try
    End Sub

    <Fact>
    Public Sub EachReceiptButtonPrintsOwnerPurposeSumAccountAndQr()
        Try
            PutPlot()
            ' With the account choice on, CheckRs decides which account the receipts and QR use.
            Exec("UPDATE Dannye SET VybRSc = true")
            Ui(Sub()
                   Dim f = Login()
                   f.NomUc.SelectedValue = "Q1"
                   f.NomUcW.SelectedValue = "Q1"
                   f.NomUcGaz.SelectedValue = "Q1"
                   ' Account 902 is expected in every receipt's RSc line and in the final QR.
                   f.CheckRs.SelectedValue = 902
                   ' Each case: tab to show, button to click, purpose, and amount as the receipt
                   ' writes it.
                   Dim cases = {
                       (f.TabPage3, f.BKvitanEE, "Оплата ЭЭ, участок Q1", "1234 руб. 56 коп."),
                       (f.TabPage3, f.BKvitanPot, "Оплата потерь ЭЭ, участок Q1", "45 руб. 50 коп."),
                       (f.TabPage6, f.BKvitanW, "Оплата воды, участок Q1", "500 руб. 05 коп."),
                       (f.TabPage11, f.BKvitGaz, "Оплата газа, участок Q1", "321 руб. 40 коп.")}
                   For Each c In cases
                       f.TabControl1.SelectedTab = c.Item1
                       Pump()
                       ' Each report must carry the purpose followed by the owner, the owner, the
                       ' amount, the chosen account and non-empty QR image data.
                       Dim report = ReceiptOf(AddressOf c.Item2.PerformClick)
                       Assert.NotNull(report)
                       Assert.Contains("OsnovaniePl: " & c.Item3 & " " & Owner & Environment.NewLine, report)
                       Assert.Contains("FIO: " & Owner & Environment.NewLine, report)
                       Assert.Contains(c.Item4, report)
                       Assert.Contains("RSc: 40703810000000000902", report)
                       Assert.Matches("Data1: [1-9][0-9]* bytes", report)
                   Next
                   ' After the last case, the gas receipt, PictureQR holds its QR: account 902 and
                   ' Sum=32140 for 321.40.
                   AssertQr("ST00012|Name=Демо|PersonalAcc=40703810000000000902|BankName=Банк Б|BIC=044525902|CorrespAcc=30101810000000000902|PayeeINN=0000000000|Purpose=Оплата газа, участок Q1|Sum=32140|LastName=" & Owner, f.PictureQR.Image)
               End Sub)
        Finally
            RemovePlot()
        End Try
    End Sub

    <Fact>
    Public Sub WithoutDebtTheQrHasNoSumAndTheReceiptNoAmount()
        Try
            PutPlot()
            ' Only the water debt is zeroed. The expected payload then has no Sum field, and the
            ' receipt's Summa line is empty.
            Exec("UPDATE Ucastki SET NDolgW = 0 WHERE NomUc = 'Q1'")
            Ui(Sub()
                   Dim f = Login()
                   f.NomUcW.SelectedValue = "Q1"
                   f.TabControl1.SelectedTab = f.TabPage6
                   Pump()
                   AssertQr("ST00012|Name=Демо|PersonalAcc=40703810000000000001|BankName=ПАО Банк|BIC=044525000|CorrespAcc=30101810400000000225|PayeeINN=0000000000|Purpose=Оплата воды, участок Q1|LastName=" & Owner, f.PictureW.Image)
                   Assert.Contains("Summa:  " & Environment.NewLine, ReceiptOf(AddressOf f.BKvitanW.PerformClick))
               End Sub)
        Finally
            RemovePlot()
        End Try
    End Sub

    <Fact>
    Public Sub LossesBilledWithTheMeterGoIntoTheElectricityReceipt()
        Try
            PutPlot()
            Exec("UPDATE Dannye SET PoteriVM = true")
            Ui(Sub()
                   Dim f = Login()
                   f.NomUc.SelectedValue = "Q1"
                   f.TabControl1.SelectedTab = f.TabPage3
                   Pump()
                   ' With losses billed with the meter, no separate losses QR is drawn.
                   Assert.Null(f.PicturePot.Image)
                   ' The EE receipt adds the losses to the debt: 1234.56 + 45.50 = 1280.06.
                   Assert.Contains("Summa:  1280 руб. 06 коп.", ReceiptOf(AddressOf f.BKvitanEE.PerformClick))
               End Sub)
        Finally
            RemovePlot()
        End Try
    End Sub

    ' The dialog opens on the first plot and its first estimate: that estimate's debt is the sum.
    <Fact>
    Public Sub FeeReceiptTakesTheEstimateDebtOfThePlot()
        Try
            PutPlot()
            ' Expected amounts are plan plus Peni: 2500 + 0.75 and 1000 + 0.
            Dim debts As New Dictionary(Of String, String) From {{"Взносы Q1", "2500 руб. 75 коп."}, {"Целевые Q1", "1000 руб. 00 коп."}}
            For Each d In {("Взносы Q1", "Взнос Q1", 2500D, 0.75D), ("Целевые Q1", "Целевой Q1", 1000D, 0D)}
                Exec("INSERT INTO TypSm (NTypSm) VALUES (@p0)", d.Item1)
                Exec("INSERT INTO StatPrih (NStPrih, TypSm) SELECT @p0, Id FROM TypSm WHERE NTypSm = @p1", d.Item2, d.Item1)
                Exec("INSERT INTO BudUc (NomUc, StPrih, Summa, Peni, Period) SELECT 'Q1', Id, @p1, @p2, '2024-2025' FROM StatPrih WHERE NStPrih = @p0", d.Item2, d.Item3, d.Item4)
            Next
            Ui(Sub()
                   Dim f = Login()
                   Dim report As String = Nothing
                   Dim plot As String = Nothing
                   Dim estimate As String = Nothing
                   ' Watches for the fee dialog, which BKvitan opens modally.
                   Dim t As New Timer With {.Interval = 300}
                   AddHandler t.Tick, Sub()
                                          If Not Forms.KvitVznos.Visible Then Return
                                          ' Stopped at once, so it cannot fire again while the
                                          ' nested receipt is open or while the dialog closes.
                                          t.Stop()
                                          plot = Forms.KvitVznos.NomUc.Text
                                          ' The estimate the dialog starts on is read from it, so
                                          ' the expected amount is looked up rather than assumed.
                                          estimate = Forms.KvitVznos.Smeta.Text.Replace("по смете ", "")
                                          ' ReceiptOf's own timer catches the receipt the dialog's
                                          ' button opens, while this tick is still running.
                                          report = ReceiptOf(AddressOf Forms.KvitVznos.BKvitan.PerformClick)
                                          Forms.KvitVznos.Close()
                                      End Sub
                   f.TabControl1.SelectedTab = f.TabPage2
                   Pump()
                   Messages.Clear()
                   t.Start()
                   f.BKvitan.PerformClick()
                   ' No message box is expected along the whole path.
                   Assert.Empty(Messages)
                   Assert.Equal("Q1", plot)
                   Assert.NotNull(report)
                   Assert.Contains("OsnovaniePl: Оплата по смете " & estimate & ", участок Q1 " & Owner, report)
                   Assert.Contains(debts(estimate), report)
               End Sub)
        Finally
            RemovePlot()
        End Try
    End Sub
End Class
