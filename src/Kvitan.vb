Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class Kvitan
    Private Sub Kvitan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connection strings must be set before Fill and GetData run.
            Me.DannyeTableAdapter.Connection.ConnectionString = FormSNg.Cs
            Me.RScTableAdapter.Connection.ConnectionString = FormSNg.Cs
            Me.DannyeTableAdapter.Fill(Me.SYTEVODataSet.Dannye)
            Dim repParamOsnovaniePl As New ReportParameter("OsnovaniePl", FormSNg.Kv_Osnovanie & " " & FormSNg.Kv_FIO) 'передаем в ЯО основание платежа
            Dim repParamFio As New ReportParameter("FIO", FormSNg.Kv_FIO) 'передаем в ЯО ФИО

            Dim repParamSumma As ReportParameter 'передаем в ЯО сумму
            Dim repParamRsc As ReportParameter 'передаем в ЯО Счет
            Dim repParamBank As ReportParameter 'передаем в ЯО Банк
            Dim repParamBik As ReportParameter 'передаем в ЯО Бик
            Dim repParamKorSc As ReportParameter 'передаем в ЯО КС
            If FormSNg.VybRs Then
                ' If no account has IdRs, First throws, the Catch reports the error and the report
                ' is never shown.
                repParamRsc = New ReportParameter("RSc", Me.RScTableAdapter.GetDataRsPoId(FormSNg.IdRs).First.NomRS) 'передаем в ЯО Счет
                repParamBank = New ReportParameter("Bank", Me.RScTableAdapter.GetDataRsPoId(FormSNg.IdRs).First.NBank) 'передаем в ЯО Банк
                repParamBik = New ReportParameter("BIK", Me.RScTableAdapter.GetDataRsPoId(FormSNg.IdRs).First.BIK) 'передаем в ЯО Бик
                repParamKorSc = New ReportParameter("KorSc", Me.RScTableAdapter.GetDataRsPoId(FormSNg.IdRs).First.RS) 'передаем в ЯО КС

            Else
                repParamRsc = New ReportParameter("RSc", Me.DannyeTableAdapter.GetData.First.Rsc) 'передаем в ЯО Счет
                repParamBank = New ReportParameter("Bank", Me.DannyeTableAdapter.GetData.First.Bank) 'передаем в ЯО Банк
                repParamBik = New ReportParameter("BIK", Me.DannyeTableAdapter.GetData.First.Bik) 'передаем в ЯО Бик
                repParamKorSc = New ReportParameter("KorSc", Me.DannyeTableAdapter.GetData.First.KorSc) 'передаем в ЯО КС
            End If

            Dim kop As String
            ' A sum that is non-numeric, zero or negative prints no amount.
            If IsNumeric(FormSNg.Kv_Summa) AndAlso CDec(FormSNg.Kv_Summa) > 0 Then
                ' Kopecks are the fractional part times 100, truncated rather than rounded:
                ' 1234.05 gives 5, then "05"; 1234.567 gives 56. Str puts a leading space before
                ' non-negative numbers, hence the Trim.
                kop = Str(Fix(((CDec(FormSNg.Kv_Summa) - Fix(CDec(FormSNg.Kv_Summa))) * 100)))
                kop = Trim(kop)
                If Len(kop) = 1 Then kop = "0" & kop
                repParamSumma = New ReportParameter("Summa", Str(Fix(CDec(FormSNg.Kv_Summa))) & " руб. " & kop & " коп.") 'передаем в ЯО сумму
            Else
                repParamSumma = New ReportParameter("Summa", " ") 'передаем в ЯО сумму
            End If

            ' "DataSet1" and "DataSet2" must match the dataset names in the embedded report
            ' Kvitan.rdlc.
            Dim rds As ReportDataSource = New ReportDataSource("DataSet1", Me.DannyeBindingSource)
            Dim rds2 As ReportDataSource = New ReportDataSource("DataSet2", Me.QRBindingSource)

            ' One QR row is reused. It is added only when the table is empty and is overwritten on
            ' every load.
            If Me.QRBindingSource.Count = 0 Then Me.QRBindingSource.AddNew()
            Me.QRBindingSource.MoveFirst()
            Dim currentTable As Data.DataRowView = Me.QRBindingSource.Current
            currentTable("Id") = 1
            currentTable("Data1") = ConvertImage(FormSNg.PictureQR.Image)
            Me.QRBindingSource.EndEdit()

            Me.ReportViewer.LocalReport.SetParameters(repParamOsnovaniePl)
            Me.ReportViewer.LocalReport.SetParameters(repParamFio)
            Me.ReportViewer.LocalReport.SetParameters(repParamSumma)
            Me.ReportViewer.LocalReport.SetParameters(repParamRsc)
            Me.ReportViewer.LocalReport.SetParameters(repParamBank)
            Me.ReportViewer.LocalReport.SetParameters(repParamBik)
            Me.ReportViewer.LocalReport.SetParameters(repParamKorSc)
            Me.ReportViewer.LocalReport.DataSources.Add(rds)
            Me.ReportViewer.LocalReport.DataSources.Add(rds2)

            Me.ReportViewer.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BClose_Click(sender As Object, e As EventArgs) Handles BClose.Click
        Close()
    End Sub

    Function ConvertImage(ByVal myImage As Image) As Byte()
        'Converts image to byte array to store in database
        Dim buffer As MemoryStream = New MemoryStream()

        Dim myArray As Byte()

        'Save image to stream
        myImage.Save(buffer, Imaging.ImageFormat.Jpeg)
        ' An upper bound of Length - 1 gives an array of exactly Length bytes.
        ReDim myArray(CInt(buffer.Length - 1))
        ' Save leaves the stream at its end, so rewind before reading.
        buffer.Position = 0
        buffer.Read(myArray, 0, CInt(buffer.Length))
        Return myArray
    End Function
End Class
