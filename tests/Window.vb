''' <summary>
''' Reaches the window as its user does: the controls' own events, raised through their On...
''' methods, and the answers to its message boxes.
''' </summary>
Friend Module Window
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Friend Sub Raise(target As Object, onEvent As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(onEvent, Members).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Clicks a grid's cell: it becomes the current cell, then CellClick is raised.</summary>
    Friend Sub ClickCell(cell As DataGridViewCell)
        cell.DataGridView.CurrentCell = cell
        Raise(cell.DataGridView, "OnCellClick", New DataGridViewCellEventArgs(cell.ColumnIndex, cell.RowIndex))
    End Sub

    Friend Function Field(form As frmSurfaceEngine, name As String) As Object
        Return GetType(frmSurfaceEngine).GetField(name, Members).GetValue(form)
    End Function

    Friend Sub SetField(form As frmSurfaceEngine, name As String, value As Object)
        GetType(frmSurfaceEngine).GetField(name, Members).SetValue(form, value)
    End Sub

    ''' <summary>
    ''' Loads the window with its connection string pointed at the database that the build puts
    ''' beside the tests, since the runner's StartupPath is not the program's folder, and its own
    ''' folder (where SE.System.dll marks the user registered) at `folder`, by default the tests'
    ''' folder. An unregistered window asks half a second after its start; the user says No.
    ''' </summary>
    Friend Function Open(Optional form As frmSurfaceEngine = Nothing, Optional folder As String = Nothing) As frmSurfaceEngine
        form = If(form, New frmSurfaceEngine)
        SetField(form, "dbcs", "Data Source=" & IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "Surface.Engine.dll"))
        SetField(form, "LocalPath", If(folder, TestContext.CurrentContext.TestDirectory) & IO.Path.DirectorySeparatorChar)
        form.Show()
        Answer(Sub() Wait(Function() Not form.tmrUnregistered.Enabled), "No")
        Return form
    End Function

    Friend Sub Wait(done As Func(Of Boolean), Optional seconds As Double = 10)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Does what raises a message box, answers the box with the button that reads `button` and
    ''' returns the box's caption, or Nothing when no box came.
    ''' </summary>
    Friend Function Answer(action As Action, Optional button As String = "OK") As String
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   caption = box.Text
                                   box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return caption
    End Function
End Module

''' <summary>A fixture whose every test has a window of its own, loaded as Open loads it.</summary>
Public MustInherit Class WindowTests
    Protected form As frmSurfaceEngine

    <SetUp>
    Public Sub OpenWindow()
        form = Open()
    End Sub

    <TearDown>
    Public Sub CloseWindow()
        form.Dispose()
    End Sub
End Class
