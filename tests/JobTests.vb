' One test per job, through Form1 as the program joins it; run under a display (xvfb-run).
Public Class JobTests

    ' Job 1: the program as the README starts it, under mono, opens one more "Click test" window and keeps it.
    <Fact>
    Public Sub StartOpensTheClickTestWindow()
        ' The window count is taken first because the tests' own forms can already be on the
        ' display, so only the increase is checked.
        Dim before = ClickTestWindows()
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Howfastyoucanclick.exe") & """") With {.UseShellExecute = False})
        Try
            ' Polls once a second for up to 20 seconds and stops as soon as the count rises; if it
            ' never rises, the assertion below fails after that wait.
            For attempt = 1 To 20
                If ClickTestWindows() > before Then Exit For
                Threading.Thread.Sleep(1000)
            Next
            Assert.Equal(before + 1, ClickTestWindows())
            ' The extra two seconds before checking HasExited show that the program keeps running
            ' after opening its window.
            Threading.Thread.Sleep(2000)
            Assert.False(program.HasExited)
        Finally
            ' Killing in Finally means a failed assertion still leaves no stray mono process
            ' behind.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub RoundCountsStartAsFirstClickAndCountsDown()
        Using form As New Form1()
            form.Show()
            ' Before any click the form shows the start caption, 10 seconds left, zero clicks and
            ' a best result of zero.
            Assert.Equal({"START !", "10", "0", "0"}, {form.Button1.Text, form.Label2.Text, form.Label3.Text, form.Label6.Text})
            form.Button1.PerformClick()
            ' The first click both starts the timer and counts as click 1.
            Assert.True(form.Timer1.Enabled)
            Assert.Equal("1", form.Label3.Text)
            form.Button1.PerformClick()
            form.Button1.PerformClick()
            Assert.Equal("3", form.Label3.Text)
            ' Nine ticks count down from 10 to 1, so the round is still running and Button1 is
            ' still shown.
            Tick(form, 9)
            Assert.Equal("1", form.Label2.Text)
            Assert.True(form.Timer1.Enabled)
            Assert.True(form.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RoundEndStopsAndBestResultTakesOnlyABetterScore()
        Using form As New Form1()
            form.Show()
            ' Three clicks and then ten ticks run the countdown to zero, which ends the round with
            ' 3 as the best result.
            PlayRound(form, 3)
            Assert.Equal("0", form.Label2.Text)
            Assert.False(form.Timer1.Enabled)
            Assert.False(form.Button1.Visible)
            Assert.True(form.Button2.Visible)
            Assert.Equal("3", form.Label6.Text)
            form.Button2.PerformClick()
            ' A weaker round of 2 leaves the best result at 3.
            PlayRound(form, 2)
            Assert.Equal("3", form.Label6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReplayResetsTheRoundAndKeepsTheBestResult()
        Using form As New Form1()
            form.Show()
            PlayRound(form, 2)
            form.Button2.PerformClick()
            ' Replay restores the starting texts except the best result, which stays 2.
            Assert.Equal({"START !", "10", "0", "2"}, {form.Button1.Text, form.Label2.Text, form.Label3.Text, form.Label6.Text})
            Assert.True(form.Button1.Visible)
            Assert.False(form.Button2.Visible)
        End Using
    End Sub

    ' Windows of that title on the display, the tests' own forms among them.
    Private Shared Function ClickTestWindows() As Integer
        Dim xwininfo = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Counts the lines of the root window tree that contain the title in double quotes.
        Return xwininfo.StandardOutput.ReadToEnd().Split(ControlChars.Lf).Count(Function(line) line.Contains("""Click test"""))
    End Function

    Private Shared Sub PlayRound(form As Form1, clicks As Integer)
        For click = 1 To clicks
            form.Button1.PerformClick()
        Next
        ' Ten ticks are the full countdown from 10, so every call ends the round.
        Tick(form, 10)
    End Sub

    ' Raises the timer's Tick as its own countdown does, one second at a time.
    Private Shared Sub Tick(form As Form1, seconds As Integer)
        ' OnTick is a non-public instance method of Timer, so reflection is needed; calling it
        ' raises Tick at once instead of waiting on real seconds.
        Dim onTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For count = 1 To seconds
            onTick.Invoke(form.Timer1, {EventArgs.Empty})
        Next
    End Sub
End Class
