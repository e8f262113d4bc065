''' <summary>
''' Copies the six final-round topics, questions and answers out of frmFinalSelection when the form
''' loads and shows the topics on six labels; the transition menu item then plays music and hands
''' control to frmFinalBoard.
''' </summary>
Public Class frmFinalTopics
    ''' <summary>
    ''' Friend so other forms can read them; each array has seven slots, but only indexes 0 to 5 are
    ''' filled.
    ''' </summary>
    Friend final(6) As String, finalQuestions(6) As String, finalAnswers(6) As String


    Private Sub frmFinalTopics_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' frmFinalSelection's three arrays must be filled at indexes 0 to 5 before this form
        ' loads.
        For i = 0 To 5
            final(i) = frmFinalSelection.finalRoundTopics(i)
            finalQuestions(i) = frmFinalSelection.finalRound(i)
            finalAnswers(i) = frmFinalSelection.finalRoundAnswers(i)
        Next

        lblFinal1.Text = final(0)
        lblFinal2.Text = final(1)
        lblFinal3.Text = final(2)
        lblFinal4.Text = final(3)
        lblFinal5.Text = final(4)
        lblFinal6.Text = final(5)
    End Sub

    Private Sub RoundTransitionMusicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RoundTransitionMusicToolStripMenuItem.Click
        ' Background mode returns at once, so the music keeps playing while frmFinalBoard opens;
        ' hiding rather than closing keeps these arrays readable.
        My.Computer.Audio.Play(My.Resources.Transision_Music, AudioPlayMode.Background)
        frmFinalBoard.Show()
        Me.Hide()
    End Sub

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 MileFen Productions. All rights reserved. Check us out at: http://otakuperfection.example", "About Otaku Perfection.")
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without raising any form's closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
End Class
