Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Menu items declared below are WithEvents too, so their Click handlers follow the same
    ''' reassignment rule as the other controls.
    ''' </summary>
    Friend WithEvents mnsFileMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#End Region

End Class
