''' <summary>
''' A single button walks the host through a sample question in six click stages. It shows the
''' sample box, then the answer box, colours each green in turn, hides both, and finally opens the
''' player-entry form while hiding this one.
''' </summary>
Public Class frmEnterHost

    ''' <summary>
    ''' Click stage from 0 to 5. Each stage raises it by one except the last, so later clicks repeat
    ''' stage 5.
    ''' </summary>
    Dim count As Integer = 0
    Private Sub btnSampleAnswerEnterPlayers_Click(sender As Object, e As EventArgs) Handles btnSampleAnswerEnterPlayers.Click

        Select Case count
            Case 0
                txtSample.Visible = True
                count += 1
                btnSampleAnswerEnterPlayers.Text = "Show sample choice"
            Case 1
                txtAnswer.Visible = True
                count += 1
                btnSampleAnswerEnterPlayers.Text = "Answer"
            ' The button text is left as "Answer" here, so it takes two clicks: this one
            ' highlights the sample and the next highlights the answer.
            Case 2
                txtSample.BackColor = Color.Green
                txtSample.ForeColor = Color.White
                count += 1
            Case 3
                txtAnswer.BackColor = Color.Green
                txtAnswer.ForeColor = Color.White
                count += 1
                btnSampleAnswerEnterPlayers.Text = "Hide"
            Case 4
                txtSample.Visible = False
                txtAnswer.Visible = False
                count += 1
                btnSampleAnswerEnterPlayers.Text = "Enter Players"
            Case 5
                frmContestentsPart1.Show()
                Me.Hide()
        End Select
    End Sub



    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 MileFen Productions. All rights reserved. Check us out at: http://www.quizgame.example", "About Otaku Perfection.")
    End Sub

    ''' <summary>
    ''' End stops the program at once, without running the closing events of any open form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

End Class
