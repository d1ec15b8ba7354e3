' A Windows Forms viewer that shows a sequence of pictures only while today is before a fixed
' expiry date and the text box holds the passcode. Timer1 rechecks both conditions on every tick
' and sets the shared opened, firstTime and intFrame state, along with the button and the first
' picture. Button1 steps through five frames while opened is set. Timer2 mirrors the second
' picture on each tick and reloads it while opened is set.
Option Explicit On

Public Class Form1

	Private dateToday As Date
	''' <summary>
	''' The book counts as expired from this day on, because the check below uses &gt;= against
	''' today's date at midnight.
	''' </summary>
	Private dateExpiry As Date = #12/21/2019#
	Private dateExpiry1 As String
	Private dateExpiry2 As String
	Private dateCodeDate As Integer
	Private dateCodeMonth As Integer
	Private dateCodeYear As Integer
	''' <summary>
	''' Holds the next frame to load, from 1 to 5. It starts at 2 because unlocking loads frame 1
	''' directly.
	''' </summary>
	Private intFrame As Integer = 2
	Private code As String = "One more chance"
	Private inDate As Boolean = False
	Private opened As Boolean = False
	''' <summary>
	''' Makes frame 1 load once per unlock instead of on every tick. The locked branch sets it
	''' again.
	''' </summary>
	Private firstTime As Boolean = True
	Private p As Point
	Private x As Integer
	Private x2 As Integer
	Private y As Integer
	Private dateCodeDate1 As Integer = 2
	Private dateCodeDate2 As Integer = 1
	Private dateCodeMonth1 As Integer = 1
	Private dateCodeMonth2 As Integer = 2
	Private dateCodeYear1 As Integer = 1
	Private dateCodeYear2 As Integer = 9



	Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
		On Error Resume Next
		dateToday = DateTime.Today
		Label3.Text = "TODAY'S DATE IS :   " & dateToday
		Label4.Text = "BOOK EXPIRES ON : " & dateExpiry

		If dateToday >= dateExpiry Then

			inDate = False
			Label2.Text = "THIS EXEBOOK HAS EXPIRED "
			Label2.ForeColor = Color.Red
		Else
			inDate = True
			Label2.ForeColor = Color.Black
		End If

		' Any mismatch or expiry sends control to the locked branch. That branch resets intFrame,
		' so unlocking again restarts at frame 1.
		If TextBox1.Text = code And inDate = True Then

			Label2.ForeColor = Color.Black
			Label2.Text = "THIS EXEBOOK IS UNLOCKED"
			Label1.Visible = False
			opened = True
			Button1.Enabled = True
			If firstTime = True Then
				intFrame = 2
				PictureBox1.Load("http://exebook.example/sherette_files/1SHERETTEEp1Fr1reduced.jpg")

			End If

			Button1.Text = "NEXT FRAME:" & Str(intFrame)

			firstTime = False
		Else
			If inDate = False Then
				Label2.ForeColor = Color.Red
				Label2.Text = "THIS EXEBOOK HAS EXPIRED "
				PictureBox2.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
				Timer2.Enabled = False
			End If
			If inDate = True Then Label2.Text = "THIS EXEBOOK IS LOCKED  "

			Label2.ForeColor = Color.Red
			Label1.Visible = True
			opened = False
			Button1.Text = "LOCKED"
			Button1.Enabled = False
			intFrame = 2
			firstTime = True

			PictureBox1.Load("http://exebook.example/sherette_files/exebookIconImage.jpg")
		End If

		Panel1.Refresh()
		Exit Sub
	End Sub



	Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
		On Error GoTo 20

		Button1.Text = "FRAME " & Str(intFrame)
		If opened Then

			If intFrame = 1 Then
				PictureBox1.Load("http://exebook.example/sherette_files/1SHERETTEEp1Fr1reduced.jpg")
			ElseIf intFrame = 2 Then
				PictureBox1.Load("http://exebook.example/sherette_files/1SHERETTEEp1Fr2reduced.jpg")
			ElseIf intFrame = 3 Then
				PictureBox1.Load("http://exebook.example/sherette_files/1SHERETTEEp1Fr3reduced.jpg")
			ElseIf intFrame = 4 Then
				PictureBox1.Load("http://exebook.example/sherette_files/1SHERETTEEp1Fr4reduced.jpg")
			ElseIf intFrame = 5 Then
				PictureBox1.Load("http://exebook.example/sherette_files/1SHERETTEEp1Fr5reduced.jpg")

			End If

		Else
			PictureBox1.Load("http://exebook.example/sherette_files/exebookIconImage.jpg")
			Exit Sub
		End If

10:
		' Advances after loading. For example, after frame 5 the counter becomes 6 and wraps to 1.
		intFrame = intFrame + 1
		If intFrame > 5 Then intFrame = 1

20:
	End Sub


	Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
		On Error Resume Next

		' Flipping on every tick makes the image alternate between mirrored and normal.
		PictureBox2.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)

		If opened Then
			PictureBox2.Load("http://exebook.example/sherette_files/SHERETTEcropped.jpg")
		End If
		Panel1.Refresh()

	End Sub


End Class
