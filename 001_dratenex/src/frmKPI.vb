Imports System.Runtime.Remoting
Imports dratenex.global_client
Imports fensavo_service_common
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler.Native
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKPI
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnKPI_show_scroll_down As Windows.Forms.Button
    Friend WithEvents lblVersion As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox2 As Windows.Forms.GroupBox
    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in this class bind to these controls. Replacing one
    ''' of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox

    ''' <summary>
    ''' Public, so any holder of the form can set or replace it. It stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Public usKPI As User

    ''' <summary>
    ''' An ArrayList is untyped, so items come back as Object and must be cast to their real type.
    ''' </summary>
    Private AlKPI As New ArrayList

    ''' <summary>
    ''' Starts at 0 until set.
    ''' </summary>
    Private intShow_total As Integer

    ''' <summary>
    ''' Because of WithEvents, assigning another ComboBox here detaches every Handles cmbKPI handler
    ''' from the old box and attaches it to the new one. Setting it to Nothing stops those handlers
    ''' firing.
    ''' </summary>
    Dim WithEvents cmbKPI As ComboBox

    ''' <summary>
    ''' A Date field cannot be Nothing. Until it is assigned it holds Date.MinValue, so checks for
    ''' "no date chosen yet" have to compare against that value.
    ''' </summary>
    Private dteKPI_date As Date

    ''' <summary>
    ''' Both strings start as Nothing. Calling instance members on them, such as .Length or .Trim,
    ''' throws until they have been assigned.
    ''' </summary>
    Dim strKPI_type As String
    Dim strKPI_owner As String

    ''' <summary>
    ''' The KPI of the edit tab: Edit fills it from the grid's row, Update saves it.
    ''' </summary>
    Dim NewKPI As New KPI

    ''' <summary>
    ''' Public, so the group can be set from outside the form. It is Nothing until then.
    ''' </summary>
    Public StrKPI_group As String

    ''' <summary>
    ''' All three start at 0 until assigned. With twenty display slots, the shown range and the
    ''' record number have to stay consistent with each other whenever any one of them changes.
    ''' </summary>
    Dim intRecord_no As Integer
    Dim intShow_first As Integer
    Dim intShow_last As Integer

End Class
