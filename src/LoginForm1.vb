Public Class LoginForm1

    ''' <summary>
    ''' The server connection string; FormSNg hands it to all its adapters.
    ''' </summary>
    Public Cs As String = My.Settings.SYTEVOConnectionString

    Private Sub LoginForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UsernameTextBox.Text = My.Settings.Vladel
        PasswordTextBox.Text = My.Settings.Pass
    End Sub

    ''' <summary>
    ''' The owner is checked by the InOutH function. After the login the login form is only hidden:
    ''' FormSNg reads the connection string and the owner's name from it.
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
    ''' The hidden login form is the application's main form: closing after FormSNg, it ends the program.
    ''' </summary>
    Private Sub FormSNg_FormClosed(sender As Object, e As FormClosedEventArgs)
        Me.Close()
    End Sub

End Class
