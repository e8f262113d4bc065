''' <summary>Jobs 1 to 6, 8 and 9: from the start to the round board.</summary>
Public Class StartTests
    Public Sub StartShowsWelcomeScreen()
        ' Filled by the timer once the welcome form is visible, because Main blocks in its message
        ' loop until that form closes.
        Dim seen As String = Nothing
        Dim look As New Timer With {.Interval = 100}
        AddHandler look.Tick, Sub()
                                  Dim welcome = Forms.frmWelcome
                                  If Not welcome.Visible Then Return
                                  look.Stop()
                                  seen = welcome.Text & "|" & (welcome.PictureBox1.Image IsNot Nothing) & "|" & welcome.btnNewGame.Visible & "|" &
                                         welcome.btnLoadGame.Visible & "|" & welcome.FileToolStripMenuItem.Text & "|" & welcome.HelpToolStripMenuItem.Text
                                  ' Closing the welcome form lets Main return, so the test can
                                  ' carry on.
                                  welcome.Close()
                              End Sub
        look.Start()
        ' Runs the program's own start-up on this thread, the same way launching the program
        ' would.
        Otaku_Perfectsion.My.MyApplication.Main({})
        Expect("Welcome Screen | Otaku Perfection|True|True|True|File|Help", seen, "welcome screen")
        ' The welcome form was closed, so Forms.frmWelcome here is a new default instance.
        WithDialogs(AddressOf Forms.frmWelcome.AboutOtakuPerfectionToolStripMenuItem.PerformClick, Press("OK"))
        Expect("About Otaku Perfection.", dialogTitles.Single(), "About")
    End Sub

    Public Sub NewGameOpensEnterPlayers()
        Forms.frmWelcome.Show()
        ' The File menu's New Game item must act like the New Game button.
        Forms.frmWelcome.NewGameToolStripMenuItem.PerformClick()
        Expect(True, Forms.frmEnterPlayers.Visible, "players form shown")
        Expect(False, Forms.frmWelcome.Visible, "welcome hidden")
    End Sub

    Public Sub LoadGameFillsFirstFourNames()
        Forms.frmWelcome.Show()
        WithDialogs(AddressOf Forms.frmWelcome.btnLoadGame.PerformClick, Pick(Sample("players.txt")))
        Dim players = Forms.frmEnterPlayers
        ' The sample lists more names than four, but only the first four boxes are filled, leaving
        ' box 5 empty, hence the trailing space.
        Expect("Aiko Kenji Yumi Haruto ", players.txtPlayer1.Text & " " & players.txtPlayer2.Text & " " & players.txtPlayer3.Text & " " &
               players.txtPlayer4.Text & " " & players.txtPlayer5.Text, "names")
        Expect(True, players.Visible, "players form shown")
    End Sub

    Public Sub LoadGameCancelledChangesNothing()
        Forms.frmWelcome.Show()
        ' Cancelling the file dialog must leave the welcome form up and open no players form.
        WithDialogs(AddressOf Forms.frmWelcome.LoadGameDataToolStripMenuItem.PerformClick, Press("Cancel"))
        Expect(True, Forms.frmWelcome.Visible, "welcome still shown")
        Expect(False, Application.OpenForms.OfType(Of Otaku_Perfectsion.frmEnterPlayers).Any(), "players form opened")
    End Sub

    Public Sub OpeningThemeKeepsSixNamesThenEnterHost()
        EnterPlayers("Aiko", "Kenji", "Yumi", "Haruto", "Sora", "Rin")
        ' The six names typed in the six boxes are kept in order in the players array.
        Expect("Aiko Kenji Yumi Haruto Sora Rin", String.Join(" ", Forms.frmEnterPlayers.players.Take(6)), "names kept")
        Expect(True, Forms.frmOpeningTheme.Visible, "opening theme shown")
        Expect(False, Forms.frmEnterPlayers.Visible, "players form hidden")
        Forms.frmOpeningTheme.btnEnterHost.PerformClick()
        Expect(True, Forms.frmEnterHost.Visible, "host form shown")
        Expect(False, Forms.frmOpeningTheme.Visible, "opening theme hidden")
    End Sub

    Public Sub HostSampleStepByStep()
        EnterPlayers("Aiko", "Kenji", "Yumi", "Haruto", "Sora", "Rin")
        Forms.frmOpeningTheme.btnEnterHost.PerformClick()
        Dim host = Forms.frmEnterHost
        Dim steps As New List(Of String)
        ' Five presses step through the sample: show it, show the answer, colour the sample,
        ' colour the answer, then hide both, leaving the button reading Enter Players.
        For i As Integer = 1 To 5
            host.btnSampleAnswerEnterPlayers.PerformClick()
            steps.Add(host.txtSample.Visible & " " & host.txtAnswer.Visible & " " & (host.txtSample.BackColor = Color.Green) & " " &
                      (host.txtAnswer.BackColor = Color.Green) & " " & host.btnSampleAnswerEnterPlayers.Text)
        Next
        Expect("True False False False Show sample choice|True True False False Answer|True True True False Answer|" &
               "True True True True Hide|False False True True Enter Players", String.Join("|", steps), "steps")
        ' Both sample boxes must lie wholly inside the host form's client area.
        Expect(True, host.ClientRectangle.Contains(host.txtSample.Bounds) And host.ClientRectangle.Contains(host.txtAnswer.Bounds), "sample on the form")
        ' The sixth press moves on to the A block.
        host.btnSampleAnswerEnterPlayers.PerformClick()
        Expect(True, Forms.frmContestentsPart1.Visible, "A block shown")
        Expect(False, host.Visible, "host form hidden")
    End Sub

    Public Sub ABlockRevealsNamesOneByOneThenGameMenu()
        EnterPlayers("Aiko", "Kenji", "Yumi", "Haruto", "Sora", "Rin")
        Dim block = Forms.frmContestentsPart1
        block.Show()
        ' At first only the first name shows; labels not yet revealed still carry their designer
        ' text, such as Label2.
        Dim shown As New List(Of String) From {block.lblPlayer1.Text & " " & block.lblPlayer2.Text}
        For i As Integer = 1 To 3
            block.btnNextPlayer.PerformClick()
            shown.Add(block.lblPlayer1.Text & " " & block.lblPlayer2.Text & " " & block.lblPlayer3.Text & " " & block.lblPlayer4.Text & " " & block.GameMenuToolStripMenuItem.Visible)
        Next
        ' Each Next Player click reveals one more name, and the game menu appears only with the
        ' fourth.
        Expect("Aiko Label2|Aiko Kenji Label3 Label4 False|Aiko Kenji Yumi Label4 False|Aiko Kenji Yumi Haruto True", String.Join("|", shown), "reveals")
    End Sub

    Public Sub MoveToGameBoardReadsFourFilesThenJackpotPrize()
        ToABlock()
        Dim block = Forms.frmContestentsPart1
        ' The four dialogs are answered with the sample files.
        LoadGameFiles(block.MoveToGameBoardToolStripMenuItem, Sample(""))
        ' Round statements are read as 24 lines, each statement followed by its key; the final
        ' topics, final statements and final answers hold 12 lines each.
        Expect("24 12 12 12", block.statement.Length & " " & block.final.Length & " " & block.finalStatement.Length & " " & block.finalAnswers.Length, "lines read")
        Expect("Tokyo is the capital of Japan. Anime Anime is short for animation. True",
               block.statement(0) & " " & block.final(0) & " " & block.finalStatement(0) & " " & block.finalAnswers(0), "first lines")
        Expect(True, Forms.frmJackpotPrize.Visible, "jackpot prize shown")
        Expect(False, block.Visible, "A block hidden")
    End Sub

    Public Sub MoveToGameBoardCancelledStopsThere()
        ToABlock()
        Dim block = Forms.frmContestentsPart1
        ' The first file is picked and the second dialog cancelled, so the move stops and no
        ' jackpot prize form opens.
        WithDialogs(AddressOf block.MoveToGameBoardToolStripMenuItem.PerformClick, Pick(Sample("round_statements.txt")), Press("Cancel"))
        Expect(True, block.Visible, "A block still shown")
        Expect(False, Application.OpenForms.OfType(Of Otaku_Perfectsion.frmJackpotPrize).Any(), "jackpot prize opened")
    End Sub

    Public Sub JackpotPrizeFromGamesSinceWinner()
        ToABlock()
        LoadGameFiles(Forms.frmContestentsPart1.MoveToGameBoardToolStripMenuItem, Sample(""))
        Dim prize = Forms.frmJackpotPrize
        ' The rollover game number is typed into an input box, and its title must be the only
        ' dialog.
        WithDialogs(AddressOf prize.ShowJackpotPrizeToolStripMenuItem.PerformClick, Type("3"))
        Expect("Rollover Game Number", dialogTitles.Single(), "question")
        ' Three games since a winner, added to a base of 5, gives 8 thousand.
        Expect("8", prize.lblThousands.Text, "5 + 3 thousand")
        WithDialogs(AddressOf prize.ShowJackpotPrizeToolStripMenuItem.PerformClick, Type("three"))
        ' An entry that is not a number must leave the previous 8.
        Expect("8", prize.lblThousands.Text, "a non-number changes nothing")
        prize.GoToRoundBoardToolStripMenuItem.PerformClick()
        Expect(True, Forms.frmRoundBoard.Visible, "round board shown")
        Expect(False, prize.Visible, "jackpot prize hidden")
    End Sub
End Class
