''' <summary>
''' Jobs 10 to 14: the round board and the final selection. Round 1 of the samples is keyed True,
''' False, True, False.
''' </summary>
Public Class RoundTests
    ''' <summary>
    ''' Joins each box's colour name, with "-" for a hidden box, so unrevealed and hidden can be
    ''' told apart.
    ''' </summary>
    Private Shared Function Colours(ParamArray boxes As Control()) As String
        Return String.Join(" ", boxes.Select(Function(box) If(box.Visible, box.BackColor.Name, "-")))
    End Function

    ''' <summary>
    ''' Statements, team answers and subject answers, rows A to D, with the three groups joined by "
    ''' | ".
    ''' </summary>
    Private Shared Function Rows(board As Otaku_Perfectsion.frmRoundBoard) As String
        Return Colours(board.txtStatementA, board.txtStatementB, board.txtStatementC, board.txtStatementD) & " | " &
               Colours(board.txtAnswerA, board.txtAnswerB, board.txtAnswerC, board.txtAnswerD) & " | " &
               Colours(board.txtSubjectAnswerA, board.txtSubjectAnswerB, board.txtSubjectAnswerC, board.txtSubjectAnswerD)
    End Function

    Public Sub RoundDealsStatementsInTurnAndCountsDown()
        ToRoundBoard()
        Dim board = Forms.frmRoundBoard
        Expect("Round 1|Tokyo is the capital of Japan.|45.0", board.lblRound.Text & "|" & board.txtStatementA.Text & "|" & board.lblSeconds.Text & "." & board.lblTenths.Text, "round dealt")
        ' Waiting 1.3 s lets the round timer tick, so the seconds must be below 45.
        Wait(1300)
        Expect(True, CInt(board.lblSeconds.Text) < 45, "countdown running")
        Dim shown As New List(Of String)
        For Each isTrue In {True, False, True}
            Answer(board, isTrue)
            ' Records statements B to D after each answer, showing that a statement appears only
            ' once the one before it is answered.
            shown.Add(board.txtStatementB.Text & "/" & board.txtStatementC.Text & "/" & board.txtStatementD.Text)
        Next
        Expect("A haiku has four lines.//|A haiku has four lines./Manga is read from right to left./|" &
               "A haiku has four lines./Manga is read from right to left./Mount Fuji is in Hokkaido.", String.Join("|", shown), "statements in turn")
        Answer(board, False)
        Expect("True False True False", String.Join(" ", board.txtAnswerA.Text, board.txtAnswerB.Text, board.txtAnswerC.Text, board.txtAnswerD.Text), "answers")
        ' After the fourth answer the timer stops, the True button hides and the Count button
        ' shows.
        Expect("False False True", board.timSeconds.Enabled & " " & board.btnTrue.Visible & " " & board.btnCountChangeReveal.Visible, "timer stopped, Count shown")
        board.RoundTransitionMusicToolStripMenuItem.PerformClick()
        board.StartTimerToolStripMenuItem.PerformClick()
        ' Round 2 deals its first statement and starts again from 45.0 seconds.
        Expect("Sushi always contains raw fish.|45.0", board.txtStatementA.Text & "|" & board.lblSeconds.Text & "." & board.lblTenths.Text, "round 2 counts down from the start")
    End Sub

    Public Sub CountShowsNumberRight()
        ToRoundBoard()
        Dim board = Forms.frmRoundBoard
        ' All True against the key True, False, True, False gives two right.
        Answer(board, True, True, True, True)
        board.btnCountChangeReveal.PerformClick()
        ' A count short of four shows in Red, and the button turns to Change.
        Expect("2 True Red Change", board.lblCorrect.Text & " " & board.lblCorrect.Visible & " " & board.lblCorrect.BackColor.Name & " " & board.btnCountChangeReveal.Text, "count")
    End Sub

    Public Sub SubjectsChoiceFlipsAfterPerfection()
        ToRoundBoard()
        Dim board = Forms.frmRoundBoard
        ' This matches the key exactly, so four are right.
        Answer(board, True, False, True, False)
        board.btnCountChangeReveal.PerformClick()
        ' Perfection shows Green and turns the button to Reveal.
        Expect("4 Green Reveal", board.lblCorrect.Text & " " & board.lblCorrect.BackColor.Name & " " & board.btnCountChangeReveal.Text, "perfection")
        board.btnCountChangeReveal.PerformClick()
        ' Pressing Reveal after perfection offers the four subject choice buttons, and the button
        ' turns back to Change.
        Expect("True True True True Change", String.Join(" ", board.btnSubjectChoice1.Visible, board.btnSubjectChoice2.Visible,
               board.btnSubjectChoice3.Visible, board.btnSubjectChoice4.Visible, board.btnCountChangeReveal.Text), "choice buttons")
        board.btnSubjectChoice2.PerformClick()
        ' Choosing row B shows the subject's answer as True, the opposite of the team's False, and
        ' hides that choice button.
        Expect("True True False", board.txtSubjectAnswerB.Visible & " " & board.txtSubjectAnswerB.Text & " " & board.btnSubjectChoice2.Visible, "row B flipped")
        For i As Integer = 1 To 4
            board.btnCountChangeReveal.PerformClick()
        Next
        ' After four presses the team's row is all Green, and the only subject answer shown is B,
        ' where True against the key False gives Red.
        Expect("Green Red Green Red | Green Green Green Green | - Red - -", Rows(board), "revealed")
        ' The press after row D opens the final selection.
        board.btnCountChangeReveal.PerformClick()
        Expect(True, Forms.frmFinalSelection.Visible, "final selection shown")
    End Sub

    Public Sub NoneRightGivesSubjectsTheOppositeThenReveals()
        ToRoundBoard()
        Dim board = Forms.frmRoundBoard
        ' This is the exact opposite of the key, so none are right.
        Answer(board, False, True, False, True)
        board.btnCountChangeReveal.PerformClick()
        ' With none right, the subjects get the opposite of every team answer, here True, False,
        ' True, False.
        Expect("0 Red Change True False True False", String.Join(" ", board.lblCorrect.Text, board.lblCorrect.BackColor.Name, board.btnCountChangeReveal.Text,
               board.txtSubjectAnswerA.Text, board.txtSubjectAnswerB.Text, board.txtSubjectAnswerC.Text, board.txtSubjectAnswerD.Text), "subjects' answers")
        Expect(False, board.btnSubjectChoice2.Visible, "row B's choice button over its answer")
        board.btnCountChangeReveal.PerformClick()
        ' The first press reveals only row A; unrevealed statements and answers stay Blue while
        ' unrevealed subject answers keep the Window colour.
        Expect("Green Blue Blue Blue | Red Blue Blue Blue | Green Window Window Window", Rows(board), "row A first")
        ' Four presses reveal rows B to D and then open the final selection.
        For i As Integer = 1 To 4
            board.btnCountChangeReveal.PerformClick()
        Next
        ' Every team answer is wrong and every subject answer right, so the rows are all Red and
        ' all Green.
        Expect("Green Red Green Red | Red Red Red Red | Green Green Green Green", Rows(board), "revealed")
        Expect(True, Forms.frmFinalSelection.Visible, "final selection shown")
    End Sub

    Public Sub RevealColoursRowsByTheKeyThenFinalSelection()
        ToRoundBoard()
        Dim board = Forms.frmRoundBoard
        Answer(board, True, True, True, True)
        board.btnCountChangeReveal.PerformClick()
        Dim revealed As New List(Of String)
        For i As Integer = 1 To 4
            board.btnCountChangeReveal.PerformClick()
            revealed.Add(Rows(board))
        Next
        ' Each press reveals one row, colouring the statement and the team's answer Green or Red
        ' against the key, while later rows stay Blue.
        Expect("Green Blue Blue Blue | Green Blue Blue Blue | - - - -|Green Red Blue Blue | Green Red Blue Blue | - - - -|" &
               "Green Red Green Blue | Green Red Green Blue | - - - -|Green Red Green Red | Green Red Green Red | - - - -", String.Join("|", revealed), "rows")
        ' After row D the final selection must not be open yet; it opens only on the next press.
        Expect(False, Application.OpenForms.OfType(Of Otaku_Perfectsion.frmFinalSelection).Any(), "final selection before the last click")
        board.btnCountChangeReveal.PerformClick()
        Expect(True, Forms.frmFinalSelection.Visible, "final selection shown")
    End Sub

    Public Sub SixFinalTopicsKept()
        ToRoundBoard()
        ToFinalSelection()
        ' A box ticked and then unticked must not count towards the six topics.
        Forms.frmFinalSelection.ckbFinal3.Checked = True
        Forms.frmFinalSelection.ckbFinal3.Checked = False
        TickTopics()
        Dim topics = Forms.frmFinalTopics
        Expect(True, topics.Visible, "final topics shown")
        Expect(False, Forms.frmRoundBoard.Visible Or Forms.frmFinalSelection.Visible, "boards hidden")
        Expect("Manga|Japanese Food|Music|Mecha|Light Novels|Tokusatsu", String.Join("|", topics.lblFinal1.Text, topics.lblFinal2.Text,
               topics.lblFinal3.Text, topics.lblFinal4.Text, topics.lblFinal5.Text, topics.lblFinal6.Text), "topics")
        ' Each kept topic carries its statement and key, so index 0 is Manga's False and index 5
        ' is Tokusatsu's True.
        Expect("Manga magazines are printed in full colour. False|Tokusatsu means special filming. True",
               topics.finalQuestions(0) & " " & topics.finalAnswers(0) & "|" & topics.finalQuestions(5) & " " & topics.finalAnswers(5), "statements and answers kept")
    End Sub
End Class
