Imports System
Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    Private PrintString As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkMetalFinishing As System.Windows.Forms.CheckBox
    Friend WithEvents chkChemicalAnalysis As System.Windows.Forms.CheckBox
    Friend WithEvents chkProcessChemistry As System.Windows.Forms.CheckBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblSearchResult As System.Windows.Forms.Label
    Friend WithEvents lblWebApps As System.Windows.Forms.Label

    Private Sub SearchProcessChemistry()
        Dim SQLStg, OQ As String
        Dim QResults As New OleDbDataAdapter
        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        ' Both sides go through UCASE and SearchString is already upper-cased, so matching ignores
        ' case. INSTR gives 0 when the text is absent and the position otherwise, so any nonzero
        ' result counts as true in the OR chain. An empty search string makes INSTR return a
        ' nonzero position, so every row with a non-null field matches.
        SQLStg = "SELECT DISTINCT(P.ID), " _
            + " P.TYPE, " _
            + " P.USES, " _
            + " P.CONTROL " _
            + "   FROM  PLATING_SOLUTION P " _
            + " WHERE " _
            + "   INSTR(UCASE(P.TYPE),?) OR " _
            + " INSTR(UCASE(P.USES),?) OR " _
            + " INSTR(UCASE(P.MAKE_UP),?) OR " _
            + " INSTR(UCASE(P.CONTROL),?) OR " _
            + " INSTR(UCASE(P.ANODES),?) OR " _
            + " INSTR(UCASE(P.AGITATION),?) OR " _
            + " INSTR(UCASE(P.TANK),?) " _
            + " ORDER BY P.ID "

        Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQLStg, cn)
        ' OleDb binds "?" placeholders by position, not name, so the count here must equal the
        ' seven placeholders in SQLStg; adding or removing a searched column means changing both.
        For P = 1 To 7
            da.SelectCommand.Parameters.AddWithValue("?", SearchString)
        Next
        da.Fill(dt)
        For I = 0 To dt.Rows.Count - 1
            ' Column 1 holds the source label that GetSearchData switches on, so this text must
            ' match its Case exactly. Appending "" turns a DBNull field into an empty string.
            dgvSearch.Rows.Add(dt.Rows(I)(0), "Process Chemistry", dt.Rows(I)(1) + "", dt.Rows(I)(2) + "", dt.Rows(I)(3) + "")
        Next
        cn.Close()
        cn.Dispose()
    End Sub

    Private Sub SearchMetalFinishing()
        Dim SQLStg, OQ As String
        Dim QResults As New OleDbDataAdapter
        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        SQLStg = "SELECT ID, " _
            + " PROCESS, " _
            + " CATEGORY, " _
            + " SUBJECT " _
            + "   FROM  PROCESSES " _
            + " WHERE " _
            + " INSTR(UCASE(PROCESS),?) OR " _
            + " INSTR(UCASE(CATEGORY),?) OR " _
            + " INSTR(UCASE(SUBJECT),?) OR " _
            + " INSTR(UCASE(PARAGRAPH),?)  " _
            + " ORDER BY ID "

        Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQLStg, cn)
        ' The four values fill the four positional placeholders in SQLStg.
        For P = 1 To 4
            da.SelectCommand.Parameters.AddWithValue("?", SearchString)
        Next
        da.Fill(dt)
        For I = 0 To dt.Rows.Count - 1
            ' Cell 2 is PROCESS and cell 3 is CATEGORY; GetSearchData reads them back in that
            ' order.
            dgvSearch.Rows.Add(dt.Rows(I)(0), "Metal Finishing Data", dt.Rows(I)(1) + "", dt.Rows(I)(2) + "", dt.Rows(I)(3) + "")
        Next
        cn.Close()
        cn.Dispose()
    End Sub
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs)
        SearchData()
    End Sub

    Private Sub SearchData()
        ' Clearing once here lets each checked source append its matches, so the count below
        ' covers all of them.
        dgvSearch.Rows.Clear()
        ' Set before any search runs, because the search methods read SearchString rather than the
        ' text box.
        SearchString = UCase(txtSearch.Text)
        If chkChemicalAnalysis.Checked Then SearchChemicalAnalysis()

        If chkProcessChemistry.Checked Then SearchProcessChemistry()
        If chkMetalFinishing.Checked Then SearchMetalFinishing()
        If dgvSearch.Rows.Count = 0 Then
            lblSearchResult.Text = "Search for '" & txtSearch.Text & "' found no results!"
            MsgBox("Search for '" & txtSearch.Text & "' found no results!", MsgBoxStyle.Information, "Search")
        Else
            lblSearchResult.Text = "Search for '" & txtSearch.Text & "' found " & dgvSearch.Rows.Count & " results!"
        End If
    End Sub

    Private Sub SearchCheck()
        ' With empty text nothing changes, so the button and box keep their previous state.
        If txtSearch.Text <> "" Then
            If Not chkChemicalAnalysis.Checked And Not chkMetalFinishing.Checked And Not chkProcessChemistry.Checked Then
                btnSearch.Enabled = False
                txtSearch.Enabled = False
            Else
                btnSearch.Enabled = True
                txtSearch.Enabled = True
            End If
        End If
    End Sub

    Private Sub chkProcessChemistry_CheckedChanged(sender As Object, e As System.EventArgs)
        SearchCheck()
    End Sub

    Private Sub chkChemicalAnalysis_CheckedChanged(sender As Object, e As System.EventArgs)
        SearchCheck()
    End Sub

    Private Sub chkMetalFinishing_CheckedChanged(sender As Object, e As System.EventArgs)
        SearchCheck()
    End Sub

    Private Sub txtSearch_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter runs the same search as the button.
        If e.KeyChar = Chr(13) Then SearchData()
    End Sub

    Private Sub GetSearchData()
        ' Any failure, such as no current row or a detail query with no match, is swallowed.
        ' Details load before HidePanels, so a failed load leaves the panels as they were.
        Try
            Dim strView As String = dgvSearch.CurrentRow.Cells(1).Value + ""
            Select Case strView
                Case "Process Chemistry"
                    cboSolution.Text = dgvSearch.CurrentRow.Cells(2).Value + ""
                    HidePanels()
                    panSolutionMakeUp.Visible = True
                Case "Metal Finishing Data"
                    cboCategory.Text = dgvSearch.CurrentRow.Cells(3).Value + ""
                    cboProcess.Text = dgvSearch.CurrentRow.Cells(2).Value + ""
                    GetSearchMetalFinish()
                    HidePanels()
                    panMetalFinishing.Visible = True
                Case "Chemical Analysis Methods"
                    cboAnaProcess.Text = dgvSearch.CurrentRow.Cells(2).Value + ""
                    cboAnaSolution.Text = dgvSearch.CurrentRow.Cells(3).Value + ""
                    GetSearchAnalysis()
                    HidePanels()
                    panChemicalAnalysis.Visible = True
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GetSearchAnalysis()
        txtMethodInstruction.Text = ""
        Dim strRecord As String = " WHERE ID=?"
        Dim SQLStg As String = "SELECT ID, PROCESS, SOLUTION, ELEMENT as Determine, METHOD_NO as Method, METHOD_TYPE as Type, METHOD, FORMULA, NOTES " _
            + "   FROM  CHEMICAL_ANALYSIS " + strRecord + " ORDER BY ELEMENT "
        Dim QResults As New OleDbDataAdapter
        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQLStg, cn)
        ' Cell 0 carries the record ID added by the search.
        da.SelectCommand.Parameters.AddWithValue("?", dgvSearch.CurrentRow.Cells(0).Value)
        da.Fill(dt)
        dgvMethods.DataSource = dt
        cn.Close()
        cn.Dispose()
        ' These indexes follow the SELECT column order; reordering the query changes which columns
        ' are hidden or resized.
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
        ' Rows(0) throws when the ID matched nothing; the caller's Try catches it. Hidden columns
        ' are still read here. Cells 4 and 5 produce a line of the form "Method <METHOD_NO> -
        ' <Type>".
        Dim strText As String = dgvMethods.Rows(0).Cells(1).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(2).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(3).Value & vbCrLf & vbCrLf _
            & "Method " & dgvMethods.Rows(0).Cells(4).Value & " - " & dgvMethods.Rows(0).Cells(5).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(6).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(7).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(8).Value
        txtMethodInstruction.Text = strText
    End Sub

    Private Sub GetSearchMetalFinish()
        Try
            Dim SQLStg As String = "SELECT PARAGRAPH" _
                + "    FROM  PROCESSES" + "  WHERE ID= ?" + " ORDER BY ID "
            Dim QResults As New OleDbDataAdapter
            Dim dt As New DataTable
            Dim cn As New OleDbConnection
            cn.ConnectionString = dbcs
            cn.Open()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQLStg, cn)
            da.SelectCommand.Parameters.AddWithValue("?", dgvSearch.CurrentRow.Cells(0).Value)
            da.Fill(dt)
            ' When no row matches, this throws and txtSubjectData keeps its previous text.
            txtSubjectData.Text = dt.Rows(0)(0) + ""
            cn.Close()
            cn.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvSearch_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        GetSearchData()
    End Sub

    Private Sub btnCASearch_Click(sender As System.Object, e As System.EventArgs)
        HidePanels()
        panSearch.Visible = True
    End Sub

    Private Sub btnMFSearch_Click(sender As System.Object, e As System.EventArgs)
        HidePanels()
        panSearch.Visible = True
    End Sub

    Private Sub btnPCSearch_Click(sender As System.Object, e As System.EventArgs)
        HidePanels()
        panSearch.Visible = True
    End Sub

    Private Sub btnCAPrint_Click(sender As System.Object, e As System.EventArgs)
        PrintString = txtMethodInstruction.Text
    End Sub

    Private Sub PrintData()

    End Sub

    Private Sub lblMoreData_Click(sender As System.Object, e As System.EventArgs)
        MsgBox("We are still adding data to the library and each update will include more data, but if you've got any specific requests please let us know info@finishinglibrary.example", _
               MsgBoxStyle.Information, "Data Library")
    End Sub

    Private Sub picWebApps_Click(sender As System.Object, e As System.EventArgs)
        HidePanels()
        Try
            ' On .NET Framework a URL passed to Process.Start opens in the default browser; a
            ' failure to launch is ignored.
            Process.Start("https://www.finishinglibrary.example/webapps.html")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub picWebApps_MouseEnter(sender As Object, e As System.EventArgs)
        ' Hiding the other hover labels first leaves only this one showing.
        HideLabels()
        lblWebApps.Visible = True
    End Sub

    Private Sub picWebApps_MouseLeave(sender As Object, e As System.EventArgs)
        lblWebApps.Visible = False
    End Sub

    Private Sub frmSurfaceEngine_Click(sender As Object, e As System.EventArgs)
        HidePanels()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer added no components, so it is checked before
            ' disposing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
