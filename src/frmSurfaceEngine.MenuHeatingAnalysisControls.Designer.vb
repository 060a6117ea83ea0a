Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnPCSearch As System.Windows.Forms.Button
    Friend WithEvents btnResetElements As System.Windows.Forms.Button
    Friend WithEvents lblCompounds As System.Windows.Forms.Label
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowLabelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataLibraryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblRalnovia As System.Windows.Forms.Label
    Friend WithEvents txtHeatingKey As System.Windows.Forms.TextBox
    Friend WithEvents lblApproximate As System.Windows.Forms.Label
    Friend WithEvents lblMaintainTempPower As System.Windows.Forms.Label
    Friend WithEvents lblHeatUpPower As System.Windows.Forms.Label
    Friend WithEvents lblTotalEnergy As System.Windows.Forms.Label
    Friend WithEvents lblNetenergy As System.Windows.Forms.Label
    Friend WithEvents lblRkW As System.Windows.Forms.Label
    Friend WithEvents lblHLkWh As System.Windows.Forms.Label
    Friend WithEvents panTemp As System.Windows.Forms.Panel
    Friend WithEvents lblHeatingTime As System.Windows.Forms.Label
    Friend WithEvents lblHTM As System.Windows.Forms.Label
    Friend WithEvents lblHTN As System.Windows.Forms.Label
    Friend WithEvents lblRequiredTemperature As System.Windows.Forms.Label
    Friend WithEvents txtRTMF As System.Windows.Forms.TextBox
    Friend WithEvents txtRTMC As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxTemp As System.Windows.Forms.Label
    Friend WithEvents lblMinTemp As System.Windows.Forms.Label
    Friend WithEvents lblAKWh As System.Windows.Forms.Label
    Friend WithEvents lblKW As System.Windows.Forms.Label
    Friend WithEvents lblKWh As System.Windows.Forms.Label
    Friend WithEvents lblSEBuild As System.Windows.Forms.Label
    Friend WithEvents btnCAPrint As System.Windows.Forms.Button
    Friend WithEvents btnCASearch As System.Windows.Forms.Button
    Friend WithEvents lblChemicalAnalysis As System.Windows.Forms.Label
    Friend WithEvents lblMethodInstruction As System.Windows.Forms.Label
    Friend WithEvents lblAnaSolution As System.Windows.Forms.Label
    Friend WithEvents lblProcessType As System.Windows.Forms.Label
    Friend WithEvents picChemicalAnalysis As System.Windows.Forms.PictureBox
    Friend WithEvents picMetalFinishing As System.Windows.Forms.PictureBox
    Friend WithEvents btnMFSearch As System.Windows.Forms.Button
    Friend WithEvents lblMetFinish As System.Windows.Forms.Label
    Friend WithEvents lblSubjectData As System.Windows.Forms.Label
    Friend WithEvents lblProcess As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblSearchIn As System.Windows.Forms.Label
    Friend WithEvents colID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colInf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblSearchData As System.Windows.Forms.Label

End Class
