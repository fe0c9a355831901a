' A practice form of ten rule-of-three word problems. Clicking a task button writes the problem
' text into its label and disables the button so the task is set only once. It then reveals an
' answer box for odd tasks or the solution link straight away for even tasks. Pressing Enter in an
' answer box compares the typed text with a fixed answer string; a wrong entry is replaced by the
' answer, the box is locked and the solution link appears. A calculator button starts the system
' calculator and pins it above other windows.
Imports System.Runtime.InteropServices
Public Class Dreisatz0
    ''' <summary>
    ''' SetWindowPos from user32 can change a window's Z-order, position and size; here it is used
    ''' only for the Z-order.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean
    End Function

    ''' <summary>
    ''' Holds the last calculator started, so the next click can dispose its Process object before
    ''' starting a new one.
    ''' </summary>
    Private p As Process ' für Taschenrechner (global definiert)
    ''' <summary>
    ''' Flags for SetWindowPos: combined as 1 Or 2 = 3, they make it ignore the X, Y, cx and cy
    ''' arguments and keep the window's place and size.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2

    ''' <summary>
    ''' Task 1 expects 546 / 60 = 9,10 € per day, times 76 = 691,60 €, which Eintrag1_KeyPress
    ''' checks; focusing the box lets the learner type at once.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        Text1.Text = "Für 60 Tage Aushilfsarbeit bekommt ein Schüler 546 €. Wie viel € bekommt er für 76 Tage?" & "   " & "Ergebnis:" & "                 " & "€" & vbLf & "Tragen Sie das Ergebnis auf 2 Stellen nach dem Komma genau ein."
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Even-numbered tasks have no answer box, so the button reveals the solution link right away
    ''' and the learner checks the result there.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Text2.Text = "Für Waren im Wert von 16 000 € muss der Empfänger 3 200 € Zoll bezahlen. Wie viel Zoll kosten Waren von 7 000 €? " & "   "
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    ''' <summary>
    ''' Task 3: 6 175 l / 13 vehicles = 475 l each, times 15 vehicles = 7 125 l, matching the string
    ''' in Eintrag3_KeyPress.
    ''' </summary>
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Text3.Text = "Ein Fuhrpark besteht aus 13 Fahrzeugen, die monatlich 6 175 l Benzin verbrauchen." & "    " & "Ergebnis:" & "            " & "l" & vbLf & "Wie hoch ist der monatliche Verbrauch in l, wenn 2 Fahrzeuge dazu kommen?"
        Aufgabe3.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Text4.Text = "28 Ordner kosten 156,80 €. Wie viel kosten 34 Ordner?" & "                          "
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    ''' <summary>
    ''' Task 5: 4 830 € / 805 kg = 6 € per kg, times 245 kg = 1 470 €.
    ''' </summary>
    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        Text5.Text = "Ein Großhändler bezieht 805 kg einer Ware für insgesamt 4 830 €. Wie viel kosten 245 kg?" & "   " & "Ergebnis:" & "             " & "€"
        Aufgabe5.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        Text6.Text = "Ein Vertreter erhält bei einem Umsatz von 109 200 € eine Prämie von 1 146,60 €. " & "  " & vbLf & "Wie hoch ist seine Prämie, wenn er den Umsatz um 8 400 € steigert?"
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    ''' <summary>
    ''' Task 7: 10 200 / 408 m² = 25 plates per m², times 381 m² = 9 525 plates.
    ''' </summary>
    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        Text7.Text = "Für das Eindecken eines Daches von 408 m² braucht ein Dachdecker 10 200 Platten." & "    " & "Ergebnis:" & vbLf & "Wie viele Platten benötigt er für ein 381 m² großes Dach?"
        Aufgabe7.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    ''' <summary>
    ''' Task 8 is an inverse proportion (fewer workers, more days) and, like the other even tasks,
    ''' has no answer box.
    ''' </summary>
    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Text8.Text = "Einen Auftrag sollen 24 Arbeiter in 9 Arbeitstagen erledigen. Wegen Krankheit fallen 6 Arbeiter aus." & "    " & vbLf & "In wie viel Tagen ist der Auftrag jetzt erledigt?"
        Aufgabe8.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    ''' <summary>
    ''' Task 9: the loss per 50 kg is 50 − 43,3 = 6,7 kg; per kg of roasted coffee 6,7 / 43,3 rounds
    ''' to 0,155, and 0,155 × 22 650 = 3 510,750 kg, which is why the expected text has three
    ''' decimals.
    ''' </summary>
    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click
        Text9.Text = "Aus 50 kg Rohkaffee erhält man 43,3 kg Röstkaffee." & "                                     " & "                   Ergebnis:" & "                    " & "kg" & vbLf & "Wie hoch ist der Röstverlust bei einer Tagesproduktion von 22 650 kg Röstkaffee?" & vbLf & "Tragen Sie das Ergebnis auf 3 Stellen nach dem Komma gerundet ein." & vbLf & "Runden Sie auch Zwischenergebnisse auf 3 Stellen nach dem Komma."
        Aufgabe9.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()

    End Sub
    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click
        Text10.Text = "Für einen Ballen Kleiderstoff von 32,4 m Länge zahlt ein Betrieb 436,80 €." & "   " & vbLf & "Wie viel kostet ein 2,15 m langer Stoffballen?  "
        Aufgabe10.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
    End Sub
    ''' <summary>
    ''' Leaves the exercise: Dreisatz01 is made visible first, then this form closes.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Dreisatz01.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the system calculator and keeps it on top, so it stays visible while the learner
    ''' works in this form.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click
        ' Disposing the earlier Process object releases only that object; a calculator window
        ' opened before stays open.
        If p IsNot Nothing Then p.Dispose()
        p = Process.Start("calc.exe")
        ' Waits until the calculator is idle for input, because MainWindowHandle is only usable
        ' once its main window exists.
        p.WaitForInputIdle()
        ' Casting -1 to IntPtr gives the topmost insert-after value, so the calculator is placed
        ' above all non-topmost windows.
        SetWindowPos(p.MainWindowHandle, CType(-1, IntPtr), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
    End Sub
    ''' <summary>
    ''' Runs its check only when Enter (character 13) is pressed; other keys are typed normally. The
    ''' comparison is an exact text match, so 691,6 or 691.60 counts as wrong.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag1.Text = "691,60" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' After a wrong answer the correct value is written in and the box is locked, so
                ' the task can't be retried; the solution link is shown so the steps can be
                ' studied.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "691,60"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as task 1 with 7125 as the only accepted text; a separator as in 7 125 or 7.125
    ''' fails the match.
    ''' </summary>
    Private Sub Eintrag3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag3.Text = "7125" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "7125"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as task 1 with 1470 as the accepted text.
    ''' </summary>
    Private Sub Eintrag5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "1470" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "1470"
                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as task 1 with 9525 as the accepted text.
    ''' </summary>
    Private Sub Eintrag7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag7.Text = "9525" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "9525"
                Eintrag7.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as task 1 with 3510,750; the comma and all three decimals are required, so 3510,75
    ''' is rejected.
    ''' </summary>
    Private Sub Eintrag9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag9.Text = "3510,750" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "3510,750"
                Eintrag9.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()

            End If
        End If

    End Sub
    ''' <summary>
    ''' Opens the worked solution for task 1 by passing its web address to Process.Start.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe1.pdf")
    End Sub
    ''' <summary>
    ''' Task 2's link becomes visible from Aufgabe2_Click, whereas odd tasks show their link only
    ''' after a wrong answer.
    ''' </summary>
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe2.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe3.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe4.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe5.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe6.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe7.pdf")
    End Sub
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe8.pdf")
    End Sub
    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe9.pdf")
    End Sub
    ''' <summary>
    ''' Each LoesungN handler opens the document numbered N, so a new task needs its own button,
    ''' handler and document name.
    ''' </summary>
    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        Process.Start("https://www.solutions-site.example/Dreisatz/Dreisatz_Aufgabe10.pdf")
    End Sub
End Class
