Imports System.Reflection
Imports Otaku_Perfectsion.My

''' <summary>
''' Runs the Public Subs of the test classes in the order they are written, all on this one UI
''' thread, with the program's default form instances let go after each, and prints
''' "N passed, N failed". Dialogs that an action opens are answered as a user would.
''' </summary>
Module Runner
    ReadOnly Samples As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "samples"))
    ReadOnly pending As New Queue(Of Action(Of Form))
    ReadOnly answered As New HashSet(Of Form)
    ReadOnly clock As New Timer With {.Interval = 50}
    Friend dialogTitles As New List(Of String)
    Dim unexpected As String

    <STAThread>
    Function Main() As Integer
        Dim passed As Integer = 0, failed As Integer = 0
        Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        AddHandler clock.Tick, AddressOf AnswerDialogs
        For Each fixture In {GetType(StartTests), GetType(RoundTests), GetType(FinalTests), GetType(NextGameTests)}
            For Each test In fixture.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).OrderBy(Function(m) m.MetadataToken)
                Try
                    test.Invoke(Activator.CreateInstance(fixture), Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & fixture.Name & "." & test.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & fixture.Name & "." & test.Name & ": " & ex.InnerException.ToString())
                End Try
                LetGoOfForms()
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>Disposes the default form instances, so that the next use makes them anew.</summary>
    Sub LetGoOfForms()
        For Each form In GetType(MyProject.MyForms).GetProperties()
            form.SetValue(MyProject.Forms, Nothing)
        Next
    End Sub

    ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Function Sample(name As String) As String
        Return Path.Combine(Samples, name)
    End Function

    Sub Expect(expected As Object, actual As Object, what As String)
        If Not Equals(expected, actual) Then Throw New Exception(what & ": expected <" & CStr(expected.ToString()) & "> but was <" & If(actual, "Nothing").ToString() & ">")
    End Sub

    ''' <summary>Lets the forms' timers run for a while, as time passes for a user.</summary>
    Sub Wait(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Does the action, answering in turn each modal dialog that it opens; any further dialog fails
    ''' the test.
    ''' </summary>
    Sub WithDialogs(action As Action, ParamArray answers As Action(Of Form)())
        pending.Clear()
        Array.ForEach(answers, AddressOf pending.Enqueue)
        dialogTitles.Clear()
        unexpected = Nothing
        clock.Start()
        action()
        clock.Stop()
        Expect(Nothing, unexpected, "unexpected dialog")
        Expect(0, pending.Count, "dialogs not opened")
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible AndAlso answered.Add(f)).ToList()
            dialogTitles.Add(dialog.Text)
            If pending.Count = 0 Then
                unexpected = dialog.Text
                dialog.BeginInvoke(New Action(AddressOf dialog.Close))
            Else
                ' Answered from the message loop, so a dialog that this answer opens is seen too.
                Dim answer = pending.Dequeue()
                dialog.BeginInvoke(New Action(Sub() answer(dialog)))
            End If
        Next
    End Sub

    Private Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(child) {child}.Concat(Controls(child)))
    End Function

    Function Press(text As String) As Action(Of Form)
        Return Sub(dialog) Controls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Function

    ''' <summary>Types a path into a file dialog's File name box and presses Open.</summary>
    Function Pick(file As String) As Action(Of Form)
        Return Sub(dialog)
                   Controls(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   Press("Open")(dialog)
               End Sub
    End Function

    ''' <summary>Types into an InputBox and presses OK.</summary>
    Function Type(text As String) As Action(Of Form)
        Return Sub(dialog)
                   Controls(dialog).OfType(Of TextBox).First().Text = text
                   Press("OK")(dialog)
               End Sub
    End Function
End Module
