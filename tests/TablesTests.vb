Imports System.Linq

' One test a job of ../shared/JOBS.md, then the rules that the jobs rest on.
Public Class TablesTests
    Implements IDisposable

    Public Sub New()
        File.Delete(HiScores)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Shared Function Tables(f As Tables) As CheckBox()
        Return Enumerable.Range(0, 11).Select(Function(i) Find(Of CheckBox)(f, "_Table_" & i)).ToArray()
    End Function

    ' Job 1
    <Fact>
    Public Sub Start_OpensWithAllTablesUpToTwelveAnd25Questions()
        Dim f As Tables = Open()
        Assert.All(Tables(f), Sub(t) Assert.True(t.Checked))
        Assert.True(f._TenTwelve_1.Checked)
        Assert.True(f._NumQ_0.Checked)
        Assert.False(f.Pause.Enabled)
        Assert.Equal(UCase(Environment.UserName), Field(f, "nameofuser"))
        Assert.False(CBool(Field(f, "passwordon")))
    End Sub

    <Theory>
    <InlineData("U")>
    <InlineData("UL")>
    <InlineData("ULU")>
    <InlineData("L")>
    Public Sub Start_CasesTheLoginNameByNameFormat(format As String)
        Dim n As String = LCase(Environment.UserName)
        Dim cased As String = Field(Open(format), "nameofuser")
        Select Case format
            Case "U" : Assert.Equal(UCase(n), cased)
            Case "UL" : Assert.Equal(UCase(Left(n, 1)) & Mid(n, 2), cased)
            Case "ULU" : Assert.Equal(UCase(Left(n, 1)) & Mid(n, 2, Len(n) - 2) & UCase(Right(n, 1)), cased)
            Case "L" : Assert.Equal(n, cased)
        End Select
    End Sub

    ' Job 2
    <Fact>
    Public Sub Choose_TablesAllNoneAndOptionsKeepTheirCounts()
        Dim f As Tables = Open()
        Click(f._Table_5)
        Assert.Equal(2047S - 32S, Field(f, "tableopt"))
        Assert.Equal(10S, Field(f, "numtabsel"))
        f.NoTables.PerformClick()
        Assert.All(Tables(f), Sub(t) Assert.False(t.Checked))
        Assert.Equal(0S, Field(f, "tableopt"))
        Assert.Equal(0S, Field(f, "numtabsel"))
        Click(f._Table_10)
        Assert.Equal(1024S, Field(f, "tableopt"))
        Assert.Equal(1S, Field(f, "numtabsel"))
        f.AllTables.PerformClick()
        Assert.Equal(2047S, Field(f, "tableopt"))
        Assert.Equal(11S, Field(f, "numtabsel"))
        f._TenTwelve_0.PerformClick()
        Assert.Equal(0S, Field(f, "tenopt"))
        f._TenTwelve_1.PerformClick()
        Assert.Equal(1S, Field(f, "tenopt"))
        f._NumQ_2.PerformClick()
        Assert.Equal(2S, Field(f, "numqopt"))
        f._NumQ_1.PerformClick()
        Assert.Equal(1S, Field(f, "numqopt"))
    End Sub

    <Fact>
    Public Sub Choose_StartWithNoTableTickedWarnsAndStartsNothing()
        Dim f As Tables = Open()
        f.NoTables.PerformClick()
        Using d As New Dialogs("OK")
            f.Start.PerformClick()
            Assert.Equal({"You haven't selected any tables to be tested on"}, d.Said)
        End Using
        Assert.Equal("Start", f.Start.Text)
        Assert.Equal("", f.Question.Text)
        Assert.False(f.TestTimer.Enabled)
    End Sub

    ' Job 3
    <Fact>
    Public Sub Take_RightAnswerCountsWrongOnePausesAndGoOnAsksItAgain()
        Dim f As Tables = Open()
        f.Start.PerformClick()
        Assert.Equal("End Test", f.Start.Text)
        Assert.False(f._Table_0.Enabled Or f.AllTables.Enabled Or f._NumQ_0.Enabled Or f._TenTwelve_0.Enabled)
        Assert.True(f.Pause.Enabled)
        Tick(f)
        Click(RightAnswer(f))
        Assert.Equal("1", f.Answered2.Text)
        Assert.True(f._RightWrong_1.Visible)
        Assert.NotEqual("0", f.Score2.Text)
        Tick(f)
        Assert.Equal("100%  accuracy", f.Accuracy3a.Text)
        Assert.Equal(Color.Magenta, f.Accuracy2.BackColor)

        Dim asked As String = f.Question.Text
        Dim right As Label = RightAnswer(f)
        Click(WrongAnswer(f))
        Assert.Equal("Go on", f.Pause.Text)
        Assert.True(f._RightWrong_2.Visible)
        Assert.All(AnswerLabels(f), Sub(l) Assert.Equal(l Is right, l.ForeColor <> l.BackColor))
        Dim mistakes As Short() = Field(f, "mistakes")
        Assert.Equal(1S, mistakes(0))
        Assert.Equal(1S, mistakes(Question(f)(1) - 1))
        Click(right)
        Assert.Equal("2", f.Answered2.Text)

        f.Pause.PerformClick()
        Assert.Equal("Pause", f.Pause.Text)
        Assert.Equal(asked, f.Question.Text)
        Assert.All(AnswerLabels(f), Sub(l) Assert.Equal(Color.Black, l.ForeColor))
        Click(right)
        Assert.Equal("3", f.Answered2.Text)
        Assert.Equal(2S, Field(f, "correct"))
        Assert.NotEqual(asked, f.Question.Text)
    End Sub

    <Fact>
    Public Sub Take_QuestionsHaveSixDifferentAnswersFromTheTickedTablesOnly()
        Dim f As Tables = Open()
        f.NoTables.PerformClick()
        Click(f._Table_5)
        f._TenTwelve_0.PerformClick()
        f._NumQ_2.PerformClick()
        f.Start.PerformClick()
        For i As Integer = 1 To 100
            Assert.Equal(7, Question(f)(1))
            Assert.InRange(Question(f)(0), 1, 10)
            Assert.Equal(6, AnswerLabels(f).Select(Function(l) l.Text).Distinct().Count())
            Click(RightAnswer(f))
        Next
        f.Start.PerformClick()
        f.ContinueBtn.PerformClick()

        f.AllTables.PerformClick()
        f.Start.PerformClick()
        Dim multipliers As New HashSet(Of Integer), tables As New HashSet(Of Integer)
        For i As Integer = 1 To 24
            multipliers.Add(Question(f)(0))
            tables.Add(Question(f)(1))
            Assert.Equal(6, AnswerLabels(f).Select(Function(l) l.Text).Distinct().Count())
            Click(RightAnswer(f))
        Next
        Assert.True(multipliers.Max() > 10 AndAlso multipliers.Min() >= 1 AndAlso multipliers.Max() <= 12)
        Assert.True(tables.Count > 5 AndAlso tables.Min() >= 2 AndAlso tables.Max() <= 12)
    End Sub

    ' Job 4
    <Fact>
    Public Sub End_After25Or50AttemptsOrEndTestOnlyWithNoLimit()
        Dim f As Tables = Open()
        For Each limit As Integer In {25, 50, 0}
            If limit = 50 Then f._NumQ_1.PerformClick()
            If limit = 0 Then f._NumQ_2.PerformClick()
            f.Start.PerformClick()
            Answer(f, right:=If(limit = 0, 60, limit - 2), wrong:=1)
            Assert.False(f.ResultFrame.Visible)
            If limit = 0 Then f.Start.PerformClick() Else Answer(f, 1)
            Assert.True(f.ResultFrame.Visible)
            Assert.False(f.Pause.Enabled)
            Dim done As String = f.Answered2.Text
            Click(RightAnswer(f))
            Assert.Equal(done, f.Answered2.Text)
            Dim top10 As String = File.ReadAllText(HiScores)
            f.Start.PerformClick()
            Assert.Equal(top10, File.ReadAllText(HiScores))
            f.ContinueBtn.PerformClick()
            Assert.False(f.ResultFrame.Visible)
            Assert.Equal("Start", f.Start.Text)
            Assert.True(f._Table_0.Enabled And f.AllTables.Enabled And f._NumQ_0.Enabled)
        Next
    End Sub

    <Theory>
    <InlineData(20, 0, 39, "Excellent", "Excellent")>
    <InlineData(19, 1, 58, "Good", "Good")>
    <InlineData(18, 2, 57, "Fair", "You are rushing")>
    <InlineData(16, 4, 123, "Some weak areas", "Too slow")>
    <InlineData(15, 5, 94, "Relearning needed", "A little slow")>
    <InlineData(5, 0, 1, "Too few done", "Too few done")>
    Public Sub End_GradesAccuracyAndSpeed(right As Integer, wrong As Integer, ticks As Integer, accuracy As String, speed As String)
        Dim f As Tables = Open()
        f._NumQ_2.PerformClick()
        f.Start.PerformClick()
        Tick(f, ticks)
        Answer(f, right, wrong)
        Tick(f)
        f.Start.PerformClick()
        Assert.Equal(accuracy, f._AccuracyRes_1.Text)
        Assert.Equal(speed, f._SpeedRes_1.Text)
    End Sub

    <Fact>
    Public Sub End_ListsTheMistakesByTableInRowsThatMoveUp()
        Dim f As Tables = Open()
        f.NoTables.PerformClick()
        Click(f._Table_4)
        Click(f._Table_5)
        Click(f._Table_10)
        f._NumQ_2.PerformClick()
        f.Start.PerformClick()
        Dim missed As New Dictionary(Of Integer, Integer) From {{6, 0}, {7, 0}, {12, 0}}
        Do While missed.Values.Min() = 0
            missed(Question(f)(1)) += 1
            Answer(f, 0, wrong:=1)
            Click(RightAnswer(f))
        Loop
        f.Start.PerformClick()
        Assert.Equal("6(" & missed(6) & "),7(" & missed(7) & ")", f._TablesRes_1.Text)
        Assert.Equal("12(" & missed(12) & ")", f._TablesRes_2.Text)
        Assert.Equal("", f._TablesRes_3.Text)
    End Sub

    ' Job 4, the Top 10 file
    <Fact>
    Public Sub End_AScoreEntersTheTop10AtItsRankInZeroTopTensColumns()
        Dim f As Tables = Open()
        TakeTest(f, right:=20, ticks:=100)
        Dim first As Integer = Field(f, "score")
        f.ContinueBtn.PerformClick()
        f._TenTwelve_0.PerformClick()
        TakeTest(f, right:=15, ticks:=100)
        Dim second As Integer = Field(f, "score")
        Assert.True(first > second AndAlso second > 0)

        Dim lines As String() = File.ReadAllLines(HiScores)
        Dim name As String = Field(f, "nameofuser")
        Assert.Equal(" 1  " & LSet(name, 20) & " " & TodayAsWritten & "   100% @23" & RSet(CStr(first), 10) & "  0 1", lines(4))
        Assert.Equal(" 2  " & LSet(name, 20) & " " & TodayAsWritten & "   100% @17" & RSet(CStr(second), 10) & "  1 0", lines(5))
        Assert.Equal(" 3  Tables Tester        " & TodayAsWritten & "     0% @0          0  0 -", lines(6))

        Click(f.TopScore1)
        Assert.Equal({name, name, "Tables Tester"}, {f._UserName_0.Text, f._UserName_1.Text, f._UserName_2.Text})
        Assert.Equal(TodayAsWritten, f._UserScoreDate_0.Text)
        Assert.Equal(first, CInt(Split(Trim(f._UserScore_0.Text)).Last()))
        Assert.Equal({Color.Blue, Color.Red, Color.Blue}, {f._UserName_0.ForeColor, f._UserName_1.ForeColor, f._UserName_2.ForeColor})
        Assert.Equal({Color.DarkMagenta, Color.DarkGreen, Color.Blue}, {f._UserScore_0.ForeColor, f._UserScore_1.ForeColor, f._UserScore_2.ForeColor})
    End Sub

    <Fact>
    Public Sub End_AScoreThatBeatsNoRowChangesNothingAndTheTenthRowDropsOut()
        Dim f As Tables = Open()
        TakeTest(f, right:=0, ticks:=10)
        Dim zeroed As String() = File.ReadAllLines(HiScores)
        Assert.Equal("0  0 -", Right(zeroed(13), 6))
        For right As Integer = 20 To 11 Step -1
            f.ContinueBtn.PerformClick()
            TakeTest(f, right, ticks:=100)
        Next
        Dim full As String() = File.ReadAllLines(HiScores)
        f.ContinueBtn.PerformClick()
        TakeTest(f, right:=10, ticks:=100)
        Assert.Equal(full.Skip(2), File.ReadAllLines(HiScores).Skip(2))
        f.ContinueBtn.PerformClick()
        TakeTest(f, right:=15, ticks:=100)
        Dim now As String() = File.ReadAllLines(HiScores)
        Assert.Equal(full.Skip(4).Take(6).Select(Function(l) Mid(l, 5, 50)), now.Skip(4).Take(6).Select(Function(l) Mid(l, 5, 50)))
        Assert.Equal(Mid(full(9), 37, 18), Mid(now(10), 37, 18))
        Assert.Equal(full.Skip(10).Take(3).Select(Function(l) Mid(l, 5, 50)), now.Skip(11).Take(3).Select(Function(l) Mid(l, 5, 50)))
        Assert.DoesNotContain(Mid(full(13), 37, 18), now.Select(Function(l) Mid(l, 37, 18)))
    End Sub

    ' Job 5
    <Fact>
    Public Sub TopTen_ViewWritesAZeroedFileAndHideGoesBack()
        Dim f As Tables = Open()
        Click(f.TopScore1)
        Assert.True(File.Exists(HiScores))
        Assert.True(f.TopTenFrame.Visible)
        Assert.False(f.NumQFrame.Visible)
        Assert.Equal("Hide Top Ten", f.TopScore1.Text)
        Assert.Equal("Tables Tester", f._UserName_9.Text)
        Assert.Equal(Color.Blue, f._UserScore_9.ForeColor)
        Click(f.TopScore1)
        Assert.False(f.TopTenFrame.Visible)
        Assert.True(f.NumQFrame.Visible)
        Assert.Equal("View Top Ten", f.TopScore1.Text)
    End Sub

    ' Job 6
    <Fact>
    Public Sub Clear_WithoutAPasswordZeroesTheTop10()
        Dim f As Tables = Open()
        TakeTest(f, right:=20, ticks:=100)
        Click(f.TopScore1)
        Click(f._TimesIcon_0)
        Assert.Equal("Tables Tester", f._UserName_0.Text)
        Assert.Equal("0", f._UserScore_0.Text)
        Assert.Equal("  0% @0          0", Mid(File.ReadAllLines(HiScores)(4), 37, 18))
    End Sub

    <Fact>
    Public Sub Clear_WithAPasswordAsksForIt()
        Dim f As Tables = Open(password:="secret")
        TakeTest(f, right:=20, ticks:=100)
        Dim scored As String = File.ReadAllText(HiScores)
        For Each tried As String() In {({"OK", "wrong", "Wrong password"}), ({"OK", Nothing, "No password entered"}), ({"Cancel", "secret", Nothing})}
            Using d As New Dialogs(tried(0), tried(1))
                Click(f._TimesIcon_1)
                Assert.Equal(If(tried(2) Is Nothing, {"Password Entry"}, {"Password Entry", tried(2)}), d.Said)
            End Using
            Assert.Equal(scored, File.ReadAllText(HiScores))
        Next
        Using d As New Dialogs("OK", "secret")
            Click(f._TimesIcon_1)
        End Using
        Assert.Equal("  0% @0          0", Mid(File.ReadAllLines(HiScores)(4), 37, 18))
    End Sub

    ' Job 7
    <Fact>
    Public Sub Help_PointsF1AtTheSetupTopicOfTheShippedHelpFile()
        Dim f As Tables = Open()
        Dim chm As String = Path.Combine(Folder, "Files", "TablesTester.chm")
        Assert.Equal(Folder.TrimEnd("/"c) & "\Files\TablesTester.chm", f.HelpProvider1.HelpNamespace)
        Assert.Contains("/html/Setup.htm", Text.Encoding.ASCII.GetString(File.ReadAllBytes(chm)))
        Assert.Equal("/html/Setup.htm", f.HelpProvider1.GetHelpKeyword(f))
        Assert.Equal(HelpNavigator.Topic, f.HelpProvider1.GetHelpNavigator(f))
        f.mnuSearch.PerformClick()
    End Sub

    ' Job 8
    <Fact>
    Public Sub Quit_AsksAndYesStaysNoQuits()
        Dim f As Tables = Open()
        Using d As New Dialogs("Yes")
            f.Close()
            Assert.StartsWith("Don't you want to have another try?", d.Said.Single())
        End Using
        Assert.False(f.IsDisposed)
        Assert.True(f.Visible)
        Using d As New Dialogs("No")
            f.mnuExit.PerformClick()
        End Using
        Assert.False(f.Visible)
    End Sub

    ' Job 9
    <Fact>
    Public Sub Sounds_AreWaveStreamsAndTheShapesAreDrawn()
        For Each sound As IO.Stream In {TablesTestNet.My.Resources.SOUNDS_CLICK05, TablesTestNet.My.Resources.SOUNDS_CLICK09,
                TablesTestNet.My.Resources.SOUNDS_BEEPUP, TablesTestNet.My.Resources.SOUNDS_BUZZ02, TablesTestNet.My.Resources.SOUNDS_BOING01}
            Dim head(11) As Byte
            sound.Read(head, 0, 12)
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(head, 0, 4))
            Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(head, 8, 4))
        Next
        Dim f As Tables = Open()
        Using b As New Bitmap(f.ShapeContainer1.Width, f.ShapeContainer1.Height)
            f.ShapeContainer1.DrawToBitmap(b, New Rectangle(Point.Empty, b.Size))
            Dim band As Point = f.TitleBack.Location
            Assert.Equal(Color.Red.ToArgb(), b.GetPixel(band.X + 1, band.Y + 20).ToArgb())
            Assert.Equal(Color.Yellow.ToArgb(), b.GetPixel(band.X + 8, band.Y + 20).ToArgb())
        End Using
    End Sub

End Class
