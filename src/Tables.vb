' Declares the form's menu, panels, labels, tooltip and help provider, plus private Short,
' Integer, String and Boolean fields that hold its state between calls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Tables
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Being WithEvents, these fields can carry Handles clauses, and assigning a new control moves
	''' those handlers onto it.
	''' </summary>
	Friend WithEvents Speed2 As System.Windows.Forms.Label
	Friend WithEvents Speed1 As System.Windows.Forms.Label
	Friend WithEvents Accuracy1 As System.Windows.Forms.Label
	Friend WithEvents Accuracy2 As System.Windows.Forms.Label
	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
	Friend WithEvents MainFrame As System.Windows.Forms.Panel
	Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SpdAccFrame As System.Windows.Forms.Panel
	Friend WithEvents QAframe As System.Windows.Forms.Panel

	''' <summary>
	''' Binds the ANSI GetUserNameA from Win32: lpBuffer must already hold nSize characters, nSize
	''' returns the length used including the terminating null, and a zero result means failure.
	''' </summary>
	Private Declare Function GetUserName Lib "advapi32.dll"  Alias "GetUserNameA"(ByVal lpBuffer As String, ByRef nSize As Integer) As Integer
	
	Private tableopt As Short
	Private numtabsel As Short
	Private tenopt As Short
	Private numqopt As Short
	Private prevq As String
	Private rightans As Short
	Private done As Short
	Private correct As Short
	Private answered As Boolean
	Private paused As Boolean
	Private timegone As Integer
	Private tableset As Short
	Private acc As Short
	Private spe As Short
	Private score As Integer
	Private nameofuser As String
	Private usernameformat As String
	Private highf1 As String
	Private password1 As String
	Private passwordon As Boolean
	Private resultvisible As Boolean
	Private IsClosing As Boolean
	Private IsInitialized As Boolean

End Class
