''' <summary>
''' Reaches the window as its user does: the controls' own events, raised through their On...
''' methods, and the answers to its message boxes.
''' </summary>
Friend Module Window
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Friend Sub Raise(target As Object, onEvent As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(onEvent, Members).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Friend Function Field(form As frmSurfaceEngine, name As String) As Object
        Return GetType(frmSurfaceEngine).GetField(name, Members).GetValue(form)
    End Function

    Friend Sub SetField(form As frmSurfaceEngine, name As String, value As Object)
        GetType(frmSurfaceEngine).GetField(name, Members).SetValue(form, value)
    End Sub

    Friend Function Open() As frmSurfaceEngine
        Dim form As New frmSurfaceEngine
        form.Show()
        Return form
    End Function
End Module
