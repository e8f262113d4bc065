''' <summary>
''' The host's way from screen to screen, clicked through the program's own forms and handlers.
''' </summary>
Module Steps
    Sub EnterPlayers(ParamArray names As String())
        Forms.frmWelcome.Show()
        Forms.frmWelcome.btnNewGame.PerformClick()
        Dim boxes = {Forms.frmEnterPlayers.txtPlayer1, Forms.frmEnterPlayers.txtPlayer2, Forms.frmEnterPlayers.txtPlayer3,
                     Forms.frmEnterPlayers.txtPlayer4, Forms.frmEnterPlayers.txtPlayer5, Forms.frmEnterPlayers.txtPlayer6}
        For i As Integer = 0 To names.Length - 1
            boxes(i).Text = names(i)
        Next
        Forms.frmEnterPlayers.Button1.PerformClick()
    End Sub

    ''' <summary>Six players, the theme and the host's sample, then the A block's names revealed.</summary>
    Sub ToABlock()
        EnterPlayers("Aiko", "Kenji", "Yumi", "Haruto", "Sora", "Rin")
        Forms.frmOpeningTheme.btnEnterHost.PerformClick()
        For i As Integer = 1 To 6
            Forms.frmEnterHost.btnSampleAnswerEnterPlayers.PerformClick()
        Next
        For i As Integer = 1 To 3
            Forms.frmContestentsPart1.btnNextPlayer.PerformClick()
        Next
    End Sub

    ''' <summary>Start, let the names cycle, stop.</summary>
    Sub PickPlayer(generator As ToolStripMenuItem)
        generator.PerformClick()
        Wait(600)
        generator.PerformClick()
    End Sub

    ''' <summary>Move to Game Board, answering its four file dialogs with the files in the folder.</summary>
    Sub LoadGameFiles(moveToGameBoard As ToolStripMenuItem, folder As String)
        WithDialogs(AddressOf moveToGameBoard.PerformClick,
                    Pick(Path.Combine(folder, "round_statements.txt")), Pick(Path.Combine(folder, "final_topics.txt")),
                    Pick(Path.Combine(folder, "final_statements.txt")), Pick(Path.Combine(folder, "final_answers.txt")))
    End Sub

    ''' <summary>From the jackpot prize: round 1 dealt and the timer started.</summary>
    Sub StartRound()
        Forms.frmJackpotPrize.GoToRoundBoardToolStripMenuItem.PerformClick()
        Forms.frmRoundBoard.RoundTransitionMusicToolStripMenuItem.PerformClick()
        Forms.frmRoundBoard.StartTimerToolStripMenuItem.PerformClick()
    End Sub

    Sub ToRoundBoard()
        ToABlock()
        PickPlayer(Forms.frmContestentsPart1.StartRandomGeneratorToolStripMenuItem)
        LoadGameFiles(Forms.frmContestentsPart1.MoveToGameBoardToolStripMenuItem, Sample(""))
        StartRound()
    End Sub

    ''' <summary>Clicks a board's True or False button for each answer in turn.</summary>
    Sub Answer(board As Form, ParamArray answers As Boolean())
        For Each isTrue In answers
            CType(board.Controls(If(isTrue, "btnTrue", "btnFalse")), Button).PerformClick()
        Next
    End Sub

    ''' <summary>Count, reveal rows A to D, and the click after D; then six topics and one more tick.</summary>
    Sub ToFinalTopics()
        ToFinalSelection()
        TickTopics()
    End Sub

    Sub ToFinalSelection()
        Answer(Forms.frmRoundBoard, True, True, True, True)
        For i As Integer = 1 To 6
            Forms.frmRoundBoard.btnCountChangeReveal.PerformClick()
        Next
    End Sub

    Sub TickTopics()
        Dim boxes = {Forms.frmFinalSelection.ckbFinal2, Forms.frmFinalSelection.ckbFinal4, Forms.frmFinalSelection.ckbFinal5,
                     Forms.frmFinalSelection.ckbFinal7, Forms.frmFinalSelection.ckbFinal9, Forms.frmFinalSelection.ckbFinal12,
                     Forms.frmFinalSelection.ckbFinal1}
        For Each box In boxes
            box.Checked = True
        Next
    End Sub

    ''' <summary>From the A block's names to the final board, with the samples.</summary>
    Sub ToFinalBoard()
        ToFinalBoard(Forms.frmContestentsPart1.StartRandomGeneratorToolStripMenuItem, Forms.frmContestentsPart1.MoveToGameBoardToolStripMenuItem, Sample(""))
    End Sub

    ''' <summary>From a block's names to the final board: the pick, the game files, a round and the topics.</summary>
    Sub ToFinalBoard(generator As ToolStripMenuItem, moveToGameBoard As ToolStripMenuItem, folder As String)
        PickPlayer(generator)
        LoadGameFiles(moveToGameBoard, folder)
        StartRound()
        ToFinalTopics()
        Forms.frmFinalTopics.RoundTransitionMusicToolStripMenuItem.PerformClick()
    End Sub
End Module
