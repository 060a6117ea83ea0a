' Works out the surface area, volume and mass of a chosen solid from three dimension boxes, then
' shows each result in several units. Clicking a shape picture sets the form-level ShapeType
' string and relabels the inputs. From then on, every change to a dimension, the quantity, the
' unit choice or the option check box reruns CalculateShape, which also uses the form's Density
' value for mass. The area can be sent to the plating panel, where Electroplate turns area,
' thickness and metal data into deposit weight, ampere-hours, current and plating time. Mouse
' moves over the periodic panel are turned into grid cells, and each cell change triggers a lookup
' in the ELEMENTS table.
Imports System.Data.OleDb


Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All sizes are worked in millimetres, so area is in mm² and volume in mm³. Per shape the
    ''' boxes mean: plate is l by w; cube is l, w, h; disc and sphere use l as diameter; cylinder is
    ''' l long with diameter w and wall h; cone is l high with diameter w and wall h. Val turns
    ''' blank or non-numeric text into 0 and stops at the first bad character, so "12abc" gives 12.
    ''' </summary>
    Private Sub CalculateShape()
        Dim l As Single = Val(txtX.Text)
        Dim w As Single = Val(txtY.Text)
        Dim h As Single = Val(txtZ.Text)
        Dim s As Single = 0
        Dim v As Single = 0
        Dim i As Single = 1
        Dim m As Single = 0
        ' Inch entries are scaled to millimetres before any formula runs, e.g. 2 in becomes 50.8
        ' mm.
        If radInch.Checked = True Then
            i = 25.4
        Else
            i = 1
        End If
        l = l * i
        w = w * i
        h = h * i

        ' If ShapeType matches none of the cases, s and v stay 0, every result box greys out and
        ' the transfer button is disabled.
        Select Case ShapeType
            Case Is = "PLATE"
                ' A plate has no volume, so its mass is always 0. For example, 100 × 50 mm on both
                ' sides gives 10000 mm².
                If chkBothSides.Checked Then
                    s = l * w * 2
                    v = 0
                Else
                    s = l * w
                    v = 0
                End If
            Case Is = "CUBE"
                ' All six faces are counted. For 10 × 20 × 30 this gives 2 × (200 + 600 + 300) =
                ' 2200 mm² and 6000 mm³.
                s = l * w * 2 + l * h * 2 + w * h * 2
                v = l * w * h
            ' 0.7854 stands for π/4, so this is the area of a circle from its diameter: d = 10
            ' gives 78.54 mm², or 157.08 mm² for both sides. v is left at 0.
            Case Is = "DISC"
                If chkBothSides.Checked Then
                    s = 0.7854 * (l * l) * 2
                Else
                    s = 0.7854 * (l * l)
                End If
            Case Is = "CYLINDER"
                If chkBothSides.Checked = True Then
                    ' The check uses the raw box values before inch scaling. Both are in the same
                    ' unit, so the ratio still holds. Leaving here keeps the result boxes showing
                    ' the previous values.
                    If Val(txtZ.Text) * 2 > Val(txtY.Text) Then
                        MsgBox("Thickness of the wall must be half the diameter or less", vbInformation, "Wall too thick!")
                        txtZ.Focus()
                        Exit Sub
                    Else
                        ' A hollow tube counts the outer side, the inner side π(d − 2t)L, and two
                        ' end rings (the outer discs less the inner discs). For d = 20, t = 2, L =
                        ' 100: 6283.2 + 628.32 + 5026.56 − 402.12 ≈ 11535.96 mm², and volume 31416
                        ' − 20106.24 = 11309.76 mm³. With t = 0 the inside equals the outside, so
                        ' the area is twice the side and the volume is 0.
                        s = (3.1416 * w * l) + (0.7854 * (w * w) * 2) + (3.1416 * (w - (h * 2)) * l) - (0.7854 * ((w - (h * 2)) * (w - (h * 2))) * 2)
                        v = (0.7854 * (w * w) * l) - (0.7854 * ((w - (h * 2)) * (w - (h * 2))) * l)
                    End If
                Else
                    ' A solid cylinder is its side plus two end discs. d = 20 and L = 100 gives
                    ' 6911.52 mm² and 31416 mm³.
                    s = (3.1416 * w * l) + (0.7854 * (w * w) * 2)
                    v = 0.7854 * (w * w) * l
                End If
            Case Is = "SPHERE"
                ' The sphere area is πd², so d = 10 gives 314.16 mm². The volume is 4/3·π·r³,
                ' which comes to about 523.6 mm³.
                s = 3.1416 * (l * l)
                v = (l * 0.5) * (l * 0.5) * (l * 0.5) * 4 / 3 * 3.141592653
            Case Is = "CONE"
                If chkBothSides.Checked = True Then
                    If Val(txtZ.Text) * 2 > Val(txtY.Text) Then
                        MsgBox("Thickness of the wall must be half the diameter or less", vbInformation, "Wall too thick!")
                        txtZ.Focus()
                        Exit Sub
                    Else
                        ' Open cone: the inner cone has diameter w − 2h and height l − h. Its side
                        ' is added and its base disc is taken off the outer base. Each side is π × d
                        ' × the slant height √(height² + (d/2)²), halved.
                        s = ((3.1416 * w * Math.Sqrt(l * l + w * w / 4)) / 2) + (0.7854 * (w * w)) + ((3.1416 * (w - (h * 2)) * Math.Sqrt((l - h) * (l - h) + (w - (h * 2)) * (w - (h * 2)) / 4)) / 2) - (0.7854 * ((w - (h * 2)) * (w - (h * 2))))
                        ' The volume is the outer cone less the inner cone, each being one third
                        ' of base area times height.
                        v = ((0.7854 * (w * w) * l) / 3) - (0.7854 * ((w - (h * 2)) * (w - (h * 2))) * (l - (h)) / 3)
                    End If
                Else
                    ' A closed cone is its side, π·r·slant, plus the base disc. For height 40 and
                    ' d = 60 the slant is √(1600 + 900) = 50, so the area is 4712.4 + 2827.44 =
                    ' 7539.84 mm² and the volume is 37699.2 mm³.
                    s = ((3.1416 * w * Math.Sqrt(l * l + w * w / 4)) / 2) + (0.7854 * (w * w))
                    v = 0.7854 * (w * w) * l / 3
                End If
        End Select

        ' Writing "1" into the quantity box fires txtQty_TextChanged. CalculateShape then runs
        ' once more inside this call, and afterwards this call carries on with a quantity of 1.
        If Val(txtQty.Text) <= 0 Then txtQty.Text = "1"
        s = s * Val(txtQty.Text)
        v = v * Val(txtQty.Text)
        ' Area conversions work from mm²: 10000 mm² shows as 100 cm², 1 dm², 15.5 in² and about
        ' 0.1076 ft².
        txtSqMm.Text = Format(s, "0.0###")
        txtSqCm.Text = Format(s * 0.01, "0.00##")
        txtSqDm.Text = Format(s * 0.0001, "0.000#")
        txtSqIn.Text = Format(s * 0.0015500031, "0.00##")
        txtSqFt.Text = Format(s * 0.0000107639104, "0.00##")
        ' Volume conversions work from mm³: 1000000 mm³ is 1000 cm³, 1 litre and about 61.02 in³.
        txtCuMm.Text = Format(v, "0.0###")
        txtCuCm.Text = Format(v * 0.001, "0.00##")
        txtLtr.Text = Format(v * 0.000001, "0.0###")
        txtCuIn.Text = Format(v * 0.0000610237441, "0.00##")
        txtCuFt.Text = Format(v * 0.0000000353146667, "0.00##")
        txtUkGal.Text = Format(v * 0.000000219969157, "0.00##")
        txtUSGal.Text = Format(v * 0.000000264172052, "0.00##")
        ' The factor 1e-9 turns mm³ into m³, and m is then shown as kilograms. For that to hold,
        ' Density must be in kg per m³. For example, 1 litre at 7850 gives 7.85 kg.
        m = v * 0.000000001 * Density
        txtGrams.Text = Format(m * 1000, "0.0###")
        txtKg.Text = Format(m, "0.00##")
        txtOz.Text = Format(m * 35.27396195, "0.00##")
        txtLbs.Text = Format(m * 2.2046226218, "0.00##")

        ' Each result box is greyed and disabled when its formatted text reads as zero, and shown
        ' yellow when it does not. Because the test reads the formatted text, tiny values also
        ' count as zero: 50 mm² shows "0.00" ft² and greys that box.
        Dim _DisabledColor, _EnabledColor As System.Drawing.Color
        _DisabledColor = System.Drawing.Color.LightGray
        _EnabledColor = System.Drawing.Color.Yellow

        txtSqMm.BackColor = _DisabledColor
        If Val(txtSqMm.Text) = 0 Then
            txtSqMm.Enabled = False
            txtSqMm.BackColor = _DisabledColor
        Else
            txtSqMm.Enabled = True
            txtSqMm.BackColor = _EnabledColor
        End If
        If Val(txtSqCm.Text) = 0 Then
            txtSqCm.Enabled = False
            txtSqCm.BackColor = _DisabledColor
        Else
            txtSqCm.Enabled = True
            txtSqCm.BackColor = _EnabledColor
        End If
        If Val(txtSqDm.Text) = 0 Then
            txtSqDm.Enabled = False
            txtSqDm.BackColor = _DisabledColor
        Else
            txtSqDm.Enabled = True
            txtSqDm.BackColor = _EnabledColor
        End If
        If Val(txtSqIn.Text) = 0 Then
            txtSqIn.Enabled = False
            txtSqIn.BackColor = _DisabledColor
        Else
            txtSqIn.Enabled = True
            txtSqIn.BackColor = _EnabledColor
        End If
        If Val(txtSqFt.Text) = 0 Then
            txtSqFt.Enabled = False
            txtSqFt.BackColor = _DisabledColor
        Else
            txtSqFt.Enabled = True
            txtSqFt.BackColor = _EnabledColor
        End If
        If Val(txtCuMm.Text) = 0 Then
            txtCuMm.Enabled = False
            txtCuMm.BackColor = _DisabledColor
        Else
            txtCuMm.Enabled = True
            txtCuMm.BackColor = _EnabledColor
        End If
        If Val(txtCuCm.Text) = 0 Then
            txtCuCm.Enabled = False
            txtCuCm.BackColor = _DisabledColor
        Else
            txtCuCm.Enabled = True
            txtCuCm.BackColor = _EnabledColor
        End If
        If Val(txtLtr.Text) = 0 Then
            txtLtr.Enabled = False
            txtLtr.BackColor = _DisabledColor
        Else
            txtLtr.Enabled = True
            txtLtr.BackColor = _EnabledColor
        End If
        If Val(txtCuIn.Text) = 0 Then
            txtCuIn.Enabled = False
            txtCuIn.BackColor = _DisabledColor
        Else
            txtCuIn.Enabled = True
            txtCuIn.BackColor = _EnabledColor
        End If
        If Val(txtCuFt.Text) = 0 Then
            txtCuFt.Enabled = False
            txtCuFt.BackColor = _DisabledColor
        Else
            txtCuFt.Enabled = True
            txtCuFt.BackColor = _EnabledColor
        End If
        If Val(txtUkGal.Text) = 0 Then
            txtUkGal.Enabled = False
            txtUkGal.BackColor = _DisabledColor
        Else
            txtUkGal.Enabled = True
            txtUkGal.BackColor = _EnabledColor
        End If
        If Val(txtUSGal.Text) = 0 Then
            txtUSGal.Enabled = False
            txtUSGal.BackColor = _DisabledColor
        Else
            txtUSGal.Enabled = True
            txtUSGal.BackColor = _EnabledColor
        End If
        If Val(txtGrams.Text) = 0 Then
            txtGrams.Enabled = False
            txtGrams.BackColor = _DisabledColor
        Else
            txtGrams.Enabled = True
            txtGrams.BackColor = _EnabledColor
        End If
        If Val(txtKg.Text) = 0 Then
            txtKg.Enabled = False
            txtKg.BackColor = _DisabledColor
        Else
            txtKg.Enabled = True
            txtKg.BackColor = _EnabledColor
        End If
        If Val(txtOz.Text) = 0 Then
            txtOz.Enabled = False
            txtOz.BackColor = _DisabledColor
        Else
            txtOz.Enabled = True
            txtOz.BackColor = _EnabledColor
        End If
        If Val(txtLbs.Text) = 0 Then
            txtLbs.Enabled = False
            txtLbs.BackColor = _DisabledColor
        Else
            txtLbs.Enabled = True
            txtLbs.BackColor = _EnabledColor
        End If
        ' Transfer needs a positive total area.
        If s > 0 Then
            btnTransferResult.Enabled = True
        Else
            btnTransferResult.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke in a dimension box recalculates right away.
    ''' </summary>
    Private Sub txtX_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtX.TextChanged
        CalculateShape()
    End Sub

    Private Sub txtY_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtY.TextChanged
        CalculateShape()
    End Sub

    Private Sub txtZ_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZ.TextChanged
        CalculateShape()
    End Sub

    Private Sub radInch_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radInch.CheckedChanged
        CalculateShape()
    End Sub

    Private Sub cboMetals_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cboMetals.SelectedValueChanged
        MetalSelected()
    End Sub

    ''' <summary>
    ''' A plate uses only length and width, so the third box is hidden. Its old text is not cleared,
    ''' but the plate formula ignores h.
    ''' </summary>
    Private Sub picPlate0_Click(sender As System.Object, e As System.EventArgs) Handles picPlate0.Click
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
        chkBothSides.Checked = True
        chkBothSides.Text = "Both sides"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub

    ''' <summary>
    ''' The cube shows all three boxes. Its formula never reads the check box, so the box is hidden
    ''' and cleared.
    ''' </summary>
    Private Sub picCube0_Click(sender As System.Object, e As System.EventArgs) Handles picCube0.Click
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
        chkBothSides.Visible = False
        chkBothSides.Checked = False
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub

    ''' <summary>
    ''' The cylinder starts as a solid with its wall box hidden. ShapeType is set before txtZ is
    ''' written, so the TextChanged recalculation already uses the cylinder case.
    ''' </summary>
    Private Sub picCylinder0_Click(sender As System.Object, e As System.EventArgs) Handles picCylinder0.Click
        GreyShapes()
        picCylinder0.Visible = False
        picCylinder.Visible = True
        ShapeType = "CYLINDER"
        lblX.Text = "Length"
        lblY.Text = "Diameter"
        lblZ.Text = "Wall thickness"
        chkBothSides.Text = "Hollow tube"
        chkBothSides.Visible = True
        chkBothSides.Checked = False
        lblX.Visible = True
        lblY.Visible = True
        lblZ.Visible = False
        txtX.Visible = True
        txtY.Visible = True
        txtZ.Visible = False
        txtZ.Text = "0"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub

    ''' <summary>
    ''' The disc needs only a diameter, so the width and thickness boxes are zeroed and hidden.
    ''' </summary>
    Private Sub picDisc0_Click(sender As System.Object, e As System.EventArgs) Handles picDisc0.Click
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
        txtZ.Text = "0"
        txtY.Text = "0"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub

    Private Sub picSphere0_Click(sender As System.Object, e As System.EventArgs) Handles picSphere0.Click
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
        txtZ.Text = "0"
        txtY.Text = "0"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub

    ''' <summary>
    ''' For a cone the first box is the height and the second is the diameter, which is not the
    ''' cylinder's order.
    ''' </summary>
    Private Sub picCone0_Click(sender As System.Object, e As System.EventArgs) Handles picCone0.Click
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
        txtZ.Text = "0"
        txtY.Text = "0"
        lblClickAShape.Visible = False
        CalculateShape()
        lblShape.Text = ShapeType
    End Sub


    ''' <summary>
    ''' For cylinder and cone, the check box switches between solid and hollow or open forms.
    ''' Checking it shows the wall box. Unchecking it resets the wall to 0 and hides it. The other
    ''' shapes only recalculate.
    ''' </summary>
    Private Sub chkBothSides_Click(sender As System.Object, e As System.EventArgs) Handles chkBothSides.Click
        Select Case ShapeType
            Case Is = "CYLINDER"
                If chkBothSides.Checked Then
                    txtZ.Visible = True
                    lblZ.Visible = True
                Else
                    txtZ.Text = "0"
                    txtZ.Visible = False
                    lblZ.Visible = False
                End If
            Case Is = "CUBE"

            Case Is = "CONE"
                If chkBothSides.Checked Then
                    txtZ.Visible = True
                    lblZ.Visible = True
                Else
                    txtZ.Text = "0"
                    txtZ.Visible = False
                    lblZ.Visible = False
                End If
            Case Is = "SPHERE"

        End Select
        CalculateShape()
    End Sub

    Private Sub cboSolution_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cboSolution.SelectedValueChanged
        SolutionSelected()
    End Sub

    ''' <summary>
    ''' Each panel picture calls HidePanels and then shows only its own panel.
    ''' </summary>
    Private Sub picPanArea_Click(sender As System.Object, e As System.EventArgs) Handles picPanArea.Click
        HidePanels()
        panArea.Visible = True
        lblMoreData.Visible = False
    End Sub

    Private Sub picPanMetal_Click(sender As System.Object, e As System.EventArgs) Handles picPanMetal.Click
        HidePanels()
        panMetals.Visible = True
        lblMoreData.Visible = False
    End Sub

    Private Sub picPanSol_Click(sender As System.Object, e As System.EventArgs) Handles picPanSol.Click
        HidePanels()
        lblMoreData.Visible = True
        panSolutionMakeUp.Visible = True
    End Sub

    ''' <summary>
    ''' The panel is split into an 18 × 10 grid of cells. A 720-pixel-wide panel has 40-pixel cells,
    ''' so X = 130 falls in column 3. Lookups fire only when a cell index text actually changes, so
    ''' moving within one cell does not query again.
    ''' </summary>
    Private Sub panPeriodic_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles panPeriodic.MouseMove
        Dim CellWidth As Single = panPeriodic.Width / 18
        Dim CellHeight As Single = panPeriodic.Height / 10
        txtX1.Text = Int(e.X / CellWidth)
        txtY1.Text = Int(e.Y / CellHeight)
    End Sub

    ''' <summary>
    ''' Fetches the element stored at grid cell (txtX1, txtY1). OleDb binds ? placeholders by
    ''' position, not by name, so X must be added before Y. The results are read by column index in
    ''' SELECT order, so reordering the select list changes what each label shows.
    ''' </summary>
    Private Sub GetPeroidicElement()
        Dim sql As String = "SELECT " & " ID" _
                            & ",  ELEMENT AS 'Element'" _
                            & ",  ATOMIC_NO AS 'At No'" _
                            & ",  SYMBOL AS 'Sym'" _
                            & ",  GROUP_NO AS 'Group'" _
                            & ",  PERIOD_NO AS 'Period'" _
                            & ",  ATOMIC_MASS AS 'Mass'" _
                            & ",  MELT_POINT AS 'Melt'" _
                            & ",  BOIL_POINT AS 'Boil'" _
                            & ",  STATE AS 'State'" _
                            & ",  DENSITY_GML AS 'g/ml'" _
                            & ",  CRYSTAL AS 'Crystal'" _
                            & ",  CAS_NO AS 'CAS'" _
                            & ",  MGKG_CRUST AS 'In Crust'" _
                            & ",  MGL_SEA AS 'mg/l in sea'" _
                            & ",  IN_HUMAN AS 'Human'" _
                            & ",  SOURCE AS 'Source'" _
                            & ",  COLOUR AS 'Colour'" _
                            & ",  CHARACTERISTICS AS 'Characteristics'" _
                            & ",  STRUCTURE AS 'Structure'" _
                            & ",  MAIN_USES AS 'Uses'" _
                            & ",  AIR_REACT AS 'Reaction in air'" _
                            & ",  H2O_REACT AS 'Reaction in water'" _
                            & ",  HCL_REACT AS 'Reaction in HCl'" _
                            & ",  HNO3_REACT AS 'Reaction in HNO3'" _
                            & ",  NAOH_REACT AS 'Reaction in NaOH'" _
                            & ",  HYDRIDE AS 'Hydride'" _
                            & ",  OXIDE AS 'Oxide'" _
                            & ",  CHLORIDE AS 'Chloride'" _
                            & ",  DISCOVERED AS 'Year'" _
                            & ",  COST AS 'Value'   " _
                            & " FROM " _
                            & " ELEMENTS " _
                            & " WHERE X=? AND Y=?"
        Dim da As New OleDb.OleDbDataAdapter
        Dim dt As New DataTable
        Dim cnn As New OleDbConnection
        cnn.ConnectionString = dbcs
        cnn.Open()
        da = New OleDbDataAdapter(sql, cnn)
        da.SelectCommand.Parameters.AddWithValue("@X", Val(txtX1.Text))
        da.SelectCommand.Parameters.AddWithValue("@Y", Val(txtY1.Text))
        da.Fill(dt)
        ' An empty grid cell has no row, so the labels are cleared and the cursor goes back to
        ' default.
        If dt.Rows.Count > 0 Then
            lblHoverOver.Visible = False
            lblElement.Text = UCase(dt.Rows(0).Item(1) + "")
            Dim data As String = ""
            data = "Atomic No.: " & dt.Rows(0).Item(2) & vbNewLine
            data = data & "Symbol: " & dt.Rows(0).Item(3) & vbNewLine
            data = data & "Group No.: " & dt.Rows(0).Item(4) & vbNewLine
            data = data & "Period No.: " & dt.Rows(0).Item(5) & vbNewLine
            data = data & "Atomic Mass: " & dt.Rows(0).Item(6) & vbNewLine
            ' Index 10 is the g/ml density column, which sits out of order in the select list.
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
        cnn.Close()
        cnn.Dispose()
    End Sub

    Private Sub txtX1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtX1.TextChanged
        GetPeroidicElement()
    End Sub

    Private Sub txtY1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtY1.TextChanged
        GetPeroidicElement()
    End Sub

    Private Sub picPeriodic_Click(sender As System.Object, e As System.EventArgs) Handles picPeriodic.Click
        HidePanels()
        panPeriodic.Visible = True
        lblMoreData.Visible = False
    End Sub

    Private Sub picElements_Click(sender As System.Object, e As System.EventArgs) Handles picElements.Click
        HidePanels()
        panElements.Visible = True
        lblMoreData.Visible = False
    End Sub

    Private Sub picPlating_Click(sender As System.Object, e As System.EventArgs) Handles picPlating.Click
        HidePanels()
        panPlating.Visible = True
        lblMoreData.Visible = False
    End Sub

    Private Sub cboMetal_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboMetal.SelectedIndexChanged
        PlateMetalSelected()
    End Sub

    Private Sub cboSolutionType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboSolutionType.SelectedIndexChanged
        PlatingSolutionSelected()
    End Sub

    Private Sub txtQty_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtQty.TextChanged
        CalculateShape()
    End Sub

    ''' <summary>
    ''' Only the text is copied. The KeyUp converters do not fire for these assignments, so both
    ''' boxes keep the area panel's own values.
    ''' </summary>
    Private Sub btnTransferResult_Click(sender As System.Object, e As System.EventArgs) Handles btnTransferResult.Click
        txtSAdm.Text = txtSqDm.Text
        txtSAft.Text = txtSqFt.Text
        HidePanels()
        panPlating.Visible = True
    End Sub

    ''' <summary>
    ''' Does nothing until both the area and the thickness are positive. The deposit weight is area
    ''' × thickness × txtDensity × 1e-5. For area 1, thickness 10 and density 8.9 this gives
    ''' 0.00089, which is below 0.1, so it is shown ×1000 with the "mg" label.
    ''' </summary>
    Private Sub Electroplate()
        If Val(txtSAdm.Text) <= 0 Then Exit Sub
        If Val(txtThM.Text) <= 0 Then Exit Sub
        Dim amp As Single
        Dim DWg As Single = Val(txtSAdm.Text) * Val(txtThM.Text) * Val(txtDensity.Text) * 0.00001
        Dim DWgInt As Integer = 1
        If DWg < 0.1 Then
            DWgInt = 1000
            lblDWg.Text = "mg"
        Else
            DWgInt = 1
            lblDWg.Text = "g"
        End If
        ' This is Faraday's law: the charge is weight × valency × the Faraday constant ÷ atomic
        ' weight. For 1 g, valency 2 and atomic weight 63.55, that is about 3036.5 C.
        Dim chrg As Single = 96485.336
        amp = DWg * Val(txtValency.Text) * chrg / (Val(txtAtWt.Text))
        ' The charge is divided by the current efficiency fraction, so a CCE of 50 doubles it.
        amp = amp * (100 / Val(txtCCE.Text))
        ' Dividing by 3.6 turns coulombs into mAh. Int truncates to whole mAh and ÷1000 gives Ah,
        ' so 3036.5 C becomes 843 mAh, shown as 0.843 Ah. Any result under 1 mAh shows 0.
        amp = amp / 3.6
        amp = Int(amp)
        amp = amp / 1000
        txtAh.Text = Format(amp, "0.0####")
        ' The display scaling is applied only after the ampere-hours use the unscaled weight.
        DWg = DWg * DWgInt
        txtDepositWt.Text = Format(DWg, "0.0#####")
        ' The required current is the area times the current density.
        txtReqA.Text = Format(Val(txtSAdm.Text) * Val(txtAdm.Text), "0.0###")

        Try
            ' The time is read back from the formatted boxes. For 0.843 Ah at 2 A that is 25.29
            ' minutes, shown as "0:25:17". A zero current gives infinity or NaN, TimeSpan rejects
            ' it, and the catch shows zeros.
            Dim span As System.TimeSpan = System.TimeSpan.FromMinutes((Val(txtAh.Text) * 60) / Val(txtReqA.Text))
            txtPlateTime.Text = String.Format("{0}:{1:00}:{2:00}", Int(span.TotalHours), span.Minutes, span.Seconds)
        Catch ex As Exception
            txtPlateTime.Text = "0:00:00"
        End Try
    End Sub

    Private Sub btnElectroplate_Click(sender As System.Object, e As System.EventArgs)
        Electroplate()
    End Sub

    Private Sub picConversion_Click(sender As System.Object, e As System.EventArgs) Handles picConversion.Click
        HidePanels()
        panConvert.Visible = True
        lblMoreData.Visible = True
    End Sub

    Private Sub picPanArea_MouseEnter(sender As System.Object, e As System.EventArgs) Handles picPanArea.MouseEnter
        HideLabels()
        lblSA.Visible = True
    End Sub

    Private Sub picPanMetal_MouseEnter(sender As System.Object, e As System.EventArgs) Handles picPanMetal.MouseEnter
        HideLabels()
        lblMet.Visible = True
    End Sub

    Private Sub picPanSol_MouseEnter(sender As System.Object, e As System.EventArgs) Handles picPanSol.MouseEnter
        HideLabels()
        lblProChem.Visible = True
    End Sub

    Private Sub picPeriodic_MouseEnter(sender As System.Object, e As System.EventArgs) Handles picPeriodic.MouseEnter
        HideLabels()
        lblPerTab.Visible = True
    End Sub

    Private Sub picElements_MouseEnter(sender As System.Object, e As System.EventArgs) Handles picElements.MouseEnter
        HideLabels()
        lblEleProp.Visible = True
    End Sub

    Private Sub picPlating_MouseEnter(sender As System.Object, e As System.EventArgs) Handles picPlating.MouseEnter
        HideLabels()
        lblPlatDep.Visible = True
    End Sub

    Private Sub picConversion_MouseEnter(sender As System.Object, e As System.EventArgs) Handles picConversion.MouseEnter
        HideLabels()
        lblConv.Visible = True
    End Sub

    Private Sub picConversion_MouseLeave(sender As System.Object, e As System.EventArgs) Handles picConversion.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPlating_MouseLeave(sender As System.Object, e As System.EventArgs) Handles picPlating.MouseLeave
        HideLabels()
    End Sub

    Private Sub picElements_MouseLeave(sender As System.Object, e As System.EventArgs) Handles picElements.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPeriodic_MouseLeave(sender As System.Object, e As System.EventArgs) Handles picPeriodic.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPanSol_MouseLeave(sender As System.Object, e As System.EventArgs) Handles picPanSol.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPanMetal_MouseLeave(sender As System.Object, e As System.EventArgs) Handles picPanMetal.MouseLeave
        HideLabels()
    End Sub

    Private Sub picPanArea_MouseLeave(sender As System.Object, e As System.EventArgs) Handles picPanArea.MouseLeave
        HideLabels()
    End Sub

    ''' <summary>
    ''' Converts dm² to ft²: 10 dm² gives 1.08. Because KeyUp fires only on typing, writing the
    ''' other box does not echo back into this one.
    ''' </summary>
    Private Sub txtSAdm_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSAdm.KeyUp
        If Val(txtSAdm.Text) > 0 Then
            txtSAft.Text = Format(Val(txtSAdm.Text) * 0.1076426, "0.0#")
        Else
            txtSAft.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Converts ft² back to dm²: 1 ft² gives 9.29.
    ''' </summary>
    Private Sub txtSAft_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSAft.KeyUp
        If Val(txtSAft.Text) > 0 Then
            txtSAdm.Text = Format(Val(txtSAft.Text) * 9.29, "0.0#")
        Else
            txtSAdm.Text = "0.0"
        End If
    End Sub

    ''' <summary>
    ''' Converts the thickness to inches at 0.00004 per unit, so 25 gives 0.001. The result is
    ''' written without formatting.
    ''' </summary>
    Private Sub txtThM_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtThM.KeyUp
        If Val(txtThM.Text) > 0 Then
            txtThIn.Text = Val(txtThM.Text) * 0.00004
        Else
            txtThIn.Text = "0.0"
        End If
    End Sub

    ''' <summary>
    ''' Any change to the thickness, including one written by txtThIn_KeyUp, reruns Electroplate.
    ''' Area typed through txtSAdm_KeyUp does not.
    ''' </summary>
    Private Sub txtThM_TextChanged(sender As Object, e As System.EventArgs) Handles txtThM.TextChanged
        Electroplate()
    End Sub

    ''' <summary>
    ''' 0.001 in gives 25.4 in the thickness box, and that change triggers a recalculation.
    ''' </summary>
    Private Sub txtThIn_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtThIn.KeyUp
        If Val(txtThIn.Text) > 0 Then
            txtThM.Text = Format(Val(txtThIn.Text) * 25400, "0.0#")
        Else
            txtThM.Text = "0.0"
        End If
    End Sub

End Class
