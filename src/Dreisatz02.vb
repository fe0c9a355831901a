''' <summary>
''' Presents ten proportion word problems, numbered 21 to 30, on one form, and each problem's button
''' reveals its text. For odd-numbered problems the user types an answer into a text box, and
''' pressing Enter checks it against a fixed string. Even-numbered problems only reveal a solution
''' button. Each solution button opens its problem's document through the shell, and two labels
''' switch to neighbouring forms. A separate handler starts the system calculator, keeps the process
''' in p and pins its window above other windows.
''' </summary>
Public Class Dreisatz02
	Dim p As Process
	''' <summary>
	''' SetWindowPos from user32 can change a window's Z order, position and size; here only the Z
	''' order is used.
	''' </summary>
	Private Declare Function SetWindowPos Lib "user32.dll" _
	 (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean

	''' <summary>
	''' With these flags, SetWindowPos ignores its position and size arguments, so the zeros passed
	''' for them leave the window where it is.
	''' </summary>
	Public Const SWP_NOSIZE = &H1, SWP_NOMOVE = &H2

	Private Sub Aufgabe21_Click( _
		ByVal sender As Object, _
		ByVal e As System.EventArgs) Handles Aufgabe21.Click

		' Worked answer: 0,5 l for 4 people is 0,125 l per person, and times 10 that gives 1,25,
		' the exact string Eintrag1_KeyPress expects.
		Text1.Text = "Für einen Pudding für 4 Personen braucht man 0,5 l Milch. " & _
			"          Ergebnis:             l" & vbLf & _
			"Wie viel Liter braucht man für einen Pudding für 10 Personen?"
		' Disabling the button shows the problem only once; making the entry box visible and
		' focusing it lets the user type at once.
		Aufgabe21.Enabled = False
		Eintrag1.Visible = True
		Eintrag1.Focus()



	End Sub
	Private Sub Aufgabe22_Click(
		ByVal sender As Object, _
		ByVal e As System.EventArgs) Handles Aufgabe22.Click

		' This problem has no entry box: 300 l over 20·25·6 = 3000 lamp-hours is 0,1 l per
		' lamp-hour, so 18·30·5 = 2700 lamp-hours need 270 l, which is left to the solution
		' document.
		Text2.Text = "300 l Öl reichen für 20 Lampen, die an 25 Tagen jeweils 6 Stunden brennen.         " & vbLf &
			"Wie viel Öl benötigen 18 Lampen, die an 30 Tagen jeweils 5 Stunden brennen?"
		Aufgabe22.Enabled = False
		Loesung2.Visible = True
		Loesung2.Focus()
	End Sub
	Private Sub Aufgabe23_Click(
		ByVal sender As Object, _
		ByVal e As System.EventArgs)  Handles Aufgabe23.Click

		' Worked answer: 25·32·7 = 5600 worker-hours build 8 000 m², so 12 000 m² needs 8400; 20
		' workers at 8 h give 160 per day, and 8400/160 = 52,5.
		Text3.Text = "25 Arbeiter stellen in 32 Tagen bei täglich 7 Stunden ein Sportfeld von 8 000 m² " & _
				"fertig.   " & _
			"Ergebnis:" & vbLf &  "In wie vielen Tagen zu 8 Stunden schaffen 20 Arbeiter ein 12 000 m² Feld?"
		Aufgabe23.Enabled = False
		Eintrag3.Visible = True
		Eintrag3.Focus()
	End Sub
	Private Sub Aufgabe24_Click(
		ByVal sender As Object, _
		ByVal e As System.EventArgs) Handles Aufgabe24.Click

		Text4.Text = "Ein Geschäft verkauft in 30 Tagen 690 kg Ware. Wie lange reichen 207 kg?   "

		Aufgabe24.Enabled = False
		Loesung4.Visible = True
		Loesung4.Focus()
	End Sub
	Private Sub Aufgabe25_Click(
		ByVal sender As Object, _
		ByVal e As System.EventArgs) Handles Aufgabe25.Click

		' Worked answer: 26·15 = 390 tasks take 22,5 min, so 120·24 = 2880 tasks take
		' 2880·22,5/390 ≈ 166,154, which the expected string cuts to 166,15.
		Text5.Text = "Ein Computer 'korrigiert' 26 Prüfungsarbeiten mit je 15 Aufgaben in 22½ Minuten. " & _
			"   " & "Ergebnis:               min" & vbLf &
			"Wie lange benötigt er für 120 Arbeiten mit je 24 Fragen?"
		Aufgabe25.Enabled = False
		Eintrag5.Visible = True
		Eintrag5.Focus()
	End Sub
	Private Sub Aufgabe26_Click(
				 ByVal sender As Object, _
				 ByVal e As System.EventArgs) Handles Aufgabe26.Click

		Text6.Text = "Eine Baumaßnahme dauert 4 Tage, wenn 6 Arbeiter täglich 8 Stunden arbeiten.    " & vbLf & _
			"Wie lange brauchen 8 Arbeiter bei 9 stündiger Arbeitszeit für diese Arbeit?"
		Aufgabe26.Enabled = False
		Loesung6.Visible = True
		Loesung6.Focus()
	End Sub
	''' <summary>
	''' The expected answer in Eintrag7_KeyPress follows from 360·452/2630 ≈ 61,871, rounded to
	''' 61,87 as the problem text asks.
	''' </summary>
	Private Sub Aufgabe27_Click(
	   ByVal sender As Object, _
	   ByVal e As System.EventArgs) Handles Aufgabe27.Click

		' Eintrag7 allows 5 characters, so a two-decimal answer such as "61,87" just fits.
		Text7.Text = "Die Bahnfracht für eine Sendung im Gesamtgewicht von 2 630 kg kostet 360 €.    " & "Ergebnis:               €" & vbLf & _
			 "Wie hoch sind die Kosten für 452 kg?" & vbLf & _
			 "Tragen Sie das Ergebnis auf 2 Stellen nach dem Komma gerundet ein."
		Aufgabe27.Enabled = False
		Eintrag7.Visible = True
		Eintrag7.Focus()
	End Sub
	Private Sub Aufgabe28_Click(
	ByVal sender As Object, _
	ByVal e As System.EventArgs) Handles Aufgabe28.Click

		Text8.Text = "In einem Laden arbeiten 10 Angestellte 8 Stunden täglich, um die Inventur in " & vbLf &
			"10 Tagen zu erledigen. Nach 3 Tagen erkranken 3 Arbeitskräfte. " & vbLf &
			"Wie lange dauert die Inventur noch, wenn die restlichen Angestellten täglich 2 Überstunden machen?   "
		Aufgabe28.Enabled = False
		 Loesung8.Visible = True
		Loesung8.Focus()


	End Sub
	Private Sub Aufgabe29_Click(
	   ByVal sender As Object, _
	   ByVal e As System.EventArgs) Handles Aufgabe29.Click

		' Worked answer: 168 m³ is 168 000 l, and both lines together deliver 420 l per minute, so
		' filling takes 400 min.
		Text9.Text = "Ein 168-m³-Tank wird durch zwei Zuleitungen gefüllt, die 180 und 240 Liter je Minute liefern.    " &
					"Ergebnis:           min" & vbLf & _
					"Wie lange dauert das Füllen, wenn beide Leitungen in Betrieb sind?"
		Aufgabe29.Enabled = False
		Eintrag9.Visible = True
		Eintrag9.Focus()
	End Sub
	Private Sub Aufgabe30_Click(
	ByVal sender As Object, _
	ByVal e As System.EventArgs) Handles Aufgabe30.Click

		Text10.Text = "3 Arbeiter entladen in 5 Stunden 15 t Zement. In wie viel Stunden  entladen 7 Arbeiter 21 t?   "
		Aufgabe30.Enabled = False
		 Loesung10.Visible = True
		Loesung10.Focus()


	End Sub
	Private Sub Eintrag1_KeyPress( _
	 ByVal sender As Object, _
	 ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress

		' Only the Enter key starts a check; e.Handled is never set, so every other key is typed
		' into the box as usual.
		If (e.KeyChar = Chr(13)) Then
			' The comparison is an exact string match, so the answer must use a decimal comma and
			' no extra spaces; "1.25" or "1,250" counts as wrong.
			If (Eintrag1.Text = "1,25") Then
				MsgBox("Richtig")
				' A correct answer locks the box but leaves Loesung1 hidden, because the solution
				' button appears only after a wrong answer.
				Eintrag1.ReadOnly = True

			ElseIf (Eintrag1.Text) = "" Then

				' Empty input only brings up a prompt; the box stays editable so the user can
				' still answer.
				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				' Wrong input is replaced by the expected value and locked, so each problem allows
				' one real attempt.
				Eintrag1.Text = "1,25"
				Eintrag1.ReadOnly = True
				Loesung1.Visible = True
				Loesung1.Focus()

			End If
		End If
	End Sub
	Private Sub Eintrag3_KeyPress( _
 ByVal sender As Object, _
 ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress

		' Follows the same pattern as Eintrag1_KeyPress, with 52,5 as the expected string.
		If (e.KeyChar = Chr(13)) Then
			If (Eintrag3.Text = "52,5") Then
				MsgBox("Richtig")
				Eintrag3.ReadOnly = True

			ElseIf (Eintrag3.Text) = "" Then

				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				Eintrag3.Text = "52,5"
				Eintrag3.ReadOnly = True
				Loesung3.Visible = True
				Loesung3.Focus()

			End If
		End If
	End Sub
	Private Sub Eintrag5_KeyPress( _
	  ByVal sender As Object, _
	  ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
		If (e.KeyChar = Chr(13)) Then
			' Eintrag5 allows 6 characters, exactly the length of "166,15".
			If (Eintrag5.Text = "166,15") Then
				MsgBox("Richtig")
				Eintrag5.ReadOnly = True

			ElseIf (Eintrag5.Text) = "" Then

				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				Eintrag5.Text = "166,15"
				Eintrag5.ReadOnly = True
				Loesung5.Visible = True
				Loesung5.Focus()

			End If
		End If
	End Sub
	Private Sub Eintrag7_KeyPress( _
  ByVal sender As Object, _
  ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
		If (e.KeyChar = Chr(13)) Then
			If (Eintrag7.Text = "61,87") Then
				MsgBox("Richtig")
				Eintrag7.ReadOnly = True

			ElseIf (Eintrag7.Text) = "" Then

				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				Eintrag7.Text = "61,87"
				Eintrag7.ReadOnly = True
				Loesung7.Visible = True
				Loesung7.Focus()

			End If
		End If
	End Sub
	Private Sub Eintrag9_KeyPress( _
  ByVal sender As Object, _
  ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
		' The expected value here is the whole number "400", so an entry such as "400,0" is
		' rejected.
		If (e.KeyChar = Chr(13)) Then
			If (Eintrag9.Text = "400") Then
				MsgBox("Richtig")
				Eintrag9.ReadOnly = True

			ElseIf (Eintrag9.Text) = "" Then

				MsgBox("Bitte eíne Eingabe machen!")
			Else
				MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
				Eintrag9.Text = "400"
				Eintrag9.ReadOnly = True
				Loesung9.Visible = True
				Loesung9.Focus()

			End If
		End If
	End Sub
	Private Sub Loesung1_Click( _
	  ByVal sender As Object, _
	  ByVal e As System.EventArgs) Handles Loesung1.Click
		' The URL opens in the default browser.
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe21.pdf")
	End Sub
	Private Sub Loesung2_Click( _
   ByVal sender As Object, _
   ByVal e As System.EventArgs) Handles Loesung2.Click

		' Each solution button hands its problem's document address to the shell through
		' Process.Start and does not keep the returned process.
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe22.pdf")

	End Sub
	Private Sub Loesung3_Click( _
	 ByVal sender As Object, _
	 ByVal e As System.EventArgs) Handles Loesung3.Click

		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe23.pdf")

	End Sub
	Private Sub Loesung4_Click( _
	 ByVal sender As Object, _
	 ByVal e As System.EventArgs) Handles Loesung4.Click


		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe24.pdf")

	End Sub
	Private Sub Loesung5_Click( _
	 ByVal sender As Object, _
	 ByVal e As System.EventArgs) Handles Loesung5.Click
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe25.pdf")

	End Sub
	Private Sub Loesung6_Click( _
	ByVal sender As Object, _
	ByVal e As System.EventArgs) Handles Loesung6.Click
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe26.pdf")
	End Sub

	Private Sub Loesung7_Click( _
ByVal sender As Object, _
ByVal e As System.EventArgs) Handles Loesung7.Click
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe27.pdf")
	End Sub
	Private Sub Loesung8_Click( _
ByVal sender As Object, _
ByVal e As System.EventArgs) Handles Loesung8.Click
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe28.pdf")

	End Sub
	Private Sub Loesung9_Click( _
 ByVal sender As Object, _
 ByVal e As System.EventArgs) Handles Loesung9.Click
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe29.pdf")

	End Sub

	Private Sub Loesung10_Click( _
 ByVal sender As Object, _
 ByVal e As System.EventArgs) Handles Loesung10.Click
		Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe30.pdf")


	End Sub
	Private Sub Label22_Click( _
				 ByVal sender As Object, _
				 ByVal e As System.EventArgs) Handles Label22.Click
		' The default instance of Dreisatz03 is shown before this form closes itself.
		Dreisatz03.Visible = True
		Me.Close()
	End Sub
	Private Sub Label25_Click( _
ByVal sender As Object, _
ByVal e As System.EventArgs) Handles Label25.Click
		' The same switch as Label22_Click, but it goes to the Dreisatz0 form.
		Dreisatz0.Visible = True
		Me.Close()
	End Sub
	Private Sub Rechner_Click( _
 ByVal sender As Object, _
 ByVal e As System.EventArgs)

		' Starts the calculator and keeps the process in the field p so its window handle can be
		' read afterwards.
		p = Process.Start("calc.exe")
		' WaitForInputIdle waits until calc.exe is ready for input, so its main window has been
		' created before MainWindowHandle is read.
		p.WaitForInputIdle()
		' Passing -1 as hWndInsertAfter makes the window topmost, so it stays above ordinary
		' windows, including this form.
		SetWindowPos(p.MainWindowHandle, New System.IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
	End Sub

End Class
