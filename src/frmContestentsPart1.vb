''' <summary>
''' Shows the four contestants one click at a time, picks one of them at random with a timer, then
''' loads four text files before opening frmJackpotPrize. Names come from frmEnterPlayers: the first
''' four are the contestants and the next three go into secondPart. When the timer stops, the three
''' contestants who were not picked become subjects. The file dialogs open in a fixed order, because
''' each FileOk handler opens the next dialog. Cancelling any dialog raises no FileOk, so the chain
''' stops there and the form stays on screen.
''' </summary>
Public Class frmContestentsPart1
    ''' <summary>
    ''' Holds entries 4 to 6 of frmEnterPlayers.players, copied in Load.
    ''' </summary>
    Friend secondPart(2) As String
    ''' <summary>
    ''' These sizes are not limits: ReadAllLines replaces each array with one sized to the file's
    ''' line count.
    ''' </summary>
    Friend statement(12) As String
    Friend final(12) As String
    Friend finalStatement(12) As String
    Friend finalAnswers(12) As String
    ''' <summary>
    ''' Only slots 0 to 3 are filled; slot 4 stays Nothing and is left out of subjects by the index
    ''' &lt; 4 filter.
    ''' </summary>
    Dim players(4) As String
    Friend subjects(3) As String
    ''' <summary>
    ''' Counts clicks on btnNextPlayer to choose which label to reveal next.
    ''' </summary>
    Dim count As Integer = 0
    Dim selected As New Random
    ''' <summary>
    ''' Holds the label number, from 1 to 4, drawn on the most recent timer tick.
    ''' </summary>
    Dim player As Integer

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 Example Productions. All rights reserved. Check us out at: http://www.quizgame.example", "About Otaku Perfection.")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub frmContestentsPart1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Needs frmEnterPlayers.players to hold at least seven entries, or the second loop goes
        ' out of range.
        For index As Integer = 0 To 3
            players(index) = frmEnterPlayers.players(index)
        Next
        For index As Integer = 0 To 2
            secondPart(index) = frmEnterPlayers.players(index + 4)
        Next
        lblPlayer1.Text = players(0)
    End Sub

    Private Sub btnNextPlayer_Click(sender As Object, e As EventArgs) Handles btnNextPlayer.Click
        ' Case 2 leaves count unchanged, but it hides the button, so no later click can reach this
        ' Select.
        Select Case count
            Case 0
                lblPlayer2.Text = players(1)
                count = count + 1
            Case 1
                lblPlayer3.Text = players(2)
                count = count + 1
            Case 2
                lblPlayer4.Text = players(3)
                btnNextPlayer.Visible = False
                GameMenuToolStripMenuItem.Visible = True
        End Select
    End Sub

    Private Sub StartRandomGeneratorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartRandomGeneratorToolStripMenuItem.Click
        ' The same menu item starts and then stops the draw; stopping also disables it, so the
        ' pick is final.
        If timRandomClock.Enabled = False Then
            timRandomClock.Enabled = True
            My.Computer.Audio.Play(My.Resources.Random_Sound_Effeffect, AudioPlayMode.BackgroundLoop)
            StartRandomGeneratorToolStripMenuItem.Text = "Stop Random Generator"
        Else
            ' Stopping keeps whatever player the last tick drew. For example, if player = 2, index
            ' 1 is dropped and subjects = players(0), players(2), players(3).
            timRandomClock.Enabled = False
            StartRandomGeneratorToolStripMenuItem.Enabled = False
            ' The three contestants not picked, in label order, become the subjects.
            subjects = players.Where(Function(name, index) index < 4 AndAlso index <> player - 1).ToArray()
            My.Computer.Audio.Play(My.Resources.Random_Sound_Effeffect_selected, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub timRandomClock_Tick(sender As Object, e As EventArgs) Handles timRandomClock.Tick
        ' The upper bound of Next is exclusive, so this yields 1 to 4, matching the four labels.
        player = selected.Next(1, 5)
        Select Case player
            Case 1
                lblSelectedPlayer.Text = lblPlayer1.Text
            Case 2
                lblSelectedPlayer.Text = lblPlayer2.Text
            Case 3
                lblSelectedPlayer.Text = lblPlayer3.Text
            Case 4
                lblSelectedPlayer.Text = lblPlayer4.Text
        End Select
    End Sub

    Private Sub MoveToGameBoardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveToGameBoardToolStripMenuItem.Click
        roundGameData()
    End Sub

    Sub roundGameData()
        opnGameFile.Filter = "Text Files (*.txt)|*.txt"
        opnGameFile.ShowDialog()
    End Sub

    Private Sub opnGameFile_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles opnGameFile.FileOk
        ' Opening the stream and closing it right away leaves ReadAllLines to read the file by its
        ' name.
        opnGameFile.OpenFile().Close()
        statement = IO.File.ReadAllLines(opnGameFile.FileName)
        ' Load order: statement, final, finalStatement, finalAnswers.
        finalGameData()
    End Sub

    Sub finalGameData()
        opnFinalRoundFile.Filter = "Text Files (*.txt)|*.txt"
        opnFinalRoundFile.ShowDialog()
    End Sub

    Private Sub opnFinalRoundFile_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles opnFinalRoundFile.FileOk
        opnFinalRoundFile.OpenFile().Close()
        final = IO.File.ReadAllLines(opnFinalRoundFile.FileName)
        finalGameQuestions()
    End Sub

    Sub finalGameQuestions()
        opnFinalRoundQuestions.Filter = "Text Files (*.txt)|*.txt"
        opnFinalRoundQuestions.ShowDialog()
    End Sub

    Private Sub opnFinalRoundQuestions_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles opnFinalRoundQuestions.FileOk
        opnFinalRoundQuestions.OpenFile().Close()
        finalStatement = IO.File.ReadAllLines(opnFinalRoundQuestions.FileName)
        finalGameAnswers()
    End Sub

    Sub finalGameAnswers()
        opnFinalRoundAnswers.Filter = "Text Files (*.txt)|*.txt"
        opnFinalRoundAnswers.ShowDialog()
    End Sub

    Private Sub opnFinalRoundAnswers_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles opnFinalRoundAnswers.FileOk
        opnFinalRoundAnswers.OpenFile().Close()
        finalAnswers = IO.File.ReadAllLines(opnFinalRoundAnswers.FileName)
        ' Runs only after all four files have loaded; Hide keeps this form and its Friend arrays
        ' alive.
        frmJackpotPrize.Show()
        Me.Hide()
    End Sub
End Class
