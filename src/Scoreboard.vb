Public Class Scoreboard
    ''' <summary>
    ''' The MEM pair keeps the last started duration for Reset. Scores live here, and the read-only
    ''' boxes only display them.
    ''' </summary>
    Dim minutes, seconds, minutesMEM, secondsMEM, t1Score, t2Score As Integer
    ''' <summary>
    ''' Runs once per second because the interval is 1000. The tick that shows 00 only exits, so the
    ''' lock comes one tick later.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'If the timer reaches the goal.

        If minutes = 0 And seconds = 0 Then

            ' Only Reset turns these back on.
            btnT1P.Enabled = False
            btnT1M.Enabled = False
            btnT2P.Enabled = False
            btnT2M.Enabled = False

            Timer1.Stop()

            Exit Sub
        End If

        'If there are seconds left.
        If seconds > 0 Then
            seconds -= 1

            'This part of the code will convert for example 9 seconds into 09 seconds. If seconds reaches "0",
            'then it won't show just "0" on the screen, but also "00".
            If seconds.ToString.Length = 1 Then
                txtSeconds.Text = "0" & seconds
            Else
                txtSeconds.Text = seconds
            End If

            Exit Sub
        End If

        'This part of the code will become active only if the seconds have reached 0. In that case,
        'it will subtract minutes by one, and then put the seconds on 59.
        minutes -= 1
        seconds = 59

        If seconds.ToString.Length = 1 Then
            txtSeconds.Text = "0" & seconds
        Else
            txtSeconds.Text = seconds
        End If

        If minutes.ToString.Length = 1 Then
            txtMinutes.Text = "0" & minutes
        Else
            txtMinutes.Text = minutes
        End If

    End Sub

    ''' <summary>
    ''' Start re-reads both boxes, so after Stop it resumes from the shown time, and the saved
    ''' values become that paused time rather than the first entry.
    ''' </summary>
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        ' If either box is not a whole number, CInt throws and the empty Catch leaves the timer
        ' stopped.
        Try

            'These must be integers so we can perform the mathematical calculations needed for the timer.
            minutes = CInt(txtMinutes.Text)

            seconds = CInt(txtSeconds.Text)

            'This is needed to save the basic user input, because when "minutes" and "seconds" reaches 0
            'there will be no way of retrieving the information that the user has given.
            minutesMEM = minutes
            secondsMEM = seconds

            'This part of the code will convert for example 9 seconds into 09 seconds. If seconds reaches "0",
            'then it won't show just "0" on the screen, but also "00".
            If seconds.ToString.Length = 1 Then
                txtSeconds.Text = "0" & seconds
            Else
                txtSeconds.Text = seconds
            End If

            If minutes.ToString.Length = 1 Then
                txtMinutes.Text = "0" & minutes
            Else
                txtMinutes.Text = minutes
            End If

            'If the seconds have three digits, they are capped to 60.

            If seconds.ToString.Length = 3 Then
                ' Only three-digit entries are capped; two-digit ones such as 75 count down as
                ' entered, and the box keeps the typed text until the first tick.
                seconds = 60
                secondsMEM = 60
            End If

            If minutes < 0 Or (seconds <= 0 And minutes <= 0) Then
                MessageBox.Show("Please choose the duration of the match!", "Error")
            Else
                Timer1.Start()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        Timer1.Stop()
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Timer1.Stop()
        btnT1P.Enabled = True
        btnT1M.Enabled = True
        btnT2P.Enabled = True
        btnT2M.Enabled = True

        If secondsMEM.ToString.Length = 1 Then
            txtSeconds.Text = "0" & secondsMEM
        Else
            txtSeconds.Text = secondsMEM
        End If

        If minutesMEM.ToString.Length = 1 Then
            txtMinutes.Text = "0" & minutesMEM
        Else
            txtMinutes.Text = minutesMEM
        End If

        ' Cleared after restoring the display, so a second Reset shows 00:00.
        minutesMEM = 0
        secondsMEM = 0

        minutes = 0
        seconds = 0

        txtT2S.Text = 0
        txtT1S.Text = 0

        t1Score = 0

        t2Score = 0

    End Sub

    Private Sub btnT1P_Click(sender As Object, e As EventArgs) Handles btnT1P.Click
        t1Score += 1
        txtT1S.Text = t1Score
    End Sub

    Private Sub btnT2P_Click(sender As Object, e As EventArgs) Handles btnT2P.Click
        t2Score += 1
        txtT2S.Text = t2Score

    End Sub

    Private Sub btnT1M_Click(sender As Object, e As EventArgs) Handles btnT1M.Click
        ' Scores never go below zero.
        If t1Score = 0 Then
            Exit Sub
        Else
            t1Score -= 1
            txtT1S.Text = t1Score
        End If

    End Sub

    Private Sub btnT2M_Click(sender As Object, e As EventArgs) Handles btnT2M.Click
        If t2Score = 0 Then
            Exit Sub
        Else
            t2Score -= 1
            txtT2S.Text = t2Score
        End If

    End Sub
End Class
