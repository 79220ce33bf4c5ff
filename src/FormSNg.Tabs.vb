' Loads data into the form's tabs and grids when a tab is opened or a filter control changes. Many
' filter changes only start a timer, and each Tick handler stops its timer before doing the work,
' so the reload runs once per tick. TimerValRash refills StatRash and restores the filter
' selections, then starts TimerObnSt, which reads those selections to load TRashScFu. Most
' database failures are swallowed; only the budget and expense-detail paths show a message.
Imports System.Data.OleDb

Partial Public Class FormSNg
    Inherits System.Windows.Forms.Form

#Region "Объявления"
    ''' <summary>
    ''' Stopping first makes the timer one-shot. A period change gives one refill of the monitor
    ''' data and of StatRashFFu, which uses the budget tab's PeriodB and passes -1 as its second
    ''' argument.
    ''' </summary>
    Private Sub TimerMonit_Tick(sender As Object, e As EventArgs) Handles TimerMonit.Tick
        TimerMonit.Stop()
        ReValMonitor()
        StatRashFFuTableAdapter1.Fill(SYTEVODataSet.StatRashFFu, CType(PeriodB.SelectedValue, String), -1)
    End Sub


    Private Sub Period_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Period.SelectionChangeCommitted
        TimerMonit.Start()

    End Sub

    Private Sub SpTSm_SelectionChangeCommitted(sender As Object, e As EventArgs)
        TimerMonit.Start()

    End Sub

    Public Sub ReValBDG()
        Try
            ' Both combo boxes must hold a value. All four queries then use the same period string
            ' and integer id. Any failure in a fill, a sum or a cast is reported as a lost server
            ' connection.
            If Not IsNothing(PeriodB.SelectedValue) And Not IsNothing(SpTSmB.SelectedValue) Then


                BudRTableAdapter1.Fill(SYTEVODataSet.BudR, CType(PeriodB.SelectedValue, String), CType(SpTSmB.SelectedValue, Integer))
                BudPTableAdapter1.Fill(SYTEVODataSet.BudP, CType(PeriodB.SelectedValue, String), CType(SpTSmB.SelectedValue, Integer))
                ' FormatCurrency with 2 digits formats the sum in the current culture's currency
                ' style.
                SumBudget.Text = FormatCurrency(SumBudRashFuTableAdapter1.SumBud(CType(PeriodB.SelectedValue, String), CType(SpTSmB.SelectedValue, Integer)), 2)
                SumRash.Text = FormatCurrency(SumStatRashFuTableAdapter1.SumRas(CType(PeriodB.SelectedValue, String), CType(SpTSmB.SelectedValue, Integer)), 2)
            End If
        Catch
            i = MsgBox("Отсутствует соединение с сервером", MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    Private Sub SpTSmB_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles SpTSmB.SelectionChangeCommitted
        ReValBDG()
    End Sub

    Private Sub PeriodB_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles PeriodB.SelectionChangeCommitted
        ReValBDG()
    End Sub

    Public Sub ZapEE()
        Try
            ' A near-zero TA total hides both TA columns. T1 and T2 map a null result to 0 through
            ' If(x, 0), so a null total also hides their pair. For example, CountT1 returns
            ' Nothing, 0 < 0.0001 holds, and T1 and DT1 are hidden. One Try covers all three
            ' checks, so an exception stops the checks that follow it.
            If UcetEETableAdapter.CountTA(CType(NomUcEE.SelectedValue, String)) < 0.001 Then
                TADataGridViewTextBoxColumn.Visible = False
                DTADataGridViewTextBoxColumn.Visible = False
            Else
                TADataGridViewTextBoxColumn.Visible = True
                DTADataGridViewTextBoxColumn.Visible = True
            End If
            If If(UcetEETableAdapter.CountT1(CType(NomUcEE.SelectedValue, String)), 0) < 0.0001 Then
                T1DataGridViewTextBoxColumn.Visible = False
                DT1DataGridViewTextBoxColumn.Visible = False
            Else
                T1DataGridViewTextBoxColumn.Visible = True
                DT1DataGridViewTextBoxColumn.Visible = True
            End If
            If If(UcetEETableAdapter.CountT2(CType(NomUcEE.SelectedValue, String)), 0) < 0.0001 Then
                T2DataGridViewTextBoxColumn.Visible = False
                DT2DataGridViewTextBoxColumn.Visible = False
            Else
                T2DataGridViewTextBoxColumn.Visible = True
                DT2DataGridViewTextBoxColumn.Visible = True
            End If

        Catch ex As Exception

        End Try
        ' Only this branch changes the visibility of these controls. It swaps OperEEUc for
        ' OperEEUcVm and fills OperEEUcAllNI. The other branch fills two tables, each in its own
        ' Try, so one failed fill does not block the other.
        If PoteriVm Then
            Try
                OperPoter.Visible = False
                Label73.Visible = False
                OperEEUcVm.Visible = True
                OperEEUc.Visible = False
                OperEEUcAllNITableAdapter.Fill(SYTEVODataSet.OperEEUcAllNI, CType(NomUcEE.SelectedValue, String))
            Catch ex As Exception
            End Try
        Else
            Try
                OperEEUcNITableAdapter.Fill(SYTEVODataSet3.OperEEUcNI, CType(NomUcEE.SelectedValue, String))
            Catch ex As Exception
            End Try
            Try
                OperPotNITableAdapter.Fill(SYTEVODataSet.OperPotNI, CType(NomUcEE.SelectedValue, String))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Work is chosen by the tab's caption text, so a tab whose Text changes no longer matches
        ' its case. The expense tab only starts TimerValRash, and the load happens on its tick.
        Select Case TabControl1.SelectedTab.Text

            Case "Информация"

            Case "Начисления и платежи"
                TabPage2.Refresh()
                ReValMonitor()

            Case "Электроэнергия"

                TabPage3.Refresh()
                ReNomUcEE()
                KvitanEE()
                KvitanPot()

            Case "Начисления и оплаты ЭЭ"

                TabPage9.Refresh()
                ReNomUcEE()
                ZapEE()
            Case "Бюджет"
                TabPage4.Refresh()
                ReValBDG()
            Case "Расходы"

                TabPage5.Refresh()
                TimerValRash.Start()
            Case "Вода"

                TabPage6.Refresh()
                ReNomUcW()
                KvitanW()

            Case "Газ"
                Try
                    OperGUcNITableAdapter.Fill(SYTEVODataSet.OperGUcNI, NomUcGaz.Text)
                    ' PosG = -1 means select the last row. With 5 rows, PosG becomes 4 and column
                    ' 1 of row 4 becomes current. With no rows, PosG stays -1 and the bounds check
                    ' skips the selection.
                    If PosG = -1 Then PosG = Gaz.Rows.Count - 1
                    If PosG >= 0 And Gaz.Rows.Count > 0 And PosG < Gaz.Rows.Count Then Gaz.CurrentCell = Gaz.Item(1, PosG)

                Catch ex As Exception

                End Try
                KvitanG()
            Case "Голосование"

                ' The two id columns are hidden each time the tab opens, before TimerGolos starts
                ' the vote load.
                IDDataGridViewTextBoxColumn3.Visible = False
                IdVoprDataGridViewTextBoxColumn.Visible = False
                TimerGolos.Start()
        End Select
    End Sub

#End Region
    ''' <summary>
    ''' Starting a timer that is already running does not restart it, so several quick filter
    ''' changes share one reload.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        TimerValRash.Start()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged

        TimerValRash.Start()
    End Sub

    Private Sub RashFiltr_CheckedChanged(sender As Object, e As EventArgs) Handles RashFiltr.CheckedChanged
        Try
            TimerValRash.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RashFiltrSm_CheckedChanged(sender As Object, e As EventArgs) Handles RashFiltrSm.CheckedChanged
        TimerValRash.Start()
    End Sub

    Private Sub SpStRashFiltr_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles SpStRashFiltr.SelectionChangeCommitted

        TimerValRash.Start()
    End Sub

    Private Sub SpSmFiltr_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles SpSmFiltr.SelectionChangeCommitted

        TimerValRash.Start()
    End Sub


    Public Sub ByteArrayToFile(FilePath As String, ArrByte() As Byte)
        On Error GoTo Err_
        Dim FreeFNum As Integer
        Dim S As String

        S = Dir(FilePath)
        'Проверяем наличие файла и если есть удаляем
        FreeFNum = FreeFile() 'Присвоем временной переменной номер Первого
        'свободного дескриптора
        If S <> "" Then Kill(FilePath)
        ' Binary mode does not truncate an existing file. The Kill above therefore keeps bytes
        ' from a longer old file from remaining after the new data.
        FileOpen(FreeFNum, FilePath, OpenMode.Binary)
        FilePut(FreeFNum, ArrByte)
        FileClose(FreeFNum)
        Exit Sub
Err_:
        ' Any error jumps here. The file number is closed before the message so the handle is not
        ' left open.
        FileClose(FreeFNum)

        MsgBox("Ошибка открытия файла " & FilePath & "!", MsgBoxStyle.Critical, "ByteArrayToFile")
    End Sub


    Private Sub TextOb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles TextOb.SelectionChangeCommitted
        ' Index -1 means nothing is selected, and then Hdoc and the browser page are left
        ' unchanged.
        Kob = TextOb.SelectedIndex


        If Kob >= 0 Then

            Hdoc = True
            WebBrowser1.DocumentText = "<html>  </html>"
        End If

    End Sub

    Private Sub BKvitan_Click(sender As Object, e As EventArgs) Handles BKvitan.Click
        ' The three receipt fields are reset to a single space before the receipt dialog opens
        ' modally.
        Kv_Osnovanie = " "
        Kv_FIO = " "
        Kv_Summa = " "
        KvitVznos.ShowDialog()
    End Sub
    Private Sub TimerValRash_Tick(sender As Object, e As EventArgs) Handles TimerValRash.Tick
        TimerValRash.Stop()
        Try
            ' The indexes are saved before Fill because refilling the data can change the combo
            ' boxes' selections.
            Dim KSpStRFil As Integer, KSpSmFil As Integer
            KSpStRFil = SpStRashFiltr.SelectedIndex
            KSpSmFil = SpSmFiltr.SelectedIndex
            ' When RashFiltrSm is checked, rows are filtered by the budget tab's SpTSmB id;
            ' otherwise -1 is passed.
            If RashFiltrSm.Checked Then
                SpSmFiltr.Visible = True
                StatRashTableAdapter.Fill(SYTEVODataSet.StatRash, CType(Period.SelectedValue, String), CType(SpTSmB.SelectedValue, Integer))
            Else
                SpSmFiltr.Visible = False
                StatRashTableAdapter.Fill(SYTEVODataSet.StatRash, CType(Period.SelectedValue, String), -1)
            End If
            ' A saved index is kept only if it is still within the new list; otherwise the first
            ' item is selected. If the list is empty, no item is selected.
            If KSpStRFil <= SpStRashFiltr.Items.Count - 1 And KSpStRFil >= 0 Then
                SpStRashFiltr.SelectedIndex = KSpStRFil
            ElseIf SpStRashFiltr.Items.Count > 0 Then
                SpStRashFiltr.SelectedIndex = 0
            End If
            ' SpSmFiltr has no fallback. If its saved index is out of range, for example 3 with
            ' two items, the selection is left as the refill set it.
            If KSpSmFil <= SpSmFiltr.Items.Count - 1 And KSpSmFil >= 0 Then SpSmFiltr.SelectedIndex = KSpSmFil
            If RashFiltr.Checked Then
                SpStRashFiltr.Visible = True
            Else
                SpStRashFiltr.Visible = False
            End If
            ' TimerObnSt starts only after the selections are restored, so the detail query reads
            ' them.
            TimerObnSt.Start()
        Catch
        End Try
    End Sub

    Private Sub NomUcGaz_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NomUcGaz.SelectionChangeCommitted
        Try
            ' Same reload and last-row selection as the gas tab case, followed by the receipt
            ' refresh.
            OperGUcNITableAdapter.Fill(SYTEVODataSet.OperGUcNI, NomUcGaz.Text)
            If PosG = -1 Then PosG = Gaz.Rows.Count - 1
            If PosG >= 0 And Gaz.Rows.Count > 0 And PosG < Gaz.Rows.Count Then Gaz.CurrentCell = Gaz.Item(1, PosG)

        Catch ex As Exception

        End Try
        KvitanG()
    End Sub

    Private Sub CheckRs2_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CheckRs2.SelectionChangeCommitted
        KvitanG()
    End Sub


    Private Sub BBulut0_Click(sender As Object, e As EventArgs) Handles BBulut0.Click
        Bulut0.Show()
    End Sub


    Private Sub TimerObnSt_Tick(sender As Object, e As EventArgs) Handles TimerObnSt.Tick
        TimerObnSt.Stop()
        Dim VId, VIdSm As Integer
        VId = -1
        VIdSm = -1
        Try
            ' SelectedValue is an Object compared with > 0 through late binding. VId and VIdSm
            ' stay -1 when their filter is off or the value is not positive. For example, with
            ' RashFiltr checked and value 7, VId is 7; with it unchecked, VId is -1.
            If RashFiltr.Checked And SpStRashFiltr.SelectedValue > 0 Then
                VId = CType(SpStRashFiltr.SelectedValue, Integer)

            End If
            If RashFiltrSm.Checked Then
                If SpSmFiltr.SelectedValue > 0 Then
                    VIdSm = CType(SpSmFiltr.SelectedValue, Integer)
                End If
            End If

            ' DateTimePicker1 goes through a string and DateValue, which keeps only its date part;
            ' DateTimePicker2 is passed with its time.
            TRashScFuTableAdapter.Fill(SYTEVODataSet.TRashScFu, CType(Period.SelectedValue, String), DateValue(CType(DateTimePicker1.Value, String)), DateTimePicker2.Value, VId, VIdSm)
        Catch ex As Exception
            ' The table is cleared on failure so the grid shows no rows from the previous filter.
            SYTEVODataSet.TRashScFu.Clear()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")

        End Try


    End Sub

    Private Sub NomUcEE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NomUcEE.SelectionChangeCommitted
        ' Restarting the one-shot timer defers ZapEE to its tick.
        TimerUcEE2.Start()
    End Sub

    Private Sub TimerUcEE2_Tick(sender As Object, e As EventArgs) Handles TimerUcEE2.Tick
        TimerUcEE2.Stop()
        ZapEE()
    End Sub


End Class
