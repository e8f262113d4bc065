''' <summary>
''' Shows the jackpot in thousands: lblThousands holds the number, and the fixed ",000" labels after
''' it complete the figure.
''' </summary>
Public Class frmJackpotResults
    'Creating constants so I could modify them easier in the future
    Const STARTINGJACKPOTGAMENUMBER As Integer = 1
    Const STARTINGJACKPOT As Integer = 5000
    'Creating variable to increment with the budget
    Dim gameNumber As Integer = frmJackpotPrize.gameNumber
    'Creating array for the rollover category names
    Dim leftovers(4) As String

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        'Show message
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 MileFen Productions. All rights reserved. Check us out at: http://otakuperfection.example", "About Otaku Perfection.")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        'Exit the program
        End
    End Sub


    Private Sub ShowJackpotPrizeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowJackpotPrizeToolStripMenuItem.Click
        'Creating a variable for our budget
        Dim budget As Integer
        'Asking user if there was a winner
        Dim result = MessageBox.Show("Was there a winner?", "Winner Results Calulation", MessageBoxButtons.YesNo)
        'If no, add one gameNumber.
        If result = DialogResult.No Then
            ' Each game without a winner adds one game; a win resets the count to 0.
            gameNumber += 1
        Else
            'Else if yes, gameNumber equals nothing(0)
            gameNumber = 0
        End If
        'First game number ($5,000) does NOT count as a Jackpot
        If gameNumber > STARTINGJACKPOTGAMENUMBER - 1 Then
            'Create variable to use in calculation
            budget = 1000
            'If game number is 1 or more, add $1,000 per game number.
            'So, creating a subtotal to add to the budget.
            budget = budget * gameNumber
            'Replace the Label text with the format as described above.
            lblThousands.Text = (budget + STARTINGJACKPOT) / 1000
        Else
            ' With no games counted, the base prize of ¥5,000 is shown.
            lblThousands.Text = 5
        End If
    End Sub

    Private Sub GoToRoundBoardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoToRoundBoardToolStripMenuItem.Click
        frmContestentsPart2.Show()
        ' Hiding instead of closing keeps this form and its gameNumber count for the next game.
        Me.Hide()
    End Sub

    Private Sub GameEndToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GameEndToolStripMenuItem.Click
        'Disabling
        GameDetailsToolStripMenuItem.Enabled = False

        'Creating rollover category names
        leftovers(0) = frmContestentsPart2.leftovers
        leftovers(1) = frmFinalBoard.subjects(0)
        leftovers(2) = frmFinalBoard.subjects(1)
        leftovers(3) = frmFinalBoard.subjects(2)

        'Temporary Solution - an empty item takes the last one, whose line is then left empty
        If leftovers(0) = "" Then
            leftovers(0) = leftovers(3)
            leftovers(3) = ""
            ' ReDim Preserve to 3 keeps indexes 0-3, so four lines are written, as Load Game reads
            ' four. Only the first empty slot among 0-2 is filled from index 3.
            ReDim Preserve leftovers(3)
        ElseIf leftovers(1) = "" Then
            leftovers(1) = leftovers(3)
            leftovers(3) = ""
            ReDim Preserve leftovers(3)
        ElseIf leftovers(2) = "" Then
            leftovers(2) = leftovers(3)
            leftovers(3) = ""
            ReDim Preserve leftovers(3)
        Else
            'It's fine
            ReDim Preserve leftovers(3)
        End If

        'Write them down to another file
        Dim strWrite As New IO.StreamWriter("rollover.txt")
        ' StreamWriter replaces any existing rollover.txt in the working directory.
        For Each line As String In leftovers
            strWrite.WriteLine(line)
        Next
        ' Close flushes the text; without it the file can stay empty.
        strWrite.Close()
    End Sub
End Class
