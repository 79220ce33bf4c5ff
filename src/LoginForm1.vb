Public Class LoginForm1

    ''' <summary>
    ''' Строка соединения с сервером; FormSNg передает ее всем своим адаптерам.
    ''' </summary>
    Public Cs As String = My.Settings.SYTEVOConnectionString

    Private Sub LoginForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UsernameTextBox.Text = My.Settings.Vladel
        PasswordTextBox.Text = My.Settings.Pass
    End Sub

    ''' <summary>
    ''' Владелец проверяется функцией InOutH. Окно входа после входа только скрывается: FormSNg
    ''' читает из него строку соединения и имя владельца.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Try
            InOutHTableAdapter.Connection.ConnectionString = Cs
            If Trim(UsernameTextBox.Text) = "" OrElse InOutHTableAdapter.GetData(UsernameTextBox.Text, PasswordTextBox.Text).Count = 0 Then
                MsgBox("Неверное имя владельца или пароль", MsgBoxStyle.Exclamation, "Вход")
                Exit Sub
            End If
        Catch
            MsgBox("Отсутствует соединение с сервером")
            Exit Sub
        End Try
        My.Settings.Vladel = UsernameTextBox.Text
        My.Settings.Pass = PasswordTextBox.Text
        My.Settings.Save()
        Me.Hide()
        AddHandler FormSNg.FormClosed, AddressOf FormSNg_FormClosed
        FormSNg.Show()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Скрытое окно входа - главная форма приложения: закрываясь вслед за FormSNg, оно завершает программу.
    ''' </summary>
    Private Sub FormSNg_FormClosed(sender As Object, e As FormClosedEventArgs)
        Me.Close()
    End Sub

End Class
