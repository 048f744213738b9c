' Runs a timed multiplication-tables test on a form. The ticked tables become a bitmask that
' SetQuestion uses to pick products and build five nearby wrong answers. Answer_Click tallies each
' pick and either moves on, ends the test or pauses on a mistake, while TestTimer_Tick redraws the
' accuracy and speed bars from the shared counters. ShowResults rates the run and lists mistakes
' per table, and LoadScores fills the Top Ten panel from a fixed-width file. The expected order is
' Initialize(0) once, then Start_Click, which calls Initialize(2) and SetQuestion, then answers
' until ShowResults, then ContinueBtn_Click before the next Start.
Imports System.IO
Partial Friend Class Tables
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the test counters, the answer labels and the bars on every call; only a full setup
    ''' goes on to read the settings files and move the caption labels.
    ''' </summary>
    Private Sub Initialize(ByVal N As Short) 'N = 0 when initially executed (all indexes start at 0)
        'N > 0 when Start Over needed
        Dim D As String
        Dim F As StreamReader
        Dim i As Short
        Dim Newpoint, Oldpoint As Point
        TopTenFrame.Visible = False
        ResultFrame.Visible = False
        resultvisible = False
        ' Only the first setup seeds Rnd and ticks every table, so Start Over keeps the user's
        ' table choice.
        If N = 0 Then
            Randomize()
            ResetTablesChoice(1)
        End If
        Question.Text = ""
        prevq = ""
        For i = 0 To 5
            DirectCast(Me.Controls.Find("_Answer_" & i, True)(0), Label).Text = ""
        Next i
        _RightWrong_0.Visible = True
        _RightWrong_1.Visible = False
        _RightWrong_2.Visible = False
        Accuracy2.Width = 0
        Speed2.Width = 0
        Answered2.Text = "0"
        done = 0
        correct = 0
        timegone = 0
        ' Answer_Click ignores clicks while answered is True, and only SetQuestion sets it back to
        ' False.
        answered = True
        For i = 0 To 11
            mistakes(i) = 0
        Next i
        acc = 0
        spe = 0
        Score2.Text = "0"
        score = 0
        Question.ForeColor = Color.Black
        For i = 0 To 5
            DirectCast(Me.Controls.Find("_Answer_" & i, True)(0), Label).ForeColor = Color.Black
        Next i
        ' A Start Over stops here, so the files are read and the caption labels are moved only
        ' once.
        If N = 2 Then Exit Sub 'Start Over
        Pause.Enabled = False
        highf1 = My.Application.Info.DirectoryPath & "\HiScores\H1_Tables.txt"
        D = My.Application.Info.DirectoryPath & "\Files\Password.txt"
        passwordon = False
        If FileExist(D) Then
            F = New StreamReader(D)
            password1 = F.ReadLine
            F.Close()
            ' An empty first line leaves passwordon False, and TimesIcon_Click then clears the Top
            ' Ten without asking.
            If password1 <> "" Then passwordon = True
        End If
        'Write user name build format: (only last value N,U,F,E,+ will determine rule as newest)
        D = My.Application.Info.DirectoryPath & "\Files\NameFormat.txt"
        ' Stays "U" when NameFormat.txt is missing; otherwise its first line replaces it.
        usernameformat = "U"
        If FileExist(D) Then
            F = New StreamReader(D)
            usernameformat = F.ReadLine
            F.Close()
        End If

        Get_User_Name()

        'fix anomaly of Accu/Speed 3 images moving to 0,0 when using single highscores file & no labels being visible.
        Dim offset1 As Point
        ' SpdAccFrame's place in the form, (184, 288) as designed, or as the form's font scaled it.
        offset1 = Me.PointToClient(SpdAccFrame.PointToScreen(New Point(0, 0)))
        ' Each caption keeps its place on screen while moving into its bar: its Location is taken
        ' through the form to screen and into the bar's client space, then shifted by offset1, and
        ' a transparent background lets the coloured bar show behind the text.
        Oldpoint = Me.PointToScreen(Accuracy3a.Location)
        Newpoint = Accuracy2.PointToClient(Oldpoint)
        Accuracy3a.Parent = Accuracy2
        Accuracy3a.Location = Newpoint + offset1
        Accuracy3a.BackColor = Color.Transparent
        Oldpoint = Me.PointToScreen(Accuracy3b.Location)
        Newpoint = Accuracy1.PointToClient(Oldpoint)
        Accuracy3b.Parent = Accuracy1
        Accuracy3b.Location = Newpoint + offset1
        Accuracy3b.BackColor = Color.Transparent
        Oldpoint = Me.PointToScreen(Speed3a.Location)
        Newpoint = Speed2.PointToClient(Oldpoint)
        Speed3a.Parent = Speed2
        Speed3a.Location = Newpoint + offset1
        Speed3a.BackColor = Color.Transparent
        Oldpoint = Me.PointToScreen(Speed3b.Location)
        Newpoint = Speed1.PointToClient(Oldpoint)
        Speed3b.Parent = Speed1
        Speed3b.Location = Newpoint + offset1
        Speed3b.BackColor = Color.Transparent

    End Sub

    ''' <summary>
    ''' N is used both as the CheckState and as a multiplier, so only 0 or 1 make sense.
    ''' </summary>
    Private Sub ResetTablesChoice(ByVal N As Short)
        'N=1 to select all tables (click button) or set =1 initially
        'N=0 for no tables selected initially
        Dim i As Short
        Dim Table As CheckBox
        For i = 0 To 10
            Table = DirectCast(Me.Controls.Find("_Table_" & i, True)(0), CheckBox)
            Table.CheckState = N
        Next i
        ' Setting CheckState fires Table_CheckStateChanged once initialized, so these assignments
        ' must come after the loop to overwrite whatever the handler added; 2047 is the low 11
        ' bits, one per table.
        tableopt = 2047 * N
        numtabsel = 11 * N
        ' The button changes can fire TenTwelve_CheckedChanged, so tenopt is forced to 1
        ' afterwards, which asks up to 12 times.
        _TenTwelve_0.Checked = False
        _TenTwelve_1.Checked = True
        tenopt = 1
    End Sub

    Private Sub AllTables_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllTables.Click
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        ResetTablesChoice(1)
    End Sub

    ''' <summary>
    ''' Returns the form to table selection without clearing the counters; those are reset by
    ''' Initialize(2) on the next Start.
    ''' </summary>
    Private Sub ContinueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueBtn.Click
        Dim i As Short
        Dim Table As CheckBox
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        Start.Text = "Start"
        Start.BackColor = Color.FromArgb(0, 191, 0)
        For i = 0 To 10
            Table = DirectCast(Me.Controls.Find("_Table_" & i, True)(0), CheckBox)
            Table.Enabled = True
        Next i
        _TenTwelve_0.Enabled = True
        _TenTwelve_1.Enabled = True
        _NumQ_0.Enabled = True
        _NumQ_1.Enabled = True
        _NumQ_2.Enabled = True
        AllTables.Enabled = True
        NoTables.Enabled = True
        answered = True 'Stop Question timer thread from running
        ResultFrame.Visible = False
        resultvisible = False
        ' Hides the last question and its answers by turning their text the colour of the
        ' background.
        HideQA(0)
    End Sub

    Private Sub NumQ_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _NumQ_0.CheckedChanged, _NumQ_1.CheckedChanged, _NumQ_2.CheckedChanged
        Dim index As Short
        If Not IsInitialized Then Return 'Prevent other activating during initialization & choice selected
        Dim NumQ As System.Windows.Forms.RadioButton = TryCast(eventSender, System.Windows.Forms.RadioButton)
        ' The checked button's TabIndex becomes numqopt: 0 ends after 25 correct answers, 1 after
        ' 50, and any other value runs until End Test.
        If NumQ.Checked Then index = NumQ.TabIndex Else index = 0
        numqopt = index
    End Sub

    Private Sub NoTables_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoTables.Click
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK05, AudioPlayMode.Background)
        ResetTablesChoice(0)
    End Sub

    ''' <summary>
    ''' Scores one click on an answer label against rightans, the slot SetQuestion gave to the true
    ''' product.
    ''' </summary>
    Private Sub Answer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Answer_0.Click, _Answer_1.Click, _Answer_2.Click, _Answer_3.Click, _Answer_4.Click, _Answer_5.Click
        Dim answer As System.Windows.Forms.Label = TryCast(eventSender, System.Windows.Forms.Label)
        ' For the match to work, each answer label's TabIndex must equal the number in its
        ' _Answer_ name.
        Dim index As Short = answer.TabIndex
        If answered Or paused Then Exit Sub
        answered = True
        ' done counts every click, wrong ones included, so it is the divisor for accuracy.
        done += 1 'Increment couters
        Answered2.Text = Trim(Str(done))
        If index = rightans Then
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_BEEPUP, AudioPlayMode.Background)
            correct += 1
            ShowScore()
            _RightWrong_0.Visible = False
            _RightWrong_1.Visible = True
            _RightWrong_2.Visible = False
        Else
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_BUZZ02, AudioPlayMode.Background)
            _RightWrong_0.Visible = False
            _RightWrong_1.Visible = False
            _RightWrong_2.Visible = True
            ShowScore()
            ' On a wrong pick the test pauses with the question still visible and only the right
            ' answer shown; after Go on the same question stays open, because answered is False
            ' again.
            Pausing(1)
            answered = False
            mistakes(0) += 1
            ' tableset runs from 2 to 12, so slots 1 to 11 hold per-table mistakes while slot 0
            ' holds the total.
            mistakes(tableset - 1) += 1
            Exit Sub
        End If
        ' Only a correct answer reaches here, and done is checked against the limit, e.g. numqopt
        ' 0 ends on the 25th click even if some clicks were wrong.
        If (done >= 25 And numqopt = 0) Or (done >= 50 And numqopt = 1) Then ShowResults() Else SetQuestion()
    End Sub

    ''' <summary>
    ''' score = numtabsel * 100 * correct * (6 * correct / timegone) * (correct / done)^2; with 11
    ''' tables, 20 right out of 20 and timegone 60 that is 11 * 2000 * 2 * 1 = 44000.
    ''' </summary>
    Private Sub ShowScore()
        ' Skipped before the first tick, which also avoids dividing by zero.
        If timegone = 0 Then Exit Sub
        Dim accu As Single
        Dim spee As Single
        Dim buffer As Single
        'Score = Num_tables_selected * PC/TA * 6C/t * C/T (Linear & Squared versions)
        buffer = correct * 100
        spee = correct * 6 / timegone
        accu = correct ^ 2 / done ^ 2
        score = Int(numtabsel * buffer * spee * accu)
        Score2.Text = Trim(Str$(score))
    End Sub

    ''' <summary>
    ''' Toggles between paused and running by reading the Pause button caption; N is passed to
    ''' HideQA, and N = 1 also reveals the right answer.
    ''' </summary>
    Private Sub Pausing(ByVal N As Short)
        Dim i As Short
        Dim Answer As Label
        If Pause.Text = "Pause" Then
            paused = True
            ' The manual tick redraws the bars at the moment of pausing and also adds one to
            ' timegone.
            TestTimer_Tick(TestTimer, New System.EventArgs())
            TestTimer.Enabled = False
            Pause.Text = "Go on"
            HideQA(N)
            If N = 1 Then
                Answer = DirectCast(Me.Controls.Find("_Answer_" & rightans, True)(0), Label)
                Answer.ForeColor = Color.Black
            End If
        Else
            paused = False
            TestTimer.Enabled = True
            Pause.Text = "Pause"
            Question.ForeColor = Color.Black
            For i = 0 To 5
                Answer = DirectCast(Me.Controls.Find("_Answer_" & i, True)(0), Label)
                Answer.ForeColor = Color.Black
            Next i
        End If
    End Sub

    Private Sub Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause.Click
        If Start.Text = "End Test" Then 'Don't act on Pause key after results
            My.Computer.Audio.Stop()
            My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
            Pausing(0)
        End If
    End Sub

    ''' <summary>
    ''' Nothing is cleared: text is hidden by making its colour equal to the background, so the
    ''' Pausing branch that resumes brings it back by setting black.
    ''' </summary>
    Private Sub HideQA(ByVal N As Short)
        'N = 1 to not hide question, 0 = hide
        Dim i As Short
        Dim Answer As Label
        If N = 0 Then Question.ForeColor = Question.BackColor
        For i = 0 To 5
            Answer = DirectCast(Me.Controls.Find("_Answer_" & i, True)(0), Label)
            Answer.ForeColor = Answer.BackColor
        Next i
    End Sub

    Private Sub Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quit.Click
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        ' End stops the program at once, without closing the form first.
        If QuitApp() Then End
    End Sub

    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click
        Dim i As Short
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        Dim Table As CheckBox
        If Start.Text = "Start" Then
            ' This check is what keeps SetQuestion from looping forever with no table bit set.
            If numtabsel < 1 Then
                My.Computer.Audio.Stop()
                My.Computer.Audio.Play(My.Resources.SOUNDS_BOING01, AudioPlayMode.Background)
                MsgBox("You haven't selected any tables to be tested on", MsgBoxStyle.Exclamation, "Tables Tester")
            Else
                Start.Text = "End Test"
                Start.BackColor = Color.FromArgb(0, 191, 0)
                Initialize(2)
                Pause.Enabled = True
                For i = 0 To 10
                    Table = DirectCast(Me.Controls.Find("_Table_" & i, True)(0), CheckBox)
                    Table.Enabled = False
                Next i
                _TenTwelve_0.Enabled = False
                _TenTwelve_1.Enabled = False
                _NumQ_0.Enabled = False
                _NumQ_1.Enabled = False
                _NumQ_2.Enabled = False
                AllTables.Enabled = False
                NoTables.Enabled = False
                TestTimer.Enabled = True
                SetQuestion()
            End If
        ElseIf Not resultvisible Then 'End Test stays focused under the results
            ShowResults()
        End If
    End Sub

    Private Function QuitApp() As Boolean
        QuitApp = False
        Dim retc As MsgBoxResult
        retc = MsgBox("Don't you want to have another try?" & vbCr & vbCr & "Click 'Yes' to try again." & vbCr & "Click 'No'  to quit the program.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Try Again or Quit?")
        ' Only an explicit No quits; Yes or closing the box keeps the program running.
        If retc = MsgBoxResult.No Then QuitApp = True
    End Function

    Private Sub ShowResults()
        ' A paused test is resumed first so the answer colours are restored before the timer is
        ' stopped.
        If paused Then Pausing(0)
        TestTimer.Enabled = False
        answered = True 'The answer labels stay clickable under the results
        Pause.Enabled = False
        UpdateHighScores()
        ResultFrame.Visible = True
        resultvisible = True
        _AccuracyRes_1.Text = ""
        _SpeedRes_1.Text = ""
        _TablesRes_1.Text = ""
        _TablesRes_2.Text = ""
        _TablesRes_3.Text = ""
        ' CShort rounds, while the timer truncates, so 19 of 20 right shows 95 in both but 199 of
        ' 200 gives 100 here and 99 on the bar.
        If done > 0 Then acc = CShort(100 * correct / done)
        ' Below 10 answers no rating is given, though the mistakes are still listed.
        If done < 10 Then
            _AccuracyRes_1.Text = "Too few done"
            _SpeedRes_1.Text = "Too few done"
            ShowTablesResults()
            Exit Sub
        End If
        'Results Display
        If acc = 100 Then 'Accuracy
            _AccuracyRes_1.Text = "Excellent"
        ElseIf acc >= 95 Then
            _AccuracyRes_1.Text = "Good"
        ElseIf acc >= 90 Then
            _AccuracyRes_1.Text = "Fair"
        ElseIf acc >= 80 Then
            _AccuracyRes_1.Text = "Some weak areas"
        Else
            _AccuracyRes_1.Text = "Relearning needed"
        End If
        ' spe is the value from the last timer tick; with acc under 95 a speed over 20 counts as
        ' rushing.
        If acc >= 95 Then 'Accuracy
            If spe > 40 Then
                _SpeedRes_1.Text = "Excellent"
            ElseIf spe > 30 Then
                _SpeedRes_1.Text = "Good"
            ElseIf spe > 20 Then
                _SpeedRes_1.Text = "Fair"
            End If
        Else
            If spe > 20 Then
                _SpeedRes_1.Text = "You are rushing"
            End If
        End If
        ' These later checks override anything above, e.g. spe 18 gives "A little slow" and spe 12
        ' gives "Too slow" whatever the accuracy.
        If spe <= 20 Then
            _SpeedRes_1.Text = "A little slow"
        End If
        If spe <= 15 Then
            _SpeedRes_1.Text = "Too slow"
        End If
        ShowTablesResults()
    End Sub

    ''' <summary>
    ''' Lists tables with mistakes in three rows as "table(count)", then moves filled rows upward
    ''' over empty ones.
    ''' </summary>
    Private Sub ShowTablesResults()
        Dim i, j, firsttab, lasttab As Short
        Dim Result As String
        If mistakes(0) > 0 Then
            For i = 0 To 2
                Result = ""
                firsttab = i * 4 + 1
                ' Rows cover mistake slots 1-4, 5-8 and 9-11; for i = 2 the comparison is True,
                ' which is -1, so 12 becomes 11.
                lasttab = i * 4 + 4 + (i = 2)
                For j = firsttab To lasttab
                    ' Slot j holds table j+1, e.g. two mistakes on the 3 times table give "3(2),"
                    ' before the last comma is cut.
                    If mistakes(j) > 0 Then Result = Result & Trim(Str(j + 1)) & "(" & Trim(Str(mistakes(j))) & "),"
                Next j
                If Len(Result) > 1 Then Result = Strings.Left(Result, Len(Result) - 1)
                DirectCast(Me.Controls.Find("_TablesRes_" & i + 1, True)(0), Label).Text = Result
            Next i
        End If
        ' With only row 3 filled, this step moves it to row 2 and the next step moves it on to row
        ' 1.
        If _TablesRes_2.Text = "" And _TablesRes_3.Text <> "" Then
            _TablesRes_2.Text = _TablesRes_3.Text
            _TablesRes_3.Text = ""
        End If
        If _TablesRes_1.Text = "" And _TablesRes_2.Text <> "" Then
            _TablesRes_1.Text = _TablesRes_2.Text
            _TablesRes_2.Text = _TablesRes_3.Text
            _TablesRes_3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps tableopt and numtabsel in step with the boxes: each box's TabIndex is its bit number,
    ''' and bit k stands for table k+2 in SetQuestion.
    ''' </summary>
    Private Sub Table_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Table_0.CheckStateChanged, _Table_1.CheckStateChanged, _Table_2.CheckStateChanged, _Table_3.CheckStateChanged, _Table_4.CheckStateChanged, _Table_5.CheckStateChanged, _Table_6.CheckStateChanged, _Table_7.CheckStateChanged, _Table_8.CheckStateChanged, _Table_9.CheckStateChanged, _Table_10.CheckStateChanged
        Dim index As Short
        If Not IsInitialized Then Return 'Prevent other activating during initialization & choice selected
        Dim chkSender As CheckBox = TryCast(eventSender, System.Windows.Forms.CheckBox)
        If chkSender.Checked Then
            index = chkSender.TabIndex
            tableopt += 2 ^ index
            numtabsel += 1
        Else
            index = chkSender.TabIndex
            tableopt -= 2 ^ index
            numtabsel -= 1
        End If
    End Sub

    Private Sub TenTwelve_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _TenTwelve_0.CheckedChanged, _TenTwelve_1.CheckedChanged
        Dim index As Short
        If Not IsInitialized Then Return 'Prevent other activating during initialization & choice selected
        Dim TenTwelve As System.Windows.Forms.RadioButton = TryCast(eventSender, System.Windows.Forms.RadioButton)
        If TenTwelve.Checked Then index = TenTwelve.TabIndex Else index = 0
        tenopt = index
    End Sub

    ''' <summary>
    ''' Picks a product from the ticked tables, builds six distinct candidate answers with the true
    ''' product first, and deals them into random answer slots.
    ''' </summary>
    Private Sub SetQuestion()
        Dim i, j, tempans, ta, tb As Short
        Dim tempq As String
        Dim found As Boolean
        Dim Answer As Label
        answered = False
        Do
            Do
                ' tb is 2 to 12 and is redrawn until its bit in tableopt is set, so tableopt must
                ' not be 0 here.
                tb = Int(Rnd() * 11 + 2)
            Loop Until (2 ^ (tb - 2) And tableopt)
            ' tenopt 1 gives ta in 1 to 12, and tenopt 0 gives 1 to 10.
            ta = Int(Rnd() * (10 + 2 * tenopt) + 1) 'Larger than 10 for 12's Table
            tempq = Trim(Str(ta)) & " x " & Trim(Str(tb))
            ' Redraws when the same question text comes up twice in a row.
            If tempq <> prevq Then Exit Do
        Loop
        prevq = tempq
        For i = 0 To 5
            Answer = DirectCast(Me.Controls.Find("_Answer_" & i, True)(0), Label)
            answers(i) = 0
            Answer.Text = ""
        Next i
        ' Stored before the swap, so mistakes are charged to the table that was drawn, not the
        ' smaller factor.
        tableset = tb 'For mistakes array 0,11
        If tb > ta Then tempans = tb : tb = ta : ta = tempans 'Swap so TB < TA
        ' Distractors are neighbouring products; for 7 x 3, after the swap tb = 3 and ta = 7,
        ' giving 21, 24, 18, 28, 14 and either 16 or 24.
        answers(0) = tb * ta
        answers(1) = tb * (ta + 1)
        answers(2) = tb * (ta - 1)
        answers(3) = (tb + 1) * ta
        ' When both factors are equal, (tb+1)*ta would equal tb*(ta+1), so the square-based
        ' neighbours are used instead.
        If tb = ta Then answers(3) = (tb + 1) * (ta + 1)
        answers(4) = (tb - 1) * ta
        If tb = ta Then answers(4) = (tb - 1) * (ta - 1)
        ' If tb is 1, (tb-1) would give 0, so both later answers use tb+1.
        If tb = 1 Then answers(4) = (tb + 1) * (ta - 1)
        answers(5) = (tb - 1) * (ta + 1)
        If Int(Rnd() * 2) = 1 Then answers(5) = (tb + 1) * (ta - 1)
        If tb = 1 Then answers(5) = (tb + 1) * (ta + 1)
        Question.Text = tempq
        ' Repeats until all six values differ, raising the later value of each equal pair;
        ' answers(0) is never changed, so for 7 x 3 a second 24 becomes 25.
        Do
            found = True ' Assume that the value has not been used.
            ' See if current loop number matches any prior value.
            For i = 0 To 5
                For j = i + 1 To 5
                    If answers(i) = answers(j) Then
                        found = False 'Found a match so try new loop index.
                        answers(j) = answers(j) + 1
                    End If
                Next j
            Next i
            ' Exit search when no match found.
        Loop Until found = True
        ' Draws slots at random and repeats the draw (i = i - 1) when the slot is already filled;
        ' this relies on the labels having been cleared above, and rightans records where
        ' answers(0) went.
        For i = 0 To 5
            j = Int(Rnd() * 6)
            Answer = DirectCast(Me.Controls.Find("_Answer_" & j, True)(0), Label)
            If Answer.Text = "" Then
                If i = 0 Then rightans = j
                Answer.Text = Trim(Str(answers(i)))
            Else
                i = i - 1
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Each tick counts time and redraws both bars; speed is correct * 120 / timegone, shown as per
    ''' minute.
    ''' </summary>
    Private Sub TestTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestTimer.Tick
        Dim speedtwips As Short
        timegone += 1
        If done > 0 Then acc = Int(100 * correct / done)
        ' 40 twips per percent, so 100% gives a 4000-twip bar.
        Accuracy2.Width = TwipsToPixelsX(40 * acc)
        If acc = 100 Then
            Accuracy2.BackColor = System.Drawing.Color.Magenta
        ElseIf acc >= 95 Then
            Accuracy2.BackColor = System.Drawing.Color.Green
        ElseIf acc >= 90 Then
            Accuracy2.BackColor = System.Drawing.Color.Cyan
        ElseIf acc >= 85 Then
            Accuracy2.BackColor = System.Drawing.Color.Orange
        ElseIf acc >= 80 Then
            Accuracy2.BackColor = System.Drawing.Color.Yellow
        Else
            Accuracy2.BackColor = System.Drawing.Color.Red
        End If
        Accuracy3a.Text = Trim(Str(acc)) & "%  accuracy"
        Accuracy3b.Text = Trim(Str(acc)) & "%  accuracy"
        ' e.g. 30 correct after 120 ticks gives spe 30, a green bar 3000 twips wide.
        spe = Int(correct * 120 / timegone)
        speedtwips = 100 * spe
        ' Capped so speeds above 40 don't grow past the accuracy bar's full width.
        If speedtwips > 4000 Then speedtwips = 4000
        Speed2.Width = TwipsToPixelsX(speedtwips)
        If spe > 40 Then
            Speed2.BackColor = System.Drawing.Color.Magenta
        ElseIf spe >= 30 Then
            Speed2.BackColor = System.Drawing.Color.Green
        ElseIf spe >= 25 Then
            Speed2.BackColor = System.Drawing.Color.Cyan
        ElseIf spe >= 20 Then
            Speed2.BackColor = System.Drawing.Color.Orange
        ElseIf spe >= 15 Then
            Speed2.BackColor = System.Drawing.Color.Yellow
        Else
            Speed2.BackColor = System.Drawing.Color.Red
        End If
        Speed3a.Text = Trim(Str(spe)) & " / min correct"
        Speed3b.Text = Trim(Str(spe)) & " / min correct"
    End Sub

    ''' <summary>
    ''' Clears the Top Ten directly when no password is set; otherwise the entered text must equal
    ''' password1.
    ''' </summary>
    Private Sub TimesIcon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _TimesIcon_0.Click, _TimesIcon_1.Click
        Dim PasswordTxt As String
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        If Not passwordon Then
            ZeroTopTen()
        Else
            PasswordTxt = InputBox("Enter password to clear Top 10", "Password Entry", " ")
            ' The box opens holding a single space, so accepting it unchanged counts as no entry.
            If PasswordTxt = " " And password1 <> " " Then
                MsgBox("No password entered", MsgBoxStyle.Exclamation, "Password Entry")
            Else
                If PasswordTxt = password1 Then
                    ZeroTopTen()
                ElseIf PasswordTxt <> "" Then
                    MsgBox("Wrong password", MsgBoxStyle.Exclamation, "Password Entry")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Swaps between the Top Ten panel and the test panels, restores the results panel only if it
    ''' was showing, and reloads the scores either way.
    ''' </summary>
    Private Sub TopScore1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopScore1.Click
        My.Computer.Audio.Stop()
        My.Computer.Audio.Play(My.Resources.SOUNDS_CLICK09, AudioPlayMode.Background)
        If TopScore1.Text = "View Top Ten" Then
            NumQFrame.Visible = False
            DoneFrame.Visible = False
            ResultFrame.Visible = False
            TopTenFrame.Visible = True
            TopScore1.Text = "Hide Top Ten"
        Else
            NumQFrame.Visible = True
            DoneFrame.Visible = True
            ResultFrame.Visible = resultvisible
            TopTenFrame.Visible = False
            TopScore1.Text = "View Top Ten"
        End If
        LoadScores()
    End Sub

    ''' <summary>
    ''' Reads the high-score file into top10 and the labels, creating it with zeros first if it is
    ''' missing.
    ''' </summary>
    Private Sub LoadScores()
        Dim F As StreamReader
        Dim line As String
        Dim j As Short
        Dim UserName, UserScore As Label
        If Not FileExist(highf1) Then
            ZeroTopTen() 'Write file with zeros
        End If
' The listed error numbers retry the open without limit, 0 continues, and any other error ends the
' program.
TryAgain: On Error Resume Next
        F = New StreamReader(highf1)
        Select Case Err.Number
            Case 55, 70, 75 : GoTo TryAgain
            Case 0 : On Error GoTo -1
            Case Else : End
        End Select
        Err.Clear()
        ' The file holds four heading lines, then ten fixed-width rows.
        For j = 1 To 4 'Skip column titles
            line = F.ReadLine
        Next j
        For j = 0 To 9
            line = F.ReadLine
            ' Mid counts from 1: the name is taken from characters 5-24, the date from 26-35, the
            ' score from 37-54 and the three flag characters from 57-59.
            top10(j, 0) = Trim(Mid(line, 5, 20))
            UserName = DirectCast(Me.Controls.Find("_UserName_" & j, True)(0), Label)
            UserName.Text = top10(j, 0)
            UserName.ForeColor = System.Drawing.Color.Blue
            top10(j, 1) = Trim(Mid(line, 26, 10))
            DirectCast(Me.Controls.Find("_UserScoreDate_" & j, True)(0), Label).Text = top10(j, 1)
            top10(j, 2) = Mid(line, 37, 18)
            UserScore = DirectCast(Me.Controls.Find("_UserScore_" & j, True)(0), Label)
            UserScore.Text = top10(j, 2)
            top10(j, 3) = Mid(line, 57, 3)
            ' A first flag character of "1" turns the name red, from the blue set above. The last flag
            ' character picks the score colour.
            If Strings.Left(top10(j, 3), 1) = "1" Then
                UserName.ForeColor = System.Drawing.Color.Red
            End If
            Select Case Strings.Right(top10(j, 3), 1)
                Case "-"
                    UserScore.ForeColor = System.Drawing.Color.Blue
                Case "0"
                    UserScore.ForeColor = System.Drawing.Color.DarkGreen
                Case "1"
                    UserScore.ForeColor = System.Drawing.Color.DarkMagenta
            End Select
        Next j
        F.Close()
    End Sub

End Class
