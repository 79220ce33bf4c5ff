''' <summary>
''' Builds a receipt for a payment by estimate for one of the owner's plots. On load, three adapters
''' get FormSNg's connection string, and the plots and accounts are filled. ReSmeta then fills the
''' chosen plot's per-estimate debts and copies the chosen estimate's value into Summa. Choosing a
''' plot reruns ReSmeta, while choosing an estimate only copies its value. The button writes the
''' basis, name and sum into FormSNg's Kv_ fields, builds the QR through FormSNg.QrKvit and opens
''' Kvitan modally.
''' </summary>
Public Class KvitVznos
    Private Sub KvitVznos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connections must be set before any of the fills below.
            Me.UcastkiHozTableAdapter.Connection.ConnectionString = FormSNg.Cs
            Me.DolgUcStatTableAdapter.Connection.ConnectionString = FormSNg.Cs
            Me.RScTableAdapter.Connection.ConnectionString = FormSNg.Cs
            Me.UcastkiHozTableAdapter.Fill(Me.SYTEVODataSet.UcastkiHoz, FormSNg.Hozjain.Text)
            Me.RScTableAdapter.Fill(Me.SYTEVODataSet.RSc)
            Label4.Visible = FormSNg.VybRs
            CheckRs.Visible = FormSNg.VybRs
            FormSNg.PozSpiskov(Me)
            ReSmeta()
        Catch
            MsgBox("Отсутствует соединение с сервером")
        End Try
    End Sub

    ' The plot's debts per estimate; the sum is the debt of the chosen estimate
    Private Sub ReSmeta()
        Me.DolgUcStatTableAdapter.Fill(Me.SYTEVODataSet.DolgUcStat, CType(NomUc.SelectedValue, String))
        FormSNg.PozSpiskov(Smeta)
        ' Smeta's value is the debt itself, and the user can edit Summa before printing.
        Summa.Text = CStr(Smeta.SelectedValue)
    End Sub

    Private Sub NomUc_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NomUc.SelectionChangeCommitted
        Try
            ReSmeta()
        Catch
            MsgBox("Отсутствует соединение с сервером")
        End Try
    End Sub

    Private Sub Smeta_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Smeta.SelectionChangeCommitted
        Summa.Text = CStr(Smeta.SelectedValue)
    End Sub

    Private Sub BKvitan_Click(sender As Object, e As EventArgs) Handles BKvitan.Click
        Try
            FormSNg.Kv_Osnovanie = "Оплата " & Smeta.Text & ", участок " & NomUc.Text
            FormSNg.Kv_FIO = FormSNg.Hozjain.Text
            FormSNg.Kv_Summa = Summa.Text
            If FormSNg.VybRs Then FormSNg.IdRs = CType(CheckRs.SelectedValue, Integer)
            ' QrKvit also overwrites FormSNg's NaznPl and SumPl with these values.
            FormSNg.PictureQR.Image = FormSNg.QrKvit(FormSNg.Kv_Osnovanie, FormSNg.Kv_Summa, CheckRs.SelectedValue)
            Kvitan.ShowDialog()
        Catch
            MsgBox("Отсутствует соединение с сервером")
        End Try
    End Sub
End Class
