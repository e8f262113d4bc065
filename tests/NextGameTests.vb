''' <summary>Jobs 18 and 19: the B block's game after the first, and the game end.</summary>
Public Class NextGameTests
    ''' <summary>The B block's four game files, made here, keyed True and False in turn.</summary>
    Private Shared Function BBlockFiles() As String
        ' The folder is made under the current directory, which Runner sets to a fresh temporary
        ' folder.
        Dim folder = Directory.CreateDirectory("b-block").FullName
        Dim twelve = Enumerable.Range(1, 12)
        ' Each statement line is followed by its key line, so the file holds 24 lines, and odd
        ' statements are keyed True.
        File.WriteAllLines(Path.Combine(folder, "round_statements.txt"), twelve.SelectMany(Function(n) {"B statement " & n, CStr(n Mod 2 = 1)}))
        File.WriteAllLines(Path.Combine(folder, "final_topics.txt"), twelve.Select(Function(n) "B topic " & n))
        File.WriteAllLines(Path.Combine(folder, "final_statements.txt"), twelve.Select(Function(n) "B final statement " & n))
        ' CStr of a Boolean writes "True" or "False", the same form as the sample key lines.
        File.WriteAllLines(Path.Combine(folder, "final_answers.txt"), twelve.Select(Function(n) CStr(n Mod 2 = 1)))
        Return folder
    End Function

    ''' <summary>The first game played to its jackpot results, then Start Next Game.</summary>
    Private Shared Sub ToNextGame(takeOffer As Boolean)
        ToABlock()
        ToFinalBoard()
        If takeOffer Then Forms.frmFinalBoard.Subject1ToolStripMenuItem.PerformClick()
        Forms.frmFinalBoard.RoundTransitionMusicToolStripMenuItem.PerformClick()
        ' Go To Round Board on the jackpot results is the Start Next Game step.
        Forms.frmJackpotResults.GoToRoundBoardToolStripMenuItem.PerformClick()
    End Sub

    Public Sub NextGamePlaysTheBBlockOnFreshBoards()
        ' The first subject's offer is taken, so that subject plays no further part.
        ToNextGame(takeOffer:=True)
        Dim firstSubjects = Forms.frmContestentsPart1.subjects
        Dim block = Forms.frmContestentsPart2
        Dim names = {block.lblPlayer1.Text, block.lblPlayer2.Text, block.lblPlayer3.Text, block.lblPlayer4.Text}
        ' With the offer taken, the B block is the two remaining first-game subjects followed by
        ' the two unused players.
        Expect(firstSubjects(1) & " " & firstSubjects(2) & " Sora Rin", String.Join(" ", names), "subjects left and new players")
        PickPlayer(block.StartRandomGeneratorToolStripMenuItem)
        Expect(String.Join(" ", names.Where(Function(name) name <> block.lblSelectedPlayer.Text)), String.Join(" ", block.subjects), "B block's subjects")
        LoadGameFiles(block.MoveToGameBoardToolStripMenuItem, BBlockFiles())
        Expect(True, Forms.frmJackpotPrize.Visible, "jackpot prize shown")
        StartRound()
        Dim board = Forms.frmRoundBoard
        ' A new game starts from Round 1, the first B statement and a full 45.0 seconds, not from
        ' the first game's board.
        Expect("Round 1|B statement 1|45.0", board.lblRound.Text & "|" & board.txtStatementA.Text & "|" & board.lblSeconds.Text & "." & board.lblTenths.Text, "fresh round board")
        ToFinalTopics()
        Forms.frmFinalTopics.RoundTransitionMusicToolStripMenuItem.PerformClick()
        Dim final = Forms.frmFinalBoard
        ' Box 1 is ticked last, after six others, and topic 2 comes first, so the seventh tick is
        ' not kept; the offers are the B block's subjects.
        Expect("B topic 2|B final statement 2|" & String.Join("|", block.subjects), final.btnFinal1.Text & "|" & final.txtStatementA.Text & "|" &
               final.Subject1ToolStripMenuItem.Text & "|" & final.Subject2ToolStripMenuItem.Text & "|" & final.Subject3ToolStripMenuItem.Text, "second final")
    End Sub

    Public Sub GameEndWritesRolloverThatLoadGameReads()
        ToNextGame(takeOffer:=False)
        Dim block = Forms.frmContestentsPart2
        ' The second game is played with the generated B block files all the way to the final
        ' board.
        ToFinalBoard(block.StartRandomGeneratorToolStripMenuItem, block.MoveToGameBoardToolStripMenuItem, BBlockFiles())
        Forms.frmFinalBoard.RoundTransitionMusicToolStripMenuItem.PerformClick()
        Forms.frmJackpotResults.GameEndToolStripMenuItem.PerformClick()
        ' With no offer taken, the expected rollover is the unused player followed by the B
        ' block's three subjects.
        Dim left = {"Rin"}.Concat(block.subjects).ToArray()
        Expect(String.Join("|", left), String.Join("|", File.ReadAllLines("rollover.txt")), "rollover.txt")
        ' The default forms are let go, so the load below runs on a fresh welcome form, as a
        ' restarted program would.
        LetGoOfForms()
        Forms.frmWelcome.Show()
        WithDialogs(AddressOf Forms.frmWelcome.btnLoadGame.PerformClick, Pick(Path.GetFullPath("rollover.txt")))
        Dim players = Forms.frmEnterPlayers
        ' Loading the rollover file fills the first four player boxes in the same order as the
        ' file.
        Expect(String.Join("|", left), String.Join("|", players.txtPlayer1.Text, players.txtPlayer2.Text, players.txtPlayer3.Text, players.txtPlayer4.Text), "names loaded")
    End Sub

    ''' <summary>An offer taken in the first final leaves the B block no spare player, so the last subject takes that line.</summary>
    Public Sub GameEndAfterAnOfferWritesEachNameOnce()
        ToNextGame(takeOffer:=True)
        Dim block = Forms.frmContestentsPart2
        ToFinalBoard(block.StartRandomGeneratorToolStripMenuItem, block.MoveToGameBoardToolStripMenuItem, BBlockFiles())
        Forms.frmFinalBoard.RoundTransitionMusicToolStripMenuItem.PerformClick()
        Forms.frmJackpotResults.GameEndToolStripMenuItem.PerformClick()
        ' The fourth line is empty, and the third subject leads, followed by the first two.
        Expect(String.Join("|", block.subjects(2), block.subjects(0), block.subjects(1), ""), String.Join("|", File.ReadAllLines("rollover.txt")), "rollover.txt")
    End Sub
End Class
