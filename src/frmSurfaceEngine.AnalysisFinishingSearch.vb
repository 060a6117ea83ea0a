' Drives the form's chemical-analysis, metal-finishing and search panels, plus a heating-time
' slider and a tank-type box on the solution make-up panel, all reading an OLE DB database through
' the shared connection string dbcs. The analysis and finishing panels work as cascades: loading
' the top combo box fills the next one, that selection fills a grid, and a clicked grid row fills
' a text box. Each query step opens and disposes its own connection. Search uppercases the typed
' text into the shared SearchString field, runs a substring query on each checked table and
' appends source-tagged rows to dgvSearch, whose tag GetSearchData reads to open the matching
' panel.
Imports System.Data.OleDb
Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown by each handler that opens the analysis, finishing or search panel, and by
    ''' btnSearch_Click, but not by the Enter-key search path.
    ''' </summary>
    Friend WithEvents lblMoreData As System.Windows.Forms.Label

#Region " Solution Make Up "

    ''' <summary>
    ''' The slider value is read as whole minutes, so seconds are always 00; for example 135 gives
    ''' 2:15:00. TimeSpan.Hours excludes whole days, so the text is a full duration only below 1440
    ''' minutes (1500 shows 1:00:00).
    ''' </summary>
    Private Sub tbrTime_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbrTime.Scroll
        Try
            Dim Time As TimeSpan = TimeSpan.FromMinutes(tbrTime.Value)
            txtHeatingTime.Text = String.Format("{0}:{1:00}:{2:00}", Time.Hours, Time.Minutes, Time.Seconds)
        Catch ex As Exception
            ' Any exception from the conversion or formatting shows zero time instead, and
            ' CalculateVolume still runs after either branch.
            txtHeatingTime.Text = "0:00:00"
        End Try
        Call CalculateVolume()
    End Sub
    ' Mono raises no TextChanged when a drop-down list's selection changes; Windows does.
    Private Sub cboTType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTType.TextChanged, cboTType.SelectedIndexChanged
        ' On Windows both handled events fire for one selection, so CalculateTankHeatLossBTU can
        ' run twice per change and must give the same result on a repeat call.
        Call CalculateTankHeatLossBTU()
    End Sub
#End Region
#Region " Chemical Analysis "
    Private Sub picChemicalAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChemicalAnalysis.Click
        ' HidePanels runs before this panel is made visible, so the panel shown here ends up as
        ' the one left visible.
        Call HidePanels()
        panChemicalAnalysis.Visible = True
        lblMoreData.Visible = True
    End Sub
    Private Sub picChemicalAnalysis_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChemicalAnalysis.MouseEnter
        lblChemAnalysis.Visible = True
    End Sub
    Private Sub picChemicalAnalysis_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChemicalAnalysis.MouseLeave
        lblChemAnalysis.Visible = False
    End Sub
    ''' <summary>
    ''' Entry point of the analysis cascade: it fills the process list, selects "[All]" and then
    ''' hands on to GetProcessSolutions, which in turn calls GetMethods.
    ''' </summary>
    Private Sub GetProcessTypes()
        'All process types list are getting displayed in cboAnaProcess list...
        Dim sql As String = "SELECT  DISTINCT(PROCESS)  FROM  CHEMICAL_ANALYSIS  ORDER BY PROCESS"
        Dim CA_DataAdapter As New OleDbDataAdapter
        Dim CA_DataTable As New DataTable
        Dim CA_Connection As New OleDbConnection
        CA_Connection.ConnectionString = dbcs
        CA_Connection.Open()
        CA_DataAdapter = New OleDbDataAdapter(sql, CA_Connection)
        CA_DataAdapter.Fill(CA_DataTable)
        ' "[All]" is added and selected only when the table returns at least one process. With an
        ' empty table the combo box stays blank, and GetProcessSolutions treats blank the same as
        ' "[All]".
        If CA_DataTable.Rows.Count > 0 Then
            cboAnaProcess.Items.Add("[All]")
            For i As Integer = 0 To (CA_DataTable.Rows.Count - 1)
                ' Appending an empty string makes the value added to the list a string.
                cboAnaProcess.Items.Add(CA_DataTable.Rows(i).Item(0) + "")
            Next
            cboAnaProcess.Text = "[All]"
        End If
        CA_Connection.Close()
        CA_Connection.Dispose()
        Call GetProcessSolutions()
    End Sub
    ''' <summary>
    ''' Clears the solution list, method grid and instruction text first, so a process change never
    ''' leaves rows from the previous process on screen.
    ''' </summary>
    Private Sub GetProcessSolutions()
        cboAnaSolution.Items.Clear()
        dgvMethods.DataSource = Nothing
        txtMethodInstruction.Text = ""

        'According to the target process selected at cboAnaProcess by using a where condition the solutions to be displayed in cboAnaSolution...
        Dim WhereClause As String = " "
        ' "[All]" or an empty selection drops the WHERE clause, so every solution in the table is
        ' listed. Any other process adds one ? placeholder, which the single parameter below
        ' fills.
        If cboAnaProcess.Text = "[All]" Or cboAnaProcess.Text = "" Then
            WhereClause = ""
        Else
            WhereClause = " WHERE PROCESS=? "
        End If
        Dim sql As String = "SELECT  DISTINCT(SOLUTION)  FROM  CHEMICAL_ANALYSIS " & WhereClause & " ORDER BY SOLUTION"
        Dim SC_DataAdapter As New OleDbDataAdapter
        Dim SC_DataTable As New DataTable
        Dim SC_Connection As New OleDbConnection
        SC_Connection.ConnectionString = dbcs
        SC_Connection.Open()
        SC_DataAdapter = New OleDbDataAdapter(sql, SC_Connection)
        ' The parameter is added only when the placeholder exists; OLE DB matches ? by position,
        ' so the parameter count must equal the placeholder count.
        If WhereClause <> "" Then
            SC_DataAdapter.SelectCommand.Parameters.AddWithValue("@PROCESS", cboAnaProcess.Text)
        End If
        SC_DataAdapter.Fill(SC_DataTable)
        If SC_DataTable.Rows.Count > 0 Then
            For i As Integer = 0 To (SC_DataTable.Rows.Count - 1)
                cboAnaSolution.Items.Add(SC_DataTable.Rows(i).Item(0) + "")
            Next
        End If
        SC_Connection.Close()
        SC_Connection.Dispose()
        ' GetMethods sees the solution box just cleared above, so it returns early unless
        ' something has already put text back into it.
        Call GetMethods()
    End Sub
    Private Sub GetMethods()
        txtMethodInstruction.Text = ""

        'According to the target solution selected at cboAnaSolution by using a where condition the methods to be displayed in dgvMethods...
        Dim WhereClause As String = " "
        ' With no real solution selected the method returns before querying. The grid is emptied
        ' only by GetProcessSolutions, so a direct call that ends here leaves the grid as it was.
        If cboAnaSolution.Text = "[All]" Or cboAnaSolution.Text = "" Then
            Exit Sub
        Else
            WhereClause = " WHERE SOLUTION=? "
        End If
        ' Column order is fixed: ID 0, PROCESS 1, SOLUTION 2, Determine 3, Method 4, Type 5,
        ' METHOD 6, FORMULA 7, NOTES 8. The formatting below and GetChemicalAnalysis address cells
        ' by these positions.
        Dim sql As String = "SELECT ID, PROCESS, SOLUTION, ELEMENT as Determine, METHOD_NO as Method, METHOD_TYPE as Type, METHOD, FORMULA, NOTES    FROM  CHEMICAL_ANALYSIS " & WhereClause & " ORDER BY ELEMENT "
        Dim GM_DataAdapter As New OleDbDataAdapter
        Dim GM_DataTable As New DataTable
        Dim GM_Connection As New OleDbConnection
        GM_Connection.ConnectionString = dbcs
        GM_Connection.Open()
        GM_DataAdapter = New OleDbDataAdapter(sql, GM_Connection)
        GM_DataAdapter.SelectCommand.Parameters.AddWithValue("@SOLUTION", cboAnaSolution.Text)
        GM_DataAdapter.Fill(GM_DataTable)
        dgvMethods.DataSource = GM_DataTable
        GM_Connection.Close()
        GM_Connection.Dispose()
        'Now formatting the columns for dgvMethods...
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
    ''' Joins cells 1 to 8 of the current row with blank lines between them: process, solution,
    ''' element, then "Method &lt;no&gt; - &lt;type&gt;", method, formula and notes. The ID in cell
    ''' 0 is left out.
    ''' </summary>
    Private Sub GetChemicalAnalysis()
        'Now collecting instruction and other notes to populate txtMethodInstruction from dgvMethods....
        Dim Instruction As String = dgvMethods.CurrentRow.Cells(1).Value & vbCrLf & vbCrLf & dgvMethods.CurrentRow.Cells(2).Value &
        vbCrLf & vbCrLf & dgvMethods.CurrentRow.Cells(3).Value & vbCrLf & vbCrLf & "Method " & dgvMethods.CurrentRow.Cells(4).Value & " - " &
        dgvMethods.CurrentRow.Cells(5).Value & vbCrLf & vbCrLf & dgvMethods.CurrentRow.Cells(6).Value & vbCrLf & vbCrLf &
        dgvMethods.CurrentRow.Cells(7).Value & vbCrLf & vbCrLf & dgvMethods.CurrentRow.Cells(8).Value
        txtMethodInstruction.Text = Instruction
    End Sub
    ''' <summary>
    ''' Each change of process rebuilds the solution list and clears the methods through
    ''' GetProcessSolutions.
    ''' </summary>
    Private Sub cboAnaProcess_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnaProcess.SelectedValueChanged
        Call GetProcessSolutions()
    End Sub
    Private Sub cboAnaSolution_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAnaSolution.SelectedValueChanged
        Call GetMethods()
    End Sub
    Private Sub dgvMethods_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvMethods.CellClick
        txtMethodInstruction.Text = ""
        Call GetChemicalAnalysis()
    End Sub
#End Region
#Region " Metal Finishing "
    Private Sub picMetalFinishing_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMetalFinishing.MouseEnter
        ' HideLabels runs before this hover label is shown; the chemical-analysis hover handler
        ' does not call it.
        Call HideLabels()
        lblMetalFinishing.Visible = True
    End Sub
    Private Sub picMetalFinishing_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMetalFinishing.MouseLeave
        lblMetalFinishing.Visible = False
    End Sub
    Private Sub ShowLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowLabelsToolStripMenuItem.Click
        Call ShowLabels()
    End Sub
    ''' <summary>
    ''' GetElements runs first, then every selected cell in dgvElements is deselected, and only then
    ''' does GetCompounds run.
    ''' </summary>
    Private Sub btnResetElements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetElements.Click
        Call GetElements()
        For Each cell As DataGridViewCell In dgvElements.SelectedCells
            cell.Selected = False
        Next

        Call GetCompounds()
    End Sub
    ''' <summary>
    ''' LEN(CATEGORY)&gt;1 leaves out null, empty and one-character categories. The list gets
    ''' "[All]" first, and GetProcesses then runs for that choice.
    ''' </summary>
    Private Sub GetCategories()
        'All category list are getting displayed in cboCategory list...
        Dim sql As String = "SELECT  DISTINCT(CATEGORY)    FROM  PROCESSES  WHERE LEN(CATEGORY)>1  ORDER BY CATEGORY"
        Dim CA_DataAdapter As New OleDbDataAdapter
        Dim CA_DataTable As New DataTable
        Dim CA_Connection As New OleDbConnection
        CA_Connection.ConnectionString = dbcs
        CA_Connection.Open()
        CA_DataAdapter = New OleDbDataAdapter(sql, CA_Connection)
        CA_DataAdapter.Fill(CA_DataTable)
        If CA_DataTable.Rows.Count > 0 Then
            cboCategory.Items.Add("[All]")
            For i As Integer = 0 To (CA_DataTable.Rows.Count - 1)
                cboCategory.Items.Add(CA_DataTable.Rows(i).Item(0) + "")
            Next
            cboCategory.Text = "[All]"
        End If
        CA_Connection.Close()
        CA_Connection.Dispose()
        Call GetProcesses()
    End Sub
    Private Sub GetProcesses()
        cboProcess.Items.Clear()
        txtSubjectData.Text = ""
        dgvSubject.DataSource = Nothing

        'According to the target category selected at cboCategory by using a where condition the processes to be displayed in cboProcess...
        Dim WhereClause As String = " "
        ' The base query already has a WHERE on LEN(PROCESS), so the category filter is appended
        ' with AND. "[All]" or blank appends nothing and lists every process.
        If cboCategory.Text = "[All]" Or cboCategory.Text = "" Then
            WhereClause = ""
        Else
            WhereClause = " AND CATEGORY=? "
        End If
        Dim sql As String = "SELECT  DISTINCT(PROCESS)  FROM  PROCESSES  WHERE LEN(PROCESS)>1 " & WhereClause & " ORDER BY PROCESS"
        Dim CP_DataAdapter As New OleDbDataAdapter
        Dim CP_DataTable As New DataTable
        Dim CP_Connection As New OleDbConnection
        CP_Connection.ConnectionString = dbcs
        CP_Connection.Open()
        CP_DataAdapter = New OleDbDataAdapter(sql, CP_Connection)
        ' Adds the one CATEGORY parameter only when the AND clause holds its ? placeholder.
        If WhereClause <> "" Then
            CP_DataAdapter.SelectCommand.Parameters.AddWithValue("@CATEGORY", cboCategory.Text)
        End If
        CP_DataAdapter.Fill(CP_DataTable)
        If CP_DataTable.Rows.Count > 0 Then
            For i As Integer = 0 To (CP_DataTable.Rows.Count - 1)
                cboProcess.Items.Add(CP_DataTable.Rows(i).Item(0) + "")
            Next
        End If
        CP_Connection.Close()
        ' GetProcesses does not select a process, so the subject grid stays empty until the user
        ' picks one in cboProcess.
        CP_Connection.Dispose()
    End Sub
    Private Sub picMetalFinishing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMetalFinishing.Click
        Call HidePanels()
        panMetalFinishing.Visible = True
        lblMoreData.Visible = True
    End Sub
    Private Sub cboCategory_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedValueChanged
        Call GetProcesses()
    End Sub
    Private Sub GetSubjects()
        txtSubjectData.Text = ""
        Dim WhereClause As String = " "
        ' "[All]" or an empty process returns before any query, leaving the subject grid as it
        ' was.
        If cboProcess.Text = "[All]" Or cboProcess.Text = "" Then
            Exit Sub
        Else
            WhereClause = " WHERE PROCESS=? "
        End If
        ' Columns come back as ID 0, SUBJECT 1, PROCESS 2, CATEGORY 3. GetSubjectData reads the
        ' hidden ID from cell 0 of the current row.
        Dim sql As String = "SELECT ID,  SUBJECT, PROCESS, CATEGORY    FROM  PROCESSES " & WhereClause & " ORDER BY ID "
        Dim SUBJ_DataAdapter As New OleDbDataAdapter
        Dim SUBJ_DataTable As New DataTable
        Dim SUBJ_Connection As New OleDbConnection
        SUBJ_Connection.ConnectionString = dbcs
        SUBJ_Connection.Open()
        SUBJ_DataAdapter = New OleDbDataAdapter(sql, SUBJ_Connection)
        SUBJ_DataAdapter.SelectCommand.Parameters.AddWithValue("@PROCESS", cboProcess.Text)
        SUBJ_DataAdapter.Fill(SUBJ_DataTable)
        dgvSubject.DataSource = SUBJ_DataTable
        SUBJ_Connection.Close()
        SUBJ_Connection.Dispose()
        'Now formatting the columns for dgvSubject...
        dgvSubject.Columns(0).Visible = False
        dgvSubject.Columns(2).Visible = False
        dgvSubject.Columns(3).Visible = False
        ' After this only SUBJECT is visible; the widths set on the hidden columns 2 and 3 take
        ' effect if those columns are shown again.
        dgvSubject.Columns(1).Width = 850
        dgvSubject.Columns(2).Width = 200
        dgvSubject.Columns(3).Width = 200
    End Sub
    ''' <summary>
    ''' Looks up the PARAGRAPH text for the clicked subject by its ID. Any failure, such as no
    ''' current row or no matching record, is swallowed, and the text box keeps whatever it held
    ''' before.
    ''' </summary>
    Private Sub GetSubjectData()
        Dim DATA_Connection As OleDbConnection
        DATA_Connection = New OleDbConnection
        Try
            Dim DATA_DataAdapter As OleDbDataAdapter
            Dim DATA_DataTable As DataTable
            Dim sql As String = "SELECT PARAGRAPH    FROM  PROCESSES  WHERE ID= ? ORDER BY ID "
            DATA_DataTable = New DataTable
            DATA_Connection.ConnectionString = dbcs
            DATA_Connection.Open()
            DATA_DataAdapter = New OleDbDataAdapter(sql, DATA_Connection)
            DATA_DataAdapter.SelectCommand.Parameters.AddWithValue("@ID", dgvSubject.CurrentRow.Cells(0).Value)
            DATA_DataAdapter.Fill(DATA_DataTable)
            ' Only the first returned row is used, so a duplicate ID shows the first paragraph in
            ' ID order.
            txtSubjectData.Text = DATA_DataTable.Rows(0).Item(0) + ""
            DATA_Connection.Close()
        Catch ex As Exception

        Finally
            ' Dispose runs on both paths. When an exception skips the Close above, this is the
            ' only call that releases the connection.
            DATA_Connection.Dispose()
        End Try
    End Sub
    Private Sub cboProcess_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProcess.SelectedValueChanged
        Call GetSubjects()
    End Sub
    Private Sub dgvSubject_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSubject.CellClick
        Call GetSubjectData()
    End Sub
    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        Call HidePanels()
        panSearch.Visible = True
        lblMoreData.Visible = True

    End Sub
#End Region
#Region " Search Data "
    ''' <summary>
    ''' Matches rows where any of seven text columns holds SearchString. SearchData uppercases
    ''' SearchString and each column is passed through UCASE, so the match ignores case, and a
    ''' nonzero INSTR position counts as true.
    ''' </summary>
    Private Sub SearchChemicalAnalysis()
        Dim Search_CA As String
        Search_CA = "SELECT ID,  PROCESS,  SOLUTION,  ELEMENT" & _
        "    FROM  CHEMICAL_ANALYSIS " & _
        " WHERE  INSTR(UCASE(PROCESS),?) OR " & _
        " INSTR(UCASE(SOLUTION),?) OR " & _
        " INSTR(UCASE(ELEMENT),?) OR " & _
        " INSTR(UCASE(METHOD_TYPE),?) OR " & _
        " INSTR(UCASE(METHOD),?) OR " & _
        " INSTR(UCASE(FORMULA),?) OR " & _
        " INSTR(UCASE(NOTES),?) " & _
        " ORDER BY ID "
        Dim CA_DataAdapter As New OleDbDataAdapter
        Dim CA_DataTable As New DataTable
        Dim CA_Connection As New OleDbConnection
        CA_Connection.ConnectionString = dbcs
        CA_Connection.Open()
        CA_DataAdapter = New OleDbDataAdapter(Search_CA, CA_Connection)
        ' The same value fills all seven ? placeholders in order. Adding or removing a searched
        ' column means changing this loop bound to match.
        For p As Integer = 1 To 7
            CA_DataAdapter.SelectCommand.Parameters.AddWithValue("@SEARCH" & p, SearchString)
        Next
        CA_DataAdapter.Fill(CA_DataTable)
        For i As Integer = 0 To (CA_DataTable.Rows.Count - 1)
            ' Each result row is laid out as ID, source label, PROCESS, SOLUTION, ELEMENT.
            ' GetSearchData relies on the label in cell 1 and on the values in cells 2 and 3.
            dgvSearch.Rows.Add(CA_DataTable.Rows(i).Item(0), "Chemical Analysis Methods", CA_DataTable.Rows(i).Item(1) + "", CA_DataTable.Rows(i).Item(2) + "", CA_DataTable.Rows(i).Item(3) + "")
        Next
        CA_Connection.Close()
        CA_Connection.Dispose()
    End Sub
    ''' <summary>
    ''' Searches seven PLATING_SOLUTION columns, but returns only ID, TYPE, USES and CONTROL. A
    ''' match found in MAKE_UP, ANODES, AGITATION or TANK is listed without the text that matched.
    ''' </summary>
    Private Sub SearchProcessChemistry()
        Dim Search_PC As String = "SELECT DISTINCT(P.ID),  P.TYPE,  P.USES,  P.CONTROL" & _
        "    FROM  PLATING_SOLUTION P " & _
        " WHERE    INSTR(UCASE(P.TYPE),?) OR " & _
        " INSTR(UCASE(P.USES),?) OR " & _
        " INSTR(UCASE(P.MAKE_UP),?) OR " & _
        " INSTR(UCASE(P.CONTROL),?) OR " & _
        " INSTR(UCASE(P.ANODES),?) OR " & _
        " INSTR(UCASE(P.AGITATION),?) OR " & _
        " INSTR(UCASE(P.TANK),?) " & _
        " ORDER BY P.ID "
        Dim PC_DataAdapter As New OleDbDataAdapter
        Dim PC_DataTable As New DataTable
        Dim PC_Connection As New OleDbConnection
        PC_Connection.ConnectionString = dbcs
        PC_Connection.Open()
        PC_DataAdapter = New OleDbDataAdapter(Search_PC, PC_Connection)
        For p As Integer = 1 To 7
            PC_DataAdapter.SelectCommand.Parameters.AddWithValue("@SEARCH" & p, SearchString)
        Next
        PC_DataAdapter.Fill(PC_DataTable)

        For i As Integer = 0 To (PC_DataTable.Rows.Count - 1)
            ' In rows labelled "Process Chemistry", cell 2 holds TYPE, which GetSearchData later
            ' copies into cboSolution.
            dgvSearch.Rows.Add(PC_DataTable.Rows(i).Item(0), "Process Chemistry", PC_DataTable.Rows(i).Item(1) + "", PC_DataTable.Rows(i).Item(2) + "", PC_DataTable.Rows(i).Item(3) + "")
        Next
        PC_Connection.Close()
        PC_Connection.Dispose()
    End Sub
    ''' <summary>
    ''' Four columns, including the long PARAGRAPH text, are searched, so four parameters follow.
    ''' </summary>
    Private Sub SearchMetalFinishing()
        Dim Search_MF As String = "SELECT ID,  PROCESS,  CATEGORY,  SUBJECT" & _
        "    FROM  PROCESSES " & _
        " WHERE  INSTR(UCASE(PROCESS),?) OR " & _
        " INSTR(UCASE(CATEGORY),?) OR " & _
        " INSTR(UCASE(SUBJECT),?) OR " & _
        " INSTR(UCASE(PARAGRAPH),?) " & _
        "  ORDER BY ID "
        Dim MF_DataAdapter As New OleDbDataAdapter
        Dim MF_DataTable As New DataTable
        Dim MF_Connection As New OleDbConnection
        MF_Connection.ConnectionString = dbcs
        MF_Connection.Open()
        MF_DataAdapter = New OleDbDataAdapter(Search_MF, MF_Connection)
        For p As Integer = 1 To 4
            MF_DataAdapter.SelectCommand.Parameters.AddWithValue("@SEARCH" & p, SearchString)
        Next
        MF_DataAdapter.Fill(MF_DataTable)
        For i As Integer = 0 To (MF_DataTable.Rows.Count - 1)
            ' Row layout is ID, label, PROCESS, CATEGORY, SUBJECT, so cell 2 is the process and
            ' cell 3 the category.
            dgvSearch.Rows.Add(MF_DataTable.Rows(i).Item(0), "Metal Finishing Data", MF_DataTable.Rows(i).Item(1) + "", MF_DataTable.Rows(i).Item(2) + "", MF_DataTable.Rows(i).Item(3) + "")
        Next
        MF_Connection.Close()
        MF_Connection.Dispose()
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Call SearchData()
        lblMoreData.Visible = True
    End Sub
    ''' <summary>
    ''' Clears earlier results first, sets the shared SearchString that all three search methods
    ''' read, then appends results from each checked source in a fixed order. For example, 3
    ''' analysis rows and 2 finishing rows report "found 5 results!".
    ''' </summary>
    Private Sub SearchData()
        dgvSearch.Rows.Clear()
        SearchString = UCase(txtSearch.Text)
        If chkChemicalAnalysis.Checked = True Then
            Call SearchChemicalAnalysis()
        End If

        If chkProcessChemistry.Checked = True Then
            Call SearchProcessChemistry()
        End If

        If chkMetalFinishing.Checked = True Then
            Call SearchMetalFinishing()
        End If

        'Now checking if any datas are found by searching...
        If dgvSearch.Rows.Count = 0 Then
            lblSearchResult.Text = "Search for '" + txtSearch.Text + "' found no results!"
            MsgBox("Search for '" + txtSearch.Text + "' found no results!", MsgBoxStyle.Information, "Search")
        Else
            lblSearchResult.Text = "Search for '" & txtSearch.Text & "' found " & dgvSearch.Rows.Count & " results!"
        End If
    End Sub
    ''' <summary>
    ''' Keeps the search box and button enabled only while at least one source is checked.
    ''' </summary>
    Private Sub SearchCheck()
        ' With an empty search box the method returns before changing anything, so unchecking
        ' every source leaves the controls enabled.
        If txtSearch.Text = "" Then
            Exit Sub
        End If
        ' Once both controls are disabled with text still in the box, checking any source
        ' re-enables them, because the early return above does not apply.
        If chkChemicalAnalysis.Checked = False And chkMetalFinishing.Checked = False And
        chkProcessChemistry.Checked = False Then
            btnSearch.Enabled = False
            txtSearch.Enabled = False
        Else
            btnSearch.Enabled = True
            txtSearch.Enabled = True
        End If
    End Sub
    Private Sub chkProcessChemistry_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProcessChemistry.CheckedChanged
        Call SearchCheck()
    End Sub
    Private Sub chkChemicalAnalysis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChemicalAnalysis.CheckedChanged
        Call SearchCheck()
    End Sub
    Private Sub chkMetalFinishing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMetalFinishing.CheckedChanged
        Call SearchCheck()
    End Sub
    Private Sub txtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearch.KeyPress
        ' Enter runs the search directly. Unlike btnSearch_Click, this path does not show
        ' lblMoreData.
        If e.KeyChar = ControlChars.Cr Then
            Call SearchData()
        End If
    End Sub
    ''' <summary>
    ''' Opens the panel that matches the source label in cell 1 of the selected search row. Any
    ''' error, such as no current row, ends the method without changing the panel.
    ''' </summary>
    Private Sub GetSearchData()
        Try
            Dim [type] As String = dgvSearch.CurrentRow.Cells(1).Value + ""
            Select Case [type]
                Case "Process Chemistry"
                    ' For "Process Chemistry" rows, cell 2 is the plating solution TYPE returned
                    ' by SearchProcessChemistry.
                    cboSolution.Text = dgvSearch.CurrentRow.Cells(2).Value + ""
                    Call HidePanels()
                    panSolutionMakeUp.Visible = True
                Case "Metal Finishing Data"
                    ' The category is set before the process. When that assignment raises
                    ' SelectedValueChanged, GetProcesses clears and refills cboProcess, so the
                    ' process has to be assigned afterwards.
                    cboCategory.Text = dgvSearch.CurrentRow.Cells(3).Value + ""
                    cboProcess.Text = dgvSearch.CurrentRow.Cells(2).Value + ""
                    Call GetSearchMetalFinish()
                    Call HidePanels()
                    panMetalFinishing.Visible = True
                Case "Chemical Analysis Methods"
                    ' The process is set before the solution for the same reason: a raised change
                    ' event on cboAnaProcess runs GetProcessSolutions, which clears
                    ' cboAnaSolution.
                    cboAnaProcess.Text = dgvSearch.CurrentRow.Cells(2).Value + ""
                    cboAnaSolution.Text = dgvSearch.CurrentRow.Cells(3).Value + ""
                    Call GetSearchAnalysis()
                    Call HidePanels()
                    panChemicalAnalysis.Visible = True
            End Select

        Catch ex As Exception

        End Try
    End Sub
#End Region
End Class
