''' <summary>
''' Checks how the Facechat main form behaves, both from outside and from inside the process. One
''' test starts the built executable under mono and drives it with xdotool keystrokes. The other
''' tests call OnUiThread, so each one runs on its own STA thread with fresh default form instances,
''' and they use WaitFor to pump messages until the form's timers react. Several tests stop
''' TitleTimer and set TitleLabel by hand, which pins how a title decides the window size and the
''' notifaction popup.
''' </summary>
Public Class FacechatTests

    ''' <summary>
    ''' Runs xdotool and returns its trimmed standard output, so an empty string means it printed
    ''' nothing, for example when a search found no window.
    ''' </summary>
    Private Shared Function Xdotool(arguments As String) As String
        Dim info As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool = Process.Start(info)
            ' The output is read before waiting for exit, because a child process can block on a
            ' full output pipe and never exit.
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    <Fact>
    Sub StartShowsFacechatAndFileExitEndsIt()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Facechat.exe")
        ' Quoting the path keeps a base directory that contains spaces as a single argument to
        ' mono.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Dim window = ""
                Assert.True(WaitFor(Function()
                                        ' The regex matches a window titled exactly Facechat,
                                        ' among visible windows of the launched process only; the
                                        ' search is retried for up to 20 seconds.
                                        window = Xdotool("search --onlyvisible --pid " & program.Id & " --name ^Facechat$")
                                        Return window <> ""
                                    End Function, 20000))
                ' A search can print several window ids, one per line; the first is activated, and
                ' --sync waits for focus so the keys below reach it.
                Xdotool("windowactivate --sync " & window.Split(ControlChars.Lf)(0))
                Xdotool("key alt+f")
                ' The pause gives the File menu time to open before the e key picks its item.
                Thread.Sleep(500)
                Xdotool("key e")
                Assert.True(program.WaitForExit(10000))
            Finally
                ' Killing a process still running here keeps a failed test from leaving the
                ' program open.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Sub TitleTimerCopiesTheDocumentTitleIntoTitleLabel()
        OnUiThread(Sub()
                       Program.Forms.Form1.Show()
                       ' The wait ends once the label no longer reads Label1, which shows the
                       ' timer has written the page title into it at least once.
                       Assert.True(WaitFor(Function() Program.Forms.Form1.TitleLabel.Text <> "Label1", 2000))
                       Assert.Equal(Program.Forms.Form1.WebBrowser1.DocumentTitle, Program.Forms.Form1.TitleLabel.Text)
                   End Sub)
    End Sub

    <Fact>
    Sub LoginTitleMakesTheWindowFillTheScreen()
        OnUiThread(Sub()
                       Dim main = Program.Forms.Form1
                       main.Show()
                       ' Stopping the timer keeps it from overwriting the title set by hand below.
                       main.TitleTimer.Stop()
                       Dim screen = Windows.Forms.Screen.FromControl(main).WorkingArea
                       Assert.True(main.Width < screen.Width)
                       main.TitleLabel.Text = "Facechat Login"
                       ' Integer division sets the height bound; with a working area 1040 pixels
                       ' high, the window must reach 936.
                       Assert.True(WaitFor(Function() main.Width >= screen.Width AndAlso main.Height >= screen.Height * 9 \ 10, 5000))
                   End Sub)
    End Sub

    <Fact>
    Sub NewTitleShowsThePopupWhichClosesItselfAfterFiveSeconds()
        OnUiThread(Sub()
                       Dim main = Program.Forms.Form1
                       main.Show()
                       main.TitleTimer.Stop()
                       main.TitleLabel.Text = "New message"
                       Assert.True(WaitFor(Function() Program.Forms.notifaction.Visible, 2000))
                       Dim popup = Program.Forms.notifaction
                       ' While the popup is shown, NotifactionTimer is expected to stay off.
                       Assert.False(main.NotifactionTimer.Enabled)
                       main.TitleLabel.Text = ""
                       Dim opened = Stopwatch.StartNew()
                       Assert.True(WaitFor(Function() main.NotifactionTimer.Enabled, 8000))
                       ' The timer comes back on 4 to 8 seconds after the title is cleared, and by
                       ' then the popup has already disposed itself.
                       Assert.InRange(opened.ElapsedMilliseconds, 4000, 8000)
                       Assert.True(popup.IsDisposed)
                   End Sub)
    End Sub

    <Fact>
    Sub TitleWithoutCapitalNewClosesThePopupAndShowsNone()
        OnUiThread(Sub()
                       Dim main = Program.Forms.Form1
                       main.Show()
                       main.TitleTimer.Stop()
                       main.TitleLabel.Text = "Chat"
                       Dim popup = Program.Forms.notifaction
                       popup.Show()
                       ' A title without New closes a popup that is already open within one
                       ' second.
                       Assert.True(WaitFor(Function() popup.IsDisposed, 1000))
                       main.TitleLabel.Text = "new message"
                       ' Lowercase new must not bring up a popup, and the timer stays running.
                       Assert.False(WaitFor(Function() Program.Forms.notifaction.Visible, 1000))
                       Assert.True(main.NotifactionTimer.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Sub ReciveMessageShowsThePopupAtOnce()
        OnUiThread(Sub()
                       Program.Forms.Form1.ReciveMessageToolStripMenuItem.PerformClick()
                       Assert.True(Program.Forms.notifaction.Visible)
                   End Sub)
    End Sub

    <Fact>
    Sub MinimizeToTrayHidesTheWindowAndShowFacechatBringsItBack()
        OnUiThread(Sub()
                       Dim main = Program.Forms.Form1
                       main.Show()
                       main.MinimizeToTrayToolStripMenuItem.PerformClick()
                       Assert.False(main.Visible)
                       ' Hiding to the tray leaves both timers running, so titles are still
                       ' watched.
                       Assert.True(main.TitleTimer.Enabled AndAlso main.NotifactionTimer.Enabled)
                       main.ShowFacechatToolStripMenuItem.PerformClick()
                       Assert.True(main.Visible)
                   End Sub)
    End Sub

    <Fact>
    Sub AboutOpensTheAboutWindow()
        OnUiThread(Sub()
                       Program.Forms.Form1.AboutToolStripMenuItem.PerformClick()
                       Assert.True(Program.Forms.about.Visible)
                   End Sub)
    End Sub

    <Fact>
    Sub GoodAndBadFeedbackOpenTheFeedbackWindow()
        OnUiThread(Sub()
                       Program.Forms.Form1.GoodFeedbackToolStripMenuItem.PerformClick()
                       Assert.True(Program.Forms.feedback.Visible)
                       ' Closing the window first means the next assertion sees a window opened by
                       ' the second item, not the one still showing from the first.
                       Program.Forms.feedback.Close()
                       Program.Forms.Form1.BadFeedbackToolStripMenuItem.PerformClick()
                       Assert.True(Program.Forms.feedback.Visible)
                   End Sub)
    End Sub
End Class
