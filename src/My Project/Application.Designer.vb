Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SurfaceEngine.frmSurfaceEngine
        End Sub
    End Class
End Namespace
