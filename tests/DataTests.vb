<TestFixture>
Public Class DataTests
    Inherits WindowTests

    <Test>
    Public Sub MetalPropertiesListsTheMetalsInRowsTallEnoughForTheirFont()
        Raise(form.picPanMetal, "OnClick")
        Assert.IsTrue(form.panMetals.Visible)
        Assert.Contains("Copper", form.dgvMetal.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).FormattedValue).ToList())
        Assert.Greater(form.dgvMetal.Rows.Count, 8)
        Assert.GreaterOrEqual(form.dgvMetal.Rows(0).Height, form.dgvMetal.DefaultCellStyle.Font.Height + 4)
    End Sub

    <Test>
    Public Sub SurfaceAreaGivesAreaVolumeAndWeightAndRefusesAWallTooThick()
        Raise(form.picPanArea, "OnClick")
        Raise(form.picCube0, "OnClick")
        form.cboMetals.SelectedItem = "Copper"
        form.txtX.Text = "10"
        form.txtY.Text = "20"
        form.txtZ.Text = "5"
        ' The cube's six faces make 2 × (10×20 + 20×5 + 10×5) = 700 and its volume is 1000 mm³, or
        ' 1 cm³. That gives copper's 8.96 g.
        Assert.AreEqual("700.0", form.txtSqMm.Text)
        Assert.AreEqual("1000.0", form.txtCuMm.Text)
        Assert.AreEqual("8.96", form.txtGrams.Text)

        Raise(form.picCylinder0, "OnClick")
        Raise(form.chkBothSides, "OnClick")
        form.txtX.Text = "100"
        form.txtY.Text = "10"
        form.txtZ.Text = "2"
        Dim tube As String = form.txtSqMm.Text
        ' A 6 wall on a tube of diameter 10 meets in the middle (2 × 6 > 10). The form refuses it,
        ' and the area must stay that of the previous 2 wall.
        Assert.AreEqual("Wall too thick!", Answer(Sub() form.txtZ.Text = "6"))
        Assert.AreEqual(tube, form.txtSqMm.Text)

        ' A cone's side is half of π × diameter × the slant height, not the vertical height.
        Raise(form.picCone0, "OnClick")
        form.txtZ.Text = "2"
        form.txtX.Text = "10"
        form.txtY.Text = "20"
        ' With height 10 and diameter 20, the slant is √(10² + 10²) ≈ 14.142. The side is π × 20 ×
        ' 14.142 / 2 ≈ 444.29, and the base π × 10² ≈ 314.16 brings the total to 758.4493. Using
        ' the vertical height would give a smaller value.
        Assert.AreEqual("758.4493", form.txtSqMm.Text)
        Raise(form.chkBothSides, "OnClick")
        Assert.AreEqual("841.7321", form.txtSqMm.Text)
    End Sub

    <Test>
    Public Sub ProcessChemistryShowsASolutionAndHidesFieldsWithNoData()
        Raise(form.picPanSol, "OnClick")
        form.cboSolution.SelectedItem = "Watts Nickel"
        StringAssert.Contains("Boric acid", form.txtMakeUp.Text)
        ' Watts Nickel has a pH range, so its fields show. Acid Copper Sulphate below has none,
        ' and its pH text box and label must hide while current density stays visible.
        Assert.AreEqual("3.5", form.txtpHMin.Text)
        Assert.IsTrue(form.txtpHMin.Visible)
        form.cboSolution.SelectedItem = "Acid Copper Sulphate"
        Assert.AreEqual("98.0", form.txtEff.Text)
        Assert.IsFalse(form.txtpHMin.Visible)
        Assert.IsFalse(form.lblpH.Visible)
        Assert.IsTrue(form.txtCDMin.Visible)
    End Sub

    <Test>
    Public Sub PlatingCalculatorFollowsTheMetalAndItsSolution()
        Raise(form.picPlating, "OnClick")
        form.cboMetal.SelectedItem = "Copper"
        ' The order of the items is not fixed, so both lists are sorted before they are compared.
        Assert.AreEqual({"Acid Copper Sulphate", "Copper Cyanide (Rochelle)"}, form.cboSolutionType.Items.Cast(Of String).OrderBy(Function(s) s))
        form.cboSolutionType.SelectedItem = "Copper Cyanide (Rochelle)"
        Assert.AreEqual({"1.0", "3.0", "50.0", "1"}, {form.txtCDMindm.Text, form.txtCDMaxdm.Text, form.txtCCE.Text, form.txtValency.Text})
        Assert.AreEqual("2.0", form.txtAdm.Text)
        form.txtSAdm.Text = "1"
        form.txtThM.Text = "10"
        ' 1 dm² is 100 cm², and 10 µm is 0.001 cm, so the deposit is 0.1 cm³ × 8.96 = 0.896 g.
        Assert.AreEqual("0.896", form.txtDepositWt.Text)
        Assert.AreEqual("0.755", form.txtAh.Text)
        ' 0.755 Ah at 2.0 A takes about 0.3775 h, which is 22 min 39 s.
        Assert.AreEqual("0:22:39", form.txtPlateTime.Text)

        ' A decimal comma in the limits, and a type name that another metal's solution shares.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Under de-DE the decimal separator is a comma, so the limits are parsed as the culture
        ' reads them. The Finally restores the culture so that later tests parse as before.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            form.cboMetal.SelectedItem = "Silver"
            form.cboSolutionType.SelectedItem = "Silver Cyanide"
            Assert.AreEqual({5, 15}, {form.tbrCD.Minimum, form.tbrCD.Maximum})
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Dim data As String = IO.Path.GetTempFileName()
        ' The text of this file is the database SQL. The appended UPDATE gives IDs 1 and 8 the
        ' same TYPE, so one solution name now belongs to two metals.
        IO.File.WriteAllText(data, IO.File.ReadAllText(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "Surface.Engine.dll")) & "UPDATE PLATING_SOLUTION SET TYPE = 'Acid Sulphate' WHERE ID IN (1, 8);")
        ' A new path is not in the stub's cache, so the next query loads the altered database
        ' instead of the shared one.
        SetField(form, "dbcs", "Data Source=" & data)
        form.cboMetal.SelectedItem = "Tin"
        form.cboSolutionType.SelectedItem = "Acid Sulphate"
        ' These values belong to Tin's row, so the lookup must filter on the metal as well as the
        ' type name.
        Assert.AreEqual({"3.0", "95.0"}, {form.txtCDMaxdm.Text, form.txtCCE.Text})
        IO.File.Delete(data)
    End Sub

    <Test>
    Public Sub PlatingCalculatorSaysWhenAMetalHasNoSolutionData()
        Raise(form.picPlating, "OnClick")
        ' Aluminium has no plating solution. The form shows a message with this title, disables
        ' the type list and falls back to 100 % efficiency with valency 2.
        Assert.AreEqual("Electroplating Data", Answer(Sub() form.cboMetal.SelectedItem = "Aluminium"))
        Assert.IsFalse(form.cboSolutionType.Enabled)
        Assert.AreEqual({"100.0", "2"}, {form.txtCCE.Text, form.txtValency.Text})
    End Sub

    <Test>
    Public Sub ElementsListTheClickedElementsCompoundsAndResetListsAll()
        Raise(form.picElements, "OnClick")
        Dim copper = form.dgvElements.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString() = "Copper")
        ClickCell(copper.Cells(1))
        Assert.AreEqual({"Copper(I) cyanide", "Copper(II) chloride dihydrate", "Copper(II) sulphate pentahydrate"}, form.dgvCompounds.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
        ' Reset drops the element filter, so the compounds of every element return.
        form.btnResetElements.PerformClick()
        Assert.Greater(form.dgvCompounds.Rows.Count, 10)
    End Sub

    <Test>
    Public Sub PeriodicTableShowsTheElementUnderThePointerAndClearsOnAnEmptyCell()
        Raise(form.picPeriodic, "OnClick")
        Dim cellWidth = form.panPeriodic.Width / 18, cellHeight = form.panPeriodic.Height / 10
        ' The panel is an 18 × 10 grid. Column 10, row 3 (counting from 0), taken at the cell's
        ' centre, is copper, while column 5 of row 0 is an empty cell that clears the label.
        Raise(form.panPeriodic, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, CInt(10.5 * cellWidth), CInt(3.5 * cellHeight), 0))
        Assert.AreEqual("COPPER", form.lblElement.Text)
        StringAssert.Contains("Symbol: Cu", form.lblElementData1.Text)
        Raise(form.panPeriodic, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, CInt(5.5 * cellWidth), CInt(0.5 * cellHeight), 0))
        Assert.AreEqual("", form.lblElement.Text)
    End Sub

    <Test>
    Public Sub UnitConversionFiltersByClassAndConverts()
        Raise(form.picConversion, "OnClick")
        Dim all As Integer = form.lstConvert.Items.Count
        form.cboClass.SelectedItem = "Temperature"
        Assert.Less(form.lstConvert.Items.Count, all)
        Assert.Contains("Celsius to Fahrenheit", form.lstConvert.Items)
        form.lstConvert.SelectedItem = "Fahrenheit to Celsius"
        form.txtConvert.Text = "212"
        ' 212 °F is 100 °C. Switching the direction then has to give back 212.
        Assert.AreEqual("100.0", form.txtResult.Text)
        Assert.AreEqual(" Celsius", form.lblConvT.Text)
        form.lstConvert.SelectedItem = "Celsius to Fahrenheit"
        form.txtConvert.Text = "100"
        Assert.AreEqual("212.0", form.txtResult.Text)
    End Sub

    <Test>
    Public Sub RiskPhrasesListThePhrases()
        Raise(form.picRisk, "OnClick")
        Assert.IsTrue(form.panRisk.Visible)
        Assert.Contains("Causes burns", form.dgvRiskPhrases.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(3).Value).ToList())
    End Sub
End Class
