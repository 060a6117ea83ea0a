Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtLtr.Text = "0"
        Me.txtLtr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCuCm.BackColor = System.Drawing.Color.White
        Me.txtCuCm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuCm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuCm.ForeColor = System.Drawing.Color.Black
        Me.txtCuCm.Location = New System.Drawing.Point(673, 342)
        Me.txtCuCm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCuCm.Name = "txtCuCm"
        Me.txtCuCm.Size = New System.Drawing.Size(159, 26)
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
        Me.txtCuMm.Location = New System.Drawing.Point(673, 310)
        Me.txtCuMm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCuMm.Name = "txtCuMm"
        Me.txtCuMm.Size = New System.Drawing.Size(159, 26)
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
        Me.txtSqFt.Location = New System.Drawing.Point(996, 178)
        Me.txtSqFt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSqFt.Name = "txtSqFt"
        Me.txtSqFt.Size = New System.Drawing.Size(165, 26)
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
        Me.txtSqIn.Location = New System.Drawing.Point(996, 146)
        Me.txtSqIn.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSqIn.Name = "txtSqIn"
        Me.txtSqIn.Size = New System.Drawing.Size(165, 26)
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
        Me.lblSqDm.Location = New System.Drawing.Point(841, 213)
        Me.lblSqDm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblSqCm.Location = New System.Drawing.Point(841, 185)
        Me.lblSqCm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblSqMm.Location = New System.Drawing.Point(840, 153)
        Me.lblSqMm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtSqCm.Location = New System.Drawing.Point(673, 178)
        Me.txtSqCm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSqCm.Name = "txtSqCm"
        Me.txtSqCm.Size = New System.Drawing.Size(159, 26)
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
        Me.txtSqDm.Location = New System.Drawing.Point(673, 210)
        Me.txtSqDm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSqDm.Name = "txtSqDm"
        Me.txtSqDm.Size = New System.Drawing.Size(159, 26)
        Me.txtSqDm.TabIndex = 15
        Me.txtSqDm.Text = "0"
        Me.txtSqDm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkBothSides
        '
        Me.chkBothSides.AutoSize = True
        Me.chkBothSides.BackColor = System.Drawing.Color.Transparent
        Me.chkBothSides.ForeColor = System.Drawing.Color.White
        Me.chkBothSides.Location = New System.Drawing.Point(143, 308)
        Me.chkBothSides.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtSqMm.Location = New System.Drawing.Point(673, 146)
        Me.txtSqMm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSqMm.Name = "txtSqMm"
        Me.txtSqMm.Size = New System.Drawing.Size(159, 26)
        Me.txtSqMm.TabIndex = 13
        Me.txtSqMm.Text = "0"
        Me.txtSqMm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radInch
        '
        Me.radInch.AutoSize = True
        Me.radInch.BackColor = System.Drawing.Color.Transparent
        Me.radInch.ForeColor = System.Drawing.Color.White
        Me.radInch.Location = New System.Drawing.Point(285, 183)
        Me.radInch.Margin = New System.Windows.Forms.Padding(4)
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
        Me.radMM.Location = New System.Drawing.Point(285, 155)
        Me.radMM.Margin = New System.Windows.Forms.Padding(4)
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
        Me.txtZ.Location = New System.Drawing.Point(267, 276)
        Me.txtZ.Margin = New System.Windows.Forms.Padding(4)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.Size = New System.Drawing.Size(165, 26)
        Me.txtZ.TabIndex = 10
        Me.txtZ.Text = "0"
        Me.txtZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtY
        '
        Me.txtY.BackColor = System.Drawing.Color.Gold
        Me.txtY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY.Location = New System.Drawing.Point(267, 244)
        Me.txtY.Margin = New System.Windows.Forms.Padding(4)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(165, 26)
        Me.txtY.TabIndex = 9
        Me.txtY.Text = "0"
        Me.txtY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Gold
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(267, 212)
        Me.txtX.Margin = New System.Windows.Forms.Padding(4)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(165, 26)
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
        Me.dgvMetal.Location = New System.Drawing.Point(35, 43)
        Me.dgvMetal.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvMetal.Name = "dgvMetal"
        Me.dgvMetal.ReadOnly = True
        Me.dgvMetal.RowHeadersVisible = False
        Me.dgvMetal.Size = New System.Drawing.Size(1236, 679)
        Me.dgvMetal.TabIndex = 1
        '
        'panMetals
        '
        Me.panMetals.BackgroundImage = CType(resources.GetObject("panMetals.BackgroundImage"), System.Drawing.Image)
        Me.panMetals.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panMetals.Controls.Add(Me.lblClickColumns)
        Me.panMetals.Controls.Add(Me.lblMetals)
        Me.panMetals.Controls.Add(Me.dgvMetal)
        Me.panMetals.Location = New System.Drawing.Point(1523, 39)
        Me.panMetals.Margin = New System.Windows.Forms.Padding(4)
        Me.panMetals.Name = "panMetals"
        Me.panMetals.Size = New System.Drawing.Size(1280, 53)
        Me.panMetals.TabIndex = 2
        '
        'lblClickColumns
        '
        Me.lblClickColumns.AutoSize = True
        Me.lblClickColumns.BackColor = System.Drawing.Color.Transparent
        Me.lblClickColumns.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClickColumns.ForeColor = System.Drawing.Color.Gold
        Me.lblClickColumns.Location = New System.Drawing.Point(573, 14)
        Me.lblClickColumns.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblMetals.Location = New System.Drawing.Point(28, 5)
        Me.lblMetals.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.panSolutionMakeUp.Location = New System.Drawing.Point(1525, 357)
        Me.panSolutionMakeUp.Margin = New System.Windows.Forms.Padding(4)
        Me.panSolutionMakeUp.Name = "panSolutionMakeUp"
        Me.panSolutionMakeUp.Size = New System.Drawing.Size(1279, 52)
        Me.panSolutionMakeUp.TabIndex = 3
        '
        'btnPCSearch
        '
        Me.btnPCSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnPCSearch.Image = CType(resources.GetObject("btnPCSearch.Image"), System.Drawing.Image)
        Me.btnPCSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPCSearch.Location = New System.Drawing.Point(1152, 20)
        Me.btnPCSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPCSearch.Name = "btnPCSearch"
        Me.btnPCSearch.Size = New System.Drawing.Size(96, 37)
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
        Me.lblProcessChemistry.Location = New System.Drawing.Point(4, 4)
        Me.lblProcessChemistry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblSelSol.Location = New System.Drawing.Point(729, 105)
        Me.lblSelSol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblADM2.Location = New System.Drawing.Point(1119, 241)
        Me.lblADM2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblDegC.Location = New System.Drawing.Point(1119, 188)
        Me.lblDegC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblPercent.Location = New System.Drawing.Point(1061, 554)
        Me.lblPercent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblTank.Location = New System.Drawing.Point(769, 465)
        Me.lblTank.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblAgitation.Location = New System.Drawing.Point(767, 401)
        Me.lblAgitation.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblAnodes.Location = New System.Drawing.Point(767, 340)
        Me.lblAnodes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblDeposit.Location = New System.Drawing.Point(32, 660)
        Me.lblDeposit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblUses.Location = New System.Drawing.Point(32, 485)
        Me.lblUses.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblControl.Location = New System.Drawing.Point(32, 315)
        Me.lblControl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblMakUp.Location = New System.Drawing.Point(32, 149)
        Me.lblMakUp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblEff.Location = New System.Drawing.Point(823, 554)
        Me.lblEff.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblpH.Location = New System.Drawing.Point(919, 292)
        Me.lblpH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblCD.Location = New System.Drawing.Point(823, 241)
        Me.lblCD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblMax.Location = New System.Drawing.Point(1055, 165)
        Me.lblMax.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblMin.Location = New System.Drawing.Point(976, 165)
        Me.lblMin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblTemp.Location = New System.Drawing.Point(844, 188)
        Me.lblTemp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblSolution.Location = New System.Drawing.Point(32, 75)
        Me.lblSolution.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtEff.Location = New System.Drawing.Point(975, 550)
        Me.txtEff.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEff.Name = "txtEff"
        Me.txtEff.Size = New System.Drawing.Size(73, 26)
        Me.txtEff.TabIndex = 14
        '
        'txtpHMax
        '
        Me.txtpHMax.BackColor = System.Drawing.Color.Black
        Me.txtpHMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpHMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpHMax.ForeColor = System.Drawing.Color.Gold
        Me.txtpHMax.Location = New System.Drawing.Point(1039, 288)
        Me.txtpHMax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpHMax.Name = "txtpHMax"
        Me.txtpHMax.Size = New System.Drawing.Size(73, 26)
        Me.txtpHMax.TabIndex = 13
        Me.txtpHMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtpHMin
        '
        Me.txtpHMin.BackColor = System.Drawing.Color.Black
        Me.txtpHMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpHMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpHMin.ForeColor = System.Drawing.Color.Gold
        Me.txtpHMin.Location = New System.Drawing.Point(957, 288)
        Me.txtpHMin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpHMin.Name = "txtpHMin"
        Me.txtpHMin.Size = New System.Drawing.Size(73, 26)
        Me.txtpHMin.TabIndex = 12
        Me.txtpHMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCDMax
        '
        Me.txtCDMax.BackColor = System.Drawing.Color.Black
        Me.txtCDMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCDMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCDMax.ForeColor = System.Drawing.Color.Gold
        Me.txtCDMax.Location = New System.Drawing.Point(1037, 238)
        Me.txtCDMax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCDMax.Name = "txtCDMax"
        Me.txtCDMax.Size = New System.Drawing.Size(73, 26)
        Me.txtCDMax.TabIndex = 11
        Me.txtCDMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCDMin
        '
        Me.txtCDMin.BackColor = System.Drawing.Color.Black
        Me.txtCDMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCDMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCDMin.ForeColor = System.Drawing.Color.Gold
        Me.txtCDMin.Location = New System.Drawing.Point(956, 238)
        Me.txtCDMin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCDMin.Name = "txtCDMin"
        Me.txtCDMin.Size = New System.Drawing.Size(73, 26)
        Me.txtCDMin.TabIndex = 10
        Me.txtCDMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTempMax
        '
        Me.txtTempMax.BackColor = System.Drawing.Color.Black
        Me.txtTempMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTempMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempMax.ForeColor = System.Drawing.Color.Gold
        Me.txtTempMax.Location = New System.Drawing.Point(1037, 185)
        Me.txtTempMax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTempMax.Name = "txtTempMax"
        Me.txtTempMax.Size = New System.Drawing.Size(73, 26)
        Me.txtTempMax.TabIndex = 9
        Me.txtTempMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTempMin
        '
        Me.txtTempMin.BackColor = System.Drawing.Color.Black
        Me.txtTempMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTempMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempMin.ForeColor = System.Drawing.Color.Gold
        Me.txtTempMin.Location = New System.Drawing.Point(956, 185)
        Me.txtTempMin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTempMin.Name = "txtTempMin"
        Me.txtTempMin.Size = New System.Drawing.Size(73, 26)
        Me.txtTempMin.TabIndex = 8
        Me.txtTempMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTank
        '
        Me.txtTank.BackColor = System.Drawing.Color.Black
        Me.txtTank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTank.ForeColor = System.Drawing.Color.Gold
        Me.txtTank.Location = New System.Drawing.Point(773, 485)
        Me.txtTank.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTank.Name = "txtTank"
        Me.txtTank.Size = New System.Drawing.Size(474, 26)
        Me.txtTank.TabIndex = 7
        '
        'txtAgitation
        '
        Me.txtAgitation.BackColor = System.Drawing.Color.Black
        Me.txtAgitation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAgitation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgitation.ForeColor = System.Drawing.Color.Gold
        Me.txtAgitation.Location = New System.Drawing.Point(771, 421)
        Me.txtAgitation.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAgitation.Name = "txtAgitation"
        Me.txtAgitation.Size = New System.Drawing.Size(477, 26)
        Me.txtAgitation.TabIndex = 6
        '
        'txtAnodes
        '
        Me.txtAnodes.BackColor = System.Drawing.Color.Black
        Me.txtAnodes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnodes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnodes.ForeColor = System.Drawing.Color.Gold
        Me.txtAnodes.Location = New System.Drawing.Point(771, 359)
        Me.txtAnodes.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAnodes.Name = "txtAnodes"
        Me.txtAnodes.Size = New System.Drawing.Size(477, 26)
        Me.txtAnodes.TabIndex = 5
        '
        'txtDepositGuide
        '
        Me.txtDepositGuide.BackColor = System.Drawing.Color.Black
        Me.txtDepositGuide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDepositGuide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositGuide.ForeColor = System.Drawing.Color.Gold
        Me.txtDepositGuide.Location = New System.Drawing.Point(36, 679)
        Me.txtDepositGuide.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDepositGuide.Name = "txtDepositGuide"
        Me.txtDepositGuide.Size = New System.Drawing.Size(671, 26)
        Me.txtDepositGuide.TabIndex = 4
        '
        'txtUses
        '
        Me.txtUses.BackColor = System.Drawing.Color.Black
        Me.txtUses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUses.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUses.ForeColor = System.Drawing.Color.Gold
        Me.txtUses.Location = New System.Drawing.Point(36, 503)
        Me.txtUses.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUses.Multiline = True
        Me.txtUses.Name = "txtUses"
        Me.txtUses.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtUses.Size = New System.Drawing.Size(671, 137)
        Me.txtUses.TabIndex = 3
        '
        'txtControl
        '
        Me.txtControl.BackColor = System.Drawing.Color.Black
        Me.txtControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtControl.ForeColor = System.Drawing.Color.Gold
        Me.txtControl.Location = New System.Drawing.Point(36, 336)
        Me.txtControl.Margin = New System.Windows.Forms.Padding(4)
        Me.txtControl.Multiline = True
        Me.txtControl.Name = "txtControl"
        Me.txtControl.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtControl.Size = New System.Drawing.Size(671, 137)
        Me.txtControl.TabIndex = 2
        '
        'cboSolution
        '
        Me.cboSolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSolution.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSolution.FormattingEnabled = True
        Me.cboSolution.Location = New System.Drawing.Point(36, 95)
        Me.cboSolution.Margin = New System.Windows.Forms.Padding(4)
        Me.cboSolution.Name = "cboSolution"
        Me.cboSolution.Size = New System.Drawing.Size(671, 28)
        Me.cboSolution.TabIndex = 1
        '
        'txtMakeUp
        '
        Me.txtMakeUp.BackColor = System.Drawing.Color.Black
        Me.txtMakeUp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMakeUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMakeUp.ForeColor = System.Drawing.Color.Gold
        Me.txtMakeUp.Location = New System.Drawing.Point(36, 169)
        Me.txtMakeUp.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMakeUp.Multiline = True
        Me.txtMakeUp.Name = "txtMakeUp"
        Me.txtMakeUp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMakeUp.Size = New System.Drawing.Size(671, 141)
        Me.txtMakeUp.TabIndex = 0
        '
        'picPanArea
        '
        Me.picPanArea.BackColor = System.Drawing.Color.YellowGreen
        Me.picPanArea.BackgroundImage = CType(resources.GetObject("picPanArea.BackgroundImage"), System.Drawing.Image)
        Me.picPanArea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPanArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPanArea.Location = New System.Drawing.Point(3, 7)
        Me.picPanArea.Margin = New System.Windows.Forms.Padding(4)
        Me.picPanArea.Name = "picPanArea"
        Me.picPanArea.Size = New System.Drawing.Size(67, 62)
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
        Me.picPanMetal.Location = New System.Drawing.Point(3, 68)
        Me.picPanMetal.Margin = New System.Windows.Forms.Padding(4)
        Me.picPanMetal.Name = "picPanMetal"
        Me.picPanMetal.Size = New System.Drawing.Size(67, 62)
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
        Me.picPanSol.Location = New System.Drawing.Point(3, 130)
        Me.picPanSol.Margin = New System.Windows.Forms.Padding(4)
        Me.picPanSol.Name = "picPanSol"
        Me.picPanSol.Size = New System.Drawing.Size(67, 62)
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
        Me.panPeriodic.Location = New System.Drawing.Point(1527, 463)
        Me.panPeriodic.Margin = New System.Windows.Forms.Padding(4)
        Me.panPeriodic.Name = "panPeriodic"
        Me.panPeriodic.Size = New System.Drawing.Size(1280, 31)
        Me.panPeriodic.TabIndex = 7
        '
        'lblHoverOver
        '
        Me.lblHoverOver.AutoSize = True
        Me.lblHoverOver.BackColor = System.Drawing.Color.Transparent
        Me.lblHoverOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverOver.ForeColor = System.Drawing.Color.Gold
        Me.lblHoverOver.Location = New System.Drawing.Point(61, 22)
        Me.lblHoverOver.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHoverOver.Name = "lblHoverOver"
        Me.lblHoverOver.Size = New System.Drawing.Size(180, 20)
        Me.lblHoverOver.TabIndex = 71
        Me.lblHoverOver.Text = "<< Hover over symbol"
        '
        'lblElementData2
        '
        Me.lblElementData2.BackColor = System.Drawing.Color.Transparent
        Me.lblElementData2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementData2.ForeColor = System.Drawing.Color.Transparent
        Me.lblElementData2.Location = New System.Drawing.Point(481, 57)
        Me.lblElementData2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblElementData2.Name = "lblElementData2"
        Me.lblElementData2.Size = New System.Drawing.Size(369, 164)
        Me.lblElementData2.TabIndex = 2
        '
        'lblElementData1
        '
        Me.lblElementData1.BackColor = System.Drawing.Color.Transparent
        Me.lblElementData1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementData1.ForeColor = System.Drawing.Color.Transparent
        Me.lblElementData1.Location = New System.Drawing.Point(152, 52)
        Me.lblElementData1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblElementData1.Name = "lblElementData1"
        Me.lblElementData1.Size = New System.Drawing.Size(321, 169)
        Me.lblElementData1.TabIndex = 1
        '
        'lblElement
        '
        Me.lblElement.BackColor = System.Drawing.Color.Transparent
        Me.lblElement.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement.ForeColor = System.Drawing.Color.Transparent
        Me.lblElement.Location = New System.Drawing.Point(91, 0)
        Me.lblElement.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblElement.Name = "lblElement"
        Me.lblElement.Size = New System.Drawing.Size(553, 52)
        Me.lblElement.TabIndex = 0
        Me.lblElement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtY1
        '
        Me.txtY1.Location = New System.Drawing.Point(1557, 762)
        Me.txtY1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtY1.Name = "txtY1"
        Me.txtY1.Size = New System.Drawing.Size(80, 20)
        Me.txtY1.TabIndex = 1
        '
        'txtX1
        '
        Me.txtX1.Location = New System.Drawing.Point(1621, 912)
        Me.txtX1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtX1.Name = "txtX1"
        Me.txtX1.Size = New System.Drawing.Size(80, 20)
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
        Me.panElements.Location = New System.Drawing.Point(1523, 308)
        Me.panElements.Margin = New System.Windows.Forms.Padding(4)
        Me.panElements.Name = "panElements"
        Me.panElements.Size = New System.Drawing.Size(1248, 48)
        Me.panElements.TabIndex = 8
        '
        'btnResetElements
        '
        Me.btnResetElements.BackColor = System.Drawing.Color.Gold
        Me.btnResetElements.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetElements.Location = New System.Drawing.Point(1043, 377)
        Me.btnResetElements.Margin = New System.Windows.Forms.Padding(4)
        Me.btnResetElements.Name = "btnResetElements"
        Me.btnResetElements.Size = New System.Drawing.Size(205, 27)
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
        Me.lblCompounds.Location = New System.Drawing.Point(25, 377)
        Me.lblCompounds.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.dgvCompounds.Location = New System.Drawing.Point(27, 411)
        Me.dgvCompounds.Margin = New System.Windows.Forms.Padding(4)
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
        Me.dgvCompounds.Size = New System.Drawing.Size(1221, 306)
        Me.dgvCompounds.TabIndex = 75
        '
        'lblElementProps
        '
        Me.lblElementProps.AutoSize = True
        Me.lblElementProps.BackColor = System.Drawing.Color.Transparent
        Me.lblElementProps.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementProps.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblElementProps.Location = New System.Drawing.Point(25, 11)
        Me.lblElementProps.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblElementProps.Name = "lblElementProps"
        Me.lblElementProps.Size = New System.Drawing.Size(262, 25)
        Me.lblElementProps.TabIndex = 74
        Me.lblElementProps.Text = "Elements && Compounds"
        '
        'lblEleClickCol
        '
        Me.lblEleClickCol.AutoSize = True
        Me.lblEleClickCol.BackColor = System.Drawing.Color.Transparent
        Me.lblEleClickCol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEleClickCol.ForeColor = System.Drawing.Color.Gold
        Me.lblEleClickCol.Location = New System.Drawing.Point(579, 17)
        Me.lblEleClickCol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEleClickCol.Name = "lblEleClickCol"
        Me.lblEleClickCol.Size = New System.Drawing.Size(201, 20)
        Me.lblEleClickCol.TabIndex = 73
        Me.lblEleClickCol.Text = "˅ Click columns to order"
        '
        'dgvElements
        '
        Me.dgvElements.AllowUserToAddRows = False
        Me.dgvElements.AllowUserToDeleteRows = False
        Me.dgvElements.AllowUserToOrderColumns = True
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.DarkRed
        Me.dgvElements.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvElements.BackgroundColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvElements.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvElements.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvElements.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvElements.EnableHeadersVisualStyles = False
        Me.dgvElements.Location = New System.Drawing.Point(27, 49)
        Me.dgvElements.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvElements.Name = "dgvElements"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvElements.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvElements.RowHeadersWidth = 21
        Me.dgvElements.Size = New System.Drawing.Size(1221, 324)
        Me.dgvElements.TabIndex = 2
        '
        'picPeriodic
        '
        Me.picPeriodic.BackColor = System.Drawing.Color.Orange
        Me.picPeriodic.BackgroundImage = CType(resources.GetObject("picPeriodic.BackgroundImage"), System.Drawing.Image)
        Me.picPeriodic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPeriodic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPeriodic.Location = New System.Drawing.Point(3, 437)
        Me.picPeriodic.Margin = New System.Windows.Forms.Padding(4)
        Me.picPeriodic.Name = "picPeriodic"
        Me.picPeriodic.Size = New System.Drawing.Size(67, 62)
        Me.picPeriodic.TabIndex = 9
        Me.picPeriodic.TabStop = False
        Me.picPeriodic.Tag = "Periodic Table"
        '
        'picElements
        '
        Me.picElements.BackColor = System.Drawing.Color.Gold
        Me.picElements.BackgroundImage = CType(resources.GetObject("picElements.BackgroundImage"), System.Drawing.Image)
        Me.picElements.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picElements.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picElements.Location = New System.Drawing.Point(3, 376)
        Me.picElements.Margin = New System.Windows.Forms.Padding(4)
        Me.picElements.Name = "picElements"
        Me.picElements.Size = New System.Drawing.Size(67, 62)
        Me.picElements.TabIndex = 10
        Me.picElements.TabStop = False
        Me.picElements.Tag = "Element Properties"
        '
        'picPlating
        '
        Me.picPlating.BackColor = System.Drawing.Color.Orange
        Me.picPlating.BackgroundImage = CType(resources.GetObject("picPlating.BackgroundImage"), System.Drawing.Image)
        Me.picPlating.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picPlating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPlating.Location = New System.Drawing.Point(3, 314)
        Me.picPlating.Margin = New System.Windows.Forms.Padding(4)
        Me.picPlating.Name = "picPlating"
        Me.picPlating.Size = New System.Drawing.Size(67, 62)
        Me.picPlating.TabIndex = 12
        Me.picPlating.TabStop = False
        Me.picPlating.Tag = "Electroplate Deposit Calculator"
        '
        'cboMetal
        '
        Me.cboMetal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMetal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMetal.FormattingEnabled = True
        Me.cboMetal.Location = New System.Drawing.Point(183, 38)
        Me.cboMetal.Margin = New System.Windows.Forms.Padding(4)
        Me.cboMetal.Name = "cboMetal"
    End Sub

End Class
