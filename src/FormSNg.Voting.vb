Imports Microsoft.Reporting.WinForms

Partial Public Class FormSNg
    Inherits System.Windows.Forms.Form

#Region "Голосование"
    ''' <summary>
    ''' Fires already while the load fills Golos, before the owner is known, so the vote is loaded on
    ''' the timer tick only.
    ''' </summary>
    Private Sub NazvaGolos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NazvaGolos.SelectedIndexChanged
        TimerGolos.Start()
    End Sub

    ''' <summary>
    ''' Loads the chosen vote: dates, number of votes, and either the owner's answers or the questions
    ''' to answer. The ballot report follows on TimerValGol.
    ''' </summary>
    Private Sub TimerGolos_Tick(sender As Object, e As EventArgs) Handles TimerGolos.Tick
        TimerGolos.Stop()
        ' The owner is set near the end of the load; switching to the tab reloads the vote.
        If Hozjain.Text = "" Then Exit Sub
        Try
            ' With no vote listed the Id is 0 and every query below returns nothing.
            Dim IdG As Integer = CType(NazvaGolos.SelectedValue, Integer)
            Dim DatN = GolosTableAdapter.DatN(IdG)
            Dim DatK = GolosTableAdapter.DatK(IdG)
            Dim Idet As Boolean = False
            If Not IsNothing(DatN) And Not IsNothing(DatK) Then
                If Now >= DatN And Now <= DatK Then Idet = True
            End If
            Label78.Text = "Начало голосования" + Chr(10) + Format(DatN, "dd.MM.yyyy HH:mm")
            Label79.Text = "Окончание голосования" + Chr(10) + Format(DatK, "dd.MM.yyyy HH:mm")
            If Idet Then
                Label80.Text = "Идет голосование "
            Else
                Label80.Text = "Голосование окончено"
            End If

            ' A vote per plot gives the owner as many votes as he has plots.
            If GolosTableAdapter.GolUc(IdG) Then
                KolGolosa = KolUc
            Else
                KolGolosa = 1
            End If
            Label77.Text = "Количество голосов - " & KolGolosa
            Label76.Text = "Голосуют участки " + NraUc

            OtvetFIOTableAdapter.Fill(SYTEVODataSet.OtvetFIO, IdG, Hozjain.Text)
            If OtvetFIOBindingSource.Count > 0 Then
                ' Already voted: his answers instead of the questions.
                SYTEVODataSet.VoprosGolos.Clear()
                VoprosGolos.Visible = False
                OtvetGolos.Visible = True
                Label75.Visible = True
                BGolos.Enabled = False
            Else
                ' Members answer every question, the others only those not reserved for members.
                If ClenT = True Then
                    VoprosGolosTableAdapter.Fill(SYTEVODataSet.VoprosGolos, IdG)
                Else
                    VoprosGolosTableAdapter.Fill0(SYTEVODataSet.VoprosGolos, IdG)
                End If
                OtvetGolos.Visible = False
                VoprosGolos.Visible = True
                Label75.Visible = False
                ' The answer boxes can be ticked only while the vote is open.
                VoprosGolos.ReadOnly = Not Idet
                ZaV.ReadOnly = Not Idet
                Protiv.ReadOnly = Not Idet
                Vozderg.ReadOnly = Not Idet
                BGolos.Enabled = Idet
            End If
            IDDataGridViewTextBoxColumn3.Visible = False
            IdVoprDataGridViewTextBoxColumn.Visible = False
            TimerValGol.Start()
        Catch
            i = MsgBox("Отсутствует соединение с сервером")
        End Try
    End Sub

    ''' <summary>
    ''' Second stage of the reload: the ballot, answered when the owner has voted, blank otherwise.
    ''' </summary>
    Private Sub TimerValGol_Tick(sender As Object, e As EventArgs) Handles TimerValGol.Tick
        TimerValGol.Stop()
        Try
            ' The load does not set this adapter's connection.
            VoprosGolosRep0TableAdapter.Connection.ConnectionString = Cs
            If OtvetFIOBindingSource.Count > 0 Then
                OtvetVoprosRepTableAdapter.Fill(SYTEVODataSet.OtvetVoprosRep, CType(NazvaGolos.SelectedValue, Integer), Hozjain.Text)
                SYTEVODataSet.VoprosGolosRep0.Clear()
            Else
                VoprosGolosRep0TableAdapter.Fill(SYTEVODataSet.VoprosGolosRep0, Hozjain.Text, CType(NazvaGolos.SelectedValue, Integer))
                SYTEVODataSet.OtvetVoprosRep.Clear()
                ' The blank ballot holds the same questions as the grid.
                If ClenT = True Then
                    VoprosGolosRep0BindingSource.RemoveFilter()
                Else
                    VoprosGolosRep0BindingSource.Filter = "Clvo = 0"
                End If
            End If
            ' DataSet1/DataSet2 and the parameters must match the names inside Bulut.rdlc.
            ReportViewerBul.LocalReport.DataSources.Clear()
            ReportViewerBul.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", OtvetVoprosRepBindingSource))
            ReportViewerBul.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", VoprosGolosRep0BindingSource))
            ReportViewerBul.LocalReport.SetParameters(New ReportParameter("FIO", Hozjain.Text))
            ReportViewerBul.LocalReport.SetParameters(New ReportParameter("NomUc", NraUc))
            ReportViewerBul.LocalReport.SetParameters(New ReportParameter("KolGolos", KolGolosa))
            ReportViewerBul.LocalReport.SetParameters(New ReportParameter("NazvaGolos", NazvaGolos.Text))
            ReportViewerBul.LocalReport.SetParameters(New ReportParameter("Cl", ClenT))
            ReportViewerBul.RefreshReport()
        Catch
            i = MsgBox("Отсутствует соединение с сервером")
        End Try
    End Sub

    ''' <summary>
    ''' Writes one answer per question. Nothing is written unless every question has exactly one
    ''' choice and the owner has not voted yet.
    ''' </summary>
    Private Sub BGolos_Click(sender As Object, e As EventArgs) Handles BGolos.Click
        ' The last ticked box is still being edited until the edit is ended.
        VoprosGolos.EndEdit()
        For Each r As DataGridViewRow In VoprosGolos.Rows
            OtvR = 0
            If CBool(r.Cells(ZaV.Index).Value) Then OtvR = OtvR + 1
            If CBool(r.Cells(Protiv.Index).Value) Then OtvR = OtvR + 1
            If CBool(r.Cells(Vozderg.Index).Value) Then OtvR = OtvR + 1
            If OtvR <> 1 Then
                MsgBox("Вопрос № " & r.Cells(DataGridViewTextBoxColumn16.Index).Value & ": отметьте один ответ - За, Против или Воздерж.", vbExclamation, "Внимание!")
                Exit Sub
            End If
        Next
        Try
            For Each r As DataGridViewRow In VoprosGolos.Rows
                If OtvetGolosTableAdapter.CountOtv(Hozjain.Text, r.Cells(IDDataGridViewTextBoxColumn3.Index).Value) > 0 Then
                    MsgBox("Вы уже проголосовали", vbInformation, "Внимание!")
                    TimerGolos.Start()
                    Exit Sub
                End If
            Next
            For Each r As DataGridViewRow In VoprosGolos.Rows
                OtvZa = CBool(r.Cells(ZaV.Index).Value)
                OtvPr = CBool(r.Cells(Protiv.Index).Value)
                OtvVz = CBool(r.Cells(Vozderg.Index).Value)
                OtvetGolosTableAdapter.InsertOtv(r.Cells(IDDataGridViewTextBoxColumn3.Index).Value, NraUc, Hozjain.Text, OtvZa, OtvPr, OtvVz, Now, KolGolosa, My.Computer.Name, False)
            Next
            ' The start-up reminder must no longer list this vote.
            NeGolosTableAdapter.Fill(SYTEVODataSet.NeGolos, Hozjain.Text)
        Catch
            i = MsgBox("Отсутствует соединение с сервером")
        End Try
        TimerGolos.Start()
    End Sub

    ''' <summary>
    ''' Re-reads the list of votes, keeping the chosen one while it is still listed, then reloads it.
    ''' </summary>
    Private Sub BSynhr_Click(sender As Object, e As EventArgs) Handles BSynhr.Click
        Try
            Dim IdG = NazvaGolos.SelectedValue
            GolosTableAdapter.Fill(SYTEVODataSet.Golos)
            NeGolosTableAdapter.Fill(SYTEVODataSet.NeGolos, Hozjain.Text)
            If Not IsNothing(IdG) Then NazvaGolos.SelectedValue = IdG
            ' As at the load: otherwise the first open vote the owner has not answered.
            If IsNothing(NazvaGolos.SelectedValue) Then
                If IdGolNoTableAdapter.MinId(Hozjain.Text) <> 0 Then
                    NazvaGolos.SelectedValue = IdGolNoTableAdapter.MinId(Hozjain.Text)
                End If
            End If
        Catch
            i = MsgBox("Отсутствует соединение с сервером")
        End Try
        TimerGolos.Start()
    End Sub
#End Region

End Class
