' Runs Form1 as the program does: shown, with its timers ticking on today's real date.
Public Class Form1Tests

	' Shows a new Form1 and lets its events run for the given time; dates then read in the invariant culture.
	Private Shared Function ShownForm(seconds As Double, Optional unlockCode As String = "") As Form1
		Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
		Dim form As New Form1()
		form.Show()
		form.TextBox1.Text = unlockCode
		Dim until As Date = Now.AddSeconds(seconds)
		Do
			Application.DoEvents()
			Thread.Sleep(20)
		Loop While Now < until
		Return form
	End Function

	<Fact>
	Public Sub StartOpensWithItsResources()
		Using form As Form1 = ShownForm(0)
			Assert.Equal("EXEBOOK : SHERETTE : EPISODE 1", form.Text)
			Assert.Equal({"SHERETTE-Ep1-Fr1.jpg", "SHERETTE-Ep1-Fr2.jpg", "SHERETTE-Ep1-Fr3.jpg", "SHERETTE-Ep1-Fr4.jpg", "SHERETTE-Ep1-Fr5.jpg"}, form.ImageList2.Images.Keys.Cast(Of String)())
			Assert.NotNull(form.PictureBox1.Image)
		End Using
	End Sub

	' The box starts empty, so this is also the empty unlock box.
	<Fact>
	Public Sub EachSecondShowsTheDatesAndTheExpiredLockedBook()
		Using form As Form1 = ShownForm(1.5)
			Assert.Equal("TODAY'S DATE IS :   " & Today.ToString("MM/dd/yyyy"), form.Label3.Text)
			Assert.Equal("BOOK EXPIRES ON : 12/21/2019", form.Label4.Text)
			Assert.Equal("THIS EXEBOOK HAS EXPIRED ", form.Label2.Text)
			Assert.Equal(Color.Red, form.Label2.ForeColor)
			Assert.Equal("LOCKED", form.Button1.Text)
			Assert.False(form.Button1.Enabled)
			Assert.False(form.Timer2.Enabled)
		End Using
	End Sub

	<Fact>
	Public Sub RightCodeLeavesTheExpiredBookLocked()
		Using form As Form1 = ShownForm(1.5, "One more chance")
			Assert.Equal("THIS EXEBOOK HAS EXPIRED ", form.Label2.Text)
			Assert.False(form.Button1.Enabled)
			Assert.True(form.Label1.Visible)
		End Using
	End Sub

End Class
