Imports System.Data.OleDb
Imports System.IO.Directory

Partial Public Class frmSurfaceEngine
    Inherits System.Windows.Forms.Form

    Dim ShapeType As String = "PLATE"
    Dim LocalPath = System.Windows.Forms.Application.StartupPath & "\"
    ''' <summary>
    ''' ACE opens this file in the application folder as the database, so it must sit beside the
    ''' executable.
    ''' </summary>
    Dim dbcs As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & LocalPath & "Surface.Engine.dll;Persist Security Info=False;"

    Dim Density As Single = 1000 ' kg/m3 also kg/liter | lb/ft3
    Dim PanWid As Single = 960, PanHei As Single = 600, PanTop As Single = 35, PanLeft As Single = 129
    ''' <summary>
    ''' VB date literals are month-first whatever the system locale.
    ''' </summary>
    Dim PlateMetalID As Short = 0, BuildDate As Date = #4/10/2013#, BuildNo As String = "1010", WhereClass As String = ""

    Dim LastUploadDate As Date = #12/12/2012#, UpdateChecks As Short = 0
    Dim ClientData As String = "", RegisteredUser As Boolean = False

    Dim ConvertFactor As Single = 0.0, ConvertOffset As Single = 0.0, TankHeatLossBTU As Single = 0

    Dim StrFormat As String = "dd/MM/yyyy"
    Dim Element As String = "", SearchString As String = "", PrintString As String = ""

    ''' <summary>
    ''' Read once at construction; under UAC an administrator running unelevated gets False.
    ''' </summary>
    Dim identity = System.Security.Principal.WindowsIdentity.GetCurrent
    Dim principal = New System.Security.Principal.WindowsPrincipal(identity)
    Dim isElevated As Boolean = principal.IsInRole(System.Security.Principal.WindowsBuiltInRole.Administrator)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub frmSurfaceEngine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HidePanels()
        HideLabels()
        ' Windows sizes a grid's rows to its cell font; Mono keeps them at 22 pixels and then
        ' draws no text in a cell whose font does not fit, so the rows are made tall enough here.
        For Each dgv As DataGridView In {dgvMetal, dgvElements, dgvCompounds, dgvRiskPhrases, dgvMethods, dgvSubject, dgvSearch}
            dgv.RowTemplate.Height = dgv.DefaultCellStyle.Font.Height + 8
        Next
        GetMetals()
        GetElements()
        GetRisk()
        GetProcessTypes()
        GetCategories()
        AddItems(cboSolution.Items, "SELECT  TYPE  FROM  PLATING_SOLUTION  ORDER BY TYPE")
        cboClass.Items.Add("[All]")
        AddItems(cboClass.Items, "SELECT  CLASS  FROM  CLASS  ORDER BY CLASS")
        cboClass.Text = "[All]"
        ' Registration is free but stays asked for until SE.System.dll, which WriteRegData
        ' writes, is beside the program.
        If IO.File.Exists(LocalPath & "SE.System.dll") Then
            SetRegistered()
            TryUpload()
            tmrSEUpdate.Enabled = True
        Else
            tmrUnregistered.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the first column of each row that the query returns to a list's items.
    ''' </summary>
    Private Sub AddItems(ByVal items As IList, ByVal sql As String)
        Dim oDT As New DataTable()
        Dim oCN As New OleDb.OleDbConnection()
        oCN.ConnectionString = dbcs
        oCN.Open()
        Dim oAdapt As New OleDb.OleDbDataAdapter(sql, oCN)
        oAdapt.Fill(oDT)
        oCN.Close()
        oCN.Dispose()
        For i = 0 To oDT.Rows.Count - 1
            items.Add(oDT.Rows(i)(0) + "")
        Next
    End Sub

    ''' <summary>
    ''' Hides every content panel and moves it to the place and size where a panel shows, so the
    ''' caller's Visible = True shows it there.
    ''' </summary>
    Private Sub HidePanels()
        ' PanLeft to PanHei are in the designer's units, for its 6 x 13 font. Where the system
        ' font is larger, as under Mono, the form scales its controls, and the panels' place with
        ' them.
        Dim sx As Single = CurrentAutoScaleDimensions.Width / 6, sy As Single = CurrentAutoScaleDimensions.Height / 13
        For Each pan As Panel In {panArea, panMetals, panSolutionMakeUp, panPeriodic, panElements, panPlating, panConvert, panRisk, panAbout, panRegister, panHeating, panChemicalAnalysis, panMetalFinishing, panSearch}
            pan.Visible = False
            pan.SetBounds(PanLeft * sx, PanTop * sy, PanWid * sx, PanHei * sy)
        Next
    End Sub

    Private Function HoverLabels() As Label()
        Return {lblSA, lblMet, lblProChem, lblChemAnalysis, lblMetalFinishing, lblPlatDep, lblEleProp, lblPerTab, lblConv, lblRisk, lblHeating}
    End Function

    Private Sub HideLabels()
        For Each lbl As Label In HoverLabels()
            lbl.Visible = False
        Next
    End Sub

    Private Sub ShowLabels()
        For Each lbl As Label In HoverLabels()
            lbl.Visible = True
        Next
    End Sub

    Private Sub GreyShapes()
        For Each pic As PictureBox In {picPlate0, picCube0, picCylinder0, picDisc0, picSphere0, picCone0}
            pic.Visible = True
        Next
        For Each pic As PictureBox In {picPlate, picCube, picCylinder, picDisc, picSphere, picCone}
            pic.Visible = False
        Next
    End Sub

    Private Sub GetConvertion()
        lstConvert.Items.Clear()
        AddItems(lstConvert.Items, "SELECT  CONVERT  FROM  CONVERSION" & WhereClass & " ORDER BY CONVERT")
    End Sub

    ''' <summary>
    ''' Lists the compounds of the element whose ID is given, or every compound when none is.
    ''' </summary>
    Private Sub GetCompounds(Optional ByVal elementId As Object = Nothing)
        Dim WhereClause As String = ""
        If elementId IsNot Nothing Then
            WhereClause = " WHERE ELEMENT_ID=? "
        End If
        Dim sql As String = "SELECT  ID,  COMPOUND,  FORMULA,  MOLAR_MASS    FROM  CHEMICAL_COMPOUNDS " & WhereClause & " ORDER BY COMPOUND"
        Dim COM_DataAdapter As New OleDbDataAdapter
        Dim COM_DataTable As New DataTable
        Dim COM_Connection As New OleDbConnection
        COM_Connection.ConnectionString = dbcs
        COM_Connection.Open()
        COM_DataAdapter = New OleDbDataAdapter(sql, COM_Connection)
        If WhereClause <> "" Then
            COM_DataAdapter.SelectCommand.Parameters.AddWithValue("@ELEMENT_ID", elementId)
        End If
        COM_DataAdapter.Fill(COM_DataTable)
        dgvCompounds.DataSource = COM_DataTable
        COM_Connection.Close()
        COM_Connection.Dispose()
        dgvCompounds.Columns(0).Visible = False
        dgvCompounds.Columns(1).Width = 310
        dgvCompounds.Columns(2).Width = 200
        dgvCompounds.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvCompounds.Columns(3).Width = 170
        dgvCompounds.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

End Class
