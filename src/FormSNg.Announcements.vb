Partial Public Class FormSNg
    Inherits System.Windows.Forms.Form

#Region "Сайт"
    ''' <summary>
    ''' "&lt;&lt;", "&lt;", "&gt;", "&gt;&gt;": the first, previous, next or last announcement, then shown as a
    ''' choice in TextOb would be. At the first or last one the position stays and the same document is shown again.
    ''' </summary>
    Private Sub ButtonBB_Click(sender As Object, e As EventArgs) Handles ButtonBB.Click
        Me.ObjavyBindingSource.MoveFirst()
        TextOb_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub ButtonB_Click(sender As Object, e As EventArgs) Handles ButtonB.Click
        Me.ObjavyBindingSource.MovePrevious()
        TextOb_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub ButtonF_Click(sender As Object, e As EventArgs) Handles ButtonF.Click
        Me.ObjavyBindingSource.MoveNext()
        TextOb_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub ButtonFF_Click(sender As Object, e As EventArgs) Handles ButtonFF.Click
        Me.ObjavyBindingSource.MoveLast()
        TextOb_SelectionChangeCommitted(sender, e)
    End Sub

    ''' <summary>
    ''' Runs every second once the load has found announcements. While Hdoc is set, the document of
    ''' announcement Kob is written to Sob and shown in the browser; Hdoc is cleared first, so each
    ''' choice is shown once.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Hdoc Then
            Hdoc = False
            Try
                ByteArrayToFile(Sob, ObjavyTableAdapter1.GetData().ElementAt(Kob).File)
                WebBrowser1.Navigate(Sob)
            Catch
                i = MsgBox("Отсутствует соединение с сервером")
            End Try
        End If
    End Sub

    Private Sub SSite_Click(sender As Object, e As EventArgs) Handles SSite.Click
        WebBrowser1.Navigate(SSiteSt)
    End Sub
#End Region

    Private Sub About_Click(sender As Object, e As EventArgs) Handles About.Click
        AboutBox1.ShowDialog()
    End Sub

End Class
