<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's pages as a user would: raises the controls' own events and closes the
''' message boxes that they open.
''' </summary>
Friend Module Pages
    ''' <summary>
    ''' Runs the program's own Main. Each step runs in a tick of the program's message loop, so
    ''' the program has to stay alive from one step to the next; then every page is closed and
    ''' Main has to return.
    ''' </summary>
    Friend Sub RunProgram(ParamArray steps As Action())
        Dim done As Integer = 0
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Try
                    steps(done)()
                    done += 1
                Catch ex As Exception
                    failure = ex
                End Try
                If failure Is Nothing AndAlso done < steps.Length Then timer.Start() Else CloseAll()
            End Sub
        timer.Start()
        GetType(Dreisatz0).Assembly.GetType("Dreisatz_neu.My.MyApplication").
            GetMethod("Main", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).
            Invoke(Nothing, {New String() {}})
        timer.Dispose()
        CloseAll()
        If failure IsNot Nothing Then Throw failure
        Assert.Equal(steps.Length, done)
    End Sub

    Friend Function OpenPages() As Form()
        Return Application.OpenForms.Cast(Of Form)().ToArray()
    End Function

    Friend Sub CloseAll()
        For Each page In OpenPages()
            page.Close()
        Next
    End Sub

    Friend Function ShowPage(pageType As Type) As Form
        Dim page = CType(Activator.CreateInstance(pageType), Form)
        page.Show()
        Return page
    End Function

    Friend Sub Click(page As Form, name As String)
        Raise(page.Controls(name), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Presses a key in a box and returns how many message boxes it opened.
    ''' </summary>
    Friend Function PressKey(box As Control, key As Char) As Integer
        Dim closed As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In OpenPages().Where(Function(form) form.Modal)
                    dialog.Close()
                    closed += 1
                Next
            End Sub
        timer.Start()
        Raise(box, "OnKeyPress", New KeyPressEventArgs(key))
        timer.Dispose()
        Return closed
    End Function

    Private Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub
End Module
