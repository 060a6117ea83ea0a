Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeRiskConversionRegisterHeating()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurfaceEngine))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'lblBuild
        '
        Me.lblBuild.Location = New System.Drawing.Point(424, 231)
        Me.lblBuild.Name = "lblBuild"
        Me.lblBuild.Size = New System.Drawing.Size(88, 20)
        Me.lblBuild.TabIndex = 74
        Me.lblBuild.Text = "Build: 1000"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Gold
        Me.lblVersion.Location = New System.Drawing.Point(821, 94)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(83, 33)
        Me.lblVersion.TabIndex = 73
        Me.lblVersion.Text = "2013"
        '
        'lblAboutText
        '
        Me.lblAboutText.BackColor = System.Drawing.Color.Transparent
        Me.lblAboutText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAboutText.ForeColor = System.Drawing.Color.Gold
        Me.lblAboutText.Location = New System.Drawing.Point(424, 172)
        Me.lblAboutText.Name = "lblAboutText"
        Me.lblAboutText.Size = New System.Drawing.Size(417, 86)
        Me.lblAboutText.TabIndex = 72
        Me.lblAboutText.Text = "The Electroplating Technology and Surface Engineering Application"
        '
        'lblAbout
        '
        Me.lblAbout.AutoSize = True
        Me.lblAbout.BackColor = System.Drawing.Color.Transparent
        Me.lblAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbout.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblAbout.Location = New System.Drawing.Point(423, 285)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(223, 18)
        Me.lblAbout.TabIndex = 71
        Me.lblAbout.Text = "Development - Martin Hale"
        '
        'panRisk
        '
        Me.panRisk.BackgroundImage = CType(resources.GetObject("panRisk.BackgroundImage"), System.Drawing.Image)
        Me.panRisk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panRisk.Controls.Add(Me.lblClickRisk)
        Me.panRisk.Controls.Add(Me.lblRiskPhrases)
        Me.panRisk.Controls.Add(Me.dgvRiskPhrases)
        Me.panRisk.Location = New System.Drawing.Point(1145, 457)
        Me.panRisk.Name = "panRisk"
        Me.panRisk.Size = New System.Drawing.Size(960, 31)
        Me.panRisk.TabIndex = 23
        '
        'lblClickRisk
        '
        Me.lblClickRisk.AutoSize = True
        Me.lblClickRisk.BackColor = System.Drawing.Color.Transparent
        Me.lblClickRisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClickRisk.ForeColor = System.Drawing.Color.Gold
        Me.lblClickRisk.Location = New System.Drawing.Point(543, 11)
        Me.lblClickRisk.Name = "lblClickRisk"
        Me.lblClickRisk.Size = New System.Drawing.Size(201, 20)
        Me.lblClickRisk.TabIndex = 72
        Me.lblClickRisk.Text = "˅ Click columns to order"
        '
        'lblRiskPhrases
        '
        Me.lblRiskPhrases.AutoSize = True
        Me.lblRiskPhrases.BackColor = System.Drawing.Color.Transparent
        Me.lblRiskPhrases.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiskPhrases.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblRiskPhrases.Location = New System.Drawing.Point(12, 5)
        Me.lblRiskPhrases.Name = "lblRiskPhrases"
        Me.lblRiskPhrases.Size = New System.Drawing.Size(238, 25)
        Me.lblRiskPhrases.TabIndex = 63
        Me.lblRiskPhrases.Text = "COSHH Risk Phrases"
        '
        'dgvRiskPhrases
        '
        Me.dgvRiskPhrases.AllowUserToAddRows = False
        Me.dgvRiskPhrases.AllowUserToDeleteRows = False
        Me.dgvRiskPhrases.AllowUserToOrderColumns = True
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        Me.dgvRiskPhrases.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvRiskPhrases.BackgroundColor = System.Drawing.Color.Black
        Me.dgvRiskPhrases.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRiskPhrases.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRiskPhrases.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRiskPhrases.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvRiskPhrases.EnableHeadersVisualStyles = False
        Me.dgvRiskPhrases.GridColor = System.Drawing.Color.White
        Me.dgvRiskPhrases.Location = New System.Drawing.Point(17, 35)
        Me.dgvRiskPhrases.Name = "dgvRiskPhrases"
        Me.dgvRiskPhrases.ReadOnly = True
        Me.dgvRiskPhrases.RowHeadersVisible = False
        Me.dgvRiskPhrases.Size = New System.Drawing.Size(927, 552)
        Me.dgvRiskPhrases.TabIndex = 1
        '
        'lblRisk
        '
        Me.lblRisk.BackColor = System.Drawing.Color.White
        Me.lblRisk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisk.ForeColor = System.Drawing.Color.Black
        Me.lblRisk.Location = New System.Drawing.Point(56, 472)
        Me.lblRisk.Name = "lblRisk"
        Me.lblRisk.Size = New System.Drawing.Size(77, 49)
        Me.lblRisk.TabIndex = 25
        Me.lblRisk.Text = "COSHH Risk Phrases"
        Me.lblRisk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picRisk
        '
        Me.picRisk.BackColor = System.Drawing.Color.Coral
        Me.picRisk.BackgroundImage = CType(resources.GetObject("picRisk.BackgroundImage"), System.Drawing.Image)
        Me.picRisk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picRisk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRisk.Location = New System.Drawing.Point(0, 474)
        Me.picRisk.Name = "picRisk"
        Me.picRisk.Size = New System.Drawing.Size(50, 50)
        Me.picRisk.TabIndex = 24
        Me.picRisk.TabStop = False
        Me.picRisk.Tag = "Unit Conversions"
        '
        'panConvert
        '
        Me.panConvert.BackgroundImage = CType(resources.GetObject("panConvert.BackgroundImage"), System.Drawing.Image)
        Me.panConvert.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panConvert.Controls.Add(Me.lblEquals)
        Me.panConvert.Controls.Add(Me.lblConvT)
        Me.panConvert.Controls.Add(Me.lblConvF)
        Me.panConvert.Controls.Add(Me.txtResult)
        Me.panConvert.Controls.Add(Me.txtConvert)
        Me.panConvert.Controls.Add(Me.lstConvert)
        Me.panConvert.Controls.Add(Me.cboClass)
        Me.panConvert.Controls.Add(Me.lblUnitConvert)
        Me.panConvert.Location = New System.Drawing.Point(1145, 414)
        Me.panConvert.Name = "panConvert"
        Me.panConvert.Size = New System.Drawing.Size(960, 31)
        Me.panConvert.TabIndex = 26
        '
        'lblEquals
        '
        Me.lblEquals.AutoSize = True
        Me.lblEquals.BackColor = System.Drawing.Color.Transparent
        Me.lblEquals.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquals.ForeColor = System.Drawing.Color.White
        Me.lblEquals.Location = New System.Drawing.Point(225, 277)
        Me.lblEquals.Name = "lblEquals"
        Me.lblEquals.Size = New System.Drawing.Size(33, 33)
        Me.lblEquals.TabIndex = 82
        Me.lblEquals.Text = "="
        '
        'lblConvT
        '
        Me.lblConvT.AutoSize = True
        Me.lblConvT.BackColor = System.Drawing.Color.Transparent
        Me.lblConvT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvT.ForeColor = System.Drawing.Color.White
        Me.lblConvT.Location = New System.Drawing.Point(294, 317)
        Me.lblConvT.Name = "lblConvT"
        Me.lblConvT.Size = New System.Drawing.Size(29, 20)
        Me.lblConvT.TabIndex = 81
        Me.lblConvT.Text = "To"
        '
        'lblConvF
        '
        Me.lblConvF.AutoSize = True
        Me.lblConvF.BackColor = System.Drawing.Color.Transparent
        Me.lblConvF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvF.ForeColor = System.Drawing.Color.White
        Me.lblConvF.Location = New System.Drawing.Point(82, 317)
        Me.lblConvF.Name = "lblConvF"
        Me.lblConvF.Size = New System.Drawing.Size(50, 20)
        Me.lblConvF.TabIndex = 80
        Me.lblConvF.Text = "From"
        '
        'txtResult
        '
        Me.txtResult.BackColor = System.Drawing.Color.Gold
        Me.txtResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.Location = New System.Drawing.Point(266, 278)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(140, 26)
        Me.txtResult.TabIndex = 79
        Me.txtResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtConvert
        '
        Me.txtConvert.BackColor = System.Drawing.Color.Gold
        Me.txtConvert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConvert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConvert.Location = New System.Drawing.Point(71, 277)
        Me.txtConvert.Name = "txtConvert"
        Me.txtConvert.Size = New System.Drawing.Size(140, 26)
        Me.txtConvert.TabIndex = 78
        Me.txtConvert.Text = "1.0"
        Me.txtConvert.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstConvert
        '
        Me.lstConvert.BackColor = System.Drawing.Color.Black
        Me.lstConvert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstConvert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConvert.ForeColor = System.Drawing.Color.White
        Me.lstConvert.FormattingEnabled = True
        Me.lstConvert.ItemHeight = 20
        Me.lstConvert.Location = New System.Drawing.Point(591, 12)
        Me.lstConvert.Name = "lstConvert"
        Me.lstConvert.Size = New System.Drawing.Size(355, 580)
        Me.lstConvert.TabIndex = 77
        '
        'cboClass
        '
        Me.cboClass.BackColor = System.Drawing.Color.DarkBlue
        Me.cboClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClass.ForeColor = System.Drawing.Color.White
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.Location = New System.Drawing.Point(16, 42)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(477, 28)
        Me.cboClass.TabIndex = 76
        '
        'lblUnitConvert
        '
        Me.lblUnitConvert.AutoSize = True
        Me.lblUnitConvert.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitConvert.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitConvert.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblUnitConvert.Location = New System.Drawing.Point(11, 7)
        Me.lblUnitConvert.Name = "lblUnitConvert"
        Me.lblUnitConvert.Size = New System.Drawing.Size(180, 25)
        Me.lblUnitConvert.TabIndex = 75
        Me.lblUnitConvert.Text = "Unit Conversion"
        '
        'webSE
        '
        Me.webSE.Location = New System.Drawing.Point(1146, 592)
        Me.webSE.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webSE.Name = "webSE"
        Me.webSE.Size = New System.Drawing.Size(123, 21)
        Me.webSE.TabIndex = 27
        '
        'tmrSEUpdate
        '
        Me.tmrSEUpdate.Interval = 4000
        '
        'panRegister
        '
        Me.panRegister.BackgroundImage = CType(resources.GetObject("panRegister.BackgroundImage"), System.Drawing.Image)
        Me.panRegister.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panRegister.Controls.Add(Me.lblEPSA)
        Me.panRegister.Controls.Add(Me.lblReg)
        Me.panRegister.Controls.Add(Me.btnCancelReg)
        Me.panRegister.Controls.Add(Me.btnRegister)
        Me.panRegister.Controls.Add(Me.txtClientData)
        Me.panRegister.Controls.Add(Me.txtActNo)
        Me.panRegister.Controls.Add(Me.txtCompany)
        Me.panRegister.Controls.Add(Me.txtEmail)
        Me.panRegister.Controls.Add(Me.lblActRegNo)
        Me.panRegister.Controls.Add(Me.lblCompany)
        Me.panRegister.Controls.Add(Me.lblName)
        Me.panRegister.Controls.Add(Me.lblEmail)
        Me.panRegister.Controls.Add(Me.txtName)
        Me.panRegister.Location = New System.Drawing.Point(1142, 213)
        Me.panRegister.Name = "panRegister"
        Me.panRegister.Size = New System.Drawing.Size(332, 31)
        Me.panRegister.TabIndex = 28
        '
        'lblEPSA
        '
        Me.lblEPSA.BackColor = System.Drawing.Color.Transparent
        Me.lblEPSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEPSA.ForeColor = System.Drawing.Color.Gold
        Me.lblEPSA.Location = New System.Drawing.Point(483, 175)
        Me.lblEPSA.Name = "lblEPSA"
        Me.lblEPSA.Size = New System.Drawing.Size(337, 82)
        Me.lblEPSA.TabIndex = 77
        Me.lblEPSA.Text = "The Electroplating Technology and Surface Engineering Application"
        Me.lblEPSA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblReg
        '
        Me.lblReg.AutoSize = True
        Me.lblReg.BackColor = System.Drawing.Color.Transparent
        Me.lblReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReg.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblReg.Location = New System.Drawing.Point(508, 257)
        Me.lblReg.Name = "lblReg"
        Me.lblReg.Size = New System.Drawing.Size(139, 25)
        Me.lblReg.TabIndex = 76
        Me.lblReg.Text = "Registration"
        '
        'btnCancelReg
        '
        Me.btnCancelReg.Location = New System.Drawing.Point(741, 427)
        Me.btnCancelReg.Name = "btnCancelReg"
        Me.btnCancelReg.Size = New System.Drawing.Size(72, 24)
        Me.btnCancelReg.TabIndex = 10
        Me.btnCancelReg.Text = "Cancel"
        Me.btnCancelReg.UseVisualStyleBackColor = True
        '
        'btnRegister
        '
        Me.btnRegister.BackColor = System.Drawing.Color.Gold
        Me.btnRegister.Location = New System.Drawing.Point(513, 414)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(100, 36)
        Me.btnRegister.TabIndex = 9
        Me.btnRegister.Text = "Register"
        Me.btnRegister.UseVisualStyleBackColor = False
        '
        'txtClientData
        '
        Me.txtClientData.Location = New System.Drawing.Point(868, 12)
        Me.txtClientData.Multiline = True
        Me.txtClientData.Name = "txtClientData"
        Me.txtClientData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtClientData.Size = New System.Drawing.Size(76, 35)
        Me.txtClientData.TabIndex = 8
        Me.txtClientData.Visible = False
        '
        'txtActNo
        '
        Me.txtActNo.Enabled = False
        Me.txtActNo.Location = New System.Drawing.Point(653, 376)
        Me.txtActNo.Name = "txtActNo"
        Me.txtActNo.Size = New System.Drawing.Size(160, 20)
        Me.txtActNo.TabIndex = 7
        '
        'txtCompany
        '
        Me.txtCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompany.Location = New System.Drawing.Point(513, 342)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(300, 22)
        Me.txtCompany.TabIndex = 6
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(513, 314)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(300, 22)
        Me.txtEmail.TabIndex = 5
        '
        'lblActRegNo
        '
        Me.lblActRegNo.AutoSize = True
        Me.lblActRegNo.BackColor = System.Drawing.Color.Transparent
        Me.lblActRegNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActRegNo.ForeColor = System.Drawing.Color.White
        Me.lblActRegNo.Location = New System.Drawing.Point(510, 379)
        Me.lblActRegNo.Name = "lblActRegNo"
        Me.lblActRegNo.Size = New System.Drawing.Size(122, 13)
        Me.lblActRegNo.TabIndex = 4
        Me.lblActRegNo.Text = "Registration Number"
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.BackColor = System.Drawing.Color.Transparent
        Me.lblCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.ForeColor = System.Drawing.Color.White
        Me.lblCompany.Location = New System.Drawing.Point(424, 347)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(78, 13)
        Me.lblCompany.TabIndex = 3
        Me.lblCompany.Text = "Organisation"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.White
        Me.lblName.Location = New System.Drawing.Point(463, 290)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(39, 13)
        Me.lblName.TabIndex = 2
        Me.lblName.Text = "Name"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.ForeColor = System.Drawing.Color.White
        Me.lblEmail.Location = New System.Drawing.Point(463, 319)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(37, 13)
        Me.lblEmail.TabIndex = 1
        Me.lblEmail.Text = "Email"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(513, 285)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(300, 22)
        Me.txtName.TabIndex = 0
        '
        'tmrUnregistered
        '
        Me.tmrUnregistered.Interval = 500
        '
        'panAdverts
        '
        Me.panAdverts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panAdverts.Location = New System.Drawing.Point(1162, 647)
        Me.panAdverts.Name = "panAdverts"
        Me.panAdverts.Size = New System.Drawing.Size(114, 50)
        Me.panAdverts.TabIndex = 29
        Me.panAdverts.Visible = False
        '
        'panHeating
        '
        Me.panHeating.BackgroundImage = CType(resources.GetObject("panHeating.BackgroundImage"), System.Drawing.Image)
        Me.panHeating.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panHeating.Controls.Add(Me.txtHeatingKey)
        Me.panHeating.Controls.Add(Me.lblApproximate)
        Me.panHeating.Controls.Add(Me.lblMaintainTempPower)
        Me.panHeating.Controls.Add(Me.lblHeatUpPower)
        Me.panHeating.Controls.Add(Me.lblTotalEnergy)
        Me.panHeating.Controls.Add(Me.lblNetenergy)
        Me.panHeating.Controls.Add(Me.lblRkW)
        Me.panHeating.Controls.Add(Me.lblHLkWh)
        Me.panHeating.Controls.Add(Me.panTemp)
        Me.panHeating.Controls.Add(Me.txtRkW)
        Me.panHeating.Controls.Add(Me.txtTHL)
        Me.panHeating.Controls.Add(Me.lblAKWh)
        Me.panHeating.Controls.Add(Me.lblTVol)
        Me.panHeating.Controls.Add(Me.lblHeatLoss)
        Me.panHeating.Controls.Add(Me.txtAKWh)
        Me.panHeating.Controls.Add(Me.lblRoomTemp)
        Me.panHeating.Controls.Add(Me.lblADegF)
        Me.panHeating.Controls.Add(Me.txtADegF)
        Me.panHeating.Controls.Add(Me.lblADegC)
        Me.panHeating.Controls.Add(Me.txtADegC)
        Me.panHeating.Controls.Add(Me.lblSolFromTop)
        Me.panHeating.Controls.Add(Me.txtTLevel)
        Me.panHeating.Controls.Add(Me.lblKW)
        Me.panHeating.Controls.Add(Me.lblTUSg)
        Me.panHeating.Controls.Add(Me.lblTUKg)
        Me.panHeating.Controls.Add(Me.txtKW)
        Me.panHeating.Controls.Add(Me.lblTLtr)
        Me.panHeating.Controls.Add(Me.txtTUSg)
        Me.panHeating.Controls.Add(Me.txtTUKg)
        Me.panHeating.Controls.Add(Me.txtTLtr)
        Me.panHeating.Controls.Add(Me.lblTankType)
        Me.panHeating.Controls.Add(Me.cboTType)
        Me.panHeating.Controls.Add(Me.lblTankH)
        Me.panHeating.Controls.Add(Me.lblTankW)
        Me.panHeating.Controls.Add(Me.lblTankL)
        Me.panHeating.Controls.Add(Me.lblKWh)
        Me.panHeating.Controls.Add(Me.lblTankDim)
        Me.panHeating.Controls.Add(Me.radTIn)
        Me.panHeating.Controls.Add(Me.radTmm)
        Me.panHeating.Controls.Add(Me.txtKWh)
        Me.panHeating.Controls.Add(Me.txtTH)
        Me.panHeating.Controls.Add(Me.txtTW)
        Me.panHeating.Controls.Add(Me.txtTL)
        Me.panHeating.Controls.Add(Me.lblTankHeating)
        Me.panHeating.Location = New System.Drawing.Point(1151, 543)
        Me.panHeating.Name = "panHeating"
        Me.panHeating.Size = New System.Drawing.Size(960, 37)
        Me.panHeating.TabIndex = 30
        '
        'txtHeatingKey
        '
        Me.txtHeatingKey.BackColor = System.Drawing.Color.Black
        Me.txtHeatingKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHeatingKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeatingKey.ForeColor = System.Drawing.Color.Gold
        Me.txtHeatingKey.Location = New System.Drawing.Point(12, 352)
        Me.txtHeatingKey.Multiline = True
        Me.txtHeatingKey.Name = "txtHeatingKey"
        Me.txtHeatingKey.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHeatingKey.Size = New System.Drawing.Size(390, 235)
        Me.txtHeatingKey.TabIndex = 119
        Me.txtHeatingKey.Text = resources.GetString("txtHeatingKey.Text")
        '
        'lblApproximate
        '
        Me.lblApproximate.AutoSize = True
        Me.lblApproximate.BackColor = System.Drawing.Color.Transparent
        Me.lblApproximate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApproximate.ForeColor = System.Drawing.Color.Gold
        Me.lblApproximate.Location = New System.Drawing.Point(563, 464)
        Me.lblApproximate.Name = "lblApproximate"
        Me.lblApproximate.Size = New System.Drawing.Size(269, 20)
        Me.lblApproximate.TabIndex = 117
        Me.lblApproximate.Text = "*Approximate values - guide only"
        '
        'lblMaintainTempPower
        '
        Me.lblMaintainTempPower.AutoSize = True
        Me.lblMaintainTempPower.BackColor = System.Drawing.Color.Transparent
        Me.lblMaintainTempPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaintainTempPower.ForeColor = System.Drawing.Color.White
        Me.lblMaintainTempPower.Location = New System.Drawing.Point(637, 539)
        Me.lblMaintainTempPower.Name = "lblMaintainTempPower"
        Me.lblMaintainTempPower.Size = New System.Drawing.Size(174, 13)
        Me.lblMaintainTempPower.TabIndex = 116
        Me.lblMaintainTempPower.Text = "Maintain Temperature Power*"
        '
        'lblHeatUpPower
        '
        Me.lblHeatUpPower.AutoSize = True
        Me.lblHeatUpPower.BackColor = System.Drawing.Color.Transparent
        Me.lblHeatUpPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeatUpPower.ForeColor = System.Drawing.Color.White
        Me.lblHeatUpPower.Location = New System.Drawing.Point(674, 502)
        Me.lblHeatUpPower.Name = "lblHeatUpPower"
        Me.lblHeatUpPower.Size = New System.Drawing.Size(133, 13)
        Me.lblHeatUpPower.TabIndex = 115
        Me.lblHeatUpPower.Text = "Initial Heat Up Power*"
        '
        'lblTotalEnergy
        '
        Me.lblTotalEnergy.AutoSize = True
        Me.lblTotalEnergy.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalEnergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalEnergy.ForeColor = System.Drawing.Color.White
        Me.lblTotalEnergy.Location = New System.Drawing.Point(408, 539)
        Me.lblTotalEnergy.Name = "lblTotalEnergy"
        Me.lblTotalEnergy.Size = New System.Drawing.Size(83, 13)
        Me.lblTotalEnergy.TabIndex = 114
        Me.lblTotalEnergy.Text = "Total energy*"
        '
        'lblNetenergy
        '
        Me.lblNetenergy.AutoSize = True
        Me.lblNetenergy.BackColor = System.Drawing.Color.Transparent
        Me.lblNetenergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetenergy.ForeColor = System.Drawing.Color.White
        Me.lblNetenergy.Location = New System.Drawing.Point(417, 502)
        Me.lblNetenergy.Name = "lblNetenergy"
        Me.lblNetenergy.Size = New System.Drawing.Size(74, 13)
        Me.lblNetenergy.TabIndex = 113
        Me.lblNetenergy.Text = "Net energy*"
        '
        'lblRkW
        '
        Me.lblRkW.AutoSize = True
        Me.lblRkW.BackColor = System.Drawing.Color.Transparent
        Me.lblRkW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRkW.ForeColor = System.Drawing.Color.White
        Me.lblRkW.Location = New System.Drawing.Point(891, 539)
        Me.lblRkW.Name = "lblRkW"
        Me.lblRkW.Size = New System.Drawing.Size(26, 13)
        Me.lblRkW.TabIndex = 112
        Me.lblRkW.Text = "kW"
        '
        'lblHLkWh
        '
        Me.lblHLkWh.AutoSize = True
        Me.lblHLkWh.BackColor = System.Drawing.Color.Transparent
        Me.lblHLkWh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHLkWh.ForeColor = System.Drawing.Color.White
        Me.lblHLkWh.Location = New System.Drawing.Point(865, 51)
        Me.lblHLkWh.Name = "lblHLkWh"
        Me.lblHLkWh.Size = New System.Drawing.Size(26, 13)
        Me.lblHLkWh.TabIndex = 111
        Me.lblHLkWh.Text = "kW"
        '
        'panTemp
        '
        Me.panTemp.BackColor = System.Drawing.Color.Black
        Me.panTemp.Controls.Add(Me.lblHeatingTime)
        Me.panTemp.Controls.Add(Me.txtHeatingTime)
        Me.panTemp.Controls.Add(Me.lblHTM)
        Me.panTemp.Controls.Add(Me.lblHTN)
        Me.panTemp.Controls.Add(Me.tbrTime)
        Me.panTemp.Controls.Add(Me.lblRequiredTemperature)
        Me.panTemp.Controls.Add(Me.txtRTC)
        Me.panTemp.Controls.Add(Me.txtRTF)
        Me.panTemp.Controls.Add(Me.txtRTMF)
        Me.panTemp.Controls.Add(Me.txtRTNF)
        Me.panTemp.Controls.Add(Me.txtRTNC)
        Me.panTemp.Controls.Add(Me.txtRTMC)
        Me.panTemp.Controls.Add(Me.lblMaxTemp)
        Me.panTemp.Controls.Add(Me.lblMinTemp)
        Me.panTemp.Controls.Add(Me.tbrTemp)
        Me.panTemp.Controls.Add(Me.lblTDegF)
        Me.panTemp.Controls.Add(Me.lblTDegC)
        Me.panTemp.Location = New System.Drawing.Point(446, 159)
        Me.panTemp.Name = "panTemp"
        Me.panTemp.Size = New System.Drawing.Size(453, 293)
        Me.panTemp.TabIndex = 105
        '
        'lblHeatingTime
        '
        Me.lblHeatingTime.AutoSize = True
        Me.lblHeatingTime.BackColor = System.Drawing.Color.Transparent
        Me.lblHeatingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeatingTime.ForeColor = System.Drawing.Color.White
        Me.lblHeatingTime.Location = New System.Drawing.Point(54, 199)
        Me.lblHeatingTime.Name = "lblHeatingTime"
        Me.lblHeatingTime.Size = New System.Drawing.Size(359, 13)
        Me.lblHeatingTime.TabIndex = 44
        Me.lblHeatingTime.Text = "Initial Heat Up Time (from room temp) Slide Control (H:MM:SS)"
        '
        'txtHeatingTime
        '
        Me.txtHeatingTime.BackColor = System.Drawing.Color.Black
        Me.txtHeatingTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHeatingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeatingTime.ForeColor = System.Drawing.Color.LawnGreen
        Me.txtHeatingTime.Location = New System.Drawing.Point(159, 252)
        Me.txtHeatingTime.Name = "txtHeatingTime"
        Me.txtHeatingTime.Size = New System.Drawing.Size(141, 28)
        Me.txtHeatingTime.TabIndex = 9
        Me.txtHeatingTime.Text = "3:00:00"
        Me.txtHeatingTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHTM
        '
        Me.lblHTM.AutoSize = True
        Me.lblHTM.BackColor = System.Drawing.Color.Transparent
        Me.lblHTM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHTM.ForeColor = System.Drawing.Color.White
        Me.lblHTM.Location = New System.Drawing.Point(380, 252)
        Me.lblHTM.Name = "lblHTM"
        Me.lblHTM.Size = New System.Drawing.Size(51, 13)
        Me.lblHTM.TabIndex = 108
        Me.lblHTM.Text = "6 Hours"
        '
        'lblHTN
        '
        Me.lblHTN.AutoSize = True
        Me.lblHTN.BackColor = System.Drawing.Color.Transparent
        Me.lblHTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHTN.ForeColor = System.Drawing.Color.White
        Me.lblHTN.Location = New System.Drawing.Point(31, 252)
        Me.lblHTN.Name = "lblHTN"
        Me.lblHTN.Size = New System.Drawing.Size(38, 13)
        Me.lblHTN.TabIndex = 106
        Me.lblHTN.Text = "1 Min"
        '
        'tbrTime
        '
        Me.tbrTime.BackColor = System.Drawing.Color.Black
        Me.tbrTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tbrTime.Location = New System.Drawing.Point(23, 218)
        Me.tbrTime.Maximum = 360
        Me.tbrTime.Minimum = 1
        Me.tbrTime.Name = "tbrTime"
        Me.tbrTime.Size = New System.Drawing.Size(414, 45)
        Me.tbrTime.TabIndex = 107
        Me.tbrTime.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbrTime.Value = 180
        '
        'lblRequiredTemperature
        '
        Me.lblRequiredTemperature.AutoSize = True
        Me.lblRequiredTemperature.BackColor = System.Drawing.Color.Transparent
        Me.lblRequiredTemperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRequiredTemperature.ForeColor = System.Drawing.Color.White
        Me.lblRequiredTemperature.Location = New System.Drawing.Point(122, 10)
        Me.lblRequiredTemperature.Name = "lblRequiredTemperature"
        Me.lblRequiredTemperature.Size = New System.Drawing.Size(209, 13)
        Me.lblRequiredTemperature.TabIndex = 39
        Me.lblRequiredTemperature.Text = "Required Temperature Slide Control"
        '
        'txtRTC
        '
        Me.txtRTC.BackColor = System.Drawing.Color.Black
        Me.txtRTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTC.ForeColor = System.Drawing.Color.Orange
        Me.txtRTC.Location = New System.Drawing.Point(203, 30)
        Me.txtRTC.Name = "txtRTC"
        Me.txtRTC.Size = New System.Drawing.Size(54, 22)
        Me.txtRTC.TabIndex = 14
        Me.txtRTC.Text = "50"
        Me.txtRTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTF
        '
        Me.txtRTF.BackColor = System.Drawing.Color.Black
        Me.txtRTF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRTF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTF.ForeColor = System.Drawing.Color.Orange
        Me.txtRTF.Location = New System.Drawing.Point(203, 147)
        Me.txtRTF.Name = "txtRTF"
        Me.txtRTF.Size = New System.Drawing.Size(54, 22)
        Me.txtRTF.TabIndex = 15
        Me.txtRTF.Text = "122"
        Me.txtRTF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTMF
        '
        Me.txtRTMF.BackColor = System.Drawing.Color.Black
        Me.txtRTMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTMF.ForeColor = System.Drawing.Color.White
        Me.txtRTMF.Location = New System.Drawing.Point(382, 127)
        Me.txtRTMF.Name = "txtRTMF"
        Me.txtRTMF.Size = New System.Drawing.Size(45, 20)
        Me.txtRTMF.TabIndex = 16
        Me.txtRTMF.Text = "212"
        Me.txtRTMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTNF
        '
        Me.txtRTNF.BackColor = System.Drawing.Color.Black
        Me.txtRTNF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTNF.ForeColor = System.Drawing.Color.White
        Me.txtRTNF.Location = New System.Drawing.Point(32, 127)
        Me.txtRTNF.Name = "txtRTNF"
        Me.txtRTNF.Size = New System.Drawing.Size(45, 20)
        Me.txtRTNF.TabIndex = 17
        Me.txtRTNF.Text = "68"
        Me.txtRTNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTNC
        '
        Me.txtRTNC.BackColor = System.Drawing.Color.Black
        Me.txtRTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTNC.ForeColor = System.Drawing.Color.White
        Me.txtRTNC.Location = New System.Drawing.Point(32, 53)
        Me.txtRTNC.Name = "txtRTNC"
        Me.txtRTNC.Size = New System.Drawing.Size(45, 20)
        Me.txtRTNC.TabIndex = 18
        Me.txtRTNC.Text = "20"
        Me.txtRTNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTMC
        '
        Me.txtRTMC.BackColor = System.Drawing.Color.Black
        Me.txtRTMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTMC.ForeColor = System.Drawing.Color.White
        Me.txtRTMC.Location = New System.Drawing.Point(382, 53)
        Me.txtRTMC.Name = "txtRTMC"
        Me.txtRTMC.Size = New System.Drawing.Size(45, 20)
        Me.txtRTMC.TabIndex = 19
        Me.txtRTMC.Text = "100"
        Me.txtRTMC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMaxTemp
        '
        Me.lblMaxTemp.AutoSize = True
        Me.lblMaxTemp.BackColor = System.Drawing.Color.Transparent
        Me.lblMaxTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxTemp.ForeColor = System.Drawing.Color.White
        Me.lblMaxTemp.Location = New System.Drawing.Point(397, 34)
        Me.lblMaxTemp.Name = "lblMaxTemp"
        Me.lblMaxTemp.Size = New System.Drawing.Size(30, 13)
        Me.lblMaxTemp.TabIndex = 43
        Me.lblMaxTemp.Text = "Max"
        '
        'lblMinTemp
        '
        Me.lblMinTemp.AutoSize = True
        Me.lblMinTemp.BackColor = System.Drawing.Color.Transparent
        Me.lblMinTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinTemp.ForeColor = System.Drawing.Color.White
        Me.lblMinTemp.Location = New System.Drawing.Point(31, 34)
        Me.lblMinTemp.Name = "lblMinTemp"
        Me.lblMinTemp.Size = New System.Drawing.Size(27, 13)
        Me.lblMinTemp.TabIndex = 42
        Me.lblMinTemp.Text = "Min"
        '
        'tbrTemp
        '
        Me.tbrTemp.BackColor = System.Drawing.Color.Black
        Me.tbrTemp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tbrTemp.Location = New System.Drawing.Point(24, 79)
        Me.tbrTemp.Maximum = 100
        Me.tbrTemp.Minimum = 20
        Me.tbrTemp.Name = "tbrTemp"
        Me.tbrTemp.Size = New System.Drawing.Size(413, 45)
        Me.tbrTemp.TabIndex = 50
        Me.tbrTemp.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.tbrTemp.Value = 50
        '
        'lblTDegF
        '
        Me.lblTDegF.AutoSize = True
        Me.lblTDegF.BackColor = System.Drawing.Color.Transparent
        Me.lblTDegF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTDegF.ForeColor = System.Drawing.Color.White
        Me.lblTDegF.Location = New System.Drawing.Point(224, 131)
        Me.lblTDegF.Name = "lblTDegF"
        Me.lblTDegF.Size = New System.Drawing.Size(19, 13)
        Me.lblTDegF.TabIndex = 89
        Me.lblTDegF.Text = "°F"
        '
        'lblTDegC
        '
        Me.lblTDegC.AutoSize = True
        Me.lblTDegC.BackColor = System.Drawing.Color.Transparent
        Me.lblTDegC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTDegC.ForeColor = System.Drawing.Color.White
        Me.lblTDegC.Location = New System.Drawing.Point(223, 60)
        Me.lblTDegC.Name = "lblTDegC"
        Me.lblTDegC.Size = New System.Drawing.Size(20, 13)
        Me.lblTDegC.TabIndex = 85
        Me.lblTDegC.Text = "°C"
        '
        'txtRkW
        '
        Me.txtRkW.BackColor = System.Drawing.Color.Black
        Me.txtRkW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRkW.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRkW.ForeColor = System.Drawing.Color.Crimson
        Me.txtRkW.Location = New System.Drawing.Point(808, 527)
        Me.txtRkW.Name = "txtRkW"
        Me.txtRkW.Size = New System.Drawing.Size(84, 28)
        Me.txtRkW.TabIndex = 111
        Me.txtRkW.Text = "0"
        Me.txtRkW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTHL
        '
        Me.txtTHL.BackColor = System.Drawing.Color.Black
        Me.txtTHL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTHL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTHL.ForeColor = System.Drawing.Color.Gold
        Me.txtTHL.Location = New System.Drawing.Point(778, 44)
        Me.txtTHL.Name = "txtTHL"
        Me.txtTHL.Size = New System.Drawing.Size(81, 26)
        Me.txtTHL.TabIndex = 99
        Me.txtTHL.Text = "68.0"
        Me.txtTHL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAKWh
        '
        Me.lblAKWh.AutoSize = True
        Me.lblAKWh.BackColor = System.Drawing.Color.Transparent
        Me.lblAKWh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAKWh.ForeColor = System.Drawing.Color.White
        Me.lblAKWh.Location = New System.Drawing.Point(582, 539)
        Me.lblAKWh.Name = "lblAKWh"
        Me.lblAKWh.Size = New System.Drawing.Size(33, 13)
        Me.lblAKWh.TabIndex = 110
        Me.lblAKWh.Text = "kWh"
        '
        'lblTVol
        '
        Me.lblTVol.AutoSize = True
        Me.lblTVol.BackColor = System.Drawing.Color.Transparent
        Me.lblTVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTVol.ForeColor = System.Drawing.Color.White
        Me.lblTVol.Location = New System.Drawing.Point(22, 193)
        Me.lblTVol.Name = "lblTVol"
        Me.lblTVol.Size = New System.Drawing.Size(113, 20)
        Me.lblTVol.TabIndex = 98
        Me.lblTVol.Text = "Tank Volume"
        '
        'lblHeatLoss
        '
        Me.lblHeatLoss.AutoSize = True
        Me.lblHeatLoss.BackColor = System.Drawing.Color.Transparent
        Me.lblHeatLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeatLoss.ForeColor = System.Drawing.Color.White
        Me.lblHeatLoss.Location = New System.Drawing.Point(794, 28)
        Me.lblHeatLoss.Name = "lblHeatLoss"
        Me.lblHeatLoss.Size = New System.Drawing.Size(65, 13)
        Me.lblHeatLoss.TabIndex = 97
        Me.lblHeatLoss.Text = "Heat loss*"
        '
        'txtAKWh
        '
        Me.txtAKWh.BackColor = System.Drawing.Color.Black
        Me.txtAKWh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAKWh.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAKWh.ForeColor = System.Drawing.Color.Crimson
        Me.txtAKWh.Location = New System.Drawing.Point(492, 527)
        Me.txtAKWh.Name = "txtAKWh"
        Me.txtAKWh.Size = New System.Drawing.Size(84, 28)
        Me.txtAKWh.TabIndex = 109
        Me.txtAKWh.Text = "0"
        Me.txtAKWh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRoomTemp
        '
        Me.lblRoomTemp.AutoSize = True
        Me.lblRoomTemp.BackColor = System.Drawing.Color.Transparent
        Me.lblRoomTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoomTemp.ForeColor = System.Drawing.Color.White
        Me.lblRoomTemp.Location = New System.Drawing.Point(19, 296)
        Me.lblRoomTemp.Name = "lblRoomTemp"
        Me.lblRoomTemp.Size = New System.Drawing.Size(163, 20)
        Me.lblRoomTemp.TabIndex = 96
        Me.lblRoomTemp.Text = "Room Temperature"
        '
        'lblADegF
        '
        Me.lblADegF.AutoSize = True
        Me.lblADegF.BackColor = System.Drawing.Color.Transparent
        Me.lblADegF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADegF.ForeColor = System.Drawing.Color.White
        Me.lblADegF.Location = New System.Drawing.Point(220, 322)
        Me.lblADegF.Name = "lblADegF"
        Me.lblADegF.Size = New System.Drawing.Size(19, 13)
        Me.lblADegF.TabIndex = 95
        Me.lblADegF.Text = "°F"
        '
        'txtADegF
        '
        Me.txtADegF.BackColor = System.Drawing.Color.Gold
        Me.txtADegF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtADegF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADegF.Location = New System.Drawing.Point(134, 319)
        Me.txtADegF.Name = "txtADegF"
        Me.txtADegF.Size = New System.Drawing.Size(80, 26)
        Me.txtADegF.TabIndex = 94
        Me.txtADegF.Text = "68.0"
        Me.txtADegF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblADegC
        '
        Me.lblADegC.AutoSize = True
        Me.lblADegC.BackColor = System.Drawing.Color.Transparent
        Me.lblADegC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADegC.ForeColor = System.Drawing.Color.White
        Me.lblADegC.Location = New System.Drawing.Point(108, 322)
        Me.lblADegC.Name = "lblADegC"
        Me.lblADegC.Size = New System.Drawing.Size(20, 13)
        Me.lblADegC.TabIndex = 93
        Me.lblADegC.Text = "°C"
        '
        'txtADegC
        '
        Me.txtADegC.BackColor = System.Drawing.Color.Gold
        Me.txtADegC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtADegC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADegC.Location = New System.Drawing.Point(22, 319)
        Me.txtADegC.Name = "txtADegC"
        Me.txtADegC.Size = New System.Drawing.Size(80, 26)
        Me.txtADegC.TabIndex = 92
        Me.txtADegC.Text = "20.0"
        Me.txtADegC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSolFromTop
        '
        Me.lblSolFromTop.AutoSize = True
        Me.lblSolFromTop.BackColor = System.Drawing.Color.Transparent
        Me.lblSolFromTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSolFromTop.ForeColor = System.Drawing.Color.White
        Me.lblSolFromTop.Location = New System.Drawing.Point(19, 169)
        Me.lblSolFromTop.Name = "lblSolFromTop"
        Me.lblSolFromTop.Size = New System.Drawing.Size(88, 13)
        Me.lblSolFromTop.TabIndex = 87
        Me.lblSolFromTop.Text = "Level from top"
        '
        'txtTLevel
        '
        Me.txtTLevel.BackColor = System.Drawing.Color.Gold
        Me.txtTLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLevel.Location = New System.Drawing.Point(116, 161)
        Me.txtTLevel.Name = "txtTLevel"
        Me.txtTLevel.Size = New System.Drawing.Size(98, 26)
        Me.txtTLevel.TabIndex = 86
        Me.txtTLevel.Text = "100"
        Me.txtTLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKW
        '
        Me.lblKW.AutoSize = True
        Me.lblKW.BackColor = System.Drawing.Color.Transparent
        Me.lblKW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKW.ForeColor = System.Drawing.Color.White
        Me.lblKW.Location = New System.Drawing.Point(891, 502)
        Me.lblKW.Name = "lblKW"
        Me.lblKW.Size = New System.Drawing.Size(26, 13)
        Me.lblKW.TabIndex = 106
        Me.lblKW.Text = "kW"
        '
        'lblTUSg
        '
        Me.lblTUSg.AutoSize = True
        Me.lblTUSg.BackColor = System.Drawing.Color.Transparent
        Me.lblTUSg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTUSg.ForeColor = System.Drawing.Color.White
        Me.lblTUSg.Location = New System.Drawing.Point(141, 275)
        Me.lblTUSg.Name = "lblTUSg"
        Me.lblTUSg.Size = New System.Drawing.Size(64, 13)
        Me.lblTUSg.TabIndex = 83
        Me.lblTUSg.Text = "US Gallon"
        '
        'lblTUKg
        '
        Me.lblTUKg.AutoSize = True
        Me.lblTUKg.BackColor = System.Drawing.Color.Transparent
        Me.lblTUKg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTUKg.ForeColor = System.Drawing.Color.White
        Me.lblTUKg.Location = New System.Drawing.Point(141, 251)
        Me.lblTUKg.Name = "lblTUKg"
    End Sub

End Class
