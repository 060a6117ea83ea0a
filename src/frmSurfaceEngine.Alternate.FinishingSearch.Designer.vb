Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFinishingSearch()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurfaceEngine))
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvMethods.Name = "dgvMethods"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMethods.RowHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.dgvMethods.RowHeadersWidth = 21
        Me.dgvMethods.Size = New System.Drawing.Size(1229, 229)
        Me.dgvMethods.TabIndex = 77
        '
        'cboAnaSolution
        '
        Me.cboAnaSolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnaSolution.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnaSolution.FormattingEnabled = True
        Me.cboAnaSolution.Location = New System.Drawing.Point(155, 76)
        Me.cboAnaSolution.Margin = New System.Windows.Forms.Padding(4)
        Me.cboAnaSolution.Name = "cboAnaSolution"
        Me.cboAnaSolution.Size = New System.Drawing.Size(797, 28)
        Me.cboAnaSolution.TabIndex = 73
        '
        'lblChemicalAnalysis
        '
        Me.lblChemicalAnalysis.AutoSize = True
        Me.lblChemicalAnalysis.BackColor = System.Drawing.Color.Transparent
        Me.lblChemicalAnalysis.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChemicalAnalysis.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblChemicalAnalysis.Location = New System.Drawing.Point(15, 0)
        Me.lblChemicalAnalysis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblChemicalAnalysis.Name = "lblChemicalAnalysis"
        Me.lblChemicalAnalysis.Size = New System.Drawing.Size(205, 25)
        Me.lblChemicalAnalysis.TabIndex = 72
        Me.lblChemicalAnalysis.Text = "Chemical Analysis"
        '
        'lblMethodInstruction
        '
        Me.lblMethodInstruction.AutoSize = True
        Me.lblMethodInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblMethodInstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMethodInstruction.ForeColor = System.Drawing.Color.White
        Me.lblMethodInstruction.Location = New System.Drawing.Point(17, 352)
        Me.lblMethodInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMethodInstruction.Name = "lblMethodInstruction"
        Me.lblMethodInstruction.Size = New System.Drawing.Size(113, 13)
        Me.lblMethodInstruction.TabIndex = 23
        Me.lblMethodInstruction.Text = "Method Instruction"
        '
        'lblAnaSolution
        '
        Me.lblAnaSolution.AutoSize = True
        Me.lblAnaSolution.BackColor = System.Drawing.Color.Transparent
        Me.lblAnaSolution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnaSolution.ForeColor = System.Drawing.Color.White
        Me.lblAnaSolution.Location = New System.Drawing.Point(76, 86)
        Me.lblAnaSolution.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAnaSolution.Name = "lblAnaSolution"
        Me.lblAnaSolution.Size = New System.Drawing.Size(53, 13)
        Me.lblAnaSolution.TabIndex = 22
        Me.lblAnaSolution.Text = "Solution"
        '
        'lblProcessType
        '
        Me.lblProcessType.AutoSize = True
        Me.lblProcessType.BackColor = System.Drawing.Color.Transparent
        Me.lblProcessType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessType.ForeColor = System.Drawing.Color.White
        Me.lblProcessType.Location = New System.Drawing.Point(35, 44)
        Me.lblProcessType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProcessType.Name = "lblProcessType"
        Me.lblProcessType.Size = New System.Drawing.Size(84, 13)
        Me.lblProcessType.TabIndex = 15
        Me.lblProcessType.Text = "Process Type"
        '
        'txtMethodInstruction
        '
        Me.txtMethodInstruction.BackColor = System.Drawing.Color.Black
        Me.txtMethodInstruction.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMethodInstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMethodInstruction.ForeColor = System.Drawing.Color.Gold
        Me.txtMethodInstruction.Location = New System.Drawing.Point(21, 372)
        Me.txtMethodInstruction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMethodInstruction.Multiline = True
        Me.txtMethodInstruction.Name = "txtMethodInstruction"
        Me.txtMethodInstruction.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMethodInstruction.Size = New System.Drawing.Size(1226, 350)
        Me.txtMethodInstruction.TabIndex = 3
        '
        'cboAnaProcess
        '
        Me.cboAnaProcess.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnaProcess.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAnaProcess.FormattingEnabled = True
        Me.cboAnaProcess.Location = New System.Drawing.Point(155, 34)
        Me.cboAnaProcess.Margin = New System.Windows.Forms.Padding(4)
        Me.cboAnaProcess.Name = "cboAnaProcess"
        Me.cboAnaProcess.Size = New System.Drawing.Size(797, 28)
        Me.cboAnaProcess.TabIndex = 1
        '
        'picChemicalAnalysis
        '
        Me.picChemicalAnalysis.BackColor = System.Drawing.Color.OrangeRed
        Me.picChemicalAnalysis.BackgroundImage = CType(resources.GetObject("picChemicalAnalysis.BackgroundImage"), System.Drawing.Image)
        Me.picChemicalAnalysis.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picChemicalAnalysis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picChemicalAnalysis.Location = New System.Drawing.Point(3, 191)
        Me.picChemicalAnalysis.Margin = New System.Windows.Forms.Padding(4)
        Me.picChemicalAnalysis.Name = "picChemicalAnalysis"
        Me.picChemicalAnalysis.Size = New System.Drawing.Size(67, 62)
        Me.picChemicalAnalysis.TabIndex = 35
        Me.picChemicalAnalysis.TabStop = False
        Me.picChemicalAnalysis.Tag = "Process Chemistry"
        '
        'lblChemAnalysis
        '
        Me.lblChemAnalysis.BackColor = System.Drawing.Color.OrangeRed
        Me.lblChemAnalysis.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChemAnalysis.ForeColor = System.Drawing.Color.Black
        Me.lblChemAnalysis.Location = New System.Drawing.Point(78, 192)
        Me.lblChemAnalysis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblChemAnalysis.Name = "lblChemAnalysis"
        Me.lblChemAnalysis.Size = New System.Drawing.Size(112, 60)
        Me.lblChemAnalysis.TabIndex = 36
        Me.lblChemAnalysis.Text = "Chemical Analysis Methods"
        Me.lblChemAnalysis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picMetalFinishing
        '
        Me.picMetalFinishing.BackColor = System.Drawing.Color.Lime
        Me.picMetalFinishing.BackgroundImage = CType(resources.GetObject("picMetalFinishing.BackgroundImage"), System.Drawing.Image)
        Me.picMetalFinishing.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picMetalFinishing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMetalFinishing.Location = New System.Drawing.Point(3, 253)
        Me.picMetalFinishing.Margin = New System.Windows.Forms.Padding(4)
        Me.picMetalFinishing.Name = "picMetalFinishing"
        Me.picMetalFinishing.Size = New System.Drawing.Size(67, 62)
        Me.picMetalFinishing.TabIndex = 38
        Me.picMetalFinishing.TabStop = False
        Me.picMetalFinishing.Tag = "Unit Conversions"
        '
        'lblMetalFinishing
        '
        Me.lblMetalFinishing.BackColor = System.Drawing.Color.Lime
        Me.lblMetalFinishing.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetalFinishing.ForeColor = System.Drawing.Color.Black
        Me.lblMetalFinishing.Location = New System.Drawing.Point(78, 256)
        Me.lblMetalFinishing.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMetalFinishing.Name = "lblMetalFinishing"
        Me.lblMetalFinishing.Size = New System.Drawing.Size(112, 60)
        Me.lblMetalFinishing.TabIndex = 40
        Me.lblMetalFinishing.Text = "Metal Finishing Data"
        Me.lblMetalFinishing.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'panMetalFinishing
        '
        Me.panMetalFinishing.BackgroundImage = CType(resources.GetObject("panMetalFinishing.BackgroundImage"), System.Drawing.Image)
        Me.panMetalFinishing.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panMetalFinishing.Controls.Add(Me.btnMFSearch)
        Me.panMetalFinishing.Controls.Add(Me.dgvSubject)
        Me.panMetalFinishing.Controls.Add(Me.cboProcess)
        Me.panMetalFinishing.Controls.Add(Me.lblMetFinish)
        Me.panMetalFinishing.Controls.Add(Me.lblSubjectData)
        Me.panMetalFinishing.Controls.Add(Me.lblProcess)
        Me.panMetalFinishing.Controls.Add(Me.lblCategory)
        Me.panMetalFinishing.Controls.Add(Me.txtSubjectData)
        Me.panMetalFinishing.Controls.Add(Me.cboCategory)
        Me.panMetalFinishing.Location = New System.Drawing.Point(1523, 110)
        Me.panMetalFinishing.Margin = New System.Windows.Forms.Padding(4)
        Me.panMetalFinishing.Name = "panMetalFinishing"
        Me.panMetalFinishing.Size = New System.Drawing.Size(1329, 38)
        Me.panMetalFinishing.TabIndex = 42
        '
        'btnMFSearch
        '
        Me.btnMFSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnMFSearch.Image = CType(resources.GetObject("btnMFSearch.Image"), System.Drawing.Image)
        Me.btnMFSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMFSearch.Location = New System.Drawing.Point(1123, 23)
        Me.btnMFSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMFSearch.Name = "btnMFSearch"
        Me.btnMFSearch.Size = New System.Drawing.Size(96, 37)
        Me.btnMFSearch.TabIndex = 81
        Me.btnMFSearch.Text = "     Search"
        Me.btnMFSearch.UseVisualStyleBackColor = False
        '
        'dgvSubject
        '
        Me.dgvSubject.AllowUserToAddRows = False
        Me.dgvSubject.AllowUserToDeleteRows = False
        Me.dgvSubject.AllowUserToOrderColumns = True
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.DarkRed
        Me.dgvSubject.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle45
        Me.dgvSubject.BackgroundColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSubject.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.dgvSubject.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSubject.DefaultCellStyle = DataGridViewCellStyle46
        Me.dgvSubject.EnableHeadersVisualStyles = False
        Me.dgvSubject.Location = New System.Drawing.Point(21, 118)
        Me.dgvSubject.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvSubject.Name = "dgvSubject"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSubject.RowHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.dgvSubject.RowHeadersWidth = 21
        Me.dgvSubject.Size = New System.Drawing.Size(1247, 255)
        Me.dgvSubject.TabIndex = 77
        '
        'cboProcess
        '
        Me.cboProcess.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProcess.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProcess.FormattingEnabled = True
        Me.cboProcess.Location = New System.Drawing.Point(107, 76)
        Me.cboProcess.Margin = New System.Windows.Forms.Padding(4)
        Me.cboProcess.Name = "cboProcess"
        Me.cboProcess.Size = New System.Drawing.Size(797, 28)
        Me.cboProcess.TabIndex = 73
        '
        'lblMetFinish
        '
        Me.lblMetFinish.AutoSize = True
        Me.lblMetFinish.BackColor = System.Drawing.Color.Transparent
        Me.lblMetFinish.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetFinish.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblMetFinish.Location = New System.Drawing.Point(15, 0)
        Me.lblMetFinish.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMetFinish.Name = "lblMetFinish"
        Me.lblMetFinish.Size = New System.Drawing.Size(229, 25)
        Me.lblMetFinish.TabIndex = 72
        Me.lblMetFinish.Text = "Metal Finishing Data"
        '
        'lblSubjectData
        '
        Me.lblSubjectData.AutoSize = True
        Me.lblSubjectData.BackColor = System.Drawing.Color.Transparent
        Me.lblSubjectData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjectData.ForeColor = System.Drawing.Color.White
        Me.lblSubjectData.Location = New System.Drawing.Point(17, 377)
        Me.lblSubjectData.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSubjectData.Name = "lblSubjectData"
        Me.lblSubjectData.Size = New System.Drawing.Size(81, 13)
        Me.lblSubjectData.TabIndex = 23
        Me.lblSubjectData.Text = "Subject Data"
        '
        'lblProcess
        '
        Me.lblProcess.AutoSize = True
        Me.lblProcess.BackColor = System.Drawing.Color.Transparent
        Me.lblProcess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess.ForeColor = System.Drawing.Color.White
        Me.lblProcess.Location = New System.Drawing.Point(24, 92)
        Me.lblProcess.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProcess.Name = "lblProcess"
        Me.lblProcess.Size = New System.Drawing.Size(52, 13)
        Me.lblProcess.TabIndex = 22
        Me.lblProcess.Text = "Process"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.ForeColor = System.Drawing.Color.White
        Me.lblCategory.Location = New System.Drawing.Point(17, 44)
        Me.lblCategory.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(57, 13)
        Me.lblCategory.TabIndex = 15
        Me.lblCategory.Text = "Category"
        '
        'txtSubjectData
        '
        Me.txtSubjectData.BackColor = System.Drawing.Color.Black
        Me.txtSubjectData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubjectData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectData.ForeColor = System.Drawing.Color.Gold
        Me.txtSubjectData.Location = New System.Drawing.Point(19, 396)
        Me.txtSubjectData.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSubjectData.Multiline = True
        Me.txtSubjectData.Name = "txtSubjectData"
        Me.txtSubjectData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSubjectData.Size = New System.Drawing.Size(1249, 327)
        Me.txtSubjectData.TabIndex = 3
        '
        'cboCategory
        '
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCategory.FormattingEnabled = True
        Me.cboCategory.Location = New System.Drawing.Point(107, 34)
        Me.cboCategory.Margin = New System.Windows.Forms.Padding(4)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(797, 28)
        Me.cboCategory.TabIndex = 1
        '
        'panSearch
        '
        Me.panSearch.BackgroundImage = CType(resources.GetObject("panSearch.BackgroundImage"), System.Drawing.Image)
        Me.panSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panSearch.Controls.Add(Me.lblSearchResult)
        Me.panSearch.Controls.Add(Me.lblSearchIn)
        Me.panSearch.Controls.Add(Me.chkMetalFinishing)
        Me.panSearch.Controls.Add(Me.chkChemicalAnalysis)
        Me.panSearch.Controls.Add(Me.chkProcessChemistry)
        Me.panSearch.Controls.Add(Me.btnSearch)
        Me.panSearch.Controls.Add(Me.txtSearch)
        Me.panSearch.Controls.Add(Me.dgvSearch)
        Me.panSearch.Controls.Add(Me.lblSearchData)
        Me.panSearch.Location = New System.Drawing.Point(1272, 751)
        Me.panSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.panSearch.Name = "panSearch"
        Me.panSearch.Size = New System.Drawing.Size(1301, 30)
        Me.panSearch.TabIndex = 43
        '
        'lblSearchResult
        '
        Me.lblSearchResult.AutoSize = True
        Me.lblSearchResult.BackColor = System.Drawing.Color.Transparent
        Me.lblSearchResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearchResult.ForeColor = System.Drawing.Color.Gold
        Me.lblSearchResult.Location = New System.Drawing.Point(648, 693)
        Me.lblSearchResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSearchResult.Name = "lblSearchResult"
        Me.lblSearchResult.Size = New System.Drawing.Size(0, 20)
        Me.lblSearchResult.TabIndex = 84
        '
        'lblSearchIn
        '
        Me.lblSearchIn.AutoSize = True
        Me.lblSearchIn.BackColor = System.Drawing.Color.Transparent
        Me.lblSearchIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearchIn.ForeColor = System.Drawing.Color.White
        Me.lblSearchIn.Location = New System.Drawing.Point(28, 661)
        Me.lblSearchIn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSearchIn.Name = "lblSearchIn"
        Me.lblSearchIn.Size = New System.Drawing.Size(85, 20)
        Me.lblSearchIn.TabIndex = 83
        Me.lblSearchIn.Text = "Search in"
        '
        'chkMetalFinishing
        '
        Me.chkMetalFinishing.AutoSize = True
        Me.chkMetalFinishing.BackColor = System.Drawing.Color.Transparent
        Me.chkMetalFinishing.Checked = True
        Me.chkMetalFinishing.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMetalFinishing.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMetalFinishing.ForeColor = System.Drawing.Color.White
        Me.chkMetalFinishing.Location = New System.Drawing.Point(161, 692)
        Me.chkMetalFinishing.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMetalFinishing.Name = "chkMetalFinishing"
        Me.chkMetalFinishing.Size = New System.Drawing.Size(173, 24)
        Me.chkMetalFinishing.TabIndex = 82
        Me.chkMetalFinishing.Text = "Metal Finishing Data"
        Me.chkMetalFinishing.UseVisualStyleBackColor = False
        '
        'chkChemicalAnalysis
        '
        Me.chkChemicalAnalysis.AutoSize = True
        Me.chkChemicalAnalysis.BackColor = System.Drawing.Color.Transparent
        Me.chkChemicalAnalysis.Checked = True
        Me.chkChemicalAnalysis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChemicalAnalysis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChemicalAnalysis.ForeColor = System.Drawing.Color.White
        Me.chkChemicalAnalysis.Location = New System.Drawing.Point(161, 662)
        Me.chkChemicalAnalysis.Margin = New System.Windows.Forms.Padding(4)
        Me.chkChemicalAnalysis.Name = "chkChemicalAnalysis"
        Me.chkChemicalAnalysis.Size = New System.Drawing.Size(194, 24)
        Me.chkChemicalAnalysis.TabIndex = 81
        Me.chkChemicalAnalysis.Text = "Chemical Analysis Data"
        Me.chkChemicalAnalysis.UseVisualStyleBackColor = False
        '
        'chkProcessChemistry
        '
        Me.chkProcessChemistry.AutoSize = True
        Me.chkProcessChemistry.BackColor = System.Drawing.Color.Transparent
        Me.chkProcessChemistry.Checked = True
        Me.chkProcessChemistry.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkProcessChemistry.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProcessChemistry.ForeColor = System.Drawing.Color.White
        Me.chkProcessChemistry.Location = New System.Drawing.Point(161, 634)
        Me.chkProcessChemistry.Margin = New System.Windows.Forms.Padding(4)
        Me.chkProcessChemistry.Name = "chkProcessChemistry"
        Me.chkProcessChemistry.Size = New System.Drawing.Size(198, 24)
        Me.chkProcessChemistry.TabIndex = 80
        Me.chkProcessChemistry.Text = "Process Chemisrty Data"
        Me.chkProcessChemistry.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSearch.Location = New System.Drawing.Point(1167, 642)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(96, 37)
        Me.btnSearch.TabIndex = 79
        Me.btnSearch.Text = "     Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(653, 644)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(504, 26)
        Me.txtSearch.TabIndex = 78
        '
        'dgvSearch
        '
        Me.dgvSearch.AllowUserToAddRows = False
        Me.dgvSearch.AllowUserToDeleteRows = False
        Me.dgvSearch.AllowUserToOrderColumns = True
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.DarkRed
        Me.dgvSearch.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle48
        Me.dgvSearch.BackgroundColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSearch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.dgvSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSearch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colID, Me.colCat, Me.colSub, Me.colDes, Me.colInf})
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSearch.DefaultCellStyle = DataGridViewCellStyle50
        Me.dgvSearch.EnableHeadersVisualStyles = False
        Me.dgvSearch.Location = New System.Drawing.Point(21, 34)
        Me.dgvSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvSearch.Name = "dgvSearch"
        Me.dgvSearch.ReadOnly = True
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSearch.RowHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.dgvSearch.RowHeadersWidth = 21
        Me.dgvSearch.Size = New System.Drawing.Size(1229, 597)
        Me.dgvSearch.TabIndex = 77
        '
        'colID
        '
        Me.colID.HeaderText = "ID"
        Me.colID.Name = "colID"
        Me.colID.ReadOnly = True
        Me.colID.Visible = False
        '
        'colCat
        '
        Me.colCat.HeaderText = "CATEGORY"
        Me.colCat.Name = "colCat"
        Me.colCat.ReadOnly = True
        Me.colCat.Width = 200
        '
        'colSub
        '
        Me.colSub.HeaderText = "SUBJECT"
        Me.colSub.Name = "colSub"
        Me.colSub.ReadOnly = True
        Me.colSub.Width = 200
        '
        'colDes
        '
        Me.colDes.HeaderText = "DESCRIPTION"
        Me.colDes.Name = "colDes"
        Me.colDes.ReadOnly = True
        Me.colDes.Width = 200
        '
        'colInf
        '
        Me.colInf.HeaderText = "INFORMATION"
        Me.colInf.Name = "colInf"
        Me.colInf.ReadOnly = True
        Me.colInf.Width = 200
        '
        'lblSearchData
        '
        Me.lblSearchData.AutoSize = True
        Me.lblSearchData.BackColor = System.Drawing.Color.Transparent
        Me.lblSearchData.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearchData.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblSearchData.Location = New System.Drawing.Point(15, 0)
        Me.lblSearchData.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSearchData.Name = "lblSearchData"
        Me.lblSearchData.Size = New System.Drawing.Size(142, 25)
        Me.lblSearchData.TabIndex = 72
        Me.lblSearchData.Text = "Search Data"
        '
        'picWebApps
        '
        Me.picWebApps.BackColor = System.Drawing.Color.SkyBlue
        Me.picWebApps.BackgroundImage = CType(resources.GetObject("picWebApps.BackgroundImage"), System.Drawing.Image)
        Me.picWebApps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picWebApps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picWebApps.Location = New System.Drawing.Point(3, 684)
        Me.picWebApps.Margin = New System.Windows.Forms.Padding(4)
        Me.picWebApps.Name = "picWebApps"
        Me.picWebApps.Size = New System.Drawing.Size(67, 62)
        Me.picWebApps.TabIndex = 44
        Me.picWebApps.TabStop = False
        Me.picWebApps.Tag = "Unit Conversions"
        '
        'lblWebApps
        '
        Me.lblWebApps.BackColor = System.Drawing.Color.SkyBlue
        Me.lblWebApps.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebApps.ForeColor = System.Drawing.Color.Black
        Me.lblWebApps.Location = New System.Drawing.Point(78, 684)
        Me.lblWebApps.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWebApps.Name = "lblWebApps"
        Me.lblWebApps.Size = New System.Drawing.Size(112, 62)
        Me.lblWebApps.TabIndex = 45
        Me.lblWebApps.Text = "Valdavia Web Apps"
        Me.lblWebApps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmSurfaceEngine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1377, 787)
        Me.Controls.Add(Me.lblWebApps)
        Me.Controls.Add(Me.picWebApps)
        Me.Controls.Add(Me.lblChemAnalysis)
        Me.Controls.Add(Me.lblHeating)
        Me.Controls.Add(Me.lblRisk)
        Me.Controls.Add(Me.lblConv)
        Me.Controls.Add(Me.lblPlatDep)
        Me.Controls.Add(Me.lblEleProp)
        Me.Controls.Add(Me.lblPerTab)
        Me.Controls.Add(Me.lblProChem)
        Me.Controls.Add(Me.lblMet)
        Me.Controls.Add(Me.lblSA)
        Me.Controls.Add(Me.lblMetalFinishing)
        Me.Controls.Add(Me.panSearch)
        Me.Controls.Add(Me.panMetalFinishing)
        Me.Controls.Add(Me.picMetalFinishing)
        Me.Controls.Add(Me.picChemicalAnalysis)
        Me.Controls.Add(Me.panChemicalAnalysis)
        Me.Controls.Add(Me.panAbout)
        Me.Controls.Add(Me.panRegister)
        Me.Controls.Add(Me.lblSEBuild)
        Me.Controls.Add(Me.panPlating)
        Me.Controls.Add(Me.picHeating)
        Me.Controls.Add(Me.panHeating)
        Me.Controls.Add(Me.panAdverts)
        Me.Controls.Add(Me.webSE)
        Me.Controls.Add(Me.panConvert)
        Me.Controls.Add(Me.picRisk)
        Me.Controls.Add(Me.panRisk)
        Me.Controls.Add(Me.panArea)
        Me.Controls.Add(Me.picConversion)
        Me.Controls.Add(Me.picPlating)
        Me.Controls.Add(Me.picElements)
        Me.Controls.Add(Me.picPeriodic)
        Me.Controls.Add(Me.txtY1)
        Me.Controls.Add(Me.txtX1)
        Me.Controls.Add(Me.panElements)
        Me.Controls.Add(Me.panPeriodic)
        Me.Controls.Add(Me.panSolutionMakeUp)
        Me.Controls.Add(Me.picPanSol)
        Me.Controls.Add(Me.picPanMetal)
        Me.Controls.Add(Me.picPanArea)
        Me.Controls.Add(Me.panMetals)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmSurfaceEngine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Surface Engine"
        Me.panArea.ResumeLayout(False)
        Me.panArea.PerformLayout()
        CType(Me.picCone0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSphere0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDisc0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCylinder0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCube0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlate0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDisc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSphere, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCylinder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCube, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMetal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panMetals.ResumeLayout(False)
        Me.panMetals.PerformLayout()
        Me.panSolutionMakeUp.ResumeLayout(False)
        Me.panSolutionMakeUp.PerformLayout()
        CType(Me.picPanArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPanMetal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPanSol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panPeriodic.ResumeLayout(False)
        Me.panPeriodic.PerformLayout()
        Me.panElements.ResumeLayout(False)
        Me.panElements.PerformLayout()
        CType(Me.dgvCompounds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvElements, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPeriodic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picElements, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panPlating.ResumeLayout(False)
        Me.panPlating.PerformLayout()
        Me.panResults.ResumeLayout(False)
        Me.panResults.PerformLayout()
        CType(Me.tbrCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picConversion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAbout.ResumeLayout(False)
        Me.panAbout.PerformLayout()
        Me.panRisk.ResumeLayout(False)
        Me.panRisk.PerformLayout()
        CType(Me.dgvRiskPhrases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRisk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panConvert.ResumeLayout(False)
        Me.panConvert.PerformLayout()
        Me.panRegister.ResumeLayout(False)
        Me.panRegister.PerformLayout()
        Me.panHeating.ResumeLayout(False)
        Me.panHeating.PerformLayout()
        Me.panTemp.ResumeLayout(False)
        Me.panTemp.PerformLayout()
        CType(Me.tbrTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHeating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panChemicalAnalysis.ResumeLayout(False)
        Me.panChemicalAnalysis.PerformLayout()
        CType(Me.dgvMethods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChemicalAnalysis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMetalFinishing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panMetalFinishing.ResumeLayout(False)
        Me.panMetalFinishing.PerformLayout()
        CType(Me.dgvSubject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSearch.ResumeLayout(False)
        Me.panSearch.PerformLayout()
        CType(Me.dgvSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWebApps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
