<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives each tool form as a user would, pressing buttons with PerformClick and advancing timers
''' by hand, then checks the text boxes and Enabled flags that result.
''' </summary>
Public Class ToolTests

    ' Raises the timer's Tick as its own clock would, so the form's Handles join runs Timer1_Tick.
    Private Shared Sub Tick(timer As Timer, Optional times As Integer = 1)
        ' OnTick is the Windows Forms Timer's protected method that raises Tick, so calling it by
        ' reflection runs the handler at once on the test thread and no test waits on real
        ' seconds.
        Dim onTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For i = 1 To times
            onTick.Invoke(timer, {EventArgs.Empty})
        Next
    End Sub

    <Fact>
    Public Sub ClickCounterCountsAndResets()
        Using form As New ClickCounter()
            ' PerformClick only raises Click on a button that can be selected, so each form is
            ' shown before its buttons are pressed.
            form.Show()
            form.btnClick.PerformClick()
            form.btnClick.PerformClick()
            Assert.Equal("2", form.txtClicks.Text)
            form.btnReset.PerformClick()
            Assert.Equal("0", form.txtClicks.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickSpeedTestMeasuresAndResets()
        Using form As New ClickSpeedTest()
            form.Show()
            ' The length is set before the first click, which the test expects to start the timed
            ' run.
            form.txtDuration.Text = "2"
            For i = 1 To 3
                form.btnClick.PerformClick()
            Next
            ' Three ticks outlast the two-second length, so the run is expected to be over by
            ' then.
            Tick(form.Timer1, 3)
            Assert.Equal("3", form.txtClicks.Text)
            ' Three clicks over two seconds give 3 / 2 = 1.5 per second, and 1.5 × 60 = 90 per
            ' minute.
            Assert.Equal(1.5D, CDec(form.txtCps.Text))
            Assert.Equal(90D, CDec(form.txtCpm.Text))
            Assert.False(form.btnClick.Enabled)
            Assert.False(form.Timer1.Enabled)

            form.btnReset.PerformClick()
            Assert.Equal("2", form.txtDuration.Text)
            Assert.Equal("0", form.txtClicks.Text)
            Assert.Equal("", form.txtCps.Text)
            Assert.Equal("", form.txtCpm.Text)
            Assert.True(form.btnClick.Enabled)

            ' Reset partway through a test brings back its length, not the seconds that passed.
            form.btnClick.PerformClick()
            Tick(form.Timer1)
            form.btnClick.PerformClick()
            form.btnReset.PerformClick()
            Assert.Equal("2", form.txtDuration.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickSpeedTestRejectsZeroNegativeAndNonNumericDurations()
        Using form As New ClickSpeedTest()
            form.Show()
            form.txtDuration.Text = "abc"
            form.btnClick.PerformClick()
            ' With a non-numeric length the click is not counted and no timer starts.
            Assert.Equal("0", form.txtClicks.Text)
            Assert.False(form.Timer1.Enabled)

            form.txtDuration.Text = "-3"
            form.btnClick.PerformClick()
            Assert.False(form.btnClick.Enabled)
            Assert.False(form.Timer1.Enabled)
            ' A negative length leaves the click button disabled, so reset is needed before the
            ' zero case can be tried.
            form.btnReset.PerformClick()

            form.txtDuration.Text = "0"
            form.btnClick.PerformClick()
            Assert.False(form.btnClick.Enabled)
            Assert.Equal("0", form.txtClicks.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ScoreboardCountsDownAndLocksAtTheEnd()
        Using form As New Scoreboard()
            form.Show()
            form.txtMinutes.Text = "1"
            form.txtSeconds.Text = "5"
            form.btnStart.PerformClick()
            ' Start shows both fields padded to two digits.
            Assert.Equal("01", form.txtMinutes.Text)
            Assert.Equal("05", form.txtSeconds.Text)
            Assert.True(form.Timer1.Enabled)

            ' From 01:05, five ticks reach 01:00, the next borrows a minute to give 00:59, and 59
            ' more reach 00:00.
            Tick(form.Timer1, 5)
            Assert.Equal("01:00", form.txtMinutes.Text & ":" & form.txtSeconds.Text)
            Tick(form.Timer1)
            Assert.Equal("00:59", form.txtMinutes.Text & ":" & form.txtSeconds.Text)
            Tick(form.Timer1, 59)
            Assert.Equal("00:00", form.txtMinutes.Text & ":" & form.txtSeconds.Text)
            ' At 00:00 the score buttons still work; only the tick after that stops the timer and
            ' locks them, so 65 seconds take 66 ticks.
            Assert.True(form.btnT1P.Enabled)

            Tick(form.Timer1)
            Assert.False(form.Timer1.Enabled)
            For Each button In {form.btnT1P, form.btnT1M, form.btnT2P, form.btnT2M}
                Assert.False(button.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ScoreboardScoresNeverGoBelowZeroAndResetRestoresTheMatch()
        Using form As New Scoreboard()
            form.Show()
            form.txtMinutes.Text = "0"
            form.txtSeconds.Text = "1"
            form.btnStart.PerformClick()
            form.btnT1P.PerformClick()
            form.btnT1P.PerformClick()
            form.btnT1M.PerformClick()
            form.btnT2P.PerformClick()
            form.btnT2M.PerformClick()
            form.btnT2M.PerformClick()
            ' Team one goes +1 +1 −1 = 1, while team two goes +1 −1 and then stays at 0 instead of
            ' dropping to −1.
            Assert.Equal("1", form.txtT1S.Text)
            Assert.Equal("0", form.txtT2S.Text)

            ' On a one-second clock, one tick reaches 00:00 and the second ends the match.
            Tick(form.Timer1, 2)
            Assert.False(form.btnT1P.Enabled)
            form.btnReset.PerformClick()
            ' Reset brings back the time entered at start, not what remains.
            Assert.Equal("00:01", form.txtMinutes.Text & ":" & form.txtSeconds.Text)
            Assert.Equal("0", form.txtT1S.Text)
            Assert.Equal("0", form.txtT2S.Text)
            For Each button In {form.btnT1P, form.btnT1M, form.btnT2P, form.btnT2M}
                Assert.True(button.Enabled)
            Next
            form.btnT1P.PerformClick()
            Assert.Equal("1", form.txtT1S.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ScoreboardLeavesTheTimerStoppedForANonNumericTime()
        Using form As New Scoreboard()
            form.Show()
            form.txtMinutes.Text = "x"
            form.txtSeconds.Text = "10"
            form.btnStart.PerformClick()
            Assert.False(form.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub MainFormShowsEachToolInItsPanel()
        Using form As New MainForm()
            form.Show()
            form.btnClickCounter.PerformClick()
            ' ShowTool clears the panel before adding, so it holds just the chosen tool.
            Dim counter = Assert.IsType(Of ClickCounter)(Assert.Single(form.pnlTool.Controls))
            Assert.True(counter.Visible)
            counter.btnClick.PerformClick()

            form.btnClickSpeedTest.PerformClick()
            Assert.True(Assert.IsType(Of ClickSpeedTest)(Assert.Single(form.pnlTool.Controls)).Visible)
            form.btnScoreboard.PerformClick()
            Assert.True(Assert.IsType(Of Scoreboard)(Assert.Single(form.pnlTool.Controls)).Visible)

            form.btnClickCounter.PerformClick()
            ' The counter comes back as the same instance, so the click made before switching away
            ' is still counted.
            Assert.Same(counter, Assert.Single(form.pnlTool.Controls))
            Assert.Equal("1", counter.txtClicks.Text)
        End Using
    End Sub
End Class
