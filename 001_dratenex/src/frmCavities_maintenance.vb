' Holds the maintenance form's per-instance state (two lists, three flags, a user object, two
' tool-strip buttons and four identifier strings), all created with the form, plus its
' construction and disposal.
Imports System.Collections.Generic
Imports System.Drawing.Design
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Menu
Imports dratenex.dataexchange
Imports System.Media
Imports dotnetCHARTING.WinForms
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Spreadsheet
Imports DevExpress.Office.Utils
Imports DevExpress.Office.Drawing
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.Office.Model
Imports System.ComponentModel


Partial Public Class frmCavities_maintenance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim AlCavity_reduction As ArrayList = New ArrayList
    ''' <summary>
    ''' Starts as an empty list rather than Nothing, so it can be read before anything fills it.
    ''' </summary>
    Private WithEvents AlCavity_reduction_controls As ArrayList = New ArrayList
    Dim bolChoose As Boolean = False
    Dim bolCavity As Boolean = False
    Dim BolWatch As Boolean = False
    Dim usClient As User = New User()
    ''' <summary>
    ''' Field initialisers run before the constructor body, so both buttons already exist when
    ''' InitializeComponent is called; WithEvents lets Handles clauses bind to them.
    ''' </summary>
    Private WithEvents tsbtnCavity_history As System.Windows.Forms.ToolStripButton = New System.Windows.Forms.ToolStripButton()
    Private WithEvents tsbtnCavity_back As System.Windows.Forms.ToolStripButton = New System.Windows.Forms.ToolStripButton()
    ''' <summary>
    ''' These strings start empty rather than Nothing, so comparisons and concatenation on them work
    ''' before they are assigned.
    ''' </summary>
    Dim strApp_starting_me As String = ""
    Dim strUser_id As String = ""
    Dim strMachine_id As String = ""
    Dim strCard_no As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call (disposing is True), not
            ' from the finalizer, and only if the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
