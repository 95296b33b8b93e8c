Imports System.Reflection

' Acts for the user on the modal windows the code opens: each step gets the next window shown.
Public Module Ui
    Public Messages As New List(Of String)
    Private steps As New Queue(Of Action(Of Form))
    Private ReadOnly handled As New HashSet(Of Form)
    Private ReadOnly againSteps As New HashSet(Of Action(Of Form))
    Private WithEvents timer As Timer
    Private busy As Boolean

    Public Sub Script(ParamArray acts() As Action(Of Form))
        steps = New Queue(Of Action(Of Form))(acts)
        Messages.Clear()
        If timer IsNot Nothing Then timer.Dispose()
        timer = New Timer With {.Interval = 50}
        timer.Start()
    End Sub

    Public ReadOnly Property Done As Boolean
        Get
            Return steps.Count = 0
        End Get
    End Property

    Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
        handled.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        If busy Then Return
        If steps.Count = 0 Then
            ' A window no step waits for is closed, so that the test fails instead of hanging.
            Dim stray = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso Not handled.Contains(f))
            If stray IsNot Nothing Then
                handled.Add(stray)
                stray.BeginInvoke(Answer(DialogResult.Cancel), stray)
            End If
            Return
        End If
        Dim again = againSteps.Contains(steps.Peek())
        Dim top = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso (again OrElse Not handled.Contains(f)))
        If top Is Nothing Then Return
        handled.Add(top)
        ' Run after this tick, so that a window the step opens gets its own turn.
        Dim act = steps.Dequeue()
        busy = True
        top.BeginInvoke(Sub()
                            busy = False
                            Try
                                act(top)
                            Catch ex As Exception
                                Messages.Add("step failed: " & ex.ToString())
                                steps.Clear()
                                handled.Clear()
                            End Try
                        End Sub)
    End Sub

    ' A step for the window already acted on (after the message box it opened has closed).
    Public Function Again(act As Action(Of Form)) As Action(Of Form)
        againSteps.Add(act)
        Return act
    End Function

    Public Function Click(name As String) As Action(Of Form)
        Return Sub(f)
                   Dim button As Object = Find(Of Control)(f, name)
                   button.PerformClick()
               End Sub
    End Function

    ' Waits, running the message loop, until every step has run.
    Public Sub Finish()
        Dim until = Now.AddSeconds(20)
        While Not Done AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(Done, "a window the test waited for did not open; seen: " & String.Join(" | ", Messages))
    End Sub

    ' Closes a message box with that answer, keeping its text.
    Public Function Answer(Optional result As DialogResult = DialogResult.OK) As Action(Of Form)
        Return Sub(f)
                   Dim fld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Messages.Add(If(fld Is Nothing, f.Text, fld.GetValue(f) & ""))
                   f.DialogResult = result
               End Sub
    End Function

    ' Types into an input box and confirms it.
    Public Function TypeIn(text As String) As Action(Of Form)
        Return Sub(f)
                   Dim box = All(f).OfType(Of TextBox).First()
                   box.Text = text
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    Public Function All(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(All(c)))
    End Function

    Public Function Find(Of T As Control)(parent As Control, name As String) As T
        Return All(parent).OfType(Of T).First(Function(c) c.Name = name)
    End Function

    ' Calls a member the form keeps to itself (a handler the designer joins, a private step).
    Public Function Invoke(target As Object, name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Function
End Module

' A test of the program's windows: the database as the start opens it, and no window left open after.
Public MustInherit Class WindowTests
    Implements IDisposable

    Protected Sub New()
        Db.Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
End Class
