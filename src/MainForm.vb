Public Class MainForm

    ' Each tool is its My.Forms default instance, so it keeps its state while another is shown.
    Private Sub ShowTool(tool As Form)
        tool.TopLevel = False
        pnlTool.Controls.Clear()
        pnlTool.Controls.Add(tool)
        tool.Show()
    End Sub

    Private Sub btnClickCounter_Click(sender As Object, e As EventArgs) Handles btnClickCounter.Click
        ShowTool(ClickCounter)
    End Sub

    Private Sub btnClickSpeedTest_Click(sender As Object, e As EventArgs) Handles btnClickSpeedTest.Click
        ShowTool(ClickSpeedTest)
    End Sub

    Private Sub btnScoreboard_Click(sender As Object, e As EventArgs) Handles btnScoreboard.Click
        ShowTool(Scoreboard)
    End Sub
End Class
