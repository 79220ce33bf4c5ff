''' <summary>
''' Drives the announcements tab and the About box of the logged-in main form. Announcements
''' replaces the whole table with the given names. Each stored document is "%PDF " plus its name, so
''' the file the form writes can be matched to the chosen announcement by its text.
''' </summary>
Public Class AnnouncementTests
    Private Shared Sub Announcements(ParamArray names() As String)
        ' Emptying the table makes the given names the complete list. The first test expects the
        ' last one inserted to be the one loaded.
        Harness.Exec("DELETE FROM Objavy")
        For Each n In names
            Harness.Exec("INSERT INTO Objavy (Name, [File]) VALUES (@p0, @p1)", n, Text.Encoding.UTF8.GetBytes("%PDF " & n))
        Next
    End Sub

    ''' <summary>
    ''' The load shows the last announcement; "&lt;&lt;", "&lt;", "&gt;", "&gt;&gt;" choose another, and Timer1 writes its
    ''' document to Sob for the browser. At the first or last one the choice stays.
    ''' </summary>
    <Fact>
    Public Sub ButtonsMoveThroughAnnouncementsAndWriteTheChosenDocument()
        Announcements("Первое", "Второе", "Третье")
        Harness.Ui(Sub()
                       ' The delete runs before Login, so nothing left from an earlier run sits at
                       ' that path when the form starts.
                       IO.File.Delete(Application.LocalUserAppDataPath & "\ObTMP.pdf")
                       Dim f = Harness.Login()
                       Dim shown = Function() Text.Encoding.UTF8.GetString(IO.File.ReadAllBytes(f.Sob))
                       ' The pump gives the form's timer time to write the document before the
                       ' file is read back.
                       Harness.Pump(1200)
                       Assert.Equal("%PDF Третье", shown())
                       f.TabControl1.SelectedTab = f.TabPage1
                       ' The order checks both ends. After "<<" a further "<" stays on the first,
                       ' and after ">>" a further ">" stays on the last. Each step also checks the
                       ' name shown.
                       For Each s In {(f.ButtonBB, "Первое"), (f.ButtonB, "Первое"), (f.ButtonF, "Второе"),
                                      (f.ButtonFF, "Третье"), (f.ButtonF, "Третье")}
                           s.Item1.PerformClick()
                           Harness.Pump(1200)
                           Assert.Equal("%PDF " & s.Item2, shown())
                           Assert.Equal(s.Item2, f.TextOb.Text)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramVersion()
        Dim seen As String = Nothing
        Harness.Ui(Sub()
                       Dim f = Harness.Login()
                       ' The timer is started before the click so that its tick can read and close
                       ' the box. The assertion after Ui needs seen to have been set by that tick.
                       Dim t As New Windows.Forms.Timer With {.Interval = 300}
                       AddHandler t.Tick, Sub()
                                              t.Stop()
                                              seen = Harness.Forms.AboutBox1.Text & " | " & Harness.Forms.AboutBox1.LabelVersion.Text
                                              Harness.Forms.AboutBox1.Close()
                                          End Sub
                       t.Start()
                       f.About.PerformClick()
                   End Sub)
        ' The expected version is read from the program's own assembly, so no version number is
        ' fixed in the test.
        Assert.Equal("О программе Личный кабинет | Версия " & GetType(FormSNg).Assembly.GetName().Version.ToString(), seen)
    End Sub
End Class
