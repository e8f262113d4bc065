''' <summary>
''' Gathers player names into a shared array: on load it copies the first four names from
''' frmWelcome, hides that form, grows the array and, when a first name exists, fills four text
''' boxes. The button then reads six text boxes back into the array and hands control to
''' frmOpeningTheme.
''' </summary>
Public Class frmEnterPlayers

    Friend players(4) As String

    Private Sub frmEnterPlayers_Load(sender As Object, e As EventArgs) Handles Me.Load
        players(0) = frmWelcome.players(0)
        players(1) = frmWelcome.players(1)
        players(2) = frmWelcome.players(2)
        players(3) = frmWelcome.players(3)
        If frmWelcome.Visible = True Then frmWelcome.Hide()
        ' Preserve keeps the four copied names while growing the array to indices 0–6, so the
        ' button's write to players(5) stays in range.
        ReDim Preserve players(0 To 6)
        ' An empty first name is taken as no earlier entry, so the boxes stay blank.
        If players(0) <> "" Then
            txtPlayer1.Text = players(0)
            txtPlayer2.Text = players(1)
            txtPlayer3.Text = players(2)
            txtPlayer4.Text = players(3)
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without closing the forms first.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 Sample Studio Games. All rights reserved. Check us out at: http://www.gamestudio.example", "About Otaku Perfection.") 'Shows what will happen when someone clicks on the "help" menu
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click 'Displays the next form to call.
        players(0) = txtPlayer1.Text
        players(1) = txtPlayer2.Text
        players(2) = txtPlayer3.Text
        players(3) = txtPlayer4.Text
        players(4) = txtPlayer5.Text
        players(5) = txtPlayer6.Text
        frmOpeningTheme.Show()
        Me.Hide()
    End Sub

End Class
