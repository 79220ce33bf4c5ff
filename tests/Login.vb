Partial Public Module Harness
    ''' <summary>
    ''' Logs in through the program's own login form and returns the main window (FormSNg's default
    ''' instance) once loaded. Call on the UI thread. A window left from an earlier test is closed first.
    ''' </summary>
    Public Function Login(Optional name As String = "Хозяин  73", Optional password As String = "222") As FormSNg
        WatchMessages()
        Forms.FormSNg = Nothing
        Dim login1 = Forms.LoginForm1
        login1.Show()
        login1.UsernameTextBox.Text = name
        login1.PasswordTextBox.Text = password
        login1.OK.PerformClick()
        Pump()
        Return Forms.FormSNg
    End Function

    ''' <summary>The program's default form instances (its My.Forms).</summary>
    Friend ReadOnly Property Forms As ObleRo.My.MyProject.MyForms
        Get
            Return ObleRo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The texts of the message boxes the program showed; each is closed as it appears.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private MessageTimer As Timer

    ''' <summary>On the UI thread: closes the program's message boxes (they would wait for a click).</summary>
    Private Sub WatchMessages()
        If MessageTimer IsNot Nothing Then Return
        MessageTimer = New Timer With {.Interval = 50}
        AddHandler MessageTimer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                    f.Close()
                Next
            End Sub
        MessageTimer.Start()
    End Sub
End Module
