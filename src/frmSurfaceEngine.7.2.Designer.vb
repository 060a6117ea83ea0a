Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

End Class
