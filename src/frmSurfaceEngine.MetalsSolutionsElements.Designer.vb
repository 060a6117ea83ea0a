Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMetalsSolutionsElements()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurfaceEngine))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtCuFt.Location = New System.Drawing.Point(747, 278)
        Me.txtCuFt.Name = "txtCuFt"
        Me.txtCuFt.Size = New System.Drawing.Size(124, 26)
        Me.txtCuFt.TabIndex = 28
        Me.txtCuFt.Text = "0"
        Me.txtCuFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCuIn
        '
        Me.txtCuIn.BackColor = System.Drawing.Color.White
        Me.txtCuIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuIn.ForeColor = System.Drawing.Color.Black
        Me.txtCuIn.Location = New System.Drawing.Point(747, 252)
        Me.txtCuIn.Name = "txtCuIn"
        Me.txtCuIn.Size = New System.Drawing.Size(124, 26)
        Me.txtCuIn.TabIndex = 27
        Me.txtCuIn.Text = "0"
        Me.txtCuIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSqFt
        '
        Me.lblSqFt.AutoSize = True
        Me.lblSqFt.BackColor = System.Drawing.Color.Transparent
        Me.lblSqFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSqFt.ForeColor = System.Drawing.Color.White
        Me.lblSqFt.Location = New System.Drawing.Point(880, 152)
        Me.lblSqFt.Name = "lblSqFt"
        Me.lblSqFt.Size = New System.Drawing.Size(19, 13)
        Me.lblSqFt.TabIndex = 26
        Me.lblSqFt.Text = "ft²"
        '
        'lblSqIn
        '
        Me.lblSqIn.AutoSize = True
        Me.lblSqIn.BackColor = System.Drawing.Color.Transparent
        Me.lblSqIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSqIn.ForeColor = System.Drawing.Color.White
        Me.lblSqIn.Location = New System.Drawing.Point(880, 126)
        Me.lblSqIn.Name = "lblSqIn"
        Me.lblSqIn.Size = New System.Drawing.Size(21, 13)
        Me.lblSqIn.TabIndex = 25
        Me.lblSqIn.Text = "in²"
        '
        'txtLtr
        '
        Me.txtLtr.BackColor = System.Drawing.Color.White
        Me.txtLtr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLtr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLtr.ForeColor = System.Drawing.Color.Black
        Me.txtLtr.Location = New System.Drawing.Point(505, 304)
        Me.txtLtr.Name = "txtLtr"
        Me.txtLtr.Size = New System.Drawing.Size(120, 26)
        Me.txtLtr.TabIndex = 24
        Me.txtLtr.Text = "0"
        Me.txtLtr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCuCm
        '
        Me.txtCuCm.BackColor = System.Drawing.Color.White
        Me.txtCuCm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuCm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuCm.ForeColor = System.Drawing.Color.Black
        Me.txtCuCm.Location = New System.Drawing.Point(505, 278)
        Me.txtCuCm.Name = "txtCuCm"
        Me.txtCuCm.Size = New System.Drawing.Size(120, 26)
        Me.txtCuCm.TabIndex = 23
        Me.txtCuCm.Text = "0"
        Me.txtCuCm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCuMm
        '
        Me.txtCuMm.BackColor = System.Drawing.Color.White
        Me.txtCuMm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuMm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuMm.ForeColor = System.Drawing.Color.Black
        Me.txtCuMm.Location = New System.Drawing.Point(505, 252)
        Me.txtCuMm.Name = "txtCuMm"
        Me.txtCuMm.Size = New System.Drawing.Size(120, 26)
        Me.txtCuMm.TabIndex = 22
        Me.txtCuMm.Text = "0"
        Me.txtCuMm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSqFt
        '
        Me.txtSqFt.BackColor = System.Drawing.Color.White
        Me.txtSqFt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSqFt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSqFt.ForeColor = System.Drawing.Color.Black
        Me.txtSqFt.Location = New System.Drawing.Point(747, 145)
        Me.txtSqFt.Name = "txtSqFt"
        Me.txtSqFt.Size = New System.Drawing.Size(124, 26)
        Me.txtSqFt.TabIndex = 21
        Me.txtSqFt.Text = "0"
        Me.txtSqFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSqIn
        '
        Me.txtSqIn.BackColor = System.Drawing.Color.White
        Me.txtSqIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSqIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSqIn.ForeColor = System.Drawing.Color.Black
        Me.txtSqIn.Location = New System.Drawing.Point(747, 119)
        Me.txtSqIn.Name = "txtSqIn"
        Me.txtSqIn.Size = New System.Drawing.Size(124, 26)
        Me.txtSqIn.TabIndex = 20
        Me.txtSqIn.Text = "0"
        Me.txtSqIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSqDm
        '
        Me.lblSqDm.AutoSize = True
        Me.lblSqDm.BackColor = System.Drawing.Color.Transparent
        Me.lblSqDm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSqDm.ForeColor = System.Drawing.Color.White
        Me.lblSqDm.Location = New System.Drawing.Point(631, 173)
        Me.lblSqDm.Name = "lblSqDm"
        Me.lblSqDm.Size = New System.Drawing.Size(27, 13)
        Me.lblSqDm.TabIndex = 19
        Me.lblSqDm.Text = "dm²"
        '
        'lblSqCm
        '
        Me.lblSqCm.AutoSize = True
        Me.lblSqCm.BackColor = System.Drawing.Color.Transparent
        Me.lblSqCm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSqCm.ForeColor = System.Drawing.Color.White
        Me.lblSqCm.Location = New System.Drawing.Point(631, 150)
        Me.lblSqCm.Name = "lblSqCm"
        Me.lblSqCm.Size = New System.Drawing.Size(27, 13)
        Me.lblSqCm.TabIndex = 18
        Me.lblSqCm.Text = "cm²"
        '
        'lblSqMm
        '
        Me.lblSqMm.AutoSize = True
        Me.lblSqMm.BackColor = System.Drawing.Color.Transparent
        Me.lblSqMm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSqMm.ForeColor = System.Drawing.Color.White
        Me.lblSqMm.Location = New System.Drawing.Point(630, 124)
        Me.lblSqMm.Name = "lblSqMm"
        Me.lblSqMm.Size = New System.Drawing.Size(29, 13)
        Me.lblSqMm.TabIndex = 17
        Me.lblSqMm.Text = "mm²"
        '
        'txtSqCm
        '
        Me.txtSqCm.BackColor = System.Drawing.Color.White
        Me.txtSqCm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSqCm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSqCm.ForeColor = System.Drawing.Color.Black
        Me.txtSqCm.Location = New System.Drawing.Point(505, 145)
        Me.txtSqCm.Name = "txtSqCm"
        Me.txtSqCm.Size = New System.Drawing.Size(120, 26)
        Me.txtSqCm.TabIndex = 16
        Me.txtSqCm.Text = "0"
        Me.txtSqCm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSqDm
        '
        Me.txtSqDm.BackColor = System.Drawing.Color.White
        Me.txtSqDm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSqDm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSqDm.ForeColor = System.Drawing.Color.Black
        Me.txtSqDm.Location = New System.Drawing.Point(505, 171)
        Me.txtSqDm.Name = "txtSqDm"
        Me.txtSqDm.Size = New System.Drawing.Size(120, 26)
        Me.txtSqDm.TabIndex = 15
        Me.txtSqDm.Text = "0"
        Me.txtSqDm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkBothSides
        '
        Me.chkBothSides.AutoSize = True
        Me.chkBothSides.BackColor = System.Drawing.Color.Transparent
        Me.chkBothSides.ForeColor = System.Drawing.Color.White
        Me.chkBothSides.Location = New System.Drawing.Point(107, 250)
        Me.chkBothSides.Name = "chkBothSides"
        Me.chkBothSides.Size = New System.Drawing.Size(75, 17)
        Me.chkBothSides.TabIndex = 14
        Me.chkBothSides.Text = "Both sides"
        Me.chkBothSides.UseVisualStyleBackColor = False
        '
        'txtSqMm
        '
        Me.txtSqMm.BackColor = System.Drawing.Color.White
        Me.txtSqMm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSqMm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSqMm.ForeColor = System.Drawing.Color.Black
        Me.txtSqMm.Location = New System.Drawing.Point(505, 119)
        Me.txtSqMm.Name = "txtSqMm"
        Me.txtSqMm.Size = New System.Drawing.Size(120, 26)
        Me.txtSqMm.TabIndex = 13
        Me.txtSqMm.Text = "0"
        Me.txtSqMm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radInch
        '
        Me.radInch.AutoSize = True
        Me.radInch.BackColor = System.Drawing.Color.Transparent
        Me.radInch.ForeColor = System.Drawing.Color.White
        Me.radInch.Location = New System.Drawing.Point(214, 149)
        Me.radInch.Name = "radInch"
        Me.radInch.Size = New System.Drawing.Size(46, 17)
        Me.radInch.TabIndex = 12
        Me.radInch.Text = "Inch"
        Me.radInch.UseVisualStyleBackColor = False
        '
        'radMM
        '
        Me.radMM.AutoSize = True
        Me.radMM.BackColor = System.Drawing.Color.Transparent
        Me.radMM.Checked = True
        Me.radMM.ForeColor = System.Drawing.Color.White
        Me.radMM.Location = New System.Drawing.Point(214, 126)
        Me.radMM.Name = "radMM"
        Me.radMM.Size = New System.Drawing.Size(41, 17)
        Me.radMM.TabIndex = 11
        Me.radMM.TabStop = True
        Me.radMM.Text = "mm"
        Me.radMM.UseVisualStyleBackColor = False
        '
        'txtZ
        '
        Me.txtZ.BackColor = System.Drawing.Color.Gold
        Me.txtZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ.Location = New System.Drawing.Point(200, 224)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.Size = New System.Drawing.Size(124, 26)
        Me.txtZ.TabIndex = 10
        Me.txtZ.Text = "0"
        Me.txtZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtY
        '
        Me.txtY.BackColor = System.Drawing.Color.Gold
        Me.txtY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY.Location = New System.Drawing.Point(200, 198)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(124, 26)
        Me.txtY.TabIndex = 9
        Me.txtY.Text = "0"
        Me.txtY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Gold
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(200, 172)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(124, 26)
        Me.txtX.TabIndex = 8
        Me.txtX.Text = "0"
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'iltShapes
        '
        Me.iltShapes.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.iltShapes.ImageSize = New System.Drawing.Size(16, 16)
        Me.iltShapes.TransparentColor = System.Drawing.Color.Transparent
        '
        'dgvMetal
        '
        Me.dgvMetal.AllowUserToAddRows = False
        Me.dgvMetal.AllowUserToDeleteRows = False
        Me.dgvMetal.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        Me.dgvMetal.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMetal.BackgroundColor = System.Drawing.Color.Black
        Me.dgvMetal.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMetal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMetal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMetal.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMetal.EnableHeadersVisualStyles = False
        Me.dgvMetal.GridColor = System.Drawing.Color.White
        Me.dgvMetal.Location = New System.Drawing.Point(26, 35)
        Me.dgvMetal.Name = "dgvMetal"
        Me.dgvMetal.ReadOnly = True
        Me.dgvMetal.RowHeadersVisible = False
        Me.dgvMetal.Size = New System.Drawing.Size(927, 552)
        Me.dgvMetal.TabIndex = 1
        '
        'panMetals
        '
        Me.panMetals.BackgroundImage = CType(resources.GetObject("panMetals.BackgroundImage"), System.Drawing.Image)
        Me.panMetals.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panMetals.Controls.Add(Me.lblClickColumns)
        Me.panMetals.Controls.Add(Me.lblMetals)
        Me.panMetals.Controls.Add(Me.dgvMetal)
        Me.panMetals.Location = New System.Drawing.Point(1142, 32)
        Me.panMetals.Name = "panMetals"
        Me.panMetals.Size = New System.Drawing.Size(960, 43)
        Me.panMetals.TabIndex = 2
        '
        'lblClickColumns
        '
        Me.lblClickColumns.AutoSize = True
        Me.lblClickColumns.BackColor = System.Drawing.Color.Transparent
        Me.lblClickColumns.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClickColumns.ForeColor = System.Drawing.Color.Gold
        Me.lblClickColumns.Location = New System.Drawing.Point(430, 11)
        Me.lblClickColumns.Name = "lblClickColumns"
        Me.lblClickColumns.Size = New System.Drawing.Size(201, 20)
        Me.lblClickColumns.TabIndex = 72
        Me.lblClickColumns.Text = "˅ Click columns to order"
        '
        'lblMetals
        '
        Me.lblMetals.AutoSize = True
        Me.lblMetals.BackColor = System.Drawing.Color.Transparent
        Me.lblMetals.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetals.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblMetals.Location = New System.Drawing.Point(21, 4)
        Me.lblMetals.Name = "lblMetals"
        Me.lblMetals.Size = New System.Drawing.Size(185, 25)
        Me.lblMetals.TabIndex = 63
        Me.lblMetals.Text = "Metal Properties"
        '
        'panSolutionMakeUp
        '
        Me.panSolutionMakeUp.BackgroundImage = CType(resources.GetObject("panSolutionMakeUp.BackgroundImage"), System.Drawing.Image)
        Me.panSolutionMakeUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panSolutionMakeUp.Controls.Add(Me.btnPCSearch)
        Me.panSolutionMakeUp.Controls.Add(Me.lblProcessChemistry)
        Me.panSolutionMakeUp.Controls.Add(Me.lblSelSol)
        Me.panSolutionMakeUp.Controls.Add(Me.lblADM2)
        Me.panSolutionMakeUp.Controls.Add(Me.lblDegC)
        Me.panSolutionMakeUp.Controls.Add(Me.lblPercent)
        Me.panSolutionMakeUp.Controls.Add(Me.lblTank)
        Me.panSolutionMakeUp.Controls.Add(Me.lblAgitation)
        Me.panSolutionMakeUp.Controls.Add(Me.lblAnodes)
        Me.panSolutionMakeUp.Controls.Add(Me.lblDeposit)
        Me.panSolutionMakeUp.Controls.Add(Me.lblUses)
        Me.panSolutionMakeUp.Controls.Add(Me.lblControl)
        Me.panSolutionMakeUp.Controls.Add(Me.lblMakUp)
        Me.panSolutionMakeUp.Controls.Add(Me.lblEff)
        Me.panSolutionMakeUp.Controls.Add(Me.lblpH)
        Me.panSolutionMakeUp.Controls.Add(Me.lblCD)
        Me.panSolutionMakeUp.Controls.Add(Me.lblMax)
        Me.panSolutionMakeUp.Controls.Add(Me.lblMin)
        Me.panSolutionMakeUp.Controls.Add(Me.lblTemp)
        Me.panSolutionMakeUp.Controls.Add(Me.lblSolution)
        Me.panSolutionMakeUp.Controls.Add(Me.txtEff)
        Me.panSolutionMakeUp.Controls.Add(Me.txtpHMax)
        Me.panSolutionMakeUp.Controls.Add(Me.txtpHMin)
        Me.panSolutionMakeUp.Controls.Add(Me.txtCDMax)
        Me.panSolutionMakeUp.Controls.Add(Me.txtCDMin)
        Me.panSolutionMakeUp.Controls.Add(Me.txtTempMax)
        Me.panSolutionMakeUp.Controls.Add(Me.txtTempMin)
        Me.panSolutionMakeUp.Controls.Add(Me.txtTank)
        Me.panSolutionMakeUp.Controls.Add(Me.txtAgitation)
        Me.panSolutionMakeUp.Controls.Add(Me.txtAnodes)
        Me.panSolutionMakeUp.Controls.Add(Me.txtDepositGuide)
        Me.panSolutionMakeUp.Controls.Add(Me.txtUses)
        Me.panSolutionMakeUp.Controls.Add(Me.txtControl)
        Me.panSolutionMakeUp.Controls.Add(Me.cboSolution)
        Me.panSolutionMakeUp.Controls.Add(Me.txtMakeUp)
        Me.panSolutionMakeUp.Location = New System.Drawing.Point(1144, 290)
        Me.panSolutionMakeUp.Name = "panSolutionMakeUp"
        Me.panSolutionMakeUp.Size = New System.Drawing.Size(959, 42)
        Me.panSolutionMakeUp.TabIndex = 3
        '
        'btnPCSearch
        '
        Me.btnPCSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnPCSearch.Image = CType(resources.GetObject("btnPCSearch.Image"), System.Drawing.Image)
        Me.btnPCSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPCSearch.Location = New System.Drawing.Point(864, 16)
        Me.btnPCSearch.Name = "btnPCSearch"
        Me.btnPCSearch.Size = New System.Drawing.Size(72, 30)
        Me.btnPCSearch.TabIndex = 82
        Me.btnPCSearch.Text = "     Search"
        Me.btnPCSearch.UseVisualStyleBackColor = False
        '
        'lblProcessChemistry
        '
        Me.lblProcessChemistry.AutoSize = True
        Me.lblProcessChemistry.BackColor = System.Drawing.Color.Transparent
        Me.lblProcessChemistry.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessChemistry.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblProcessChemistry.Location = New System.Drawing.Point(3, 3)
        Me.lblProcessChemistry.Name = "lblProcessChemistry"
        Me.lblProcessChemistry.Size = New System.Drawing.Size(209, 25)
        Me.lblProcessChemistry.TabIndex = 72
        Me.lblProcessChemistry.Text = "Process Chemistry"
        '
        'lblSelSol
        '
        Me.lblSelSol.AutoSize = True
        Me.lblSelSol.BackColor = System.Drawing.Color.Transparent
        Me.lblSelSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelSol.ForeColor = System.Drawing.Color.Gold
        Me.lblSelSol.Location = New System.Drawing.Point(547, 85)
        Me.lblSelSol.Name = "lblSelSol"
        Me.lblSelSol.Size = New System.Drawing.Size(168, 20)
        Me.lblSelSol.TabIndex = 71
        Me.lblSelSol.Text = "<< Select a solution"
        '
        'lblADM2
        '
        Me.lblADM2.AutoSize = True
        Me.lblADM2.BackColor = System.Drawing.Color.Transparent
        Me.lblADM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADM2.ForeColor = System.Drawing.Color.White
        Me.lblADM2.Location = New System.Drawing.Point(839, 196)
        Me.lblADM2.Name = "lblADM2"
        Me.lblADM2.Size = New System.Drawing.Size(41, 13)
        Me.lblADM2.TabIndex = 31
        Me.lblADM2.Text = "A/dm²"
        '
        'lblDegC
        '
        Me.lblDegC.AutoSize = True
        Me.lblDegC.BackColor = System.Drawing.Color.Transparent
        Me.lblDegC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDegC.ForeColor = System.Drawing.Color.White
        Me.lblDegC.Location = New System.Drawing.Point(839, 153)
        Me.lblDegC.Name = "lblDegC"
        Me.lblDegC.Size = New System.Drawing.Size(20, 13)
        Me.lblDegC.TabIndex = 30
        Me.lblDegC.Text = "°C"
        '
        'lblPercent
        '
        Me.lblPercent.AutoSize = True
        Me.lblPercent.BackColor = System.Drawing.Color.Transparent
        Me.lblPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercent.ForeColor = System.Drawing.Color.White
        Me.lblPercent.Location = New System.Drawing.Point(796, 450)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(16, 13)
        Me.lblPercent.TabIndex = 29
        Me.lblPercent.Text = "%"
        '
        'lblTank
        '
        Me.lblTank.AutoSize = True
        Me.lblTank.BackColor = System.Drawing.Color.Transparent
        Me.lblTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTank.ForeColor = System.Drawing.Color.White
        Me.lblTank.Location = New System.Drawing.Point(577, 378)
        Me.lblTank.Name = "lblTank"
        Me.lblTank.Size = New System.Drawing.Size(36, 13)
        Me.lblTank.TabIndex = 28
        Me.lblTank.Text = "Tank"
        '
        'lblAgitation
        '
        Me.lblAgitation.AutoSize = True
        Me.lblAgitation.BackColor = System.Drawing.Color.Transparent
        Me.lblAgitation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgitation.ForeColor = System.Drawing.Color.White
        Me.lblAgitation.Location = New System.Drawing.Point(575, 326)
        Me.lblAgitation.Name = "lblAgitation"
        Me.lblAgitation.Size = New System.Drawing.Size(57, 13)
        Me.lblAgitation.TabIndex = 27
        Me.lblAgitation.Text = "Agitation"
        '
        'lblAnodes
        '
        Me.lblAnodes.AutoSize = True
        Me.lblAnodes.BackColor = System.Drawing.Color.Transparent
        Me.lblAnodes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnodes.ForeColor = System.Drawing.Color.White
        Me.lblAnodes.Location = New System.Drawing.Point(575, 276)
        Me.lblAnodes.Name = "lblAnodes"
        Me.lblAnodes.Size = New System.Drawing.Size(49, 13)
        Me.lblAnodes.TabIndex = 26
        Me.lblAnodes.Text = "Anodes"
        '
        'lblDeposit
        '
        Me.lblDeposit.AutoSize = True
        Me.lblDeposit.BackColor = System.Drawing.Color.Transparent
        Me.lblDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposit.ForeColor = System.Drawing.Color.White
        Me.lblDeposit.Location = New System.Drawing.Point(24, 536)
        Me.lblDeposit.Name = "lblDeposit"
        Me.lblDeposit.Size = New System.Drawing.Size(237, 13)
        Me.lblDeposit.TabIndex = 25
        Me.lblDeposit.Text = "Deposit guide to plate 1 micron on 1 dm²" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblUses
        '
        Me.lblUses.AutoSize = True
        Me.lblUses.BackColor = System.Drawing.Color.Transparent
        Me.lblUses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUses.ForeColor = System.Drawing.Color.White
        Me.lblUses.Location = New System.Drawing.Point(24, 394)
        Me.lblUses.Name = "lblUses"
        Me.lblUses.Size = New System.Drawing.Size(66, 13)
        Me.lblUses.TabIndex = 24
        Me.lblUses.Text = "Main Uses"
        '
        'lblControl
        '
        Me.lblControl.AutoSize = True
        Me.lblControl.BackColor = System.Drawing.Color.Transparent
        Me.lblControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControl.ForeColor = System.Drawing.Color.White
        Me.lblControl.Location = New System.Drawing.Point(24, 256)
        Me.lblControl.Name = "lblControl"
        Me.lblControl.Size = New System.Drawing.Size(96, 13)
        Me.lblControl.TabIndex = 23
        Me.lblControl.Text = "Process Control"
        '
        'lblMakUp
        '
        Me.lblMakUp.AutoSize = True
        Me.lblMakUp.BackColor = System.Drawing.Color.Transparent
        Me.lblMakUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMakUp.ForeColor = System.Drawing.Color.White
        Me.lblMakUp.Location = New System.Drawing.Point(24, 121)
        Me.lblMakUp.Name = "lblMakUp"
        Me.lblMakUp.Size = New System.Drawing.Size(113, 13)
        Me.lblMakUp.TabIndex = 22
        Me.lblMakUp.Text = "Chemical Make Up"
        '
        'lblEff
        '
        Me.lblEff.AutoSize = True
        Me.lblEff.BackColor = System.Drawing.Color.Transparent
        Me.lblEff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEff.ForeColor = System.Drawing.Color.White
        Me.lblEff.Location = New System.Drawing.Point(617, 450)
        Me.lblEff.Name = "lblEff"
        Me.lblEff.Size = New System.Drawing.Size(108, 13)
        Me.lblEff.TabIndex = 21
        Me.lblEff.Text = "Current Efficiency"
        '
        'lblpH
        '
        Me.lblpH.AutoSize = True
        Me.lblpH.BackColor = System.Drawing.Color.Transparent
        Me.lblpH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpH.ForeColor = System.Drawing.Color.White
        Me.lblpH.Location = New System.Drawing.Point(689, 237)
        Me.lblpH.Name = "lblpH"
        Me.lblpH.Size = New System.Drawing.Size(23, 13)
        Me.lblpH.TabIndex = 20
        Me.lblpH.Text = "pH"
        '
        'lblCD
        '
        Me.lblCD.AutoSize = True
        Me.lblCD.BackColor = System.Drawing.Color.Transparent
        Me.lblCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCD.ForeColor = System.Drawing.Color.White
        Me.lblCD.Location = New System.Drawing.Point(617, 196)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(94, 13)
        Me.lblCD.TabIndex = 19
        Me.lblCD.Text = "Current Density"
        '
        'lblMax
        '
        Me.lblMax.AutoSize = True
        Me.lblMax.BackColor = System.Drawing.Color.Transparent
        Me.lblMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax.ForeColor = System.Drawing.Color.White
        Me.lblMax.Location = New System.Drawing.Point(791, 134)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(30, 13)
        Me.lblMax.TabIndex = 18
        Me.lblMax.Text = "Max"
        '
        'lblMin
        '
        Me.lblMin.AutoSize = True
        Me.lblMin.BackColor = System.Drawing.Color.Transparent
        Me.lblMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMin.ForeColor = System.Drawing.Color.White
        Me.lblMin.Location = New System.Drawing.Point(732, 134)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(27, 13)
        Me.lblMin.TabIndex = 17
        Me.lblMin.Text = "Min"
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = True
        Me.lblTemp.BackColor = System.Drawing.Color.Transparent
        Me.lblTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemp.ForeColor = System.Drawing.Color.White
        Me.lblTemp.Location = New System.Drawing.Point(633, 153)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(78, 13)
        Me.lblTemp.TabIndex = 16
        Me.lblTemp.Text = "Temperature"
        '
        'lblSolution
        '
        Me.lblSolution.AutoSize = True
        Me.lblSolution.BackColor = System.Drawing.Color.Transparent
        Me.lblSolution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSolution.ForeColor = System.Drawing.Color.White
        Me.lblSolution.Location = New System.Drawing.Point(24, 61)
        Me.lblSolution.Name = "lblSolution"
        Me.lblSolution.Size = New System.Drawing.Size(119, 13)
        Me.lblSolution.TabIndex = 15
        Me.lblSolution.Text = "Processing Solution"
        '
        'txtEff
        '
        Me.txtEff.BackColor = System.Drawing.Color.Black
        Me.txtEff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEff.ForeColor = System.Drawing.Color.Gold
        Me.txtEff.Location = New System.Drawing.Point(731, 447)
        Me.txtEff.Name = "txtEff"
        Me.txtEff.Size = New System.Drawing.Size(55, 26)
        Me.txtEff.TabIndex = 14
        '
        'txtpHMax
        '
        Me.txtpHMax.BackColor = System.Drawing.Color.Black
        Me.txtpHMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpHMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpHMax.ForeColor = System.Drawing.Color.Gold
        Me.txtpHMax.Location = New System.Drawing.Point(779, 234)
        Me.txtpHMax.Name = "txtpHMax"
        Me.txtpHMax.Size = New System.Drawing.Size(55, 26)
        Me.txtpHMax.TabIndex = 13
        Me.txtpHMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtpHMin
        '
        Me.txtpHMin.BackColor = System.Drawing.Color.Black
        Me.txtpHMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpHMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpHMin.ForeColor = System.Drawing.Color.Gold
        Me.txtpHMin.Location = New System.Drawing.Point(718, 234)
        Me.txtpHMin.Name = "txtpHMin"
        Me.txtpHMin.Size = New System.Drawing.Size(55, 26)
        Me.txtpHMin.TabIndex = 12
        Me.txtpHMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCDMax
        '
        Me.txtCDMax.BackColor = System.Drawing.Color.Black
        Me.txtCDMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCDMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCDMax.ForeColor = System.Drawing.Color.Gold
        Me.txtCDMax.Location = New System.Drawing.Point(778, 193)
        Me.txtCDMax.Name = "txtCDMax"
        Me.txtCDMax.Size = New System.Drawing.Size(55, 26)
        Me.txtCDMax.TabIndex = 11
        Me.txtCDMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCDMin
        '
        Me.txtCDMin.BackColor = System.Drawing.Color.Black
        Me.txtCDMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCDMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCDMin.ForeColor = System.Drawing.Color.Gold
        Me.txtCDMin.Location = New System.Drawing.Point(717, 193)
        Me.txtCDMin.Name = "txtCDMin"
        Me.txtCDMin.Size = New System.Drawing.Size(55, 26)
        Me.txtCDMin.TabIndex = 10
        Me.txtCDMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTempMax
        '
        Me.txtTempMax.BackColor = System.Drawing.Color.Black
        Me.txtTempMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTempMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempMax.ForeColor = System.Drawing.Color.Gold
        Me.txtTempMax.Location = New System.Drawing.Point(778, 150)
        Me.txtTempMax.Name = "txtTempMax"
        Me.txtTempMax.Size = New System.Drawing.Size(55, 26)
        Me.txtTempMax.TabIndex = 9
        Me.txtTempMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTempMin
        '
        Me.txtTempMin.BackColor = System.Drawing.Color.Black
        Me.txtTempMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTempMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempMin.ForeColor = System.Drawing.Color.Gold
        Me.txtTempMin.Location = New System.Drawing.Point(717, 150)
        Me.txtTempMin.Name = "txtTempMin"
        Me.txtTempMin.Size = New System.Drawing.Size(55, 26)
        Me.txtTempMin.TabIndex = 8
        Me.txtTempMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTank
        '
        Me.txtTank.BackColor = System.Drawing.Color.Black
        Me.txtTank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTank.ForeColor = System.Drawing.Color.Gold
        Me.txtTank.Location = New System.Drawing.Point(580, 394)
        Me.txtTank.Name = "txtTank"
        Me.txtTank.Size = New System.Drawing.Size(356, 26)
        Me.txtTank.TabIndex = 7
        '
        'txtAgitation
        '
        Me.txtAgitation.BackColor = System.Drawing.Color.Black
        Me.txtAgitation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAgitation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgitation.ForeColor = System.Drawing.Color.Gold
        Me.txtAgitation.Location = New System.Drawing.Point(578, 342)
        Me.txtAgitation.Name = "txtAgitation"
        Me.txtAgitation.Size = New System.Drawing.Size(358, 26)
        Me.txtAgitation.TabIndex = 6
        '
        'txtAnodes
        '
        Me.txtAnodes.BackColor = System.Drawing.Color.Black
        Me.txtAnodes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnodes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnodes.ForeColor = System.Drawing.Color.Gold
        Me.txtAnodes.Location = New System.Drawing.Point(578, 292)
        Me.txtAnodes.Name = "txtAnodes"
        Me.txtAnodes.Size = New System.Drawing.Size(358, 26)
        Me.txtAnodes.TabIndex = 5
        '
        'txtDepositGuide
        '
        Me.txtDepositGuide.BackColor = System.Drawing.Color.Black
        Me.txtDepositGuide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDepositGuide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositGuide.ForeColor = System.Drawing.Color.Gold
        Me.txtDepositGuide.Location = New System.Drawing.Point(27, 552)
        Me.txtDepositGuide.Name = "txtDepositGuide"
        Me.txtDepositGuide.Size = New System.Drawing.Size(504, 26)
        Me.txtDepositGuide.TabIndex = 4
        '
        'txtUses
        '
        Me.txtUses.BackColor = System.Drawing.Color.Black
        Me.txtUses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUses.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUses.ForeColor = System.Drawing.Color.Gold
        Me.txtUses.Location = New System.Drawing.Point(27, 409)
        Me.txtUses.Multiline = True
        Me.txtUses.Name = "txtUses"
        Me.txtUses.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtUses.Size = New System.Drawing.Size(504, 112)
        Me.txtUses.TabIndex = 3
        '
        'txtControl
        '
        Me.txtControl.BackColor = System.Drawing.Color.Black
        Me.txtControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtControl.ForeColor = System.Drawing.Color.Gold
        Me.txtControl.Location = New System.Drawing.Point(27, 273)
        Me.txtControl.Multiline = True
        Me.txtControl.Name = "txtControl"
        Me.txtControl.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtControl.Size = New System.Drawing.Size(504, 112)
        Me.txtControl.TabIndex = 2
        '
        'cboSolution
        '
        Me.cboSolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSolution.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolution.FormattingEnabled = True
        Me.cboSolution.Location = New System.Drawing.Point(27, 77)
        Me.cboSolution.Name = "cboSolution"
        Me.cboSolution.Size = New System.Drawing.Size(504, 28)
        Me.cboSolution.TabIndex = 1
        '
        'txtMakeUp
        '
        Me.txtMakeUp.BackColor = System.Drawing.Color.Black
        Me.txtMakeUp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMakeUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMakeUp.ForeColor = System.Drawing.Color.Gold
        Me.txtMakeUp.Location = New System.Drawing.Point(27, 137)
        Me.txtMakeUp.Multiline = True
        Me.txtMakeUp.Name = "txtMakeUp"
        Me.txtMakeUp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMakeUp.Size = New System.Drawing.Size(504, 115)
        Me.txtMakeUp.TabIndex = 0
        '
        'picPanArea
        '
        Me.picPanArea.BackColor = System.Drawing.Color.YellowGreen
        Me.picPanArea.BackgroundImage = CType(resources.GetObject("picPanArea.BackgroundImage"), System.Drawing.Image)
        Me.picPanArea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPanArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPanArea.Location = New System.Drawing.Point(0, 24)
        Me.picPanArea.Name = "picPanArea"
        Me.picPanArea.Size = New System.Drawing.Size(50, 50)
        Me.picPanArea.TabIndex = 4
        Me.picPanArea.TabStop = False
        Me.picPanArea.Tag = "Surface Area Calculation"
        '
        'picPanMetal
        '
        Me.picPanMetal.BackColor = System.Drawing.Color.Gainsboro
        Me.picPanMetal.BackgroundImage = CType(resources.GetObject("picPanMetal.BackgroundImage"), System.Drawing.Image)
        Me.picPanMetal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPanMetal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPanMetal.Location = New System.Drawing.Point(0, 74)
        Me.picPanMetal.Name = "picPanMetal"
        Me.picPanMetal.Size = New System.Drawing.Size(50, 50)
        Me.picPanMetal.TabIndex = 5
        Me.picPanMetal.TabStop = False
        Me.picPanMetal.Tag = "Metal Properties"
        '
        'picPanSol
        '
        Me.picPanSol.BackColor = System.Drawing.Color.MediumOrchid
        Me.picPanSol.BackgroundImage = CType(resources.GetObject("picPanSol.BackgroundImage"), System.Drawing.Image)
        Me.picPanSol.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPanSol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPanSol.Location = New System.Drawing.Point(0, 124)
        Me.picPanSol.Name = "picPanSol"
        Me.picPanSol.Size = New System.Drawing.Size(50, 50)
        Me.picPanSol.TabIndex = 6
        Me.picPanSol.TabStop = False
        Me.picPanSol.Tag = "Process Chemistry"
        '
        'panPeriodic
        '
        Me.panPeriodic.BackgroundImage = CType(resources.GetObject("panPeriodic.BackgroundImage"), System.Drawing.Image)
        Me.panPeriodic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panPeriodic.Controls.Add(Me.lblHoverOver)
        Me.panPeriodic.Controls.Add(Me.lblElementData2)
        Me.panPeriodic.Controls.Add(Me.lblElementData1)
        Me.panPeriodic.Controls.Add(Me.lblElement)
        Me.panPeriodic.Location = New System.Drawing.Point(1145, 376)
        Me.panPeriodic.Name = "panPeriodic"
        Me.panPeriodic.Size = New System.Drawing.Size(960, 25)
        Me.panPeriodic.TabIndex = 7
        '
        'lblHoverOver
        '
        Me.lblHoverOver.AutoSize = True
        Me.lblHoverOver.BackColor = System.Drawing.Color.Transparent
        Me.lblHoverOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverOver.ForeColor = System.Drawing.Color.Gold
        Me.lblHoverOver.Location = New System.Drawing.Point(46, 18)
        Me.lblHoverOver.Name = "lblHoverOver"
        Me.lblHoverOver.Size = New System.Drawing.Size(180, 20)
        Me.lblHoverOver.TabIndex = 71
        Me.lblHoverOver.Text = "<< Hover over symbol"
        '
        'lblElementData2
        '
        Me.lblElementData2.BackColor = System.Drawing.Color.Transparent
        Me.lblElementData2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementData2.ForeColor = System.Drawing.Color.White
        Me.lblElementData2.Location = New System.Drawing.Point(361, 46)
        Me.lblElementData2.Name = "lblElementData2"
        Me.lblElementData2.Size = New System.Drawing.Size(277, 133)
        Me.lblElementData2.TabIndex = 2
        '
        'lblElementData1
        '
        Me.lblElementData1.BackColor = System.Drawing.Color.Transparent
        Me.lblElementData1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementData1.ForeColor = System.Drawing.Color.White
        Me.lblElementData1.Location = New System.Drawing.Point(114, 42)
        Me.lblElementData1.Name = "lblElementData1"
        Me.lblElementData1.Size = New System.Drawing.Size(241, 137)
        Me.lblElementData1.TabIndex = 1
        '
        'lblElement
        '
        Me.lblElement.BackColor = System.Drawing.Color.Transparent
        Me.lblElement.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement.ForeColor = System.Drawing.Color.White
        Me.lblElement.Location = New System.Drawing.Point(68, 0)
        Me.lblElement.Name = "lblElement"
        Me.lblElement.Size = New System.Drawing.Size(415, 42)
        Me.lblElement.TabIndex = 0
        Me.lblElement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtY1
        '
        Me.txtY1.Location = New System.Drawing.Point(1168, 619)
        Me.txtY1.Name = "txtY1"
        Me.txtY1.Size = New System.Drawing.Size(61, 20)
        Me.txtY1.TabIndex = 1
        '
        'txtX1
        '
        Me.txtX1.Location = New System.Drawing.Point(1216, 741)
        Me.txtX1.Name = "txtX1"
        Me.txtX1.Size = New System.Drawing.Size(61, 20)
        Me.txtX1.TabIndex = 0
        '
        'panElements
        '
        Me.panElements.BackgroundImage = CType(resources.GetObject("panElements.BackgroundImage"), System.Drawing.Image)
        Me.panElements.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panElements.Controls.Add(Me.btnResetElements)
        Me.panElements.Controls.Add(Me.lblCompounds)
        Me.panElements.Controls.Add(Me.dgvCompounds)
        Me.panElements.Controls.Add(Me.lblElementProps)
        Me.panElements.Controls.Add(Me.lblEleClickCol)
        Me.panElements.Controls.Add(Me.dgvElements)
        Me.panElements.Location = New System.Drawing.Point(1142, 250)
        Me.panElements.Name = "panElements"
        Me.panElements.Size = New System.Drawing.Size(936, 39)
        Me.panElements.TabIndex = 8
        '
        'btnResetElements
        '
        Me.btnResetElements.BackColor = System.Drawing.Color.Gold
        Me.btnResetElements.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetElements.Location = New System.Drawing.Point(782, 306)
        Me.btnResetElements.Name = "btnResetElements"
        Me.btnResetElements.Size = New System.Drawing.Size(154, 22)
        Me.btnResetElements.TabIndex = 77
        Me.btnResetElements.Text = "Show all compounds"
        Me.btnResetElements.UseVisualStyleBackColor = False
        '
        'lblCompounds
        '
        Me.lblCompounds.AutoSize = True
        Me.lblCompounds.BackColor = System.Drawing.Color.Transparent
        Me.lblCompounds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompounds.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblCompounds.Location = New System.Drawing.Point(19, 306)
        Me.lblCompounds.Name = "lblCompounds"
        Me.lblCompounds.Size = New System.Drawing.Size(104, 20)
        Me.lblCompounds.TabIndex = 76
        Me.lblCompounds.Text = "Compounds"
        '
        'dgvCompounds
        '
        Me.dgvCompounds.AllowUserToAddRows = False
        Me.dgvCompounds.AllowUserToDeleteRows = False
        Me.dgvCompounds.AllowUserToOrderColumns = True
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.DarkRed
        Me.dgvCompounds.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvCompounds.BackgroundColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCompounds.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvCompounds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCompounds.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvCompounds.EnableHeadersVisualStyles = False
        Me.dgvCompounds.Location = New System.Drawing.Point(20, 334)
        Me.dgvCompounds.Name = "dgvCompounds"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCompounds.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvCompounds.RowHeadersWidth = 21
        Me.dgvCompounds.Size = New System.Drawing.Size(916, 249)
        Me.dgvCompounds.TabIndex = 75
        '
        'lblElementProps
        '
        Me.lblElementProps.AutoSize = True
        Me.lblElementProps.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
