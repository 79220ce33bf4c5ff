''' <summary>
''' Drives the login form with an owner name and password. The right pair opens the main window for
''' that owner and stores the name in the settings. A wrong one shows a refusal and keeps the login
''' form open.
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
           End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndTheLoginFormStays()
        Ui(Sub()
               ' Clearing first means the assertion sees only the boxes raised by this login.
               Messages.Clear()
               Login("Хозяин  73", "999")
               Assert.Contains(Messages, Function(m) m.Contains("Неверное имя владельца или пароль"))
               Assert.True(Forms.LoginForm1.Visible)
               Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(x) TypeOf x Is FormSNg))
           End Sub)
    End Sub
End Class
