''' <summary>
''' Checks the voting tab of the main window against votes, questions and answers written straight
''' into the database. Each test creates votes with NewVote and may give the owner plots and
''' membership with Plots. It then drives the tab on the UI thread and reads labels, grids and
''' rendered ballot reports, and counts the answers voting wrote with SQL afterwards. xUnit builds a
''' new instance per test, so Clean runs before and after every test. Messages returns only the
''' message-box texts raised by the action it runs.
''' </summary>
Public Class VotingTests
    Implements IDisposable

    Private Const Owner As String = "Хозяин  73"
    ''' <summary>
    ''' Computed per instance, so every test sees a vote that opened yesterday and is still open.
    ''' </summary>
    Private ReadOnly Opened As Date = Today.AddDays(-1).AddHours(10)
    Private ReadOnly Closes As Date = Today.AddDays(2).AddHours(18)

    ''' <summary>A vote open from yesterday 10:00 to the day after tomorrow 18:00; questions "text" or "*text" (members only).</summary>
    Private Function NewVote(name As String, perPlot As Boolean, ParamArray questions() As String) As Integer
        ' Status True and dates around now make the vote current; perPlot is stored in GolosU.
        Harness.Exec("INSERT INTO Golos (NazvaGolos, DataN, DataK, GolosU, Status) VALUES (@p0, @p1, @p2, @p3, @p4)", name, Opened, Closes, perPlot, True)
        ' The vote just inserted has the largest Id.
        Dim id = CInt(Harness.Scalar("SELECT MAX(Id) FROM Golos"))
        For n = 1 To questions.Length
            ' Questions are numbered from 1 in the order given; a leading * is stripped from the
            ' text and sets Clvo, marking a members-only question.
            Harness.Exec("INSERT INTO VoprosGolos (NGolos, NomVopr, Vopros, Clvo) VALUES (@p0, @p1, @p2, @p3)", id, n, questions(n - 1).TrimStart("*"c), questions(n - 1).StartsWith("*"))
        Next
        Return id
    End Function

    ''' <summary>The owner gets plots 12 and 15 and a phone, and becomes a member or not.</summary>
    Private Shared Sub Plots(member As Boolean)
        ' Membership goes to Cl; the phone later follows the plot numbers, as in "12 15 Тел: 555".
        Harness.Exec("UPDATE Hozjain SET Tlf = '555', Cl = @p1 WHERE FIO = @p0", Owner, member)
        For Each n In {"12", "15"}
            Harness.Exec("INSERT INTO Ucastki (NomUc, Hozjain) SELECT @p0, Id FROM Hozjain WHERE FIO = @p1", n, Owner)
        Next
    End Sub

    ''' <summary>No votes, and the owner without plots, phone or membership, before and after each test.</summary>
    Public Sub New()
        Clean()
    End Sub

    Private Shared Sub Clean()
        ' Answers, then questions, then votes, so no row is left referring to a removed one; every
        ' vote is removed, not only this class's.
        Harness.Exec("DELETE FROM OtvetGolos")
        Harness.Exec("DELETE FROM VoprosGolos")
        Harness.Exec("DELETE FROM Golos")
        Harness.Exec("DELETE FROM Ucastki WHERE Hozjain IN (SELECT Id FROM Hozjain WHERE FIO = @p0)", Owner)
        Harness.Exec("UPDATE Hozjain SET Tlf = NULL, Cl = @p1 WHERE FIO = @p0", Owner, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs on the UI thread, which owns the form, and closes Bulut0 only if a test left it
        ' open.
        Harness.Ui(Sub() If Application.OpenForms.OfType(Of Bulut0).Any() Then Harness.Forms.Bulut0.Close())
        Clean()
    End Sub

    ''' <summary>On the UI thread: the texts of the message boxes the code shows (the harness closes them).</summary>
    Private Shared Function Messages(code As Action) As List(Of String)
        ' Texts recorded before the action are skipped, so earlier boxes do not count.
        Dim before = Harness.Messages.Count
        code()
        Return Harness.Messages.Skip(before).ToList()
    End Function

    ''' <summary>Logs in (the harness closes the start-up reminder) and opens the voting tab.</summary>
    Private Shared Function VotingTab() As FormSNg
        Dim f = Harness.Login()
        f.TabControl1.SelectedTab = f.TabPage10
        Harness.Pump()
        Return f
    End Function

    Private Shared Sub Tick(f As FormSNg, row As Integer, column As DataGridViewColumn)
        ' Sets the check cell directly instead of clicking it.
        f.VoprosGolos.Rows(row).Cells(column.Index).Value = True
    End Sub

    Private Shared Function Questions(f As FormSNg) As String()
        ' Text of the question column in each row, in grid order.
        Return f.VoprosGolos.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(f.DataGridViewTextBoxColumn17.Index).Value)).ToArray()
    End Function

    Private Shared Function Answers() As Integer
        Return CInt(Harness.Scalar("SELECT COUNT(*) FROM OtvetGolos"))
    End Function

    <Fact>
    Public Sub ChoosingAVoteShowsItsDatesNumberOfVotesAndQuestions()
        Plots(member:=True)
        NewVote("Собрание 1", False, "Отчет")
        ' The chosen vote counts per plot and has a members-only question.
        Dim id = NewVote("Собрание 2", True, "Смета", "*Устав")
        Harness.Ui(Sub()
                       Dim f = VotingTab()
                       f.NazvaGolos.SelectedValue = id
                       Harness.Pump()
                       Assert.Equal("Начало голосования" & vbLf & Opened.ToString("dd.MM.yyyy HH:mm"), f.Label78.Text)
                       Assert.Equal("Окончание голосования" & vbLf & Closes.ToString("dd.MM.yyyy HH:mm"), f.Label79.Text)
                       Assert.Equal("Идет голосование ", f.Label80.Text)
                       ' Two votes, because this vote counts per plot and the owner has two plots.
                       Assert.Equal("Количество голосов - 2", f.Label77.Text)
                       Assert.Equal("Голосуют участки 12 15 Тел: 555", f.Label76.Text)
                       ' As a member, the owner also sees the starred question.
                       Assert.Equal({"Смета", "Устав"}, Questions(f))
                       Assert.True(f.BGolos.Enabled)
                       Assert.Contains("NomVopr: 2; Vopros: Устав; Za: -1", f.ReportViewerBul.RenderedText)
                   End Sub)
    End Sub

    <Fact>
    Public Sub VotingWritesOneAnswerPerQuestionAndShowsTheAnsweredBallot()
        Plots(member:=False)
        NewVote("Собрание", False, "Смета", "Отчет")
        Harness.Ui(Sub()
                       Dim f = VotingTab()
                       Tick(f, 0, f.ZaV)
                       Tick(f, 1, f.Protiv)
                       ' The ballot is expected to be accepted without any message box.
                       Assert.Empty(Messages(Sub() f.BGolos.PerformClick()))
                       Harness.Pump()
                       Assert.True(f.OtvetGolos.Visible)
                       Assert.False(f.VoprosGolos.Visible)
                       Assert.False(f.BGolos.Enabled)
                       Assert.Contains("Vopros: Смета; Za: 1; Prot: 0; Vozd: 0; FIO: " & Owner, f.ReportViewerBul.RenderedText)
                       Assert.Contains("Vopros: Отчет; Za: 0; Prot: 1; Vozd: 0; FIO: " & Owner, f.ReportViewerBul.RenderedText)
                   End Sub)
        ' One row per question, with the owner's choice, one vote, this computer and his plots.
        For Each a In {("Смета", True, False), ("Отчет", False, True)}
            ' @p3 is False and fills both OtvVozd and NoGol; KolGol is 1 because this vote is not
            ' per plot.
            Assert.Equal(1, CInt(Harness.Scalar("SELECT COUNT(*) FROM OtvetGolos o INNER JOIN VoprosGolos v ON v.ID = o.IdVopr WHERE v.Vopros = @p0 AND o.OtvZa = @p1 AND o.OtvProt = @p2 AND o.OtvVozd = @p3 AND o.NoGol = @p3 AND o.KolGol = 1 AND o.FIO = @p4 AND o.CompName = @p5 AND o.NomUc = '12 15 Тел: 555'",
                                                a.Item1, a.Item2, a.Item3, False, Owner, Environment.MachineName)))
        Next
        ' Only the two rows checked above exist.
        Assert.Equal(2, Answers())
    End Sub

    <Fact>
    Public Sub BallotWithAQuestionUnansweredOrAnsweredTwiceIsRefused()
        NewVote("Собрание", False, "Смета", "Отчет")
        Harness.Ui(Sub()
                       Dim f = VotingTab()
                       ' Question 2 gets an answer, question 1 gets none.
                       Tick(f, 1, f.Vozderg)
                       Dim refused = Messages(Sub() f.BGolos.PerformClick())
                       ' Refused for question 1, which has no answer.
                       Assert.Equal({"Вопрос № 1: отметьте один ответ - За, Против или Воздерж."}, refused)
                       Tick(f, 0, f.ZaV)
                       ' Question 1 now has two answers, which is refused with the same message.
                       Tick(f, 0, f.Protiv)
                       Assert.Equal(refused, Messages(Sub() f.BGolos.PerformClick()))
                   End Sub)
        ' Neither refused ballot wrote anything.
        Assert.Equal(0, Answers())
    End Sub

    <Fact>
    Public Sub SecondVoteIsRefused()
        Dim id = NewVote("Собрание", False, "Смета")
        Harness.Ui(Sub()
                       Dim f = VotingTab()
                       ' Meanwhile the owner voted from another computer.
                       Harness.Exec("INSERT INTO OtvetGolos (IdVopr, FIO, OtvProt, KolGol) SELECT ID, @p1, @p2, 1 FROM VoprosGolos WHERE NGolos = @p0", id, Owner, True)
                       Tick(f, 0, f.ZaV)
                       Assert.Equal({"Вы уже проголосовали"}, Messages(Sub() f.BGolos.PerformClick()))
                       Harness.Pump()
                       Assert.True(f.OtvetGolos.Visible)
                   End Sub)
        ' Only the row inserted above exists; the refused vote wrote nothing.
        Assert.Equal(1, Answers())
    End Sub

    <Fact>
    Public Sub NonMemberSeesOnlyTheQuestionsNotReservedForMembers()
        ' The starred question is for members only, and Clean left the owner a non-member.
        NewVote("Собрание", False, "*Устав", "Смета")
        Harness.Ui(Sub()
                       Dim f = VotingTab()
                       Assert.Equal({"Смета"}, Questions(f))
                       Assert.DoesNotContain("Устав", f.ReportViewerBul.RenderedText)
                   End Sub)
    End Sub

    <Fact>
    Public Sub BSynhrShowsAVoteAddedOnTheServerMeanwhile()
        NewVote("Собрание", False, "Смета")
        Dim chosen = NewVote("Второе собрание", False, "Отчет")
        Harness.Ui(Sub()
                       Dim f = VotingTab()
                       f.NazvaGolos.SelectedValue = chosen
                       Harness.Pump()
                       ' Added after the tab loaded, standing for a vote created elsewhere.
                       NewVote("Новое собрание", False, "Устав")
                       f.BSynhr.PerformClick()
                       Harness.Pump()
                       ' Names are sorted before comparing, so the list's own order is not
                       ' checked.
                       Assert.Equal({"Второе собрание", "Новое собрание", "Собрание"}, f.NazvaGolos.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("NazvaGolos"))).OrderBy(Function(n) n).ToArray())
                       ' After syncing, the earlier selection and its questions are expected to
                       ' remain.
                       Assert.Equal(chosen, f.NazvaGolos.SelectedValue)
                       Assert.Equal({"Отчет"}, Questions(f))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Bulut0GetsTheOwnerPlotsNumberOfVotesAndQuestions()
        Plots(member:=False)
        ' A per-plot vote whose first question is for members only.
        NewVote("Собрание", True, "*Устав", "Смета")
        Harness.Ui(Sub()
                       Dim f = VotingTab()
                       f.BBulut0.PerformClick()
                       Dim report = Harness.Forms.Bulut0.ReportViewerBul.RenderedText
                       ' Two plots give KolGolos 2, and Смета keeps its number 2 even though Устав
                       ' is hidden from the non-member.
                       For Each s In {"FIO: " & Owner, "NomUc: 12 15 Тел: 555", "KolGolos: 2", "NazvaGolos: Собрание", "Cl: False", "NomVopr: 2; Vopros: Смета"}
                           Assert.Contains(s, report)
                       Next
                       Assert.DoesNotContain("Устав", report)
                   End Sub)
    End Sub
End Class
