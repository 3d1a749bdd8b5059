''' <summary>
''' Drives the program's forms on the test's thread as a user would: it closes every message box
''' that the program shows, noting its text, and runs each queued step once a form of its type is
''' shown, so that steps can act inside modal dialogs.
''' </summary>
Friend Class Driver
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private WithEvents messageTimer As New Timer With {.Interval = 50, .Enabled = True}
    Private WithEvents stepTimer As New Timer With {.Interval = 50, .Enabled = True}

    ''' <summary>
    ''' Queues a step that runs once a form of type T is shown.
    ''' </summary>
    Public Sub [When](Of T As Form)(action As Action(Of T))
        steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(DirectCast(f, T))))
    End Sub

    Private Sub messageTimer_Tick(sender As Object, e As EventArgs) Handles messageTimer.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)))
                form.Close()
            End If
        Next
    End Sub

    Private Sub stepTimer_Tick(sender As Object, e As EventArgs) Handles stepTimer.Tick
        If steps.Count = 0 Then Return
        Dim form As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.GetType() Is steps.Peek().Key)
        If form IsNot Nothing Then
            stepTimer.Enabled = False
            steps.Dequeue().Value.Invoke(form)
            stepTimer.Enabled = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        messageTimer.Dispose()
        stepTimer.Dispose()
    End Sub
End Class
