''' <summary>
''' Lets the user pick final-round topics from twelve checkboxes and builds three parallel pick
''' arrays that other forms can reach as Friend fields. On load it copies twelve topics, questions
''' and answers from frmContestentsPart1 and labels the checkboxes with the topics. Each checkbox
''' handler stores its number in topicNumber and calls finalSelected. That method either appends the
''' topic, question and answer to the next free slot or, on an untick, removes them and closes the
''' gap. The counters cat and count move together: cat gives the next slot and count the number of
''' picks, and once count reaches six the next tick shows frmFinalTopics and hides this form and
''' frmRoundBoard.
''' </summary>
Public Class frmFinalSelection
    ''' <summary>
    ''' Each of these three arrays holds 13 elements, but load fills only indices 0 to 11; index n -
    ''' 1 in all three belongs to checkbox n.
    ''' </summary>
    Dim final(12) As String
    Dim finalQuestions(12) As String
    Dim finalAnswers(12) As String
    ''' <summary>
    ''' Counts the picks. CheckedChanged fires on an untick too; an untick takes its topic back out
    ''' of the picks and counts one fewer.
    ''' </summary>
    Dim count As Integer = 0
    ''' <summary>
    ''' One-based number of the next slot to fill, since a pick writes slot cat - 1. It rises on a
    ''' recorded pick and falls on an untick.
    ''' </summary>
    Dim cat As Integer = 1
    ''' <summary>
    ''' Number of the checkbox whose event fired last, from 1 to 12, or -1 before any event.
    ''' finalSelected reads the box and the source index from this field, not from its parameter.
    ''' </summary>
    Dim topicNumber As Integer = -1
    ''' <summary>
    ''' The picks in ticking order, 7 slots (0 to 6) per array, kept in step: slot k of finalRound
    ''' and finalRoundAnswers holds the question and answer for the topic in slot k of
    ''' finalRoundTopics.
    ''' </summary>
    Friend finalRoundTopics(6) As String
    Friend finalRound(6) As String
    Friend finalRoundAnswers(6) As String

    Private Sub frmFinalSelection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim num As Integer = 0

        ' Fills the local copies from arrays on frmContestentsPart1, which need at least 12
        ' entries each.
        For num = 0 To 11
            final(num) = frmContestentsPart1.final(num)
            finalQuestions(num) = frmContestentsPart1.finalStatement(num)
            finalAnswers(num) = frmContestentsPart1.finalAnswers(num)
        Next
        ' An untick later searches finalRoundTopics for this checkbox text, so the labels must
        ' match what was stored.
        ckbFinal1.Text = final(0)
        ckbFinal2.Text = final(1)
        ckbFinal3.Text = final(2)
        ckbFinal4.Text = final(3)
        ckbFinal5.Text = final(4)
        ckbFinal6.Text = final(5)
        ckbFinal7.Text = final(6)
        ckbFinal8.Text = final(7)
        ckbFinal9.Text = final(8)
        ckbFinal10.Text = final(9)
        ckbFinal11.Text = final(10)
        ckbFinal12.Text = final(11)
    End Sub

    ''' <summary>
    ''' Every handler below has this shape: set topicNumber to the box's own number, then call
    ''' finalSelected. The event fires on both tick and untick.
    ''' </summary>
    Private Sub ckbFinal1_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal1.CheckedChanged
        topicNumber = 1
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal2_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal2.CheckedChanged
        topicNumber = 2
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal3_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal3.CheckedChanged
        topicNumber = 3
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal4_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal4.CheckedChanged
        topicNumber = 4
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal5_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal5.CheckedChanged
        topicNumber = 5
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal6_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal6.CheckedChanged
        topicNumber = 6
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal7_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal7.CheckedChanged
        topicNumber = 7
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal8_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal8.CheckedChanged
        topicNumber = 8
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal9_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal9.CheckedChanged
        topicNumber = 9
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal10_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal10.CheckedChanged
        topicNumber = 10
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal11_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal11.CheckedChanged
        topicNumber = 11
        Call finalSelected(topicNumber)
    End Sub
    Private Sub ckbFinal12_CheckedChanged(sender As Object, e As EventArgs) Handles ckbFinal12.CheckedChanged
        topicNumber = 12
        Call finalSelected(topicNumber)
    End Sub
    Sub finalSelected(subject As Integer)
        ' Looks the box up by name, so checkbox n must be named ckbFinal followed by n.
        Dim box As CheckBox = Controls("ckbFinal" & topicNumber)
        If Not box.Checked Then
            ' The later picks move up one slot.
            For slot As Integer = Array.IndexOf(finalRoundTopics, box.Text) To 5
                finalRoundTopics(slot) = finalRoundTopics(slot + 1)
                finalRound(slot) = finalRound(slot + 1)
                finalRoundAnswers(slot) = finalRoundAnswers(slot + 1)
            Next
            ' After the shift, cat and count drop by one so the next tick refills the freed last
            ' slot. For example, with picks A, B and C in slots 0 to 2 and cat = 4, unticking B
            ' leaves C in slot 1 and cat = 3, so the next pick goes to slot 2. Slot 6 keeps its
            ' old value.
            cat = cat - 1
            count = count - 1
            ' Leaving here keeps an untick from reaching the increment of count at the end.
            Exit Sub
        End If
        Select Case count
            ' Reached on the tick after six picks. Counts 0 to 5 record six picks, so the tick that
            ' lands here is not recorded.
            Case 6
                ' Hands over to frmFinalTopics and hides both this form and frmRoundBoard; the
                ' picks stay in the Friend arrays.
                frmFinalTopics.Show()
                frmRoundBoard.Hide()

                Hide()
            Case Else
                ' Checkbox n copies its own text plus question and answer index n - 1 into slot
                ' cat - 1, and cat moves on to the next slot.
                Select Case topicNumber
                    ' For example, a first tick of checkbox 3 with cat = 1 writes its text,
                    ' finalQuestions(2) and finalAnswers(2) into slot 0, then cat becomes 2 and
                    ' count 1.
                    Case 1
                        finalRoundTopics(cat - 1) = ckbFinal1.Text
                        finalRound(cat - 1) = finalQuestions(0)
                        finalRoundAnswers(cat - 1) = finalAnswers(0)
                    Case 2
                        finalRoundTopics(cat - 1) = ckbFinal2.Text
                        finalRound(cat - 1) = finalQuestions(1)
                        finalRoundAnswers(cat - 1) = finalAnswers(1)
                    Case 3
                        finalRoundTopics(cat - 1) = ckbFinal3.Text
                        finalRound(cat - 1) = finalQuestions(2)
                        finalRoundAnswers(cat - 1) = finalAnswers(2)
                    Case 4
                        finalRoundTopics(cat - 1) = ckbFinal4.Text
                        finalRound(cat - 1) = finalQuestions(3)
                        finalRoundAnswers(cat - 1) = finalAnswers(3)
                    Case 5
                        finalRoundTopics(cat - 1) = ckbFinal5.Text
                        finalRound(cat - 1) = finalQuestions(4)
                        finalRoundAnswers(cat - 1) = finalAnswers(4)
                    Case 6
                        finalRoundTopics(cat - 1) = ckbFinal6.Text
                        finalRound(cat - 1) = finalQuestions(5)
                        finalRoundAnswers(cat - 1) = finalAnswers(5)
                    Case 7
                        finalRoundTopics(cat - 1) = ckbFinal7.Text
                        finalRound(cat - 1) = finalQuestions(6)
                        finalRoundAnswers(cat - 1) = finalAnswers(6)
                    Case 8
                        finalRoundTopics(cat - 1) = ckbFinal8.Text
                        finalRound(cat - 1) = finalQuestions(7)
                        finalRoundAnswers(cat - 1) = finalAnswers(7)
                    Case 9
                        finalRoundTopics(cat - 1) = ckbFinal9.Text
                        finalRound(cat - 1) = finalQuestions(8)
                        finalRoundAnswers(cat - 1) = finalAnswers(8)
                    Case 10
                        finalRoundTopics(cat - 1) = ckbFinal10.Text
                        finalRound(cat - 1) = finalQuestions(9)
                        finalRoundAnswers(cat - 1) = finalAnswers(9)
                    Case 11
                        finalRoundTopics(cat - 1) = ckbFinal11.Text
                        finalRound(cat - 1) = finalQuestions(10)
                        finalRoundAnswers(cat - 1) = finalAnswers(10)
                    Case 12
                        finalRoundTopics(cat - 1) = ckbFinal12.Text
                        finalRound(cat - 1) = finalQuestions(11)
                        finalRoundAnswers(cat - 1) = finalAnswers(11)
                End Select
                cat = cat + 1

        End Select

        ' Runs after both branches of the Select, so the tick that triggers the hand-over also
        ' raises count, to 7.
        count = count + 1
    End Sub
End Class
