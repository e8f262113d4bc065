Public Class frmJackpotPrize ' Form to show received Jackpot prize.

    ' Constants
    Private Const STARTINGJACKPOTGAMENUMBER As Integer = 1
    Private Const STARTINGJACKPOT As Integer = 5000 ' 5000 yen.

    ' Global Variables
    Friend gameNumber As Integer

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 Northwind Studio. All rights reserved. Check us out at: http://studio.example", "About Otaku Perfection.")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End ' Program terminator
    End Sub

    Private Sub ShowJackpotPrizeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowJackpotPrizeToolStripMenuItem.Click
        ' Set gamenumber to toolbar menu and show Jackpot Prize based on the "ADD by 1000 yen" rule.
        Dim gameInput As String = InputBox("How many games since we have a winner?", "Rollover Game Number", 0)
        ' A failed parse also resets gameNumber to 0, and the label keeps its last value. Cancel
        ' returns an empty string, which takes this path.
        If Not Integer.TryParse(gameInput, gameNumber) Then Exit Sub
        If gameNumber > 0 Then ' check if gamenumber is greater than zero ' Show Jackpot
            Dim jackpotAddOn As Integer

            ' Check added jackpot base on the current game number
            jackpotAddOn = (1000 * gameNumber)
            ' The label shows only the thousands before ",000". For example, 3 games gives (5000 +
            ' 3000) / 1000 = 8.
            lblThousands.Text = ((STARTINGJACKPOT + jackpotAddOn) / 1000)
        Else
            ' Zero or negative counts show the starting 5.
            lblThousands.Text = STARTINGJACKPOT / 1000 ' Show the starting Jackpot prize ' 5000 yen / 1000 = 5 
        End If
    End Sub

    Private Sub GoToRoundBoardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoToRoundBoardToolStripMenuItem.Click
        frmRoundBoard.Show()
        ' Hide keeps this form and its gameNumber for a later Show.
        Me.Hide()
    End Sub
End Class
