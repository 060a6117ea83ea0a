Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting txtCDMindm.Text in code fires this handler too, so each lookup that writes a minimum
    ''' also moves tbrCD here. Val reads only a leading number, so text that is not a number counts
    ''' as 0. Because the test is &gt;= 0, a zero minimum is still applied. The factor converts
    ''' A/dm² to A/ft², since one square foot is 9.2903 dm²: for example, 1.0 becomes "9.29".
    ''' </summary>
    Private Sub txtCDMindm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCDMindm.TextChanged
        If Val(txtCDMindm.Text) >= 0 Then
            txtCDMinft.Text = Format(Val(txtCDMindm.Text) * 9.2903, "0.0#")
            ' The trackbar counts in tenths of A/dm², so a minimum of 1.5 becomes 15. Value is
            ' then put on the new minimum, which overrides any earlier position.
            tbrCD.Minimum = Val(txtCDMindm.Text) * 10
            tbrCD.Value = Val(txtCDMindm.Text) * 10
        Else
            txtCDMinft.Text = "0.0"
        End If
    End Sub
    Private Sub txtCDMaxdm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCDMaxdm.TextChanged
        ' A zero or non-numeric maximum leaves tbrCD.Maximum unchanged and shows 0.0 A/ft². For
        ' example, 5.0 gives Maximum 50 and "46.45".
        If Val(txtCDMaxdm.Text) > 0 Then
            txtCDMaxft.Text = Format(Val(txtCDMaxdm.Text) * 9.2903, "0.0#")
            tbrCD.Maximum = Val(txtCDMaxdm.Text) * 10
        Else
            txtCDMaxft.Text = "0.0"
        End If
    End Sub
    Private Sub txtAdm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdm.TextChanged
        ' Besides the A/ft² copy, this works out the required current as txtSAdm times the
        ' density: for example, 2 × 3.0 gives "6.0". Electroplate is not called here, so callers
        ' that change the density call it themselves.
        If Val(txtAdm.Text) > 0 Then
            txtAft.Text = Format(Val(txtAdm.Text) * 9.2903, "0.0#")
            txtReqA.Text = Format(Val(txtSAdm.Text) * Val(txtAdm.Text), "0.0#")
        Else
            txtAft.Text = "0.0"
        End If
    End Sub
    Private Sub tbrCD_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrCD.Scroll
        ' Value 25 becomes "2.5". Writing txtAdm fires txtAdm_TextChanged, which refreshes A/ft²
        ' and the required current before Electroplate runs.
        txtAdm.Text = Format(tbrCD.Value * 0.1, "0.0")
        Electroplate()
    End Sub
    Private Sub txtSAdm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSAdm.TextChanged
        Electroplate()
    End Sub
    Private Sub txtCCE_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCCE.KeyUp
        ' The efficiency is capped at 100. For example, typing 150 turns the field into "100"
        ' before the recalculation. Values below 0 are not checked here.
        If Val(txtCCE.Text) > 100 Then
            txtCCE.Text = "100"
        End If
        Electroplate()
    End Sub
    Private Sub txtValency_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtValency.KeyUp
        Electroplate()
    End Sub
    Private Sub txtDensity_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDensity.KeyUp
        Electroplate()
    End Sub
    Private Sub txtAtWt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAtWt.KeyUp
        Electroplate()
    End Sub
    ''' <summary>
    ''' End stops the program at once, without the usual form-closing steps.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        HidePanels()
        panAbout.Visible = True
    End Sub
    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        HidePanels()
        panRegister.Visible = True
    End Sub
    Private Sub dgvMetal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvMetal.Click
        lblClickColumns.Visible = False
    End Sub
    Private Sub dgvElements_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvElements.CellClick
        ' Cell 0 is the hidden ID column, so the compounds are looked up by element ID, whichever
        ' cell was clicked.
        GetCompounds(dgvElements.CurrentRow.Cells(0).Value)
    End Sub
    Private Sub dgvElements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvElements.Click
        lblEleClickCol.Visible = False
    End Sub
    Private Sub panwwwvaldavia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles panwwwvaldavia.Click
        Process.Start("www.vendor.example")
    End Sub
    Private Sub picRisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRisk.Click
        HidePanels()
        panRisk.Visible = True
        lblMoreData.Visible = False
    End Sub
    Private Sub picRisk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRisk.MouseEnter
        lblRisk.Visible = True
    End Sub
    Private Sub picRisk_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRisk.MouseLeave
        lblRisk.Visible = False
    End Sub
    ''' <summary>
    ''' This needs a SETTINGS row with ID 1, because Rows(0) is read without a count check. The
    ''' stored upload date and the current date are both formatted with StrFormat and compared as
    ''' formatted values. UploadRegData runs only when the stored value compares lower.
    ''' </summary>
    Private Sub TryUpload()
        Dim sSQL As String
        Dim oAdapt As New OleDb.OleDbDataAdapter()
        Dim oDT As New DataTable()
        Dim oCN As New OleDb.OleDbConnection()

        sSQL = "SELECT  UPLOAD_DATE " & _
               " FROM  SETTINGS" & _
               " WHERE ID=1"
        oCN.ConnectionString = dbcs
        oCN.Open()
        oAdapt = New OleDb.OleDbDataAdapter(sSQL, oCN)
        oAdapt.Fill(oDT)
        LastUploadDate = Format(oDT.Rows(0)(0), StrFormat)
        oCN.Close()
        oCN.Dispose()
        If LastUploadDate < Format(Now, StrFormat) Then
            UploadRegData()
        End If
    End Sub
    Private Sub UploadRegData()
        ' The upload name is the machine name followed by the time as two-digit year, month, day,
        ' hour and minute, plus ".txt". This keeps uploads from different machines and times
        ' apart.
        Dim sStr As String = Environment.MachineName
        Dim sBck As String = sStr & Format(Now, "yyMMddHHmm") & ".txt"
        Try
            ' If the copy fails, the error is ignored here. ReadAllBytes below then fails, and the
            ' outer Catch handles it, so nothing is sent and the upload date is not updated.
            FileCopy(LocalPath & "SE.System.dll", LocalPath & sBck)
        Catch ex As Exception
        End Try
        Try
            Dim ftp As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://ftp.vendor.example/se_uploads/" & sBck)
            ftp.Credentials = New System.Net.NetworkCredential("FTP_USER", "FTP_PASSWORD")
            ftp.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim sourceBytes As Byte() = System.IO.File.ReadAllBytes(LocalPath & sBck)
            Dim stream As IO.Stream = ftp.GetRequestStream()
            stream.Write(sourceBytes, 0, sourceBytes.Length)
            stream.Close()
            stream.Dispose()
            ' The date is recorded only after the whole file has been written to the request
            ' stream. The temporary copy is deleted on both the success path and the failure path.
            UploadedOK()
            Kill(LocalPath & sBck)
        Catch ex As Exception
            Try
                Kill(LocalPath & sBck)
            Catch ex1 As Exception
            End Try
        End Try
    End Sub
    Private Sub UploadedOK()
        Try
            Dim oCN As New OleDb.OleDbConnection()
            Dim oAdapt As New OleDb.OleDbDataAdapter()
            Dim oDT As New DataTable()
            oCN.ConnectionString = dbcs
            oCN.Open()
            ' The date is written as MM/dd/yyyy between # marks, the Access date literal form,
            ' which reads month first whatever the local culture. Fill runs the UPDATE text. Any
            ' error is swallowed, so the old date stays and the next TryUpload tries again.
            Dim sSQL As String = "UPDATE SETTINGS SET UPLOAD_DATE=#" & Format(Now, "MM/dd/yyyy") & "# " & _
                                 "WHERE ID=1"
            oAdapt = New OleDb.OleDbDataAdapter(sSQL, oCN)
            oAdapt.Fill(oDT)
            oAdapt.Update(oDT)
            oCN.Close()
            oCN.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tmrSEUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSEUpdate.Tick
        ' No check is made while the registration panel is open. btnCancelReg_Click and
        ' btnRegister_Click re-enable the timer afterwards.
        If panRegister.Visible = True Then Exit Sub
        Dim sR1 As String = ""
        Dim sUpDate As String
        Dim dVer As Date
        sUpDate = ""
        ' UpdateChecks is never reset here, so it counts every tick since start-up and limits the
        ' retries below.
        UpdateChecks = UpdateChecks + 1
        Try
            If Not System.IO.Directory.Exists(LocalPath & "Updates") Then
                System.IO.Directory.CreateDirectory(LocalPath & "Updates")
            End If
        Catch ex As Exception
        End Try
        Try
            ' The browser control is pointed at the update page. The check below reads whatever
            ' title the control holds at that moment.
            webSE.Navigate("www.vendor.example/se_update.html")
            webSE.Refresh()
        Catch ex As Exception
        End Try
        Try
            ' The timer is switched off first, so the modal message box below cannot let further
            ' ticks start.
            tmrSEUpdate.Enabled = False
            sR1 = webSE.DocumentTitle
            ' The last 10 characters of the title must be a date in StrFormat, parsed with
            ' invariant culture. If they are not, ParseExact throws and the retry rule in the
            ' Catch applies.
            sUpDate = Microsoft.VisualBasic.Right(sR1, 10)
            dVer = Date.ParseExact(sUpDate, StrFormat, Globalization.DateTimeFormatInfo.InvariantInfo)
            ' The word "Update" is removed from the title, and the rest is shown to the user as
            ' the update description.
            sR1 = Replace(sR1, "Update", "")
            sR1 = Trim(sR1)
            If BuildDate < dVer Then
                If MsgBox("There is an update available online." & vbNewLine & _
                          sR1 & vbNewLine & _
                          "Do you want to run the update now?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update") = MsgBoxResult.Yes Then
                    Try
                        ' The arguments show a progress dialog, allow 4000 ms before timing out,
                        ' and overwrite any earlier download. Windows paths ignore case, so
                        ' "updates" below reaches the same folder.
                        My.Computer.Network.DownloadFile("https://www.vendor.example/updates/se.exe", LocalPath & "Updates\se.exe", "", "", True, 4000, True)
                        Process.Start(LocalPath & "updates\se.exe")
                        End
                    Catch ex As Exception
                        MsgBox("The update could not be downloaded or run.", MsgBoxStyle.Exclamation, "Update")
                    End Try
                End If
            End If
        Catch ex As Exception
            ' A failed read re-arms the timer only while fewer than five ticks have run, so the
            ' page is tried at most five times per session.
            If UpdateChecks < 5 Then
                tmrSEUpdate.Enabled = True
            End If
        End Try
    End Sub
    Private Sub WriteRegData()
        Dim w1 As String = LocalPath & "SE.System.dll"
        ' False means overwrite, so the file always holds only the latest registration. It is a
        ' text file: a "SE_REG:" line with the current time, then name, email, company and
        ' ClientData, one per line. UploadRegData sends a copy of this file.
        Dim wrt As New System.IO.StreamWriter(w1, False)
        wrt.WriteLine("SE_REG: " & Now)
        wrt.WriteLine(txtName.Text)
        wrt.WriteLine(txtEmail.Text)
        wrt.WriteLine(txtCompany.Text)
        wrt.WriteLine(ClientData)
        wrt.Close()
        wrt.Dispose()
        SetRegistered()
    End Sub
    Private Sub SetRegistered()
        RegisteredUser = True
        RegisterToolStripMenuItem.Text = "Registered"
        RegisterToolStripMenuItem.Enabled = False
        Me.Text = "Surface Engine"
    End Sub
    Private Sub btnCancelReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelReg.Click
        HidePanels()
        tmrSEUpdate.Enabled = True
    End Sub
    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Dim s1 As String = ""
        ' All checks run before anything is reported, so every missing field is listed in one
        ' message and turned pink. The TextChanged handlers below turn a field yellow once it is
        ' edited.
        If txtName.Text = "" Then
            s1 = "Enter a name" & vbNewLine
            txtName.BackColor = Color.Pink
        End If
        If txtEmail.Text = "" Then
            s1 = s1 & "Enter an email address" & vbNewLine
            txtEmail.BackColor = Color.Pink
        ElseIf InStr(txtEmail.Text, "@") = 0 Then
            s1 = s1 & "Enter a valid email address" & vbNewLine
            txtEmail.BackColor = Color.Pink
        ElseIf InStr(txtEmail.Text, ".") = 0 Then
            s1 = s1 & "Enter a valid email address" & vbNewLine
            txtEmail.BackColor = Color.Pink
        End If
        If txtCompany.Text = "" Then
            s1 = s1 & "Enter a company / organisation or N/A" & vbNewLine
            txtCompany.BackColor = Color.Pink
        End If
        If s1 = "" Then
            ' Both buttons are disabled before the write and the upload, so the form cannot be
            ' sent twice while the upload blocks.
            btnRegister.Enabled = False
            btnCancelReg.Enabled = False
            WriteRegData()
            UploadRegData()
            HidePanels()
            MsgBox("Thank you for registering!", MsgBoxStyle.Information, "Registration Complete")
            panAdverts.Visible = False
        Else
            MsgBox("There were some errors." & vbNewLine & s1, MsgBoxStyle.Critical, "Registration Error")
            ' On an error the update timer is left off, because the registration panel is still
            ' open.
            Exit Sub
        End If
        tmrSEUpdate.Enabled = True
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        txtName.BackColor = Color.Yellow
    End Sub
    Private Sub txtEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged
        txtEmail.BackColor = Color.Yellow
    End Sub
    Private Sub txtCompany_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompany.TextChanged
        txtCompany.BackColor = Color.Yellow
    End Sub
    Private Sub lstConvert_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstConvert.SelectedIndexChanged

        GetConvertionData()
    End Sub
    Private Sub GetConvertionData()
        ' The factor and offset are cleared first, so Calculate shows 0.0 if the lookup below
        ' throws. Rows(0) expects a CONVERSION row for the selected text.
        ConvertFactor = 0
        ConvertOffset = 0
        Dim sSQL As String
        Dim oAdapt As New OleDb.OleDbDataAdapter()
        Dim oDT As New DataTable()
        Dim oCN As New OleDb.OleDbConnection()
        Dim iPos As Integer, sFrom As String, sTo As String
        sSQL = "SELECT  FORMULA, FORM2 " & _
               " FROM  CONVERSION WHERE CONVERT=?"
        oCN.ConnectionString = dbcs
        oCN.Open()
        oAdapt = New OleDb.OleDbDataAdapter(sSQL, oCN)
        oAdapt.SelectCommand.Parameters.AddWithValue("?", lstConvert.Text)
        oAdapt.Fill(oDT)
        ConvertFactor = oDT.Rows(0)(0)
        ConvertOffset = oDT.Rows(0)(1)
        oCN.Close()
        oCN.Dispose()
        ' The entry must contain " to". For "Inches to Millimetres" (21 characters), iPos is 7,
        ' sFrom is Mid(1, 6) = "Inches", and sTo is Mid(10, 12) = " Millimetres", which keeps its
        ' leading space.
        iPos = InStr(lstConvert.Text, " to")
        sFrom = Mid(lstConvert.Text, 1, iPos - 1)
        sTo = Mid(lstConvert.Text, iPos + 3, Len(lstConvert.Text) - (iPos + 2))
        lblConvF.Text = sFrom
        lblConvT.Text = sTo
        Calculate()
    End Sub
    Private Sub Calculate()
        ' A factor of 0 means no conversion is loaded, so no result is worked out.
        If ConvertFactor = 0 Then
            txtResult.Text = "0.0"
            Exit Sub
        End If
        ' The sign of the offset picks the order. A zero or negative offset is added before
        ' multiplying: with −32 and factor 0.5556, 212 gives 100.0. A positive offset is added
        ' after: with factor 1.8 and offset 32, 100 gives 212.
        If ConvertOffset <= 0 Then
            txtResult.Text = Format((Val(txtConvert.Text) + ConvertOffset) * ConvertFactor, "0.0####")
        Else
            txtResult.Text = Format((Val(txtConvert.Text) * ConvertFactor) + ConvertOffset, "0.0####")
        End If

    End Sub
    Private Sub ClassSelected()
        ' "[All]" clears the filter instead of looking up a class ID.
        If cboClass.Text = "[All]" Then
            WhereClass = ""
            GetConvertion()
            Exit Sub
        End If
        Dim sSQL As String
        Dim oAdapt As New OleDb.OleDbDataAdapter()
        Dim oDT As New DataTable()
        Dim oCN As New OleDb.OleDbConnection()
        sSQL = "SELECT  ID" & _
               " FROM  CLASS WHERE CLASS=?"
        oCN.ConnectionString = dbcs
        oCN.Open()
        oAdapt = New OleDb.OleDbDataAdapter(sSQL, oCN)
        oAdapt.SelectCommand.Parameters.AddWithValue("?", cboClass.Text)
        oAdapt.Fill(oDT)
        ' The class ID is joined into the filter text as a number. GetConvertion runs after
        ' WhereClass is set. Rows(0) expects the class name to exist in CLASS.
        WhereClass = " WHERE CLASS_ID=" & oDT.Rows(0)(0)
        oCN.Close()
        oCN.Dispose()
        GetConvertion()
    End Sub
    Private Sub cboClass_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.SelectedValueChanged
        ClassSelected()
    End Sub
    Private Sub txtConvert_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConvert.TextChanged
        Calculate()
    End Sub
    Private Sub tmrUnregistered_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUnregistered.Tick
        ' The timer disables itself, so the prompt appears once. The update timer is only started
        ' from here when the user declines. Otherwise it starts from the registration panel
        ' buttons.
        tmrUnregistered.Enabled = False
        Me.Text = "Surface Engine [Unregistered]"
        If MsgBox("This application is not registered. Would you like to register now?" & vbNewLine & _
                  "Registration is 100% free.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Surface Engine Registration") = MsgBoxResult.Yes Then
            HidePanels()
            panRegister.Visible = True
        Else
            tmrSEUpdate.Enabled = True
        End If
    End Sub
    Private Sub picHeating_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHeating.Click
        HidePanels()
        panHeating.Visible = True
        lblMoreData.Visible = False
    End Sub
    Private Sub picHeating_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHeating.MouseEnter
        lblHeating.Visible = True
    End Sub
    Private Sub picHeating_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHeating.MouseLeave
        lblHeating.Visible = False
    End Sub
    Private Sub CalculateVolume()
        ' Each dimension is turned into decimetres, so their product is litres: 0.01 for
        ' millimetres, or 0.254 for inches. The liquid depth is the height minus txtTLevel.
        Dim fConvert As Single = 0.01
        Dim sDecimal As String
        Dim fThisvol As Single
        If radTIn.Checked Then
            fConvert = 0.254
        End If
        fThisvol = Val(txtTL.Text) * fConvert * (Val(txtTW.Text) * fConvert) * ((Val(txtTH.Text) - Val(txtTLevel.Text)) * fConvert)
        ' A level above the height would give a negative depth, so the volume is clamped to 0.
        If fThisvol < 0 Then fThisvol = 0
        sDecimal = "0.0"
        ' Smaller volumes get more decimals. For 1000 × 500 × (600 − 100) mm, the volume is 10 × 5
        ' × 5 = 250 litres, shown as "250.0". The UK and US gallons are "55.0" and "66.0".
        If fThisvol >= 1000 Then sDecimal = "0"
        If fThisvol < 1000 Then sDecimal = "0.0"
        If fThisvol < 100 Then sDecimal = "0.00"
        If fThisvol < 10 Then sDecimal = "0.000"
        txtTLtr.Text = Format(fThisvol, sDecimal)
        txtTUKg.Text = Format(fThisvol * 0.219969, sDecimal)
        txtTUSg.Text = Format(fThisvol * 0.264172, sDecimal)
        ' The heat-loss figures depend on the volume just written to txtTLtr, so they are
        ' recalculated last.
        CalculateTankHeatLossBTU()
    End Sub
    Private Sub txtTL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTL.TextChanged
        CalculateVolume()
    End Sub
    Private Sub txtTW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTW.TextChanged
        CalculateVolume()
    End Sub
    Private Sub txtTH_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTH.KeyUp
    End Sub
    Private Sub txtTH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTH.TextChanged
        CalculateVolume()
    End Sub
    Private Sub txtTLevel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTLevel.TextChanged
        CalculateVolume()
    End Sub
    Private Sub radTIn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTIn.CheckedChanged
        CalculateVolume()
    End Sub
    Private Sub txtADegC_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtADegC.KeyUp
        ' The ambient temperature is kept between −273 and 99 °C. For example, 20 gives "68.0" °F.
        If Val(txtADegC.Text) > 99 Then txtADegC.Text = "99"
        If Val(txtADegC.Text) < -273 Then txtADegC.Text = "-273"
        txtADegF.Text = Format(Val(txtADegC.Text) * 1.8 + 32, "0.0")
        txtRTNF.Text = txtADegF.Text
        txtRTNC.Text = txtADegC.Text
        ' The solution-temperature trackbar cannot go below ambient. Its minimum and position both
        ' move to the new ambient value.
        tbrTemp.Minimum = Val(txtRTNC.Text)
        tbrTemp.Value = Val(txtRTNC.Text)
        CalculateVolume()
    End Sub
    Private Sub txtADegF_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtADegF.KeyUp
        If Val(txtADegF.Text) > 210 Then txtADegF.Text = "210"
        If Val(txtADegF.Text) < -459 Then txtADegF.Text = "-459"
        ' 0.55555555556 is 5/9, so 68 °F gives "20.0" °C.
        txtADegC.Text = Format((Val(txtADegF.Text) - 32) * 0.55555555556, "0.0")
        txtRTNF.Text = txtADegF.Text
        txtRTNC.Text = txtADegC.Text
        tbrTemp.Minimum = Val(txtRTNC.Text)
        tbrTemp.Value = Val(txtRTNC.Text)
        CalculateVolume()
    End Sub
    Private Sub CalculateTankHeatLossBTU()
        ' Both factors default to 100, and those values remain for any tank type text that does
        ' not match a Case. The Case strings must match the cboTType entries character for
        ' character.
        Dim fWallFactor As Single = 100
        Dim fLidFactor As Single = 100
        Dim fTransLidU As Single, fTransSideU As Single, fKW As Single
        Dim fKWHour As Single, fDegDif As Single, fRkW As Single, fAKWh As Single, fVol As Single
        Dim sDecimal As String
        Dim fTransBTU As Single
        ' The factor turns millimetres or inches into metres, so the areas below are in square
        ' metres.
        Dim fConvert As Single = 0.001
        If radTIn.Checked = True Then
            fConvert = 0.0254
        End If

        Select Case cboTType.Text 'RETURNS W/SQR M /deg C
            Case Is = "Metal - Single Skin, no lid"
                fLidFactor = 100
                fWallFactor = 100
            Case Is = "Metal - Single Skin, with metal lid"
                fLidFactor = 80
                fWallFactor = 100
            Case Is = "Metal - Single Skin, with plastic lid"
                fWallFactor = 100
                fLidFactor = 70
            Case Is = "Metal - Single Skin, with insulated lid"
                fLidFactor = 60
                fWallFactor = 100
            Case Is = "Metal - Lined, no lid"
                fLidFactor = 100
                fWallFactor = 90

            Case Is = "Metal - Lined, with metal lid"
                fLidFactor = 80
                fWallFactor = 90
            Case Is = "Metal - Lined, with plastic lid"
                fWallFactor = 90
                fLidFactor = 70
            Case Is = "Metal - Lined, with insulated lid"
                fLidFactor = 60
                fWallFactor = 90

            Case Is = "Plasitc - Single Skin, no lid"
                fWallFactor = 80
                fLidFactor = 100
            Case Is = "Plasitc - Single Skin, with metal lid"
                fWallFactor = 80
                fLidFactor = 80
            Case Is = "Plasitc - Single Skin, with plastic lid"
                fWallFactor = 80
                fLidFactor = 70
            Case Is = "Plastic - Single Skin, with insulated lid"
                fWallFactor = 80
                fLidFactor = 60
            Case Is = "Metal - Insulated, no lid"
                fWallFactor = 70
                fLidFactor = 100
            Case Is = "Metal - Insulated, with metal lid"
                fWallFactor = 70
                fLidFactor = 80
            Case Is = "Metal - Insulated, with plastic lid"
                fWallFactor = 70
                fLidFactor = 70
            Case Is = "Metal - Insulated, with insulated lid"
                fWallFactor = 70
                fLidFactor = 60
            Case Is = "Plastic - Insulated, no lid"
                fLidFactor = 100
                fWallFactor = 60
            Case Is = "Plastic - Insulated, with metal lid"
                fLidFactor = 80
                fWallFactor = 60
            Case Is = "Plastic - Insulated, with plastic lid"
                fWallFactor = 60
                fLidFactor = 70
            Case Is = "Plastic - Insulated, with insulated lid"
                fWallFactor = 60
                fLidFactor = 60
        End Select

        ' The temperature rise is the solution temperature minus ambient. A solution cooler than
        ' ambient gives negative energy figures.
        fDegDif = Val(txtRTC.Text) - Val(txtADegC.Text)
        fVol = Val(txtTLtr.Text)
        ' This treats one litre as one kilogram of water at 4.2 kJ/kg·°C, and divides by 3600 to
        ' turn kJ into kWh. For example, 250 litres heated by 40 °C gives 4.2 × 250 × 40 / 3600 ≈
        ' 11.67 kWh.
        fKWHour = (4.2 * fVol * fDegDif / 3600)
        ' The top area, length times width, is weighted by the lid factor.
        fTransLidU = (Val(txtTL.Text) * fConvert * (Val(txtTW.Text) * fConvert)) * fLidFactor


        ' One length-by-height face and one width-by-height face, plus the length-by-width base,
        ' are weighted by the wall factor.
        fTransSideU = (((Val(txtTL.Text) * fConvert * (Val(txtTH.Text) * fConvert)) + (Val(txtTW.Text) * fConvert * (Val(txtTH.Text) * fConvert))) * fWallFactor) + ((Val(txtTL.Text) * fConvert * (Val(txtTW.Text) * fConvert)) * fWallFactor)

        fTransBTU = (fTransLidU + fTransSideU) * fDegDif * 0.000155
        sDecimal = "0.0"
        If fTransBTU >= 100 Then sDecimal = "0.0"
        If fTransBTU < 100 Then sDecimal = "0.0#"
        If fTransBTU < 10 Then sDecimal = "0.0##"
        If fTransBTU < 1 Then sDecimal = "0.0###"
        txtTHL.Text = Format(fTransBTU, sDecimal)
        ' sDecimal is chosen from fKWHour and is reused for txtAKWh below. That total therefore
        ' shares the heat-up figure's precision.
        If fKWHour >= 1000 Then sDecimal = "0"
        If fKWHour < 1000 Then sDecimal = "0.0"
        If fKWHour < 100 Then sDecimal = "0.0#"
        If fKWHour < 10 Then sDecimal = "0.0##"
        txtKWh.Text = Format(fKWHour, sDecimal)
        ' The loss is read back from the rounded txtTHL text, not from fTransBTU.
        fAKWh = fKWHour + Val(txtTHL.Text)
        ' The total energy is divided by the tbrTime value over 60. For example, 120 gives 2, so
        ' 11.67 kWh becomes about 5.8 kW. Single division by a zero time gives Infinity, not an
        ' error.
        fKW = fAKWh / (tbrTime.Value / 60)
        txtAKWh.Text = Format(fAKWh, sDecimal)
        If fKW >= 1000 Then sDecimal = "0"
        If fKW < 1000 Then sDecimal = "0.0"
        If fKW < 100 Then sDecimal = "0.0#"
        If fKW < 10 Then sDecimal = "0.0##"
        txtKW.Text = Format(fKW, sDecimal)
        ' This figure is the heat loss plus 15%.
        fRkW = Val(txtTHL.Text) * 1.15
        If fRkW >= 1000 Then sDecimal = "0"
        If fRkW < 1000 Then sDecimal = "0.0"
        If fRkW < 100 Then sDecimal = "0.0#"
        If fRkW < 10 Then sDecimal = "0.0##"
        txtRkW.Text = Format(fRkW, sDecimal)

    End Sub
    Private Sub txtRTC_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRTC.KeyUp
        ' The solution temperature is capped at 100 °C, or 212 °F in the handler below, before
        ' being converted to the other scale.
        If Val(txtRTC.Text) > 100 Then txtRTC.Text = "100"
        txtRTF.Text = Format(Val(txtRTC.Text) * 1.8 + 32, "0.0")
        CalculateVolume()
    End Sub
    Private Sub txtRTF_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRTF.KeyUp
        If Val(txtRTF.Text) > 212 Then txtRTF.Text = "212"
        txtRTC.Text = Format((Val(txtRTF.Text) - 32) * 0.55555555556, "0.0")
        CalculateVolume()
    End Sub
    Private Sub tbrTemp_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrTemp.Scroll
        ' The trackbar moves in whole degrees, so the Celsius text always ends in ".0".
        txtRTC.Text = Format(tbrTemp.Value, "0.0")
        txtRTF.Text = Format(Val(txtRTC.Text) * 1.8 + 32, "0.0")
        CalculateVolume()
    End Sub
End Class
