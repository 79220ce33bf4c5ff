''' <summary>
''' Drives the real login form on the shared UI thread: the right name and password hide it and open
''' the main window as that owner, while a wrong password leaves it shown with no main window.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub RightNameAndPasswordOpenTheMainWindowAsTheOwner()
        Ui(Sub()
               Dim f = Login("Хозяин  73", "222")
               Assert.True(f.Visible)
               Assert.False(Forms.LoginForm1.Visible)
               Assert.Equal("Хозяин  73", f.Hozjain.Text)
               Assert.Equal("Хозяин  73", ObleRo.My.MySettings.Default.Vladel)
               Assert.True(f.Tochka)
               ' On a machine whose decimal separator is a comma.
               Dim culture = Threading.Thread.CurrentThread.CurrentCulture
               Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
               Try
                   Assert.False(Login().Tochka)
               Finally
                   ' Ui runs every test on one thread, so the culture is put back for the tests
                   ' after this one.
                   Threading.Thread.CurrentThread.CurrentCulture = culture
               End Try
           End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndTheLoginFormStays()
        Ui(Sub()
               Messages.Clear()
               Login("Хозяин  73", "999")
               Assert.Contains(Messages, Function(m) m.Contains("Неверное имя владельца или пароль"))
               ' OK_Click exits before Hide, so the login form stays shown.
               Assert.True(Forms.LoginForm1.Visible)
               Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(x) TypeOf x Is FormSNg))
           End Sub)
    End Sub
End Class
