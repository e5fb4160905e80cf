''' <summary>
''' Answers the modal windows that the code under test opens, as a person would: each action, in
''' order, gets the next modal window that shows, from a timer that the window's own loop runs.
''' </summary>
Friend NotInheritable Class Dialogs
    Implements IDisposable

    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private ReadOnly answers As Queue(Of Action(Of Form))
    Private ReadOnly answering As New List(Of Form)
    Private ReadOnly failures As New List(Of String)

    Sub New(ParamArray answers() As Action(Of Form))
        Me.answers = New Queue(Of Action(Of Form))(answers)
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(
            Function(f) f.Modal AndAlso f.Visible AndAlso Not answering.Contains(f))
        If dialog Is Nothing Then Return
        If answers.Count = 0 Then
            ' Closed, so that the test fails instead of waiting for ever.
            failures.Add("unexpected " & dialog.GetType().Name & " " & dialog.Text)
            answers.Enqueue(Sub(d) d.DialogResult = DialogResult.Cancel)
        End If
        ' A window is answered once each time it shows. The action is posted, not run in the tick,
        ' so that a window it opens is answered by the ticks of that window's loop.
        answering.Add(dialog)
        Dim hidden As EventHandler = Nothing
        hidden = Sub()
                     answering.Remove(dialog)
                     RemoveHandler dialog.VisibleChanged, hidden
                 End Sub
        AddHandler dialog.VisibleChanged, hidden
        Dim action = answers.Dequeue()
        dialog.BeginInvoke(New MethodInvoker(Sub() Run(action, dialog)))
    End Sub

    ' What the action throws would be lost in the window's loop: it fails the test instead.
    Private Sub Run(action As Action(Of Form), dialog As Form)
        Try
            action(dialog)
        Catch ex As Exception
            failures.Add(ex.ToString())
            dialog.DialogResult = DialogResult.Cancel
        End Try
    End Sub

    ''' <summary>Presses the window's default button, or gives it OK where it has none.</summary>
    Shared Sub OK(dialog As Form)
        If dialog.AcceptButton IsNot Nothing Then
            dialog.AcceptButton.PerformClick()
        Else
            dialog.DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>Fails the test when an answer failed, or a window was missing or unexpected.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        Assert.Empty(failures)
        Assert.Empty(answers)
    End Sub
End Class
