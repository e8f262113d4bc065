''' <summary>
''' Runs one true-or-false round board. On load it takes 24 alternating statement and answer strings
''' from the contestants form and splits them into twelve statements and twelve keys; the round
''' transition menu item then copies four of each into game and key. Start Timer shows the first
''' statement and starts a countdown, and the True and False buttons fill playerAnswer one row at a
''' time while revealing the next statement. A single multi-purpose button then scores playerAnswer
''' against key, lets the subject flip answers through four choice buttons, and reveals each row's
''' colours one click at a time. The shared fields question, correct, change, index and round carry
''' state between these handlers, and game is filled only by the round transition item, so that item
''' has to run before Start Timer has anything to show.
''' </summary>
Public Class frmRoundBoard
    ''' <summary>
    ''' Raised by one on each round transition click and used to choose which four statements are
    ''' loaded. Only 1 to 3 load anything, and only round 1 opens the final selection form at the
    ''' end of the reveal.
    ''' </summary>
    Friend round As Integer = 0
    ''' <summary>
    ''' question is the row (1 to 4) the next True or False click fills, and stays 0 until Start
    ''' Timer. correct is the score from the latest Count. change starts at 4 and is set only here,
    ''' so it carries across rounds; it drops by the score at Reveal and by one for each subject
    ''' choice. index is the next row the reveal branch colours.
    ''' </summary>
    Private question As Integer = 0, correct As Integer = 0, change As Integer = 4, index As Integer = 0
    ''' <summary>
    ''' Holds the 24 strings copied on load, in indices 0 to 23: even indices are statements and odd
    ''' indices are their answers.
    ''' </summary>
    Private statement(24) As String
    ''' <summary>
    ''' pool and answer each use indices 0 to 11, and pool(k) pairs with answer(k).
    ''' </summary>
    Private pool(12) As String
    Private answer(12) As String
    ''' <summary>
    ''' game, key, playerAnswer and subjectsAnswer all use indices 0 to 3 for rows A to D of the
    ''' current round.
    ''' </summary>
    Private game(4) As String
    Private key(4) As String
    Private playerAnswer(4) As String
    Private subjectsAnswer(4) As String

    Private Sub frmRoundBoard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The contestants form's statement array must have at least 24 entries, or this loop
        ' throws IndexOutOfRangeException.
        For i As Integer = 0 To 23
            statement(i) = frmContestentsPart1.statement(i)
        Next
        ' Statements sit at even indices. i / 2 gives a Double, but it is exact for even i, so i =
        ' 22 goes to pool(11); the i = 0 branch gives the same result as the general one.
        For i As Integer = 0 To 23 Step 2
            If i = 0 Then
                pool(0) = statement(i)
            Else
                pool(i / 2) = statement(i)
            End If
        Next
        ' Answers sit at odd indices. Integer division maps i = 1 to 0, i = 3 to 1 and i = 23 to
        ' 11, so the answer at 2k+1 lands beside its statement from 2k.
        For i As Integer = 1 To 23 Step 2
            If i = 1 Then
                answer(0) = statement(i)
            Else
                answer(i \ 2) = statement(i)
            End If
        Next
    End Sub
    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 Sample Studios. All rights reserved. Check us out at: http://quizshow.example", "About Otaku Perfection.")
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Starts a 45.0 second countdown and shows row A. Setting question to 1 makes the next True or
    ''' False click record row A. The integers assigned to the labels are converted to the text "45"
    ''' and "0".
    ''' </summary>
    Private Sub StartTimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTimerToolStripMenuItem.Click
        lblSeconds.Text = 45
        lblTenths.Text = 0
        timTenths.Enabled = True
        timSeconds.Enabled = True
        txtStatementA.BackColor = Color.Blue
        txtStatementA.Text = game(0)
        txtStatementA.ForeColor = Color.White
        btnTrue.Visible = True
        btnFalse.Visible = True
        question = 1
    End Sub
    ''' <summary>
    ''' Round r copies pool and answer indices 4(r-1) to 4(r-1)+3, so round 2 loads indices 4 to 7.
    ''' A fourth or later click matches no case and leaves game, key and the round label as they
    ''' were.
    ''' </summary>
    Private Sub RoundTransitionMusicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoundTransitionMusicToolStripMenuItem.Click
        round = round + 1
        Select Case round
            Case 1
                game(0) = pool(0)
                key(0) = answer(0)
                game(1) = pool(1)
                key(1) = answer(1)
                game(2) = pool(2)
                key(2) = answer(2)
                game(3) = pool(3)
                key(3) = answer(3)
                lblRound.Text = "Round 1"
            Case 2
                game(0) = pool(4)
                key(0) = answer(4)
                game(1) = pool(5)
                key(1) = answer(5)
                game(2) = pool(6)
                key(2) = answer(6)
                game(3) = pool(7)
                key(3) = answer(7)
                lblRound.Text = "Round 2"
            Case 3
                game(0) = pool(8)
                key(0) = answer(8)
                game(1) = pool(9)
                key(1) = answer(9)
                game(2) = pool(10)
                key(2) = answer(10)
                game(3) = pool(11)
                key(3) = answer(11)
                lblRound.Text = "Round 3"
        End Select
    End Sub

    ''' <summary>
    ''' Each click records the answer for the current row and shows the next statement. Any question
    ''' value other than 1, 2 or 3 is treated as row D. Row D also stops both timers, hides the
    ''' buttons and shows the Count button, so question never goes past 4.
    ''' </summary>
    Private Sub btnTrue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrue.Click
        If question = 1 Then
            txtAnswerA.Visible = True
            txtAnswerA.BackColor = Color.Blue
            txtAnswerA.Text = "True"
            txtAnswerA.ForeColor = Color.White
            ' The answer is stored as the box text, so Count compares the exact strings "True" or
            ' "False" against key.
            playerAnswer(0) = txtAnswerA.Text
            txtStatementB.BackColor = Color.Blue
            txtStatementB.Text = game(1)
            txtStatementB.ForeColor = Color.White
            ' Advancing question here is what sends the next click to row B.
            question = question + 1
        ElseIf question = 2 Then
            txtAnswerB.Visible = True
            txtAnswerB.BackColor = Color.Blue
            txtAnswerB.Text = "True"
            txtAnswerB.ForeColor = Color.White
            playerAnswer(1) = txtAnswerB.Text
            txtStatementC.BackColor = Color.Blue
            txtStatementC.Text = game(2)
            txtStatementC.ForeColor = Color.White
            question = question + 1
        ElseIf question = 3 Then
            txtAnswerC.Visible = True
            txtAnswerC.BackColor = Color.Blue
            txtAnswerC.Text = "True"
            txtAnswerC.ForeColor = Color.White
            playerAnswer(2) = txtAnswerC.Text
            txtStatementD.BackColor = Color.Blue
            txtStatementD.Text = game(3)
            txtStatementD.ForeColor = Color.White
            question = question + 1
        Else
            txtAnswerD.Visible = True
            txtAnswerD.BackColor = Color.Blue
            txtAnswerD.Text = "True"
            txtAnswerD.ForeColor = Color.White
            playerAnswer(3) = txtAnswerD.Text
            ' Stopping both timers freezes the displayed time at the moment row D is answered.
            timTenths.Enabled = False
            timSeconds.Enabled = False
            btnTrue.Visible = False
            btnFalse.Visible = False
            btnCountChangeReveal.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Mirrors btnTrue_Click row for row, storing "False" instead; any question value other than 1,
    ''' 2 or 3 again falls to row D.
    ''' </summary>
    Private Sub btnFalse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFalse.Click
        If question = 1 Then
            txtAnswerA.Visible = True
            txtAnswerA.BackColor = Color.Blue
            txtAnswerA.Text = "False"
            txtAnswerA.ForeColor = Color.White
            playerAnswer(0) = txtAnswerA.Text
            txtStatementB.BackColor = Color.Blue
            txtStatementB.Text = game(1)
            txtStatementB.ForeColor = Color.White
            question = question + 1
        ElseIf question = 2 Then
            txtAnswerB.Visible = True
            txtAnswerB.BackColor = Color.Blue
            txtAnswerB.Text = "False"
            txtAnswerB.ForeColor = Color.White
            playerAnswer(1) = txtAnswerB.Text
            txtStatementC.BackColor = Color.Blue
            txtStatementC.Text = game(2)
            txtStatementC.ForeColor = Color.White
            question = question + 1
        ElseIf question = 3 Then
            txtAnswerC.Visible = True
            txtAnswerC.BackColor = Color.Blue
            txtAnswerC.Text = "False"
            txtAnswerC.ForeColor = Color.White
            playerAnswer(2) = txtAnswerC.Text
            txtStatementD.BackColor = Color.Blue
            txtStatementD.Text = game(3)
            txtStatementD.ForeColor = Color.White
            question = question + 1
        Else
            txtAnswerD.Visible = True
            txtAnswerD.BackColor = Color.Blue
            txtAnswerD.Text = "False"
            txtAnswerD.ForeColor = Color.White
            playerAnswer(3) = txtAnswerD.Text
            timTenths.Enabled = False
            timSeconds.Enabled = False
            btnTrue.Visible = False
            btnFalse.Visible = False
            btnCountChangeReveal.Visible = True
        End If
    End Sub
    Private Sub timTenths_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timTenths.Tick
        ' The label text is compared and subtracted as a number by implicit conversion. At 0
        ' tenths it either stops, when seconds also read 0, or wraps to 9; seconds are not
        ' decremented here, since timSeconds does that on its own tick. With Start Timer's 45 and
        ' 0, the first tick shows 9 tenths beside 45 seconds.
        If lblTenths.Text = 0 Then
            If lblSeconds.Text = 0 Then
                timTenths.Enabled = False
            Else
                lblTenths.Text = 9
            End If
        Else
            lblTenths.Text = lblTenths.Text - 1
        End If
    End Sub

    Private Sub timSeconds_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSeconds.Tick
        ' Counts down from 45, which Start Timer sets.
        If lblSeconds.Text = 0 Then
            ' The seconds timer stops itself at 0; the tenths timer stops once both labels read 0.
            timSeconds.Enabled = False
        Else
            lblSeconds.Text = lblSeconds.Text - 1
        End If
    End Sub

    ''' <summary>
    ''' One button drives the scoring flow, keyed on its own text. "Count" scores the answers and
    ''' then sets the text to "Reveal" when all four are correct, or "Change" when none to three are
    ''' correct. "Reveal" shows the subjects' choice buttons and sets the text to "Change". Any text
    ''' other than Count or Reveal falls to the final branch.
    ''' </summary>
    Private Sub btnCountChangeReveal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountChangeReveal.Click
        If btnCountChangeReveal.Text = "Count" Then
            lblCorrect.Visible = True
            ' WaitToComplete blocks the form until the sound ends, so the scoring below waits for
            ' it.
            My.Computer.Audio.Play(My.Resources.Show_answer_number, AudioPlayMode.WaitToComplete)
            ' timDelay only counts ticks and changes nothing else on the form.
            timDelay.Enabled = True
            correct = 0
            For i As Integer = 0 To 3
                ' The comparison is an exact string match per row, so a key not spelled the same
                ' as the button text never counts as correct.
                If playerAnswer(i) = key(i) Then
                    My.Computer.Audio.Play(My.Resources.correct_answer_in_round, AudioPlayMode.Background)
                    ' correct starts from 0 at each Count, and Reveal subtracts it from change.
                    correct = correct + 1
                End If
            Next
            lblCorrect.Text = correct
            ' Exactly 4 leads to Reveal. Exactly 0 fills the subject answers at once and goes
            ' straight to Change. One to three also goes to Change, so in that case Reveal is
            ' skipped and the choice buttons stay hidden. For example, 3 correct shows 3 on a red
            ' label, and the next click reveals a row.
            If correct = 4 Then
                My.Computer.Audio.Play(My.Resources.Perfection_sound_in_round, AudioPlayMode.WaitToComplete)
                lblCorrect.BackColor = Color.Green
                btnCountChangeReveal.Text = "Reveal"
            Else
                If correct = 0 Then
                    My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                    lblCorrect.BackColor = Color.Red
                    txtSubjectAnswerA.Visible = True
                    txtSubjectAnswerB.Visible = True
                    txtSubjectAnswerC.Visible = True
                    txtSubjectAnswerD.Visible = True
                    ' With no correct answers, each subject answer is set to the opposite of the
                    ' player's. index runs through the rows here and is set back to 0 after, so
                    ' the final branch starts from row A.
                    For i As Integer = 0 To 3
                        index = i
                        ' Any player answer other than exactly "True" gets "True" as the subject
                        ' answer.
                        If playerAnswer(i) = "True" Then
                            subjectsAnswer(i) = "False"
                            Select Case index
                                Case 0
                                    txtSubjectAnswerA.Text = subjectsAnswer(0)
                                Case 1
                                    txtSubjectAnswerB.Text = subjectsAnswer(1)
                                Case 2
                                    txtSubjectAnswerC.Text = subjectsAnswer(2)
                                Case 3
                                    txtSubjectAnswerD.Text = subjectsAnswer(3)
                            End Select
                        Else
                            subjectsAnswer(i) = "True"
                            Select Case index
                                Case 0
                                    txtSubjectAnswerA.Text = subjectsAnswer(0)
                                Case 1
                                    txtSubjectAnswerB.Text = subjectsAnswer(1)
                                Case 2
                                    txtSubjectAnswerC.Text = subjectsAnswer(2)
                                Case 3
                                    txtSubjectAnswerD.Text = subjectsAnswer(3)
                            End Select
                        End If
                    Next
                    index = 0
                    btnCountChangeReveal.Text = "Change"
                Else
                    My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                    lblCorrect.BackColor = Color.Red
                    btnCountChangeReveal.Text = "Change"
                End If
            End If
        ElseIf btnCountChangeReveal.Text = "Reveal" Then
            lblCorrect.Visible = False
            ' When Count reached this branch, correct is 4, so change drops by 4; from the
            ' starting value of 4 it becomes 0.
            change = change - correct
            btnSubjectChoice1.Visible = True
            btnSubjectChoice2.Visible = True
            btnSubjectChoice3.Visible = True
            btnSubjectChoice4.Visible = True
            ' The next click goes to the reveal branch, which starts from whatever row index
            ' holds. index is set back to 0 only in the zero-correct case.
            btnCountChangeReveal.Text = "Change"
        Else
            ' Colours the row chosen by index, then moves index on, so each click reveals the next
            ' row. The statement box turns green when key(index) is "True" and red otherwise. Each
            ' answer box turns green when it matches key(index) and red when it does not.
            Select Case index
                Case 0
                    If key(index) = "True" Then
                        txtStatementA.BackColor = Color.Green
                        If playerAnswer(index) = key(index) Then
                            txtAnswerA.BackColor = Color.Green
                        Else
                            txtAnswerA.BackColor = Color.Red
                        End If
                        ' Subject boxes that were never made visible are skipped, so rows the
                        ' subject did not answer stay uncoloured.
                        If txtSubjectAnswerA.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerA.BackColor = Color.Green
                            Else
                                ' In row A, a wrong subject answer always plays the sound.
                                My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                                txtSubjectAnswerA.BackColor = Color.Red
                            End If
                        End If
                    Else
                        txtStatementA.BackColor = Color.Red
                        If playerAnswer(index) = key(index) Then
                            txtAnswerA.BackColor = Color.Green
                        Else
                            txtAnswerA.BackColor = Color.Red
                        End If
                        If txtSubjectAnswerA.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerA.BackColor = Color.Green
                            Else
                                My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                                txtSubjectAnswerA.BackColor = Color.Red
                            End If
                        End If
                    End If
                Case 1
                    If key(index) = "True" Then
                        txtStatementB.BackColor = Color.Green
                        If playerAnswer(index) = key(index) Then
                            txtAnswerB.BackColor = Color.Green
                        Else
                            txtAnswerB.BackColor = Color.Red
                        End If
                        If txtSubjectAnswerB.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerB.BackColor = Color.Green
                            Else
                                ' In row B, the sound plays only if row A's subject box is not
                                ' already red, so two wrong rows in a row give one sound.
                                If txtSubjectAnswerA.BackColor <> Color.Red Then
                                    My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                                End If
                                txtSubjectAnswerB.BackColor = Color.Red
                            End If
                        End If
                    Else
                        txtStatementB.BackColor = Color.Red
                        If playerAnswer(index) = key(index) Then
                            txtAnswerB.BackColor = Color.Green
                        Else
                            txtAnswerB.BackColor = Color.Red
                        End If
                        If txtSubjectAnswerB.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerB.BackColor = Color.Green
                            Else
                                If txtSubjectAnswerA.BackColor <> Color.Red Then
                                    My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                                End If
                                txtSubjectAnswerB.BackColor = Color.Red
                            End If
                        End If
                    End If
                Case 2
                    If key(index) = "True" Then
                        txtStatementC.BackColor = Color.Green
                        If playerAnswer(index) = key(index) Then
                            txtAnswerC.BackColor = Color.Green
                        Else
                            txtAnswerC.BackColor = Color.Red
                        End If
                        If txtSubjectAnswerC.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerC.BackColor = Color.Green
                            Else
                                ' In row C, the sound plays unless rows A and B are both red.
                                If txtSubjectAnswerA.BackColor <> Color.Red Or txtSubjectAnswerB.BackColor <> Color.Red Then
                                    My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                                End If
                                txtSubjectAnswerC.BackColor = Color.Red
                            End If
                        End If
                    Else
                        txtStatementC.BackColor = Color.Red
                        If playerAnswer(index) = key(index) Then
                            txtAnswerC.BackColor = Color.Green
                        Else
                            txtAnswerC.BackColor = Color.Red
                        End If
                        If txtSubjectAnswerC.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerC.BackColor = Color.Green
                            Else
                                If txtSubjectAnswerA.BackColor <> Color.Red Or txtSubjectAnswerB.BackColor <> Color.Red Then
                                    My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.WaitToComplete)
                                End If
                                txtSubjectAnswerC.BackColor = Color.Red
                            End If
                        End If
                    End If
                Case 3
                    If key(index) = "True" Then
                        txtStatementD.BackColor = Color.Green
                        If playerAnswer(index) = key(index) Then
                            txtAnswerD.BackColor = Color.Green
                        Else
                            txtAnswerD.BackColor = Color.Red
                        End If
                        If txtSubjectAnswerD.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerD.BackColor = Color.Green
                            Else
                                ' Row D colours a wrong subject answer without playing any sound.
                                txtSubjectAnswerD.BackColor = Color.Red
                            End If
                        End If
                    Else
                        txtStatementD.BackColor = Color.Red
                        If playerAnswer(index) = key(index) Then
                            txtAnswerD.BackColor = Color.Green
                        Else
                            txtAnswerD.BackColor = Color.Red
                        End If
                        If txtSubjectAnswerD.Visible = True Then
                            If subjectsAnswer(index) = key(index) Then
                                txtSubjectAnswerD.BackColor = Color.Green
                            Else
                                txtSubjectAnswerD.BackColor = Color.Red
                            End If
                        End If
                    End If
                ' The fifth reveal click opens the final selection form, but only in round 1.
                ' Later clicks match no case and only raise index.
                Case 4
                    If round = 1 Then
                        frmFinalSelection.Show()
                    End If
            End Select
            ' index rises after every click in this branch, including clicks that match no case.
            index = index + 1
        End If
    End Sub

    Private Sub timDelay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timDelay.Tick
        ' Being Static, i keeps its value across ticks and across Count clicks. It is never set
        ' back, so once it reaches 50, each later enable stops on its first tick.
        Static i As Integer = 0
        If i = 50 Then
            timDelay.Enabled = False
        Else
            i = i + 1
        End If
    End Sub
    ''' <summary>
    ''' The subject takes the opposite of the player's row A answer, read from the answer box text.
    ''' </summary>
    Private Sub btnSubjectChoice1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubjectChoice1.Click
        If txtAnswerA.Text = "True" Then
            txtSubjectAnswerA.Text = "False"
        Else
            txtSubjectAnswerA.Text = "True"
        End If
        subjectsAnswer(0) = txtSubjectAnswerA.Text
        txtSubjectAnswerA.BackColor = Color.Blue
        txtSubjectAnswerA.ForeColor = Color.White
        txtSubjectAnswerA.Visible = True
        ' Hiding the button limits row A to one choice; the other buttons' visibility marks the
        ' rows still open.
        btnSubjectChoice1.Visible = False
        change = change - 1
        ' The open rows are filled only when change lands exactly on 0 after this decrement. For
        ' example, change at 1 becomes 0, and each row whose choice button is still visible copies
        ' the player's answer, so the subject agrees there.
        If change = 0 Then
            If btnSubjectChoice2.Visible = True Then
                txtSubjectAnswerB.Text = txtAnswerB.Text
                subjectsAnswer(1) = txtSubjectAnswerB.Text
                txtSubjectAnswerB.BackColor = Color.Blue
                txtSubjectAnswerB.ForeColor = Color.White
                txtSubjectAnswerB.Visible = True
            End If
            If btnSubjectChoice3.Visible = True Then
                txtSubjectAnswerC.Text = txtAnswerC.Text
                subjectsAnswer(2) = txtSubjectAnswerC.Text
                txtSubjectAnswerC.BackColor = Color.Blue
                txtSubjectAnswerC.ForeColor = Color.White
                txtSubjectAnswerC.Visible = True
            End If
            If btnSubjectChoice4.Visible = True Then
                txtSubjectAnswerD.Text = txtAnswerD.Text
                subjectsAnswer(3) = txtSubjectAnswerD.Text
                txtSubjectAnswerD.BackColor = Color.Blue
                txtSubjectAnswerD.ForeColor = Color.White
                txtSubjectAnswerD.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same as btnSubjectChoice1_Click for row B; when change reaches exactly 0, open rows A, C and
    ''' D copy the player's answers.
    ''' </summary>
    Private Sub btnSubjectChoice2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubjectChoice2.Click
        If txtAnswerB.Text = "True" Then
            txtSubjectAnswerB.Text = "False"
        Else
            txtSubjectAnswerB.Text = "True"
        End If
        subjectsAnswer(1) = txtSubjectAnswerB.Text
        txtSubjectAnswerB.BackColor = Color.Blue
        txtSubjectAnswerB.ForeColor = Color.White
        txtSubjectAnswerB.Visible = True
        btnSubjectChoice2.Visible = False
        change = change - 1
        If change = 0 Then
            If btnSubjectChoice1.Visible = True Then
                txtSubjectAnswerA.Text = txtAnswerA.Text
                subjectsAnswer(0) = txtSubjectAnswerA.Text
                txtSubjectAnswerA.BackColor = Color.Blue
                txtSubjectAnswerA.ForeColor = Color.White
                txtSubjectAnswerA.Visible = True
            End If
            If btnSubjectChoice3.Visible = True Then
                txtSubjectAnswerC.Text = txtAnswerC.Text
                subjectsAnswer(2) = txtSubjectAnswerC.Text
                txtSubjectAnswerC.BackColor = Color.Blue
                txtSubjectAnswerC.ForeColor = Color.White
                txtSubjectAnswerC.Visible = True
            End If
            If btnSubjectChoice4.Visible = True Then
                txtSubjectAnswerD.Text = txtAnswerD.Text
                subjectsAnswer(3) = txtSubjectAnswerD.Text
                txtSubjectAnswerD.BackColor = Color.Blue
                txtSubjectAnswerD.ForeColor = Color.White
                txtSubjectAnswerD.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same as btnSubjectChoice1_Click for row C; when change reaches exactly 0, open rows A, B and
    ''' D copy the player's answers.
    ''' </summary>
    Private Sub btnSubjectChoice3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubjectChoice3.Click
        If txtAnswerC.Text = "True" Then
            txtSubjectAnswerC.Text = "False"
        Else
            txtSubjectAnswerC.Text = "True"
        End If
        subjectsAnswer(2) = txtSubjectAnswerC.Text
        txtSubjectAnswerC.BackColor = Color.Blue
        txtSubjectAnswerC.ForeColor = Color.White
        txtSubjectAnswerC.Visible = True
        btnSubjectChoice3.Visible = False
        change = change - 1
        If change = 0 Then
            If btnSubjectChoice1.Visible = True Then
                txtSubjectAnswerA.Text = txtAnswerA.Text
                subjectsAnswer(0) = txtSubjectAnswerA.Text
                txtSubjectAnswerA.BackColor = Color.Blue
                txtSubjectAnswerA.ForeColor = Color.White
                txtSubjectAnswerA.Visible = True
            End If
            If btnSubjectChoice2.Visible = True Then
                txtSubjectAnswerB.Text = txtAnswerB.Text
                subjectsAnswer(1) = txtSubjectAnswerB.Text
                txtSubjectAnswerB.BackColor = Color.Blue
                txtSubjectAnswerB.ForeColor = Color.White
                txtSubjectAnswerB.Visible = True
            End If
            If btnSubjectChoice4.Visible = True Then
                txtSubjectAnswerD.Text = txtAnswerD.Text
                subjectsAnswer(3) = txtSubjectAnswerD.Text
                txtSubjectAnswerD.BackColor = Color.Blue
                txtSubjectAnswerD.ForeColor = Color.White
                txtSubjectAnswerD.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same as btnSubjectChoice1_Click for row D; when change reaches exactly 0, open rows A, B and
    ''' C copy the player's answers.
    ''' </summary>
    Private Sub btnSubjectChoice4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubjectChoice4.Click
        If txtAnswerD.Text = "True" Then
            txtSubjectAnswerD.Text = "False"
        Else
            txtSubjectAnswerD.Text = "True"
        End If
        subjectsAnswer(3) = txtSubjectAnswerD.Text
        txtSubjectAnswerD.BackColor = Color.Blue
        txtSubjectAnswerD.ForeColor = Color.White
        txtSubjectAnswerD.Visible = True
        btnSubjectChoice4.Visible = False
        change = change - 1
        If change = 0 Then
            If btnSubjectChoice1.Visible = True Then
                txtSubjectAnswerA.Text = txtAnswerA.Text
                subjectsAnswer(0) = txtSubjectAnswerA.Text
                txtSubjectAnswerA.BackColor = Color.Blue
                txtSubjectAnswerA.ForeColor = Color.White
                txtSubjectAnswerA.Visible = True
            End If
            If btnSubjectChoice2.Visible = True Then
                txtSubjectAnswerB.Text = txtAnswerB.Text
                subjectsAnswer(1) = txtSubjectAnswerB.Text
                txtSubjectAnswerB.BackColor = Color.Blue
                txtSubjectAnswerB.ForeColor = Color.White
                txtSubjectAnswerB.Visible = True
            End If
            If btnSubjectChoice3.Visible = True Then
                txtSubjectAnswerC.Text = txtAnswerC.Text
                subjectsAnswer(2) = txtSubjectAnswerC.Text
                txtSubjectAnswerC.BackColor = Color.Blue
                txtSubjectAnswerC.ForeColor = Color.White
                txtSubjectAnswerC.Visible = True
            End If
        End If
    End Sub

End Class
