''' <summary>
''' Runs the final round board, where players vote True or False on six statements and the answers
''' are then revealed one at a time. On load it copies six topics, statements and official answers
''' from frmFinalTopics and three subject names from frmContestentsPart1, then labels the buttons,
''' statement boxes and subject menu items with them. btnTrue and btnFalse fill the answer boxes A
''' to F in order through the shared count field. Choosing a subject lets answers be flipped into a
''' second subject column, and locking in copies the player's own vote into each subject box that
''' was not flipped. Lock in, play music and reveal must run in that order, because each of these
''' handlers shows the menu item for the next step, and each reveal colors the boxes green or red.
''' </summary>
Public Class frmFinalBoard

    'Key Variables
    Dim final(6) As String
    ''' <summary>
    ''' Each of these arrays, like final above, is declared with upper bound 6 and so holds seven
    ''' elements, indices 0 to 6. The code fills and reads indices 0 to 5, one for each statement A
    ''' to F.
    ''' </summary>
    Dim finalStatements(6) As String
    Dim finalAnswers(6) As String
    ''' <summary>
    ''' Filled in vote order at index count - 1, so the first vote always goes to statement A
    ''' whichever final button was clicked.
    ''' </summary>
    Dim playerAnswers(6) As String
    ''' <summary>
    ''' Holds the subject column answers. subjectAnswerChange sets an entry to the opposite of the
    ''' player's vote, and lock-in copies the player's vote into any entry that was not flipped.
    ''' </summary>
    Dim helpAnswers(6) As String
    ''' <summary>
    ''' Has bound 3, so four elements, with indices 0 to 2 used. It is Friend, so other code in the
    ''' assembly can see it. When a subject is chosen its entry is cleared to an empty string.
    ''' </summary>
    Friend subjects(3) As String

    ''' <summary>
    ''' One-based number of the next statement to receive a vote. It runs from 1 up to 7, and 7
    ''' means all six statements have a vote.
    ''' </summary>
    Dim count As Integer = 1
    ''' <summary>
    ''' displayAnswer compares this with 5 to choose the order in which the red color and the miss
    ''' sound are applied.
    ''' </summary>
    Dim correct As Integer = 0

    ''' <summary>
    ''' These copies must happen before any click handler reads the arrays. The reads go to the
    ''' default instances of frmFinalTopics and frmContestentsPart1, so those forms' arrays must
    ''' already be filled when this form first loads.
    ''' </summary>
    Private Sub frmFinalBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'initiallize arrays for the final board
        For i As Integer = 0 To 5
            ' Index i maps to btnFinal(i + 1) and statement box letter A + i, so index 0 is
            ' btnFinal1 and txtStatementA.
            final(i) = frmFinalTopics.final(i)
            finalStatements(i) = frmFinalTopics.finalQuestions(i)
            finalAnswers(i) = frmFinalTopics.finalAnswers(i)
        Next

        'set basic values to the buttons and text boxes
        btnFinal1.Text = final(0)
        btnFinal2.Text = final(1)
        btnFinal3.Text = final(2)
        btnFinal4.Text = final(3)
        btnFinal5.Text = final(4)
        btnFinal6.Text = final(5)
        txtStatementA.Text = finalStatements(0)
        txtStatementB.Text = finalStatements(1)
        txtStatementC.Text = finalStatements(2)
        txtStatementD.Text = finalStatements(3)
        txtStatementE.Text = finalStatements(4)
        txtStatementF.Text = finalStatements(5)

        'initiallize arrays for all three subjects from frmContestentsPart1
        For z As Integer = 0 To 2
            ' Only indices 0 to 2 are copied, which matches the three subject menu items set
            ' below.
            subjects(z) = frmContestentsPart1.subjects(z)
        Next

        'set subject names to the potential subject choices
        Subject1ToolStripMenuItem.Text = subjects(0)
        Subject2ToolStripMenuItem.Text = subjects(1)
        Subject3ToolStripMenuItem.Text = subjects(2)

    End Sub

    ''''''''''''''''''''''''''''''''''''
    '''''' GENERAL MENU LOGIC ''''''''''
    ''''''''''''''''''''''''''''''''''''

    Private Sub RoundTransitionMusicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RoundTransitionMusicToolStripMenuItem.Click
        ' Background mode returns at once, so the music keeps playing while the next form shows.
        ' Hide leaves this form and its fields in place instead of disposing them.
        My.Computer.Audio.Play(My.Resources.Transision_Music, AudioPlayMode.Background)
        frmJackpotResults.Show()
        Me.Hide()
    End Sub

    Private Sub AboutOtakuPerfectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOtakuPerfectionToolStripMenuItem.Click
        MessageBox.Show("Otaku Perfection Verson 1.0. (c) 2014 Bluecrest Media. All rights reserved. Check us out at: http://quizgame.example", "About Otaku Perfection.")
    End Sub

    ''' <summary>
    ''' The End statement stops the whole application at once, without the normal form closing
    ''' sequence for this or any other open form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''''''''''''''''''''''''''''''''''
    '''''' STATEMENT SELECTION '''''''
    ''''''''''''''''''''''''''''''''''

    'there is six buttons for each statement. When they are clicked, ask the players if they think it is true or false

    Private Sub btnFinal1_Click(sender As Object, e As EventArgs) Handles btnFinal1.Click
        ' Only this handler shows btnTrue and btnFalse. The other five final buttons just hide
        ' themselves, so voting opens from the first statement's button.
        btnTrue.Visible = True
        btnFalse.Visible = True
        btnFinal1.Visible = False
    End Sub

    Private Sub btnFinal2_Click(sender As Object, e As EventArgs) Handles btnFinal2.Click
        btnFinal2.Visible = False
    End Sub

    Private Sub btnFinal3_Click(sender As Object, e As EventArgs) Handles btnFinal3.Click
        btnFinal3.Visible = False
    End Sub

    Private Sub btnFinal4_Click(sender As Object, e As EventArgs) Handles btnFinal4.Click
        btnFinal4.Visible = False
    End Sub

    Private Sub btnFinal5_Click(sender As Object, e As EventArgs) Handles btnFinal5.Click
        btnFinal5.Visible = False
    End Sub

    Private Sub btnFinal6_Click(sender As Object, e As EventArgs) Handles btnFinal6.Click
        btnFinal6.Visible = False
    End Sub

    'set which answer the player voted for
    Private Sub btnTrue_Click(sender As Object, e As EventArgs) Handles btnTrue.Click

        'display true for the buttons
        playerAnswers(count - 1) = "True"
        ' playerAnswers has already been set at count - 1, and this picks the matching box. For
        ' example, after three votes count is 4, so this True goes to playerAnswers(3) and
        ' txtAnswerD.
        Select Case count
            Case 1
                txtAnswerA.Text = "True"
                txtAnswerA.Visible = True

            Case 2
                txtAnswerB.Text = "True"
                txtAnswerB.Visible = True

            Case 3
                txtAnswerC.Text = "True"
                txtAnswerC.Visible = True

            Case 4
                txtAnswerD.Text = "True"
                txtAnswerD.Visible = True

            Case 5
                txtAnswerE.Text = "True"
                txtAnswerE.Visible = True

            Case 6
                txtAnswerF.Text = "True"
                txtAnswerF.Visible = True

        End Select

        'increase count by 1 to show how many statements have been answered
        count += 1

        'when all the questions have been answered, disable future input from the players
        If count = 7 Then
            ' The sixth vote leaves count at 7. Hiding both buttons stops further votes, which
            ' keeps count from going past 7 and moving playerAnswers past its last index.
            btnTrue.Visible = False
            btnFalse.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors btnTrue_Click and shares count with it, so votes from the two buttons interleave in
    ''' one sequence of statements.
    ''' </summary>
    Private Sub btnFalse_Click(sender As Object, e As EventArgs) Handles btnFalse.Click

        'display false for the buttons
        playerAnswers(count - 1) = "False"
        ' Same mapping as in btnTrue_Click: count 1 is box A, up to count 6 for box F.
        Select Case count
            Case 1
                txtAnswerA.Text = "False"
                txtAnswerA.Visible = True

            Case 2
                txtAnswerB.Text = "False"
                txtAnswerB.Visible = True

            Case 3
                txtAnswerC.Text = "False"
                txtAnswerC.Visible = True

            Case 4
                txtAnswerD.Text = "False"
                txtAnswerD.Visible = True

            Case 5
                txtAnswerE.Text = "False"
                txtAnswerE.Visible = True

            Case 6
                txtAnswerF.Text = "False"
                txtAnswerF.Visible = True

        End Select

        'increase count by 1 to show how many statements have been answered
        count += 1

        'when all the questions have been answered, disable future input from the players
        If count = 7 Then
            ' Both handlers test for 7, so whichever button casts the sixth vote closes voting.
            btnTrue.Visible = False
            btnFalse.Visible = False
        End If
    End Sub

    ''''''''''''''''''''''''''''''''''''''
    ''''''SUBJECT SELECTION LOGIC '''''''
    ''''''''''''''''''''''''''''''''''''''

    'find out which subject the player picks
    Private Sub Subject1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Subject1ToolStripMenuItem.Click

        'change what subject the players have chosen
        lblSubject.Text = "& " + Subject1ToolStripMenuItem.Text

        'make the textboxs visible 
        lblPlayer.Visible = True
        ' The visibility of lblPlayer and lblSubject later serves as the flag that a subject was
        ' chosen. Lock-in tests lblPlayer.Visible, and displayAnswer tests both labels.
        lblSubject.Visible = True
        ChangeAnswersToolStripMenuItem.Visible = True

        ' Only the array entry is cleared. The menu item keeps its text, and lblSubject has
        ' already taken a copy of it.
        subjects(0) = ""

    End Sub

    Private Sub Subject2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Subject2ToolStripMenuItem.Click

        'change what subject the players have chosen
        lblSubject.Text = "& " + Subject2ToolStripMenuItem.Text

        'make the textboxs visible
        lblPlayer.Visible = True
        lblSubject.Visible = True
        ChangeAnswersToolStripMenuItem.Visible = True

        ' Same steps as the first subject handler, clearing index 1 instead.
        subjects(1) = ""

    End Sub

    Private Sub Subject3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Subject3ToolStripMenuItem.Click

        'change what subject the players have chosen
        lblSubject.Text = "& " + Subject3ToolStripMenuItem.Text

        'make the textboxs visible
        lblPlayer.Visible = True
        lblSubject.Visible = True
        ChangeAnswersToolStripMenuItem.Visible = True

        ' Same steps again for the third subject, clearing index 2.
        subjects(2) = ""

    End Sub

    'if the players change there mind, change there answers for there selected subject
    Private Sub ChangeAnswerA_Click(sender As Object, e As EventArgs) Handles ChangeAnswerA.Click
        ' These handlers pass one-based statement numbers 1 to 6, while the reveal handlers pass
        ' zero-based indexes to displayAnswer.
        subjectAnswerChange(1)
    End Sub

    Private Sub ChangeAnswerB_Click(sender As Object, e As EventArgs) Handles ChangeAnswerB.Click
        subjectAnswerChange(2)
    End Sub

    Private Sub ChangeAnswerC_Click(sender As Object, e As EventArgs) Handles ChangeAnswerC.Click
        subjectAnswerChange(3)
    End Sub

    Private Sub ChangeAnswerD_Click(sender As Object, e As EventArgs) Handles ChangeAnswerD.Click
        subjectAnswerChange(4)
    End Sub

    Private Sub ChangeAnswerE_Click(sender As Object, e As EventArgs) Handles ChangeAnswerE.Click
        subjectAnswerChange(5)
    End Sub

    Private Sub ChangeAnswerF_Click(sender As Object, e As EventArgs) Handles ChangeAnswerF.Click
        subjectAnswerChange(6)
    End Sub

    ''' <summary>
    ''' Sets the subject answer to the opposite of the vote shown in the answer box. Any text other
    ''' than "True" gives "True", including an empty box when no vote was cast. For example,
    ''' txtAnswerC showing "False" gives helpAnswers(2) = "True". The result comes from the answer
    ''' box, not from helpAnswers, so calling it again gives the same value. Showing the subject box
    ''' marks the answer as changed, so lock-in will not overwrite it.
    ''' </summary>
    Sub subjectAnswerChange(ByVal statement As Integer)
        'change the answers in the text boxes according to what the player inputed
        Select Case (statement)
            Case 1
                If txtAnswerA.Text = "True" Then
                    helpAnswers(0) = "False"
                Else
                    helpAnswers(0) = "True"
                End If
                txtSubjectAnswerA.Text = helpAnswers(0)
                txtSubjectAnswerA.Visible = True
            Case 2
                If txtAnswerB.Text = "True" Then
                    helpAnswers(1) = "False"
                Else
                    helpAnswers(1) = "True"
                End If
                txtSubjectAnswerB.Text = helpAnswers(1)
                txtSubjectAnswerB.Visible = True
            Case 3
                If txtAnswerC.Text = "True" Then
                    helpAnswers(2) = "False"
                Else
                    helpAnswers(2) = "True"
                End If
                txtSubjectAnswerC.Text = helpAnswers(2)
                txtSubjectAnswerC.Visible = True
            Case 4
                If txtAnswerD.Text = "True" Then
                    helpAnswers(3) = "False"
                Else
                    helpAnswers(3) = "True"
                End If
                txtSubjectAnswerD.Text = helpAnswers(3)
                txtSubjectAnswerD.Visible = True
            Case 5
                If txtAnswerE.Text = "True" Then
                    helpAnswers(4) = "False"
                Else
                    helpAnswers(4) = "True"
                End If
                txtSubjectAnswerE.Text = helpAnswers(4)
                txtSubjectAnswerE.Visible = True
            Case 6
                If txtAnswerF.Text = "True" Then
                    helpAnswers(5) = "False"
                Else
                    helpAnswers(5) = "True"
                End If
                txtSubjectAnswerF.Text = helpAnswers(5)
                txtSubjectAnswerF.Visible = True
        End Select
    End Sub


    ''''''''''''''''''''''''''''''''''''''''
    ''''''' REVEAL ANSWERS LOGIC '''''''''''
    ''''''''''''''''''''''''''''''''''''''''

    Private Sub LockInAnswersForFinalTimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LockInAnswersForFinalTimeToolStripMenuItem.Click

        'if the players didn't choose a subject, don't ask them for input for the subject
        If lblPlayer.Visible Then
            ' A hidden subject box means that statement was not flipped, so it takes the player's
            ' own vote. Without a chosen subject this block is skipped and helpAnswers stays
            ' unset. displayAnswer then also skips the subject column, because lblSubject is
            ' hidden.
            If txtSubjectAnswerA.Visible = False Then
                helpAnswers(0) = playerAnswers(0)
                txtSubjectAnswerA.Text = helpAnswers(0)
                txtSubjectAnswerA.Visible = True
            End If

            If txtSubjectAnswerB.Visible = False Then
                helpAnswers(1) = playerAnswers(1)
                txtSubjectAnswerB.Text = helpAnswers(1)
                txtSubjectAnswerB.Visible = True
            End If

            If txtSubjectAnswerC.Visible = False Then
                helpAnswers(2) = playerAnswers(2)
                txtSubjectAnswerC.Text = helpAnswers(2)
                txtSubjectAnswerC.Visible = True
            End If

            If txtSubjectAnswerD.Visible = False Then
                helpAnswers(3) = playerAnswers(3)
                txtSubjectAnswerD.Text = helpAnswers(3)
                txtSubjectAnswerD.Visible = True
            End If

            If txtSubjectAnswerE.Visible = False Then
                helpAnswers(4) = playerAnswers(4)
                txtSubjectAnswerE.Text = helpAnswers(4)
                txtSubjectAnswerE.Visible = True
            End If

            If txtSubjectAnswerF.Visible = False Then
                helpAnswers(5) = playerAnswers(5)
                txtSubjectAnswerF.Text = helpAnswers(5)
                txtSubjectAnswerF.Visible = True
            End If


        End If

        ' Shown whether or not a subject was chosen, so the reveal can go ahead either way.
        PlayMusicToStartRevelToolStripMenuItem.Visible = True

    End Sub

    Private Sub PlayMusicToStartRevelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlayMusicToStartRevelToolStripMenuItem.Click
        ' Hiding this item and showing the reveal menu moves the round on to its last step.
        My.Computer.Audio.Play(My.Resources.Final_Round_Reveal, AudioPlayMode.Background)
        PlayMusicToStartRevelToolStripMenuItem.Visible = False
        RevealAnswersToolStripMenuItem.Visible = True
    End Sub

    'for each Statement's reveal answer button, send the statement to displayAnswer to
    'determine if the answer that the player inputed is correct
    Private Sub StatementAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatementAToolStripMenuItem.Click
        ' Statements A to F pass indexes 0 to 5, which match the zero-based arrays directly.
        displayAnswer(0)
    End Sub

    Private Sub StatementBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatementBToolStripMenuItem.Click
        displayAnswer(1)
    End Sub

    Private Sub StatementCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatementCToolStripMenuItem.Click
        displayAnswer(2)
    End Sub

    Private Sub StatementDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatementDToolStripMenuItem.Click
        displayAnswer(3)
    End Sub

    Private Sub StatementEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatementEToolStripMenuItem.Click
        displayAnswer(4)
    End Sub

    Private Sub StatementFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatementFToolStripMenuItem.Click
        displayAnswer(5)
    End Sub

    ''' <summary>
    ''' The parameter has no type, so it is declared as Object. It receives the integers 0 to 5. The
    ''' statement box is colored first, and then the vote boxes are checked. The match is a plain
    ''' string comparison, so finalAnswers must use the same "True" and "False" spelling the vote
    ''' buttons write. For example, if finalAnswers(2) is "False", the player voted "True" and a
    ''' chosen subject flipped the answer, then txtStatementC and txtAnswerC turn red and
    ''' txtSubjectAnswerC turns green.
    ''' </summary>
    Sub displayAnswer(ByVal answer)

        'find out what the truth of the answer is
        statementOfficialAnswer(answer)

        'determine what the player's answer was compared to the the truth 
        Select Case answer
            Case 0
                ' Without a chosen subject, a wrong player vote plays the miss sound. With a
                ' subject, the player box only turns red, and the subject check below decides the
                ' sound, so one reveal plays it at most once.
                If playerAnswers(answer) = finalAnswers(answer) Then
                    txtAnswerA.BackColor = Color.Green
                Else
                    ' Both branches color the box red and play the sound when no subject was
                    ' chosen. They differ only in which of these two happens first.
                    If correct = 5 Then
                        txtAnswerA.BackColor = Color.Red
                        If Not lblPlayer.Visible Then incorrect()
                    Else
                        If Not lblPlayer.Visible Then incorrect()
                        txtAnswerA.BackColor = Color.Red
                    End If
                End If

            Case 1
                If playerAnswers(answer) = finalAnswers(answer) Then
                    txtAnswerB.BackColor = Color.Green
                Else
                    If correct = 5 Then
                        txtAnswerB.BackColor = Color.Red
                        If Not lblPlayer.Visible Then incorrect()
                    Else
                        If Not lblPlayer.Visible Then incorrect()
                        txtAnswerB.BackColor = Color.Red
                    End If
                End If

            Case 2
                If playerAnswers(answer) = finalAnswers(answer) Then
                    txtAnswerC.BackColor = Color.Green
                Else
                    If correct = 5 Then
                        txtAnswerC.BackColor = Color.Red
                        If Not lblPlayer.Visible Then incorrect()
                    Else
                        If Not lblPlayer.Visible Then incorrect()
                        txtAnswerC.BackColor = Color.Red
                    End If
                End If

            Case 3
                If playerAnswers(answer) = finalAnswers(answer) Then
                    txtAnswerD.BackColor = Color.Green
                Else
                    If correct = 5 Then
                        txtAnswerD.BackColor = Color.Red
                        If Not lblPlayer.Visible Then incorrect()
                    Else
                        If Not lblPlayer.Visible Then incorrect()
                        txtAnswerD.BackColor = Color.Red
                    End If
                End If

            Case 4
                If playerAnswers(answer) = finalAnswers(answer) Then
                    txtAnswerE.BackColor = Color.Green
                Else
                    If correct = 5 Then
                        txtAnswerE.BackColor = Color.Red
                        If Not lblPlayer.Visible Then incorrect()
                    Else
                        If Not lblPlayer.Visible Then incorrect()
                        txtAnswerE.BackColor = Color.Red
                    End If
                End If

            Case 5
                If playerAnswers(answer) = finalAnswers(answer) Then
                    txtAnswerF.BackColor = Color.Green
                Else
                    If correct = 5 Then
                        txtAnswerF.BackColor = Color.Red
                        If Not lblPlayer.Visible Then incorrect()
                    Else
                        If Not lblPlayer.Visible Then incorrect()
                        txtAnswerF.BackColor = Color.Red
                    End If
                End If
        End Select

        'if this is the time the players get the question for there subject, check what there answer was compared to the
        'truth

        If lblSubject.Visible Then

            ' Same index to box mapping as above, applied to the subject column.
            Select Case (answer)
                Case 0
                    ' Compared with the same official answer as the player column. A subject
                    ' answer that lock-in copied from the player's vote therefore gets the same
                    ' color as the vote box.
                    If helpAnswers(answer) = finalAnswers(answer) Then
                        txtSubjectAnswerA.BackColor = Color.Green
                    Else
                        ' Both branches turn the box red and play the miss sound. They differ only
                        ' in the order of the two steps.
                        If correct = 5 Then
                            txtSubjectAnswerA.BackColor = Color.Red
                            incorrect()
                        Else
                            incorrect()
                            txtSubjectAnswerA.BackColor = Color.Red
                        End If
                    End If


                Case 1
                    If helpAnswers(answer) = finalAnswers(answer) Then
                        txtSubjectAnswerB.BackColor = Color.Green
                    Else
                        If correct = 5 Then
                            txtSubjectAnswerB.BackColor = Color.Red
                            incorrect()
                        Else
                            incorrect()
                            txtSubjectAnswerB.BackColor = Color.Red
                        End If
                    End If

                Case 2
                    If helpAnswers(answer) = finalAnswers(answer) Then
                        txtSubjectAnswerC.BackColor = Color.Green
                    Else
                        If correct = 5 Then
                            txtSubjectAnswerC.BackColor = Color.Red
                            incorrect()
                        Else
                            incorrect()
                            txtSubjectAnswerC.BackColor = Color.Red
                        End If
                    End If

                Case 3
                    If helpAnswers(answer) = finalAnswers(answer) Then
                        txtSubjectAnswerD.BackColor = Color.Green
                    Else
                        If correct = 5 Then
                            txtSubjectAnswerD.BackColor = Color.Red
                            incorrect()
                        Else
                            incorrect()
                            txtSubjectAnswerD.BackColor = Color.Red
                        End If
                    End If

                Case 4
                    If helpAnswers(answer) = finalAnswers(answer) Then
                        txtSubjectAnswerE.BackColor = Color.Green
                    Else
                        If correct = 5 Then
                            txtSubjectAnswerE.BackColor = Color.Red
                            incorrect()
                        Else
                            incorrect()
                            txtSubjectAnswerE.BackColor = Color.Red
                        End If
                    End If

                Case 5
                    If helpAnswers(answer) = finalAnswers(answer) Then
                        txtSubjectAnswerF.BackColor = Color.Green
                    Else
                        If correct = 5 Then
                            txtSubjectAnswerF.BackColor = Color.Red
                            incorrect()
                        Else
                            incorrect()
                            txtSubjectAnswerF.BackColor = Color.Red
                        End If
                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints the statement box to show the truth. Only the exact text "True" gives green, and any
    ''' other value, including an empty or unset entry, gives red.
    ''' </summary>
    Sub statementOfficialAnswer(ByVal answer As Integer)

        'if the truth of the statement is true, make the backcolor of the textbox green, otherwise make it red
        'to indicate to the players what it truth to the statement is
        If finalAnswers(answer) = "True" Then
            Select Case answer
                Case 0
                    txtStatementA.BackColor = Color.Green
                Case 1
                    txtStatementB.BackColor = Color.Green
                Case 2
                    txtStatementC.BackColor = Color.Green
                Case 3
                    txtStatementD.BackColor = Color.Green
                Case 4
                    txtStatementE.BackColor = Color.Green
                Case 5
                    txtStatementF.BackColor = Color.Green
            End Select
        Else
            Select Case answer
                Case 0
                    txtStatementA.BackColor = Color.Red
                Case 1
                    txtStatementB.BackColor = Color.Red
                Case 2
                    txtStatementC.BackColor = Color.Red
                Case 3
                    txtStatementD.BackColor = Color.Red
                Case 4
                    txtStatementE.BackColor = Color.Red
                Case 5
                    txtStatementF.BackColor = Color.Red
            End Select
        End If

    End Sub

    Sub incorrect()
        ' Background mode lets the reveal continue while the sound plays.
        My.Computer.Audio.Play(My.Resources.not_perfection_sound, AudioPlayMode.Background)
    End Sub
End Class
