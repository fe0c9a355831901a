''' <summary>
''' Tests the whole program through the Pages helpers. The first two tests run steps inside the
''' program's own message loop with RunProgram: starting Main shows a single first page, and the
''' link controls lead from page to page and back to a first page in its starting state. The third
''' test shows a page directly and checks that the calculator button starts a process named calc.exe
''' that it finds on PATH.
''' </summary>
Public Class ProgramTests
    <Fact>
    Public Sub StartOpensPageOne()
        RunProgram(
            Sub()
                Dim page = Assert.Single(OpenPages())
                Assert.IsType(Of Dreisatz0)(page)
                Assert.True(page.Visible)
                Assert.Equal("Dreisatz Inhalt Seite 1", page.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MehrLeadsFromPageToPageAndZurueckBackToAnUntouchedPageOne()
        ' Builds one step for a page: there must be exactly one visible page titled with the given
        ' number. Clicking the link must dispose that page. Because RunProgram runs each step in
        ' its own timer tick, the next page is already open when the next step checks it.
        Dim leave As Func(Of Integer, String, Action) =
            Function(number, link) Sub()
                                       Dim page = Assert.Single(OpenPages())
                                       Assert.True(page.Visible)
                                       Assert.Equal("Dreisatz Inhalt Seite " & number, page.Text)
                                       Click(page, link)
                                       Assert.True(page.IsDisposed)
                                   End Sub
        ' The first step clicks Aufgabe1, which disables it and shows Eintrag1. The last step can
        ' then tell that the first page it returns to is in its starting state. Pages 1 to 4 are
        ' left through Label22 and page 5 through Label25.
        RunProgram(
            Sub() Click(OpenPages().Single(), "Aufgabe1"),
            leave(1, "Label22"), leave(2, "Label22"), leave(3, "Label22"), leave(4, "Label22"), leave(5, "Label25"),
            Sub()
                Dim page = Assert.Single(OpenPages())
                Assert.IsType(Of Dreisatz0)(page)
                Assert.True(page.Visible)
                Assert.True(page.Controls("Aufgabe1").Enabled)
                Assert.False(page.Controls("Eintrag1").Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorButtonStartsCalcExe()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim calc = IO.Path.Combine(folder, "calc.exe")
        Dim ran = IO.Path.Combine(folder, "ran")
        ' The file named calc.exe is a shell script that only creates the "ran" file, so the test
        ' can see whether it was started.
        IO.File.WriteAllText(calc, "#!/bin/sh" & vbLf & "touch '" & ran & "'" & vbLf)
        Process.Start("chmod", "+x " & calc).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Puts the temporary folder first on PATH, with the Unix ":" separator, so this script is
        ' found before any other calc.exe.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            Using page = ShowPage(GetType(Dreisatz0))
                Click(page, "Rechner")
            End Using
        Finally
            ' Restores PATH even if the click throws.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        ' The process runs on its own, so the test polls 50 times at 100 ms, about five seconds,
        ' before the final check.
        For wait = 1 To 50
            If IO.File.Exists(ran) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(IO.File.Exists(ran))
    End Sub
End Class
