Imports System.Math
Imports System.IO
Public Class frmContestentsPart2

    Friend statement(12) As String

    Friend final(12) As String

    Friend finalStatement(12) As String

    Friend finalAnswers(12) As String

    Dim players(3) As String

    Friend subjects(3) As String

    Friend leftovers As String

    Dim count As Integer

    Dim selected As New Random

    Dim player As Integer

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 Sample Studio Productions. All rights reserved. Check us out at: http://quizshow.example", "About Otaku Perfection.")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub frmContestentsPart2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Copy the first three subjects from frmFinalBoard into the array of players.
        For count = 0 To 2
            players(count) = frmFinalBoard.subjects(count)
            ' Keeps the copied subjects while widening the array to indexes 0 to 4.
            ReDim Preserve players(4)
        Next
        'If one of the first two players turns out to be empty, shift the later players down so the filled ones come first.
        If players(0) = "" Then
            players(0) = players(1)
            players(1) = players(2)
            players(2) = ""
        ElseIf players(1) = "" Then
            players(1) = players(2)
            players(2) = ""
        End If
        'If the third player turns out to be empty, fill the last two places with the competitors from the other form.
        If players(2) = "" Then
            For count = 0 To 1
                ' count + 2 writes indexes 2 and 3.
                players(count + 2) = frmContestentsPart1.secondPart(count)
            Next
        Else
            'If the third player is filled already, put the first competitor from the other form last and keep the second one as a leftover.
            players(3) = frmContestentsPart1.secondPart(0)
            leftovers = frmContestentsPart1.secondPart(1)
        End If
        lblPlayer1.Text = players(0)
        lblPlayer2.Text = players(1)
        lblPlayer3.Text = players(2)
        lblPlayer4.Text = players(3)
    End Sub

    Private Sub StartRandomGeneratorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartRandomGeneratorToolStripMenuItem.Click
        ' The first click starts the cycling and the second stops it on the name then shown.
        ' Disabling the item allows only one pick.
        If timRandomClock.Enabled = False Then
            timRandomClock.Enabled = True
            My.Computer.Audio.Play(My.Resources.Random_Sound_Effeffect, AudioPlayMode.BackgroundLoop)
            StartRandomGeneratorToolStripMenuItem.Text = "Stop Random Generator"
        Else
            timRandomClock.Enabled = False
            StartRandomGeneratorToolStripMenuItem.Enabled = False
            ' The three contestants not picked, in label order, become the subjects.
            subjects = players.Where(Function(name, index) index < 4 AndAlso index <> player - 1).ToArray()
            ' This replaces the looping sound, because a new Play stops the one already playing.
            My.Computer.Audio.Play(My.Resources.Random_Sound_Effeffect_selected, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub timRandomClock_Tick(sender As Object, e As EventArgs) Handles timRandomClock.Tick

        ' Next excludes its upper bound, so this yields 1 to 4, one value per player label.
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
        Call roundGameData()
    End Sub

    'Get the data for the main part of the game from a text file that should have been created before the game was loaded. 
    Public Sub roundGameData()
        opnGameFile.Filter = "Text Files (*.txt)|*.txt"
        opnGameFile.ShowDialog()
    End Sub

    Private Sub opnGameFile_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles opnGameFile.FileOk
        opnGameFile.OpenFile().Close()
        ' ReadAllLines replaces the array, so its length is the file's line count, not the
        ' declared 13.
        statement = File.ReadAllLines(opnGameFile.FileName)
        ' Each FileOk opens the next dialog. FileOk fires only on confirm, so cancelling any
        ' dialog ends the chain there.
        Call finalGameData()
    End Sub

    'Get the data for the last round of the game. Part 1 is for the contestents to pick a subject. 
    Public Sub finalGameData()
        opnFinalRoundFile.Filter = "Text Files (*.txt)|*.txt"
        opnFinalRoundFile.ShowDialog()
    End Sub

    Private Sub opnFinalRoundFile_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles opnFinalRoundFile.FileOk
        opnFinalRoundFile.OpenFile().Close()
        final = File.ReadAllLines(opnFinalRoundFile.FileName)
        Call finalGameQuestions()
    End Sub

    'Get the data for the last round of the game. Part 2 is for the database for getting the questions.
    Public Sub finalGameQuestions()
        opnFinalRoundQuestions.Filter = "Text Files (*.txt)|*.txt"
        opnFinalRoundQuestions.ShowDialog()
    End Sub

    Private Sub opnFinalRoundQuestions_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles opnFinalRoundQuestions.FileOk
        opnFinalRoundQuestions.OpenFile().Close()
        finalStatement = File.ReadAllLines(opnFinalRoundQuestions.FileName)
        Call finalGameAnswers()
    End Sub

    'Get the data for the last round of the game. Part 3 is for the answers to the questions.
    Public Sub finalGameAnswers()
        opnFinalRoundAnswers.Filter = "Text Files (*.txt)|*.txt"
        opnFinalRoundAnswers.ShowDialog()
    End Sub

    Private Sub opnFinalRoundAnswers_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles opnFinalRoundAnswers.FileOk
        opnFinalRoundAnswers.OpenFile().Close()
        finalAnswers = File.ReadAllLines(opnFinalRoundAnswers.FileName)
        ' The boards read the game's data from frmContestentsPart1, so this block's data goes there,
        ' and the first game's boards are let go so that the next Show makes them anew.
        frmContestentsPart1.statement = statement
        frmContestentsPart1.final = final
        frmContestentsPart1.finalStatement = finalStatement
        frmContestentsPart1.finalAnswers = finalAnswers
        frmContestentsPart1.subjects = subjects
        frmRoundBoard = Nothing
        frmFinalSelection = Nothing
        frmFinalTopics = Nothing
        frmFinalBoard = Nothing
        ' The prize screen opens only after all four files are read. Hide keeps this form and its
        ' Friend arrays alive.
        frmJackpotPrize.Show()
        Hide()
    End Sub
End Class
