<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the forms that a test opens. Each step waits, on a Windows Forms timer, until the newest
''' visible form is one that it fits, then runs on that form through BeginInvoke, so a step may open
''' another modal form in turn. A step that fails, or waits too long, closes every modal form so that the test ends.
''' </summary>
Public Class Driver
    Private ReadOnly steps As New Queue(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents tmrSteps As New Timer With {.Interval = 50}
    Private waited As Integer
    Private failure As Exception

    Public Sub OnForm(Of T As Form)(ByVal act As Action(Of T))
        Queue(Function(f) TypeOf f Is T, Sub(f) act(DirectCast(f, T)))
    End Sub

    ''' <summary>Clicks the button of that text (Yes, No, Cancel or OK) in the next message box.</summary>
    Public Sub Answer(ByVal button As String)
        Queue(Function(f) f.GetType().Name = "MessageBoxForm", _
              Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick())
    End Sub

    Private Sub Queue(ByVal fits As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        steps.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(fits, act))
        tmrSteps.Start()
    End Sub

    Private Sub tmrSteps_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrSteps.Tick
        Dim form As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible)
        If steps.Count = 0 OrElse form Is Nothing OrElse Not steps.Peek().Key(form) Then
            If steps.Count = 0 AndAlso (form Is Nothing OrElse Not form.Modal) Then waited = 0 Else waited += 1
            If waited > 100 Then Fail(New TimeoutException("a form stayed open with no step for it, or no form came for the next step"))
            Exit Sub
        End If
        waited = 0
        Dim act As Action(Of Form) = steps.Dequeue().Value
        form.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   act(form)
                                               Catch ex As Exception
                                                   Fail(ex)
                                               End Try
                                           End Sub))
    End Sub

    Private Sub Fail(ByVal ex As Exception)
        If failure Is Nothing Then failure = ex
        steps.Clear()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).Reverse().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Throws the first failure, if any, and fails when a step never ran.</summary>
    Public Sub Check()
        tmrSteps.Stop()
        If failure IsNot Nothing Then Throw New Exception("a step failed", failure)
        Assert.Empty(steps)
    End Sub
End Class

''' <summary>
''' Finds the passage files as the program does, and does what a person's click or key press does,
''' through the members that Windows Forms itself calls.
''' </summary>
Public Module Ui
    ''' <summary>The passage files lie beside the program, and here beside the tests.</summary>
    Public Function PassageFile(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    ''' <summary>A passage as the program reads it: each line ends with a new line.</summary>
    Public Function PassageText(ByVal name As String) As String
        Return String.Concat(IO.File.ReadAllLines(PassageFile(name)).Select(Function(l) l & Environment.NewLine))
    End Function

    Private Function Hidden(ByVal name As String, ByVal type As Type) As Reflection.MethodInfo
        Return type.GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    End Function

    Public Sub Click(ByVal target As Control)
        Hidden("OnClick", GetType(Control)).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub ClickLink(ByVal target As LinkLabel)
        Hidden("OnLinkClicked", GetType(LinkLabel)).Invoke(target, {New LinkLabelLinkClickedEventArgs(target.Links(0))})
    End Sub

    ''' <summary>A key goes first to the menu shortcuts, then to the dialog keys such as Esc.</summary>
    Public Sub Press(ByVal form As Form, ByVal key As Keys)
        Dim msg As Message = Message.Create(form.Handle, &H100, CType(key And Keys.KeyCode, IntPtr), IntPtr.Zero)
        If Not CBool(Hidden("ProcessCmdKey", GetType(Form)).Invoke(form, {msg, key})) Then
            Hidden("ProcessDialogKey", GetType(Form)).Invoke(form, {key})
        End If
    End Sub
End Module
