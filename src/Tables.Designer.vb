Partial Friend Class Tables
    Inherits System.Windows.Forms.Form

    Private top10(9, 3) As String
    Private answers(5) As Short
    Private mistakes(11) As Short
    Private helpPath As String = My.Application.Info.DirectoryPath & "\Files\TablesTester.chm"

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents ContinueBtn As System.Windows.Forms.Button
    Public WithEvents Quit As System.Windows.Forms.Button
    Public WithEvents _TablesRes_3 As System.Windows.Forms.Label
    Public WithEvents _TablesRes_2 As System.Windows.Forms.Label
    Public WithEvents _TablesRes_1 As System.Windows.Forms.Label
    Public WithEvents _TablesRes_0 As System.Windows.Forms.Label
    Public WithEvents _SpeedRes_1 As System.Windows.Forms.Label
    Public WithEvents _SpeedRes_0 As System.Windows.Forms.Label
    Public WithEvents _AccuracyRes_1 As System.Windows.Forms.Label
    Public WithEvents _AccuracyRes_0 As System.Windows.Forms.Label
    Public WithEvents ResultHeader As System.Windows.Forms.Label
    Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents ResultFrame As System.Windows.Forms.Panel
    Public WithEvents Answered1 As System.Windows.Forms.Label
    Public WithEvents Answered2 As System.Windows.Forms.Label
    Public WithEvents Answered0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents DoneFrame As System.Windows.Forms.Panel
    Public WithEvents _NumQ_2 As System.Windows.Forms.RadioButton
    Public WithEvents _NumQ_0 As System.Windows.Forms.RadioButton
    Public WithEvents NumQFrame As System.Windows.Forms.GroupBox
    Public WithEvents TestTimer As System.Windows.Forms.Timer
    Public WithEvents Pause As System.Windows.Forms.Button
    Public WithEvents Start As System.Windows.Forms.Button
    Public WithEvents _Instructions_9 As System.Windows.Forms.Label
    Public WithEvents _Instructions_8 As System.Windows.Forms.Label
    Public WithEvents _Instructions_7 As System.Windows.Forms.Label
    Public WithEvents _Instructions_6 As System.Windows.Forms.Label
    Public WithEvents _Instructions_5 As System.Windows.Forms.Label
    Public WithEvents _Instructions_4 As System.Windows.Forms.Label
    Public WithEvents _Instructions_3 As System.Windows.Forms.Label
    Public WithEvents _Instructions_2 As System.Windows.Forms.Label
    Public WithEvents _Instructions_1 As System.Windows.Forms.Label
    Public WithEvents _Instructions_0 As System.Windows.Forms.Label
    Public WithEvents InstructionFrame As System.Windows.Forms.GroupBox
    Public WithEvents NoTables As System.Windows.Forms.Button
    Public WithEvents AllTables As System.Windows.Forms.Button
    Public WithEvents _TenTwelve_1 As System.Windows.Forms.RadioButton
    Public WithEvents _TenTwelve_0 As System.Windows.Forms.RadioButton
    Public WithEvents _Table_10 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Table_0 As System.Windows.Forms.CheckBox
    Public WithEvents TableHead As System.Windows.Forms.Label
    Public WithEvents TablesFrame As System.Windows.Forms.GroupBox
    Public WithEvents Score2 As System.Windows.Forms.Label
    Public WithEvents Score1 As System.Windows.Forms.Label
    Public WithEvents TopScore1 As System.Windows.Forms.Label
    Public WithEvents _RightWrong_2 As System.Windows.Forms.PictureBox
    Public WithEvents _RightWrong_1 As System.Windows.Forms.PictureBox
    Public WithEvents Speed3a As System.Windows.Forms.Label
    Public WithEvents Accuracy3a As System.Windows.Forms.Label
    Public WithEvents _RightWrong_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Answer_5 As System.Windows.Forms.Label
    Public WithEvents _Answer_4 As System.Windows.Forms.Label
    Public WithEvents _Answer_3 As System.Windows.Forms.Label
End Class
