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

    Dim f1 As Single = 0.0, f2 As Single = 0.0, TankHeatLossBTU As Single = 0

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

End Class
