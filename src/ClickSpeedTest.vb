''' <summary>
''' A click-speed test form: each click on btnClick adds to the count and starts Timer1. Each timer
''' tick moves one unit from dur to durR until dur reaches zero. The final tick then stops the
''' timer, blocks further clicks and shows clicks per second and per minute. Reset puts back the
''' length saved in durMEM and zeroes the other values.
''' </summary>
Public Class ClickSpeedTest
    Dim clicks As Integer
    Dim dur As Integer
    Dim durR As Integer
    Dim cps As Decimal
    Dim cpm As Decimal
    Dim durMEM As Integer

    Private Sub btnClick_Click(sender As Object, e As EventArgs) Handles btnClick.Click
        Try
            ' A non-numeric duration makes CInt throw, and the empty Catch then drops the click
            ' without any message.
            dur = CInt(txtDuration.Text)
            If dur <= 0 Then
                btnClick.Enabled = False
            Else
                ' The seconds left plus those passed: the chosen test length, kept for Reset.
                durMEM = dur + durR
                clicks += 1
                txtClicks.Text = clicks

                Timer1.Start()
                txtDuration.ReadOnly = True
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Timer1.Stop()
        btnClick.Enabled = True
        txtClicks.Text = "0"
        txtCpm.Text = ""
        txtCps.Text = ""
        ' The saved length is restored so the next run starts from the same value.
        txtDuration.Text = durMEM
        clicks = 0
        dur = durMEM
        durR = 0
        cps = 0
        cpm = 0
        txtDuration.ReadOnly = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If dur <= 0 Then

            Timer1.Stop()
            btnClick.Enabled = False

            ' durR is the number of ticks counted. For example, 30 clicks over 10 ticks gives a
            ' cps of 3 and a cpm of 180.
            cps = clicks / durR
            txtCps.Text = Math.Round(cps, 2)
            cpm = cps * 60
            txtCpm.Text = Math.Round(cpm, 2)

        Else
            ' durR grows while dur shrinks, so their sum stays equal to the chosen length.
            durR += 1
            dur -= 1
            txtDuration.Text = dur
        End If

    End Sub

    Private Sub ClickSpeedTest_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
