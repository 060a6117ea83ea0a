' Partial form code that fills the method grid and text boxes from the OleDb database for the row
' picked in the search grid, prints the instruction text, and switches panels and labels in
' response to clicks and hovers. Both lookups use the ID in the first cell of dgvSearch's current
' row as their one query parameter. Printing passes its text through the shared PrintString field,
' so that field must be set before PrintData runs.
Imports System
Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkMetalFinishing As System.Windows.Forms.CheckBox
    Friend WithEvents chkChemicalAnalysis As System.Windows.Forms.CheckBox
    Friend WithEvents chkProcessChemistry As System.Windows.Forms.CheckBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblSearchResult As System.Windows.Forms.Label
    Friend WithEvents lblWebApps As System.Windows.Forms.Label

    ''' <summary>
    ''' Requires a current search row and at least one matching record, because Rows(0) is read
    ''' without a check and nothing here catches the error.
    ''' </summary>
    Private Sub GetSearchAnalysis()
        txtMethodInstruction.Text = ""
        ' OleDb binds parameters by position, so the single value added below fills this one
        ' placeholder.
        Dim strRecord As String = " WHERE ID=?"
        Dim SQLStg As String = "SELECT ID, PROCESS, SOLUTION, ELEMENT as Determine, METHOD_NO as Method, METHOD_TYPE as Type, METHOD, FORMULA, NOTES " _
            + "   FROM  CHEMICAL_ANALYSIS " + strRecord + " ORDER BY ELEMENT "
        Dim dt As New DataTable
        Dim cn As New OleDbConnection
        cn.ConnectionString = dbcs
        cn.Open()
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQLStg, cn)
        da.SelectCommand.Parameters.AddWithValue("?", dgvSearch.CurrentRow.Cells(0).Value)
        da.Fill(dt)
        dgvMethods.DataSource = dt
        cn.Close()
        cn.Dispose()
        ' Column indexes follow the SELECT list: 0 ID, 1 PROCESS, 2 SOLUTION, 3 Determine, 4
        ' Method, 5 Type, 6 METHOD, 7 FORMULA, 8 NOTES, so only Determine, Method and Type stay
        ' visible.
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
        ' Joins cells 1 to 8 of the first row with blank lines between them; for example, a
        ' METHOD_NO of 12 and a METHOD_TYPE of "Gravimetric" give the line "Method 12 -
        ' Gravimetric".
        Dim strText As String = dgvMethods.Rows(0).Cells(1).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(2).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(3).Value & vbCrLf & vbCrLf _
            & "Method " & dgvMethods.Rows(0).Cells(4).Value & " - " & dgvMethods.Rows(0).Cells(5).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(6).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(7).Value & vbCrLf & vbCrLf _
            & dgvMethods.Rows(0).Cells(8).Value
        txtMethodInstruction.Text = strText
    End Sub

    ''' <summary>
    ''' Any failure, such as no current row or no matching record, is caught and ignored, so
    ''' txtSubjectData keeps its previous text.
    ''' </summary>
    Private Sub GetSearchMetalFinish()
        Try
            Dim SQLStg As String = "SELECT PARAGRAPH" _
                + "    FROM  PROCESSES" + "  WHERE ID= ?" + " ORDER BY ID "
            Dim dt As New DataTable
            Dim cn As New OleDbConnection
            cn.ConnectionString = dbcs
            cn.Open()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQLStg, cn)
            da.SelectCommand.Parameters.AddWithValue("?", dgvSearch.CurrentRow.Cells(0).Value)
            da.Fill(dt)
            ' Takes only the PARAGRAPH value of the first returned row.
            txtSubjectData.Text = dt.Rows(0)(0) + ""
            cn.Close()
            cn.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A click on any cell, not just on a row header, reloads the detail data.
    ''' </summary>
    Private Sub dgvSearch_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSearch.CellClick
        GetSearchData()
    End Sub

    ''' <summary>
    ''' The three search buttons behave the same: panSearch is made visible after HidePanels runs,
    ''' so it is the panel left showing.
    ''' </summary>
    Private Sub btnCASearch_Click(sender As System.Object, e As System.EventArgs) Handles btnCASearch.Click
        HidePanels()
        panSearch.Visible = True
    End Sub

    Private Sub btnMFSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnMFSearch.Click
        HidePanels()
        panSearch.Visible = True
    End Sub

    Private Sub btnPCSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnPCSearch.Click
        HidePanels()
        panSearch.Visible = True
    End Sub

    ''' <summary>
    ''' PrintString has to be assigned before PrintData, because the PrintPage handler reads this
    ''' field when the page is drawn.
    ''' </summary>
    Private Sub btnCAPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnCAPrint.Click
        PrintString = txtMethodInstruction.Text
        PrintData()
    End Sub

    Private Sub PrintData()
        Dim doc As New System.Drawing.Printing.PrintDocument
        ' The whole string goes into one margin rectangle on a single page; HasMorePages is never
        ' set, so text that doesn't fit is not carried onto a further page.
        AddHandler doc.PrintPage, Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                                      ' Drawn in points, MarginBounds scaled from hundredths of an inch: Mono's default
                                      ' page unit measures and draws the text in different units and clips each line.
                                      e.Graphics.PageUnit = GraphicsUnit.Point
                                      ' A point is 1/72 inch and MarginBounds is in hundredths of
                                      ' an inch, so each value is multiplied by 0.72; a 100-unit
                                      ' (one inch) margin becomes 72 points.
                                      Dim m As Rectangle = e.MarginBounds
                                      e.Graphics.DrawString(PrintString, New Font("Microsoft Sans Serif", 10), Brushes.Black, New RectangleF(m.X * 0.72F, m.Y * 0.72F, m.Width * 0.72F, m.Height * 0.72F))
                                  End Sub
        doc.Print()
        doc.Dispose()
    End Sub

    Private Sub lblMoreData_Click(sender As System.Object, e As System.EventArgs) Handles lblMoreData.Click
        MsgBox("We are still adding data to the library and each update will include more data, but if you've got any specific requests please let us know info@finishinglibrary.example", _
               MsgBoxStyle.Information, "Data Library")
    End Sub

    ''' <summary>
    ''' With no Handles clause, this handler and the two hover handlers below run only if they are
    ''' attached with AddHandler; a failure to start the browser is ignored.
    ''' </summary>
    Private Sub picWebApps_Click(sender As System.Object, e As System.EventArgs)
        HidePanels()
        Try
            Process.Start("https://www.finishinglibrary.example/webapps.html")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' HideLabels runs first, then lblWebApps is shown; MouseLeave hides it again.
    ''' </summary>
    Private Sub picWebApps_MouseEnter(sender As Object, e As System.EventArgs)
        HideLabels()
        lblWebApps.Visible = True
    End Sub

    Private Sub picWebApps_MouseLeave(sender As Object, e As System.EventArgs)
        lblWebApps.Visible = False
    End Sub

    Private Sub frmSurfaceEngine_Click(sender As Object, e As System.EventArgs) Handles MyBase.Click
        HidePanels()
    End Sub
End Class
