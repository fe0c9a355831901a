' Presents rule-of-three exercises on one form. Each task button writes its problem text into a
' label, disables itself, and shows either an answer box or a solution button straight away. When
' Enter is pressed in an answer box, the typed text is compared with a fixed string; a wrong entry
' is replaced by the correct value, locked, and the matching solution button appears. Solution
' buttons open a worked-solution document through the shell. A label click returns to the
' Dreisatz0 form, and a calculator handler starts the system calculator and keeps it above other
' windows.
Imports System.Runtime.InteropServices
Imports System.Diagnostics

Public Class Dreisatz04
    ''' <summary>
    ''' Win32 SetWindowPos flags: NOSIZE keeps the current width and height and NOMOVE keeps the
    ''' position, so passing both means the call changes only the Z-order.
    ''' </summary>
    Public Const SWP_NOSIZE = 1
    Public Const SWP_NOMOVE = 2

    ''' <summary>
    ''' SetLastError lets Marshal.GetLastWin32Error report why the call failed; the Boolean result
    ''' is not checked by the caller below.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(
        ByVal hWnd As IntPtr,
        ByVal hWndInsertAfter As IntPtr,
        ByVal X As Integer,
        ByVal Y As Integer,
        ByVal cx As Integer,
        ByVal cy As Integer,
        ByVal uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click so its main window handle can be read
    ''' once it has started.
    ''' </summary>
    Dim p As Process

    ''' <summary>
    ''' Disabling the button means the task opens once per form instance; the answer box is shown
    ''' and focused so Enter goes straight to Eintrag1_KeyPress. Expected answer 51: 3 workers × 22
    ''' h = 66 worker-hours for 264 m², i.e. 0.25 per m²; 816 × 0.25 = 204, split over 4 workers =
    ''' 51 h.
    ''' </summary>
    Private Sub Aufgabe41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe41.Click
        Text1.Text = "3 Gesellen streichen in 22 Stunden eine Wand von 264 m². " & Chr(10) & "Wie viel Stunden brauchen sie für 816 m² , wenn noch ein Kollege dazukommt und hilft?   Ergebnis:            h   "
        Aufgabe41.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    ''' <summary>
    ''' No answer box here: the solution button is shown at once.
    ''' </summary>
    Private Sub Aufgabe42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe42.Click
        Text2.Text = "6 Männer wollen eine Arbeit in 15 Stunden ausführen. " & Chr(10) & "Kurz vor Beginn der Arbeit wird einer von ihnen krank. " & Chr(10) & "Wie viele Stunden benötigen nun die übrigen für die Arbeit?    "
        Aufgabe42.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    ''' <summary>
    ''' Expected answer 24: 180 children × 20 days = 3600 child-days, divided by the 150 occupied
    ''' places = 24 days.
    ''' </summary>
    Private Sub Aufgabe43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe43.Click
        Text3.Text = "Ein Kindererholungsheim ist für 180 Kinder eingerichtet und " & Chr(10) & "für 20 Tage mit Lebensmitteln versorgt. " & Chr(10) & "Wie viel Tage reicht der Vorrat, wenn 30 Plätze frei bleiben?    Ergebnis:"
        Aufgabe43.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    ''' <summary>
    ''' As in task 42, only the solution button is offered.
    ''' </summary>
    Private Sub Aufgabe44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe44.Click
        Text4.Text = "5 Archäologen benötigen bei einer Exkursion für 4 Tage 100 Liter Wasser. " & Chr(10) & "Wie viel Liter müssen 8 Archäologen für 10 Tage mitnehmen?                       "
        Aufgabe44.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    ''' <summary>
    ''' Set to 0 when task 45 is opened and to 1 when a wrong answer to it is replaced.
    ''' </summary>
    Dim a As Integer
    ''' <summary>
    ''' Only part a) is checked: 25 kg / (3 × 50) = 1/6 kg per person-day, × 4 persons × 270 days =
    ''' 180 kg. Part b)'s result is already printed in the text.
    ''' </summary>
    Private Sub Aufgabe45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe45.Click
        Text5.Text = "25 kg Kartoffeln reichen für eine Familie mit 3 Personen 50 Tage lang. " & Chr(10) & "a) Wie viele kg Kartoffeln muss sie für 270 Tage einkaufen, wenn eine Person hinzugekommen ist?    Ergebnis:            kg" & Chr(10) & Chr(10) & "b) Wie viel Tage wird sie mit 40 kg auskommen, wenn eine Person hinzugekommen ist?   Ergebnis: 60"
        Aufgabe45.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe46.Click
        Text6.Text = "2 Wasserpumpen fördern in 24 Stunden 4800 Liter Wasser. " & Chr(10) & "Wie viel Liter fördern 5 Pumpen in 10 Stunden?                          "
        Aufgabe46.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    ''' <summary>
    ''' Expected answer 3840: 2400 / (6 × 5) = 80 bottles per machine-hour, × 8 machines × 6 h =
    ''' 3840.
    ''' </summary>
    Private Sub Aufgabe47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe47.Click
        Text7.Text = "6 Maschinen reinigen 2400 Flaschen in 5 Stunden. " & Chr(10) & "Wie viele Flaschen reinigen 8 Maschinen in 6 Stunden?   " + "Ergebnis" + ":"
        Aufgabe47.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
    End Sub
    ''' <summary>
    ''' Only Enter (character 13) triggers a check; other keys type normally. The comparison is an
    ''' exact string match, so "51 " or "51,0" counts as wrong. An empty box only shows a prompt and
    ''' stays editable; a correct or corrected entry makes the box read-only, which ends the
    ''' attempt.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag1.Text = "51" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' On a wrong answer the correct value is written in and the solution button is
                ' shown, so the learner can open the worked solution.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "51"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag3.Text = "24" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "24"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1_KeyPress with expected value "180"; a wrong entry also sets a to 1.
    ''' </summary>
    Private Sub Eintrag5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag5.Text = "180" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "180"
                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
                a = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern with expected value "3840"; this box shows Loesung7, the button that opens the
    ''' task 47 document.
    ''' </summary>
    Private Sub Eintrag8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag8.Text = "3840" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "3840"
                Eintrag8.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each solution button passes the document address for its task number to Process.Start, which
    ''' hands it to the shell to open.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        Process.Start("https://www.rechenhilfe.example/Dreisatz/Dreisatz_Aufgabe41.pdf")
    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.rechenhilfe.example/Dreisatz/Dreisatz_Aufgabe42.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.rechenhilfe.example/Dreisatz/Dreisatz_Aufgabe43.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.rechenhilfe.example/Dreisatz/Dreisatz_Aufgabe44.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.rechenhilfe.example/Dreisatz/Dreisatz_Aufgabe45.pdf")
    End Sub

    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.rechenhilfe.example/Dreisatz/Dreisatz_Aufgabe46.pdf")
    End Sub

    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.rechenhilfe.example/Dreisatz/Dreisatz_Aufgabe47.pdf")
    End Sub
    ''' <summary>
    ''' Shows Dreisatz0 before closing this form, so the menu form is visible when this one goes
    ''' away.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        Dreisatz0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' WaitForInputIdle blocks until the calculator's message loop is idle, so that its main window
    ''' exists before MainWindowHandle is read. IntPtr(-1) is HWND_TOPMOST, which keeps the
    ''' calculator above non-topmost windows; the zero coordinates and sizes are ignored because of
    ''' the NOSIZE and NOMOVE flags.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub

End Class
