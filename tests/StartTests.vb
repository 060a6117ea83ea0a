''' <summary>
''' Builds the main window the way the application's own start-up does, by invoking the protected
''' OnCreateMainForm of WindowsFormsApplicationBase through reflection and reading back MainForm. It
''' then loads the window as the other fixtures do. The test checks the idle state: three top menus,
''' no visible top-level panel and no visible hover label. Clicking the area icon shows its panel at
''' a position that scales with the form's auto-scale dimensions.
''' </summary>
<TestFixture>
Public Class StartTests
    <Test>
    Public Sub StartMakesTheWindowAndAnIconShowsItsPanel()
        Dim app As New Global.SurfaceEngine.My.MyApplication
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form = DirectCast(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), frmSurfaceEngine)
        Open(form)
        Assert.AreEqual({"File", "Data", "Help"}, form.mnsFileMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Assert.IsEmpty(form.Controls.OfType(Of Panel).Where(Function(p) p.Visible).Select(Function(p) p.Name))
        Dim hoverLabels = {form.lblSA, form.lblMet, form.lblProChem, form.lblChemAnalysis, form.lblMetalFinishing, form.lblPlatDep, form.lblEleProp, form.lblPerTab, form.lblConv, form.lblRisk, form.lblHeating}
        Assert.IsEmpty(hoverLabels.Where(Function(l) l.Visible).Select(Function(l) l.Name))
        Raise(form.picPanArea, "OnClick")
        Assert.IsTrue(form.panArea.Visible)
        ' The expected point divides the current auto-scale width and height by 6 and 13; for
        ' example, at 12 × 26 the panel sits at (258, 70).
        Assert.AreEqual(New Drawing.Point(CInt(129 * form.CurrentAutoScaleDimensions.Width / 6), CInt(35 * form.CurrentAutoScaleDimensions.Height / 13)), form.panArea.Location)
        form.Dispose()
    End Sub
End Class
