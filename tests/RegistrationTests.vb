''' <summary>
''' Checks the start-up registration flow against a fresh temporary folder that stands in for the
''' program's local folder. Each test creates the folder before it runs and deletes it afterwards.
''' The first test answers the start-up prompt and fills the registration panel. It then checks that
''' bad entries are marked and write no file, while good ones write SE.System.dll and mark the
''' window registered. The second test writes that file before start-up and checks that no prompt
''' appears.
''' </summary>
<TestFixture>
Public Class RegistrationTests
    Private folder As String

    <SetUp>
    Public Sub MakeFolder()
        ' A random name means SE.System.dll is always absent at the start of each test.
        folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
    End Sub

    <TearDown>
    Public Sub RemoveFolder()
        IO.Directory.Delete(folder, True)
    End Sub

    <Test>
    Public Sub UnregisteredStartAsksAndAValidEntryRegisters()
        Dim form As New frmSurfaceEngine
        SetField(form, "dbcs", "Data Source=" & IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "Surface.Engine.dll"))
        SetField(form, "LocalPath", folder & IO.Path.DirectorySeparatorChar)
        form.Show()
        ' Answer returns the caption of the box that appears while the unregistered timer is still
        ' running, and clicks "Yes" on it.
        Assert.AreEqual("Surface Engine Registration", Answer(Sub() Wait(Function() Not form.tmrUnregistered.Enabled), "Yes"))
        Assert.AreEqual("Surface Engine [Unregistered]", form.Text)
        Assert.IsTrue(form.panRegister.Visible)

        form.txtName.Text = ""
        form.txtEmail.Text = "nobody"
        form.txtCompany.Text = "Plating Ltd"
        Assert.AreEqual("Registration Error", Answer(Sub() form.btnRegister.PerformClick()))
        Assert.AreEqual({Drawing.Color.Pink, Drawing.Color.Pink, Drawing.Color.Yellow}, {form.txtName.BackColor, form.txtEmail.BackColor, form.txtCompany.BackColor})
        Assert.IsFalse(IO.File.Exists(IO.Path.Combine(folder, "SE.System.dll")))

        form.txtName.Text = "A Plater"
        form.txtEmail.Text = "plater@example.com"
        Assert.AreEqual("Registration Complete", Answer(Sub() form.btnRegister.PerformClick()))
        ' The expected file holds an "SE_REG: " line followed by name, email and company, in that
        ' order.
        Dim lines = IO.File.ReadAllLines(IO.Path.Combine(folder, "SE.System.dll"))
        StringAssert.StartsWith("SE_REG: ", lines(0))
        Assert.AreEqual({"A Plater", "plater@example.com", "Plating Ltd"}, lines.Skip(1).Take(3))
        Assert.AreEqual("Registered", form.RegisterToolStripMenuItem.Text)
        Assert.IsFalse(form.RegisterToolStripMenuItem.Enabled)
        Assert.AreEqual("Surface Engine", form.Text)
        form.Dispose()
    End Sub

    <Test>
    Public Sub StartWithTheRegistrationFileAsksNothing()
        IO.File.WriteAllLines(IO.Path.Combine(folder, "SE.System.dll"), {"SE_REG: " & Now, "A Plater", "plater@example.com", "Plating Ltd", ""})
        Dim form = Open(folder:=folder)
        ' Pumps messages for one second with no exit condition, so any late prompt would be
        ' caught; Nothing means no box appeared.
        Assert.IsNull(Answer(Sub() Wait(Function() False, 1)))
        Assert.AreEqual("Surface Engine", form.Text)
        Assert.AreEqual("Registered", form.RegisterToolStripMenuItem.Text)
        form.Dispose()
    End Sub
End Class
