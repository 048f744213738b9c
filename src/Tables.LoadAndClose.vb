Partial Friend Class Tables
    Inherits System.Windows.Forms.Form

    Public WithEvents Speed3b As Label
    Public WithEvents Accuracy3b As Label
    Public WithEvents _NumQ_1 As RadioButton
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Score0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents TopScore0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents TitleBack As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents TopTenFrame As Panel
    Public WithEvents _HappyFace_1 As PictureBox
    Public WithEvents _TimesIcon_1 As PictureBox
    Public WithEvents _TimesIcon_0 As PictureBox
    Public WithEvents _HappyFace_0 As PictureBox
    Public WithEvents _Ten_1 As Label
    Public WithEvents _Ten_0 As Label
    Public WithEvents _TopScores_1 As Label
    Public WithEvents _TopScores_0 As Label
    Public WithEvents _UserScore_0 As Label
    Public WithEvents _UserScoreDate_0 As Label
    Public WithEvents _UserName_0 As Label
    Public WithEvents _Ranking_0 As Label
    Public WithEvents _UserName_1 As Label
    Public WithEvents _UserName_2 As Label
    Public WithEvents _UserName_3 As Label
    Public WithEvents _UserName_4 As Label
    Public WithEvents _UserName_5 As Label
    Public WithEvents _UserName_6 As Label
    Public WithEvents _UserName_7 As Label
    Public WithEvents _UserName_8 As Label
    Public WithEvents _UserName_9 As Label
    Public WithEvents _UserScoreDate_1 As Label
    Public WithEvents _UserScoreDate_2 As Label
    Public WithEvents _UserScoreDate_3 As Label
    Public WithEvents _UserScoreDate_4 As Label
    Public WithEvents _UserScoreDate_5 As Label
    Public WithEvents _UserScoreDate_6 As Label
    Public WithEvents _UserScoreDate_7 As Label
    Public WithEvents _UserScoreDate_8 As Label
    Public WithEvents _UserScoreDate_9 As Label
    Public WithEvents _UserScore_1 As Label
    Public WithEvents _UserScore_2 As Label
    Public WithEvents _UserScore_3 As Label
    Public WithEvents _UserScore_4 As Label
    Public WithEvents _UserScore_5 As Label
    Public WithEvents _UserScore_6 As Label
    Public WithEvents _UserScore_7 As Label
    Public WithEvents _UserScore_8 As Label
    Public WithEvents _UserScore_9 As Label
    Public WithEvents _Ranking_1 As Label
    Public WithEvents _Ranking_2 As Label
    Public WithEvents _Ranking_3 As Label
    Public WithEvents _Ranking_4 As Label
    Public WithEvents _Ranking_5 As Label
    Public WithEvents _Ranking_6 As Label
    Public WithEvents _Ranking_7 As Label
    Public WithEvents _Ranking_8 As Label
    Public WithEvents _Ranking_9 As Label
    Public WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    Function FileExist(ByVal sFileName As String) As Boolean
        ' Dir returns an empty string when nothing matches, so any other result counts as found. A
        ' name with wildcards counts as found if any file matches it. The call also restarts the
        ' search that a later Dir with no argument would continue.
        FileExist = Dir(sFileName) <> ""
    End Function

    Private Sub Tables_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'The following varibales are set to "False" in order to prevent an event from being
        'triggered when the form is iniitially loaded and the data is displayed to the user.
        IsInitialized = False
        ' Load leaves the timer stopped, so the test only runs once something else enables it.
        TestTimer.Enabled = False
        Call Initialize(0)
        ' Set only after Initialize returns, so handlers that check this flag ignore the control
        ' changes Initialize makes.
        IsInitialized = True

        HelpProvider1.HelpNamespace = helpPath
        HelpProvider1.SetShowHelp(Me, True) 'connects the help file to this form
        HelpProvider1.SetHelpNavigator(Me, HelpNavigator.Topic) 'inicates we want to link to a topic in the CHM file
        ' This topic must exist inside the file named by helpPath.
        HelpProvider1.SetHelpKeyword(Me, "/html/Setup.htm") 'this is the topic within the file indicating where we want to link

    End Sub

    Private Sub Tables_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' When QuitApp returns False, e.Cancel keeps the form open and IsClosing stays False, so
        ' the next close attempt asks again.
        If IsClosing = False Then 'if the flag has not been set then the Exit Command was not selected from the File menu
            If QuitApp() Then
                IsClosing = True 'user confirmed the program should be closed
            Else
                e.Cancel = True 'user wants the program to stay open
            End If
        End If

        ' Application.Exit raises FormClosing again on every open form, this one included.
        ' IsClosing is already True by then, so the check above is skipped and the user is not
        ' asked twice, and Exit is not called again from inside itself.
        If IsClosing And e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()

    End Sub


End Class
