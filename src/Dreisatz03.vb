' Presents ten proportion word problems, tasks 31 to 40, on one form. Each task's button writes
' the problem text and then disables itself, so the text is only ever written once. Five tasks
' show an input box. Pressing Enter there compares the typed answer with a fixed string, then
' either confirms it or fills in the correct value, locks the box and reveals a button that opens
' a worked solution document. The other five tasks show their solution button straight away. Two
' labels switch to other forms, and a calculator helper starts the system calculator and keeps its
' window above other windows.
Imports System.Runtime.InteropServices
Public Class Dreisatz03
    ''' <summary>
    ''' Holds the calculator process started in Rechner_Click, so its main window handle can be read
    ''' once the process is ready for input.
    ''' </summary>
    Private p As Process
    ' Constants  
    Public Const SWP_NOSIZE = 1
    Public Const SWP_NOMOVE = 2

    ''' <summary>
    ''' hWndInsertAfter chooses the Z-order slot, and uFlags tells which of the X, Y, cx and cy
    ''' arguments are ignored.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" _
    (
    ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, _
    ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, _
    ByVal cy As Integer, ByVal uFlags As UInt32 _
    ) As Boolean

    ''' <summary>
    ''' Set to zero when task 34 is shown; no other code in this form reads it.
    ''' </summary>
    Private a As Integer
    ''' <summary>
    ''' Travel time is inversely proportional to speed: 6 h × 45 / 80 = 3.375 h, which
    ''' Eintrag1_KeyPress expects as "3,375".
    ''' </summary>
    Private Sub Aufgabe31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe31.Click
        Text1.Text = "Ein Auto braucht für eine Strecke 6 Stunden, wenn es mit 45 km/h fährt.                                   Ergebnis:                h" & vbLf & "In wie viel Stunden wird die Strecke bei einer Geschwindigkeit von 80 km/h zurückgelegt?"
        ' Disabling the button stops a second click from rewriting the text and moving focus
        ' again.
        Aufgabe31.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Task 32 has no input box, so the solution button is shown and focused at once. For example,
    ''' 2 × 48 / 5 = 19.2 h.
    ''' </summary>
    Private Sub Aufgabe32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe32.Click
        Text2.Text = "Zwei Bagger heben einen Graben in 48 Stunden aus. Wie viel Stunden benötigen fünf Bagger?   "
        Aufgabe32.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    ''' <summary>
    ''' Crew size and days are inversely proportional: 3 × 32 / 4 = 24 days, the value
    ''' Eintrag3_KeyPress checks.
    ''' </summary>
    Private Sub Aufgabe33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe33.Click
        Text3.Text = "Der Lebensmittelvorrat einer Raumstation reicht für 3 Besatzungsmitglieder 32 Tage.    Ergebnis:" & vbLf & "Wie viel Tage reicht dieser Vorrat für 4 Besatzungsmitglieder?"
        Aufgabe33.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    ''' <summary>
    ''' Task 34 has two sub-questions and no input box, so only the solution button appears.
    ''' </summary>
    Private Sub Aufgabe34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe34.Click
        Text4.Text = "Ein Schüler teilt jede Woche 390 Prospekte aus und bekommt dafür 28,08 €. " & vbLf & "a) Ein anderer verteilt für dieselbe Firma in einem anderen Stadtteil 360 Prospekte.    " & vbLf & "Was verdient er?" & vbLf & "b) Ein weiterer verdient 18 € in der Woche. Wie viele Prospekte trägt er aus?    "
        Aufgabe34.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
        a = 0
    End Sub
    ''' <summary>
    ''' Amount of tea is fixed: 60 × 50 g = 3000 g, and 3000 / 125 = 24 bags, the answer
    ''' Eintrag6_KeyPress checks.
    ''' </summary>
    Private Sub Aufgabe35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe35.Click
        Text5.Text = "Tee wird in 60 Tüten zu je 50 g verpackt.                                                  Ergebnis:" & vbLf & "Wie viel Tüten zu je 125 g erhält man aus der gleichen Teemenge?"
        Aufgabe35.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub
    ''' <summary>
    ''' Worked example: 15 × 24 / 11 gives about 32.7 hours.
    ''' </summary>
    Private Sub Aufgabe36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe36.Click
        Text6.Text = "Einen Wald können 15 Forstarbeiter in 24 Arbeitsstunden roden. " & vbLf & "Wie viel Stunden dauert die Arbeit, wenn nur 11 Arbeiter zur Verfügung stehen?  "
        Aufgabe36.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    ''' <summary>
    ''' 403.20 € / 168 = 2.40 € per glass, and three dozen (36) cost 86.40 €. The check stores this
    ''' with a comma and two decimals.
    ''' </summary>
    Private Sub Aufgabe37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe37.Click
        Text7.Text = "Eine Kiste mit 168 Weingläsern kostet 403,20 Euro. Wie viel kosten drei Dutzend Weingläser?   Ergebnis:               €"
        Aufgabe37.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
    End Sub
    ''' <summary>
    ''' Cost scales with total wattage: 8 × 40 = 320 W costs 2.36 €, so 10 × 60 = 600 W costs 2.36 ×
    ''' 600 / 320 = 4.425 €.
    ''' </summary>
    Private Sub Aufgabe38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe38.Click
        Text8.Text = "Eine Treppenhausbeleuchtung mit 8 Glühlampen zu je 40 Watt verursacht " & vbLf & "monatlich Stromkosten in Höhe von 2,36 Euro. " & vbLf & "Wie hoch sind die Kosten, wenn 10 Glühlampen zu je 60 Watt installiert werden?   "
        Aufgabe38.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    ''' <summary>
    ''' Two pumps fill 1300 t in 6.5 h, or 100 t/h per pump. Three pumps move 300 t/h, so 2100 t
    ''' takes 7 h.
    ''' </summary>
    Private Sub Aufgabe39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe39.Click
        Text9.Text = "2 Pumpen füllen in 6,5 Stunden den 1300 t fassenden Tank eines Schiffes. " & vbLf & "In wie viel Stunden füllen 3 Pumpen einen 2100 t fassenden Tank?                 Ergebnis:         h"
        Aufgabe39.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()
    End Sub
    ''' <summary>
    ''' 24 × 30 / 120 = 6 worker-days per machine, so 100 machines in 40 days need 100 × 6 / 40 = 15
    ''' workers.
    ''' </summary>
    Private Sub Aufgabe40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe40.Click
        Text10.Text = "24 Arbeiter bauen in 30 Arbeitstagen 120 Maschinen zusammen. " & vbLf & "Wie viele Arbeiter braucht man, um 100 Maschinen in 40 Arbeitstagen zusammenzubauen?   "
        Aufgabe40.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
    End Sub
    ''' <summary>
    ''' Reacts only to Enter (character 13). The text is compared as an exact string, so "3.375",
    ''' "3,3750" or added spaces count as wrong. After any answer, ReadOnly blocks further attempts.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag1.Text = "3,375" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            Else
                ' An empty box only shows a prompt and returns, and the box stays editable for
                ' another try.
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag1.Text = "3,375"
                    Eintrag1.ReadOnly = True
                    ' Only a wrong answer reveals the solution button; after a correct answer it
                    ' stays hidden.
                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub Eintrag3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag3.Text = "24" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            Else
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag3.Text = "24"
                    Eintrag3.ReadOnly = True
                    Loesung3.Visible = True
                    Loesung3.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as Eintrag1, but a wrong answer reveals Loesung5, the button for the task 35
    ''' document.
    ''' </summary>
    Private Sub Eintrag6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag6.Text = "24" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            Else
                If Eintrag6.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag6.Text = "24"
                    Eintrag6.ReadOnly = True
                    Loesung5.Visible = True
                    Loesung5.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A wrong answer reveals Loesung7. "86,4" is rejected, because only the exact text "86,40"
    ''' matches.
    ''' </summary>
    Private Sub Eintrag8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag8.Text = "86,40" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            Else
                If Eintrag8.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag8.Text = "86,40"
                    Eintrag8.ReadOnly = True
                    Loesung7.Visible = True
                    Loesung7.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A wrong answer reveals Loesung9. Only the exact text "7" is accepted, so "7,0" counts as
    ''' wrong.
    ''' </summary>
    Private Sub Eintrag10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = ChrW(13) Then
            If Eintrag10.Text = "7" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            Else
                If Eintrag10.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag10.Text = "7"
                    Eintrag10.ReadOnly = True
                    Loesung9.Visible = True
                    Loesung9.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each solution button passes a document address to Process.Start, which opens it with the
    ''' system's default handler and does not wait for it to finish.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe31.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe32.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe33.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe34.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe35.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe36.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe37.pdf")
    End Sub
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe38.pdf")
    End Sub
    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe39.pdf")
    End Sub
    Private Sub Loesung10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung10.Click
        Process.Start("https://www.rechenblatt.example/Dreisatz/Dreisatz_Aufgabe40.pdf")
    End Sub
    ''' <summary>
    ''' Makes the default instance of Dreisatz04 visible before this form closes, so the next form
    ''' appears as this one goes. The default instance keeps its own control state between visits.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        My.Forms.Dreisatz04.Visible = True
        Close()
    End Sub
    ''' <summary>
    ''' Same switch, this time to the default instance of Dreisatz0.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        My.Forms.Dreisatz0.Visible = True
        Close()
    End Sub
    ''' <summary>
    ''' WaitForInputIdle blocks until the calculator is ready for input, so MainWindowHandle refers
    ''' to a real window. Passing -1 as hWndInsertAfter puts that window in the topmost group. The
    ''' zero coordinates and size are ignored because of the NOMOVE and NOSIZE flags.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        'call SetWindowPos and pass constant members  
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
    End Sub
End Class
