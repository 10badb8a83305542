' Declares part of the main form: its private working fields, public width, height and reminders
' item fields, the constructor, disposal of the designer component container, and the menu items
' and toolbar buttons whose events the form can handle. Option Strict Off permits late binding and
' implicit narrowing conversions throughout this file, while Option Explicit On still requires
' every variable to be declared. The DesignerGenerated attribute marks the class as one the
' Windows Forms designer maintains.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Private & Public Variables"

    ''' <summary>
    ''' A new DBGetSet instance is created for each form as a field initializer, so it exists before
    ''' the constructor body calls InitializeComponent.
    ''' </summary>
    Dim DBGetSet As New DBGetSet
    Dim booExitFirstRun As Boolean
    Dim strSQL As String
    Dim strAppType As String
    Dim strModuleToAccess As String
    Dim strSoftwareExpiredMessage As String
    Dim strMultiUser As String
    Dim strDBToBackup As String
    Dim strBackupFolderName As String
    Dim intMultiUser As Integer
    Dim int1OMinuteCounter As Integer
    Dim strLoadedModule As String
    ''' <summary>
    ''' These are public fields, so any code holding a reference to the form can read or overwrite
    ''' them; nothing shown here assigns them.
    ''' </summary>
    Public intWidth As Integer
    Public intHeight As Integer
    Public intRemindersItemID As Integer

#End Region

    ''' <summary>
    ''' Each control field declared below is Nothing until InitializeComponent runs, so no code may
    ''' touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True), not
            ' during finalization, and only when a container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses, and assigning a
    ''' new control to one of these fields moves those handlers onto it.
    ''' </summary>
    Friend WithEvents LastCalendarYearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReindexAppointmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonReminders As System.Windows.Forms.ToolStripButton
    Friend WithEvents SecuritySettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineBookingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesTicketsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AppointmentSchedulingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTanBeds As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTanServices As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTanPkgs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServicePackagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MagtekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiftCertificatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeScheduleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
