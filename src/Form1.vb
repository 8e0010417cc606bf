' A hangman-style form: on load it clears the letter boxes and reads each line of wordlist.txt,
' beside the executable, into words starting at index 1. Play picks a random word and shows one
' box per letter. Guess checks the typed text against every letter, filling matching boxes or
' appending it to the wrong-letters label.
Option Strict Off
Option Explicit On
Friend Class Form1
	Inherits System.Windows.Forms.Form
	Dim words(55) As String
	Dim word As String
	Dim length As Short
	Dim gotOneRight As Boolean
	Dim count2 As Short
	Dim i As Integer 'loop
	
	
	
	
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		initialise()
		loadWordFile()
	End Sub
	
	Public Sub loadWordFile()
		Dim word As String
		i = 0
        FileOpen(1, My.Application.Info.DirectoryPath & "\wordlist.txt", OpenMode.Input)
		Do While Not EOF(1)
			word = LineInput(1)
			i = i + 1
			words(i) = word
		Loop 
		FileClose(1)
	End Sub
	
	
	Private Sub cmdplay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmdplay.Click, play.Click
		initialise()
		getword()
		length = Len(word)
		For i = 1 To length
			Txt1(i).Visible = True
		Next i
	End Sub
	
	Public Sub getword()
		Randomize()
		' Int(Rnd * 55 + 1) gives an index from 1 to 55, e.g. Rnd 0.5 gives 28.
		word = words(CInt(Int(Rnd * 55 + 1)))
		MsgBox(word)
	End Sub
	
	
	Private Sub cmdGuess_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGuess.Click
		gotOneRight = False
		
		For i = 1 To length
			' This compares case-sensitively against a single character, so a multi-letter guess
			' is always logged as wrong.
			If Txtguess.Text = Mid(word, i, 1) Then
				Txt1(i).Text = Txtguess.Text
				gotOneRight = True
			End If
		Next 
		If gotOneRight = False Then
			Lblwrong.Text = Lblwrong.Text & Txtguess.Text
		End If
	End Sub
	Public Sub initialise()
		'resets the variables between plays.
		
		For i = 1 To 10
			Txt1(i).Text = ""
			Txt1(i).Visible = False
		Next i 
		Lblwrong.Text = ""
		Txtguess.Text = ""
		
	End Sub
	
	Sub wastetime()
		Dim s, t As Date
		t = TimeOfDay 'set timer
		Do 'Delay loop.
			s = TimeOfDay 'check timer
			
		Loop Until Second(System.DateTime.FromOADate(s.ToOADate - t.ToOADate)) > 1
	End Sub
	
	Public Sub help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles help.Click
		MsgBox("Click Play game (or File > play) for a word, then type a letter and click guess. Right letters fill the boxes; wrong ones show in the red box.", MsgBoxStyle.Information, "hangman help")
	End Sub
	
	Public Sub quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles quit.Click
		End
	End Sub
End Class
