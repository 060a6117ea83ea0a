Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurfaceEngine))
        Me.panArea = New System.Windows.Forms.Panel()
        Me.lblSArea = New System.Windows.Forms.Label()
        Me.btnTransferResult = New System.Windows.Forms.Button()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.lblClickAShape = New System.Windows.Forms.Label()
        Me.lblWeight = New System.Windows.Forms.Label()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.lblSurfaceArea = New System.Windows.Forms.Label()
        Me.lblZ = New System.Windows.Forms.Label()
        Me.lblY = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.lblDimensions = New System.Windows.Forms.Label()
        Me.lblShape = New System.Windows.Forms.Label()
        Me.picCone0 = New System.Windows.Forms.PictureBox()
        Me.picSphere0 = New System.Windows.Forms.PictureBox()
        Me.picDisc0 = New System.Windows.Forms.PictureBox()
        Me.picCylinder0 = New System.Windows.Forms.PictureBox()
        Me.picCube0 = New System.Windows.Forms.PictureBox()
        Me.picPlate0 = New System.Windows.Forms.PictureBox()
        Me.picDisc = New System.Windows.Forms.PictureBox()
        Me.picSphere = New System.Windows.Forms.PictureBox()
        Me.picCylinder = New System.Windows.Forms.PictureBox()
        Me.picCone = New System.Windows.Forms.PictureBox()
        Me.picCube = New System.Windows.Forms.PictureBox()
        Me.lblMaterial = New System.Windows.Forms.Label()
        Me.picPlate = New System.Windows.Forms.PictureBox()
        Me.lblKgm3 = New System.Windows.Forms.Label()
        Me.lblLbs = New System.Windows.Forms.Label()
        Me.lblOz = New System.Windows.Forms.Label()
        Me.lblKg = New System.Windows.Forms.Label()
        Me.lblGrams = New System.Windows.Forms.Label()
        Me.txtLbs = New System.Windows.Forms.TextBox()
        Me.txtOz = New System.Windows.Forms.TextBox()
        Me.txtKg = New System.Windows.Forms.TextBox()
        Me.txtGrams = New System.Windows.Forms.TextBox()
        Me.cboMetals = New System.Windows.Forms.ComboBox()
        Me.lblUSGal = New System.Windows.Forms.Label()
        Me.lblUKGal = New System.Windows.Forms.Label()
        Me.lblCuFt = New System.Windows.Forms.Label()
        Me.lblCuIn = New System.Windows.Forms.Label()
        Me.lblLtr = New System.Windows.Forms.Label()
        Me.lblCuCm = New System.Windows.Forms.Label()
        Me.lblCuMm = New System.Windows.Forms.Label()
        Me.txtUSGal = New System.Windows.Forms.TextBox()
        Me.txtUkGal = New System.Windows.Forms.TextBox()
        Me.txtCuFt = New System.Windows.Forms.TextBox()
        Me.txtCuIn = New System.Windows.Forms.TextBox()
        Me.lblSqFt = New System.Windows.Forms.Label()
        Me.lblSqIn = New System.Windows.Forms.Label()
        Me.txtLtr = New System.Windows.Forms.TextBox()
        Me.txtCuCm = New System.Windows.Forms.TextBox()
        Me.txtCuMm = New System.Windows.Forms.TextBox()
        Me.txtSqFt = New System.Windows.Forms.TextBox()
        Me.txtSqIn = New System.Windows.Forms.TextBox()
        Me.lblSqDm = New System.Windows.Forms.Label()
        Me.lblSqCm = New System.Windows.Forms.Label()
        Me.lblSqMm = New System.Windows.Forms.Label()
        Me.txtSqCm = New System.Windows.Forms.TextBox()
        Me.txtSqDm = New System.Windows.Forms.TextBox()
        Me.chkBothSides = New System.Windows.Forms.CheckBox()
        Me.txtSqMm = New System.Windows.Forms.TextBox()
        Me.radInch = New System.Windows.Forms.RadioButton()
        Me.radMM = New System.Windows.Forms.RadioButton()
        Me.txtZ = New System.Windows.Forms.TextBox()
        Me.txtY = New System.Windows.Forms.TextBox()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.iltShapes = New System.Windows.Forms.ImageList(Me.components)
        Me.dgvMetal = New System.Windows.Forms.DataGridView()
        Me.panMetals = New System.Windows.Forms.Panel()
        Me.lblClickColumns = New System.Windows.Forms.Label()
        Me.lblMetals = New System.Windows.Forms.Label()
        Me.panSolutionMakeUp = New System.Windows.Forms.Panel()
        Me.btnPCSearch = New System.Windows.Forms.Button()
        Me.lblProcessChemistry = New System.Windows.Forms.Label()
        Me.lblSelSol = New System.Windows.Forms.Label()
        Me.lblADM2 = New System.Windows.Forms.Label()
        Me.lblDegC = New System.Windows.Forms.Label()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.lblTank = New System.Windows.Forms.Label()
        Me.lblAgitation = New System.Windows.Forms.Label()
        Me.lblAnodes = New System.Windows.Forms.Label()
        Me.lblDeposit = New System.Windows.Forms.Label()
        Me.lblUses = New System.Windows.Forms.Label()
        Me.lblControl = New System.Windows.Forms.Label()
        Me.lblMakUp = New System.Windows.Forms.Label()
        Me.lblEff = New System.Windows.Forms.Label()
        Me.lblpH = New System.Windows.Forms.Label()
        Me.lblCD = New System.Windows.Forms.Label()
        Me.lblMax = New System.Windows.Forms.Label()
        Me.lblMin = New System.Windows.Forms.Label()
        Me.lblTemp = New System.Windows.Forms.Label()
        Me.lblSolution = New System.Windows.Forms.Label()
        Me.txtEff = New System.Windows.Forms.TextBox()
        Me.txtpHMax = New System.Windows.Forms.TextBox()
        Me.txtpHMin = New System.Windows.Forms.TextBox()
        Me.txtCDMax = New System.Windows.Forms.TextBox()
        Me.txtCDMin = New System.Windows.Forms.TextBox()
        Me.txtTempMax = New System.Windows.Forms.TextBox()
        Me.txtTempMin = New System.Windows.Forms.TextBox()
        Me.txtTank = New System.Windows.Forms.TextBox()
        Me.txtAgitation = New System.Windows.Forms.TextBox()
        Me.txtAnodes = New System.Windows.Forms.TextBox()
        Me.txtDepositGuide = New System.Windows.Forms.TextBox()
        Me.txtUses = New System.Windows.Forms.TextBox()
        Me.txtControl = New System.Windows.Forms.TextBox()
        Me.cboSolution = New System.Windows.Forms.ComboBox()
        Me.txtMakeUp = New System.Windows.Forms.TextBox()
        Me.picPanArea = New System.Windows.Forms.PictureBox()
        Me.picPanMetal = New System.Windows.Forms.PictureBox()
        Me.picPanSol = New System.Windows.Forms.PictureBox()
        Me.panPeriodic = New System.Windows.Forms.Panel()
        Me.lblHoverOver = New System.Windows.Forms.Label()
        Me.lblElementData2 = New System.Windows.Forms.Label()
        Me.lblElementData1 = New System.Windows.Forms.Label()
        Me.lblElement = New System.Windows.Forms.Label()
        Me.txtY1 = New System.Windows.Forms.TextBox()
        Me.txtX1 = New System.Windows.Forms.TextBox()
        Me.panElements = New System.Windows.Forms.Panel()
        Me.btnResetElements = New System.Windows.Forms.Button()
        Me.lblCompounds = New System.Windows.Forms.Label()
        Me.dgvCompounds = New System.Windows.Forms.DataGridView()
        Me.lblElementProps = New System.Windows.Forms.Label()
        Me.lblEleClickCol = New System.Windows.Forms.Label()
        Me.dgvElements = New System.Windows.Forms.DataGridView()
        Me.picPeriodic = New System.Windows.Forms.PictureBox()
        Me.picElements = New System.Windows.Forms.PictureBox()
        Me.picPlating = New System.Windows.Forms.PictureBox()
        Me.cboMetal = New System.Windows.Forms.ComboBox()
        Me.cboSolutionType = New System.Windows.Forms.ComboBox()
        Me.txtSAdm = New System.Windows.Forms.TextBox()
        Me.txtSAft = New System.Windows.Forms.TextBox()
        Me.txtThM = New System.Windows.Forms.TextBox()
        Me.txtThIn = New System.Windows.Forms.TextBox()
        Me.txtDepositWt = New System.Windows.Forms.TextBox()
        Me.txtReqA = New System.Windows.Forms.TextBox()
        Me.txtAh = New System.Windows.Forms.TextBox()
        Me.txtPlateTime = New System.Windows.Forms.TextBox()
        Me.txtAtWt = New System.Windows.Forms.TextBox()
        Me.txtDensity = New System.Windows.Forms.TextBox()
        Me.txtValency = New System.Windows.Forms.TextBox()
        Me.txtCCE = New System.Windows.Forms.TextBox()
        Me.txtAdm = New System.Windows.Forms.TextBox()
        Me.txtAft = New System.Windows.Forms.TextBox()
        Me.txtCDMaxft = New System.Windows.Forms.TextBox()
        Me.txtCDMinft = New System.Windows.Forms.TextBox()
        Me.txtCDMindm = New System.Windows.Forms.TextBox()
        Me.txtCDMaxdm = New System.Windows.Forms.TextBox()
        Me.lblMetal = New System.Windows.Forms.Label()
        Me.lblPlatingSol = New System.Windows.Forms.Label()
        Me.lblAtWt = New System.Windows.Forms.Label()
        Me.lblDensity = New System.Windows.Forms.Label()
        Me.lblValency = New System.Windows.Forms.Label()
        Me.lblCCE = New System.Windows.Forms.Label()
        Me.lblSAdm = New System.Windows.Forms.Label()
        Me.lblSurArea = New System.Windows.Forms.Label()
        Me.lblThickness = New System.Windows.Forms.Label()
        Me.lblThM = New System.Windows.Forms.Label()
        Me.lblDenKGM3 = New System.Windows.Forms.Label()
        Me.lblCCEPer = New System.Windows.Forms.Label()
        Me.lblft2 = New System.Windows.Forms.Label()
        Me.lblThin = New System.Windows.Forms.Label()
        Me.lblDepositWeight = New System.Windows.Forms.Label()
        Me.lblDWg = New System.Windows.Forms.Label()
        Me.lblReqA = New System.Windows.Forms.Label()
        Me.lblAh = New System.Windows.Forms.Label()
        Me.lblCurrentDensity = New System.Windows.Forms.Label()
        Me.lblMinMaxAdm2 = New System.Windows.Forms.Label()
        Me.lblMinMaxAft2 = New System.Windows.Forms.Label()
        Me.lblCDMin = New System.Windows.Forms.Label()
        Me.panPlating = New System.Windows.Forms.Panel()
        Me.lblPateDep = New System.Windows.Forms.Label()
        Me.lblSelectMetal = New System.Windows.Forms.Label()
        Me.lblInfomationFaraday = New System.Windows.Forms.Label()
        Me.txtFaradaysLaw = New System.Windows.Forms.TextBox()
        Me.panResults = New System.Windows.Forms.Panel()
        Me.lblPlatingTime = New System.Windows.Forms.Label()
        Me.lblMaxCD = New System.Windows.Forms.Label()
        Me.tbrCD = New System.Windows.Forms.TrackBar()
        Me.mnsFileMenu = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataLibraryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.picConversion = New System.Windows.Forms.PictureBox()
        Me.lblSA = New System.Windows.Forms.Label()
        Me.lblMet = New System.Windows.Forms.Label()
        Me.lblProChem = New System.Windows.Forms.Label()
        Me.lblPerTab = New System.Windows.Forms.Label()
        Me.lblEleProp = New System.Windows.Forms.Label()
        Me.lblPlatDep = New System.Windows.Forms.Label()
        Me.lblConv = New System.Windows.Forms.Label()
        Me.panAbout = New System.Windows.Forms.Panel()
        Me.lblRalnovia = New System.Windows.Forms.Label()
        Me.panwwwvaldavia = New System.Windows.Forms.Panel()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblBuild = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblAboutText = New System.Windows.Forms.Label()
        Me.lblAbout = New System.Windows.Forms.Label()
        Me.panRisk = New System.Windows.Forms.Panel()
        Me.lblClickRisk = New System.Windows.Forms.Label()
        Me.lblRiskPhrases = New System.Windows.Forms.Label()
        Me.dgvRiskPhrases = New System.Windows.Forms.DataGridView()
        Me.lblRisk = New System.Windows.Forms.Label()
        Me.picRisk = New System.Windows.Forms.PictureBox()
        Me.panConvert = New System.Windows.Forms.Panel()
        Me.lblEquals = New System.Windows.Forms.Label()
        Me.lblConvT = New System.Windows.Forms.Label()
        Me.lblConvF = New System.Windows.Forms.Label()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.txtConvert = New System.Windows.Forms.TextBox()
        Me.lstConvert = New System.Windows.Forms.ListBox()
        Me.cboClass = New System.Windows.Forms.ComboBox()
        Me.lblUnitConvert = New System.Windows.Forms.Label()
        Me.webSE = New System.Windows.Forms.WebBrowser()
        Me.tmrSEUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.panRegister = New System.Windows.Forms.Panel()
        Me.lblEPSA = New System.Windows.Forms.Label()
        Me.lblReg = New System.Windows.Forms.Label()
        Me.btnCancelReg = New System.Windows.Forms.Button()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.txtClientData = New System.Windows.Forms.TextBox()
        Me.txtActNo = New System.Windows.Forms.TextBox()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblActRegNo = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.tmrUnregistered = New System.Windows.Forms.Timer(Me.components)
        Me.panAdverts = New System.Windows.Forms.Panel()
        Me.panHeating = New System.Windows.Forms.Panel()
        Me.txtHeatingKey = New System.Windows.Forms.TextBox()
        Me.lblApproximate = New System.Windows.Forms.Label()
        Me.lblMaintainTempPower = New System.Windows.Forms.Label()
        Me.lblHeatUpPower = New System.Windows.Forms.Label()
        Me.lblTotalEnergy = New System.Windows.Forms.Label()
        Me.lblNetenergy = New System.Windows.Forms.Label()
        Me.lblRkW = New System.Windows.Forms.Label()
        Me.lblHLkWh = New System.Windows.Forms.Label()
        Me.panTemp = New System.Windows.Forms.Panel()
        Me.lblHeatingTime = New System.Windows.Forms.Label()
        Me.txtHeatingTime = New System.Windows.Forms.TextBox()
        Me.lblHTM = New System.Windows.Forms.Label()
        Me.lblHTN = New System.Windows.Forms.Label()
        Me.tbrTime = New System.Windows.Forms.TrackBar()
        Me.lblRequiredTemperature = New System.Windows.Forms.Label()
        Me.txtRTC = New System.Windows.Forms.TextBox()
        Me.txtRTF = New System.Windows.Forms.TextBox()
        Me.txtRTMF = New System.Windows.Forms.TextBox()
        Me.txtRTNF = New System.Windows.Forms.TextBox()
        Me.txtRTNC = New System.Windows.Forms.TextBox()
        Me.txtRTMC = New System.Windows.Forms.TextBox()
        Me.lblMaxTemp = New System.Windows.Forms.Label()
        Me.lblMinTemp = New System.Windows.Forms.Label()
        Me.tbrTemp = New System.Windows.Forms.TrackBar()
        Me.lblTDegF = New System.Windows.Forms.Label()
        Me.lblTDegC = New System.Windows.Forms.Label()
        Me.txtRkW = New System.Windows.Forms.TextBox()
        Me.txtTHL = New System.Windows.Forms.TextBox()
        Me.lblAKWh = New System.Windows.Forms.Label()
        Me.lblTVol = New System.Windows.Forms.Label()
        Me.lblHeatLoss = New System.Windows.Forms.Label()
        Me.txtAKWh = New System.Windows.Forms.TextBox()
        Me.lblRoomTemp = New System.Windows.Forms.Label()
        Me.lblADegF = New System.Windows.Forms.Label()
        Me.txtADegF = New System.Windows.Forms.TextBox()
        Me.lblADegC = New System.Windows.Forms.Label()
        Me.txtADegC = New System.Windows.Forms.TextBox()
        Me.lblSolFromTop = New System.Windows.Forms.Label()
        Me.txtTLevel = New System.Windows.Forms.TextBox()
        Me.lblKW = New System.Windows.Forms.Label()
        Me.lblTUSg = New System.Windows.Forms.Label()
        Me.lblTUKg = New System.Windows.Forms.Label()
        Me.txtKW = New System.Windows.Forms.TextBox()
        Me.lblTLtr = New System.Windows.Forms.Label()
        Me.txtTUSg = New System.Windows.Forms.TextBox()
        Me.txtTUKg = New System.Windows.Forms.TextBox()
        Me.txtTLtr = New System.Windows.Forms.TextBox()
        Me.lblTankType = New System.Windows.Forms.Label()
        Me.cboTType = New System.Windows.Forms.ComboBox()
        Me.lblTankH = New System.Windows.Forms.Label()
        Me.lblTankW = New System.Windows.Forms.Label()
        Me.lblTankL = New System.Windows.Forms.Label()
        Me.lblKWh = New System.Windows.Forms.Label()
        Me.lblTankDim = New System.Windows.Forms.Label()
        Me.radTIn = New System.Windows.Forms.RadioButton()
        Me.radTmm = New System.Windows.Forms.RadioButton()
        Me.txtKWh = New System.Windows.Forms.TextBox()
        Me.txtTH = New System.Windows.Forms.TextBox()
        Me.txtTW = New System.Windows.Forms.TextBox()
        Me.txtTL = New System.Windows.Forms.TextBox()
        Me.lblTankHeating = New System.Windows.Forms.Label()
        Me.picHeating = New System.Windows.Forms.PictureBox()
        Me.lblHeating = New System.Windows.Forms.Label()
        Me.lblSEBuild = New System.Windows.Forms.Label()
        Me.panChemicalAnalysis = New System.Windows.Forms.Panel()
        Me.btnCAPrint = New System.Windows.Forms.Button()
        Me.btnCASearch = New System.Windows.Forms.Button()
        Me.dgvMethods = New System.Windows.Forms.DataGridView()
        Me.cboAnaSolution = New System.Windows.Forms.ComboBox()
        Me.lblChemicalAnalysis = New System.Windows.Forms.Label()
        Me.lblMethodInstruction = New System.Windows.Forms.Label()
        Me.lblAnaSolution = New System.Windows.Forms.Label()
        Me.lblProcessType = New System.Windows.Forms.Label()
        Me.txtMethodInstruction = New System.Windows.Forms.TextBox()
        Me.cboAnaProcess = New System.Windows.Forms.ComboBox()
        Me.picChemicalAnalysis = New System.Windows.Forms.PictureBox()
        Me.lblChemAnalysis = New System.Windows.Forms.Label()
        Me.picMetalFinishing = New System.Windows.Forms.PictureBox()
        Me.lblMetalFinishing = New System.Windows.Forms.Label()
        Me.panMetalFinishing = New System.Windows.Forms.Panel()
        Me.btnMFSearch = New System.Windows.Forms.Button()
        Me.dgvSubject = New System.Windows.Forms.DataGridView()
        Me.cboProcess = New System.Windows.Forms.ComboBox()
        Me.lblMetFinish = New System.Windows.Forms.Label()
        Me.lblSubjectData = New System.Windows.Forms.Label()
        Me.lblProcess = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.txtSubjectData = New System.Windows.Forms.TextBox()
        Me.cboCategory = New System.Windows.Forms.ComboBox()
        Me.panSearch = New System.Windows.Forms.Panel()
        Me.lblSearchResult = New System.Windows.Forms.Label()
        Me.lblSearchIn = New System.Windows.Forms.Label()
        Me.chkMetalFinishing = New System.Windows.Forms.CheckBox()
        Me.chkChemicalAnalysis = New System.Windows.Forms.CheckBox()
        Me.chkProcessChemistry = New System.Windows.Forms.CheckBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.dgvSearch = New System.Windows.Forms.DataGridView()
        Me.colID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colInf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSearchData = New System.Windows.Forms.Label()
        Me.lblMoreData = New System.Windows.Forms.Label()
        Me.panArea.SuspendLayout()
        CType(Me.picCone0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSphere0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDisc0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCylinder0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCube0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlate0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDisc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSphere, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCylinder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMetal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMetals.SuspendLayout()
        Me.panSolutionMakeUp.SuspendLayout()
        CType(Me.picPanArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPanMetal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPanSol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panPeriodic.SuspendLayout()
        Me.panElements.SuspendLayout()
        CType(Me.dgvCompounds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvElements, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPeriodic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picElements, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panPlating.SuspendLayout()
        Me.panResults.SuspendLayout()
        CType(Me.tbrCD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnsFileMenu.SuspendLayout()
        CType(Me.picConversion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panAbout.SuspendLayout()
        Me.panRisk.SuspendLayout()
        CType(Me.dgvRiskPhrases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRisk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panConvert.SuspendLayout()
        Me.panRegister.SuspendLayout()
        Me.panHeating.SuspendLayout()
        Me.panTemp.SuspendLayout()
        CType(Me.tbrTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHeating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panChemicalAnalysis.SuspendLayout()
        CType(Me.dgvMethods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChemicalAnalysis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMetalFinishing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMetalFinishing.SuspendLayout()
        CType(Me.dgvSubject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panSearch.SuspendLayout()
        CType(Me.dgvSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'panArea
        Me.panArea.BackgroundImage = CType(resources.GetObject("panArea.BackgroundImage"), System.Drawing.Image)
        Me.panArea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panArea.Controls.Add(Me.lblSArea)
        Me.panArea.Controls.Add(Me.btnTransferResult)
        Me.panArea.Controls.Add(Me.lblQty)
        Me.panArea.Controls.Add(Me.txtQty)
        Me.panArea.Controls.Add(Me.lblClickAShape)
        Me.panArea.Controls.Add(Me.lblWeight)
        Me.panArea.Controls.Add(Me.lblVolume)
        Me.panArea.Controls.Add(Me.lblSurfaceArea)
        Me.panArea.Controls.Add(Me.lblZ)
        Me.panArea.Controls.Add(Me.lblY)
        Me.panArea.Controls.Add(Me.lblX)
        Me.panArea.Controls.Add(Me.lblDimensions)
        Me.panArea.Controls.Add(Me.lblShape)
        Me.panArea.Controls.Add(Me.picCone0)
        Me.panArea.Controls.Add(Me.picSphere0)
        Me.panArea.Controls.Add(Me.picDisc0)
        Me.panArea.Controls.Add(Me.picCylinder0)
        Me.panArea.Controls.Add(Me.picCube0)
        Me.panArea.Controls.Add(Me.picPlate0)
        Me.panArea.Controls.Add(Me.picDisc)
        Me.panArea.Controls.Add(Me.picSphere)
        Me.panArea.Controls.Add(Me.picCylinder)
        Me.panArea.Controls.Add(Me.picCone)
        Me.panArea.Controls.Add(Me.picCube)
        Me.panArea.Controls.Add(Me.lblMaterial)
        Me.panArea.Controls.Add(Me.picPlate)
        Me.panArea.Controls.Add(Me.lblKgm3)
        Me.panArea.Controls.Add(Me.lblLbs)
        Me.panArea.Controls.Add(Me.lblOz)
        Me.panArea.Controls.Add(Me.lblKg)
        Me.panArea.Controls.Add(Me.lblGrams)
        Me.panArea.Controls.Add(Me.txtLbs)
        Me.panArea.Controls.Add(Me.txtOz)
        Me.panArea.Controls.Add(Me.txtKg)
        Me.panArea.Controls.Add(Me.txtGrams)
        Me.panArea.Controls.Add(Me.cboMetals)
        Me.panArea.Controls.Add(Me.lblUSGal)
        Me.panArea.Controls.Add(Me.lblUKGal)
        Me.panArea.Controls.Add(Me.lblCuFt)
        Me.panArea.Controls.Add(Me.lblCuIn)
        Me.panArea.Controls.Add(Me.lblLtr)
        Me.panArea.Controls.Add(Me.lblCuCm)
        Me.panArea.Controls.Add(Me.lblCuMm)
        Me.panArea.Controls.Add(Me.txtUSGal)
        Me.panArea.Controls.Add(Me.txtUkGal)
        Me.panArea.Controls.Add(Me.txtCuFt)
        Me.panArea.Controls.Add(Me.txtCuIn)
        Me.panArea.Controls.Add(Me.lblSqFt)
        Me.panArea.Controls.Add(Me.lblSqIn)
        Me.panArea.Controls.Add(Me.txtLtr)
        Me.panArea.Controls.Add(Me.txtCuCm)
        Me.panArea.Controls.Add(Me.txtCuMm)
        Me.panArea.Controls.Add(Me.txtSqFt)
        Me.panArea.Controls.Add(Me.txtSqIn)
        Me.panArea.Controls.Add(Me.lblSqDm)
        Me.panArea.Controls.Add(Me.lblSqCm)
        Me.panArea.Controls.Add(Me.lblSqMm)
        Me.panArea.Controls.Add(Me.txtSqCm)
        Me.panArea.Controls.Add(Me.txtSqDm)
        Me.panArea.Controls.Add(Me.chkBothSides)
        Me.panArea.Controls.Add(Me.txtSqMm)
        Me.panArea.Controls.Add(Me.radInch)
        Me.panArea.Controls.Add(Me.radMM)
        Me.panArea.Controls.Add(Me.txtZ)
        Me.panArea.Controls.Add(Me.txtY)
        Me.panArea.Controls.Add(Me.txtX)
        Me.panArea.Location = New System.Drawing.Point(1152, 500)
        Me.panArea.Name = "panArea"
        Me.panArea.Size = New System.Drawing.Size(957, 38)
        Me.panArea.TabIndex = 0
        'lblSArea
        Me.lblSArea.AutoSize = True
        Me.lblSArea.BackColor = System.Drawing.Color.Transparent
        Me.lblSArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSArea.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblSArea.Location = New System.Drawing.Point(97, 3)
        Me.lblSArea.Name = "lblSArea"
        Me.lblSArea.Size = New System.Drawing.Size(149, 25)
        Me.lblSArea.TabIndex = 74
        Me.lblSArea.Text = "Surface Area"
        'btnTransferResult
        Me.btnTransferResult.Enabled = False
        Me.btnTransferResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferResult.Location = New System.Drawing.Point(95, 471)
        Me.btnTransferResult.Name = "btnTransferResult"
        Me.btnTransferResult.Size = New System.Drawing.Size(229, 31)
        Me.btnTransferResult.TabIndex = 73
        Me.btnTransferResult.Text = "Transfer Result to Plating Deposit"
        Me.btnTransferResult.UseVisualStyleBackColor = True
        'lblQty
        Me.lblQty.AutoSize = True
        Me.lblQty.BackColor = System.Drawing.Color.Transparent
        Me.lblQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQty.ForeColor = System.Drawing.Color.White
        Me.lblQty.Location = New System.Drawing.Point(92, 368)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(102, 13)
        Me.lblQty.TabIndex = 72
        Me.lblQty.Text = "Quantity of items"
        'txtQty
        Me.txtQty.BackColor = System.Drawing.Color.Gold
        Me.txtQty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Location = New System.Drawing.Point(205, 360)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(55, 26)
        Me.txtQty.TabIndex = 71
        Me.txtQty.Text = "1"
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblClickAShape
        Me.lblClickAShape.AutoSize = True
        Me.lblClickAShape.BackColor = System.Drawing.Color.Transparent
        Me.lblClickAShape.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClickAShape.ForeColor = System.Drawing.Color.Gold
        Me.lblClickAShape.Location = New System.Drawing.Point(88, 35)
        Me.lblClickAShape.Name = "lblClickAShape"
        Me.lblClickAShape.Size = New System.Drawing.Size(141, 20)
        Me.lblClickAShape.TabIndex = 70
        Me.lblClickAShape.Text = "<< Click a shape"
        'lblWeight
        Me.lblWeight.AutoSize = True
        Me.lblWeight.BackColor = System.Drawing.Color.Transparent
        Me.lblWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeight.ForeColor = System.Drawing.Color.White
        Me.lblWeight.Location = New System.Drawing.Point(501, 377)
        Me.lblWeight.Name = "lblWeight"
        Me.lblWeight.Size = New System.Drawing.Size(131, 20)
        Me.lblWeight.TabIndex = 69
        Me.lblWeight.Text = "Weight Results"
        'lblVolume
        Me.lblVolume.AutoSize = True
        Me.lblVolume.BackColor = System.Drawing.Color.Transparent
        Me.lblVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolume.ForeColor = System.Drawing.Color.White
        Me.lblVolume.Location = New System.Drawing.Point(501, 221)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(135, 20)
        Me.lblVolume.TabIndex = 68
        Me.lblVolume.Text = "Volume Results"
        'lblSurfaceArea
        Me.lblSurfaceArea.AutoSize = True
        Me.lblSurfaceArea.BackColor = System.Drawing.Color.Transparent
        Me.lblSurfaceArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurfaceArea.ForeColor = System.Drawing.Color.White
        Me.lblSurfaceArea.Location = New System.Drawing.Point(501, 81)
        Me.lblSurfaceArea.Name = "lblSurfaceArea"
        Me.lblSurfaceArea.Size = New System.Drawing.Size(181, 20)
        Me.lblSurfaceArea.TabIndex = 67
        Me.lblSurfaceArea.Text = "Surface Area Results"
        'lblZ
        Me.lblZ.AutoSize = True
        Me.lblZ.BackColor = System.Drawing.Color.Transparent
        Me.lblZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ.ForeColor = System.Drawing.Color.White
        Me.lblZ.Location = New System.Drawing.Point(103, 227)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(44, 13)
        Me.lblZ.TabIndex = 66
        Me.lblZ.Text = "Height"
        'lblY
        Me.lblY.AutoSize = True
        Me.lblY.BackColor = System.Drawing.Color.Transparent
        Me.lblY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY.ForeColor = System.Drawing.Color.White
        Me.lblY.Location = New System.Drawing.Point(104, 201)
        Me.lblY.Name = "lblY"
        Me.lblY.Size = New System.Drawing.Size(40, 13)
        Me.lblY.TabIndex = 65
        Me.lblY.Text = "Width"
        'lblX
        Me.lblX.AutoSize = True
        Me.lblX.BackColor = System.Drawing.Color.Transparent
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.ForeColor = System.Drawing.Color.White
        Me.lblX.Location = New System.Drawing.Point(104, 175)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(46, 13)
        Me.lblX.TabIndex = 64
        Me.lblX.Text = "Length"
        'lblDimensions
        Me.lblDimensions.AutoSize = True
        Me.lblDimensions.BackColor = System.Drawing.Color.Transparent
        Me.lblDimensions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimensions.ForeColor = System.Drawing.Color.White
        Me.lblDimensions.Location = New System.Drawing.Point(103, 132)
        Me.lblDimensions.Name = "lblDimensions"
        Me.lblDimensions.Size = New System.Drawing.Size(102, 20)
        Me.lblDimensions.TabIndex = 63
        Me.lblDimensions.Text = "Dimensions"
        'lblShape
        Me.lblShape.AutoSize = True
        Me.lblShape.BackColor = System.Drawing.Color.Transparent
        Me.lblShape.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShape.ForeColor = System.Drawing.Color.Yellow
        Me.lblShape.Location = New System.Drawing.Point(101, 66)
        Me.lblShape.Name = "lblShape"
        Me.lblShape.Size = New System.Drawing.Size(229, 39)
        Me.lblShape.TabIndex = 62
        Me.lblShape.Text = "Select shape"
        'picCone0
        Me.picCone0.BackColor = System.Drawing.Color.Transparent
        Me.picCone0.BackgroundImage = CType(resources.GetObject("picCone0.BackgroundImage"), System.Drawing.Image)
        Me.picCone0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCone0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCone0.InitialImage = Nothing
        Me.picCone0.Location = New System.Drawing.Point(3, 427)
        Me.picCone0.Name = "picCone0"
        Me.picCone0.Size = New System.Drawing.Size(79, 79)
        Me.picCone0.TabIndex = 61
        Me.picCone0.TabStop = False
        'picSphere0
        Me.picSphere0.BackColor = System.Drawing.Color.Transparent
        Me.picSphere0.BackgroundImage = CType(resources.GetObject("picSphere0.BackgroundImage"), System.Drawing.Image)
        Me.picSphere0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picSphere0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSphere0.InitialImage = Nothing
        Me.picSphere0.Location = New System.Drawing.Point(3, 258)
        Me.picSphere0.Name = "picSphere0"
        Me.picSphere0.Size = New System.Drawing.Size(79, 79)
        Me.picSphere0.TabIndex = 60
        Me.picSphere0.TabStop = False
        'picDisc0
        Me.picDisc0.BackColor = System.Drawing.Color.Transparent
        Me.picDisc0.BackgroundImage = CType(resources.GetObject("picDisc0.BackgroundImage"), System.Drawing.Image)
        Me.picDisc0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDisc0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picDisc0.InitialImage = Nothing
        Me.picDisc0.Location = New System.Drawing.Point(3, 87)
        Me.picDisc0.Name = "picDisc0"
        Me.picDisc0.Size = New System.Drawing.Size(79, 79)
        Me.picDisc0.TabIndex = 59
        Me.picDisc0.TabStop = False
        'picCylinder0
        Me.picCylinder0.BackColor = System.Drawing.Color.Transparent
        Me.picCylinder0.BackgroundImage = CType(resources.GetObject("picCylinder0.BackgroundImage"), System.Drawing.Image)
        Me.picCylinder0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCylinder0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCylinder0.InitialImage = Nothing
        Me.picCylinder0.Location = New System.Drawing.Point(3, 343)
        Me.picCylinder0.Name = "picCylinder0"
        Me.picCylinder0.Size = New System.Drawing.Size(79, 79)
        Me.picCylinder0.TabIndex = 58
        Me.picCylinder0.TabStop = False
        'picCube0
        Me.picCube0.BackColor = System.Drawing.Color.Transparent
        Me.picCube0.BackgroundImage = CType(resources.GetObject("picCube0.BackgroundImage"), System.Drawing.Image)
        Me.picCube0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCube0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCube0.InitialImage = Nothing
        Me.picCube0.Location = New System.Drawing.Point(3, 172)
        Me.picCube0.Name = "picCube0"
        Me.picCube0.Size = New System.Drawing.Size(79, 79)
        Me.picCube0.TabIndex = 57
        Me.picCube0.TabStop = False
        'picPlate0
        Me.picPlate0.BackColor = System.Drawing.Color.Transparent
        Me.picPlate0.BackgroundImage = CType(resources.GetObject("picPlate0.BackgroundImage"), System.Drawing.Image)
        Me.picPlate0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPlate0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPlate0.InitialImage = Nothing
        Me.picPlate0.Location = New System.Drawing.Point(3, 3)
        Me.picPlate0.Name = "picPlate0"
        Me.picPlate0.Size = New System.Drawing.Size(79, 79)
        Me.picPlate0.TabIndex = 56
        Me.picPlate0.TabStop = False
        Me.picPlate0.Visible = False
        'picDisc
        Me.picDisc.BackColor = System.Drawing.Color.Transparent
        Me.picDisc.BackgroundImage = CType(resources.GetObject("picDisc.BackgroundImage"), System.Drawing.Image)
        Me.picDisc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDisc.InitialImage = Nothing
        Me.picDisc.Location = New System.Drawing.Point(3, 87)
        Me.picDisc.Name = "picDisc"
        Me.picDisc.Size = New System.Drawing.Size(79, 79)
        Me.picDisc.TabIndex = 55
        Me.picDisc.TabStop = False
        'picSphere
        Me.picSphere.BackColor = System.Drawing.Color.Transparent
        Me.picSphere.BackgroundImage = CType(resources.GetObject("picSphere.BackgroundImage"), System.Drawing.Image)
        Me.picSphere.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picSphere.InitialImage = Nothing
        Me.picSphere.Location = New System.Drawing.Point(3, 257)
        Me.picSphere.Name = "picSphere"
        Me.picSphere.Size = New System.Drawing.Size(79, 79)
        Me.picSphere.TabIndex = 54
        Me.picSphere.TabStop = False
        'picCylinder
        Me.picCylinder.BackColor = System.Drawing.Color.Transparent
        Me.picCylinder.BackgroundImage = CType(resources.GetObject("picCylinder.BackgroundImage"), System.Drawing.Image)
        Me.picCylinder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCylinder.InitialImage = Nothing
        Me.picCylinder.Location = New System.Drawing.Point(3, 342)
        Me.picCylinder.Name = "picCylinder"
        Me.picCylinder.Size = New System.Drawing.Size(79, 79)
        Me.picCylinder.TabIndex = 53
        Me.picCylinder.TabStop = False
        'picCone
        Me.picCone.BackColor = System.Drawing.Color.Transparent
        Me.picCone.BackgroundImage = CType(resources.GetObject("picCone.BackgroundImage"), System.Drawing.Image)
        Me.picCone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCone.InitialImage = Nothing
        Me.picCone.Location = New System.Drawing.Point(3, 427)
        Me.picCone.Name = "picCone"
        Me.picCone.Size = New System.Drawing.Size(79, 79)
        Me.picCone.TabIndex = 52
        Me.picCone.TabStop = False
        'picCube
        Me.picCube.BackColor = System.Drawing.Color.Transparent
        Me.picCube.BackgroundImage = CType(resources.GetObject("picCube.BackgroundImage"), System.Drawing.Image)
        Me.picCube.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCube.InitialImage = Nothing
        Me.picCube.Location = New System.Drawing.Point(3, 172)
        Me.picCube.Name = "picCube"
        Me.picCube.Size = New System.Drawing.Size(79, 79)
        Me.picCube.TabIndex = 51
        Me.picCube.TabStop = False
        'lblMaterial
        Me.lblMaterial.AutoSize = True
        Me.lblMaterial.BackColor = System.Drawing.Color.Transparent
        Me.lblMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaterial.ForeColor = System.Drawing.Color.White
        Me.lblMaterial.Location = New System.Drawing.Point(103, 274)
        Me.lblMaterial.Name = "lblMaterial"
        Me.lblMaterial.Size = New System.Drawing.Size(73, 20)
        Me.lblMaterial.TabIndex = 50
        Me.lblMaterial.Text = "Material"
        'picPlate
        Me.picPlate.BackColor = System.Drawing.Color.Transparent
        Me.picPlate.BackgroundImage = CType(resources.GetObject("picPlate.BackgroundImage"), System.Drawing.Image)
        Me.picPlate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPlate.InitialImage = Nothing
        Me.picPlate.Location = New System.Drawing.Point(3, 3)
        Me.picPlate.Name = "picPlate"
        Me.picPlate.Size = New System.Drawing.Size(79, 79)
        Me.picPlate.TabIndex = 49
        Me.picPlate.TabStop = False
        'lblKgm3
        Me.lblKgm3.AutoSize = True
        Me.lblKgm3.BackColor = System.Drawing.Color.Transparent
        Me.lblKgm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKgm3.ForeColor = System.Drawing.Color.White
        Me.lblKgm3.Location = New System.Drawing.Point(103, 329)
        Me.lblKgm3.Name = "lblKgm3"
        Me.lblKgm3.Size = New System.Drawing.Size(73, 13)
        Me.lblKgm3.TabIndex = 48
        Me.lblKgm3.Text = "1000 Kg/m³"
        'lblLbs
        Me.lblLbs.AutoSize = True
        Me.lblLbs.BackColor = System.Drawing.Color.Transparent
        Me.lblLbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbs.ForeColor = System.Drawing.Color.White
        Me.lblLbs.Location = New System.Drawing.Point(877, 442)
        Me.lblLbs.Name = "lblLbs"
        Me.lblLbs.Size = New System.Drawing.Size(27, 13)
        Me.lblLbs.TabIndex = 47
        Me.lblLbs.Text = "Lbs"
        'lblOz
        Me.lblOz.AutoSize = True
        Me.lblOz.BackColor = System.Drawing.Color.Transparent
        Me.lblOz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOz.ForeColor = System.Drawing.Color.White
        Me.lblOz.Location = New System.Drawing.Point(877, 416)
        Me.lblOz.Name = "lblOz"
        Me.lblOz.Size = New System.Drawing.Size(20, 13)
        Me.lblOz.TabIndex = 46
        Me.lblOz.Text = "oz"
        'lblKg
        Me.lblKg.AutoSize = True
        Me.lblKg.BackColor = System.Drawing.Color.Transparent
        Me.lblKg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKg.ForeColor = System.Drawing.Color.White
        Me.lblKg.Location = New System.Drawing.Point(630, 440)
        Me.lblKg.Name = "lblKg"
        Me.lblKg.Size = New System.Drawing.Size(22, 13)
        Me.lblKg.TabIndex = 45
        Me.lblKg.Text = "Kg"
        'lblGrams
        Me.lblGrams.AutoSize = True
        Me.lblGrams.BackColor = System.Drawing.Color.Transparent
        Me.lblGrams.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrams.ForeColor = System.Drawing.Color.White
        Me.lblGrams.Location = New System.Drawing.Point(630, 413)
        Me.lblGrams.Name = "lblGrams"
        Me.lblGrams.Size = New System.Drawing.Size(14, 13)
        Me.lblGrams.TabIndex = 44
        Me.lblGrams.Text = "g"
        'txtLbs
        Me.txtLbs.BackColor = System.Drawing.Color.White
        Me.txtLbs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLbs.ForeColor = System.Drawing.Color.Black
        Me.txtLbs.Location = New System.Drawing.Point(747, 435)
        Me.txtLbs.Name = "txtLbs"
        Me.txtLbs.Size = New System.Drawing.Size(124, 26)
        Me.txtLbs.TabIndex = 43
        Me.txtLbs.Text = "0"
        Me.txtLbs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtOz
        Me.txtOz.BackColor = System.Drawing.Color.White
        Me.txtOz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOz.ForeColor = System.Drawing.Color.Black
        Me.txtOz.Location = New System.Drawing.Point(747, 409)
        Me.txtOz.Name = "txtOz"
        Me.txtOz.Size = New System.Drawing.Size(124, 26)
        Me.txtOz.TabIndex = 42
        Me.txtOz.Text = "0"
        Me.txtOz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtKg
        Me.txtKg.BackColor = System.Drawing.Color.White
        Me.txtKg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKg.ForeColor = System.Drawing.Color.Black
        Me.txtKg.Location = New System.Drawing.Point(505, 435)
        Me.txtKg.Name = "txtKg"
        Me.txtKg.Size = New System.Drawing.Size(119, 26)
        Me.txtKg.TabIndex = 41
        Me.txtKg.Text = "0"
        Me.txtKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtGrams
        Me.txtGrams.BackColor = System.Drawing.Color.White
        Me.txtGrams.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrams.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrams.ForeColor = System.Drawing.Color.Black
        Me.txtGrams.Location = New System.Drawing.Point(505, 408)
        Me.txtGrams.Name = "txtGrams"
        Me.txtGrams.Size = New System.Drawing.Size(119, 26)
        Me.txtGrams.TabIndex = 40
        Me.txtGrams.Text = "0"
        Me.txtGrams.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cboMetals
        Me.cboMetals.BackColor = System.Drawing.SystemColors.Window
        Me.cboMetals.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMetals.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMetals.FormattingEnabled = True
        Me.cboMetals.Location = New System.Drawing.Point(102, 294)
        Me.cboMetals.Name = "cboMetals"
        Me.cboMetals.Size = New System.Drawing.Size(222, 28)
        Me.cboMetals.TabIndex = 38
        'lblUSGal
        Me.lblUSGal.AutoSize = True
        Me.lblUSGal.BackColor = System.Drawing.Color.Transparent
        Me.lblUSGal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUSGal.ForeColor = System.Drawing.Color.White
        Me.lblUSGal.Location = New System.Drawing.Point(878, 337)
        Me.lblUSGal.Name = "lblUSGal"
        Me.lblUSGal.Size = New System.Drawing.Size(64, 13)
        Me.lblUSGal.TabIndex = 37
        Me.lblUSGal.Text = "US Gallon"
        'lblUKGal
        Me.lblUKGal.AutoSize = True
        Me.lblUKGal.BackColor = System.Drawing.Color.Transparent
        Me.lblUKGal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUKGal.ForeColor = System.Drawing.Color.White
        Me.lblUKGal.Location = New System.Drawing.Point(878, 311)
        Me.lblUKGal.Name = "lblUKGal"
        Me.lblUKGal.Size = New System.Drawing.Size(64, 13)
        Me.lblUKGal.TabIndex = 36
        Me.lblUKGal.Text = "UK Gallon"
        'lblCuFt
        Me.lblCuFt.AutoSize = True
        Me.lblCuFt.BackColor = System.Drawing.Color.Transparent
        Me.lblCuFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuFt.ForeColor = System.Drawing.Color.White
        Me.lblCuFt.Location = New System.Drawing.Point(878, 285)
        Me.lblCuFt.Name = "lblCuFt"
        Me.lblCuFt.Size = New System.Drawing.Size(19, 13)
        Me.lblCuFt.TabIndex = 35
        Me.lblCuFt.Text = "ft³"
        'lblCuIn
        Me.lblCuIn.AutoSize = True
        Me.lblCuIn.BackColor = System.Drawing.Color.Transparent
        Me.lblCuIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuIn.ForeColor = System.Drawing.Color.White
        Me.lblCuIn.Location = New System.Drawing.Point(878, 259)
        Me.lblCuIn.Name = "lblCuIn"
        Me.lblCuIn.Size = New System.Drawing.Size(21, 13)
        Me.lblCuIn.TabIndex = 34
        Me.lblCuIn.Text = "in³"
        'lblLtr
        Me.lblLtr.AutoSize = True
        Me.lblLtr.BackColor = System.Drawing.Color.Transparent
        Me.lblLtr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLtr.ForeColor = System.Drawing.Color.White
        Me.lblLtr.Location = New System.Drawing.Point(631, 309)
        Me.lblLtr.Name = "lblLtr"
        Me.lblLtr.Size = New System.Drawing.Size(22, 13)
        Me.lblLtr.TabIndex = 33
        Me.lblLtr.Text = "Ltr"
        'lblCuCm
        Me.lblCuCm.AutoSize = True
        Me.lblCuCm.BackColor = System.Drawing.Color.Transparent
        Me.lblCuCm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuCm.ForeColor = System.Drawing.Color.White
        Me.lblCuCm.Location = New System.Drawing.Point(631, 283)
        Me.lblCuCm.Name = "lblCuCm"
        Me.lblCuCm.Size = New System.Drawing.Size(51, 13)
        Me.lblCuCm.TabIndex = 32
        Me.lblCuCm.Text = "cm³ (ml)"
        'lblCuMm
        Me.lblCuMm.AutoSize = True
        Me.lblCuMm.BackColor = System.Drawing.Color.Transparent
        Me.lblCuMm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuMm.ForeColor = System.Drawing.Color.White
        Me.lblCuMm.Location = New System.Drawing.Point(631, 257)
        Me.lblCuMm.Name = "lblCuMm"
        Me.lblCuMm.Size = New System.Drawing.Size(29, 13)
        Me.lblCuMm.TabIndex = 31
        Me.lblCuMm.Text = "mm³"
        'txtUSGal
        Me.txtUSGal.BackColor = System.Drawing.Color.White
        Me.txtUSGal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUSGal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUSGal.ForeColor = System.Drawing.Color.Black
        Me.txtUSGal.Location = New System.Drawing.Point(747, 330)
        Me.txtUSGal.Name = "txtUSGal"
        Me.txtUSGal.Size = New System.Drawing.Size(124, 26)
        Me.txtUSGal.TabIndex = 30
        Me.txtUSGal.Text = "0"
        Me.txtUSGal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtUkGal
        Me.txtUkGal.BackColor = System.Drawing.Color.White
        Me.txtUkGal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUkGal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUkGal.ForeColor = System.Drawing.Color.Black
        Me.txtUkGal.Location = New System.Drawing.Point(747, 304)
        Me.txtUkGal.Name = "txtUkGal"
        Me.txtUkGal.Size = New System.Drawing.Size(124, 26)
        Me.txtUkGal.TabIndex = 29
        Me.txtUkGal.Text = "0"
        Me.txtUkGal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtCuFt
        Me.txtCuFt.BackColor = System.Drawing.Color.White
        Me.txtCuFt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuFt.ForeColor = System.Drawing.Color.Black
        Me.InitializeMetalsSolutionsElements()
        Me.InitializePlatingMenuAbout()
        Me.InitializeRiskConversionRegisterHeating()
        Me.InitializeHeatingAnalysisFinishingSearch()
        Me.InitializeSearchGridForm()
    End Sub

End Class
