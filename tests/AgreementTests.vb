''' <summary>
''' Tests the Agreement dialog in two ways. In-process tests show the form and use a timer tick
''' during ShowDialog to drive its controls, then check which DialogResult comes back and that
''' Accept depends on the check box. Two out-of-process runs start the built program under Mono, and
''' xdotool sends Esc to close it. Between those runs the test edits a user setting and then checks
''' that the value survives the second run's exit.
''' </summary>
Public Class AgreementTests

    ' Shows the dialog as the program does, lets press act on it once it is up, closes it if press left it open,
    ' and returns what ShowDialog returns.
    Private Shared Function ShowAndPress(press As Action(Of Form)) As DialogResult
        ' The 100 ms interval delays the first tick until ShowDialog is already running, so press
        ' acts on a form that is up.
        Using form As New CloseMonitor.Agreement(), timer As New Timer With {.Interval = 100}
            Dim pressed = False
            AddHandler timer.Tick, Sub()
                                       ' The first tick runs press and the second closes the form
                                       ' if it is still open, so ShowDialog returns and the test
                                       ' cannot hang.
                                       If pressed Then form.Close() Else press(form)
                                       pressed = True
                                   End Sub
            timer.Start()
            Return form.ShowDialog()
        End Using
    End Function

    Private Shared Function Find(form As Form, name As String) As Control
        ' Searches nested containers, and Single fails the test unless exactly one control has
        ' that name.
        Return form.Controls.Find(name, True).Single()
    End Function

    ' Starts CloseMonitor.exe under Mono as a user does, with its user settings under home, and presses Esc once its window shows.
    Private Shared Sub StartAndPressEsc(home As String)
        ' Quotes the assembly path so that a space in it does not split the argument.
        Dim start As New ProcessStartInfo("mono", """" & GetType(CloseMonitor.Agreement).Assembly.Location & """") With {.UseShellExecute = False}
        ' A fresh temporary home means each run of the test starts without an earlier user.config.
        start.EnvironmentVariables("XDG_DATA_HOME") = home
        Using program = Process.Start(start)
            ' With --sync, xdotool waits until a visible window titled exactly Agreement exists,
            ' then focuses it and sends Escape.
            Using xdotool = Process.Start("xdotool", "search --sync --onlyvisible --name ^Agreement$ windowfocus key Escape")
                Assert.True(Ended(xdotool), "the Agreement window did not show")
            End Using
            Assert.True(Ended(program), "the program did not end")
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

    Private Shared Function Ended(process As Process) As Boolean
        ' After 30 seconds the process is killed so it cannot outlive the test, and False becomes
        ' an assertion failure.
        If process.WaitForExit(30000) Then Return True
        process.Kill()
        Return False
    End Function

    <Fact>
    Public Sub StartOpensAgreementAndSavesUserSettingsAtExit()
        Dim home = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        StartAndPressEsc(home)
        ' The first run must have written exactly one user.config under home.
        Dim config = IO.Directory.GetFiles(home, "user.config", IO.SearchOption.AllDirectories).Single()
        Dim saved = XDocument.Load(config)
        ' Changes the saved value so the check below can tell whether the second run's save at
        ' exit kept it.
        saved...<setting>.Single(Function(s) s.@name = "FutureAgreementText").<value>.Value = "<h1>Terms</h1>"
        saved.Save(config)

        StartAndPressEsc(home)
        Dim text = XDocument.Load(config)...<setting>.Single(Function(s) s.@name = "FutureAgreementText").Value
        Assert.Equal("<h1>Terms</h1>", text)
        IO.Directory.Delete(home, True)
    End Sub

    <Fact>
    Public Sub AcceptStaysDisabledAndEnterDoesNotCloseUntilTheBoxIsTicked()
        Dim enabledAtStart, openAfterEnter, enabledWhenTicked As Boolean
        Dim result = ShowAndPress(Sub(form)
                                      Dim accept = Find(form, "OK_Button")
                                      enabledAtStart = accept.Enabled
                                      ' This stands in for Enter, and the form must stay visible
                                      ' while the box is unticked.
                                      form.AcceptButton.PerformClick()
                                      openAfterEnter = form.Visible
                                      CType(Find(form, "chk_accept"), CheckBox).Checked = True
                                      enabledWhenTicked = accept.Enabled
                                      form.CancelButton.PerformClick()
                                  End Sub)
        Assert.False(enabledAtStart)
        Assert.True(openAfterEnter)
        Assert.True(enabledWhenTicked)
        Assert.Equal(DialogResult.Abort, result)
    End Sub

    <Fact>
    Public Sub AcceptWhenTickedReturnsOK()
        Assert.Equal(DialogResult.OK, ShowAndPress(Sub(form)
                                                       CType(Find(form, "chk_accept"), CheckBox).Checked = True
                                                       CType(Find(form, "OK_Button"), Button).PerformClick()
                                                   End Sub))
    End Sub

    <Fact>
    Public Sub DeclineReturnsCancel()
        Assert.Equal(DialogResult.Cancel, ShowAndPress(Sub(form) CType(Find(form, "But_decline"), Button).PerformClick()))
    End Sub

    <Fact>
    Public Sub CancelAndEscReturnAbort()
        Assert.Equal(DialogResult.Abort, ShowAndPress(Sub(form) CType(Find(form, "Cancel_Button"), Button).PerformClick()))
        ' CancelButton is the button Esc triggers, so this line covers the key separately from the
        ' named button.
        Assert.Equal(DialogResult.Abort, ShowAndPress(Sub(form) form.CancelButton.PerformClick()))
    End Sub
End Class
