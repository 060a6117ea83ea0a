''' <summary>
''' Gives each test a window that is already open and has declined registration, through the
''' WindowTests set-up. Each test opens a screen by raising a control's protected On... method, as a
''' user's click or keystroke would. It then sets inputs and checks the text the form derives. The
''' search tests run a query, pick rows by the section column (cell 1) and text column (cell 4), and
''' click cell 2. They then check which panel the form switches to and what it loads.
''' </summary>
<TestFixture>
Public Class ScreenTests
    Inherits WindowTests

    <Test>
    Public Sub HeatingCalculatorGivesVolumeHeatLossAndPower()
        Raise(form.picHeating, "OnClick")
        form.txtTL.Text = "1000"
        form.txtTW.Text = "500"
        form.txtTH.Text = "800"
        form.txtTLevel.Text = "100"
        form.cboTType.SelectedItem = "Metal - Single Skin, no lid"
        form.txtADegC.Text = "20"
        ' Setting Text raises no key events, so KeyUp is raised by hand to stand in for typing.
        Raise(form.txtADegC, "OnKeyUp", New KeyEventArgs(Keys.D0))
        form.txtRTC.Text = "60"
        Raise(form.txtRTC, "OnKeyUp", New KeyEventArgs(Keys.D0))
        form.tbrTime.Value = 60
        ' Setting a TrackBar's Value raises ValueChanged but not Scroll, so Scroll is raised
        ' explicitly.
        Raise(form.tbrTime, "OnScroll")
        ' The expected 140.0 equals the 60 entered, converted from Celsius to Fahrenheit (60 × 9 /
        ' 5 + 32).
        Assert.AreEqual({"350.0", "140.0", "1:00:00"}, {form.txtTLtr.Text, form.txtRTF.Text, form.txtHeatingTime.Text})
        Assert.AreEqual({"1.364", "16.33", "17.7", "17.7", "1.569"}, {form.txtTHL.Text, form.txtKWh.Text, form.txtAKWh.Text, form.txtKW.Text, form.txtRkW.Text})

        ' Only SelectedItem changes here, and no event is raised by hand, so the heat loss must
        ' update from the combo box's own selection event.
        form.cboTType.SelectedItem = "Plastic - Insulated, with insulated lid"
        Assert.AreEqual("0.8184", form.txtTHL.Text)

        form.radTIn.Checked = True
        ' Val turns the text into a Double, and the delta of 100 lets this large value pass
        ' despite rounding in its last digits.
        Assert.AreEqual(5735472, Val(form.txtTLtr.Text), 100)
    End Sub

    <Test>
    Public Sub ChemicalAnalysisShowsAMethodAndPrintsIt()
        Raise(form.picChemicalAnalysis, "OnClick")
        form.cboAnaProcess.SelectedItem = "Electroplating - Copper"
        Assert.AreEqual({"Acid Copper Sulphate", "Copper Cyanide (Rochelle)"}, form.cboAnaSolution.Items)
        form.cboAnaSolution.SelectedItem = "Acid Copper Sulphate"
        Assert.AreEqual(2, form.dgvMethods.Rows.Count)
        ' Makes the second method row's cell in column 3 current and raises CellClick on it.
        ClickCell(form.dgvMethods.Rows(1).Cells(3))
        StringAssert.Contains("Sulphuric acid (g/l) = titre (ml) x 9.808", form.txtMethodInstruction.Text)

        ' The printout is expected to land as a new PDF under $HOME/PDF; listing the files
        ' beforehand separates it from earlier ones.
        Dim pdfs As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        IO.Directory.CreateDirectory(pdfs)
        Dim before = IO.Directory.GetFiles(pdfs)
        form.btnCAPrint.PerformClick()
        ' Waits up to 60 seconds for a new file; Single then fails if more than one appeared.
        Wait(Function() IO.Directory.GetFiles(pdfs).Except(before).Any(), 60)
        Dim pdf As String = IO.Directory.GetFiles(pdfs).Except(before).Single()
        ' Gives the writer a second to finish the file before it is read.
        Threading.Thread.Sleep(1000)
        ' pdftotext with "-" as its output writes the extracted text to standard output, which is
        ' read here.
        Dim text = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.RedirectStandardOutput = True, .UseShellExecute = False}).StandardOutput.ReadToEnd()
        StringAssert.Contains("titre (ml) x 9.808", text)
        StringAssert.Contains("from red to yellow.", text)
    End Sub

    <Test>
    Public Sub MetalFinishingShowsASubjectsParagraph()
        Raise(form.picMetalFinishing, "OnClick")
        form.cboCategory.SelectedItem = "Electroplating"
        Assert.AreEqual({"Copper Plating", "Nickel Plating"}, form.cboProcess.Items)
        form.cboProcess.SelectedItem = "Nickel Plating"
        Assert.AreEqual({"Bright nickel", "Pitting"}, form.dgvSubject.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
        ClickCell(form.dgvSubject.Rows(1).Cells(1))
        StringAssert.StartsWith("Pits in nickel", form.txtSubjectData.Text)
    End Sub

    <Test>
    Public Sub SearchListsEachSectionAndOpensTheClickedRecord()
        form.SearchToolStripMenuItem.PerformClick()
        Assert.IsTrue(form.panSearch.Visible)
        form.txtSearch.Text = "nickel"
        form.btnSearch.PerformClick()
        ' Distinct keeps first-seen order, so the assertion also checks the order in which the
        ' sections appear.
        Dim sections = form.dgvSearch.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString()).Distinct()
        Assert.AreEqual({"Chemical Analysis Methods", "Process Chemistry", "Metal Finishing Data"}, sections)
        StringAssert.EndsWith("found " & form.dgvSearch.Rows.Count & " results!", form.lblSearchResult.Text)

        Dim pitting = form.dgvSearch.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(4).Value.ToString() = "Pitting")
        ClickCell(pitting.Cells(2))
        Assert.IsTrue(form.panMetalFinishing.Visible)
        Assert.IsFalse(form.panSearch.Visible)
        StringAssert.StartsWith("Pits in nickel", form.txtSubjectData.Text)
    End Sub

    <Test>
    Public Sub SearchOpensASolutionAndAnAnalysisMethod()
        form.SearchToolStripMenuItem.PerformClick()
        form.txtSearch.Text = "watts"
        form.btnSearch.PerformClick()
        ' Finds the first result row whose section matches and whose text starts with the given
        ' prefix.
        Dim row = Function(section As String, text As String) form.dgvSearch.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString() = section AndAlso r.Cells(4).Value.ToString().StartsWith(text))
        Dim solution = row("Process Chemistry", "Check pH")
        ClickCell(solution.Cells(2))
        Assert.IsTrue(form.panSolutionMakeUp.Visible)
        StringAssert.StartsWith("Nickel sulphate hexahydrate", form.txtMakeUp.Text)

        ' Search is not pressed again here, so the earlier "watts" rows must still be in the grid
        ' when the search panel reopens.
        form.SearchToolStripMenuItem.PerformClick()
        Dim method = row("Chemical Analysis Methods", "Boric acid")
        ClickCell(method.Cells(2))
        Assert.IsTrue(form.panChemicalAnalysis.Visible)
        StringAssert.Contains("Boric acid (g/l) = titre (ml) x 1.237", form.txtMethodInstruction.Text)
    End Sub

    <Test>
    Public Sub SearchSaysWhenNothingMatchesAndNeedsASection()
        form.SearchToolStripMenuItem.PerformClick()
        form.txtSearch.Text = "zzzz"
        ' With no match, a message box captioned "Search" appears and is dismissed with OK.
        Assert.AreEqual("Search", Answer(Sub() form.btnSearch.PerformClick()))
        Assert.AreEqual("Search for 'zzzz' found no results!", form.lblSearchResult.Text)
        form.chkChemicalAnalysis.Checked = False
        form.chkProcessChemistry.Checked = False
        Assert.IsTrue(form.btnSearch.Enabled)
        form.chkMetalFinishing.Checked = False
        ' The button stays enabled while any section is checked and turns off only when all three
        ' are cleared.
        Assert.IsFalse(form.btnSearch.Enabled)
        Assert.IsFalse(form.txtSearch.Enabled)
    End Sub

    <Test>
    Public Sub MenusAndButtonsOpenTheirPanels()
        form.AboutToolStripMenuItem.PerformClick()
        Assert.IsTrue(form.panAbout.Visible)
        form.ShowLabelsToolStripMenuItem.PerformClick()
        Assert.IsTrue(form.lblSA.Visible AndAlso form.lblRisk.Visible AndAlso form.lblHeating.Visible)
        Assert.AreEqual("Data Library", Answer(Sub() Raise(form.lblMoreData, "OnClick")))
        For Each search In {form.btnCASearch, form.btnMFSearch, form.btnPCSearch}
            ' Switching to the area panel first means the search panel can only be shown by this
            ' button's click; the button's name labels any failure.
            Raise(form.picPanArea, "OnClick")
            Raise(search, "OnClick")
            Assert.IsTrue(form.panSearch.Visible, search.Name)
        Next
    End Sub
End Class
