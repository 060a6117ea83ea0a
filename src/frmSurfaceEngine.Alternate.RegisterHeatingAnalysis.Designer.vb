Partial Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeRegisterHeatingAnalysis()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurfaceEngine))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.panRegister.Location = New System.Drawing.Point(1523, 262)
        Me.panRegister.Margin = New System.Windows.Forms.Padding(4)
        Me.panRegister.Name = "panRegister"
        Me.panRegister.Size = New System.Drawing.Size(443, 38)
        Me.panRegister.TabIndex = 28
        '
        'lblEPSA
        '
        Me.lblEPSA.BackColor = System.Drawing.Color.Transparent
        Me.lblEPSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEPSA.ForeColor = System.Drawing.Color.Gold
        Me.lblEPSA.Location = New System.Drawing.Point(644, 215)
        Me.lblEPSA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEPSA.Name = "lblEPSA"
        Me.lblEPSA.Size = New System.Drawing.Size(449, 101)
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
        Me.lblReg.Location = New System.Drawing.Point(677, 316)
        Me.lblReg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblReg.Name = "lblReg"
        Me.lblReg.Size = New System.Drawing.Size(139, 25)
        Me.lblReg.TabIndex = 76
        Me.lblReg.Text = "Registration"
        '
        'btnCancelReg
        '
        Me.btnCancelReg.Location = New System.Drawing.Point(988, 526)
        Me.btnCancelReg.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancelReg.Name = "btnCancelReg"
        Me.btnCancelReg.Size = New System.Drawing.Size(96, 30)
        Me.btnCancelReg.TabIndex = 10
        Me.btnCancelReg.Text = "Cancel"
        Me.btnCancelReg.UseVisualStyleBackColor = True
        '
        'btnRegister
        '
        Me.btnRegister.BackColor = System.Drawing.Color.Gold
        Me.btnRegister.Location = New System.Drawing.Point(684, 510)
        Me.btnRegister.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(133, 44)
        Me.btnRegister.TabIndex = 9
        Me.btnRegister.Text = "Register"
        Me.btnRegister.UseVisualStyleBackColor = False
        '
        'txtClientData
        '
        Me.txtClientData.Location = New System.Drawing.Point(1157, 15)
        Me.txtClientData.Margin = New System.Windows.Forms.Padding(4)
        Me.txtClientData.Multiline = True
        Me.txtClientData.Name = "txtClientData"
        Me.txtClientData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtClientData.Size = New System.Drawing.Size(100, 42)
        Me.txtClientData.TabIndex = 8
        Me.txtClientData.Visible = False
        '
        'txtActNo
        '
        Me.txtActNo.Enabled = False
        Me.txtActNo.Location = New System.Drawing.Point(871, 463)
        Me.txtActNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtActNo.Name = "txtActNo"
        Me.txtActNo.Size = New System.Drawing.Size(212, 20)
        Me.txtActNo.TabIndex = 7
        '
        'txtCompany
        '
        Me.txtCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompany.Location = New System.Drawing.Point(684, 421)
        Me.txtCompany.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(399, 22)
        Me.txtCompany.TabIndex = 6
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(684, 386)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(399, 22)
        Me.txtEmail.TabIndex = 5
        '
        'lblActRegNo
        '
        Me.lblActRegNo.AutoSize = True
        Me.lblActRegNo.BackColor = System.Drawing.Color.Transparent
        Me.lblActRegNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActRegNo.ForeColor = System.Drawing.Color.White
        Me.lblActRegNo.Location = New System.Drawing.Point(680, 466)
        Me.lblActRegNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblCompany.Location = New System.Drawing.Point(565, 427)
        Me.lblCompany.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblName.Location = New System.Drawing.Point(617, 357)
        Me.lblName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblEmail.Location = New System.Drawing.Point(617, 393)
        Me.lblEmail.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(37, 13)
        Me.lblEmail.TabIndex = 1
        Me.lblEmail.Text = "Email"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(684, 351)
        Me.txtName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(399, 22)
        Me.txtName.TabIndex = 0
        '
        'tmrUnregistered
        '
        Me.tmrUnregistered.Interval = 500
        '
        'panAdverts
        '
        Me.panAdverts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panAdverts.Location = New System.Drawing.Point(1549, 796)
        Me.panAdverts.Margin = New System.Windows.Forms.Padding(4)
        Me.panAdverts.Name = "panAdverts"
        Me.panAdverts.Size = New System.Drawing.Size(152, 62)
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
        Me.panHeating.Location = New System.Drawing.Point(1535, 668)
        Me.panHeating.Margin = New System.Windows.Forms.Padding(4)
        Me.panHeating.Name = "panHeating"
        Me.panHeating.Size = New System.Drawing.Size(1280, 46)
        Me.panHeating.TabIndex = 30
        '
        'txtHeatingKey
        '
        Me.txtHeatingKey.BackColor = System.Drawing.Color.Black
        Me.txtHeatingKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHeatingKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeatingKey.ForeColor = System.Drawing.Color.Gold
        Me.txtHeatingKey.Location = New System.Drawing.Point(16, 433)
        Me.txtHeatingKey.Margin = New System.Windows.Forms.Padding(4)
        Me.txtHeatingKey.Multiline = True
        Me.txtHeatingKey.Name = "txtHeatingKey"
        Me.txtHeatingKey.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHeatingKey.Size = New System.Drawing.Size(519, 289)
        Me.txtHeatingKey.TabIndex = 119
        Me.txtHeatingKey.Text = resources.GetString("txtHeatingKey.Text")
        '
        'lblApproximate
        '
        Me.lblApproximate.AutoSize = True
        Me.lblApproximate.BackColor = System.Drawing.Color.Transparent
        Me.lblApproximate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApproximate.ForeColor = System.Drawing.Color.Gold
        Me.lblApproximate.Location = New System.Drawing.Point(751, 571)
        Me.lblApproximate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblMaintainTempPower.Location = New System.Drawing.Point(849, 663)
        Me.lblMaintainTempPower.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblHeatUpPower.Location = New System.Drawing.Point(899, 618)
        Me.lblHeatUpPower.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblTotalEnergy.Location = New System.Drawing.Point(544, 663)
        Me.lblTotalEnergy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblNetenergy.Location = New System.Drawing.Point(556, 618)
        Me.lblNetenergy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblRkW.Location = New System.Drawing.Point(1188, 663)
        Me.lblRkW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblHLkWh.Location = New System.Drawing.Point(1153, 63)
        Me.lblHLkWh.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.panTemp.Location = New System.Drawing.Point(595, 196)
        Me.panTemp.Margin = New System.Windows.Forms.Padding(4)
        Me.panTemp.Name = "panTemp"
        Me.panTemp.Size = New System.Drawing.Size(604, 361)
        Me.panTemp.TabIndex = 105
        '
        'lblHeatingTime
        '
        Me.lblHeatingTime.AutoSize = True
        Me.lblHeatingTime.BackColor = System.Drawing.Color.Transparent
        Me.lblHeatingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeatingTime.ForeColor = System.Drawing.Color.White
        Me.lblHeatingTime.Location = New System.Drawing.Point(72, 245)
        Me.lblHeatingTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtHeatingTime.Location = New System.Drawing.Point(212, 310)
        Me.txtHeatingTime.Margin = New System.Windows.Forms.Padding(4)
        Me.txtHeatingTime.Name = "txtHeatingTime"
        Me.txtHeatingTime.Size = New System.Drawing.Size(188, 28)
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
        Me.lblHTM.Location = New System.Drawing.Point(507, 310)
        Me.lblHTM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblHTN.Location = New System.Drawing.Point(41, 310)
        Me.lblHTN.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHTN.Name = "lblHTN"
        Me.lblHTN.Size = New System.Drawing.Size(38, 13)
        Me.lblHTN.TabIndex = 106
        Me.lblHTN.Text = "1 Min"
        '
        'tbrTime
        '
        Me.tbrTime.BackColor = System.Drawing.Color.Black
        Me.tbrTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tbrTime.Location = New System.Drawing.Point(31, 268)
        Me.tbrTime.Margin = New System.Windows.Forms.Padding(4)
        Me.tbrTime.Maximum = 360
        Me.tbrTime.Minimum = 1
        Me.tbrTime.Name = "tbrTime"
        Me.tbrTime.Size = New System.Drawing.Size(552, 45)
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
        Me.lblRequiredTemperature.Location = New System.Drawing.Point(163, 12)
        Me.lblRequiredTemperature.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtRTC.Location = New System.Drawing.Point(271, 37)
        Me.txtRTC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRTC.Name = "txtRTC"
        Me.txtRTC.Size = New System.Drawing.Size(71, 22)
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
        Me.txtRTF.Location = New System.Drawing.Point(271, 181)
        Me.txtRTF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRTF.Name = "txtRTF"
        Me.txtRTF.Size = New System.Drawing.Size(71, 22)
        Me.txtRTF.TabIndex = 15
        Me.txtRTF.Text = "122"
        Me.txtRTF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTMF
        '
        Me.txtRTMF.BackColor = System.Drawing.Color.Black
        Me.txtRTMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTMF.ForeColor = System.Drawing.Color.White
        Me.txtRTMF.Location = New System.Drawing.Point(509, 156)
        Me.txtRTMF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRTMF.Name = "txtRTMF"
        Me.txtRTMF.Size = New System.Drawing.Size(59, 20)
        Me.txtRTMF.TabIndex = 16
        Me.txtRTMF.Text = "212"
        Me.txtRTMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTNF
        '
        Me.txtRTNF.BackColor = System.Drawing.Color.Black
        Me.txtRTNF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTNF.ForeColor = System.Drawing.Color.White
        Me.txtRTNF.Location = New System.Drawing.Point(43, 156)
        Me.txtRTNF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRTNF.Name = "txtRTNF"
        Me.txtRTNF.Size = New System.Drawing.Size(59, 20)
        Me.txtRTNF.TabIndex = 17
        Me.txtRTNF.Text = "68"
        Me.txtRTNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTNC
        '
        Me.txtRTNC.BackColor = System.Drawing.Color.Black
        Me.txtRTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTNC.ForeColor = System.Drawing.Color.White
        Me.txtRTNC.Location = New System.Drawing.Point(43, 65)
        Me.txtRTNC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRTNC.Name = "txtRTNC"
        Me.txtRTNC.Size = New System.Drawing.Size(59, 20)
        Me.txtRTNC.TabIndex = 18
        Me.txtRTNC.Text = "20"
        Me.txtRTNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRTMC
        '
        Me.txtRTMC.BackColor = System.Drawing.Color.Black
        Me.txtRTMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRTMC.ForeColor = System.Drawing.Color.White
        Me.txtRTMC.Location = New System.Drawing.Point(509, 65)
        Me.txtRTMC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRTMC.Name = "txtRTMC"
        Me.txtRTMC.Size = New System.Drawing.Size(59, 20)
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
        Me.lblMaxTemp.Location = New System.Drawing.Point(529, 42)
        Me.lblMaxTemp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblMinTemp.Location = New System.Drawing.Point(41, 42)
        Me.lblMinTemp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMinTemp.Name = "lblMinTemp"
        Me.lblMinTemp.Size = New System.Drawing.Size(27, 13)
        Me.lblMinTemp.TabIndex = 42
        Me.lblMinTemp.Text = "Min"
        '
        'tbrTemp
        '
        Me.tbrTemp.BackColor = System.Drawing.Color.Black
        Me.tbrTemp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tbrTemp.Location = New System.Drawing.Point(32, 97)
        Me.tbrTemp.Margin = New System.Windows.Forms.Padding(4)
        Me.tbrTemp.Maximum = 100
        Me.tbrTemp.Minimum = 20
        Me.tbrTemp.Name = "tbrTemp"
        Me.tbrTemp.Size = New System.Drawing.Size(551, 45)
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
        Me.lblTDegF.Location = New System.Drawing.Point(299, 161)
        Me.lblTDegF.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblTDegC.Location = New System.Drawing.Point(297, 74)
        Me.lblTDegC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtRkW.Location = New System.Drawing.Point(1077, 649)
        Me.txtRkW.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRkW.Name = "txtRkW"
        Me.txtRkW.Size = New System.Drawing.Size(112, 28)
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
        Me.txtTHL.Location = New System.Drawing.Point(1037, 54)
        Me.txtTHL.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTHL.Name = "txtTHL"
        Me.txtTHL.Size = New System.Drawing.Size(107, 26)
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
        Me.lblAKWh.Location = New System.Drawing.Point(776, 663)
        Me.lblAKWh.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblTVol.Location = New System.Drawing.Point(29, 238)
        Me.lblTVol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblHeatLoss.Location = New System.Drawing.Point(1059, 34)
        Me.lblHeatLoss.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtAKWh.Location = New System.Drawing.Point(656, 649)
        Me.txtAKWh.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAKWh.Name = "txtAKWh"
        Me.txtAKWh.Size = New System.Drawing.Size(112, 28)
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
        Me.lblRoomTemp.Location = New System.Drawing.Point(25, 364)
        Me.lblRoomTemp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblADegF.Location = New System.Drawing.Point(293, 396)
        Me.lblADegF.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtADegF.Location = New System.Drawing.Point(179, 393)
        Me.txtADegF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtADegF.Name = "txtADegF"
        Me.txtADegF.Size = New System.Drawing.Size(106, 26)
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
        Me.lblADegC.Location = New System.Drawing.Point(144, 396)
        Me.lblADegC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtADegC.Location = New System.Drawing.Point(29, 393)
        Me.txtADegC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtADegC.Name = "txtADegC"
        Me.txtADegC.Size = New System.Drawing.Size(106, 26)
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
        Me.lblSolFromTop.Location = New System.Drawing.Point(25, 208)
        Me.lblSolFromTop.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.txtTLevel.Location = New System.Drawing.Point(155, 198)
        Me.txtTLevel.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTLevel.Name = "txtTLevel"
        Me.txtTLevel.Size = New System.Drawing.Size(130, 26)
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
        Me.lblKW.Location = New System.Drawing.Point(1188, 618)
        Me.lblKW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblTUSg.Location = New System.Drawing.Point(188, 338)
        Me.lblTUSg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.lblTUKg.Location = New System.Drawing.Point(188, 309)
        Me.lblTUKg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTUKg.Name = "lblTUKg"
        Me.lblTUKg.Size = New System.Drawing.Size(64, 13)
        Me.lblTUKg.TabIndex = 82
        Me.lblTUKg.Text = "UK Gallon"
        '
        'txtKW
        '
        Me.txtKW.BackColor = System.Drawing.Color.Black
        Me.txtKW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKW.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKW.ForeColor = System.Drawing.Color.IndianRed
        Me.txtKW.Location = New System.Drawing.Point(1077, 603)
        Me.txtKW.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKW.Name = "txtKW"
        Me.txtKW.Size = New System.Drawing.Size(112, 28)
        Me.txtKW.TabIndex = 90
        Me.txtKW.Text = "0"
        Me.txtKW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTLtr
        '
        Me.lblTLtr.AutoSize = True
        Me.lblTLtr.BackColor = System.Drawing.Color.Transparent
        Me.lblTLtr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTLtr.ForeColor = System.Drawing.Color.White
        Me.lblTLtr.Location = New System.Drawing.Point(188, 278)
        Me.lblTLtr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTLtr.Name = "lblTLtr"
        Me.lblTLtr.Size = New System.Drawing.Size(22, 13)
        Me.lblTLtr.TabIndex = 81
        Me.lblTLtr.Text = "Ltr"
        '
        'txtTUSg
        '
        Me.txtTUSg.BackColor = System.Drawing.Color.Black
        Me.txtTUSg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTUSg.Enabled = False
        Me.txtTUSg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTUSg.ForeColor = System.Drawing.Color.Gold
        Me.txtTUSg.Location = New System.Drawing.Point(31, 330)
        Me.txtTUSg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTUSg.Name = "txtTUSg"
        Me.txtTUSg.Size = New System.Drawing.Size(149, 26)
        Me.txtTUSg.TabIndex = 80
        Me.txtTUSg.Text = "0"
        Me.txtTUSg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTUKg
        '
        Me.txtTUKg.BackColor = System.Drawing.Color.Black
        Me.txtTUKg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTUKg.Enabled = False
        Me.txtTUKg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTUKg.ForeColor = System.Drawing.Color.Gold
        Me.txtTUKg.Location = New System.Drawing.Point(31, 300)
        Me.txtTUKg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTUKg.Name = "txtTUKg"
        Me.txtTUKg.Size = New System.Drawing.Size(149, 26)
        Me.txtTUKg.TabIndex = 79
        Me.txtTUKg.Text = "0"
        Me.txtTUKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTLtr
        '
        Me.txtTLtr.BackColor = System.Drawing.Color.Black
        Me.txtTLtr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTLtr.Enabled = False
        Me.txtTLtr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTLtr.ForeColor = System.Drawing.Color.Gold
        Me.txtTLtr.Location = New System.Drawing.Point(31, 270)
        Me.txtTLtr.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTLtr.Name = "txtTLtr"
        Me.txtTLtr.Size = New System.Drawing.Size(149, 26)
        Me.txtTLtr.TabIndex = 78
        Me.txtTLtr.Text = "0"
        Me.txtTLtr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTankType
        '
        Me.lblTankType.AutoSize = True
        Me.lblTankType.BackColor = System.Drawing.Color.Transparent
        Me.lblTankType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTankType.ForeColor = System.Drawing.Color.White
        Me.lblTankType.Location = New System.Drawing.Point(523, 26)
        Me.lblTankType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTankType.Name = "lblTankType"
        Me.lblTankType.Size = New System.Drawing.Size(259, 20)
        Me.lblTankType.TabIndex = 77
        Me.lblTankType.Text = "Select nearest tank type match"
        '
        'cboTType
        '
        Me.cboTType.BackColor = System.Drawing.SystemColors.Window
        Me.cboTType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTType.FormattingEnabled = True
        Me.cboTType.Location = New System.Drawing.Point(528, 54)
        Me.cboTType.Margin = New System.Windows.Forms.Padding(4)
        Me.cboTType.Name = "cboTType"
        Me.cboTType.Size = New System.Drawing.Size(500, 28)
        Me.cboTType.TabIndex = 76
        '
        'lblTankH
        '
        Me.lblTankH.AutoSize = True
        Me.lblTankH.BackColor = System.Drawing.Color.Transparent
        Me.lblTankH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTankH.ForeColor = System.Drawing.Color.White
        Me.lblTankH.Location = New System.Drawing.Point(27, 174)
        Me.lblTankH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTankH.Name = "lblTankH"
        Me.lblTankH.Size = New System.Drawing.Size(44, 13)
        Me.lblTankH.TabIndex = 75
        Me.lblTankH.Text = "Height"
        '
        'lblTankW
        '
        Me.lblTankW.AutoSize = True
        Me.lblTankW.BackColor = System.Drawing.Color.Transparent
        Me.lblTankW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTankW.ForeColor = System.Drawing.Color.White
        Me.lblTankW.Location = New System.Drawing.Point(27, 144)
        Me.lblTankW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTankW.Name = "lblTankW"
        Me.lblTankW.Size = New System.Drawing.Size(40, 13)
        Me.lblTankW.TabIndex = 74
        Me.lblTankW.Text = "Width"
        '
        'lblTankL
        '
        Me.lblTankL.AutoSize = True
        Me.lblTankL.BackColor = System.Drawing.Color.Transparent
        Me.lblTankL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTankL.ForeColor = System.Drawing.Color.White
        Me.lblTankL.Location = New System.Drawing.Point(27, 112)
        Me.lblTankL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTankL.Name = "lblTankL"
        Me.lblTankL.Size = New System.Drawing.Size(46, 13)
        Me.lblTankL.TabIndex = 73
        Me.lblTankL.Text = "Length"
        '
        'lblKWh
        '
        Me.lblKWh.AutoSize = True
        Me.lblKWh.BackColor = System.Drawing.Color.Transparent
        Me.lblKWh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKWh.ForeColor = System.Drawing.Color.White
        Me.lblKWh.Location = New System.Drawing.Point(776, 618)
        Me.lblKWh.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKWh.Name = "lblKWh"
        Me.lblKWh.Size = New System.Drawing.Size(33, 13)
        Me.lblKWh.TabIndex = 36
        Me.lblKWh.Text = "kWh"
        '
        'lblTankDim
        '
        Me.lblTankDim.AutoSize = True
        Me.lblTankDim.BackColor = System.Drawing.Color.Transparent
        Me.lblTankDim.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTankDim.ForeColor = System.Drawing.Color.White
        Me.lblTankDim.Location = New System.Drawing.Point(25, 53)
        Me.lblTankDim.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTankDim.Name = "lblTankDim"
        Me.lblTankDim.Size = New System.Drawing.Size(102, 20)
        Me.lblTankDim.TabIndex = 72
        Me.lblTankDim.Text = "Dimensions"
        '
        'radTIn
        '
        Me.radTIn.AutoSize = True
        Me.radTIn.BackColor = System.Drawing.Color.Transparent
        Me.radTIn.ForeColor = System.Drawing.Color.White
        Me.radTIn.Location = New System.Drawing.Point(173, 74)
        Me.radTIn.Margin = New System.Windows.Forms.Padding(4)
        Me.radTIn.Name = "radTIn"
        Me.radTIn.Size = New System.Drawing.Size(46, 17)
        Me.radTIn.TabIndex = 71
        Me.radTIn.Text = "Inch"
        Me.radTIn.UseVisualStyleBackColor = False
        '
        'radTmm
        '
        Me.radTmm.AutoSize = True
        Me.radTmm.BackColor = System.Drawing.Color.Transparent
        Me.radTmm.Checked = True
        Me.radTmm.ForeColor = System.Drawing.Color.White
        Me.radTmm.Location = New System.Drawing.Point(173, 46)
        Me.radTmm.Margin = New System.Windows.Forms.Padding(4)
        Me.radTmm.Name = "radTmm"
        Me.radTmm.Size = New System.Drawing.Size(41, 17)
        Me.radTmm.TabIndex = 70
        Me.radTmm.TabStop = True
        Me.radTmm.Text = "mm"
        Me.radTmm.UseVisualStyleBackColor = False
        '
        'txtKWh
        '
        Me.txtKWh.BackColor = System.Drawing.Color.Black
        Me.txtKWh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtKWh.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKWh.ForeColor = System.Drawing.Color.IndianRed
        Me.txtKWh.Location = New System.Drawing.Point(656, 603)
        Me.txtKWh.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKWh.Name = "txtKWh"
        Me.txtKWh.Size = New System.Drawing.Size(112, 28)
        Me.txtKWh.TabIndex = 7
        Me.txtKWh.Text = "0"
        Me.txtKWh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTH
        '
        Me.txtTH.BackColor = System.Drawing.Color.Gold
        Me.txtTH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTH.Location = New System.Drawing.Point(155, 166)
        Me.txtTH.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTH.Name = "txtTH"
        Me.txtTH.Size = New System.Drawing.Size(130, 26)
        Me.txtTH.TabIndex = 69
        Me.txtTH.Text = "732"
        Me.txtTH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTW
        '
        Me.txtTW.BackColor = System.Drawing.Color.Gold
        Me.txtTW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTW.Location = New System.Drawing.Point(155, 134)
        Me.txtTW.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTW.Name = "txtTW"
        Me.txtTW.Size = New System.Drawing.Size(130, 26)
        Me.txtTW.TabIndex = 68
        Me.txtTW.Text = "950"
        Me.txtTW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTL
        '
        Me.txtTL.BackColor = System.Drawing.Color.Gold
        Me.txtTL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTL.Location = New System.Drawing.Point(155, 102)
        Me.txtTL.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTL.Name = "txtTL"
        Me.txtTL.Size = New System.Drawing.Size(130, 26)
        Me.txtTL.TabIndex = 67
        Me.txtTL.Text = "2500"
        Me.txtTL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTankHeating
        '
        Me.lblTankHeating.AutoSize = True
        Me.lblTankHeating.BackColor = System.Drawing.Color.Transparent
        Me.lblTankHeating.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTankHeating.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblTankHeating.Location = New System.Drawing.Point(28, 9)
        Me.lblTankHeating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTankHeating.Name = "lblTankHeating"
        Me.lblTankHeating.Size = New System.Drawing.Size(261, 25)
        Me.lblTankHeating.TabIndex = 63
        Me.lblTankHeating.Text = "Tank kW Heating Guide"
        '
        'picHeating
        '
        Me.picHeating.BackColor = System.Drawing.Color.LightCoral
        Me.picHeating.BackgroundImage = CType(resources.GetObject("picHeating.BackgroundImage"), System.Drawing.Image)
        Me.picHeating.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picHeating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHeating.Location = New System.Drawing.Point(3, 622)
        Me.picHeating.Margin = New System.Windows.Forms.Padding(4)
        Me.picHeating.Name = "picHeating"
        Me.picHeating.Size = New System.Drawing.Size(67, 62)
        Me.picHeating.TabIndex = 31
        Me.picHeating.TabStop = False
        Me.picHeating.Tag = "Unit Conversions"
        '
        'lblHeating
        '
        Me.lblHeating.BackColor = System.Drawing.Color.LightCoral
        Me.lblHeating.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeating.ForeColor = System.Drawing.Color.Black
        Me.lblHeating.Location = New System.Drawing.Point(78, 622)
        Me.lblHeating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeating.Name = "lblHeating"
        Me.lblHeating.Size = New System.Drawing.Size(112, 60)
        Me.lblHeating.TabIndex = 32
        Me.lblHeating.Text = "kW Heating Calculator"
        Me.lblHeating.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSEBuild
        '
        Me.lblSEBuild.AutoSize = True
        Me.lblSEBuild.BackColor = System.Drawing.Color.Transparent
        Me.lblSEBuild.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblSEBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSEBuild.ForeColor = System.Drawing.Color.White
        Me.lblSEBuild.Location = New System.Drawing.Point(0, 771)
        Me.lblSEBuild.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSEBuild.Name = "lblSEBuild"
        Me.lblSEBuild.Size = New System.Drawing.Size(42, 16)
        Me.lblSEBuild.TabIndex = 33
        Me.lblSEBuild.Text = "Build"
        '
        'panChemicalAnalysis
        '
        Me.panChemicalAnalysis.BackColor = System.Drawing.Color.Navy
        Me.panChemicalAnalysis.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panChemicalAnalysis.Controls.Add(Me.btnCAPrint)
        Me.panChemicalAnalysis.Controls.Add(Me.btnCASearch)
        Me.panChemicalAnalysis.Controls.Add(Me.dgvMethods)
        Me.panChemicalAnalysis.Controls.Add(Me.cboAnaSolution)
        Me.panChemicalAnalysis.Controls.Add(Me.lblChemicalAnalysis)
        Me.panChemicalAnalysis.Controls.Add(Me.lblMethodInstruction)
        Me.panChemicalAnalysis.Controls.Add(Me.lblAnaSolution)
        Me.panChemicalAnalysis.Controls.Add(Me.lblProcessType)
        Me.panChemicalAnalysis.Controls.Add(Me.txtMethodInstruction)
        Me.panChemicalAnalysis.Controls.Add(Me.cboAnaProcess)
        Me.panChemicalAnalysis.Location = New System.Drawing.Point(228, 82)
        Me.panChemicalAnalysis.Margin = New System.Windows.Forms.Padding(4)
        Me.panChemicalAnalysis.Name = "panChemicalAnalysis"
        Me.panChemicalAnalysis.Size = New System.Drawing.Size(1267, 753)
        Me.panChemicalAnalysis.TabIndex = 34
        '
        'btnCAPrint
        '
        Me.btnCAPrint.BackColor = System.Drawing.SystemColors.Control
        Me.btnCAPrint.Image = CType(resources.GetObject("btnCAPrint.Image"), System.Drawing.Image)
        Me.btnCAPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCAPrint.Location = New System.Drawing.Point(1128, 65)
        Me.btnCAPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCAPrint.Name = "btnCAPrint"
        Me.btnCAPrint.Size = New System.Drawing.Size(96, 37)
        Me.btnCAPrint.TabIndex = 81
        Me.btnCAPrint.Text = "     Print"
        Me.btnCAPrint.UseVisualStyleBackColor = False
        Me.btnCAPrint.Visible = False
        '
        'btnCASearch
        '
        Me.btnCASearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnCASearch.Image = CType(resources.GetObject("btnCASearch.Image"), System.Drawing.Image)
        Me.btnCASearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCASearch.Location = New System.Drawing.Point(1128, 23)
        Me.btnCASearch.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCASearch.Name = "btnCASearch"
        Me.btnCASearch.Size = New System.Drawing.Size(96, 37)
        Me.btnCASearch.TabIndex = 80
        Me.btnCASearch.Text = "     Search"
        Me.btnCASearch.UseVisualStyleBackColor = False
        '
        'dgvMethods
        '
        Me.dgvMethods.AllowUserToAddRows = False
        Me.dgvMethods.AllowUserToDeleteRows = False
        Me.dgvMethods.AllowUserToOrderColumns = True
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.DarkRed
        Me.dgvMethods.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvMethods.BackgroundColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMethods.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvMethods.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMethods.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgvMethods.EnableHeadersVisualStyles = False
        Me.dgvMethods.Location = New System.Drawing.Point(19, 119)
        Me.dgvMethods.Margin = New System.Windows.Forms.Padding(4)
    End Sub

End Class
