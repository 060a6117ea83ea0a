Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtADegC As System.Windows.Forms.TextBox
    Friend WithEvents txtTHL As System.Windows.Forms.TextBox
    Friend WithEvents txtRTC As System.Windows.Forms.TextBox
    Friend WithEvents txtRTF As System.Windows.Forms.TextBox
    Friend WithEvents txtRTNF As System.Windows.Forms.TextBox
    Friend WithEvents txtRTNC As System.Windows.Forms.TextBox
    Friend WithEvents txtHeatingTime As System.Windows.Forms.TextBox
    Friend WithEvents txtKWh As System.Windows.Forms.TextBox
    Friend WithEvents tbrTemp As System.Windows.Forms.TrackBar
    Friend WithEvents txtKW As System.Windows.Forms.TextBox
    Friend WithEvents tbrTime As System.Windows.Forms.TrackBar
    Friend WithEvents txtAKWh As System.Windows.Forms.TextBox
    Friend WithEvents txtRkW As System.Windows.Forms.TextBox
    Friend WithEvents panChemicalAnalysis As System.Windows.Forms.Panel
    Friend WithEvents cboAnaSolution As System.Windows.Forms.ComboBox
    Friend WithEvents txtMethodInstruction As System.Windows.Forms.TextBox
    Friend WithEvents cboAnaProcess As System.Windows.Forms.ComboBox
    Friend WithEvents lblChemAnalysis As System.Windows.Forms.Label
    Friend WithEvents dgvMethods As System.Windows.Forms.DataGridView
    Friend WithEvents lblMetalFinishing As System.Windows.Forms.Label
    Friend WithEvents panMetalFinishing As System.Windows.Forms.Panel
    Friend WithEvents dgvSubject As System.Windows.Forms.DataGridView
    Friend WithEvents cboProcess As System.Windows.Forms.ComboBox
    Friend WithEvents txtSubjectData As System.Windows.Forms.TextBox
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents dgvCompounds As System.Windows.Forms.DataGridView
    Friend WithEvents panSearch As System.Windows.Forms.Panel
    Friend WithEvents dgvSearch As System.Windows.Forms.DataGridView

End Class
