Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeSearchGridForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurfaceEngine))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.chkProcessChemistry.TabIndex = 80
        Me.chkProcessChemistry.Text = "Process Chemisrty Data"
        Me.chkProcessChemistry.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSearch.Location = New System.Drawing.Point(875, 522)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 30)
        Me.btnSearch.TabIndex = 79
        Me.btnSearch.Text = "     Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(490, 523)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(379, 26)
        Me.txtSearch.TabIndex = 78
        '
        'dgvSearch
        '
        Me.dgvSearch.AllowUserToAddRows = False
        Me.dgvSearch.AllowUserToDeleteRows = False
        Me.dgvSearch.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.DarkRed
        Me.dgvSearch.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSearch.BackgroundColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSearch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSearch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colID, Me.colCat, Me.colSub, Me.colDes, Me.colInf})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSearch.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvSearch.EnableHeadersVisualStyles = False
        Me.dgvSearch.Location = New System.Drawing.Point(16, 28)
        Me.dgvSearch.Name = "dgvSearch"
        Me.dgvSearch.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSearch.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvSearch.RowHeadersWidth = 21
        Me.dgvSearch.Size = New System.Drawing.Size(922, 485)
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
        Me.lblSearchData.Location = New System.Drawing.Point(11, 0)
        Me.lblSearchData.Name = "lblSearchData"
        Me.lblSearchData.Size = New System.Drawing.Size(142, 25)
        Me.lblSearchData.TabIndex = 72
        Me.lblSearchData.Text = "Search Data"
        '
        'lblMoreData
        '
        Me.lblMoreData.AutoSize = True
        Me.lblMoreData.BackColor = System.Drawing.Color.Transparent
        Me.lblMoreData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMoreData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoreData.ForeColor = System.Drawing.Color.Gold
        Me.lblMoreData.Location = New System.Drawing.Point(798, 634)
        Me.lblMoreData.Name = "lblMoreData"
        Me.lblMoreData.Size = New System.Drawing.Size(246, 20)
        Me.lblMoreData.TabIndex = 84
        Me.lblMoreData.Text = "Can't find what you're looking for?"
        Me.lblMoreData.Visible = False
        '
        'frmSurfaceEngine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1224, 741)
        Me.Controls.Add(Me.lblMoreData)
        Me.Controls.Add(Me.panSearch)
        Me.Controls.Add(Me.panMetalFinishing)
        Me.Controls.Add(Me.picMetalFinishing)
        Me.Controls.Add(Me.lblChemAnalysis)
        Me.Controls.Add(Me.picChemicalAnalysis)
        Me.Controls.Add(Me.panChemicalAnalysis)
        Me.Controls.Add(Me.panAbout)
        Me.Controls.Add(Me.panRegister)
        Me.Controls.Add(Me.lblSEBuild)
        Me.Controls.Add(Me.panPlating)
        Me.Controls.Add(Me.lblHeating)
        Me.Controls.Add(Me.picHeating)
        Me.Controls.Add(Me.panHeating)
        Me.Controls.Add(Me.panAdverts)
        Me.Controls.Add(Me.webSE)
        Me.Controls.Add(Me.panConvert)
        Me.Controls.Add(Me.lblRisk)
        Me.Controls.Add(Me.picRisk)
        Me.Controls.Add(Me.panRisk)
        Me.Controls.Add(Me.lblConv)
        Me.Controls.Add(Me.lblPlatDep)
        Me.Controls.Add(Me.panArea)
        Me.Controls.Add(Me.lblEleProp)
        Me.Controls.Add(Me.lblPerTab)
        Me.Controls.Add(Me.lblProChem)
        Me.Controls.Add(Me.lblMet)
        Me.Controls.Add(Me.lblSA)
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
        Me.Controls.Add(Me.mnsFileMenu)
        Me.Controls.Add(Me.lblMetalFinishing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnsFileMenu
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
        Me.mnsFileMenu.ResumeLayout(False)
        Me.mnsFileMenu.PerformLayout()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
