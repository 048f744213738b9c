Imports System.Linq
Imports System.Reflection

' Drives the Tables form as a user does: its controls, a Label's click and the timer's tick raised
' as the controls raise them, and the program's files in the folder it runs from.
Friend Module Helpers

    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly HiScores As String = Path.Combine(Folder, "HiScores", "H1_Tables.txt")
    Public ReadOnly TodayAsWritten As String = String.Format("{0:dd-MM-yy}", DateTime.Today)

    ' A new window with Files\NameFormat.txt and Files\Password.txt as given (Nothing: no file).
    Function Open(Optional nameFormat As String = Nothing, Optional password As String = Nothing) As Tables
        WriteFile("NameFormat.txt", nameFormat)
        WriteFile("Password.txt", password)
        Dim f As New Tables()
        f.Show()
        Opened.Add(f)
        Return f
    End Function

    Public ReadOnly Opened As New List(Of Tables)

    ' Closes the windows a test opened without asking, so that no timer of theirs ticks on.
    Sub CloseAll()
        For Each f As Tables In Opened
            f.TestTimer.Enabled = False
            f.Dispose()
        Next
        Opened.Clear()
    End Sub

    Private Sub WriteFile(name As String, text As String)
        Dim p As String = Path.Combine(Folder, "Files", name)
        If text Is Nothing Then File.Delete(p) Else File.WriteAllText(p, text & vbLf)
    End Sub

    Function Field(f As Tables, name As String) As Object
        Return GetType(Tables).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Sub Click(c As Control)
        Raise(c, "OnClick")
    End Sub

    Sub Tick(f As Tables, Optional times As Integer = 1)
        For i As Integer = 1 To times
            Raise(f.TestTimer, "OnTick")
        Next
    End Sub

    Function Find(Of T As Control)(f As Tables, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Function AnswerLabels(f As Tables) As Label()
        Return Enumerable.Range(0, 6).Select(Function(i) Find(Of Label)(f, "_Answer_" & i)).ToArray()
    End Function

    ' The question's "multiplier x table" as numbers.
    Function Question(f As Tables) As Integer()
        Return f.Question.Text.Split("x"c).Select(Function(s) CInt(s.Trim())).ToArray()
    End Function

    Function RightAnswer(f As Tables) As Label
        Dim q As Integer() = Question(f)
        Return AnswerLabels(f).Single(Function(l) l.Text = CStr(q(0) * q(1)))
    End Function

    Function WrongAnswer(f As Tables) As Label
        Dim right As Label = RightAnswer(f)
        Return AnswerLabels(f).First(Function(l) l IsNot right)
    End Function

    ' Answers `wrong` questions wrongly, each followed by Go on, then `right` rightly.
    Sub Answer(f As Tables, right As Integer, Optional wrong As Integer = 0)
        For i As Integer = 1 To wrong
            Click(WrongAnswer(f))
            f.Pause.PerformClick()
        Next
        For i As Integer = 1 To right
            Click(RightAnswer(f))
        Next
    End Sub

    ' A test taken from the choices to its results: ticks, right answers, one more tick for the
    ' bars, then End Test.
    Sub TakeTest(f As Tables, right As Integer, ticks As Integer)
        f.Start.PerformClick()
        Tick(f, ticks)
        Answer(f, right)
        Tick(f)
        f.Start.PerformClick()
    End Sub

End Module

' Answers each modal dialog that opens as a user would: types `typed` into its text box, if it
' has one, and clicks `button`; Said keeps what each dialog said.
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Said As New List(Of String)
    Private ReadOnly poll As New Timer With {.Interval = 50}

    Public Sub New(button As String, Optional typed As String = Nothing)
        AddHandler poll.Tick,
            Sub()
                For Each d As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                    Dim text As FieldInfo = d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Said.Add(If(text Is Nothing, d.Text, CStr(text.GetValue(d))))
                    For Each t As TextBox In d.Controls.OfType(Of TextBox)()
                        If typed IsNot Nothing Then t.Text = typed
                    Next
                    d.Controls.OfType(Of Button)().Single(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                Next
            End Sub
        poll.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        poll.Dispose()
    End Sub
End Class
