<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms on the test's thread as a user would: it closes every message box
''' that the program shows, noting its text, and runs each queued step once a form of its type is
''' shown, so that steps can act inside modal dialogs.
''' </summary>
Friend Class Driver
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private Shared failure As Exception
    Private ReadOnly steps As New List(Of Timer)
    Private WithEvents messageTimer As New Timer With {.Interval = 50, .Enabled = True}

    ''' <summary>
    ''' Runs a test on a thread of its own, so that it gets its own default form instances, with a
    ''' new database in a temporary folder and no password entered.
    ''' </summary>
    Public Shared Sub Run(test As Action(Of Driver))
        failure = Nothing
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) Fail(e.Exception)
        Dim thread As New Threading.Thread(
            Sub()
                Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
                IO.Directory.CreateDirectory(folder)
                AppDomain.CurrentDomain.SetData("DataDirectory", folder)
                KKPassword = Nothing
                AddHandler Application.ThreadException, record
                Try
                    Using driver As New Driver()
                        test(driver)
                    End Using
                Catch ex As Exception
                    Fail(ex)
                Finally
                    RemoveHandler Application.ThreadException, record
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                    IO.Directory.Delete(folder, True)
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        Assert.True(thread.Join(TimeSpan.FromMinutes(1)), "The test did not end within a minute.")
        If failure IsNot Nothing Then
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    ''' <summary>
    ''' Notes the first failure and closes every open form, so that no modal dialog waits for a step.
    ''' </summary>
    Private Shared Sub Fail(ex As Exception)
        failure = If(failure, ex)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    ''' <summary>
    ''' Queues a step that runs once a form of type T is shown, after the steps queued before it.
    ''' </summary>
    Public Sub [When](Of T As Form)(action As Action(Of T))
        [When](GetType(T).Name, Sub(form) action(DirectCast(form, T)))
    End Sub

    ''' <summary>
    ''' Each step has a timer of its own: a timer does not tick again while its own step waits in
    ''' a modal dialog, but the next step's does.
    ''' </summary>
    Public Sub [When](formTypeName As String, action As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim form As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = formTypeName AndAlso Shown(f))
                If steps(0) Is timer AndAlso form IsNot Nothing Then
                    steps.Remove(timer)
                    timer.Dispose()
                    Try
                        action(form)
                    Catch ex As Exception
                        Fail(ex)
                    End Try
                End If
            End Sub
        steps.Add(timer)
        timer.Start()
    End Sub

    ''' <summary>
    ''' Whether Mono's form has raised Shown, that is, its Load has ended.
    ''' </summary>
    Private Shared Function Shown(form As Form) As Boolean
        Return CBool(GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form))
    End Function

    ''' <summary>
    ''' Types the text into the first cell of the grid, as a user does.
    ''' </summary>
    Public Shared Sub Type(grid As DataGridView, text As String)
        grid.CurrentCell = grid.Rows(0).Cells(0)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ''' <summary>
    ''' The rows of a table as the program's own table adapter reads them from the database.
    ''' </summary>
    Public Shared Function Stored(adapter As eresumeDataSetTableAdapters.TableAdapterBase, tableName As String) As DataTable
        Dim table As DataTable = New eresumeDataSet().Tables(tableName)
        adapter.Fill(table)
        Return table
    End Function

    ''' <summary>
    ''' Changes the stored rows of a table through the program's own table adapter.
    ''' </summary>
    Public Shared Sub Store(adapter As eresumeDataSetTableAdapters.TableAdapterBase, tableName As String, change As Action(Of DataTable))
        Dim table As DataTable = Stored(adapter, tableName)
        change(table)
        adapter.Update(table)
    End Sub

    ''' <summary>
    ''' The grid on the tab page whose first column shows the given column of the table.
    ''' </summary>
    Public Shared Function Grid(page As TabPage, columnName As String) As DataGridView
        Return page.Controls.OfType(Of DataGridView).First(Function(g) g.Columns(0).DataPropertyName = columnName)
    End Function

    Private Sub messageTimer_Tick(sender As Object, e As EventArgs) Handles messageTimer.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)))
                form.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        messageTimer.Dispose()
        For Each timer As Timer In steps
            timer.Dispose()
        Next
        Assert.Empty(steps)
    End Sub
End Class
