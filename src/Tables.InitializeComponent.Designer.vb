Option Strict Off
Option Explicit On
Partial Friend Class Tables
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tables))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Answered0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ResultFrame = New System.Windows.Forms.Panel
        Me.ContinueBtn = New System.Windows.Forms.Button
        Me.Quit = New System.Windows.Forms.Button
        Me._TablesRes_3 = New System.Windows.Forms.Label
        Me._TablesRes_2 = New System.Windows.Forms.Label
        Me._TablesRes_1 = New System.Windows.Forms.Label
        Me._TablesRes_0 = New System.Windows.Forms.Label
        Me._SpeedRes_1 = New System.Windows.Forms.Label
        Me._SpeedRes_0 = New System.Windows.Forms.Label
        Me._AccuracyRes_1 = New System.Windows.Forms.Label
        Me._AccuracyRes_0 = New System.Windows.Forms.Label
        Me.ResultHeader = New System.Windows.Forms.Label
        Me.DoneFrame = New System.Windows.Forms.Panel
        Me.Answered1 = New System.Windows.Forms.Label
        Me.Answered2 = New System.Windows.Forms.Label
        Me.NumQFrame = New System.Windows.Forms.GroupBox
        Me._NumQ_1 = New System.Windows.Forms.RadioButton
        Me._NumQ_2 = New System.Windows.Forms.RadioButton
        Me._NumQ_0 = New System.Windows.Forms.RadioButton
        Me.TestTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Pause = New System.Windows.Forms.Button
        Me.Start = New System.Windows.Forms.Button
        Me.InstructionFrame = New System.Windows.Forms.GroupBox
        Me._Instructions_9 = New System.Windows.Forms.Label
        Me._Instructions_8 = New System.Windows.Forms.Label
        Me._Instructions_7 = New System.Windows.Forms.Label
        Me._Instructions_6 = New System.Windows.Forms.Label
        Me._Instructions_5 = New System.Windows.Forms.Label
        Me._Instructions_4 = New System.Windows.Forms.Label
        Me._Instructions_3 = New System.Windows.Forms.Label
        Me._Instructions_2 = New System.Windows.Forms.Label
        Me._Instructions_1 = New System.Windows.Forms.Label
        Me._Instructions_0 = New System.Windows.Forms.Label
        Me.TablesFrame = New System.Windows.Forms.GroupBox
        Me.NoTables = New System.Windows.Forms.Button
        Me.AllTables = New System.Windows.Forms.Button
        Me._TenTwelve_1 = New System.Windows.Forms.RadioButton
        Me._TenTwelve_0 = New System.Windows.Forms.RadioButton
        Me._Table_10 = New System.Windows.Forms.CheckBox
        Me._Table_9 = New System.Windows.Forms.CheckBox
        Me._Table_8 = New System.Windows.Forms.CheckBox
        Me._Table_7 = New System.Windows.Forms.CheckBox
        Me._Table_6 = New System.Windows.Forms.CheckBox
        Me._Table_5 = New System.Windows.Forms.CheckBox
        Me._Table_4 = New System.Windows.Forms.CheckBox
        Me._Table_3 = New System.Windows.Forms.CheckBox
        Me._Table_2 = New System.Windows.Forms.CheckBox
        Me._Table_1 = New System.Windows.Forms.CheckBox
        Me._Table_0 = New System.Windows.Forms.CheckBox
        Me.TableHead = New System.Windows.Forms.Label
        Me.Score2 = New System.Windows.Forms.Label
        Me.Score1 = New System.Windows.Forms.Label
        Me.TopScore1 = New System.Windows.Forms.Label
        Me._RightWrong_2 = New System.Windows.Forms.PictureBox
        Me._RightWrong_1 = New System.Windows.Forms.PictureBox
        Me.Speed3a = New System.Windows.Forms.Label
        Me.Accuracy3a = New System.Windows.Forms.Label
        Me._RightWrong_0 = New System.Windows.Forms.PictureBox
        Me._Answer_5 = New System.Windows.Forms.Label
        Me._Answer_4 = New System.Windows.Forms.Label
        Me._Answer_3 = New System.Windows.Forms.Label
        Me._Answer_2 = New System.Windows.Forms.Label
        Me._Answer_1 = New System.Windows.Forms.Label
        Me._Answer_0 = New System.Windows.Forms.Label
        Me.Question = New System.Windows.Forms.Label
        Me.Title = New System.Windows.Forms.Label
        Me.Speed2 = New System.Windows.Forms.Label
        Me.Speed1 = New System.Windows.Forms.Label
        Me.Accuracy1 = New System.Windows.Forms.Label
        Me.Accuracy2 = New System.Windows.Forms.Label
        Me.Speed3b = New System.Windows.Forms.Label
        Me.Accuracy3b = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Score0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.TopScore0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.TitleBack = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.MainFrame = New System.Windows.Forms.Panel
        Me.TopTenFrame = New System.Windows.Forms.Panel
        Me._HappyFace_1 = New System.Windows.Forms.PictureBox
        Me._TimesIcon_1 = New System.Windows.Forms.PictureBox
        Me._TimesIcon_0 = New System.Windows.Forms.PictureBox
        Me._HappyFace_0 = New System.Windows.Forms.PictureBox
        Me._Ten_1 = New System.Windows.Forms.Label
        Me._Ten_0 = New System.Windows.Forms.Label
        Me._TopScores_1 = New System.Windows.Forms.Label
        Me._TopScores_0 = New System.Windows.Forms.Label
        Me._UserScore_0 = New System.Windows.Forms.Label
        Me._UserScoreDate_0 = New System.Windows.Forms.Label
        Me._UserName_0 = New System.Windows.Forms.Label
        Me._Ranking_0 = New System.Windows.Forms.Label
        Me._UserName_1 = New System.Windows.Forms.Label
        Me._UserName_2 = New System.Windows.Forms.Label
        Me._UserName_3 = New System.Windows.Forms.Label
        Me._UserName_4 = New System.Windows.Forms.Label
        Me._UserName_5 = New System.Windows.Forms.Label
        Me._UserName_6 = New System.Windows.Forms.Label
        Me._UserName_7 = New System.Windows.Forms.Label
        Me._UserName_8 = New System.Windows.Forms.Label
        Me._UserName_9 = New System.Windows.Forms.Label
        Me._UserScoreDate_1 = New System.Windows.Forms.Label
        Me._UserScoreDate_2 = New System.Windows.Forms.Label
        Me._UserScoreDate_3 = New System.Windows.Forms.Label
        Me._UserScoreDate_4 = New System.Windows.Forms.Label
        Me._UserScoreDate_5 = New System.Windows.Forms.Label
        Me._UserScoreDate_6 = New System.Windows.Forms.Label
        Me._UserScoreDate_7 = New System.Windows.Forms.Label
        Me._UserScoreDate_8 = New System.Windows.Forms.Label
        Me._UserScoreDate_9 = New System.Windows.Forms.Label
        Me._UserScore_1 = New System.Windows.Forms.Label
        Me._UserScore_2 = New System.Windows.Forms.Label
        Me._UserScore_3 = New System.Windows.Forms.Label
        Me._UserScore_4 = New System.Windows.Forms.Label
        Me._UserScore_5 = New System.Windows.Forms.Label
        Me._UserScore_6 = New System.Windows.Forms.Label
        Me._UserScore_7 = New System.Windows.Forms.Label
        Me._UserScore_8 = New System.Windows.Forms.Label
        Me._UserScore_9 = New System.Windows.Forms.Label
        Me._Ranking_1 = New System.Windows.Forms.Label
        Me._Ranking_2 = New System.Windows.Forms.Label
        Me._Ranking_3 = New System.Windows.Forms.Label
        Me._Ranking_4 = New System.Windows.Forms.Label
        Me._Ranking_5 = New System.Windows.Forms.Label
        Me._Ranking_6 = New System.Windows.Forms.Label
        Me._Ranking_7 = New System.Windows.Forms.Label
        Me._Ranking_8 = New System.Windows.Forms.Label
        Me._Ranking_9 = New System.Windows.Forms.Label
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.SpdAccFrame = New System.Windows.Forms.Panel
        Me.QAframe = New System.Windows.Forms.Panel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem
        Me.ResultFrame.SuspendLayout()
        Me.DoneFrame.SuspendLayout()
        Me.NumQFrame.SuspendLayout()
        Me.InstructionFrame.SuspendLayout()
        Me.TablesFrame.SuspendLayout()
        CType(Me._RightWrong_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._RightWrong_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._RightWrong_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainFrame.SuspendLayout()
        Me.TopTenFrame.SuspendLayout()
        CType(Me._HappyFace_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._TimesIcon_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._TimesIcon_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._HappyFace_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpdAccFrame.SuspendLayout()
        Me.QAframe.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Answered0})
        Me.ShapeContainer3.Size = New System.Drawing.Size(161, 45)
        Me.ShapeContainer3.TabIndex = 98
        Me.ShapeContainer3.TabStop = False
        '
        'Answered0
        '
        Me.Answered0.BackColor = System.Drawing.SystemColors.Window
        Me.Answered0.BorderColor = System.Drawing.Color.Green
        Me.Answered0.BorderWidth = 2
        Me.Answered0.CornerRadius = 4
        Me.Answered0.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Answered0.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.Answered0.Location = New System.Drawing.Point(6, 8)
        Me.Answered0.Name = "Answered0"
        Me.Answered0.Size = New System.Drawing.Size(153, 37)
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(153, 262)
        Me.ShapeContainer2.TabIndex = 110
        Me.ShapeContainer2.TabStop = False
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.Shape2.FillColor = System.Drawing.Color.Yellow
        Me.Shape2.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.Shape2.Location = New System.Drawing.Point(4, 5)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(145, 254)
        '
        'ResultFrame
        '
        Me.ResultFrame.BackColor = System.Drawing.Color.Red
        Me.ResultFrame.Controls.Add(Me.ContinueBtn)
        Me.ResultFrame.Controls.Add(Me.Quit)
        Me.ResultFrame.Controls.Add(Me._TablesRes_3)
        Me.ResultFrame.Controls.Add(Me._TablesRes_2)
        Me.ResultFrame.Controls.Add(Me._TablesRes_1)
        Me.ResultFrame.Controls.Add(Me._TablesRes_0)
        Me.ResultFrame.Controls.Add(Me._SpeedRes_1)
        Me.ResultFrame.Controls.Add(Me._SpeedRes_0)
        Me.ResultFrame.Controls.Add(Me._AccuracyRes_1)
        Me.ResultFrame.Controls.Add(Me._AccuracyRes_0)
        Me.ResultFrame.Controls.Add(Me.ResultHeader)
        Me.ResultFrame.Controls.Add(Me.ShapeContainer2)
        Me.ResultFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultFrame.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ResultFrame.Location = New System.Drawing.Point(472, 76)
        Me.ResultFrame.Name = "ResultFrame"
        Me.ResultFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultFrame.Size = New System.Drawing.Size(153, 262)
        Me.ResultFrame.TabIndex = 98
        '
        'ContinueBtn
        '
        Me.ContinueBtn.BackColor = System.Drawing.Color.Green
        Me.ContinueBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContinueBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinueBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ContinueBtn.Location = New System.Drawing.Point(5, 224)
        Me.ContinueBtn.Name = "ContinueBtn"
        Me.ContinueBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContinueBtn.Size = New System.Drawing.Size(89, 33)
        Me.ContinueBtn.TabIndex = 107
        Me.ContinueBtn.Text = "End Test"
        Me.ContinueBtn.UseVisualStyleBackColor = False
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.Red
        Me.Quit.Cursor = System.Windows.Forms.Cursors.Default
        Me.Quit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.Location = New System.Drawing.Point(98, 224)
        Me.Quit.Name = "Quit"
        Me.Quit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Quit.Size = New System.Drawing.Size(49, 33)
        Me.Quit.TabIndex = 106
        Me.Quit.Text = "Quit"
        Me.Quit.UseVisualStyleBackColor = False
        '
        '_TablesRes_3
        '
        Me._TablesRes_3.BackColor = System.Drawing.Color.Yellow
        Me._TablesRes_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._TablesRes_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TablesRes_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._TablesRes_3.Location = New System.Drawing.Point(8, 180)
        Me._TablesRes_3.Name = "_TablesRes_3"
        Me._TablesRes_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TablesRes_3.Size = New System.Drawing.Size(137, 17)
        Me._TablesRes_3.TabIndex = 109
        Me._TablesRes_3.Text = "10(99),11(99),12(99)"
        Me._TablesRes_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TablesRes_2
        '
        Me._TablesRes_2.BackColor = System.Drawing.Color.Yellow
        Me._TablesRes_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._TablesRes_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TablesRes_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._TablesRes_2.Location = New System.Drawing.Point(8, 164)
        Me._TablesRes_2.Name = "_TablesRes_2"
        Me._TablesRes_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TablesRes_2.Size = New System.Drawing.Size(137, 17)
        Me._TablesRes_2.TabIndex = 108
        Me._TablesRes_2.Text = "6(99),7(99),8(99),9(99),"
        Me._TablesRes_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TablesRes_1
        '
        Me._TablesRes_1.BackColor = System.Drawing.Color.Yellow
        Me._TablesRes_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TablesRes_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TablesRes_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._TablesRes_1.Location = New System.Drawing.Point(8, 148)
        Me._TablesRes_1.Name = "_TablesRes_1"
        Me._TablesRes_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TablesRes_1.Size = New System.Drawing.Size(137, 17)
        Me._TablesRes_1.TabIndex = 105
        Me._TablesRes_1.Text = "2(99),3(99),4(99),5(99),"
        Me._TablesRes_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TablesRes_0
        '
        Me._TablesRes_0.BackColor = System.Drawing.Color.Yellow
        Me._TablesRes_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TablesRes_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TablesRes_0.ForeColor = System.Drawing.Color.Blue
        Me._TablesRes_0.Location = New System.Drawing.Point(8, 132)
        Me._TablesRes_0.Name = "_TablesRes_0"
        Me._TablesRes_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TablesRes_0.Size = New System.Drawing.Size(137, 17)
        Me._TablesRes_0.TabIndex = 104
        Me._TablesRes_0.Text = "TABLES MISTAKES"
        Me._TablesRes_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SpeedRes_1
        '
        Me._SpeedRes_1.BackColor = System.Drawing.Color.Yellow
        Me._SpeedRes_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._SpeedRes_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._SpeedRes_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._SpeedRes_1.Location = New System.Drawing.Point(8, 106)
        Me._SpeedRes_1.Name = "_SpeedRes_1"
        Me._SpeedRes_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SpeedRes_1.Size = New System.Drawing.Size(137, 17)
        Me._SpeedRes_1.TabIndex = 103
        Me._SpeedRes_1.Text = "Excellent"
        Me._SpeedRes_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SpeedRes_0
        '
        Me._SpeedRes_0.BackColor = System.Drawing.Color.Yellow
        Me._SpeedRes_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._SpeedRes_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._SpeedRes_0.ForeColor = System.Drawing.Color.Blue
        Me._SpeedRes_0.Location = New System.Drawing.Point(8, 90)
        Me._SpeedRes_0.Name = "_SpeedRes_0"
        Me._SpeedRes_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SpeedRes_0.Size = New System.Drawing.Size(137, 17)
        Me._SpeedRes_0.TabIndex = 102
        Me._SpeedRes_0.Text = "SPEED"
        Me._SpeedRes_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_AccuracyRes_1
        '
        Me._AccuracyRes_1.BackColor = System.Drawing.Color.Yellow
        Me._AccuracyRes_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._AccuracyRes_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AccuracyRes_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._AccuracyRes_1.Location = New System.Drawing.Point(8, 64)
        Me._AccuracyRes_1.Name = "_AccuracyRes_1"
        Me._AccuracyRes_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AccuracyRes_1.Size = New System.Drawing.Size(137, 17)
        Me._AccuracyRes_1.TabIndex = 101
        Me._AccuracyRes_1.Text = "Excellent"
        Me._AccuracyRes_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_AccuracyRes_0
        '
        Me._AccuracyRes_0.BackColor = System.Drawing.Color.Yellow
        Me._AccuracyRes_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AccuracyRes_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AccuracyRes_0.ForeColor = System.Drawing.Color.Blue
        Me._AccuracyRes_0.Location = New System.Drawing.Point(8, 48)
        Me._AccuracyRes_0.Name = "_AccuracyRes_0"
        Me._AccuracyRes_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AccuracyRes_0.Size = New System.Drawing.Size(137, 17)
        Me._AccuracyRes_0.TabIndex = 100
        Me._AccuracyRes_0.Text = "ACCURACY"
        Me._AccuracyRes_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResultHeader
        '
        Me.ResultHeader.BackColor = System.Drawing.Color.Yellow
        Me.ResultHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultHeader.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultHeader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResultHeader.Location = New System.Drawing.Point(8, 14)
        Me.ResultHeader.Name = "ResultHeader"
        Me.ResultHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultHeader.Size = New System.Drawing.Size(137, 25)
        Me.ResultHeader.TabIndex = 99
        Me.ResultHeader.Text = "RESULTS"
        Me.ResultHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DoneFrame
        '
        Me.DoneFrame.BackColor = System.Drawing.Color.Blue
        Me.DoneFrame.Controls.Add(Me.Answered1)
        Me.DoneFrame.Controls.Add(Me.Answered2)
        Me.DoneFrame.Controls.Add(Me.ShapeContainer3)
        Me.DoneFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoneFrame.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DoneFrame.Location = New System.Drawing.Point(463, 341)
        Me.DoneFrame.Name = "DoneFrame"
        Me.DoneFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DoneFrame.Size = New System.Drawing.Size(161, 45)
        Me.DoneFrame.TabIndex = 95
        '
        'Answered1
        '
        Me.Answered1.BackColor = System.Drawing.Color.Green
        Me.Answered1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Answered1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Answered1.ForeColor = System.Drawing.Color.Fuchsia
        Me.Answered1.Location = New System.Drawing.Point(22, 14)
        Me.Answered1.Name = "Answered1"
        Me.Answered1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Answered1.Size = New System.Drawing.Size(65, 25)
        Me.Answered1.TabIndex = 97
        Me.Answered1.Text = "Done"
        Me.Answered1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Answered2
        '
        Me.Answered2.BackColor = System.Drawing.Color.Green
        Me.Answered2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Answered2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Answered2.ForeColor = System.Drawing.Color.Yellow
        Me.Answered2.Location = New System.Drawing.Point(86, 14)
        Me.Answered2.Name = "Answered2"
        Me.Answered2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Answered2.Size = New System.Drawing.Size(57, 25)
        Me.Answered2.TabIndex = 96
        Me.Answered2.Text = "999"
        Me.Answered2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumQFrame
        '
        Me.NumQFrame.BackColor = System.Drawing.Color.Blue
        Me.NumQFrame.Controls.Add(Me._NumQ_1)
        Me.NumQFrame.Controls.Add(Me._NumQ_2)
        Me.NumQFrame.Controls.Add(Me._NumQ_0)
        Me.NumQFrame.ForeColor = System.Drawing.Color.White
        Me.NumQFrame.Location = New System.Drawing.Point(8, 336)
        Me.NumQFrame.Name = "NumQFrame"
        Me.NumQFrame.Padding = New System.Windows.Forms.Padding(0)
        Me.NumQFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumQFrame.Size = New System.Drawing.Size(153, 49)
        Me.NumQFrame.TabIndex = 43
        Me.NumQFrame.TabStop = False
        Me.NumQFrame.Text = "Questions"
        '
        '_NumQ_1
        '
        Me._NumQ_1.BackColor = System.Drawing.Color.Blue
        Me._NumQ_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumQ_1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumQ_1.ForeColor = System.Drawing.Color.White
        Me._NumQ_1.Location = New System.Drawing.Point(44, 20)
        Me._NumQ_1.Name = "_NumQ_1"
        Me._NumQ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumQ_1.Size = New System.Drawing.Size(39, 20)
        Me._NumQ_1.TabIndex = 1
        Me._NumQ_1.Text = "50"
        Me._NumQ_1.UseVisualStyleBackColor = False
        '
        '_NumQ_2
        '
        Me._NumQ_2.BackColor = System.Drawing.Color.Blue
        Me._NumQ_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumQ_2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumQ_2.ForeColor = System.Drawing.Color.White
        Me._NumQ_2.Location = New System.Drawing.Point(84, 20)
        Me._NumQ_2.Name = "_NumQ_2"
        Me._NumQ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumQ_2.Size = New System.Drawing.Size(67, 20)
        Me._NumQ_2.TabIndex = 2
        Me._NumQ_2.Text = "No limit"
        Me._NumQ_2.UseVisualStyleBackColor = False
        '
        '_NumQ_0
        '
        Me._NumQ_0.BackColor = System.Drawing.Color.Blue
        Me._NumQ_0.Checked = True
        Me._NumQ_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumQ_0.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumQ_0.ForeColor = System.Drawing.Color.White
        Me._NumQ_0.Location = New System.Drawing.Point(2, 20)
        Me._NumQ_0.Name = "_NumQ_0"
        Me._NumQ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumQ_0.Size = New System.Drawing.Size(39, 20)
        Me._NumQ_0.TabIndex = 0
        Me._NumQ_0.TabStop = True
        Me._NumQ_0.Text = "25"
        Me._NumQ_0.UseVisualStyleBackColor = False
        '
        'TestTimer
        '
        Me.TestTimer.Interval = 500
        '
        'Pause
        '
        Me.Pause.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Pause.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pause.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pause.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pause.Location = New System.Drawing.Point(559, 304)
        Me.Pause.Name = "Pause"
        Me.Pause.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pause.Size = New System.Drawing.Size(65, 33)
        Me.Pause.TabIndex = 33
        Me.Pause.Text = "Pause"
        Me.Pause.UseVisualStyleBackColor = False
        '
        'Start
        '
        Me.Start.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.Start.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Start.Location = New System.Drawing.Point(470, 304)
        Me.Start.Name = "Start"
        Me.Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Start.Size = New System.Drawing.Size(85, 33)
        Me.Start.TabIndex = 32
        Me.Start.Text = "Start"
        Me.Start.UseVisualStyleBackColor = False
        '
        'InstructionFrame
        '
        Me.InstructionFrame.BackColor = System.Drawing.Color.Blue
        Me.InstructionFrame.Controls.Add(Me._Instructions_9)
        Me.InstructionFrame.Controls.Add(Me._Instructions_8)
        Me.InstructionFrame.Controls.Add(Me._Instructions_7)
        Me.InstructionFrame.Controls.Add(Me._Instructions_6)
        Me.InstructionFrame.Controls.Add(Me._Instructions_5)
        Me.InstructionFrame.Controls.Add(Me._Instructions_4)
        Me.InstructionFrame.Controls.Add(Me._Instructions_3)
        Me.InstructionFrame.Controls.Add(Me._Instructions_2)
        Me.InstructionFrame.Controls.Add(Me._Instructions_1)
        Me.InstructionFrame.Controls.Add(Me._Instructions_0)
        Me.InstructionFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InstructionFrame.Location = New System.Drawing.Point(472, 76)
        Me.InstructionFrame.Name = "InstructionFrame"
        Me.InstructionFrame.Padding = New System.Windows.Forms.Padding(0)
        Me.InstructionFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InstructionFrame.Size = New System.Drawing.Size(153, 193)
        Me.InstructionFrame.TabIndex = 25
        Me.InstructionFrame.TabStop = False
        '
        '_Instructions_9
        '
        Me._Instructions_9.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_9.ForeColor = System.Drawing.Color.White
        Me._Instructions_9.Location = New System.Drawing.Point(8, 168)
        Me._Instructions_9.Name = "_Instructions_9"
        Me._Instructions_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_9.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_9.TabIndex = 39
        Me._Instructions_9.Text = "click on 'Go on'."
        Me._Instructions_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_8
        '
        Me._Instructions_8.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_8.ForeColor = System.Drawing.Color.White
        Me._Instructions_8.Location = New System.Drawing.Point(8, 152)
        Me._Instructions_8.Name = "_Instructions_8"
        Me._Instructions_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_8.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_8.TabIndex = 38
        Me._Instructions_8.Text = "answer shown and then"
        Me._Instructions_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_7
        '
        Me._Instructions_7.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_7.ForeColor = System.Drawing.Color.White
        Me._Instructions_7.Location = New System.Drawing.Point(8, 136)
        Me._Instructions_7.Name = "_Instructions_7"
        Me._Instructions_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_7.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_7.TabIndex = 37
        Me._Instructions_7.Text = "wrong, look at the right"
        Me._Instructions_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_6
        '
        Me._Instructions_6.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_6.ForeColor = System.Drawing.Color.White
        Me._Instructions_6.Location = New System.Drawing.Point(8, 120)
        Me._Instructions_6.Name = "_Instructions_6"
        Me._Instructions_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_6.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_6.TabIndex = 36
        Me._Instructions_6.Text = "If you get an answer"
        Me._Instructions_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_5
        '
        Me._Instructions_5.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_5.ForeColor = System.Drawing.Color.White
        Me._Instructions_5.Location = New System.Drawing.Point(8, 104)
        Me._Instructions_5.Name = "_Instructions_5"
        Me._Instructions_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_5.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_5.TabIndex = 31
        Me._Instructions_5.Text = "panels below."
        Me._Instructions_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_4
        '
        Me._Instructions_4.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_4.ForeColor = System.Drawing.Color.White
        Me._Instructions_4.Location = New System.Drawing.Point(8, 88)
        Me._Instructions_4.Name = "_Instructions_4"
        Me._Instructions_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_4.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_4.TabIndex = 30
        Me._Instructions_4.Text = "one of the six coloured"
        Me._Instructions_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_3
        '
        Me._Instructions_3.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_3.ForeColor = System.Drawing.Color.White
        Me._Instructions_3.Location = New System.Drawing.Point(8, 72)
        Me._Instructions_3.Name = "_Instructions_3"
        Me._Instructions_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_3.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_3.TabIndex = 29
        Me._Instructions_3.Text = "Answer by clicking on"
        Me._Instructions_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_2
        '
        Me._Instructions_2.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_2.ForeColor = System.Drawing.Color.White
        Me._Instructions_2.Location = New System.Drawing.Point(8, 56)
        Me._Instructions_2.Name = "_Instructions_2"
        Me._Instructions_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_2.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_2.TabIndex = 28
        Me._Instructions_2.Text = "the light blue panel."
        Me._Instructions_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_1
        '
        Me._Instructions_1.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_1.ForeColor = System.Drawing.Color.White
        Me._Instructions_1.Location = New System.Drawing.Point(8, 40)
        Me._Instructions_1.Name = "_Instructions_1"
        Me._Instructions_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_1.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_1.TabIndex = 27
        Me._Instructions_1.Text = "Questions appear in"
        Me._Instructions_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Instructions_0
        '
        Me._Instructions_0.BackColor = System.Drawing.Color.Transparent
        Me._Instructions_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Instructions_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Instructions_0.ForeColor = System.Drawing.Color.White
        Me._Instructions_0.Location = New System.Drawing.Point(8, 16)
        Me._Instructions_0.Name = "_Instructions_0"
        Me._Instructions_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Instructions_0.Size = New System.Drawing.Size(137, 17)
        Me._Instructions_0.TabIndex = 26
        Me._Instructions_0.Text = "INSTRUCTIONS"
        Me._Instructions_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TablesFrame
        '
        Me.TablesFrame.BackColor = System.Drawing.Color.Blue
        Me.TablesFrame.Controls.Add(Me.NoTables)
        Me.TablesFrame.Controls.Add(Me.AllTables)
        Me.TablesFrame.Controls.Add(Me._TenTwelve_1)
        Me.TablesFrame.Controls.Add(Me._TenTwelve_0)
        Me.TablesFrame.Controls.Add(Me._Table_10)
        Me.TablesFrame.Controls.Add(Me._Table_9)
        Me.TablesFrame.Controls.Add(Me._Table_8)
        Me.TablesFrame.Controls.Add(Me._Table_7)
        Me.TablesFrame.Controls.Add(Me._Table_6)
        Me.TablesFrame.Controls.Add(Me._Table_5)
        Me.TablesFrame.Controls.Add(Me._Table_4)
        Me.TablesFrame.Controls.Add(Me._Table_3)
        Me.TablesFrame.Controls.Add(Me._Table_2)
        Me.TablesFrame.Controls.Add(Me._Table_1)
        Me.TablesFrame.Controls.Add(Me._Table_0)
        Me.TablesFrame.Controls.Add(Me.TableHead)
        Me.TablesFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TablesFrame.Location = New System.Drawing.Point(8, 76)
        Me.TablesFrame.Name = "TablesFrame"
        Me.TablesFrame.Padding = New System.Windows.Forms.Padding(0)
        Me.TablesFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TablesFrame.Size = New System.Drawing.Size(153, 249)
        Me.TablesFrame.TabIndex = 1
        Me.TablesFrame.TabStop = False
        '
        'NoTables
        '
        Me.NoTables.BackColor = System.Drawing.Color.White
        Me.NoTables.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoTables.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoTables.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoTables.Location = New System.Drawing.Point(88, 216)
        Me.NoTables.Name = "NoTables"
        Me.NoTables.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoTables.Size = New System.Drawing.Size(59, 25)
        Me.NoTables.TabIndex = 42
        Me.NoTables.Text = "None"
        Me.NoTables.UseVisualStyleBackColor = False
        '
        'AllTables
        '
        Me.AllTables.BackColor = System.Drawing.Color.White
        Me.AllTables.Cursor = System.Windows.Forms.Cursors.Default
        Me.AllTables.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllTables.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AllTables.Location = New System.Drawing.Point(8, 216)
        Me.AllTables.Name = "AllTables"
        Me.AllTables.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AllTables.Size = New System.Drawing.Size(57, 25)
        Me.AllTables.TabIndex = 41
        Me.AllTables.Text = "All"
        Me.AllTables.UseVisualStyleBackColor = False
        '
        '_TenTwelve_1
        '
        Me._TenTwelve_1.BackColor = System.Drawing.Color.Blue
        Me._TenTwelve_1.Checked = True
        Me._TenTwelve_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TenTwelve_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TenTwelve_1.ForeColor = System.Drawing.Color.White
        Me._TenTwelve_1.Location = New System.Drawing.Point(88, 176)
        Me._TenTwelve_1.Name = "_TenTwelve_1"
        Me._TenTwelve_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TenTwelve_1.Size = New System.Drawing.Size(61, 37)
        Me._TenTwelve_1.TabIndex = 1
        Me._TenTwelve_1.TabStop = True
        Me._TenTwelve_1.Text = "Up to x12"
        Me._TenTwelve_1.UseVisualStyleBackColor = False
        '
        '_TenTwelve_0
        '
        Me._TenTwelve_0.BackColor = System.Drawing.Color.Blue
        Me._TenTwelve_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TenTwelve_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TenTwelve_0.ForeColor = System.Drawing.Color.White
        Me._TenTwelve_0.Location = New System.Drawing.Point(8, 176)
        Me._TenTwelve_0.Name = "_TenTwelve_0"
        Me._TenTwelve_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TenTwelve_0.Size = New System.Drawing.Size(61, 37)
        Me._TenTwelve_0.TabIndex = 0
        Me._TenTwelve_0.TabStop = True
        Me._TenTwelve_0.Text = "Up to x10"
        Me._TenTwelve_0.UseVisualStyleBackColor = False
        '
        '_Table_10
        '
        Me._Table_10.BackColor = System.Drawing.Color.Blue
        Me._Table_10.Checked = True
        Me._Table_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_10.ForeColor = System.Drawing.Color.White
        Me._Table_10.Location = New System.Drawing.Point(88, 148)
        Me._Table_10.Name = "_Table_10"
        Me._Table_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_10.Size = New System.Drawing.Size(61, 22)
        Me._Table_10.TabIndex = 10
        Me._Table_10.Text = "12x"
        Me._Table_10.UseVisualStyleBackColor = False
        '
        '_Table_9
        '
        Me._Table_9.BackColor = System.Drawing.Color.Blue
        Me._Table_9.Checked = True
        Me._Table_9.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_9.ForeColor = System.Drawing.Color.White
        Me._Table_9.Location = New System.Drawing.Point(8, 148)
        Me._Table_9.Name = "_Table_9"
        Me._Table_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_9.Size = New System.Drawing.Size(61, 22)
        Me._Table_9.TabIndex = 9
        Me._Table_9.Text = "11x"
        Me._Table_9.UseVisualStyleBackColor = False
        '
        '_Table_8
        '
        Me._Table_8.BackColor = System.Drawing.Color.Blue
        Me._Table_8.Checked = True
        Me._Table_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_8.ForeColor = System.Drawing.Color.White
        Me._Table_8.Location = New System.Drawing.Point(88, 128)
        Me._Table_8.Name = "_Table_8"
        Me._Table_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_8.Size = New System.Drawing.Size(61, 22)
        Me._Table_8.TabIndex = 8
        Me._Table_8.Text = "10x"
        Me._Table_8.UseVisualStyleBackColor = False
        '
        '_Table_7
        '
        Me._Table_7.BackColor = System.Drawing.Color.Blue
        Me._Table_7.Checked = True
        Me._Table_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_7.ForeColor = System.Drawing.Color.White
        Me._Table_7.Location = New System.Drawing.Point(8, 128)
        Me._Table_7.Name = "_Table_7"
        Me._Table_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_7.Size = New System.Drawing.Size(61, 22)
        Me._Table_7.TabIndex = 7
        Me._Table_7.Text = "  9x"
        Me._Table_7.UseVisualStyleBackColor = False
        '
        '_Table_6
        '
        Me._Table_6.BackColor = System.Drawing.Color.Blue
        Me._Table_6.Checked = True
        Me._Table_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_6.ForeColor = System.Drawing.Color.White
        Me._Table_6.Location = New System.Drawing.Point(88, 108)
        Me._Table_6.Name = "_Table_6"
        Me._Table_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_6.Size = New System.Drawing.Size(61, 22)
        Me._Table_6.TabIndex = 6
        Me._Table_6.Text = "  8x"
        Me._Table_6.UseVisualStyleBackColor = False
        '
        '_Table_5
        '
        Me._Table_5.BackColor = System.Drawing.Color.Blue
        Me._Table_5.Checked = True
        Me._Table_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_5.ForeColor = System.Drawing.Color.White
        Me._Table_5.Location = New System.Drawing.Point(8, 108)
        Me._Table_5.Name = "_Table_5"
        Me._Table_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_5.Size = New System.Drawing.Size(61, 22)
        Me._Table_5.TabIndex = 5
        Me._Table_5.Text = "  7x"
        Me._Table_5.UseVisualStyleBackColor = False
        '
        '_Table_4
        '
        Me._Table_4.BackColor = System.Drawing.Color.Blue
        Me._Table_4.Checked = True
        Me._Table_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_4.ForeColor = System.Drawing.Color.White
        Me._Table_4.Location = New System.Drawing.Point(88, 88)
        Me._Table_4.Name = "_Table_4"
        Me._Table_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_4.Size = New System.Drawing.Size(61, 22)
        Me._Table_4.TabIndex = 4
        Me._Table_4.Text = "  6x"
        Me._Table_4.UseVisualStyleBackColor = False
        '
        '_Table_3
        '
        Me._Table_3.BackColor = System.Drawing.Color.Blue
        Me._Table_3.Checked = True
        Me._Table_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_3.ForeColor = System.Drawing.Color.White
        Me._Table_3.Location = New System.Drawing.Point(8, 88)
        Me._Table_3.Name = "_Table_3"
        Me._Table_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_3.Size = New System.Drawing.Size(61, 22)
        Me._Table_3.TabIndex = 3
        Me._Table_3.Text = "  5x"
        Me._Table_3.UseVisualStyleBackColor = False
        '
        '_Table_2
        '
        Me._Table_2.BackColor = System.Drawing.Color.Blue
        Me._Table_2.Checked = True
        Me._Table_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_2.ForeColor = System.Drawing.Color.White
        Me._Table_2.Location = New System.Drawing.Point(88, 68)
        Me._Table_2.Name = "_Table_2"
        Me._Table_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_2.Size = New System.Drawing.Size(61, 22)
        Me._Table_2.TabIndex = 2
        Me._Table_2.Text = "  4x"
        Me._Table_2.UseVisualStyleBackColor = False
        '
        '_Table_1
        '
        Me._Table_1.BackColor = System.Drawing.Color.Blue
        Me._Table_1.Checked = True
        Me._Table_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_1.ForeColor = System.Drawing.Color.White
        Me._Table_1.Location = New System.Drawing.Point(8, 68)
        Me._Table_1.Name = "_Table_1"
        Me._Table_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_1.Size = New System.Drawing.Size(61, 22)
        Me._Table_1.TabIndex = 1
        Me._Table_1.Text = "  3x"
        Me._Table_1.UseVisualStyleBackColor = False
        '
        '_Table_0
        '
        Me._Table_0.BackColor = System.Drawing.Color.Blue
        Me._Table_0.Checked = True
        Me._Table_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Table_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Table_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Table_0.ForeColor = System.Drawing.Color.White
        Me._Table_0.Location = New System.Drawing.Point(88, 48)
        Me._Table_0.Name = "_Table_0"
        Me._Table_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Table_0.Size = New System.Drawing.Size(61, 22)
        Me._Table_0.TabIndex = 0
        Me._Table_0.Text = "  2x"
        Me._Table_0.UseVisualStyleBackColor = False
        '
        'TableHead
        '
        Me.TableHead.BackColor = System.Drawing.Color.Blue
        Me.TableHead.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableHead.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableHead.ForeColor = System.Drawing.Color.White
        Me.TableHead.Location = New System.Drawing.Point(8, 12)
        Me.TableHead.Name = "TableHead"
        Me.TableHead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TableHead.Size = New System.Drawing.Size(137, 25)
        Me.TableHead.TabIndex = 15
        Me.TableHead.Text = "TABLES"
        Me.TableHead.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Score2
        '
        Me.Score2.BackColor = System.Drawing.Color.White
        Me.Score2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Score2.Location = New System.Drawing.Point(242, 359)
        Me.Score2.Name = "Score2"
        Me.Score2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score2.Size = New System.Drawing.Size(65, 17)
        Me.Score2.TabIndex = 40
        Me.Score2.Text = "1234567"
        Me.Score2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Score1
        '
        Me.Score1.BackColor = System.Drawing.Color.White
        Me.Score1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score1.ForeColor = System.Drawing.Color.Red
        Me.Score1.Location = New System.Drawing.Point(187, 359)
        Me.Score1.Name = "Score1"
        Me.Score1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score1.Size = New System.Drawing.Size(55, 17)
        Me.Score1.TabIndex = 34
        Me.Score1.Text = "Score"
        Me.Score1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TopScore1
        '
        Me.TopScore1.BackColor = System.Drawing.Color.Red
        Me.TopScore1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TopScore1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopScore1.ForeColor = System.Drawing.Color.Yellow
        Me.TopScore1.Location = New System.Drawing.Point(325, 354)
        Me.TopScore1.Name = "TopScore1"
        Me.TopScore1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopScore1.Size = New System.Drawing.Size(120, 27)
        Me.TopScore1.TabIndex = 35
        Me.TopScore1.Text = "View Top Ten"
        Me.TopScore1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_RightWrong_2
        '
        Me._RightWrong_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._RightWrong_2.Image = CType(resources.GetObject("_RightWrong_2.Image"), System.Drawing.Image)
        Me._RightWrong_2.Location = New System.Drawing.Point(118, 138)
        Me._RightWrong_2.Name = "_RightWrong_2"
        Me._RightWrong_2.Size = New System.Drawing.Size(32, 32)
        Me._RightWrong_2.TabIndex = 99
        Me._RightWrong_2.TabStop = False
        '
        '_RightWrong_1
        '
        Me._RightWrong_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._RightWrong_1.Image = CType(resources.GetObject("_RightWrong_1.Image"), System.Drawing.Image)
        Me._RightWrong_1.Location = New System.Drawing.Point(118, 138)
        Me._RightWrong_1.Name = "_RightWrong_1"
        Me._RightWrong_1.Size = New System.Drawing.Size(32, 32)
        Me._RightWrong_1.TabIndex = 100
        Me._RightWrong_1.TabStop = False
        '
        'Speed3a
        '
        Me.Speed3a.BackColor = System.Drawing.Color.Transparent
        Me.Speed3a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Speed3a.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Speed3a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Speed3a.Location = New System.Drawing.Point(8, 48)
        Me.Speed3a.Name = "Speed3a"
        Me.Speed3a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed3a.Size = New System.Drawing.Size(249, 17)
        Me.Speed3a.TabIndex = 24
        Me.Speed3a.Text = "Speed"
        Me.Speed3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Accuracy3a
        '
        Me.Accuracy3a.BackColor = System.Drawing.Color.Transparent
        Me.Accuracy3a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Accuracy3a.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Accuracy3a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Accuracy3a.Location = New System.Drawing.Point(8, 8)
        Me.Accuracy3a.Name = "Accuracy3a"
        Me.Accuracy3a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Accuracy3a.Size = New System.Drawing.Size(249, 17)
        Me.Accuracy3a.TabIndex = 23
        Me.Accuracy3a.Text = "Accuracy"
        Me.Accuracy3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_RightWrong_0
        '
        Me._RightWrong_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._RightWrong_0.Image = CType(resources.GetObject("_RightWrong_0.Image"), System.Drawing.Image)
        Me._RightWrong_0.Location = New System.Drawing.Point(118, 138)
        Me._RightWrong_0.Name = "_RightWrong_0"
        Me._RightWrong_0.Size = New System.Drawing.Size(32, 32)
        Me._RightWrong_0.TabIndex = 101
        Me._RightWrong_0.TabStop = False
        '
        '_Answer_5
        '
        Me._Answer_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Answer_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Answer_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Answer_5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Answer_5.Location = New System.Drawing.Point(184, 100)
        Me._Answer_5.Name = "_Answer_5"
        Me._Answer_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_5.Size = New System.Drawing.Size(81, 29)
        Me._Answer_5.TabIndex = 5
        Me._Answer_5.Text = "130"
        Me._Answer_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Answer_4
        '
        Me._Answer_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Answer_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Answer_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Answer_4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Answer_4.Location = New System.Drawing.Point(92, 100)
        Me._Answer_4.Name = "_Answer_4"
        Me._Answer_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_4.Size = New System.Drawing.Size(81, 29)
        Me._Answer_4.TabIndex = 4
        Me._Answer_4.Text = "121"
        Me._Answer_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Answer_3
        '
        Me._Answer_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Answer_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Answer_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Answer_3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Answer_3.Location = New System.Drawing.Point(0, 100)
        Me._Answer_3.Name = "_Answer_3"
        Me._Answer_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_3.Size = New System.Drawing.Size(81, 29)
        Me._Answer_3.TabIndex = 3
        Me._Answer_3.Text = "143"
        Me._Answer_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Answer_2
        '
        Me._Answer_2.BackColor = System.Drawing.Color.Green
        Me._Answer_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Answer_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Answer_2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Answer_2.Location = New System.Drawing.Point(184, 56)
        Me._Answer_2.Name = "_Answer_2"
        Me._Answer_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_2.Size = New System.Drawing.Size(81, 29)
        Me._Answer_2.TabIndex = 2
        Me._Answer_2.Text = "132"
        Me._Answer_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Answer_1
        '
        Me._Answer_1.BackColor = System.Drawing.Color.Yellow
        Me._Answer_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Answer_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Answer_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Answer_1.Location = New System.Drawing.Point(92, 56)
        Me._Answer_1.Name = "_Answer_1"
        Me._Answer_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_1.Size = New System.Drawing.Size(81, 29)
        Me._Answer_1.TabIndex = 1
        Me._Answer_1.Text = "120"
        Me._Answer_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Answer_0
        '
        Me._Answer_0.BackColor = System.Drawing.Color.Red
        Me._Answer_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Answer_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Answer_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Answer_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Answer_0.Location = New System.Drawing.Point(0, 56)
        Me._Answer_0.Name = "_Answer_0"
        Me._Answer_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Answer_0.Size = New System.Drawing.Size(81, 29)
        Me._Answer_0.TabIndex = 0
        Me._Answer_0.Text = "144"
        Me._Answer_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Question
        '
        Me.Question.BackColor = System.Drawing.Color.Cyan
        Me.Question.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Question.Cursor = System.Windows.Forms.Cursors.Default
        Me.Question.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Question.Location = New System.Drawing.Point(0, 0)
        Me.Question.Name = "Question"
        Me.Question.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Question.Size = New System.Drawing.Size(265, 41)
        Me.Question.TabIndex = 16
        Me.Question.Text = "12 x 11"
        Me.Question.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Title
        '
        Me.Title.BackColor = System.Drawing.Color.Yellow
        Me.Title.Cursor = System.Windows.Forms.Cursors.Default
        Me.Title.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.ForeColor = System.Drawing.Color.Red
        Me.Title.Location = New System.Drawing.Point(75, 19)
        Me.Title.Name = "Title"
        Me.Title.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Title.Size = New System.Drawing.Size(489, 37)
        Me.Title.TabIndex = 0
        Me.Title.Text = "MELBEREN TABLES TESTER"
        Me.Title.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Speed2
        '
        Me.Speed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Speed2.Location = New System.Drawing.Point(0, 40)
        Me.Speed2.MaximumSize = New System.Drawing.Size(267, 33)
        Me.Speed2.MinimumSize = New System.Drawing.Size(0, 33)
        Me.Speed2.Name = "Speed2"
        Me.Speed2.Size = New System.Drawing.Size(135, 33)
        Me.Speed2.TabIndex = 103
        '
        'Speed1
        '
        Me.Speed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Speed1.Location = New System.Drawing.Point(0, 40)
        Me.Speed1.Name = "Speed1"
        Me.Speed1.Size = New System.Drawing.Size(267, 33)
        Me.Speed1.TabIndex = 104
        '
        'Accuracy1
        '
        Me.Accuracy1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Accuracy1.Location = New System.Drawing.Point(0, 0)
        Me.Accuracy1.Name = "Accuracy1"
        Me.Accuracy1.Size = New System.Drawing.Size(267, 33)
        Me.Accuracy1.TabIndex = 105
        '
        'Accuracy2
        '
        Me.Accuracy2.BackColor = System.Drawing.Color.Yellow
        Me.Accuracy2.Location = New System.Drawing.Point(0, 0)
        Me.Accuracy2.MaximumSize = New System.Drawing.Size(267, 33)
        Me.Accuracy2.MinimumSize = New System.Drawing.Size(0, 33)
        Me.Accuracy2.Name = "Accuracy2"
        Me.Accuracy2.Size = New System.Drawing.Size(200, 33)
        Me.Accuracy2.TabIndex = 106
        '
        'Speed3b
        '
        Me.Speed3b.BackColor = System.Drawing.Color.Transparent
        Me.Speed3b.Cursor = System.Windows.Forms.Cursors.Default
        Me.Speed3b.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Speed3b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Speed3b.Location = New System.Drawing.Point(8, 48)
        Me.Speed3b.Name = "Speed3b"
        Me.Speed3b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed3b.Size = New System.Drawing.Size(249, 17)
        Me.Speed3b.TabIndex = 107
        Me.Speed3b.Text = "Speed"
        Me.Speed3b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Accuracy3b
        '
        Me.Accuracy3b.BackColor = System.Drawing.Color.Transparent
        Me.Accuracy3b.Cursor = System.Windows.Forms.Cursors.Default
        Me.Accuracy3b.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Accuracy3b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Accuracy3b.Location = New System.Drawing.Point(8, 8)
        Me.Accuracy3b.Name = "Accuracy3b"
        Me.Accuracy3b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Accuracy3b.Size = New System.Drawing.Size(249, 17)
        Me.Accuracy3b.TabIndex = 108
        Me.Accuracy3b.Text = "Accuracy"
        Me.Accuracy3b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Score0, Me.TopScore0, Me.TitleBack})
        Me.ShapeContainer1.Size = New System.Drawing.Size(632, 394)
        Me.ShapeContainer1.TabIndex = 102
        Me.ShapeContainer1.TabStop = False
        '
        'Score0
        '
        Me.Score0.BackColor = System.Drawing.SystemColors.Window
        Me.Score0.BorderColor = System.Drawing.Color.Red
        Me.Score0.BorderWidth = 2
        Me.Score0.CornerRadius = 4
        Me.Score0.FillColor = System.Drawing.Color.White
        Me.Score0.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.Score0.Location = New System.Drawing.Point(184, 348)
        Me.Score0.Name = "Score0"
        Me.Score0.Size = New System.Drawing.Size(129, 37)
        '
        'TopScore0
        '
        Me.TopScore0.BackColor = System.Drawing.SystemColors.Window
        Me.TopScore0.BorderColor = System.Drawing.Color.Yellow
        Me.TopScore0.BorderWidth = 2
        Me.TopScore0.CornerRadius = 4
        Me.TopScore0.FillColor = System.Drawing.Color.Red
        Me.TopScore0.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.TopScore0.Location = New System.Drawing.Point(320, 348)
        Me.TopScore0.Name = "TopScore0"
        Me.TopScore0.Size = New System.Drawing.Size(129, 37)
        '
        'TitleBack
        '
        Me.TitleBack.BackColor = System.Drawing.Color.White
        Me.TitleBack.BorderColor = System.Drawing.Color.Red
        Me.TitleBack.BorderWidth = 4
        Me.TitleBack.CornerRadius = 7
        Me.TitleBack.FillColor = System.Drawing.Color.Yellow
        Me.TitleBack.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.TitleBack.Location = New System.Drawing.Point(8, 8)
        Me.TitleBack.Name = "TitleBack"
        Me.TitleBack.Size = New System.Drawing.Size(617, 57)
        '
        'MainFrame
        '
        Me.MainFrame.Controls.Add(Me.TopTenFrame)
        Me.MainFrame.Controls.Add(Me.ResultFrame)
        Me.MainFrame.Controls.Add(Me.DoneFrame)
        Me.MainFrame.Controls.Add(Me.NumQFrame)
        Me.MainFrame.Controls.Add(Me.Pause)
        Me.MainFrame.Controls.Add(Me.Start)
        Me.MainFrame.Controls.Add(Me.InstructionFrame)
        Me.MainFrame.Controls.Add(Me.TablesFrame)
        Me.MainFrame.Controls.Add(Me.Score2)
        Me.MainFrame.Controls.Add(Me.Score1)
        Me.MainFrame.Controls.Add(Me.TopScore1)
        Me.MainFrame.Controls.Add(Me.SpdAccFrame)
        Me.MainFrame.Controls.Add(Me.QAframe)
        Me.MainFrame.Controls.Add(Me.Title)
        Me.MainFrame.Controls.Add(Me.ShapeContainer1)
        Me.MainFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFrame.Location = New System.Drawing.Point(0, 24)
        Me.MainFrame.Name = "MainFrame"
        Me.MainFrame.Size = New System.Drawing.Size(632, 394)
        Me.MainFrame.TabIndex = 109
        '
        'TopTenFrame
        '
        Me.TopTenFrame.BackColor = System.Drawing.Color.Blue
        Me.TopTenFrame.Controls.Add(Me._HappyFace_1)
        Me.TopTenFrame.Controls.Add(Me._TimesIcon_1)
        Me.TopTenFrame.Controls.Add(Me._TimesIcon_0)
        Me.TopTenFrame.Controls.Add(Me._HappyFace_0)
        Me.TopTenFrame.Controls.Add(Me._Ten_1)
        Me.TopTenFrame.Controls.Add(Me._Ten_0)
        Me.TopTenFrame.Controls.Add(Me._TopScores_1)
        Me.TopTenFrame.Controls.Add(Me._TopScores_0)
        Me.TopTenFrame.Controls.Add(Me._UserScore_0)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_0)
        Me.TopTenFrame.Controls.Add(Me._UserName_0)
        Me.TopTenFrame.Controls.Add(Me._Ranking_0)
        Me.TopTenFrame.Controls.Add(Me._UserName_1)
        Me.TopTenFrame.Controls.Add(Me._UserName_2)
        Me.TopTenFrame.Controls.Add(Me._UserName_3)
        Me.TopTenFrame.Controls.Add(Me._UserName_4)
        Me.TopTenFrame.Controls.Add(Me._UserName_5)
        Me.TopTenFrame.Controls.Add(Me._UserName_6)
        Me.TopTenFrame.Controls.Add(Me._UserName_7)
        Me.TopTenFrame.Controls.Add(Me._UserName_8)
        Me.TopTenFrame.Controls.Add(Me._UserName_9)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_1)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_2)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_3)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_4)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_5)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_6)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_7)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_8)
        Me.TopTenFrame.Controls.Add(Me._UserScoreDate_9)
        Me.TopTenFrame.Controls.Add(Me._UserScore_1)
        Me.TopTenFrame.Controls.Add(Me._UserScore_2)
        Me.TopTenFrame.Controls.Add(Me._UserScore_3)
        Me.TopTenFrame.Controls.Add(Me._UserScore_4)
        Me.TopTenFrame.Controls.Add(Me._UserScore_5)
        Me.TopTenFrame.Controls.Add(Me._UserScore_6)
        Me.TopTenFrame.Controls.Add(Me._UserScore_7)
        Me.TopTenFrame.Controls.Add(Me._UserScore_8)
        Me.TopTenFrame.Controls.Add(Me._UserScore_9)
        Me.TopTenFrame.Controls.Add(Me._Ranking_1)
        Me.TopTenFrame.Controls.Add(Me._Ranking_2)
        Me.TopTenFrame.Controls.Add(Me._Ranking_3)
        Me.TopTenFrame.Controls.Add(Me._Ranking_4)
        Me.TopTenFrame.Controls.Add(Me._Ranking_5)
        Me.TopTenFrame.Controls.Add(Me._Ranking_6)
        Me.TopTenFrame.Controls.Add(Me._Ranking_7)
        Me.TopTenFrame.Controls.Add(Me._Ranking_8)
        Me.TopTenFrame.Controls.Add(Me._Ranking_9)
        Me.TopTenFrame.Controls.Add(Me.ShapeContainer4)
        Me.TopTenFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.TopTenFrame.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TopTenFrame.Location = New System.Drawing.Point(8, 73)
        Me.TopTenFrame.Name = "TopTenFrame"
        Me.TopTenFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopTenFrame.Size = New System.Drawing.Size(617, 265)
        Me.TopTenFrame.TabIndex = 109
        Me.TopTenFrame.Visible = False
        '
        '_HappyFace_1
        '
        Me._HappyFace_1.BackColor = System.Drawing.Color.Blue
        Me._HappyFace_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._HappyFace_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._HappyFace_1.Image = CType(resources.GetObject("_HappyFace_1.Image"), System.Drawing.Image)
        Me._HappyFace_1.Location = New System.Drawing.Point(552, 184)
        Me._HappyFace_1.Name = "_HappyFace_1"
        Me._HappyFace_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HappyFace_1.Size = New System.Drawing.Size(33, 33)
        Me._HappyFace_1.TabIndex = 92
        Me._HappyFace_1.TabStop = False
        '
        '_TimesIcon_1
        '
        Me._TimesIcon_1.BackColor = System.Drawing.Color.Blue
        Me._TimesIcon_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimesIcon_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TimesIcon_1.Image = CType(resources.GetObject("_TimesIcon_1.Image"), System.Drawing.Image)
        Me._TimesIcon_1.Location = New System.Drawing.Point(552, 112)
        Me._TimesIcon_1.Name = "_TimesIcon_1"
        Me._TimesIcon_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimesIcon_1.Size = New System.Drawing.Size(33, 33)
        Me._TimesIcon_1.TabIndex = 91
        Me._TimesIcon_1.TabStop = False
        '
        '_TimesIcon_0
        '
        Me._TimesIcon_0.BackColor = System.Drawing.Color.Blue
        Me._TimesIcon_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimesIcon_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TimesIcon_0.Image = CType(resources.GetObject("_TimesIcon_0.Image"), System.Drawing.Image)
        Me._TimesIcon_0.Location = New System.Drawing.Point(32, 112)
        Me._TimesIcon_0.Name = "_TimesIcon_0"
        Me._TimesIcon_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimesIcon_0.Size = New System.Drawing.Size(33, 33)
        Me._TimesIcon_0.TabIndex = 89
        Me._TimesIcon_0.TabStop = False
        '
        '_HappyFace_0
        '
        Me._HappyFace_0.BackColor = System.Drawing.Color.Blue
        Me._HappyFace_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._HappyFace_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._HappyFace_0.Image = CType(resources.GetObject("_HappyFace_0.Image"), System.Drawing.Image)
        Me._HappyFace_0.Location = New System.Drawing.Point(32, 184)
        Me._HappyFace_0.Name = "_HappyFace_0"
        Me._HappyFace_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HappyFace_0.Size = New System.Drawing.Size(33, 33)
        Me._HappyFace_0.TabIndex = 88
        Me._HappyFace_0.TabStop = False
        '
        '_Ten_1
        '
        Me._Ten_1.BackColor = System.Drawing.Color.Blue
        Me._Ten_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ten_1.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ten_1.ForeColor = System.Drawing.Color.Red
        Me._Ten_1.Location = New System.Drawing.Point(528, 48)
        Me._Ten_1.Name = "_Ten_1"
        Me._Ten_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ten_1.Size = New System.Drawing.Size(81, 41)
        Me._Ten_1.TabIndex = 94
        Me._Ten_1.Text = "10"
        Me._Ten_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Ten_0
        '
        Me._Ten_0.BackColor = System.Drawing.Color.Blue
        Me._Ten_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ten_0.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ten_0.ForeColor = System.Drawing.Color.Red
        Me._Ten_0.Location = New System.Drawing.Point(8, 48)
        Me._Ten_0.Name = "_Ten_0"
        Me._Ten_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ten_0.Size = New System.Drawing.Size(81, 41)
        Me._Ten_0.TabIndex = 93
        Me._Ten_0.Text = "10"
        Me._Ten_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TopScores_1
        '
        Me._TopScores_1.BackColor = System.Drawing.Color.Blue
        Me._TopScores_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TopScores_1.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TopScores_1.ForeColor = System.Drawing.Color.Red
        Me._TopScores_1.Location = New System.Drawing.Point(522, 8)
        Me._TopScores_1.Name = "_TopScores_1"
        Me._TopScores_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TopScores_1.Size = New System.Drawing.Size(93, 41)
        Me._TopScores_1.TabIndex = 90
        Me._TopScores_1.Text = "TOP"
        Me._TopScores_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_TopScores_0
        '
        Me._TopScores_0.BackColor = System.Drawing.Color.Blue
        Me._TopScores_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TopScores_0.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TopScores_0.ForeColor = System.Drawing.Color.Red
        Me._TopScores_0.Location = New System.Drawing.Point(2, 8)
        Me._TopScores_0.Name = "_TopScores_0"
        Me._TopScores_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TopScores_0.Size = New System.Drawing.Size(93, 41)
        Me._TopScores_0.TabIndex = 87
        Me._TopScores_0.Text = "TOP"
        Me._TopScores_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_UserScore_0
        '
        Me._UserScore_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_0.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_0.Location = New System.Drawing.Point(370, 16)
        Me._UserScore_0.Name = "_UserScore_0"
        Me._UserScore_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_0.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_0.TabIndex = 86
        Me._UserScore_0.Text = "123456789012"
        Me._UserScore_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScoreDate_0
        '
        Me._UserScoreDate_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_0.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_0.Location = New System.Drawing.Point(289, 16)
        Me._UserScoreDate_0.Name = "_UserScoreDate_0"
        Me._UserScoreDate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_0.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_0.TabIndex = 85
        Me._UserScoreDate_0.Text = "28/10/2000"
        Me._UserScoreDate_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserName_0
        '
        Me._UserName_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_0.ForeColor = System.Drawing.Color.Blue
        Me._UserName_0.Location = New System.Drawing.Point(140, 16)
        Me._UserName_0.Name = "_UserName_0"
        Me._UserName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_0.Size = New System.Drawing.Size(141, 17)
        Me._UserName_0.TabIndex = 84
        Me._UserName_0.Text = "Sam Example"
        Me._UserName_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Ranking_0
        '
        Me._Ranking_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_0.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_0.Location = New System.Drawing.Point(112, 16)
        Me._Ranking_0.Name = "_Ranking_0"
        Me._Ranking_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_0.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_0.TabIndex = 83
        Me._Ranking_0.Text = "1"
        Me._Ranking_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserName_1
        '
        Me._UserName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_1.ForeColor = System.Drawing.Color.Blue
        Me._UserName_1.Location = New System.Drawing.Point(140, 40)
        Me._UserName_1.Name = "_UserName_1"
        Me._UserName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_1.Size = New System.Drawing.Size(141, 17)
        Me._UserName_1.TabIndex = 82
        Me._UserName_1.Text = "Sam Example"
        Me._UserName_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_2
        '
        Me._UserName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_2.ForeColor = System.Drawing.Color.Blue
        Me._UserName_2.Location = New System.Drawing.Point(140, 64)
        Me._UserName_2.Name = "_UserName_2"
        Me._UserName_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_2.Size = New System.Drawing.Size(141, 17)
        Me._UserName_2.TabIndex = 81
        Me._UserName_2.Text = "Sam Example"
        Me._UserName_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_3
        '
        Me._UserName_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_3.ForeColor = System.Drawing.Color.Blue
        Me._UserName_3.Location = New System.Drawing.Point(140, 88)
        Me._UserName_3.Name = "_UserName_3"
        Me._UserName_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_3.Size = New System.Drawing.Size(141, 17)
        Me._UserName_3.TabIndex = 80
        Me._UserName_3.Text = "Sam Example"
        Me._UserName_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_4
        '
        Me._UserName_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_4.ForeColor = System.Drawing.Color.Blue
        Me._UserName_4.Location = New System.Drawing.Point(140, 112)
        Me._UserName_4.Name = "_UserName_4"
        Me._UserName_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_4.Size = New System.Drawing.Size(141, 17)
        Me._UserName_4.TabIndex = 79
        Me._UserName_4.Text = "Sam Example"
        Me._UserName_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_5
        '
        Me._UserName_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_5.ForeColor = System.Drawing.Color.Blue
        Me._UserName_5.Location = New System.Drawing.Point(140, 136)
        Me._UserName_5.Name = "_UserName_5"
        Me._UserName_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_5.Size = New System.Drawing.Size(141, 17)
        Me._UserName_5.TabIndex = 78
        Me._UserName_5.Text = "Sam Example"
        Me._UserName_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_6
        '
        Me._UserName_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_6.ForeColor = System.Drawing.Color.Blue
        Me._UserName_6.Location = New System.Drawing.Point(140, 160)
        Me._UserName_6.Name = "_UserName_6"
        Me._UserName_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_6.Size = New System.Drawing.Size(141, 17)
        Me._UserName_6.TabIndex = 77
        Me._UserName_6.Text = "Sam Example"
        Me._UserName_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_7
        '
        Me._UserName_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_7.ForeColor = System.Drawing.Color.Blue
        Me._UserName_7.Location = New System.Drawing.Point(140, 184)
        Me._UserName_7.Name = "_UserName_7"
        Me._UserName_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_7.Size = New System.Drawing.Size(141, 17)
        Me._UserName_7.TabIndex = 76
        Me._UserName_7.Text = "Sam Example"
        Me._UserName_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_8
        '
        Me._UserName_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_8.ForeColor = System.Drawing.Color.Blue
        Me._UserName_8.Location = New System.Drawing.Point(140, 208)
        Me._UserName_8.Name = "_UserName_8"
        Me._UserName_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_8.Size = New System.Drawing.Size(141, 17)
        Me._UserName_8.TabIndex = 75
        Me._UserName_8.Text = "Sam Example"
        Me._UserName_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserName_9
        '
        Me._UserName_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserName_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserName_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserName_9.ForeColor = System.Drawing.Color.Blue
        Me._UserName_9.Location = New System.Drawing.Point(140, 232)
        Me._UserName_9.Name = "_UserName_9"
        Me._UserName_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserName_9.Size = New System.Drawing.Size(141, 17)
        Me._UserName_9.TabIndex = 74
        Me._UserName_9.Text = "Sam Example"
        Me._UserName_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_UserScoreDate_1
        '
        Me._UserScoreDate_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_1.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_1.Location = New System.Drawing.Point(289, 40)
        Me._UserScoreDate_1.Name = "_UserScoreDate_1"
        Me._UserScoreDate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_1.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_1.TabIndex = 73
        Me._UserScoreDate_1.Text = "28/10/2000"
        Me._UserScoreDate_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_2
        '
        Me._UserScoreDate_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_2.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_2.Location = New System.Drawing.Point(289, 64)
        Me._UserScoreDate_2.Name = "_UserScoreDate_2"
        Me._UserScoreDate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_2.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_2.TabIndex = 72
        Me._UserScoreDate_2.Text = "28/10/2000"
        Me._UserScoreDate_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_3
        '
        Me._UserScoreDate_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_3.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_3.Location = New System.Drawing.Point(289, 88)
        Me._UserScoreDate_3.Name = "_UserScoreDate_3"
        Me._UserScoreDate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_3.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_3.TabIndex = 71
        Me._UserScoreDate_3.Text = "28/10/2000"
        Me._UserScoreDate_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_4
        '
        Me._UserScoreDate_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_4.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_4.Location = New System.Drawing.Point(289, 112)
        Me._UserScoreDate_4.Name = "_UserScoreDate_4"
        Me._UserScoreDate_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_4.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_4.TabIndex = 70
        Me._UserScoreDate_4.Text = "28/10/2000"
        Me._UserScoreDate_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_5
        '
        Me._UserScoreDate_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_5.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_5.Location = New System.Drawing.Point(289, 136)
        Me._UserScoreDate_5.Name = "_UserScoreDate_5"
        Me._UserScoreDate_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_5.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_5.TabIndex = 69
        Me._UserScoreDate_5.Text = "28/10/2000"
        Me._UserScoreDate_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_6
        '
        Me._UserScoreDate_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_6.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_6.Location = New System.Drawing.Point(289, 160)
        Me._UserScoreDate_6.Name = "_UserScoreDate_6"
        Me._UserScoreDate_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_6.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_6.TabIndex = 68
        Me._UserScoreDate_6.Text = "28/10/2000"
        Me._UserScoreDate_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_7
        '
        Me._UserScoreDate_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_7.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_7.Location = New System.Drawing.Point(289, 184)
        Me._UserScoreDate_7.Name = "_UserScoreDate_7"
        Me._UserScoreDate_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_7.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_7.TabIndex = 67
        Me._UserScoreDate_7.Text = "28/10/2000"
        Me._UserScoreDate_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_8
        '
        Me._UserScoreDate_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_8.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_8.Location = New System.Drawing.Point(289, 208)
        Me._UserScoreDate_8.Name = "_UserScoreDate_8"
        Me._UserScoreDate_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_8.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_8.TabIndex = 66
        Me._UserScoreDate_8.Text = "28/10/2000"
        Me._UserScoreDate_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScoreDate_9
        '
        Me._UserScoreDate_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScoreDate_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScoreDate_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScoreDate_9.ForeColor = System.Drawing.Color.Blue
        Me._UserScoreDate_9.Location = New System.Drawing.Point(289, 232)
        Me._UserScoreDate_9.Name = "_UserScoreDate_9"
        Me._UserScoreDate_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScoreDate_9.Size = New System.Drawing.Size(69, 20)
        Me._UserScoreDate_9.TabIndex = 65
        Me._UserScoreDate_9.Text = "28/10/2000"
        Me._UserScoreDate_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_UserScore_1
        '
        Me._UserScore_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_1.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_1.Location = New System.Drawing.Point(370, 40)
        Me._UserScore_1.Name = "_UserScore_1"
        Me._UserScore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_1.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_1.TabIndex = 64
        Me._UserScore_1.Text = "123456789012"
        Me._UserScore_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_2
        '
        Me._UserScore_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_2.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_2.Location = New System.Drawing.Point(370, 64)
        Me._UserScore_2.Name = "_UserScore_2"
        Me._UserScore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_2.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_2.TabIndex = 63
        Me._UserScore_2.Text = "123456789012"
        Me._UserScore_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_3
        '
        Me._UserScore_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_3.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_3.Location = New System.Drawing.Point(370, 88)
        Me._UserScore_3.Name = "_UserScore_3"
        Me._UserScore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_3.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_3.TabIndex = 62
        Me._UserScore_3.Text = "123456789012"
        Me._UserScore_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_4
        '
        Me._UserScore_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_4.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_4.Location = New System.Drawing.Point(370, 112)
        Me._UserScore_4.Name = "_UserScore_4"
        Me._UserScore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_4.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_4.TabIndex = 61
        Me._UserScore_4.Text = "123456789012"
        Me._UserScore_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_5
        '
        Me._UserScore_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_5.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_5.Location = New System.Drawing.Point(370, 136)
        Me._UserScore_5.Name = "_UserScore_5"
        Me._UserScore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_5.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_5.TabIndex = 60
        Me._UserScore_5.Text = "123456789012"
        Me._UserScore_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_6
        '
        Me._UserScore_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_6.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_6.Location = New System.Drawing.Point(370, 160)
        Me._UserScore_6.Name = "_UserScore_6"
        Me._UserScore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_6.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_6.TabIndex = 59
        Me._UserScore_6.Text = "123456789012"
        Me._UserScore_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_7
        '
        Me._UserScore_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_7.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_7.Location = New System.Drawing.Point(370, 184)
        Me._UserScore_7.Name = "_UserScore_7"
        Me._UserScore_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_7.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_7.TabIndex = 58
        Me._UserScore_7.Text = "123456789012"
        Me._UserScore_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_8
        '
        Me._UserScore_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_8.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_8.Location = New System.Drawing.Point(370, 208)
        Me._UserScore_8.Name = "_UserScore_8"
        Me._UserScore_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_8.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_8.TabIndex = 57
        Me._UserScore_8.Text = "123456789012"
        Me._UserScore_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_UserScore_9
        '
        Me._UserScore_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserScore_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._UserScore_9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UserScore_9.ForeColor = System.Drawing.Color.Blue
        Me._UserScore_9.Location = New System.Drawing.Point(370, 232)
        Me._UserScore_9.Name = "_UserScore_9"
        Me._UserScore_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UserScore_9.Size = New System.Drawing.Size(143, 20)
        Me._UserScore_9.TabIndex = 56
        Me._UserScore_9.Text = "123456789012"
        Me._UserScore_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_1
        '
        Me._Ranking_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_1.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_1.Location = New System.Drawing.Point(112, 40)
        Me._Ranking_1.Name = "_Ranking_1"
        Me._Ranking_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_1.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_1.TabIndex = 55
        Me._Ranking_1.Text = "2"
        Me._Ranking_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_2
        '
        Me._Ranking_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_2.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_2.Location = New System.Drawing.Point(112, 64)
        Me._Ranking_2.Name = "_Ranking_2"
        Me._Ranking_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_2.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_2.TabIndex = 54
        Me._Ranking_2.Text = "3"
        Me._Ranking_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_3
        '
        Me._Ranking_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_3.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_3.Location = New System.Drawing.Point(112, 88)
        Me._Ranking_3.Name = "_Ranking_3"
        Me._Ranking_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_3.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_3.TabIndex = 53
        Me._Ranking_3.Text = "4"
        Me._Ranking_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_4
        '
        Me._Ranking_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_4.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_4.Location = New System.Drawing.Point(112, 112)
        Me._Ranking_4.Name = "_Ranking_4"
        Me._Ranking_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_4.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_4.TabIndex = 52
        Me._Ranking_4.Text = "5"
        Me._Ranking_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_5
        '
        Me._Ranking_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_5.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_5.Location = New System.Drawing.Point(112, 136)
        Me._Ranking_5.Name = "_Ranking_5"
        Me._Ranking_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_5.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_5.TabIndex = 51
        Me._Ranking_5.Text = "6"
        Me._Ranking_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_6
        '
        Me._Ranking_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_6.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_6.Location = New System.Drawing.Point(112, 160)
        Me._Ranking_6.Name = "_Ranking_6"
        Me._Ranking_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_6.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_6.TabIndex = 50
        Me._Ranking_6.Text = "7"
        Me._Ranking_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_7
        '
        Me._Ranking_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_7.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_7.Location = New System.Drawing.Point(112, 184)
        Me._Ranking_7.Name = "_Ranking_7"
        Me._Ranking_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_7.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_7.TabIndex = 49
        Me._Ranking_7.Text = "8"
        Me._Ranking_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_8
        '
        Me._Ranking_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_8.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_8.Location = New System.Drawing.Point(112, 208)
        Me._Ranking_8.Name = "_Ranking_8"
        Me._Ranking_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_8.Size = New System.Drawing.Size(17, 17)
        Me._Ranking_8.TabIndex = 48
        Me._Ranking_8.Text = "9"
        Me._Ranking_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Ranking_9
        '
        Me._Ranking_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Ranking_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Ranking_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Ranking_9.ForeColor = System.Drawing.Color.Blue
        Me._Ranking_9.Location = New System.Drawing.Point(108, 232)
        Me._Ranking_9.Name = "_Ranking_9"
        Me._Ranking_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Ranking_9.Size = New System.Drawing.Size(21, 17)
        Me._Ranking_9.TabIndex = 47
        Me._Ranking_9.Text = "10"
        Me._Ranking_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape1})
        Me.ShapeContainer4.Size = New System.Drawing.Size(617, 265)
        Me.ShapeContainer4.TabIndex = 95
        Me.ShapeContainer4.TabStop = False
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.Shape1.BorderColor = System.Drawing.Color.Green
        Me.Shape1.BorderWidth = 4
        Me.Shape1.FillColor = System.Drawing.Color.Black
        Me.Shape1.Location = New System.Drawing.Point(100, 8)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(417, 249)
        '
        'SpdAccFrame
        '
        Me.SpdAccFrame.BackColor = System.Drawing.Color.Blue
        Me.SpdAccFrame.Controls.Add(Me.Speed3b)
        Me.SpdAccFrame.Controls.Add(Me.Speed3a)
        Me.SpdAccFrame.Controls.Add(Me.Speed2)
        Me.SpdAccFrame.Controls.Add(Me.Speed1)
        Me.SpdAccFrame.Controls.Add(Me.Accuracy3b)
        Me.SpdAccFrame.Controls.Add(Me.Accuracy3a)
        Me.SpdAccFrame.Controls.Add(Me.Accuracy2)
        Me.SpdAccFrame.Controls.Add(Me.Accuracy1)
        Me.SpdAccFrame.Location = New System.Drawing.Point(184, 264)
        Me.SpdAccFrame.Name = "SpdAccFrame"
        Me.SpdAccFrame.Size = New System.Drawing.Size(267, 73)
        Me.SpdAccFrame.TabIndex = 110
        '
        'QAframe
        '
        Me.QAframe.Controls.Add(Me._RightWrong_2)
        Me.QAframe.Controls.Add(Me._RightWrong_1)
        Me.QAframe.Controls.Add(Me._RightWrong_0)
        Me.QAframe.Controls.Add(Me._Answer_5)
        Me.QAframe.Controls.Add(Me._Answer_4)
        Me.QAframe.Controls.Add(Me._Answer_3)
        Me.QAframe.Controls.Add(Me._Answer_2)
        Me.QAframe.Controls.Add(Me._Answer_1)
        Me.QAframe.Controls.Add(Me._Answer_0)
        Me.QAframe.Controls.Add(Me.Question)
        Me.QAframe.Location = New System.Drawing.Point(184, 86)
        Me.QAframe.Name = "QAframe"
        Me.QAframe.Size = New System.Drawing.Size(265, 174)
        Me.QAframe.TabIndex = 111
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(632, 24)
        Me.MenuStrip1.TabIndex = 109
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(93, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSearch})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "Help"
        '
        'mnuSearch
        '
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(185, 22)
        Me.mnuSearch.Text = "Search For Help On..."
        '
        'Tables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(632, 418)
        Me.Controls.Add(Me.MainFrame)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tables"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MELBEREN Tables Tester"
        Me.ResultFrame.ResumeLayout(False)
        Me.DoneFrame.ResumeLayout(False)
        Me.NumQFrame.ResumeLayout(False)
        Me.InstructionFrame.ResumeLayout(False)
        Me.TablesFrame.ResumeLayout(False)
        CType(Me._RightWrong_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._RightWrong_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._RightWrong_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainFrame.ResumeLayout(False)
        Me.TopTenFrame.ResumeLayout(False)
        CType(Me._HappyFace_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._TimesIcon_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._TimesIcon_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._HappyFace_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpdAccFrame.ResumeLayout(False)
        Me.QAframe.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
