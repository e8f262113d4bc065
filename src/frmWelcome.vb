' Starts a game from a welcome screen, either by opening the player-entry form or by loading
' player names from a text file; the menu items and buttons share the same handling. Loading shows
' an open dialog, and the players array is filled only in the FileOk handler, after which the
' player-entry form is shown.
Imports System.IO

Public Class frmWelcome
    ''' <summary>
    ''' Loading a file replaces this array, so its length then matches the file's line count rather
    ''' than five.
    ''' </summary>
    Friend players(4) As String

    Private Sub NewGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewGameToolStripMenuItem.Click
        frmEnterPlayers.Show()
        Me.Hide()
    End Sub
    Private Sub LoadGameDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadGameDataToolStripMenuItem.Click
        gameDataInport()
    End Sub

    ''' <summary>
    ''' End stops the whole process at once.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
    Private Sub btnNewGame_Click(sender As Object, e As EventArgs) Handles btnNewGame.Click
        frmEnterPlayers.Show()
        Me.Hide()
    End Sub

    Private Sub btnLoadGame_Click(sender As Object, e As EventArgs) Handles btnLoadGame.Click
        gameDataInport()
    End Sub
    Public Sub gameDataInport()

        opnLoadGame.Filter = "Text Files (*.txt)|*.txt"
        ' The result is ignored here; loading happens only if the dialog's FileOk event fires.
        opnLoadGame.ShowDialog()
    End Sub

    Private Sub openFile(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles opnLoadGame.FileOk
        opnLoadGame.OpenFile().Close()
        ' Each line of the chosen file becomes one element of players.
        players = File.ReadAllLines(opnLoadGame.FileName)
        frmEnterPlayers.Show()
    End Sub

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 Bluebird Studios. All rights reserved. Check us out at: http://www.gamestudio.example", "About Otaku Perfection.")
    End Sub
End Class
