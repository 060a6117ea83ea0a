' Loads reference data from an OLE DB database into the form's grids, combo boxes and text fields,
' and handles the choice of a metal or a plating solution. Each method opens its own connection
' from dbcs, fills a DataTable through an OleDbDataAdapter, binds or copies the rows, and then
' closes the connection. Choosing a metal sets the shared Density field and then calls
' CalculateShape. The electroplating path starts with PlateMetalSelected, which stores
' PlateMetalID and calls GetPlatingSolutions. A later choice of solution runs
' PlatingSolutionSelected, and both paths end in Electroplate.
Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

#Region "Elements"
    ''' <summary>
    ''' Binds every element row, sorted by name, to dgvElements and then sizes and aligns its
    ''' columns. The column indexes below follow the order of the SELECT list, ID at 0 through COST
    ''' at 30, so adding, removing or reordering a selected field shifts every later formatting
    ''' line.
    ''' </summary>
    Private Sub GetElements()
        Dim sqls As String
        sqls = "SELECT  ID,  ELEMENT AS 'Element',  ATOMIC_NO AS 'At No',  SYMBOL AS 'Sym',  GROUP_NO AS 'Group',  PERIOD_NO AS 'Period',  ATOMIC_MASS AS 'Mass',  MELT_POINT AS 'Melt',  BOIL_POINT AS 'Boil',  STATE AS 'State',  DENSITY_GML AS 'g/ml',  CRYSTAL AS 'Crystal',  CAS_NO AS 'CAS',  MGKG_CRUST AS 'In Crust',  MGL_SEA AS 'mg/l in sea',  IN_HUMAN AS 'Human',  SOURCE AS 'Source',  COLOUR AS 'Colour',  CHARACTERISTICS AS 'Characteristics',  STRUCTURE AS 'Structure',  MAIN_USES AS 'Uses',  AIR_REACT AS 'Reaction in air',  H2O_REACT AS 'Reaction in water',  HCL_REACT AS 'Reaction in HCl',  HNO3_REACT AS 'Reaction in HNO3',  NAOH_REACT AS 'Reaction in NaOH',  HYDRIDE AS 'Hydride',  OXIDE AS 'Oxide',  CHLORIDE AS 'Chloride',  DISCOVERED AS 'Year',  COST AS 'Value'    FROM  ELEMENTS  ORDER BY ELEMENT"

        Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
        Dim DT_Main As New DataTable
        Dim CN_Main As New System.Data.OleDb.OleDbConnection
        ' dbcs is the connection string every lookup here uses; the connection stays open only for
        ' the Fill.
        CN_Main.ConnectionString = dbcs
        CN_Main.Open()
        DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
        DA_Main.Fill(DT_Main)
        ' The DataTable keeps the rows after the connection closes, so the grid keeps its data and
        ' the column setup below works on the bound columns.
        dgvElements.DataSource = DT_Main
        CN_Main.Close()
        CN_Main.Dispose()

        ' ID is fetched but hidden from the user.
        dgvElements.Columns(0).Visible = False
        dgvElements.Columns(1).Width = 120
        dgvElements.Columns(2).Width = 70
        dgvElements.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvElements.Columns(3).Width = 70
        dgvElements.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvElements.Columns(4).Width = 90
        dgvElements.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvElements.Columns(5).Width = 70
        dgvElements.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvElements.Columns(6).Width = 90
        dgvElements.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvElements.Columns(7).Width = 90
        dgvElements.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvElements.Columns(8).Width = 90
        dgvElements.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvElements.Columns(9).Width = 90
        dgvElements.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvElements.Columns(10).Width = 90
        dgvElements.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvElements.Columns(11).Width = 120
        dgvElements.Columns(12).Width = 120
        dgvElements.Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvElements.Columns(13).Width = 90
        dgvElements.Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvElements.Columns(14).Width = 90
        dgvElements.Columns(14).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvElements.Columns(15).Width = 90
        dgvElements.Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvElements.Columns(16).Width = 190
        dgvElements.Columns(16).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(17).Width = 120
        dgvElements.Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(18).Width = 270
        dgvElements.Columns(18).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(19).Width = 270
        dgvElements.Columns(19).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(20).Width = 370
        dgvElements.Columns(20).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(21).Width = 250
        dgvElements.Columns(22).Width = 250
        dgvElements.Columns(22).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(23).Width = 250
        dgvElements.Columns(23).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(24).Width = 250
        dgvElements.Columns(24).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(25).Width = 250
        dgvElements.Columns(25).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(26).Width = 120
        dgvElements.Columns(26).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(27).Width = 220
        dgvElements.Columns(27).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(28).Width = 220
        dgvElements.Columns(28).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        dgvElements.Columns(29).Width = 90
        dgvElements.Columns(29).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvElements.Columns(30).Width = 90
        dgvElements.Columns(30).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub
#End Region

#Region "Solutions"
    ''' <summary>
    ''' Copies the first PLATING_SOLUTION row whose TYPE equals the text in cboSolution into the
    ''' detail boxes, then hides the current-density, pH and efficiency groups whose value is zero.
    ''' If no row matches, every box and visibility keeps what the previous selection set.
    ''' </summary>
    Private Sub SolutionSelected()
        Dim sqls As String
        sqls = "SELECT  USES,  MAKE_UP,  MIN_TEMP,  MAX_TEMP,  MIN_CD,  MAX_CD,  EFFICIENCY,  MIN_PH,  MAX_PH,  CONTROL,  ANODES,  AGITATION,  TANK,  DEPOSITION  FROM  PLATING_SOLUTION  WHERE TYPE=?"
        Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
        Dim DT_Main As New DataTable
        Dim CN_Main As New System.Data.OleDb.OleDbConnection
        CN_Main.ConnectionString = dbcs
        CN_Main.Open()
        DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
        ' OLE DB binds parameters by position to each ?, so the name given here is only a label;
        ' the order of the AddWithValue calls is what counts.
        DA_Main.SelectCommand.Parameters.AddWithValue("@TYPE", cboSolution.Text)
        DA_Main.Fill(DT_Main)

        If DT_Main.Rows.Count > 0 Then
            txtUses.Text = DT_Main.Rows(0)(0) + ""
            txtMakeUp.Text = DT_Main.Rows(0)(1) + ""
            ' Numeric ranges are shown with one decimal, e.g. 45 becomes 45.0.
            txtTempMin.Text = Format(DT_Main.Rows(0)(2), "0.0")
            txtTempMax.Text = Format(DT_Main.Rows(0)(3), "0.0")
            txtCDMin.Text = Format(DT_Main.Rows(0)(4), "0.0")
            txtCDMax.Text = Format(DT_Main.Rows(0)(5), "0.0")
            txtEff.Text = Format(DT_Main.Rows(0)(6), "0.0")
            txtpHMin.Text = Format(DT_Main.Rows(0)(7), "0.0")
            txtpHMax.Text = Format(DT_Main.Rows(0)(8), "0.0")
            txtControl.Text = DT_Main.Rows(0)(9) + ""
            txtAnodes.Text = DT_Main.Rows(0)(10) + ""
            txtAgitation.Text = DT_Main.Rows(0)(11) + ""
            txtTank.Text = DT_Main.Rows(0)(12) + ""
            txtDepositGuide.Text = DT_Main.Rows(0)(13) + ""
            ' Only the minimum is tested, so a minimum of 0.0 hides the whole pair even when the
            ' maximum is, say, 2.0. Val reads the text just formatted above.
            If Val(txtCDMin.Text) = 0 Then
                txtCDMin.Visible = False
                txtCDMax.Visible = False
                lblCD.Visible = False
                lblADM2.Visible = False
            Else
                txtCDMin.Visible = True
                txtCDMax.Visible = True
                lblCD.Visible = True
                lblADM2.Visible = True
            End If
            ' The same rule applies to pH: a zero minimum hides both pH boxes and the label.
            If Val(txtpHMin.Text) = 0 Then
                txtpHMin.Visible = False
                txtpHMax.Visible = False
                lblpH.Visible = False
            Else
                txtpHMin.Visible = True
                txtpHMax.Visible = True
                lblpH.Visible = True
            End If
            ' A zero efficiency hides the efficiency box together with its two labels.
            If Val(txtEff.Text) = 0 Then
                txtEff.Visible = False
                lblPercent.Visible = False
                lblEff.Visible = False
            Else
                txtEff.Visible = True
                lblPercent.Visible = True
                lblEff.Visible = True
            End If
        End If

        CN_Main.Close()
        CN_Main.Dispose()
    End Sub
#End Region

#Region "Metal"
    ''' <summary>
    ''' Binds all METAL rows, sorted by name, to dgvMetal and copies each metal name into two combo
    ''' boxes: cboMetals, which starts with a "[Water]" entry, and cboMetal, which does not. Neither
    ''' combo is cleared first, so each call appends the full list again.
    ''' </summary>
    Private Sub GetMetals()
        Dim sqls As String
        sqls = "SELECT  ID,  METAL AS 'Metal',  SYMBOL AS 'Sym',  ATOMIC_WEIGHT AS 'Atomic Weight',  DENSITY as 'Density Kg/m³',  MELTING_POINT as 'Melting Point °C',  SPECIFIC_HEAT as 'Specific Heat J/Kg K',  ELECTRICAL_REST as 'Electrical Resist',  HEAT_CONDUCT as 'Heat Conductivity Wm/K',  NOTES  FROM  METAL  ORDER BY METAL"

        Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
        Dim DT_Main As New DataTable
        Dim CN_Main As New System.Data.OleDb.OleDbConnection
        CN_Main.ConnectionString = dbcs
        CN_Main.Open()
        DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
        DA_Main.Fill(DT_Main)
        dgvMetal.DataSource = DT_Main
        ' Collect data into combo box
        cboMetals.Items.Add("[Water]")
        If DT_Main.Rows.Count > 0 Then
            For i = 0 To DT_Main.Rows.Count - 1
                ' Column 1 is METAL, the same name that MetalSelected and PlateMetalSelected later
                ' query with WHERE METAL=?.
                cboMetals.Items.Add(DT_Main.Rows(i)(1) + "")
                cboMetal.Items.Add(DT_Main.Rows(i)(1) + "")
            Next
        End If
        CN_Main.Close()
        CN_Main.Dispose()

        ' Makes water the starting choice of cboMetals.
        cboMetals.Text = "[Water]"

        ' Indexes follow the SELECT list: ID at 0 and NOTES at 9 are hidden, leaving the eight
        ' named measures visible.
        dgvMetal.Columns(0).Visible = False
        dgvMetal.Columns(1).Width = 150
        dgvMetal.Columns(2).Width = 50
        dgvMetal.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvMetal.Columns(3).Width = 75
        dgvMetal.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvMetal.Columns(4).Width = 75
        dgvMetal.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvMetal.Columns(5).Width = 75
        dgvMetal.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvMetal.Columns(6).Width = 75
        dgvMetal.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvMetal.Columns(7).Width = 75
        dgvMetal.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvMetal.Columns(8).Width = 75
        dgvMetal.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgvMetal.Columns(9).Visible = False

    End Sub

    ''' <summary>
    ''' Sets the shared Density field in kg/m³ for the metal chosen in cboMetals and shows it in
    ''' lblKgm3. CalculateShape is called in either branch, so it runs with the new density.
    ''' </summary>
    Private Sub MetalSelected()
        If cboMetals.Text = "[Water]" Then
            ' Water needs no query; 1000 kg/m³ is used directly, giving the label "1000 Kg/m³".
            Density = 1000
            lblKgm3.Text = Density & " Kg/m³"
            CalculateShape()
        Else
            Dim sqls As String
            sqls = "SELECT  ID,  METAL,  SYMBOL,  ATOMIC_WEIGHT,  DENSITY,  MELTING_POINT,  SPECIFIC_HEAT,  ELECTRICAL_REST,  HEAT_CONDUCT,  NOTES  FROM  METAL  WHERE METAL=?"
            Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
            Dim DT_Main As New DataTable
            Dim CN_Main As New System.Data.OleDb.OleDbConnection
            CN_Main.ConnectionString = dbcs
            CN_Main.Open()
            DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
            DA_Main.SelectCommand.Parameters.AddWithValue("@METAL", cboMetals.Text)
            DA_Main.Fill(DT_Main)

            If DT_Main.Rows.Count > 0 Then
                ' Column 4 is DENSITY in this SELECT list. When no row matches, Density keeps its
                ' previous value, yet CalculateShape still runs below.
                Density = DT_Main.Rows(0)(4)
                lblKgm3.Text = Density & " Kg/m³"
            End If
            CN_Main.Close()
            CN_Main.Dispose()
            CalculateShape()
        End If

    End Sub

#End Region

#Region "Risk"
    ''' <summary>
    ''' Binds every PHRASES row, in ID order, to dgvRiskPhrases and hides the ID column.
    ''' </summary>
    Private Sub GetRisk()
        Dim sqls As String
        sqls = "SELECT  ID,  CODE,  PHRASE_TYPE,  STATEMENT  FROM  PHRASES  ORDER BY ID"
        Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
        Dim DT_Main As New DataTable
        Dim CN_Main As New System.Data.OleDb.OleDbConnection
        CN_Main.ConnectionString = dbcs
        CN_Main.Open()
        DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
        DA_Main.Fill(DT_Main)
        dgvRiskPhrases.DataSource = DT_Main
        CN_Main.Close()
        CN_Main.Dispose()

        dgvRiskPhrases.Columns(0).Visible = False
        dgvRiskPhrases.Columns(1).Width = 100
        dgvRiskPhrases.Columns(2).Width = 120
        dgvRiskPhrases.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvRiskPhrases.Columns(3).Width = 650
    End Sub
#End Region

#Region "Electroplate"

    ''' <summary>
    ''' Looks up the metal named in cboMetal, stores its ID in PlateMetalID and resets the plating
    ''' inputs to defaults before loading the solutions listed for it. The solution list is cleared
    ''' first, so entries from the previous metal do not remain.
    ''' </summary>
    Private Sub PlateMetalSelected()
        cboSolutionType.Items.Clear()
        Dim sqls As String
        sqls = "SELECT  ID,  METAL,  SYMBOL,  ATOMIC_WEIGHT,  DENSITY  FROM  METAL  WHERE METAL=?"
        Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
        Dim DT_Main As New DataTable
        Dim CN_Main As New System.Data.OleDb.OleDbConnection
        CN_Main.ConnectionString = dbcs
        CN_Main.Open()
        DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
        DA_Main.SelectCommand.Parameters.AddWithValue("@METAL", cboMetal.Text)
        DA_Main.Fill(DT_Main)
        If DT_Main.Rows.Count > 0 Then
            ' "0.0####" keeps up to five decimals of the atomic weight and at least one.
            txtAtWt.Text = Format(DT_Main.Rows(0)(3), "0.0####")
            txtDensity.Text = Format(DT_Main.Rows(0)(4), "0.##")
            ' GetPlatingSolutions and PlatingSolutionSelected both filter on PlateMetalID, so it
            ' has to be set before the call below.
            PlateMetalID = DT_Main.Rows(0)(0)
            txtCCE.Text = "100.0"
            txtValency.Text = "2"
            txtCDMindm.Text = "1.0"
            txtCDMaxdm.Text = "5.0"
            ' Defaults are 1.0 to 5.0 A/dm², held on the trackbar in tenths as 10 to 50 and set to
            ' 30, which is shown as 3.0. Maximum is set first because TrackBar pulls Minimum down
            ' when Maximum goes below it, so any old range ends as 10 to 50.
            tbrCD.Maximum = 50
            tbrCD.Minimum = 10
            tbrCD.Value = 30
            txtAdm.Text = "3.0"
            ' This runs while the method's own connection is still open; GetPlatingSolutions opens
            ' a second connection of its own.
            GetPlatingSolutions()
        End If
        CN_Main.Close()
        CN_Main.Dispose()
    End Sub

    ''' <summary>
    ''' Lists the TYPE of every plating solution linked through ELECTROPLATE to PlateMetalID and
    ''' enables the choice when any exist. When there are none, it restores the same defaults
    ''' PlateMetalSelected sets, tells the user and disables the choice. Electroplate is called on
    ''' both paths, so results refresh even before a solution is picked.
    ''' </summary>
    Private Sub GetPlatingSolutions()
        Dim sqls As String
        ' PlateMetalID is written into the SQL text as a value, so it must hold the ID just read
        ' for the metal.
        sqls = "SELECT  S.TYPE  FROM  ELECTROPLATE E,  PLATING_SOLUTION S  WHERE E.METAL_ID=" & PlateMetalID & " AND S.EP_ID=E.ID "
        Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
        Dim DT_Main As New DataTable
        Dim CN_Main As New System.Data.OleDb.OleDbConnection
        CN_Main.ConnectionString = dbcs
        CN_Main.Open()
        DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
        DA_Main.Fill(DT_Main)
        If DT_Main.Rows.Count > 0 Then
            cboSolutionType.Enabled = True
            lblPlatingSol.Enabled = True
            lblSelectMetal.Text = "˅ Select an electroplating solution"
            For i = 0 To DT_Main.Rows.Count - 1
                ' Only names are added here and no entry is selected, so PlatingSolutionSelected
                ' runs only after the user picks one.
                cboSolutionType.Items.Add(DT_Main.Rows(i)(0) + "")
            Next
            Electroplate()
        Else
            lblSelectMetal.Text = ""
            txtCCE.Text = "100.0"
            txtValency.Text = "2"
            txtCDMindm.Text = "1.0"
            txtCDMaxdm.Text = "5.0"
            tbrCD.Maximum = 50
            tbrCD.Minimum = 10
            tbrCD.Value = 30
            txtAdm.Text = "3.0"
            ' Electroplate runs before the message box, so the defaults are already applied when
            ' the message appears.
            Electroplate()
            MsgBox("There is no plating solution data for this metal. Change valency and CCE where required.", MsgBoxStyle.Information, "Electroplating Data")
            cboSolutionType.Enabled = False
            lblPlatingSol.Enabled = False
        End If
        CN_Main.Close()
        CN_Main.Dispose()
    End Sub

    ''' <summary>
    ''' Replaces the current-density range, cathode efficiency and valency with those of the chosen
    ''' solution for PlateMetalID, centres the trackbar and recalculates through Electroplate.
    ''' </summary>
    Private Sub PlatingSolutionSelected()
        Dim sqls As String
        sqls = "SELECT  MIN_CD,  MAX_CD,  EFFICIENCY,  E.VALENCY,  P.DEPOSITION  FROM  PLATING_SOLUTION P, ELECTROPLATE E  WHERE E.ID=P.EP_ID AND P.TYPE=? AND E.METAL_ID=?"
        Dim DA_Main As New System.Data.OleDb.OleDbDataAdapter
        Dim DT_Main As New DataTable
        Dim CN_Main As New System.Data.OleDb.OleDbConnection
        CN_Main.ConnectionString = dbcs
        CN_Main.Open()
        DA_Main = New System.Data.OleDb.OleDbDataAdapter(sqls, CN_Main)
        DA_Main.SelectCommand.Parameters.AddWithValue("@TYPE", cboSolutionType.Text)
        ' This call comes second because it fills the second ?, E.METAL_ID; swapping the two calls
        ' would swap the values.
        DA_Main.SelectCommand.Parameters.AddWithValue("@METAL_ID", PlateMetalID)
        DA_Main.Fill(DT_Main)
        ' Only the first row for the chosen TYPE of the chosen metal is used.
        If DT_Main.Rows.Count > 0 Then
            lblSelectMetal.Text = ""
            ' "0.0#" keeps up to two decimals, so a minimum of 1.25 stays 1.25, which becomes 12.5
            ' tenths below.
            txtCDMindm.Text = Format(DT_Main.Rows(0)(0), "0.0#")
            txtCDMaxdm.Text = Format(DT_Main.Rows(0)(1), "0.0#")
            txtCCE.Text = Format(DT_Main.Rows(0)(2), "0.0#")
            ' Valency is shown as a whole number.
            txtValency.Text = Format(DT_Main.Rows(0)(3), "0")
            ' The trackbar works in tenths of A/dm², so a range of 1.0 to 5.0 A/dm² becomes 10 to
            ' 50. Minimum is set before Maximum. If the new minimum is above the old maximum,
            ' TrackBar raises Maximum to match, and the next line then sets the real maximum.
            ' The texts were just formatted in the current culture, so CDbl reads them back.
            tbrCD.Minimum = CDbl(txtCDMindm.Text) * 10
            tbrCD.Maximum = CDbl(txtCDMaxdm.Text) * 10
            ' Value is the midpoint of the range, so 10 and 50 give 30. The Double result is
            ' rounded when stored as an Integer, and VB rounds halves to even. A range of 0.5 to
            ' 2.0 (5 to 20) therefore gives 12.5, stored as 12.
            tbrCD.Value = tbrCD.Maximum * 0.5 + tbrCD.Minimum * 0.5
            ' Converts tenths back to A/dm², so 30 becomes 3.0 and 12 becomes 1.2.
            txtAdm.Text = Format(tbrCD.Value * 0.1, "0.0#")
            Electroplate()
        End If
        CN_Main.Close()
        CN_Main.Dispose()
    End Sub

#End Region

End Class
