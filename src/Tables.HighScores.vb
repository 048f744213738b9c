' Keeps a ten-row high-score table in labels on the form, in the top10 array and in the text file
' named by highf1. ZeroTopTen resets every row and rewrites the file with placeholder rows.
' UpdateHighScores reloads the table through LoadScores, inserts the current score where it ranks,
' and rewrites the file. Both write the same fixed-column layout. The new row takes its name from
' nameofuser, which Get_User_Name fills.
Partial Class Tables
	Inherits System.Windows.Forms.Form
	
	Private Sub ZeroTopTen()
		Dim i As Short
		Dim sx As String
		Dim fs As System.IO.StreamWriter
		
		
		For i = 0 To 9
			' Controls.Find searches nested controls too, and (0) takes the first match; the
			' labels carry the row index 0 to 9 as a suffix.
			CType(Me.Controls.Find("_UserName_" & i, True)(0), Label).Text = "Tables Tester"
			CType(Me.Controls.Find("_UserName_" & i, True)(0), Label).ForeColor = System.Drawing.Color.Blue
			CType(Me.Controls.Find("_UserScoreDate_" & i, True)(0), Label).Text = String.Format("{0:dd-MM-yy}", Today)
			CType(Me.Controls.Find("_UserScore_" & i, True)(0), Label).Text = "0"
			CType(Me.Controls.Find("_UserScore_" & i, True)(0), Label).ForeColor = System.Drawing.Color.Blue
			top10(i, 0) = ""
			top10(i, 1) = ""
			top10(i, 2) = "0"
			top10(i, 3) = "0 -"
		Next 
		' DoEvents lets the cleared labels repaint before the file is written.
		System.Windows.Forms.Application.DoEvents()
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.AppStarting
		fs = New System.IO.StreamWriter(highf1)
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		fs.WriteLine("MELBEREN TABLES TESTER TOP 10 SCORES")
		fs.WriteLine("Updated at " & String.Format("{0:HH:mm}", TimeOfDay) & " on " & String.Format("{0:dd-MM-yy}", Today))
		fs.WriteLine("")
		fs.WriteLine("")
		
		For i = 1 To 10
			sx = Trim(Str(i))
			' Space(2 - Len(sx)) right-aligns the rank in two characters, so rank 1 becomes " 1"
			' and rank 10 stays "10".
			fs.WriteLine(Space(2 - Len(sx)) & sx & "  Tables Tester" & Space(8) & String.Format("{0:dd-MM-yy}", Today) & "     0% @0" & Space(10) & "0  0 -")
		Next 
		
		fs.Close()
	End Sub
	Private Sub UpdateHighScores()
		Dim i, j, k As Short
		Dim sx As String
		Dim fs As System.IO.StreamWriter
		
		
		LoadScores()
		' The score goes above the first row whose score, the number that ends top10(j, 2), it beats.
		For j = 0 To 9
			' For " 85% @3          40", InStrRev finds the last space, so Mid yields "40".
			If score > Val(Mid(Trim(top10(j, 2)), InStrRev(Trim(top10(j, 2)), " ") + 1)) Then Exit For
		Next 
		' j reaches 10 only if no row's score is strictly lower, so ties and lower scores are not
		' recorded.
		If j > 9 Then Exit Sub
		' Copies from the bottom up so each row is moved before it is overwritten; row 9's old
		' contents are dropped.
		For i = 9 To j + 1 Step -1
			For k = 0 To 3
				top10(i, k) = top10(i - 1, k)
			Next 
		Next 
		sx = Trim(Str(spe))
		top10(j, 0) = nameofuser
		top10(j, 1) = String.Format("{0:dd-MM-yy}", Today)
		' With acc 85, spe 3 and score 40, this gives " 85% @3" followed by "40" right-aligned in
		' 11 characters.
		top10(j, 2) = RSet(Trim(Str(acc)), 3) & "% @" & sx & RSet(Trim(Str(score)), 12 - Len(sx))
		' Flags: "1" first marks the newest row, and the last is tenopt (0: up to x10, 1: up to x12).
		top10(j, 3) = "1 " & Trim(Str(tenopt))
		
		fs = New System.IO.StreamWriter(highf1)
		fs.WriteLine("MELBEREN TABLES TESTER TOP 10 SCORES")
		fs.WriteLine("Updated at " & String.Format("{0:HH:mm}", TimeOfDay) & " on " & String.Format("{0:dd-MM-yy}", Today))
		fs.WriteLine("")
		fs.WriteLine("")
		
		For i = 0 To 9
			' Resets the newest-row flag of every other row by replacing its first character with
			' "0".
			If i <> j Then top10(i, 3) = "0" & Mid(top10(i, 3), 2)
			sx = Trim(Str(i + 1))
			' The same columns as ZeroTopTen writes, so that LoadScores reads each field back.
			fs.WriteLine(Space(2 - Len(sx)) & sx & "  " & LSet(top10(i, 0), 20) & " " & LSet(top10(i, 1), 10) & " " & top10(i, 2) & "  " & top10(i, 3))
		Next 
		
		fs.Close()
	End Sub
	Private Sub Get_User_Name()
		
		Dim lngRet As Integer
		Dim lpname As String
		Dim lname As Integer
		
		
		lname = 25
		lpname = New String(" "c, 25)
		lngRet = GetUserName(lpname, lname)
		' Keeps only the text before the first null character.
		nameofuser = Microsoft.VisualBasic.Left(lpname, InStr(lpname, vbNullChar) - 1)
		If Trim(nameofuser) = "" Then
			nameofuser = "Anonymous"
		End If
		' any different formats here
		If usernameformat = "ULU" Then
			' First and last letters go upper case, the middle lower case, so "jsmith" becomes
			' "JsmitH"; any format not listed here falls through to all upper case.
			nameofuser = UCase(Microsoft.VisualBasic.Left(nameofuser, 1)) & LCase(Mid(nameofuser, 2, Len(nameofuser) - 2)) & UCase(Microsoft.VisualBasic.Right(nameofuser, 1))
		ElseIf usernameformat = "UL" Then 
			nameofuser = UCase(Microsoft.VisualBasic.Left(nameofuser, 1)) & LCase(Mid(nameofuser, 2))
		ElseIf usernameformat = "L" Then 
			nameofuser = LCase(nameofuser)
		Else
			nameofuser = UCase(nameofuser)
		End If
	End Sub

	Private Function TwipsToPixelsX(ByVal intTwips As Integer) As Integer
		
		Dim g As System.Drawing.Graphics
		g = Me.CreateGraphics
		' There are 1440 twips per inch, so 1440 twips at 96 DPI gives 96 pixels.
		TwipsToPixelsX = intTwips * g.DpiX / 1440
		g.Dispose()
	End Function
	Private Sub MnuExit_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuExit.Click
		
		IsClosing = True
		' The application exits only when QuitApp returns True.
		If QuitApp() Then
			System.Windows.Forms.Application.Exit()
		End If
	End Sub
	Private Sub mnuSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSearch.Click
		' Simulates an F1 key press and waits until it has been processed.
		SendKeys.SendWait("{F1}")
	End Sub
End Class
