''' <summary>
''' Checks the task controls on pages that are shown directly with ShowPage. Opening tasks writes
''' their texts, disables their buttons and shows either the entry box or the Loesung button.
''' Pressing Enter in an entry box puts the expected answer in the box and makes the box read-only.
''' It shows the Loesung button only when the typed text was not the answer. PressKey closes and
''' counts the message boxes, so each case also checks how many were opened.
''' </summary>
Public Class TaskTests
    <Fact>
    Public Sub OpeningATaskWritesItsTextAndShowsItsBoxOrItsLoesungButton()
        Using page = ShowPage(GetType(Dreisatz0))
            Click(page, "Aufgabe1")
            Click(page, "Aufgabe2")
            ' Text1 is only checked for a fragment, while Text2 must match exactly, including its
            ' trailing spaces.
            Assert.Contains("Wie viel € bekommt er für 76 Tage?   Ergebnis:", page.Controls("Text1").Text)
            Assert.Equal("Für Waren im Wert von 16 000 € muss der Empfänger 3 200 € Zoll bezahlen. Wie viel Zoll kosten Waren von 7 000 €?    ", page.Controls("Text2").Text)
            Assert.False(page.Controls("Aufgabe1").Enabled)
            Assert.False(page.Controls("Aufgabe2").Enabled)
            ' Task 1 shows its entry box and keeps Loesung1 hidden, whereas task 2 shows Loesung2
            ' at once.
            Assert.True(page.Controls("Eintrag1").Visible)
            Assert.False(page.Controls("Loesung1").Visible)
            Assert.True(page.Controls("Loesung2").Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives the page, the entry box, its Loesung button and the answer text exactly as
    ''' the page writes it, with a comma as decimal separator. On Dreisatz03 and Dreisatz04 the box
    ''' and button numbers can differ, for example Eintrag6 goes with Loesung5.
    ''' </summary>
    <Theory>
    <InlineData(GetType(Dreisatz0), "Eintrag1", "Loesung1", "691,60")>
    <InlineData(GetType(Dreisatz0), "Eintrag3", "Loesung3", "7125")>
    <InlineData(GetType(Dreisatz0), "Eintrag5", "Loesung5", "1470")>
    <InlineData(GetType(Dreisatz0), "Eintrag7", "Loesung7", "9525")>
    <InlineData(GetType(Dreisatz0), "Eintrag9", "Loesung9", "3510,750")>
    <InlineData(GetType(Dreisatz01), "Eintrag1", "Loesung1", "22,50")>
    <InlineData(GetType(Dreisatz01), "Eintrag3", "Loesung3", "12")>
    <InlineData(GetType(Dreisatz01), "Eintrag5", "Loesung5", "20")>
    <InlineData(GetType(Dreisatz01), "Eintrag7", "Loesung7", "2")>
    <InlineData(GetType(Dreisatz01), "Eintrag9", "Loesung9", "25")>
    <InlineData(GetType(Dreisatz02), "Eintrag1", "Loesung1", "1,25")>
    <InlineData(GetType(Dreisatz02), "Eintrag3", "Loesung3", "52,5")>
    <InlineData(GetType(Dreisatz02), "Eintrag5", "Loesung5", "166,15")>
    <InlineData(GetType(Dreisatz02), "Eintrag7", "Loesung7", "61,87")>
    <InlineData(GetType(Dreisatz02), "Eintrag9", "Loesung9", "400")>
    <InlineData(GetType(Dreisatz03), "Eintrag1", "Loesung1", "3,375")>
    <InlineData(GetType(Dreisatz03), "Eintrag3", "Loesung3", "24")>
    <InlineData(GetType(Dreisatz03), "Eintrag6", "Loesung5", "24")>
    <InlineData(GetType(Dreisatz03), "Eintrag8", "Loesung7", "86,40")>
    <InlineData(GetType(Dreisatz03), "Eintrag10", "Loesung9", "7")>
    <InlineData(GetType(Dreisatz04), "Eintrag1", "Loesung1", "51")>
    <InlineData(GetType(Dreisatz04), "Eintrag3", "Loesung3", "24")>
    <InlineData(GetType(Dreisatz04), "Eintrag5", "Loesung5", "180")>
    <InlineData(GetType(Dreisatz04), "Eintrag8", "Loesung7", "3840")>
    Public Sub EnterLocksTheBoxAndShowsTheLoesungButtonOnlyForAWrongAnswer(pageType As Type, box As String, loesung As String, answer As String)
        ' Each row runs twice on a fresh page. For example, on Dreisatz0 with Eintrag1, typing
        ' "691,60" leaves Loesung1 hidden. Typing "0" is replaced by "691,60" and shows Loesung1.
        ' In both runs Enter opens exactly one message box.
        For Each typed In {answer, "0"}
            Using page = ShowPage(pageType)
                Dim entry = CType(page.Controls(box), TextBoxBase)
                entry.Text = typed
                ' ChrW(13) is the carriage return that the Enter key produces.
                Assert.Equal(1, PressKey(entry, ChrW(13)))
                Assert.Equal(answer, entry.Text)
                Assert.True(entry.ReadOnly)
                Assert.Equal(typed <> answer, page.Controls(loesung).Visible)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' An empty Eintrag1 on Dreisatz03 with Enter opens one message box. On Dreisatz0, key 48, the
    ''' character "0", opens none. In both cases the text stays as it was, the box stays writable
    ''' and Loesung1 stays hidden.
    ''' </summary>
    <Theory>
    <InlineData(GetType(Dreisatz03), "", 13, 1)>
    <InlineData(GetType(Dreisatz0), "0", 48, 0)>
    Public Sub AnEmptyBoxOrAnotherKeyLeavesTheBoxOpen(pageType As Type, text As String, key As Integer, messages As Integer)
        Using page = ShowPage(pageType)
            Dim entry = CType(page.Controls("Eintrag1"), TextBoxBase)
            entry.Text = text
            Assert.Equal(messages, PressKey(entry, ChrW(key)))
            Assert.Equal(text, entry.Text)
            Assert.False(entry.ReadOnly)
            Assert.False(page.Controls("Loesung1").Visible)
        End Using
    End Sub
End Class
