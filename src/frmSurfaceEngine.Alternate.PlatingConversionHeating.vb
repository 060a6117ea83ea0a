Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Drawing2D


Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the other shape pictures through GreyShapes, then swaps this picture for its
    ''' highlighted twin. Only height and diameter are shown. The wall thickness box is hidden and
    ''' forced to "0", so CalculateShape sees no wall until the user ticks "Open ended". Setting
    ''' Checked in code raises CheckedChanged rather than Click, so chkBothSides_Click does not run
    ''' here.
    ''' </summary>
    Private Sub picCone0_Click(sender As Object, e As EventArgs) Handles picCone0.Click
        GreyShapes()

        picCone0.Visible = False
        picCone.Visible = True
        ShapeType = "CONE"

        lblX.Text = "Height"
        lblY.Text = "Diameter"
        lblZ.Text = "Wall thickness"
        chkBothSides.Text = "Open ended"
        chkBothSides.Visible = True
        chkBothSides.Checked = False

        lblX.Visible = True
        lblY.Visible = True
        lblZ.Visible = False

        txtX.Visible = True
        txtY.Visible = True
        txtZ.Visible = False

        ' The hidden Z value must be reset because CalculateShape reads txtZ even while it is
        ' invisible; a thickness left over from an earlier shape would otherwise change the
        ' result.
        txtZ.Text = "0"

        txtY.Text = "0"
        lblClickAShape.Visible = False

        CalculateShape()

        lblShape.Text = ShapeType
    End Sub

    Private Sub chkBothSides_Click(sender As Object, e As EventArgs) Handles chkBothSides.Click
        ' Only CYLINDER and CONE use the third box. Ticking the box reveals it. Unticking writes
        ' "0" before hiding it, so the calculation falls back to a solid shape. CUBE, SPHERE and
        ' any other type leave the fields alone, but every branch still ends by recalculating.
        Select Case ShapeType
            Case "CYLINDER"
                If chkBothSides.Checked Then
                    txtZ.Visible = True
                    lblZ.Visible = True
                Else
                    txtZ.Text = "0"
                    txtZ.Visible = False
                    lblZ.Visible = False
                End If
            Case "CUBE"
            Case "CONE"
                If chkBothSides.Checked Then
                    txtZ.Visible = True
                    lblZ.Visible = True
                Else
                    txtZ.Text = "0"
                    txtZ.Visible = False
                    lblZ.Visible = False
                End If
            Case "SPHERE"
            Case Else
        End Select
        CalculateShape()
    End Sub

    Private Sub cboSolution_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboSolution.SelectedValueChanged
        SolutionSelected()
    End Sub

    Private Sub picPanArea_Click(sender As Object, e As EventArgs) Handles picPanArea.Click
        HidePanels()

        panArea.Visible = True
    End Sub

    Private Sub picPanMetal_Click(sender As Object, e As EventArgs) Handles picPanMetal.Click
        HidePanels()

        panMetals.Visible = True
    End Sub

    Private Sub picPanSol_Click(sender As Object, e As EventArgs) Handles picPanSol.Click
        HidePanels()

        panSolutionMakeUp.Visible = True
    End Sub


    ''' <summary>
    ''' Maps the pointer onto a grid of 18 columns by 10 rows. For example, with a 900-pixel-wide
    ''' panel xw is 50, and X=125 gives Int(2.5)=2. Writing txtX1 and then txtY1 fires their
    ''' TextChanged handlers in that order. A diagonal move into a new cell therefore queries once
    ''' with the new column and the old row, then once more with both new.
    ''' </summary>
    Private Sub panPeriodic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panPeriodic.MouseMove

        Dim xw As Single = panPeriodic.Width / 18
        Dim yw As Single = panPeriodic.Height / 10


        txtX1.Text = Int(e.X / xw)
        txtY1.Text = Int(e.Y / yw)

    End Sub


    ''' <summary>
    ''' Looks up the element at the grid cell held in txtX1/txtY1 and fills the hover labels from
    ''' the first matching row. The code reads columns by position (1 name, 2 atomic number, 3
    ''' symbol, 4 group, 5 period, 6 mass, 7 melt, 8 boil, 10 density, 11 crystal, 12 CAS), so
    ''' reordering the SELECT list shifts every label.
    ''' </summary>
    Private Sub GetPeroidicElement()
        ' Val turns each cell text into a number, so the WHERE clause compares numeric X and Y;
        ' text such as "" becomes 0.
        Dim s As String = "SELECT  ID,  ELEMENT AS 'Element',  ATOMIC_NO AS 'At No',  " &
            "SYMBOL AS 'Sym',  GROUP_NO AS 'Group',  PERIOD_NO AS 'Period',  " &
            "ATOMIC_MASS AS 'Mass',  MELT_POINT AS 'Melt',  BOIL_POINT AS 'Boil',  " &
            "STATE AS 'State',  DENSITY_GML AS 'g/ml',  CRYSTAL AS 'Crystal',  " &
            "CAS_NO AS 'CAS',  MGKG_CRUST AS 'In Crust',  MGL_SEA AS 'mg/l in sea',  " &
            "IN_HUMAN AS 'Human',  SOURCE AS 'Source',  COLOUR AS 'Colour',  " &
            "CHARACTERISTICS AS 'Characteristics',  STRUCTURE AS 'Structure',  " &
            "MAIN_USES AS 'Uses',  AIR_REACT AS 'Reaction in air',  " &
            "H2O_REACT AS 'Reaction in water',  HCL_REACT AS 'Reaction in HCl',  " &
            "HNO3_REACT AS 'Reaction in HNO3',  NAOH_REACT AS 'Reaction in NaOH',  " &
            "HYDRIDE AS 'Hydride',  OXIDE AS 'Oxide',  CHLORIDE AS 'Chloride',  " &
            "DISCOVERED AS 'Year',  COST AS 'Value'    " &
            "FROM  ELEMENTS  " &
            "WHERE X=" & Val(txtX1.Text) & " AND Y=" & Val(txtY1.Text)

        Dim dt As New DataTable
        Dim DbC As New OleDbConnection

        With DbC
            .ConnectionString = dbcs
            .Open()
        End With

        Dim ad As New OleDbDataAdapter(s, DbC)
        ad.Fill(dt)
        ' An empty cell of the grid matches no row. That case blanks the labels and restores the
        ' default cursor, so the hand cursor appears only over cells that hold an element.
        If dt.Rows.Count > 0 Then
            lblHoverOver.Visible = False
            lblElement.Text = UCase(dt.Rows(0).Item(1) + "")

            Dim data As String = ""
            data = "Atomic No.: " & dt.Rows(0).Item(2) & vbNewLine
            data = data & "Symbol: " & dt.Rows(0).Item(3) & vbNewLine
            data = data & "Group No.: " & dt.Rows(0).Item(4) & vbNewLine
            data = data & "Period No.: " & dt.Rows(0).Item(5) & vbNewLine
            data = data & "Atomic Mass: " & dt.Rows(0).Item(6) & vbNewLine
            data = data & "Density: " & dt.Rows(0).Item(10) & " g/ml"

            lblElementData1.Text = data

            data = ""
            data = data & "Melting Point: " & dt.Rows(0).Item(7) & " °C" & vbNewLine
            data = data & "Boiling Point: " & dt.Rows(0).Item(8) & " °C" & vbNewLine
            data = data & "Crystal: " & dt.Rows(0).Item(11) & vbNewLine & vbNewLine
            data = data & "CAS No.: " & dt.Rows(0).Item(12) & vbNewLine

            lblElementData2.Text = data
            panPeriodic.Cursor = Cursors.Hand
        Else
            lblElement.Text = ""
            lblElementData1.Text = ""
            lblElementData2.Text = ""
            panPeriodic.Cursor = Cursors.Default
        End If

        DbC.Close()
        DbC.Dispose()
    End Sub

    Private Sub txtX1_TextChanged(sender As Object, e As EventArgs) Handles txtX1.TextChanged
        GetPeroidicElement()
    End Sub

    Private Sub txtY1_TextChanged(sender As Object, e As EventArgs) Handles txtY1.TextChanged
        GetPeroidicElement()
    End Sub

    Private Sub picPeriodic_Click(sender As Object, e As EventArgs) Handles picPeriodic.Click
        HidePanels()

        panPeriodic.Visible = True
    End Sub

    Private Sub picElements_Click(sender As Object, e As EventArgs) Handles picElements.Click
        HidePanels()

        panElements.Visible = True
    End Sub

    Private Sub picPlating_Click(sender As Object, e As EventArgs) Handles picPlating.Click
        HidePanels()

        panPlating.Visible = True
    End Sub


    Private Sub cboMetal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMetal.SelectedIndexChanged

        PlateMetalSelected()
    End Sub

    Private Sub cboSolutionType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSolutionType.SelectedIndexChanged
        PlatingSolutionSelected()
    End Sub

    Private Sub txtQty_TextChanged(sender As Object, e As EventArgs) Handles txtQty.TextChanged
        CalculateShape()
    End Sub

    ''' <summary>
    ''' Copies the area results into the plating inputs. Assigning txtSAdm raises its TextChanged,
    ''' which reruns Electroplate, so the deposit figures refresh before the plating panel is shown.
    ''' </summary>
    Private Sub btnTransferResult_Click(sender As Object, e As EventArgs) Handles btnTransferResult.Click
        txtSAdm.Text = txtSqDm.Text
        txtSAft.Text = txtSqFt.Text

        HidePanels()

        panPlating.Visible = True
    End Sub


    ''' <summary>
    ''' Computes deposit weight, charge, required current and plating time from the area, thickness,
    ''' density, valency, atomic weight, efficiency and current density boxes. When area or
    ''' thickness is zero or less, nothing is written and the output boxes keep their previous
    ''' values.
    ''' </summary>
    Private Sub Electroplate()

        If Val(txtSAdm.Text) <= 0 Then
        ElseIf Val(txtThM.Text) <= 0 Then
        Else
            ' Worked case: area 10, thickness 25 and density 8.9 give 10*25*8.9*0.00001 = 0.02225.
            Dim DWg As Single = Val(txtSAdm.Text) * Val(txtThM.Text) * Val(txtDensity.Text) * 0.00001

            Dim DWgInt As Integer = 1
            ' Weights under 0.1 are shown in mg by scaling by 1000 at display time. The charge
            ' below still uses the unscaled gram value, because DWg is only multiplied after txtAh
            ' is written.
            If DWg < 0.1 Then
                DWgInt = 1000
                lblDWg.Text = "mg"
            Else
                DWgInt = 1
                lblDWg.Text = "g"
            End If

            ' 96485.336 is the Faraday constant in coulombs per mole. Charge = mass * valency * F
            ' / atomic weight, so the example with valency 2 and atomic weight 58.69 gives about
            ' 73.16 C.
            Dim chrg As Single = 96485.336

            Dim amp As Single = DWg * Val(txtValency.Text) * chrg / Val(txtAtWt.Text)
            ' Dividing by efficiency raises the charge needed. At 80 the charge is multiplied by
            ' 1.25; at 100 it is unchanged.
            amp = amp * (100 / Val(txtCCE.Text))

            ' Dividing by 3.6 gives milliamp-hours. Int truncates to whole mAh, and dividing by
            ' 1000 gives Ah. The example goes 73.16 → 20.32 → 20 → 0.020, shown as "0.02".
            amp = amp / 3.6
            amp = Int(amp)
            amp = amp / 1000

            txtAh.Text = Format(amp, "0.0####")
            DWg = DWg * DWgInt
            txtDepositWt.Text = Format(DWg, "0.0#####")

            txtReqA.Text = Format(Val(txtSAdm.Text) * Val(txtAdm.Text), "0.0###")

            Try
                ' The time is read back from the formatted txtAh and txtReqA text, so it uses the
                ' rounded figures. Example: (0.02*60)/20 A = 0.06 minutes, shown as "0:00:03". A
                ' zero current makes the minutes infinite or NaN, and TimeSpan.FromMinutes then
                ' throws, which lands in the "0:00:00" branch.
                Dim span As TimeSpan = TimeSpan.FromMinutes((Val(txtAh.Text) * 60) / Val(txtReqA.Text))
                txtPlateTime.Text = $"{Int(span.TotalHours)}:{span.Minutes:00}:{span.Seconds:00}"
            Catch ex As Exception
                txtPlateTime.Text = "0:00:00"
            End Try


        End If

    End Sub

    Private Sub btnElectroplate_Click(sender As Object, e As EventArgs)
        Electroplate()

    End Sub

    Private Sub picConversion_Click(sender As Object, e As EventArgs) Handles picConversion.Click
        HidePanels()

        panConvert.Visible = True
    End Sub

    Private Sub picPanArea_MouseEnter(sender As Object, e As EventArgs) Handles picPanArea.MouseEnter
        HideLabels()
        lblSA.Visible = True
    End Sub

    Private Sub picPanMetal_MouseEnter(sender As Object, e As EventArgs) Handles picPanMetal.MouseEnter
        HideLabels()
        lblMet.Visible = True
    End Sub

    Private Sub picPanSol_MouseEnter(sender As Object, e As EventArgs) Handles picPanSol.MouseEnter
        HideLabels()
        lblProChem.Visible = True
    End Sub

    Private Sub picPeriodic_MouseEnter(sender As Object, e As EventArgs) Handles picPeriodic.MouseEnter
        HideLabels()
        lblPerTab.Visible = True
    End Sub

    Private Sub picElements_MouseEnter(sender As Object, e As EventArgs) Handles picElements.MouseEnter
        HideLabels()
        lblEleProp.Visible = True
    End Sub

    Private Sub picPlating_MouseEnter(sender As Object, e As EventArgs) Handles picPlating.MouseEnter
        HideLabels()
        lblPlatDep.Visible = True
    End Sub

    Private Sub picConversion_MouseEnter(sender As Object, e As EventArgs) Handles picConversion.MouseEnter
        HideLabels()
        lblConv.Visible = True
    End Sub

    Private Sub picConversion_MouseLeave(sender As Object, e As EventArgs) Handles picConversion.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPlating_MouseLeave(sender As Object, e As EventArgs) Handles picPlating.MouseLeave
        HideLabels()
    End Sub

    Private Sub picElements_MouseLeave(sender As Object, e As EventArgs) Handles picElements.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPeriodic_MouseLeave(sender As Object, e As EventArgs) Handles picPeriodic.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPanSol_MouseLeave(sender As Object, e As EventArgs) Handles picPanSol.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPanMetal_MouseLeave(sender As Object, e As EventArgs) Handles picPanMetal.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPanArea_MouseLeave(sender As Object, e As EventArgs) Handles picPanArea.MouseLeave
        HideLabels()
    End Sub

    ''' <summary>
    ''' Updates only on a key press, not on TextChanged. Writing txtSAft from code raises no KeyUp,
    ''' so the two paired boxes cannot trigger each other in a loop. 9.29 and 0.1076426 are near
    ''' reciprocals, so converting one way and back roughly returns the input.
    ''' </summary>
    Private Sub txtSAdm_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSAdm.KeyUp
        If Val(txtSAdm.Text) > 0 Then
            txtSAft.Text = Format(Val(txtSAdm.Text) * 0.1076426, "0.0#")
        Else
            txtSAft.Text = "0.00"
        End If
    End Sub

    Private Sub txtSAft_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSAft.KeyUp
        If Val(txtSAft.Text) > 0 Then
            ' Writing txtSAdm here does raise its TextChanged, so Electroplate reruns on the
            ' converted area.
            txtSAdm.Text = Format(Val(txtSAft.Text) * 9.29, "0.0#")
        Else
            txtSAdm.Text = "0.0"
        End If
    End Sub

    Private Sub txtThM_KeyUp(sender As Object, e As KeyEventArgs) Handles txtThM.KeyUp
        If Val(txtThM.Text) > 0 Then
            ' The product is assigned without Format, so the default number-to-text conversion
            ' decides the digits. For example, 25 gives "0.001". 0.00004 and 25400 are roughly
            ' inverse factors.
            txtThIn.Text = Val(txtThM.Text) * 0.00004
        Else
            txtThIn.Text = "0.0"
        End If
    End Sub


    Private Sub txtThM_TextChanged(sender As Object, e As EventArgs) Handles txtThM.TextChanged
        Electroplate()
    End Sub

    Private Sub txtThIn_KeyUp(sender As Object, e As KeyEventArgs) Handles txtThIn.KeyUp
        If Val(txtThIn.Text) > 0 Then
            ' Assigning txtThM raises its TextChanged, which recalculates the deposit from the
            ' converted thickness.
            txtThM.Text = Format(Val(txtThIn.Text) * 25400, "0.0#")
        Else
            txtThM.Text = "0.0"
        End If
    End Sub

    ''' <summary>
    ''' The track bar works in tenths of the entered value. Minimum 0.5 becomes 5. Minimum and Value
    ''' are set together, so the thumb jumps to the new lower end. The integer properties take the
    ''' rounded result of the multiplication.
    ''' </summary>
    Private Sub txtCDMindm_TextChanged(sender As Object, e As EventArgs) Handles txtCDMindm.TextChanged
        If Val(txtCDMindm.Text) >= 0 Then
            txtCDMinft.Text = Format(Val(txtCDMindm.Text) * 9.2903, "0.0#")
            tbrCD.Minimum = Val(txtCDMindm.Text) * 10
            tbrCD.Value = Val(txtCDMindm.Text) * 10
        Else
            txtCDMinft.Text = "0.0"
        End If
    End Sub

    Private Sub txtCDMaxdm_TextChanged(sender As Object, e As EventArgs) Handles txtCDMaxdm.TextChanged
        If Val(txtCDMaxdm.Text) > 0 Then
            txtCDMaxft.Text = Format(Val(txtCDMaxdm.Text) * 9.2903, "0.0#")
            ' Only the upper limit moves here. Value is left as it was, so a thumb position above
            ' the new maximum is not reset by this code.
            tbrCD.Maximum = Val(txtCDMaxdm.Text) * 10
        Else
            txtCDMaxft.Text = "0.0"
        End If
    End Sub


    Private Sub txtAdm_TextChanged(sender As Object, e As EventArgs) Handles txtAdm.TextChanged
        If Val(txtAdm.Text) > 0 Then
            txtAft.Text = Format(Val(txtAdm.Text) * 9.2903, "0.0#")
            ' Required current is recomputed here with two decimals, while Electroplate writes the
            ' same box with up to four. This handler does not call Electroplate, so the time and
            ' charge update only through other events such as the scroll handler.
            txtReqA.Text = Format(Val(txtSAdm.Text) * Val(txtAdm.Text), "0.0#")
        Else
            txtAft.Text = "0.0"
        End If
    End Sub

    Private Sub tbrCD_Scroll(sender As Object, e As EventArgs) Handles tbrCD.Scroll
        ' Converts the tenths back to the displayed value (Value 25 → "2.5"). Assigning txtAdm
        ' also runs its TextChanged before Electroplate is called.
        txtAdm.Text = Format(tbrCD.Value * 0.1, "0.0")

        Electroplate()
    End Sub

    Private Sub txtSAdm_TextChanged(sender As Object, e As EventArgs) Handles txtSAdm.TextChanged
        Electroplate()
    End Sub

    Private Sub txtCCE_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCCE.KeyUp
        ' Efficiency is clamped to at most 100, so 120 becomes 100 before the calculation. Values
        ' at or below zero are not clamped here.
        If Val(txtCCE.Text) > 100 Then
            txtCCE.Text = "100"
        End If

        Electroplate()
    End Sub

    Private Sub txtValency_KeyUp(sender As Object, e As KeyEventArgs) Handles txtValency.KeyUp
        Electroplate()
    End Sub

    Private Sub txtDensity_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDensity.KeyUp
        Electroplate()
    End Sub

    Private Sub txtAtWt_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAtWt.KeyUp
        Electroplate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        End
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        HidePanels()
        panAbout.Visible = True
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(sender As Object, e As EventArgs)
        HidePanels()
        panRegister.Visible = True
    End Sub

    Private Sub dgvMetal_Click(sender As Object, e As EventArgs) Handles dgvMetal.Click
        lblClickColumns.Visible = False
    End Sub

    Private Sub dgvElements_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvElements.CellClick
        GetCompounds()
    End Sub

    Private Sub dgvElements_Click(sender As Object, e As EventArgs) Handles dgvElements.Click
        lblEleClickCol.Visible = False
    End Sub

    Private Sub panwwwvaldavia_Click(sender As Object, e As EventArgs) Handles panwwwvaldavia.Click
        System.Diagnostics.Process.Start("www.valdavia.example")
    End Sub


    Private Sub picRisk_Click(sender As Object, e As EventArgs) Handles picRisk.Click
        HidePanels()

        panRisk.Visible = True
    End Sub

    Private Sub picRisk_MouseEnter(sender As Object, e As EventArgs) Handles picRisk.MouseEnter
        lblRisk.Visible = True
    End Sub

    Private Sub picRisk_MouseLeave(sender As Object, e As EventArgs) Handles picRisk.MouseLeave
        lblRisk.Visible = False
    End Sub

    Private Sub TryUpload()
    End Sub

    ''' <summary>
    ''' Polls for a newer build by reading the date at the end of the embedded browser's page title.
    ''' It does nothing while registration is on screen. UpdateChecks counts every tick.
    ''' </summary>
    Private Sub tmrSEUpdate_Tick(sender As Object, e As EventArgs) Handles tmrSEUpdate.Tick
        If Not panRegister.Visible Then
            Dim wb As String = ""

            wb = BuildNo & " " & BuildDate

            UpdateChecks = UpdateChecks + 1

            Try
                ' A failure to create the Updates folder is swallowed; the download below then
                ' fails inside its own Try and shows the error box.
                If System.IO.Directory.Exists(LocalPath & "Updates") = False Then
                    System.IO.Directory.CreateDirectory(LocalPath & "Updates")
                End If
            Catch CreateDirectoryError As Exception
            End Try

            Dim sebDate As DateTime

            Try
                ' The timer is stopped before parsing. A successful parse, whether or not an
                ' update exists, leaves it off. Only a failure, such as a page not loaded yet or a
                ' title not ending in a dd/MM/yyyy date, turns it back on, and only while fewer
                ' than 5 checks have been made.
                tmrSEUpdate.Enabled = False

                Dim ss As String
                Dim sbDate As String

                ss = webSE.DocumentTitle
                ' Takes exactly the last 10 characters and parses them with the invariant culture.
                ' For example, a title ending "07/03/2024" parses as 7 March, not 3 July.
                sbDate = Microsoft.VisualBasic.Right(ss, 10)
                sebDate = DateTime.ParseExact(sbDate, "dd/MM/yyyy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

                wb = Replace(ss, "Update", "")
                wb = Trim(wb)

                If BuildDate < sebDate Then
                    If MsgBox("There is an update available online." & vbNewLine & wb & vbNewLine & "Do you want to run the update now?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Update") = vbYes Then

                        Try
                            ' The download overwrites any earlier copy, waits up to 4000 ms and
                            ' shows the progress dialog. After the installer starts, End stops
                            ' this application at once so the installer can replace it.
                            My.Computer.Network.DownloadFile("https://www.valdavia.example/updates/se.exe", LocalPath & "Updates\se.exe", "", "", True, 4000, True)
                            System.Diagnostics.Process.Start(LocalPath & "updates\se.exe")
                            End
                        Catch ex As Exception
                            MsgBox("The update could not be downloaded or run.", MsgBoxStyle.Exclamation, "Update")
                        End Try
                    End If
                End If

            Catch ex As Exception
                If UpdateChecks < 5 Then
                    tmrSEUpdate.Enabled = True
                End If
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Cancelling registration restarts update polling, which the registration panel had
    ''' suppressed.
    ''' </summary>
    Private Sub btnCancelReg_Click(sender As Object, e As EventArgs) Handles btnCancelReg.Click
        HidePanels()
        tmrSEUpdate.Enabled = True
    End Sub

    ''' <summary>
    ''' Any edit, including one made from code, turns the box yellow.
    ''' </summary>
    Private Sub txtName_TextChanged(sender As Object, e As EventArgs) Handles txtName.TextChanged
        txtName.BackColor = Color.Yellow
    End Sub

    Private Sub txtEmail_TextChanged(sender As Object, e As EventArgs) Handles txtEmail.TextChanged
        txtEmail.BackColor = Color.Yellow
    End Sub

    Private Sub txtCompany_TextChanged(sender As Object, e As EventArgs) Handles txtCompany.TextChanged
        txtCompany.BackColor = Color.Yellow
    End Sub

    Private Sub lstConvert_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstConvert.SelectedIndexChanged
        GetConvertionData()
    End Sub


    ''' <summary>
    ''' Loads the factor and offset for the chosen conversion. Both are reset to 0 first, so
    ''' Calculate shows "0.0" until a row has been read. The code reads row 0 directly and expects
    ''' every list entry to have a matching row.
    ''' </summary>
    Private Sub GetConvertionData()
        ConvertFactor = 0
        ConvertOffset = 0

        Dim s As String = "SELECT  FORMULA, FORM2  FROM  CONVERSION WHERE CONVERT=?"

        Dim dt As New DataTable
        Dim DbC As New OleDbConnection

        With DbC
            .ConnectionString = dbcs
            .Open()
        End With

        Dim ad As New OleDbDataAdapter(s, DbC)
        ad.SelectCommand.Parameters.AddWithValue("@CONVERT", lstConvert.Text)
        ad.Fill(dt)
        ConvertFactor = dt.Rows(0).Item(0)
        ConvertOffset = dt.Rows(0).Item(1)

        DbC.Close()
        DbC.Dispose()

        ' Splits the entry at " to" for the unit labels. "Inches to Millimetres" gives i=7, so
        ' lblConvF is "Inches" and lblConvT is " Millimetres", keeping the leading space.
        Dim i As Integer = InStr(lstConvert.Text, " to")
        lblConvF.Text = Mid$(lstConvert.Text, 1, i - 1)
        lblConvT.Text = Mid$(lstConvert.Text, i + 3, Len(lstConvert.Text) - (i + 2))

        Calculate()

    End Sub


    ''' <summary>
    ''' A zero or negative offset is added before multiplying; a positive offset is added after.
    ''' With factor 1.8 and offset 32, 100 gives 212. With factor 0.5556 and offset -32, 212 gives
    ''' (212-32)*0.5556 ≈ 100.0.
    ''' </summary>
    Private Sub Calculate()
        If ConvertFactor = 0 Then
            txtResult.Text = "0.0"
            Exit Sub
        End If

        If ConvertOffset <= 0 Then
            txtResult.Text = Format((Val(txtConvert.Text) + ConvertOffset) * ConvertFactor, "0.0####")
        Else
            txtResult.Text = Format(Val(txtConvert.Text) * ConvertFactor + ConvertOffset, "0.0####")
        End If

    End Sub

    ''' <summary>
    ''' Builds the filter fragment WhereClass for GetConvertion. "[All]" clears it; any other class
    ''' is looked up to its ID, giving for example " WHERE CLASS_ID=5". GetConvertion is called in
    ''' both paths after WhereClass is set.
    ''' </summary>
    Private Sub ClassSelected()

        If cboClass.Text = "[All]" Then
            WhereClass = ""

            GetConvertion()

            Exit Sub
        End If

        Dim s As String = "SELECT  ID FROM  CLASS WHERE CLASS=?"

        Dim dt As New DataTable
        Dim DbC As New OleDbConnection

        With DbC
            .ConnectionString = dbcs
            .Open()
        End With

        Dim ad As New OleDbDataAdapter(s, DbC)
        ad.SelectCommand.Parameters.AddWithValue("@CLASS", cboClass.Text)
        ad.Fill(dt)

        WhereClass = " WHERE CLASS_ID=" & dt.Rows(0).Item(0)

        DbC.Close()
        DbC.Dispose()

        GetConvertion()
    End Sub

    Private Sub cboClass_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboClass.SelectedValueChanged
        ClassSelected()
    End Sub

    Private Sub txtConvert_TextChanged(sender As Object, e As EventArgs) Handles txtConvert.TextChanged
        Calculate()
    End Sub

    ''' <summary>
    ''' Acts as a one-shot: the timer disables itself before asking. Answering No starts update
    ''' polling. Answering Yes opens registration, and polling stays off until btnCancelReg restarts
    ''' it.
    ''' </summary>
    Private Sub tmrUnregistered_Tick(sender As Object, e As EventArgs) Handles tmrUnregistered.Tick
        tmrUnregistered.Enabled = False
        Me.Text = "Surface Engine [Unregistered]"
        If MsgBox("This application is not registered. Would you like to register now?" & vbNewLine & "Registration is 100% free.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Surface Engine Registration") = vbYes Then
            HidePanels()
            panRegister.Visible = True
        Else
            tmrSEUpdate.Enabled = True
        End If
    End Sub


    Private Sub picHeating_Click(sender As Object, e As EventArgs) Handles picHeating.Click
        HidePanels()

        panHeating.Visible = True
    End Sub

    Private Sub picHeating_MouseEnter(sender As Object, e As EventArgs) Handles picHeating.MouseEnter
        lblHeating.Visible = True
    End Sub

    Private Sub picHeating_MouseLeave(sender As Object, e As EventArgs) Handles picHeating.MouseLeave
        lblHeating.Visible = False
    End Sub

    ''' <summary>
    ''' Each dimension is scaled by fConvert. 0.254 is used when radTIn is checked and 0.01
    ''' otherwise. The liquid depth is height minus level. Example with the 0.01 factor: 1000, 500,
    ''' 600 and level 100 give 10*5*5 = 250.
    ''' </summary>
    Private Sub CalculateVolume()
        Dim fConvert As Single = 0.01

        If radTIn.Checked Then
            fConvert = 0.254
        End If

        Dim fThisvol As Single = Val(txtTL.Text) * fConvert * (Val(txtTW.Text) * fConvert) * ((Val(txtTH.Text) - Val(txtTLevel.Text)) * fConvert)

        ' A level above the tank height makes the depth negative, so the volume is clamped to 0.
        If fThisvol < 0 Then
            fThisvol = 0
        End If

        Dim sDecimal As String = "0.0"

        ' The checks run in order and the last match wins, so smaller volumes get more decimals.
        ' 250 keeps "0.0", 5 ends at "0.000", and 1500 uses "0".
        If fThisvol >= 1000 Then sDecimal = "0"
        If fThisvol < 1000 Then sDecimal = "0.0"
        If fThisvol < 100 Then sDecimal = "0.00"
        If fThisvol < 10 Then sDecimal = "0.000"

        txtTLtr.Text = Format(fThisvol, sDecimal)
        ' Both further units are derived from the same unrounded fThisvol and reuse its decimal
        ' pattern.
        txtTUKg.Text = Format(fThisvol * 0.219969, sDecimal)
        txtTUSg.Text = Format(fThisvol * 0.264172, sDecimal)

        ' The heat-loss calculation runs only after the three volume boxes have been refreshed.
        CalculateTankHeatLossBTU()
    End Sub

    Private Sub txtTL_TextChanged(sender As Object, e As EventArgs) Handles txtTL.TextChanged
        CalculateVolume()
    End Sub

    Private Sub txtTW_TextChanged(sender As Object, e As EventArgs) Handles txtTW.TextChanged
        CalculateVolume()
    End Sub

    Private Sub txtTH_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTH.KeyUp
    End Sub

    Private Sub txtTH_TextChanged(sender As Object, e As EventArgs) Handles txtTH.TextChanged
        CalculateVolume()
    End Sub

    Private Sub txtTLevel_TextChanged(sender As Object, e As EventArgs) Handles txtTLevel.TextChanged
        CalculateVolume()
    End Sub

    Private Sub radTIn_CheckedChanged(sender As Object, e As EventArgs) Handles radTIn.CheckedChanged
        CalculateVolume()
    End Sub

    ''' <summary>
    ''' Clamps the temperature to -273..99 before use. 20 gives 20*1.8+32 = "68.0". The clamped
    ''' value is copied to both room-temperature boxes, and the track bar's Minimum and Value are
    ''' then both set from it, so the thumb sits at its lower end.
    ''' </summary>
    Private Sub txtADegC_KeyUp(sender As Object, e As KeyEventArgs)
        If Val(txtADegC.Text) > 99 Then
            txtADegC.Text = "99"
        End If
        If Val(txtADegC.Text) < -273 Then
            txtADegC.Text = "-273"
        End If

        txtADegF.Text = Format(Val(txtADegC.Text) * 1.8 + 32, "0.0")

        txtRTNF.Text = txtADegF.Text
        txtRTNC.Text = txtADegC.Text

        tbrTemp.Minimum = Val(txtRTNC.Text)
        tbrTemp.Value = Val(txtRTNC.Text)

        CalculateVolume()
    End Sub

End Class
