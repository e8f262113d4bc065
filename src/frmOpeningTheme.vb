''' <summary>
''' Plays the embedded theme in the background when the form loads and waits for the host to move on
''' to the host entry form; its menu shows a fixed About box or ends the process.
''' </summary>
Public Class frmOpeningTheme

    Private Sub frmOpeningTheme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Played from a stream: Mono's player fails on a Byte() played in the background.
        My.Computer.Audio.Play(New IO.MemoryStream(My.Resources.Otkau_Perfectison_Theme), AudioPlayMode.Background)
    End Sub

    Private Sub btnEnterHost_Click(sender As Object, e As EventArgs) Handles btnEnterHost.Click
        frmEnterHost.Show()
        ' Hide keeps this default instance and its state for any later Show.
        Me.Hide()
    End Sub

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 MileFen Productions. All rights reserved. Check us out at: http://otakuperfection.example", "About Otaku Perfection.")
    End Sub

    ''' <summary>
    ''' End stops the process at once, without closing the forms or raising their closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
End Class
