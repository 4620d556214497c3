''' <summary>
''' Counts clicks on one button in a shared field and shows the running total in the text box, while
''' the other button resets it to zero.
''' </summary>
Public Class ClickCounter

    Dim clicks As Integer

    Private Sub btnClick_Click(sender As Object, e As EventArgs) Handles btnClick.Click
        clicks += 1
        txtClicks.Text = clicks

    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        clicks = 0
        txtClicks.Text = clicks
    End Sub
End Class
