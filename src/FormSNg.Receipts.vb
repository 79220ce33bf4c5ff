Imports QRCoder

Partial Public Class FormSNg
    Inherits Form

    ' The payment QR code of GOST R 56042-2014 (ST00012: UTF-8 text). The bank details come from Dannye,
    ' or from RSc by IdR when the account is chosen (VybRs). The sum is in kopecks and only when positive.
    Public Function QrKvit(Nazn As String, Summa As String, IdR As Object) As Bitmap
        ' When accounts can be chosen, the details come from the first RSc row for IdR. If that
        ' query returns no rows, First throws, and the caller's Try catches it.
        If VybRs Then
            Dim Rs = RScTableAdapter.GetDataRsPoId(CType(IdR, Integer)).First
            Rsc = Rs.NomRS
            Bank = Rs.NBank
            Bik = Rs.BIK
            KorSc = Rs.RS
        Else
            Dim Dn = DannyeTableAdapter1.GetData().First
            Rsc = Dn.Rsc
            Bank = Dn.Bank
            Bik = Dn.Bik
            KorSc = Dn.KorSc
        End If
        ' NaznPl and SumPl stay set after the return. KvitanOtkr copies them into the receipt
        ' fields, so QrKvit must run before it.
        NaznPl = Nazn
        SumPl = Summa
        Platel = Hozjain.Text
        QrString = "ST00012|Name=" & Nazva & "|PersonalAcc=" & Rsc & "|BankName=" & Bank & "|BIC=" & Bik & "|CorrespAcc=" & KorSc & "|PayeeINN=" & Inn & "|Purpose=" & NaznPl
        ' Summa "1234,56" becomes 1234.56 and then "|Sum=123456". Empty, non-numeric, zero or
        ' negative text leaves Sum out, so the payer enters the amount.
        If IsNumeric(SumPl) AndAlso CDec(SumPl) > 0 Then QrString = QrString & "|Sum=" & CStr(CLng(CDec(SumPl) * 100))
        QrString = QrString & "|LastName=" & Platel
        Dim QrGen As New QRCodeGenerator()
        ' The third argument forces UTF-8 encoding, which ST00012 requires. GetGraphic(5) draws
        ' each module as 5 by 5 pixels.
        Return New QRCode(QrGen.CreateQrCode(QrString, QRCodeGenerator.ECCLevel.M, True)).GetGraphic(5)
    End Function

    Public Sub KvitanEE()
        ' The picture is cleared first. If any step below fails, the exception is swallowed and
        ' the empty picture is the only sign of it, which KvitanOtkr checks.
        PictureEE.Image = Nothing
        Try
            Dim Dolg As Decimal
            ' With PoteriVm the losses are part of the electricity debt
            If PoteriVm Then
                ' DolgU is queried by plot only. A null result becomes 0 and is rounded to
                ' kopecks.
                Dolg = Math.Round(CDec(If(DolgUcEEpTableAdapter.DolgU(CType(NomUc.SelectedValue, String)), 0)), 2)
            Else
                ' Here the losses are excluded and get their own QR code in KvitanPot.
                Dolg = If(DolgiUcEEPotTableAdapter.DolgEE(Hozjain.Text, CType(NomUc.SelectedValue, String)), 0)
            End If
            PictureEE.Image = QrKvit("Оплата ЭЭ, участок " & NomUc.Text, CStr(Dolg), CheckRs.SelectedValue)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub KvitanPot()
        PicturePot.Image = Nothing
        ' In PoteriVm mode there is no separate losses receipt, so PicturePot stays empty.
        If PoteriVm Then Exit Sub
        Try
            Dim Dolg As Decimal = CDec(If(DolgiUcEEPotTableAdapter.DolgPoter(Hozjain.Text, CType(NomUc.SelectedValue, String)), 0))
            PicturePot.Image = QrKvit("Оплата потерь ЭЭ, участок " & NomUc.Text, CStr(Dolg), CheckRs.SelectedValue)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub KvitanW()
        PictureW.Image = Nothing
        Try
            Dim Dolg As Decimal = 0
            Dim DW = DolgiUcW1TableAdapter.GetData(CType(NomUcW.SelectedValue, String))
            ' Only the first row counts. A missing row or a null debt leaves 0, so the QR code has
            ' no Sum.
            If DW.Count > 0 AndAlso Not DW.First.IsДолг_по_ВодеNull Then Dolg = DW.First.Долг_по_Воде
            PictureW.Image = QrKvit("Оплата воды, участок " & NomUcW.Text, CStr(Dolg), CheckRs1.SelectedValue)
        Catch ex As Exception

        End Try
    End Sub

    ' The gas debt is "Задолженность на дату" of the chosen (last) row of the Gaz grid
    Public Sub KvitanG()
        PictureG.Image = Nothing
        Try
            Dim Dolg As Decimal = 0
            ' Val reads only the leading number with a period separator: "1520.75" gives 1520.75,
            ' and an empty cell gives 0.
            If Not IsNothing(OperGUcNIBindingSource.Current) Then Dolg = CDec(Val(CType(OperGUcNIBindingSource.Current, DataRowView)("Dolg").ToString))
            PictureG.Image = QrKvit("Оплата газа, участок " & NomUcGaz.Text, CStr(Dolg), CheckRs2.SelectedValue)
        Catch ex As Exception

        End Try
    End Sub

    ' The receipt of the QR code a Kvitan.. method has just built (NaznPl, SumPl)
    Private Sub KvitanOtkr(Pic As PictureBox, Rs As ComboBox)
        ' An empty picture means the Kvitan.. method before this call failed.
        If IsNothing(Pic.Image) Then
            i = MsgBox("Отсутствует соединение с сервером")
            Exit Sub
        End If
        Kv_Osnovanie = NaznPl
        Kv_FIO = Hozjain.Text
        Kv_Summa = SumPl
        ' IdRs is set from the same combo box that supplied the account to QrKvit.
        If VybRs Then IdRs = CType(Rs.SelectedValue, Integer)
        PictureQR.Image = Pic.Image
        ' The Kv_ fields and PictureQR are all set before the modal dialog opens.
        Kvitan.ShowDialog()
    End Sub

    Private Sub BKvitanEE_Click(sender As Object, e As EventArgs) Handles BKvitanEE.Click
        ' Each button rebuilds its QR code just before opening the receipt, so the current debt
        ' and account are used.
        KvitanEE()
        KvitanOtkr(PictureEE, CheckRs)
    End Sub

    Private Sub BKvitanPot_Click(sender As Object, e As EventArgs) Handles BKvitanPot.Click
        KvitanPot()
        KvitanOtkr(PicturePot, CheckRs)
    End Sub

    Private Sub BKvitanW_Click(sender As Object, e As EventArgs) Handles BKvitanW.Click
        KvitanW()
        KvitanOtkr(PictureW, CheckRs1)
    End Sub

    Private Sub BKvitGaz_Click(sender As Object, e As EventArgs) Handles BKvitGaz.Click
        KvitanG()
        KvitanOtkr(PictureG, CheckRs2)
    End Sub

End Class
