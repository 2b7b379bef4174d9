' Holds the private state of the log book form: unsized string arrays for locations and location
' details, string fields for department, machine, category, employee, status and tool values,
' toolbar buttons declared WithEvents, timer fields and images.
Imports dotnetCHARTING
Imports dotnetCHARTING.Primitives.Enums
Imports DevExpress.Spreadsheet.Model

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLog_book
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These arrays have no bounds, so they are Nothing until assigned and must be filled before
    ''' indexing.
    ''' </summary>
    Dim arrLocation_code() As String
    Dim arrLocation_description() As String
    Dim arrLocation_category() As String

    Dim arrLocation_detail_location() As String
    Dim arrLocation_detail_code() As String
    Dim arrLocation_detail_description() As String

    Dim strLog_book_department As String
    Dim strLog_book_machine As String
    Dim strLog_book_category_from As String
    Dim strLog_book_category_to As String

    Dim strLog_book_employee As String

    ''' <summary>
    ''' Starts at zero while the strings start as Nothing, so an unset hours value reads as zero.
    ''' </summary>
    Dim dblLog_book_hours As Double
    Dim strLog_book_status As String

    Dim strLog_book_tool_from As String
    Dim strLog_book_tool_to As String

    Dim strLog_book_new_file_path As String

    ''' <summary>
    ''' WithEvents lets handlers bind to these buttons through Handles clauses.
    ''' </summary>
    Friend WithEvents tsbtnShow_not_ready As ToolStripButton
    Friend WithEvents tsbtnShow_ready As ToolStripButton
    Friend WithEvents tsbtnShow_mine As ToolStripButton
    Friend WithEvents tsbtnTool As ToolStripButton
    Friend WithEvents tsbtnShow_automation As ToolStripButton
    Friend WithEvents tsddReport As ToolStripDropDown
    Friend WithEvents tsbtnReport As ToolStripDropDownButton
    Friend WithEvents tsbtnReport_location As ToolStripButton
    Friend WithEvents tsbtnReport_status As ToolStripButton

    ''' <summary>
    ''' Until set, timer_start is Date.MinValue, timer_on is False and timer_total is zero.
    ''' </summary>
    Dim timer_start As Date
    Dim timer_on As Boolean
    Dim timer_total As Integer

    Dim imgNew As Image
    Dim imgShow As Image
    Dim imgReport As Image


End Class
