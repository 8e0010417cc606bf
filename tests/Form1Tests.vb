' Each job through Form1 as the program creates it, under a display (Xvfb).
Public Class Form1Tests
	''' <summary>
	''' Both wordlist.txt and Project1.exe are looked up in the test's own base directory.
	''' </summary>
	Private Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
	Private Const Letters As String = "abcdefghijklmnopqrstuvwxyz"

	' Shown as the program shows it: Load runs initialise and loadWordFile.
	Private Shared Function Shown() As Project1.Form1
		Dim form As New Project1.Form1
		form.Show()
		Return form
	End Function

	Private Shared Function Field(form As Project1.Form1, name As String) As Object
		' The name must match a non-public instance field of Form1 exactly, or GetField returns
		' Nothing and GetValue throws.
		Return GetType(Project1.Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
	End Function

	' Runs the action, closing each message box it opens; gives back their captions.
	Private Shared Function ClosingBoxes(action As Action) As List(Of String)
		Dim captions As New List(Of String)
		' The timer ticks on the UI thread, so it still fires while a modal message box runs its
		' own loop; the Using disposes the timer once action returns.
		Using timer As New Timer With {.Interval = 50}
			AddHandler timer.Tick, Sub()
				' ToList copies the forms first, since Close removes entries from
				' Application.OpenForms during the loop.
				For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) Not TypeOf f Is Project1.Form1).ToList()
					captions.Add(box.Text)
					box.Close()
				Next
			End Sub
			timer.Start()
			action()
		End Using
		Return captions
	End Function

	Private Shared Sub Guess(form As Project1.Form1, letters As String)
		For Each letter As Char In letters
			form.Txtguess.Text = letter
			form.cmdGuess.PerformClick()
		Next
	End Sub

	Private Shared Function Board(form As Project1.Form1) As String
		' Visible boxes 1 to 10 are joined in order, with empty ones shown as "_"; for a
		' three-letter word with only the middle box holding "a", this gives "_a_".
		Return String.Concat(Enumerable.Range(1, 10).Where(Function(i) form.Txt1(i).Visible).Select(Function(i) If(form.Txt1(i).Text = "", "_", form.Txt1(i).Text)))
	End Function

	<Fact>
	Public Sub StartLoadsTheWordList()
		Using form = Shown()
			Assert.Equal("hangman", form.Text)
			' The first element of words is skipped, and the rest must equal the file's lines in
			' order.
			Assert.Equal(IO.File.ReadAllLines(IO.Path.Combine(Folder, "wordlist.txt")), CType(Field(form, "words"), String()).Skip(1))
		End Using
	End Sub

	<Theory, InlineData(False), InlineData(True)>
	Public Sub PlayShowsTheNewWordsBoxesOnACleanBoard(byMenu As Boolean)
		Using form = Shown()
			Dim play As Action = If(byMenu, New Action(AddressOf form.play.PerformClick), AddressOf form.Cmdplay.PerformClick)
			ClosingBoxes(play)
			' A word fills at most 10 boxes, so guessing all 26 letters leaves at least 16 wrong
			' ones in Lblwrong before the replay.
			Guess(form, Letters)
			Assert.NotEqual("", form.Lblwrong.Text)
			Assert.Equal(1, ClosingBoxes(play).Count)
			Assert.Equal(New String("_"c, Len(Field(form, "word"))), Board(form))
			Assert.Equal("", form.Lblwrong.Text)
		End Using
	End Sub

	<Fact>
	Public Sub GuessFillsEveryBoxOfARightLetterAndNotesAWrongOne()
		Using form = Shown()
			ClosingBoxes(AddressOf form.Cmdplay.PerformClick)
			Dim word As String = Field(form, "word")
			form.Txtguess.Text = ""
			' An empty guess must leave every box blank.
			form.cmdGuess.PerformClick()
			Assert.Equal(New String("_"c, Len(word)), Board(form))
			Guess(form, word.Substring(0, 1))
			Assert.Equal("", form.Lblwrong.Text)
			Guess(form, Letters)
			Assert.Equal(word, Board(form))
			' Wrong letters are expected in alphabet order without repeats; for "cab" this gives
			' "defgh…z".
			Assert.Equal(String.Concat(Letters.Where(Function(c) Not word.Contains(c))), form.Lblwrong.Text)
		End Using
	End Sub

	<Fact>
	Public Sub HelpShowsHowToPlay()
		Using form = Shown()
			Assert.Equal({"hangman help"}, ClosingBoxes(AddressOf form.help.PerformClick))
		End Using
	End Sub

	<Fact>
	Public Sub QuitEndsTheProgram()
		Using program = Process.Start("mono", """" & IO.Path.Combine(Folder, "Project1.exe") & """")
			' xdotool waits, within 60 seconds, for a visible window of this process titled
			' exactly hangman, focuses it and sends Ctrl+Q.
			Using keys = Process.Start("timeout", "60 xdotool search --sync --onlyvisible --pid " & program.Id & " --name ^hangman$ windowfocus --sync key ctrl+q")
				keys.WaitForExit()
			End Using
			Dim ended = program.WaitForExit(30000)
			' Kill is used only after 30 seconds without exiting, so a hung program does not
			' outlive the test.
			If Not ended Then program.Kill()
			Assert.True(ended)
		End Using
	End Sub
End Class
