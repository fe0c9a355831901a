''' <summary>
''' Runs a worksheet of ten rule-of-three word problems on one form. Each task button writes its
''' problem into a text label and disables itself. Odd-numbered tasks then show an entry box that
''' checks the typed answer when Enter is pressed. Even-numbered tasks show their solution button at
''' once. A wrong answer is replaced by the expected one, the box locks, and the solution button
''' appears. Solution buttons open a PDF for their task through the shell, and two labels switch to
''' other forms by showing them and closing this one.
''' </summary>
Public Class Dreisatz01
    ''' <summary>
    ''' Holds the most recently started calculator process; each run of Rechner_Click replaces it.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' SetWindowPos flags: combined, they make the call ignore the position and size arguments, so
    ''' only the Z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Win32 call used by Rechner_Click to pin the calculator window above other windows.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean

    Private Sub Aufgabe11_Click(sender As Object, e As EventArgs) Handles Aufgabe11.Click
        ' The expected entry is 22,50: 15 € / 2 days = 7,50 € per day, and 7,50 € × 3 days = 22,50
        ' €. The vbLf breaks the text onto a second line.
        Text1.Text = "Ein Betrieb vermietet Rasenmäher. Zwei Tage kosten 15 €.Wie viel kosten 3 Tage?   Ergebnis:             €" & vbLf & "Tragen sie das Ergebnis auf 2 Stellen nach dem Komma genau ein."
        ' Disabling the button means each task's text and controls are revealed only once.
        Aufgabe11.Enabled = False
        Eintrag1.Visible = True
        ' Focusing the box lets the user type the answer immediately.
        Eintrag1.Focus()
    End Sub

    Private Sub Aufgabe12_Click(sender As Object, e As EventArgs) Handles Aufgabe12.Click
        ' Even-numbered tasks have no entry box, so their solution button is revealed directly.
        Text2.Text = "Ein Betrieb muss für 38 421 kWh 5763,15 € bezahlen. Wie hoch ist der Kostenanteil des Materiallagers,   " & vbLf & "wenn der alte Zählerstand 6 937 kWh, der neue 9 023 kWh beträgt?"
        Aufgabe12.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    Private Sub Aufgabe13_Click(sender As Object, e As EventArgs) Handles Aufgabe13.Click
        ' The expected entry is 12: 4 320 / 3 = 1 440 samples per employee, and 17 280 / 1 440 =
        ' 12 employees.
        Text3.Text = "Drei Angestellte machen monatlich 4 320 Stichproben.                             Ergebnis: " & vbLf & "Wie viele Angestellte braucht man für 17 280 Stichproben pro Monat?"
        Aufgabe13.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    Private Sub Aufgabe14_Click(sender As Object, e As EventArgs) Handles Aufgabe14.Click
        Text4.Text = "Die Frachtkosten für eine Ladung von 855 t betragen 63 270 €.    " & vbLf & "Wie hoch sind die Kosten für eine Ladung von 210 t?"
        Aufgabe14.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe15_Click(sender As Object, e As EventArgs) Handles Aufgabe15.Click
        ' The expected entry is 20: 2 100 / 14 = 150 bottles per machine, and 3 000 / 150 = 20
        ' machines.
        Text5.Text = "14 Abfüllautomaten befüllen 2 100 Flaschen pro Tag.                     Ergebnis:" & vbLf & "Wie viele Automaten braucht man für 3 000 Flaschen pro Tag?"
        Aufgabe15.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub

    Private Sub Aufgabe16_Click(sender As Object, e As EventArgs) Handles Aufgabe16.Click
        Text6.Text = "Ein Schiff braucht bei einer Geschwindigkeit von 17 Knoten für eine Fahrt 10¾ Tage.    " & vbLf & "Wie lange braucht es bei einer Geschwindigkeit von 20 Knoten?"
        Aufgabe16.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    Private Sub Aufgabe17_Click(sender As Object, e As EventArgs) Handles Aufgabe17.Click
        ' The expected entry is 2: 6 trucks × 16 trips = 96 trips per day. At 12 trips each, that
        ' needs 96 / 12 = 8 trucks, so 8 − 6 = 2 more.
        Text7.Text = "Um eine Schiffsladung Holz abzufahren, müssen 6 Lkw jeweils 16 mal täglich fahren.   Ergebnis: " & vbLf &
        "Wegen Bauarbeiten können sie nur zwölfmal pro Tag fahren. " & vbLf &
        "Wie viele Lkw braucht man zusätzlich, um den Termin einzuhalten?"
        Aufgabe17.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub

    Private Sub Aufgabe18_Click(sender As Object, e As EventArgs) Handles Aufgabe18.Click
        Text8.Text = "Für eine Arbeit brauchen 9 Angestellte 14 Arbeitstage.   " & vbLf & "Wie lange brauchen 7 Angestellte für diese Arbeit?"
        Aufgabe18.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    Private Sub Aufgabe19_Click(sender As Object, e As EventArgs) Handles Aufgabe19.Click
        ' The expected entry is 25: 45 days × 150 kg = 6 750 kg, and 6 750 / 270 = 25 days.
        Text9.Text = "Ein Vorrat reicht noch 45 Tage, wenn täglich 150 kg davon verkauft werden.    Ergebnis:" & vbLf & "Wie lange reicht er, wenn täglich 270 kg verkauft werden?"
        Aufgabe19.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub

    Private Sub Aufgabe20_Click(sender As Object, e As EventArgs) Handles Aufgabe20.Click
        Text10.Text = "Während einer Inventur nehmen 7 Verkäufer in 8 Stunden 5 600 Artikel auf.    " & vbLf & "Wie lange benötigen 9 Verkäufer für 6 300 Artikel?"
        Aufgabe20.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        ' Waits until the new process is idle for input so its main window exists; reading
        ' MainWindowHandle before that can yield a zero handle.
        p.WaitForInputIdle()
        ' An hWndInsertAfter of -1 is HWND_TOPMOST, which keeps the calculator above this form.
        ' The zero coordinates and size are ignored because of the two flags.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub
    Private Sub Eintrag1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Only Enter triggers the check, and other keys type normally. Chr(13) is the carriage
        ' return that Enter produces.
        If e.KeyChar = Chr(13) Then
            ' This is an exact string comparison: a decimal comma and two decimals are required,
            ' so 22,5, 22.50 or surrounding spaces count as wrong.
            If Eintrag1.Text = "22,50" Then
                MsgBox("Richtig")
                ' Locking the box stops a second check. On this path the solution button stays
                ' hidden.
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Overwrites the wrong entry with the expected one before locking, so the box ends
                ' up showing the answer.
                Eintrag1.Text = "22,50"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same check pattern as Eintrag1_KeyPress, with 12 as the expected text.
    ''' </summary>
    Private Sub Eintrag3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag3.Text = "12" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "12"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same check pattern, with 20 as the expected text.
    ''' </summary>
    Private Sub Eintrag5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "20" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "20"
                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same check pattern, with 2 as the expected text.
    ''' </summary>
    Private Sub Eintrag7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag7.Text = "2" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "2"
                Eintrag7.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same check pattern, with 25 as the expected text.
    ''' </summary>
    Private Sub Eintrag9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag9.Text = "25" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "25"
                Eintrag9.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Hands the PDF address to the shell, which opens it in the default handler. The other
        ' solution buttons differ only in the task number in the address.
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe11.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe12.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe13.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe14.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe15.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe16.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe17.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe18.pdf")
    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe19.pdf")
    End Sub

    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Dreisatz/Dreisatz_Aufgabe20.pdf")
    End Sub
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' Shows the default instance of Dreisatz02 before closing this form, so another window is
        ' visible when this one goes away.
        My.Forms.Dreisatz02.Visible = True
        Me.Close()
    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click
        ' Does the same as Label22_Click, but returns to the default instance of Dreisatz0.
        My.Forms.Dreisatz0.Visible = True
        Me.Close()
    End Sub

    Private Sub Dreisatz01_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
