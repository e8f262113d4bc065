''' <summary>
''' Jobs 7 and 15 to 17: the pick, the final and the jackpot results. The final topics ticked are
''' keyed False, True, True, True, False, True.
''' </summary>
Public Class FinalTests
    ''' <summary>
    ''' Finds the six boxes named row plus A to F among the board's direct controls and joins their
    ''' colour names, with "-" for a hidden box; for example, row "txtAnswer" reads txtAnswerA to
    ''' txtAnswerF.
    ''' </summary>
    Private Shared Function Colours(board As Otaku_Perfectsion.frmFinalBoard, row As String) As String
        Return String.Join(" ", "ABCDEF".Select(Function(letter)
                                                     Dim box = board.Controls(row & letter)
                                                     Return If(box.Visible, box.BackColor.Name, "-")
                                                 End Function))
    End Function

    Public Sub PickStopsOnOnePlayerAndTheOthersBecomeSubjects()
        ToABlock()
        Dim block = Forms.frmContestentsPart1
        ' The generator is started, left to cycle for 600 ms and stopped, so exactly one
        ' contestant is selected.
        PickPlayer(block.StartRandomGeneratorToolStripMenuItem)
        Dim names = {"Aiko", "Kenji", "Yumi", "Haruto"}
        Expect(True, names.Contains(block.lblSelectedPlayer.Text), "a contestant picked")
        ' The three players not picked must become the subjects, in their seating order.
        Expect(String.Join(" ", names.Where(Function(name) name <> block.lblSelectedPlayer.Text)), String.Join(" ", block.subjects), "subjects")
        ' After one pick the menu item still reads Stop Random Generator but is disabled, so no
        ' second pick can be made.
        Expect("Stop Random Generator False", block.StartRandomGeneratorToolStripMenuItem.Text & " " & block.StartRandomGeneratorToolStripMenuItem.Enabled, "one pick only")
    End Sub

    Public Sub FinalTopicsMusicOpensFinalBoard()
        ToABlock()
        ToFinalBoard()
        Dim board = Forms.frmFinalBoard
        Expect("True False", board.Visible & " " & Forms.frmFinalTopics.Visible, "final board shown, topics hidden")
        ' These are the six sample topics kept by the seven ticks in TickTopics, in board order.
        Expect("Manga|Japanese Food|Music|Mecha|Light Novels|Tokusatsu", String.Join("|", board.btnFinal1.Text, board.btnFinal2.Text, board.btnFinal3.Text,
               board.btnFinal4.Text, board.btnFinal5.Text, board.btnFinal6.Text), "topics")
        Expect(String.Join("|", Forms.frmContestentsPart1.subjects), String.Join("|", board.Subject1ToolStripMenuItem.Text, board.Subject2ToolStripMenuItem.Text,
               board.Subject3ToolStripMenuItem.Text), "subjects offered")
        ' Before an offer is taken, neither the player label nor the Change Answers item may show.
        Expect(False, board.lblPlayer.Visible Or board.ChangeAnswersToolStripMenuItem.Visible, "no offer taken yet")
    End Sub

    Public Sub FinalPlayedWithOfferChangedAnswerLockInAndReveal()
        ToABlock()
        ToFinalBoard()
        Dim board = Forms.frmFinalBoard
        For Each topic In {board.btnFinal1, board.btnFinal2, board.btnFinal3, board.btnFinal4, board.btnFinal5, board.btnFinal6}
            topic.PerformClick()
        Next
        ' The team answers every statement True against the key False, True, True, True, False,
        ' True, so it is wrong at A and E.
        Answer(board, True, True, True, True, True, True)
        board.Subject2ToolStripMenuItem.PerformClick()
        ' Taking the second subject's offer shows the player label and Change Answers, and
        ' lblSubject reads "& " followed by that subject's name.
        Expect("True True & " & Forms.frmContestentsPart1.subjects(1), board.lblPlayer.Visible & " " & board.ChangeAnswersToolStripMenuItem.Visible & " " & board.lblSubject.Text, "offer taken")
        ' Changing answer A flips the subject's A from True to False before the answers are locked
        ' in.
        board.ChangeAnswerA.PerformClick()
        board.LockInAnswersForFinalTimeToolStripMenuItem.PerformClick()
        Expect("False True True True True True", String.Join(" ", "ABCDEF".Select(Function(letter) board.Controls("txtSubjectAnswer" & letter).Text)), "subject's answers")
        board.PlayMusicToStartRevelToolStripMenuItem.PerformClick()
        For Each statement In {board.StatementAToolStripMenuItem, board.StatementBToolStripMenuItem, board.StatementCToolStripMenuItem,
                               board.StatementDToolStripMenuItem, board.StatementEToolStripMenuItem, board.StatementFToolStripMenuItem}
            statement.PerformClick()
        Next
        ' Traced: the team's all-True row is wrong at A and E, giving Red there; the subject's
        ' row, False then five True, is wrong only at E.
        Expect("Red Green Green Green Red Green|Red Green Green Green Red Green|Green Green Green Green Red Green",
               Colours(board, "txtStatement") & "|" & Colours(board, "txtAnswer") & "|" & Colours(board, "txtSubjectAnswer"), "revealed")
    End Sub

    Public Sub RevealWithoutOfferColoursTheTeamAlone()
        ToABlock()
        ToFinalBoard()
        Dim board = Forms.frmFinalBoard
        board.btnFinal1.PerformClick()
        ' Against the key, team answer A (False) is right, giving Green, and D (False) is wrong,
        ' giving Red.
        Answer(board, False, True, True, False, False, True)
        board.LockInAnswersForFinalTimeToolStripMenuItem.PerformClick()
        board.PlayMusicToStartRevelToolStripMenuItem.PerformClick()
        board.StatementAToolStripMenuItem.PerformClick()
        board.StatementDToolStripMenuItem.PerformClick()
        ' Rows B, C, E and F stay unrevealed Blue, and with no offer taken the subject's row stays
        ' hidden.
        Expect("Green Blue Blue Red Blue Blue|- - - - - -", Colours(board, "txtAnswer") & "|" & Colours(board, "txtSubjectAnswer"), "revealed")
    End Sub

    Public Sub JackpotResultsWithAndWithoutWinner()
        ToABlock()
        ToFinalBoard()
        ' Round Transition Music on the final board opens the jackpot results and hides the board.
        Forms.frmFinalBoard.RoundTransitionMusicToolStripMenuItem.PerformClick()
        Dim results = Forms.frmJackpotResults
        Expect("True False", results.Visible & " " & Forms.frmFinalBoard.Visible, "results shown, final board hidden")
        ' The winner question is a message box answered Yes, and its title is the only dialog that
        ' opens.
        WithDialogs(AddressOf results.ShowJackpotPrizeToolStripMenuItem.PerformClick, Press("Yes"))
        Expect("Winner Results Calulation 5", dialogTitles.Single() & " " & results.lblThousands.Text, "winner")
        WithDialogs(AddressOf results.ShowJackpotPrizeToolStripMenuItem.PerformClick, Press("No"))
        ' A second press answered No is expected to leave 6, one more than the 5 shown for a
        ' winner.
        Expect("6", results.lblThousands.Text, "no winner: one more game")
    End Sub
End Class
