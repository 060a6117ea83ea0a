' Looks up metal, plating solution and risk-phrase data through OleDb, and computes the surface
' area, volume and weight of a chosen shape. Each lookup opens its own connection from dbcs, fills
' a DataTable and copies the first row or every row into grids, combo boxes or text boxes.
' Density, ShapeType and PlateMetalID are form fields shared between the steps. MetalSelected sets
' Density and the shape picture handlers set ShapeType, and both then run CalculateShape. For
' plating, PlateMetalSelected must store PlateMetalID before GetPlatingSolutions and
' PlatingSolutionSelected read it, and both of those end by calling Electroplate.
Imports System.Data.OleDb

Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the boxes from the first PLATING_SOLUTION row whose TYPE equals the text of
    ''' cboSolution; when no row matches, every box keeps what it showed before.
    ''' </summary>
    Private Sub SolutionSelected()
        ' A plating solution is selected. Bring the properties and details into text boxes in group box6
        Dim strSQLString As String
        strSQLString = "SELECT  " & _
            "USES,  " & _
            "MAKE_UP,  " & _
            "MIN_TEMP,  " & _
            "MAX_TEMP,  " & _
            "MIN_CD,  " & _
            "MAX_CD,  " & _
            "EFFICIENCY,  " & _
            "MIN_PH,  " & _
            "MAX_PH,  " & _
            "CONTROL,  " & _
            "ANODES,  " & _
            "AGITATION,  " & _
            "TANK,  " & _
            "DEPOSITION  " & _
            "FROM  PLATING_SOLUTION  " & _
            "WHERE TYPE=?"

        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim DA1 As New OleDbDataAdapter(strSQLString, cn)
        ' OleDb binds "?" placeholders by position, not by name, so this one value fills the
        ' single placeholder in the WHERE clause.
        DA1.SelectCommand.Parameters.AddWithValue("?", cboSolution.Text)
        DA1.Fill(dt)
        If dt.Rows.Count > 0 Then
            ' The & operator treats a DBNull text field as an empty string, so a missing value
            ' shows as a blank box.
            txtUses.Text = dt.Rows(0).Item(0) & ""
            txtMakeUp.Text = dt.Rows(0).Item(1) & ""
            ' Numeric ranges are shown to one decimal, so 45 reads as "45.0".
            txtTempMin.Text = Format(dt.Rows(0).Item(2), "0.0")
            txtTempMax.Text = Format(dt.Rows(0).Item(3), "0.0")
            txtCDMin.Text = Format(dt.Rows(0).Item(4), "0.0")
            txtCDMax.Text = Format(dt.Rows(0).Item(5), "0.0")
            txtEff.Text = Format(dt.Rows(0).Item(6), "0.0")
            txtpHMin.Text = Format(dt.Rows(0).Item(7), "0.0")
            txtpHMax.Text = Format(dt.Rows(0).Item(8), "0.0")
            txtControl.Text = dt.Rows(0).Item(9) & ""
            txtAnodes.Text = dt.Rows(0).Item(10) & ""
            txtAgitation.Text = dt.Rows(0).Item(11) & ""
            txtTank.Text = dt.Rows(0).Item(12) & ""
            txtDepositGuide.Text = dt.Rows(0).Item(13) & ""
            ' A zero minimum hides the current density pair and its labels, and so does a blank
            ' text, since Val("") is 0. The pH block and the efficiency block below follow the
            ' same rule. Only the minimum is tested, so a row with minimum 0 and maximum 5 hides
            ' both boxes.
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
            If Val(txtpHMin.Text) = 0 Then
                txtpHMin.Visible = False
                txtpHMax.Visible = False
                lblpH.Visible = False
            Else
                txtpHMin.Visible = True
                txtpHMax.Visible = True
                lblpH.Visible = True
            End If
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
        cn.Close()
        cn.Dispose()
    End Sub

    ''' <summary>
    ''' Loads every METAL row into dgvMetal. It also adds each metal name to cboMetals, used by the
    ''' weight calculator, and to cboMetal, used for plating. Items are added rather than replaced,
    ''' so a second call lists each name twice.
    ''' </summary>
    Private Sub GetMetals()
        ' Bring up all the metals in the database
        Dim strSQLString As String

        strSQLString = "SELECT  " & _
            "ID,  " & _
            "METAL AS 'Metal',  " & _
            "SYMBOL AS 'Sym',  " & _
            "ATOMIC_WEIGHT AS 'Atomic Weight',  " & _
            "DENSITY as 'Density Kg/m³',  " & _
            "MELTING_POINT as 'Melting Point °C',  " & _
            "SPECIFIC_HEAT as 'Specific Heat J/Kg K',  " & _
            "ELECTRICAL_REST as 'Electrical Resist',  " & _
            "HEAT_CONDUCT as 'Heat Conductivity Wm/K',  " & _
            "NOTES  " & _
            "FROM  METAL  " & _
            "ORDER BY METAL"
        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim DA1 As New OleDbDataAdapter(strSQLString, cn)
        DA1.Fill(dt)
        ' The aliases in the SELECT become the grid's column headers, and the indexes 0 to 9 below
        ' follow the SELECT order. Adding or reordering a column shifts every index in the
        ' formatting block.
        dgvMetal.DataSource = dt      ' table to data grid view
        ' "[Water]" comes first and is not a METAL row; MetalSelected checks for this exact text
        ' and uses 1000 kg/m³ without a query.
        cboMetals.Items.Add("[Water]")

        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Item(1) is the METAL name column.
                cboMetals.Items.Add(dt.Rows(i).Item(1) & "")
                cboMetal.Items.Add(dt.Rows(i).Item(1) & "")
            Next i
        End If
        cn.Close()
        cn.Dispose()

        ' Starts the calculator on water, which matches the default Density of 1000 declared for
        ' the form.
        cboMetals.Text = "[Water]"

        ' ID and NOTES, columns 0 and 9, stay in the table but are hidden. The symbol is centred
        ' and the seven numeric columns are right aligned.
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
    ''' Sets the shared Density from the chosen metal's row, then recalculates so the weight figures
    ''' follow. If no row matches the text, Density and its label keep their old values, but
    ''' CalculateShape still runs.
    ''' </summary>
    Private Sub MetalSelected()
        ' A metal is selected. Bring the properties and details into text boxes in group box7
        If cboMetals.Text = "[Water]" Then
            ' With 1000 kg/m³, one litre (1,000,000 mm³) weighs 1 kg in CalculateShape.
            Density = 1000
            lblKgm3.Text = Density & " Kg/m³"
            CalculateShape()
            Exit Sub
        End If

        Dim strSQLString As String
        strSQLString = "SELECT  " & _
            "ID,  " & _
            "METAL,  " & _
            "SYMBOL,  " & _
            "ATOMIC_WEIGHT,  " & _
            "DENSITY,  " & _
            "MELTING_POINT,  " & _
            "SPECIFIC_HEAT,  " & _
            "ELECTRICAL_REST,  " & _
            "HEAT_CONDUCT,  " & _
            "NOTES  " & _
            "FROM  METAL  " & _
            "WHERE METAL=?"

        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim DA1 As New OleDbDataAdapter(strSQLString, cn)
        DA1.SelectCommand.Parameters.AddWithValue("?", cboMetals.Text)
        DA1.Fill(dt)
        If dt.Rows.Count > 0 Then
            ' Item(4) is DENSITY in kg/m³; it is narrowed to Single, the type CalculateShape
            ' multiplies by.
            Density = CSng(dt.Rows(0).Item(4))
            lblKgm3.Text = Density & " Kg/m³"
        End If
        cn.Close()
        cn.Dispose()

        CalculateShape()
    End Sub

    ''' <summary>
    ''' Loads every PHRASES row in ID order into dgvRiskPhrases. It then hides the ID column and
    ''' sizes the CODE, PHRASE_TYPE and STATEMENT columns.
    ''' </summary>
    Private Sub GetRisk()
        ' Get the phrases and staements uised in risk assessment
        Dim strSQLString As String

        strSQLString = "SELECT  " & _
            "ID,  " & _
            "CODE,  " & _
            "PHRASE_TYPE,  " & _
            "STATEMENT  " & _
            "FROM  PHRASES  " & _
            "ORDER BY ID"
        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim DA1 As New OleDbDataAdapter(strSQLString, cn)
        DA1.Fill(dt)
        dgvRiskPhrases.DataSource = dt
        cn.Close()
        cn.Dispose()

        dgvRiskPhrases.Columns(0).Visible = False
        dgvRiskPhrases.Columns(1).Width = 100
        dgvRiskPhrases.Columns(2).Width = 120
        dgvRiskPhrases.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvRiskPhrases.Columns(3).Width = 650
    End Sub

    ''' <summary>
    ''' Looks up the metal named in cboMetal and shows its atomic weight and density. It stores the
    ''' metal's ID in PlateMetalID, resets the plating inputs to defaults and lists that metal's
    ''' solutions. The solution list is cleared even when no metal matches, and it then stays empty.
    ''' </summary>
    Private Sub PlateMetalSelected()
        ' Get electroplating data regarding the selected metal
        cboSolutionType.Items.Clear()

        Dim strSQLString As String
        strSQLString = "SELECT  " & _
            "ID,  " & _
            "METAL,  " & _
            "SYMBOL,  " & _
            "ATOMIC_WEIGHT,  " & _
            "DENSITY  " & _
            "FROM  METAL  " & _
            "WHERE METAL=?"

        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim DA1 As New OleDbDataAdapter(strSQLString, cn)
        DA1.SelectCommand.Parameters.AddWithValue("?", cboMetal.Text)
        DA1.Fill(dt)
        If dt.Rows.Count > 0 Then
            ' "0.0####" keeps up to five decimals, so 63.546 stays 63.546 and 65 shows as 65.0.
            txtAtWt.Text = Format(dt.Rows(0).Item(3), "0.0####")
            txtDensity.Text = Format(dt.Rows(0).Item(4), "0.##")
            ' This must be set before GetPlatingSolutions, whose query text includes it, and
            ' before PlatingSolutionSelected, which binds it.
            PlateMetalID = CShort(dt.Rows(0).Item(0))
            txtCCE.Text = "100.0"   ' Set CCE and Valency to defaults. 
            txtValency.Text = "2"   ' May be altered in electroplating
            txtCDMindm.Text = "1.0"
            txtCDMaxdm.Text = "5.0"
            ' The trackbar counts current density in tenths of A/dm², so 10 to 50 spans 1.0 to 5.0
            ' and the value 30 matches the 3.0 in txtAdm. Maximum is raised before Minimum is
            ' lowered, so the range never inverts; Value is set last and falls inside it.
            tbrCD.Maximum = 50      '5.0 * 10
            tbrCD.Minimum = 10      '1.0 * 10
            tbrCD.Value = 30
            txtAdm.Text = "3.0"        ' Average ADM
            ' This runs only when the metal was found. GetPlatingSolutions either fills the list
            ' or repeats these defaults and tells the user.
            GetPlatingSolutions()
        End If
        cn.Close()
        cn.Dispose()
    End Sub

    ''' <summary>
    ''' Joins ELECTROPLATE to PLATING_SOLUTION on EP_ID for the metal in PlateMetalID and adds each
    ''' TYPE to cboSolutionType, which PlateMetalSelected has just cleared. The query has no
    ''' DISTINCT, so a TYPE held in two rows is listed twice. Both branches call Electroplate, so
    ''' the plating figures always match the inputs shown.
    ''' </summary>
    Private Sub GetPlatingSolutions()
        ' Get the number of distinct plating solutions for the selected metal
        ' If none exist show a message to that effect
        Dim strSQLString As String

        strSQLString = "SELECT  " & _
            "S.TYPE  " & _
            "FROM  ELECTROPLATE E, " & _
            " PLATING_SOLUTION S " & _
            " WHERE E.METAL_ID=" & PlateMetalID & " AND S.EP_ID=E.ID "

        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim DA1 As New OleDbDataAdapter(strSQLString, cn)
        DA1.Fill(dt)
        If dt.Rows.Count > 0 Then
            cboSolutionType.Enabled = True
            lblPlatingSol.Enabled = True
            lblSelectMetal.Text = "˅ Select an electroplating solution"

            For i As Integer = 0 To dt.Rows.Count - 1
                cboSolutionType.Items.Add(dt.Rows(i).Item(0) & "")
            Next i
            ' Electroplate runs with the defaults until a solution is picked;
            ' PlatingSolutionSelected then loads that solution's values and runs it again.
            Electroplate()
        Else
            lblSelectMetal.Text = ""
            txtCCE.Text = "100.0"   ' Set CCE and Valency to defaults. 
            txtValency.Text = "2"   ' May be altered in electroplating
            txtCDMindm.Text = "1.0"
            txtCDMaxdm.Text = "5.0"
            tbrCD.Maximum = 50      '5.0 * 10
            tbrCD.Minimum = 10      '1.0 * 10
            tbrCD.Value = 30
            txtAdm.Text = "3.0"     ' Average ADM
            Electroplate()
            ' Electroplate has already run with the defaults before the message box opens; the
            ' combo box and its label are disabled only after the box is closed.
            MsgBox("There is no plating solution data for this metal. Change valency and CCE where required.", MsgBoxStyle.Information, "Electroplating Data")
            cboSolutionType.Enabled = False
            lblPlatingSol.Enabled = False
        End If
        cn.Close()
        cn.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the chosen solution's current density range, efficiency (shown as CCE) and valency
    ''' into the plating inputs. It then centres the trackbar between the limits and reruns
    ''' Electroplate.
    ''' </summary>
    Private Sub PlatingSolutionSelected()
        ' Bring up data on the selected plating solution
        Dim strSQLString As String

        ' Rows are matched by TYPE and the chosen metal, and only the first row is used.
        strSQLString = "SELECT  " & _
            "MIN_CD,  " & _
            "MAX_CD,  " & _
            "EFFICIENCY,  " & _
            "E.VALENCY,  " & _
            "P.DEPOSITION  " & _
            "FROM  PLATING_SOLUTION P, " & _
            "ELECTROPLATE E  " & _
            "WHERE E.ID=P.EP_ID AND P.TYPE=? AND E.METAL_ID=?"

        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim DA1 As New OleDbDataAdapter(strSQLString, cn)
        ' The parameters must be added in placeholder order: TYPE first, then METAL_ID.
        DA1.SelectCommand.Parameters.AddWithValue("?", cboSolutionType.Text)
        DA1.SelectCommand.Parameters.AddWithValue("?", PlateMetalID)
        DA1.Fill(dt)
        If dt.Rows.Count > 0 Then
            lblSelectMetal.Text = ""
            ' Item indexes follow the SELECT: 0 MIN_CD, 1 MAX_CD, 2 EFFICIENCY, 3 VALENCY.
            ' DEPOSITION at index 4 is selected but not read here.
            txtCDMindm.Text = Format(dt.Rows(0).Item(0), "0.0#")
            txtCDMaxdm.Text = Format(dt.Rows(0).Item(1), "0.0#")
            txtCCE.Text = Format(dt.Rows(0).Item(2), "0.0#")
            ' Valency is shown with no decimals, so 2.0 reads as "2".
            txtValency.Text = Format(dt.Rows(0).Item(3), "0")
            ' Both limits are set before Value, so the new Value falls inside the range; a
            ' TrackBar rejects a Value outside Minimum..Maximum. Limits round to whole tenths, so
            ' 2.25 becomes 22. The texts are in the current culture, so CDbl reads them back.
            tbrCD.Minimum = CInt(CDbl(txtCDMindm.Text) * 10)
            tbrCD.Maximum = CInt(CDbl(txtCDMaxdm.Text) * 10)
            ' The bar works in tenths of A/dm², and CInt rounds halves to even. Limits 1.0 and 2.5
            ' become 10 and 25, so the midpoint 17.5 puts the bar on 18 (1.8), and txtAdm shows
            ' 1.8 too.
            tbrCD.Value = CInt(tbrCD.Maximum * 0.5 + tbrCD.Minimum * 0.5)
            ' txtAdm is derived from the bar's rounded Value rather than the exact midpoint, so
            ' the bar and the text always agree.
            txtAdm.Text = Format(tbrCD.Value * 0.1, "0.0#") ' Average, ADM
            Electroplate()
        End If
        cn.Close()
        cn.Dispose()
    End Sub

    ' ====== Plating shape  =======
    Private Sub CalculateShape()
        ' Val reads the leading number of the text and gives 0 for blank or non-numeric text, so
        ' "12mm" reads as 12 and an empty box counts as zero without an error.
        Dim X As Single = Val(txtX.Text)
        Dim Y As Single = Val(txtY.Text)
        Dim Z As Single = Val(txtZ.Text)
        Dim sqmm As Single = 0
        Dim cumm As Single = 0
        Dim multiplier As Single = 1.0F
        Dim fThisWeight As Single = 0

        ' Inches are turned into millimetres at 25.4 mm to the inch, so every formula below works
        ' in mm² and mm³. For example, X = 2 in becomes 50.8.
        If radInch.Checked = True Then
            multiplier = 25.4F
        Else
            multiplier = 1
        End If

        X *= multiplier
        Y *= multiplier
        Z *= multiplier

        ' A ShapeType with no Case here leaves area and volume at 0, and that disables the
        ' transfer button at the end.
        Select Case ShapeType

            Case "PLATE"
                ' A plate has no thickness here: only the face counts, doubled for both sides. For
                ' example, 100 × 50 mm on both sides gives 10,000 mm², and the volume, and so the
                ' weight, stays 0.
                If chkBothSides.Checked = True Then
                    sqmm = X * Y * 2    ' Plate sw x ht x 2 (both sides)
                    cumm = 0    ' Volume is negligible
                Else
                    sqmm = X * Y    ' Area is plate sw x ht
                    cumm = 0    ' Volume is negligible
                End If

            Case "CUBE"
                ' A box's surface is 2(XY + XZ + YZ). For example, 10 × 20 × 30 gives 2200 mm² and
                ' a volume of 6000 mm³.
                sqmm = X * Y * 2 + (X * Z * 2) + (Y * Z * 2) ' Area as 6 sides
                cumm = X * Y * Z    ' Volume = width x height x length

            ' 0.7854 is π/4, so 0.7854·d² is the area of a circle of diameter X; a 100 mm disc
            ' gives 7854 mm² per face. No volume is set, so a disc has no weight.
            Case "DISC"
                If chkBothSides.Checked = True Then
                    sqmm = CSng(0.7854 * (X * X) * 2)    ' Area of top and bottom 
                Else
                    sqmm = CSng(0.7854 * (X * X))    ' Area of top only
                End If

            Case "CYLINDER"
                If chkBothSides.Checked = True Then
                    ' The wall check compares the raw box values before the inch conversion; both
                    ' are in the same unit, so the test holds either way. Z is the wall and Y the
                    ' diameter.
                    If Val(txtZ.Text) * 2 > Val(txtY.Text) Then
                        MsgBox("Thickness of the wall must be half the diameter or less", MsgBoxStyle.Information, "Wall too thick!")
                        txtZ.Focus()
                        ' Leaving here writes nothing, so the result boxes and the transfer button
                        ' keep their previous state.
                        Exit Sub
                    Else
                        ' Sums the outer wall π·d·L, the two outer end discs and the inner wall
                        ' π·(d−2t)·L, then subtracts the two inner discs, so each end counts as a
                        ' ring. For example, L=100, d=20, t=2 gives 6283.2 + 628.3 + 5026.6 −
                        ' 402.1 ≈ 11,536 mm².
                        sqmm = CSng(3.1416 * Y * X + (0.7854 * (Y * Y) * 2) + (3.1416 * (Y - Z * 2) * X) - (0.7854 * ((Y - Z * 2) * (Y - Z * 2)) * 2))    ' Area of top & bottom, outer circumference & inner circumference of tube 
                        ' The volume is the solid cylinder minus the bore, π/4·(d² − (d−2t)²)·L;
                        ' with the numbers above, 0.7854 × 144 × 100 ≈ 11,310 mm³.
                        cumm = CSng((0.7854 * (Y * Y) * X) - (0.7854 * ((Y - Z * 2) * (Y - Z * 2)) * X))
                    End If
                Else
                    ' For a solid rod with d=20 and L=100, the side gives 6283.2 and both ends
                    ' 628.3, about 6911.5 mm² in total.
                    sqmm = CSng(3.1416 * Y * X + (0.7854 * (Y * Y) * 2))  ' Area of top & bottom & outer circumference
                    cumm = CSng(0.7854 * (Y * Y) * X)
                End If

            Case "SPHERE"
                ' π·d² is a sphere's surface, and the volume uses radius X/2 in 4/3·π·r³. A 10 mm
                ' ball gives 314.16 mm² and about 523.6 mm³.
                sqmm = CSng(3.1416 * (X * X))
                cumm = CSng((X * 0.5) * (X * 0.5) * (X * 0.5) * 4 / 3 * 3.141592653)

            ' Here X acts as the height and Y as the base diameter. The lateral area π·(d/2)·slant
            ' is written as π·d·slant/2.
            Case "CONE" ' Slant height = sqrt(h2 + (d/2)2)
                If chkBothSides.Checked = True Then
                    If Val(txtZ.Text) * 2 > Val(txtY.Text) Then
                        MsgBox("Thickness of the wall must be half the diameter or less", MsgBoxStyle.Information, "Wall too thick!")
                        txtZ.Focus()
                        Exit Sub
                    Else
                        ' For a hollow cone, the outer lateral area and the base disc are added to
                        ' an inner lateral area for diameter d−2t and height h−t, and the inner
                        ' base disc is subtracted.
                        sqmm = CSng((3.1416 * Y * Math.Sqrt(X * X + Y * Y / 4) / 2) + (0.7854 * (Y * Y)) + (3.1416 * (Y - Z * 2) * Math.Sqrt((X - Z) * (X - Z) + (Y - Z * 2) * (Y - Z * 2) / 4) / 2) - (0.7854 * ((Y - Z * 2) * (Y - Z * 2))))    ' Area of the inner and outer circumferences and the top 
                        cumm = CSng((0.7854 * (Y * Y) * X / 3) - (0.7854 * ((Y - Z * 2) * (Y - Z * 2)) * (X - Z) / 3))  ' Top surface area of cone is negligible
                    End If
                Else
                    ' For example, h=40 and d=60 give slant √(1600+900) = 50 and a lateral area of
                    ' 4712.4. Adding the base of 2827.4 gives ≈ 7539.8 mm², and the volume is
                    ' 2827.4 × 40 / 3 ≈ 37,699 mm³.
                    sqmm = CSng((3.1416 * Y * Math.Sqrt(X * X + Y * Y / 4) / 2) + (0.7854 * (Y * Y)))    ' Area of top & bottom & outer circumference
                    cumm = CSng(0.7854 * (Y * Y) * X / 3)    ' Volume is Area x 1/3 height
                End If
        End Select

        ' A quantity of zero, a negative number or unreadable text is replaced by 1 in the box
        ' before use, so the count never zeroes the totals.
        If Val(txtQty.Text) <= 0 Then txtQty.Text = "1"
        ' Area and volume scale with the count; 5 plates of 10,000 mm² give 50,000 mm².
        sqmm = CSng(sqmm * Val(txtQty.Text))
        cumm = CSng(cumm * Val(txtQty.Text))
        ' ========== Area calculations ========
        txtSqMm.Text = Format(sqmm, "0.0###")
        ' From mm², the factors are 0.01 to cm², 0.0001 to dm², 1/645.16 to in² and 1/92,903 to
        ' ft². For example, 50,000 mm² shows as 500.00 cm², 5.000 dm² and about 77.5 in².
        txtSqCm.Text = Format(sqmm * 0.01, "0.00##")
        txtSqDm.Text = Format(sqmm * 0.0001, "0.000#")
        txtSqIn.Text = Format(sqmm * 0.0015500031, "0.00##")
        txtSqFt.Text = Format(sqmm * 0.0000107639104, "0.00##")

        ' ======== Volume calculations ========
        txtCuMm.Text = Format(cumm, "0.0###")
        ' A litre is 1,000,000 mm³, hence the 0.000001 factor; the remaining factors convert mm³
        ' to cubic inches, cubic feet and UK and US gallons.
        txtCuCm.Text = Format(cumm * 0.001, "0.00##")
        txtLtr.Text = Format(cumm * 0.000001, "0.0###")
        txtCuIn.Text = Format(cumm * 0.0000610237441, "0.00##")
        txtCuFt.Text = Format(cumm * 0.0000000353146667, "0.00##")
        txtUkGal.Text = Format(cumm * 0.000000219969157, "0.00##")
        txtUSGal.Text = Format(cumm * 0.000000264172052, "0.00##")

        ' ========= Weight calculations =======
        fThisWeight = CSng(cumm * 0.000000001 * Density)
        txtGrams.Text = Format(fThisWeight * 1000, "0.0###")
        txtKg.Text = Format(fThisWeight, "0.00##")
        txtOz.Text = Format(fThisWeight * 35.27396195, "0.00##")
        txtLbs.Text = Format(fThisWeight * 2.2046226218, "0.00##")

        ' Each result box is greyed and disabled when its formatted text reads as zero, and yellow
        ' and enabled otherwise. The test uses the rounded text, so 0.00004 ft², shown as
        ' "0.0000", counts as zero.
        Dim bkColour As Color = Color.LightGray
        Dim bkColourYellow As Color = Color.Yellow

        txtSqMm.BackColor = bkColour
        If Val(txtSqMm.Text) = 0 Then
            txtSqMm.Enabled = False
            txtSqMm.BackColor = bkColour
        Else
            txtSqMm.Enabled = True
            txtSqMm.BackColor = bkColourYellow
        End If

        If Val(txtSqCm.Text) = 0 Then
            txtSqCm.Enabled = False
            txtSqCm.BackColor = bkColour
        Else
            txtSqCm.Enabled = True
            txtSqCm.BackColor = bkColourYellow
        End If

        If Val(txtSqDm.Text) = 0 Then
            txtSqDm.Enabled = False
            txtSqDm.BackColor = bkColour
        Else
            txtSqDm.Enabled = True
            txtSqDm.BackColor = bkColourYellow
        End If

        If Val(txtSqIn.Text) = 0 Then
            txtSqIn.Enabled = False
            txtSqIn.BackColor = bkColour
        Else
            txtSqIn.Enabled = True
            txtSqIn.BackColor = bkColourYellow
        End If

        If Val(txtSqFt.Text) = 0 Then
            txtSqFt.Enabled = False
            txtSqFt.BackColor = bkColour
        Else
            txtSqFt.Enabled = True
            txtSqFt.BackColor = bkColourYellow
        End If


        If Val(txtCuMm.Text) = 0 Then
            txtCuMm.Enabled = False
            txtCuMm.BackColor = bkColour
        Else
            txtCuMm.Enabled = True
            txtCuMm.BackColor = bkColourYellow
        End If

        If Val(txtCuCm.Text) = 0 Then
            txtCuCm.Enabled = False
            txtCuCm.BackColor = bkColour
        Else
            txtCuCm.Enabled = True
            txtCuCm.BackColor = bkColourYellow
        End If

        If Val(txtLtr.Text) = 0 Then
            txtLtr.Enabled = False
            txtLtr.BackColor = bkColour
        Else
            txtLtr.Enabled = True
            txtLtr.BackColor = bkColourYellow
        End If

        If Val(txtCuIn.Text) = 0 Then
            txtCuIn.Enabled = False
            txtCuIn.BackColor = bkColour
        Else
            txtCuIn.Enabled = True
            txtCuIn.BackColor = bkColourYellow
        End If

        If Val(txtCuFt.Text) = 0 Then
            txtCuFt.Enabled = False
            txtCuFt.BackColor = bkColour
        Else
            txtCuFt.Enabled = True
            txtCuFt.BackColor = bkColourYellow
        End If

        If Val(txtUkGal.Text) = 0 Then
            txtUkGal.Enabled = False
            txtUkGal.BackColor = bkColour
        Else
            txtUkGal.Enabled = True
            txtUkGal.BackColor = bkColourYellow
        End If

        If Val(txtUSGal.Text) = 0 Then
            txtUSGal.Enabled = False
            txtUSGal.BackColor = bkColour
        Else
            txtUSGal.Enabled = True
            txtUSGal.BackColor = bkColourYellow
        End If

        If Val(txtGrams.Text) = 0 Then
            txtGrams.Enabled = False
            txtGrams.BackColor = bkColour
        Else
            txtGrams.Enabled = True
            txtGrams.BackColor = bkColourYellow
        End If

        If Val(txtKg.Text) = 0 Then
            txtKg.Enabled = False
            txtKg.BackColor = bkColour
        Else
            txtKg.Enabled = True
            txtKg.BackColor = bkColourYellow
        End If

        If Val(txtOz.Text) = 0 Then
            txtOz.Enabled = False
            txtOz.BackColor = bkColour
        Else
            txtOz.Enabled = True
            txtOz.BackColor = bkColourYellow
        End If

        If Val(txtLbs.Text) = 0 Then
            txtLbs.Enabled = False
            txtLbs.BackColor = bkColour
        Else
            txtLbs.Enabled = True
            txtLbs.BackColor = bkColourYellow
        End If

        ' The button follows the unrounded total area rather than the box texts, so any positive
        ' area enables it.
        If sqmm > 0 Then btnTransferResult.Enabled = True Else btnTransferResult.Enabled = False
    End Sub

    ''' <summary>
    ''' Every change to a dimension box, one keystroke at a time, recomputes all results.
    ''' </summary>
    Private Sub txtX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtX.TextChanged
        CalculateShape()
    End Sub

    Private Sub txtY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtY.TextChanged
        CalculateShape()
    End Sub

    Private Sub txtZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZ.TextChanged
        CalculateShape()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so switching away from inches also
    ''' recalculates.
    ''' </summary>
    Private Sub radInch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radInch.CheckedChanged
        CalculateShape()
    End Sub

    ''' <summary>
    ''' Picking a metal or "[Water]" resets Density and recalculates the weights.
    ''' </summary>
    Private Sub cboMetals_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMetals.SelectedValueChanged
        MetalSelected()
    End Sub

    ''' <summary>
    ''' GreyShapes shows every grey picture and hides every coloured one; each shape handler then
    ''' swaps its own pair, sets ShapeType and arranges the dimension boxes before recalculating.
    ''' </summary>
    Private Sub picPlate0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPlate0.Click
        GreyShapes()
        picPlate0.Visible = False
        picPlate.Visible = True
        ShapeType = "PLATE"

        lblX.Text = "Length"
        lblY.Text = "Width"
        lblZ.Text = "Height"
        lblX.Visible = True
        lblY.Visible = True
        lblZ.Visible = False
        txtX.Visible = True
        txtY.Visible = True
        txtZ.Visible = False
        chkBothSides.Visible = True
        ' For a plate the check box means both sides and starts checked, so by default the area
        ' counts two faces.
        chkBothSides.Checked = True
        chkBothSides.Text = "Both sides"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType

    End Sub

    Private Sub picCube0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCube0.Click
        GreyShapes()
        picCube0.Visible = False
        picCube.Visible = True
        ShapeType = "CUBE"

        lblX.Text = "Length"
        lblY.Text = "Width"
        lblZ.Text = "Height"
        lblX.Visible = True
        lblY.Visible = True
        lblZ.Visible = True
        txtX.Visible = True
        txtY.Visible = True
        txtZ.Visible = True
        ' The box formula already covers all six faces, so the check box is hidden and cleared.
        chkBothSides.Visible = False
        chkBothSides.Checked = False
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType

    End Sub

    Private Sub picCylinder0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCylinder0.Click
        GreyShapes()
        picCylinder0.Visible = False
        picCylinder.Visible = True
        ShapeType = "CYLINDER"

        lblX.Text = "Length"
        lblY.Text = "Diameter"
        lblZ.Text = "Wall thickness"
        ' For a cylinder the same check box is relabelled as a hollow tube and starts unchecked,
        ' so the solid-rod formula applies.
        chkBothSides.Text = "Hollow tube"
        chkBothSides.Visible = True
        chkBothSides.Checked = False
        lblX.Visible = True
        lblY.Visible = True
        lblZ.Visible = False
        txtX.Visible = True
        txtY.Visible = True
        txtZ.Visible = False
        ' ShapeType is already set, so this change fires txtZ_TextChanged and runs CalculateShape
        ' for the cylinder before the explicit call below.
        txtZ.Text = "0"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType

    End Sub

    Private Sub picDisc0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDisc0.Click
        GreyShapes()
        picDisc0.Visible = False
        picDisc.Visible = True
        ShapeType = "DISC"

        lblX.Text = "Diameter"
        lblY.Text = ""
        lblZ.Text = ""
        chkBothSides.Text = "Both sides"
        chkBothSides.Visible = True
        chkBothSides.Checked = True
        lblX.Visible = True
        lblY.Visible = False
        lblZ.Visible = False
        txtX.Visible = True
        txtY.Visible = False
        txtZ.Visible = False
        ' The disc and sphere formulas read only X; zeroing Y and Z fires their TextChanged
        ' handlers, and each one recalculates.
        txtZ.Text = "0"
        txtY.Text = "0"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub

    Private Sub picSphere0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSphere0.Click
        GreyShapes()
        picSphere0.Visible = False
        picSphere.Visible = True
        ShapeType = "SPHERE"

        lblX.Text = "Diameter"
        lblY.Text = ""
        lblZ.Text = ""
        chkBothSides.Text = ""
        chkBothSides.Visible = False
        chkBothSides.Checked = False
        lblX.Visible = True
        lblY.Visible = False
        lblZ.Visible = False
        txtX.Visible = True
        txtY.Visible = False
        txtZ.Visible = False
        ' As with the disc, this clears the unused Y and Z, and each change triggers a
        ' recalculation.
        txtZ.Text = "0"
        txtY.Text = "0"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub

End Class
