' Keeps a tank-heating calculator and several database lookup screens on one form. The temperature
' handlers cap typed values, mirror them between Fahrenheit and Celsius boxes and the tbrTemp
' slider, then call CalculateVolume, while CalculateTankHeatLossBTU turns tank size, volume, tank
' type and heating time into energy and power figures. Each query method opens its own
' OleDbConnection from the shared dbcs string, fills a DataTable through an adapter and closes it,
' so dbcs must hold a working connection string before any of them runs. Selections cascade:
' process to solutions to methods to one method's text, and category to processes to subjects to
' one paragraph.
Imports System.Data.OleDb

Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Connection string read by every query method below; none of them opens a connection without
    ''' it.
    ''' </summary>
    Dim dbcs As String
    ''' <summary>
    ''' Search term bound to all seven placeholders in SearchChemicalAnalysis; Nothing is sent as an
    ''' empty string.
    ''' </summary>
    Dim SearchString As String

    'Application Version Number and [Date]
    ' Version 1.0.1.1 [04/14/17]

    '- Added Surface Temperature Field Validation
    '- Fields can be left blank and / or validated for non-number characters

    Private Sub txtADegF_KeyUp(sender As Object, e As KeyEventArgs) Handles txtADegF.KeyUp
        ' Clamps the ambient Fahrenheit value to -459..210. Text that Val reads as 0, such as
        ' letters, passes both checks unchanged, and the conversions then use 0.
        If Val(txtADegF.Text) > 210 Then
            txtADegF.Text = "210"
        End If
        If Val(txtADegF.Text) < -459 Then
            txtADegF.Text = "-459"
        End If

        ' Fahrenheit to Celsius by 5/9 written as a decimal. Example: 250 typed is clamped to 210,
        ' and (210 - 32) × 0.5556 gives "98.9".
        txtADegC.Text = Format((Val(txtADegF.Text) - 32) * 0.55555555556, "0.0")

        txtRTNF.Text = txtADegF.Text
        txtRTNC.Text = txtADegC.Text

        ' Minimum is set before Value, so the new Value sits exactly on the lower bound. TrackBar
        ' takes whole numbers, so a Celsius text of 21.1 becomes 21.
        tbrTemp.Minimum = Val(txtRTNC.Text)
        tbrTemp.Value = Val(txtRTNC.Text)

        CalculateVolume()
    End Sub

    ''' <summary>
    ''' Builds the tank's heating energy and surface loss from the form's fields and writes five
    ''' result boxes: txtTHL, txtKWh, txtAKWh, txtKW and txtRkW. It runs whenever cboTType's text
    ''' changes.
    ''' </summary>
    Private Sub CalculateTankHeatLossBTU()
        Dim fWallFactor As Single = 100
        Dim fLidFactor As Single = 100
        Dim fConvert As Single = 0.001
        Dim fTransBTU As Single
        Dim fRkW As Single
        Dim sDecimal As String
        Dim fAKWh As Single
        Dim fKW As Single

        ' Dimensions are scaled by 0.001, or by 0.0254 when radTIn is checked, so every area below
        ' is length × length after that scaling.
        If radTIn.Checked = True Then fConvert = 0.0254

        ' Each Case must match the combo item text exactly, spelling included. Text that matches
        ' no Case keeps both factors at 100. The wall factor follows the build (metal single
        ' skin 100, lined 90, plastic single skin 80, metal insulated 70, plastic insulated 60).
        ' The lid factor follows the lid (none 100, metal 80, plastic 70, insulated 60).
        Select Case cboTType.Text
            Case "Metal - Single Skin, no lid"
                fLidFactor = 100
                fWallFactor = 100
            Case "Metal - Single Skin, with metal lid"
                fLidFactor = 80
                fWallFactor = 100
            Case "Metal - Single Skin, with plastic lid"
                fWallFactor = 100
                fLidFactor = 70
            Case "Metal - Single Skin, with insulated lid"
                fLidFactor = 60
                fWallFactor = 100

            Case "Metal - Lined, no lid"
                fLidFactor = 100
                fWallFactor = 90
            Case "Metal - Lined, with metal lid"
                fLidFactor = 80
                fWallFactor = 90
            Case "Metal - Lined, with plastic lid"
                fWallFactor = 90
                fLidFactor = 70
            Case "Metal - Lined, with insulated lid"
                fLidFactor = 60
                fWallFactor = 90

            Case "Plasitc - Single Skin, no lid"
                fWallFactor = 80
                fLidFactor = 100
            Case "Plasitc - Single Skin, with metal lid"
                fWallFactor = 80
                fLidFactor = 80
            Case "Plasitc - Single Skin, with plastic lid"
                fWallFactor = 80
                fLidFactor = 70
            Case "Plastic - Single Skin, with insulated lid"
                fWallFactor = 80
                fLidFactor = 60

            Case "Metal - Insulated, no lid"
                fWallFactor = 70
                fLidFactor = 100
            Case "Metal - Insulated, with metal lid"
                fWallFactor = 70
                fLidFactor = 80
            Case "Metal - Insulated, with plastic lid"
                fWallFactor = 70
                fLidFactor = 70
            Case "Metal - Insulated, with insulated lid"
                fWallFactor = 70
                fLidFactor = 60

            Case "Plastic - Insulated, no lid"
                fLidFactor = 100
                fWallFactor = 60
            Case "Plastic - Insulated, with metal lid"
                fLidFactor = 80
                fWallFactor = 60
            Case "Plastic - Insulated, with plastic lid"
                fWallFactor = 60
                fLidFactor = 70
            Case "Plastic - Insulated, with insulated lid"
                fWallFactor = 60
                fLidFactor = 60
        End Select

        ' Target minus ambient in Celsius. When the target is below ambient the difference is
        ' negative, and so are every energy and power figure that follows.
        Dim fDegDif As Single = Val(txtRTC.Text) - Val(txtADegC.Text)
        Dim fVol As Single = Val(txtTLtr.Text)
        ' 4.2 × litres × degrees, divided by 3600. Example: 1000 L raised 40 degrees gives 4.2 ×
        ' 1000 × 40 / 3600 = 46.67 kWh.
        Dim fKWHour As Single = 4.2 * fVol * fDegDif / 3600
        ' Lid area times the lid factor. Example: 1000 mm by 1000 mm at scale 0.001 is 1 × 1 = 1,
        ' and with no lid 1 × 100 = 100.
        Dim fTransLidU As Single = Val(txtTL.Text) * fConvert * (Val(txtTW.Text) * fConvert) * fLidFactor
        ' Length × height plus width × height plus length × width, all scaled by the wall
        ' factor.
        Dim fTransSideU As Single = ((Val(txtTL.Text) * fConvert * (Val(txtTH.Text) * fConvert) + Val(txtTW.Text) * fConvert * (Val(txtTH.Text) * fConvert)) * fWallFactor + Val(txtTL.Text) * fConvert * (Val(txtTW.Text) * fConvert) * fWallFactor)
        ' Example for a 1000 mm cube, metal single skin with no lid: lid 100, sides (1 + 1) × 100
        ' + 1 × 100 = 300, so (100 + 300) × 40 × 0.000155 = 2.48.
        fTransBTU = (fTransLidU + fTransSideU) * fDegDif * 0.000155

        ' Each later If overrides the earlier ones, so smaller values get more decimals: 2.48
        ' takes "0.0##" and shows "2.48", while 0.5 takes "0.0###".
        sDecimal = "0.0"
        If fTransBTU >= 100 Then sDecimal = "0.0"
        If fTransBTU < 100 Then sDecimal = "0.0#"
        If fTransBTU < 10 Then sDecimal = "0.0##"
        If fTransBTU < 1 Then sDecimal = "0.0###"
        txtTHL.Text = Format(fTransBTU, sDecimal)

        ' Same scheme for the heating energy: 46.67 takes "0.0#" and shows "46.67", and 1200 takes
        ' "0" and shows "1200".
        If fKWHour >= 1000 Then sDecimal = "0"
        If fKWHour < 1000 Then sDecimal = "0.0"
        If fKWHour < 100 Then sDecimal = "0.0#"
        If fKWHour < 10 Then sDecimal = "0.0##"
        txtKWh.Text = Format(fKWHour, sDecimal)

        ' This adds the displayed, rounded heat loss read back from txtTHL, not fTransBTU
        ' itself. Example: 46.7 + 2.48 = 49.18 kWh.
        fAKWh = fKWHour + Val(txtTHL.Text)
        ' tbrTime is in minutes, so /60 gives hours. Example: 49.18 kWh over 120 minutes is 24.6
        ' kW. At 0 minutes the Single division gives Infinity, or NaN when fAKWh is also 0, and no
        ' exception is raised.
        fKW = fAKWh / (tbrTime.Value / 60)
        ' This uses the format chosen from fKWHour, not one worked out from fAKWh.
        txtAKWh.Text = Format(fAKWh, sDecimal)

        ' Example: 24.6 kW takes "0.0#". Infinity or NaN from a zero time compares false with
        ' every bound here, so sDecimal keeps whatever the fAKWh step left in it.
        If fKW >= 1000 Then sDecimal = "0"
        If fKW < 1000 Then sDecimal = "0.0"
        If fKW < 100 Then sDecimal = "0.0#"
        If fKW < 10 Then sDecimal = "0.0##"
        txtKW.Text = Format(fKW, sDecimal)

        ' Reads the displayed heat loss back and scales it by 1.15. Example: 2.48 × 1.15 = 2.852,
        ' which falls below 10 and shows as "2.852".
        fRkW = Val(txtTHL.Text) * 1.15
        If fRkW >= 1000 Then sDecimal = "0"
        If fRkW < 1000 Then sDecimal = "0.0"
        If fRkW < 100 Then sDecimal = "0.0#"
        If fRkW < 10 Then sDecimal = "0.0##"
        txtRkW.Text = Format(fRkW, sDecimal)

    End Sub

    ''' <summary>
    ''' Caps the target Celsius at 100, with no lower cap, then writes Fahrenheit. Example: 60
    ''' becomes 60 × 1.8 + 32 = "140.0".
    ''' </summary>
    Private Sub txtRTC_KeyUp(sender As Object, e As KeyEventArgs)
        If Val(txtRTC.Text) > 100 Then
            txtRTC.Text = "100"
        End If

        txtRTF.Text = Format(((Val(txtRTC.Text) * 1.8) + 32), "0.0")
        CalculateVolume()
    End Sub

    ''' <summary>
    ''' Caps the target Fahrenheit at 212, then writes Celsius. Example: 140 becomes (140 - 32) ×
    ''' 0.5556 = "60.0".
    ''' </summary>
    Private Sub txtRTF_KeyUp(sender As Object, e As KeyEventArgs)
        If Val(txtRTF.Text) > 212 Then
            txtRTF.Text = "212"
        End If

        txtRTC.Text = Format(((Val(txtRTF.Text) - 32) * 0.55555555556), "0.0")
        CalculateVolume()
    End Sub

    ''' <summary>
    ''' The slider gives whole Celsius degrees. Example: 60 writes "60.0" and "140.0".
    ''' </summary>
    Private Sub tbrTemp_Scroll(sender As Object, e As EventArgs)
        txtRTC.Text = Format(tbrTemp.Value, "0.0")
        txtRTF.Text = Format(((Val(txtRTC.Text) * 1.8) + 32), "0.0")
        CalculateVolume()
    End Sub

    ''' <summary>
    ''' Shows the slider's minutes as h:mm:ss. Example: 90 minutes gives "1:30:00". t.Hours holds
    ''' only the hours part, 0 to 23, and whole days are not shown.
    ''' </summary>
    Private Sub tbrTime_Scroll(sender As Object, e As EventArgs)
        Try
            Dim t As TimeSpan = TimeSpan.FromMinutes(tbrTime.Value)
            txtHeatingTime.Text = String.Format("{0}:{1:00}:{2:00}", t.Hours, t.Minutes, t.Seconds)
        Catch ex As Exception
            txtHeatingTime.Text = "0:00:00"
        End Try
        CalculateVolume()
    End Sub

    ''' <summary>
    ''' Fires on every text change, including each keystroke typed into the combo, so results follow
    ''' partial text that matches no Case.
    ''' </summary>
    Private Sub cboTType_TextChanged(sender As Object, e As EventArgs) Handles cboTType.TextChanged
        CalculateTankHeatLossBTU()
    End Sub

#Region "Chemical Analysis"
    Private Sub picChemicalAnalysis_Click(sender As Object, e As EventArgs)
        ' HidePanels runs first so that only the chemical analysis panel is left showing.
        HidePanels()
        panChemicalAnalysis.Visible = True
    End Sub

    Private Sub picChemicalAnalysis_MouseEnter(sender As Object, e As EventArgs)
        lblChemAnalysis.Visible = True
    End Sub

    Private Sub picChemicalAnalysis_MouseLeave(sender As Object, e As EventArgs)
        lblChemAnalysis.Visible = False
    End Sub

    ''' <summary>
    ''' Fills cboAnaProcess with "[All]" followed by each distinct process, selects "[All]", and
    ''' then starts the cascade by calling GetProcessSolutions.
    ''' </summary>
    Private Sub GetProcessTypes()

        Dim sSQL As String = "SELECT  DISTINCT(PROCESS)  " & _
            "FROM  CHEMICAL_ANALYSIS  " & _
            "ORDER BY PROCESS"
        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        dbAdapter.Fill(dbTable)

        ' Rows.Count as a condition is True when it is nonzero. An empty table leaves the combo
        ' and its text untouched.
        If dbTable.Rows.Count Then
            cboAnaProcess.Items.Add("[All]")
            For int As Integer = 0 To dbTable.Rows.Count - 1
                cboAnaProcess.Items.Add(dbTable.Rows(int).Item(0) + "")
            Next int
            cboAnaProcess.Text = "[All]"
        End If

        dbConn.Close()
        dbConn.Dispose()

        GetProcessSolutions()

    End Sub

    ''' <summary>
    ''' Clears the solution list, the method grid and the instruction text, then loads distinct
    ''' solutions. With "[All]" or an empty process every solution is listed; otherwise only those
    ''' of the chosen process are listed. It always goes on to GetMethods.
    ''' </summary>
    Private Sub GetProcessSolutions()

        cboAnaSolution.Items.Clear()
        dgvMethods.DataSource = Nothing
        txtMethodInstruction.Text = ""

        Dim sWhere As String = " "

        If cboAnaProcess.Text = "[All]" Or cboAnaProcess.Text = "" Then
            sWhere = ""
        Else
            sWhere = " WHERE PROCESS=? "
        End If

        Dim sSQL As String = "SELECT  DISTINCT(SOLUTION)  " & _
            "FROM  CHEMICAL_ANALYSIS " & sWhere & " " & _
            "ORDER BY SOLUTION"

        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        ' OleDb matches parameters to "?" by position and ignores the name. The parameter is added
        ' only when the WHERE clause holds a "?", so the placeholder count and the parameter count
        ' stay equal.
        If sWhere <> "" Then dbAdapter.SelectCommand.Parameters.AddWithValue("@PROCESS", cboAnaProcess.Text)
        dbAdapter.Fill(dbTable)

        If dbTable.Rows.Count Then
            For int As Integer = 0 To dbTable.Rows.Count - 1
                cboAnaSolution.Items.Add(dbTable.Rows(int).Item(0) + "")
            Next int
        End If

        dbConn.Close()
        dbConn.Dispose()

        GetMethods()

    End Sub

    ''' <summary>
    ''' Loads every method row for the chosen solution into dgvMethods. With "[All]" or an empty
    ''' solution it returns after clearing the instruction text only. Rows are matched on solution
    ''' alone, so a solution name shared by several processes returns the rows of all of them.
    ''' </summary>
    Private Sub GetMethods()

        txtMethodInstruction.Text = ""
        Dim sWhere As String = " "

        If cboAnaSolution.Text = "[All]" Or cboAnaSolution.Text = "" Then
            Exit Sub
        End If

        sWhere = " WHERE SOLUTION=? "
        Dim sSQL As String = "SELECT ID, " & _
           "PROCESS, " & _
           "SOLUTION, " & _
           "ELEMENT as Determine, " & _
           "METHOD_NO as Method, " & _
           "METHOD_TYPE as Type, " & _
           "METHOD, " & _
           "FORMULA, " & _
           "NOTES " & _
           "   FROM  CHEMICAL_ANALYSIS " & sWhere & " " & _
           "ORDER BY ELEMENT "
        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        dbAdapter.SelectCommand.Parameters.AddWithValue("@SOLUTION", cboAnaSolution.Text)
        dbAdapter.Fill(dbTable)


        ' Column indexes follow the SELECT order: 0 ID, 1 PROCESS, 2 SOLUTION, 3 Determine, 4
        ' Method, 5 Type, 6 METHOD, 7 FORMULA, 8 NOTES. Reordering the SELECT changes both this
        ' layout and GetChemicalAnalysis.
        dgvMethods.DataSource = dbTable

        dbConn.Close()
        dbConn.Dispose()

        ' Only Determine, Method and Type stay visible. The hidden columns remain in the row, and
        ' GetChemicalAnalysis reads them from there.
        dgvMethods.Columns(0).Visible = False
        dgvMethods.Columns(1).Visible = False
        dgvMethods.Columns(2).Visible = False
        dgvMethods.Columns(3).Width = 300
        dgvMethods.Columns(4).Width = 80
        dgvMethods.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvMethods.Columns(5).Width = 500
        dgvMethods.Columns(6).Visible = False
        dgvMethods.Columns(7).Visible = False
        dgvMethods.Columns(8).Visible = False

    End Sub

    ''' <summary>
    ''' Joins cells 1 to 8 of the current method row with blank lines between them: process,
    ''' solution, element, "Method &lt;no&gt; - &lt;type&gt;", then method, formula and notes.
    ''' </summary>
    Private Sub GetChemicalAnalysis()

        Dim sVal As String = dgvMethods.CurrentRow.Cells(1).Value & vbNewLine & vbNewLine & _
            dgvMethods.CurrentRow.Cells(2).Value & vbNewLine & vbNewLine & _
            dgvMethods.CurrentRow.Cells(3).Value & vbNewLine & vbNewLine & _
            "Method " & dgvMethods.CurrentRow.Cells(4).Value & " - " & dgvMethods.CurrentRow.Cells(5).Value & vbNewLine & vbNewLine & _
            dgvMethods.CurrentRow.Cells(6).Value & vbNewLine & vbNewLine & _
            dgvMethods.CurrentRow.Cells(7).Value & vbNewLine & vbNewLine & _
            dgvMethods.CurrentRow.Cells(8).Value

        txtMethodInstruction.Text = sVal

    End Sub

    Private Sub cboAnaProcess_SelectedValueChanged(sender As Object, e As EventArgs)
        GetProcessSolutions()
    End Sub

    Private Sub cboAnaSolution_SelectedValueChanged(sender As Object, e As EventArgs)
        GetMethods()
    End Sub

    Private Sub dgvMethods_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        ' The text is cleared first, then rebuilt from whichever row is now current.
        txtMethodInstruction.Text = ""
        GetChemicalAnalysis()
    End Sub


#End Region

#Region "Metal Finishing"
    Private Sub picMetalFinishing_MouseEnter(sender As Object, e As EventArgs)
        ' HideLabels runs before this label is shown, so only one hover label is visible.
        HideLabels()
        lblMetalFinishing.Visible = True
    End Sub

    Private Sub picMetalFinishing_MouseLeave(sender As Object, e As EventArgs)
        lblMetalFinishing.Visible = False
    End Sub

#End Region

#Region "Search"

    ''' <summary>
    ''' Reloads dgvElements through GetElements, clears every selected cell in it, then refills
    ''' dgvCompounds with every compound sorted by name.
    ''' </summary>
    Private Sub btnResetElements_Click(sender As Object, e As EventArgs)

        Dim cel As DataGridViewCell
        GetElements()
        For Each cel In dgvElements.SelectedCells
            cel.Selected = False
        Next

        Dim sSQL As String = "SELECT  ID,  " & _
          "COMPOUND,  " & _
          "FORMULA,  " & _
          "MOLAR_MASS  " & _
          "  FROM  CHEMICAL_COMPOUNDS  " & _
          "ORDER BY COMPOUND"

        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        dbAdapter.Fill(dbTable)

        dgvCompounds.DataSource = dbTable

        dbConn.Close()
        dbConn.Dispose()

        ' Order is ID, compound, formula, molar mass. The ID is hidden, and molar mass is
        ' right-aligned so the numbers line up.
        dgvCompounds.Columns(0).Visible = False
        dgvCompounds.Columns(1).Width = 310
        dgvCompounds.Columns(2).Width = 200
        dgvCompounds.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvCompounds.Columns(3).Width = 170
        dgvCompounds.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' LEN(CATEGORY)&gt;1 drops empty and one-character categories. The list gets "[All]" first,
    ''' then GetProcesses fills the process combo.
    ''' </summary>
    Private Sub GetCategories()
        Dim sSQL As String = "SELECT  DISTINCT(CATEGORY)  " & _
            "  FROM  PROCESSES  " & _
            "WHERE LEN(CATEGORY)>1  " & _
            "ORDER BY CATEGORY"
        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        dbAdapter.Fill(dbTable)

        If dbTable.Rows.Count Then
            cboCategory.Items.Add("[All]")
            For int As Integer = 0 To dbTable.Rows.Count - 1
                cboCategory.Items.Add(dbTable.Rows(int).Item(0) + "")
            Next int
            cboCategory.Text = "[All]"
        End If

        dbConn.Close()
        dbConn.Dispose()

        GetProcesses()

    End Sub

    ''' <summary>
    ''' Refills cboProcess and clears the subject grid and text. The base WHERE on LEN(PROCESS) is
    ''' always present, so the category filter is added with AND. Example: choosing category X gives
    ''' "WHERE LEN(PROCESS)&gt;1 AND CATEGORY=?".
    ''' </summary>
    Private Sub GetProcesses()
        cboProcess.Items.Clear()
        txtSubjectData.Text = ""
        dgvSubject.DataSource = Nothing

        Dim sWhere As String = " "

        If cboCategory.Text = "[All]" Or cboCategory.Text = "" Then
            sWhere = ""
        Else
            sWhere = " AND CATEGORY=? "
        End If

        Dim sSQL As String = "SELECT  DISTINCT(PROCESS)  " & _
            "FROM  PROCESSES  " & _
            "WHERE LEN(PROCESS)>1 " & sWhere & " " & _
            "ORDER BY PROCESS"
        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        If sWhere <> "" Then dbAdapter.SelectCommand.Parameters.AddWithValue("@CATEGORY", cboCategory.Text)
        dbAdapter.Fill(dbTable)

        If dbTable.Rows.Count Then
            For int As Integer = 0 To dbTable.Rows.Count - 1
                cboProcess.Items.Add(dbTable.Rows(int).Item(0) + "")
            Next int
        End If

        dbConn.Close()
        dbConn.Dispose()
    End Sub

    Private Sub picMetalFinishing_Click(sender As Object, e As EventArgs)
        HidePanels()
        panMetalFinishing.Visible = True
    End Sub

    Private Sub cboCategory_SelectedValueChanged(sender As Object, e As EventArgs)
        GetProcesses()
    End Sub

    ''' <summary>
    ''' Lists the subjects of the chosen process in ID order and returns early on "[All]" or an
    ''' empty process. The shown columns are ID 0, SUBJECT 1, PROCESS 2 and CATEGORY 3, and only
    ''' SUBJECT is visible.
    ''' </summary>
    Private Sub GetSubjects()
        txtSubjectData.Text = ""
        Dim sWhere As String = " "

        If cboProcess.Text = "[All]" Or cboProcess.Text = "" Then
            Exit Sub
        End If

        sWhere = " WHERE PROCESS=? "
        Dim sSQL As String = "SELECT ID, " & _
           " SUBJECT, " & _
           "PROCESS, " & _
           "CATEGORY " & _
           "   FROM  PROCESSES " & sWhere & " " & _
           "ORDER BY ID "
        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        dbAdapter.SelectCommand.Parameters.AddWithValue("@PROCESS", cboProcess.Text)
        dbAdapter.Fill(dbTable)

        dgvSubject.DataSource = dbTable

        dbConn.Close()
        dbConn.Dispose()

        dgvSubject.Columns(0).Visible = False

        dgvSubject.Columns(2).Visible = False
        dgvSubject.Columns(3).Visible = False

        dgvSubject.Columns(1).Width = 850
        dgvSubject.Columns(2).Width = 200
        dgvSubject.Columns(3).Width = 200

    End Sub

    ''' <summary>
    ''' Looks up the paragraph for the ID in hidden column 0 of the current subject row. Any
    ''' exception, such as no row found, is caught and ignored, and the text box keeps its last
    ''' value. Finally disposes the connection in both cases.
    ''' </summary>
    Private Sub GetSubjectData()
        Dim dbConn As New OleDbConnection
        Try
            Dim sSQL As String = "SELECT PARAGRAPH " & _
                  "   FROM  PROCESSES  " & _
                  "WHERE ID= ? ORDER BY ID "

            Dim dbAdapter As New OleDbDataAdapter
            Dim dbTable As New DataTable

            dbConn.ConnectionString = dbcs
            dbConn.Open()

            dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
            dbAdapter.SelectCommand.Parameters.AddWithValue("@ID", dgvSubject.CurrentRow.Cells(0).Value)
            dbAdapter.Fill(dbTable)

            ' Takes the first row returned. When no row is returned, Rows(0) throws and the Catch
            ' above handles it.
            txtSubjectData.Text = dbTable.Rows(0).Item(0) + ""

            dbConn.Close()

        Catch ex As Exception

        Finally
            dbConn.Dispose()
        End Try

    End Sub

    Private Sub cboProcess_SelectedValueChanged(sender As Object, e As EventArgs)
        GetSubjects()

    End Sub

    Private Sub dgvSubject_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        GetSubjectData()

    End Sub

    Private Sub SearchToolStripMenuItem_Click(sender As Object, e As EventArgs)
        HidePanels()
        panSearch.Visible = True

    End Sub

    ''' <summary>
    ''' Finds analysis rows whose process, solution, element, method type, method, formula or notes
    ''' contain SearchString. INSTR returns the match position, or 0 when there is none, and any
    ''' nonzero result counts as true in the OR. Example: the term at position 3 of SOLUTION gives
    ''' 3, so the row matches.
    ''' </summary>
    Private Sub SearchChemicalAnalysis()
        Dim sSQL As String = "SELECT ID,  " & _
     "PROCESS,  " & _
     "SOLUTION,  " & _
     "ELEMENT  " & _
     "  FROM  CHEMICAL_ANALYSIS  " & _
     "WHERE " & _
     " INSTR(UCASE(PROCESS),?) OR  " & _
     "INSTR(UCASE(SOLUTION),?) OR  " & _
     "INSTR(UCASE(ELEMENT),?) OR  " & _
     "INSTR(UCASE(METHOD_TYPE),?) OR  " & _
     "INSTR(UCASE(METHOD),?) OR  " & _
     "INSTR(UCASE(FORMULA),?) OR  " & _
     "INSTR(UCASE(NOTES),?)  " & _
     "ORDER BY ID "

        Dim dbAdapter As New OleDbDataAdapter
        Dim dbTable As New DataTable
        Dim dbConn As New OleDbConnection

        dbConn.ConnectionString = dbcs
        dbConn.Open()

        dbAdapter = New OleDbDataAdapter(sSQL, dbConn)
        ' One value for each of the seven "?" placeholders, bound in order. Since OleDb ignores
        ' the names, the loop count must equal the number of placeholders.
        For p As Integer = 1 To 7
            dbAdapter.SelectCommand.Parameters.AddWithValue("@SEARCH" & p, If(SearchString, ""))
        Next p
        dbAdapter.Fill(dbTable)

        ' Rows are appended to dgvSearch without clearing it first. Each row holds ID, a fixed
        ' source label, process, solution and element, so the grid needs at least five columns in
        ' that order.
        For int As Integer = 0 To dbTable.Rows.Count - 1
            dgvSearch.Rows.Add(dbTable.Rows(int).Item(0), "Chemical Analysis Methods", dbTable.Rows(int).Item(1) + "", dbTable.Rows(int).Item(2) + "", dbTable.Rows(int).Item(3) + "")
        Next int

        dbConn.Close()
        dbConn.Dispose()

    End Sub

#End Region

End Class
