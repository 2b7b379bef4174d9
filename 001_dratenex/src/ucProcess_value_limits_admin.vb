' Declares the fields of a user control: label and text box pairs for a lower and upper limit, two
' data sets and a layout handler.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucProcess_value_limits_admin
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls; each field is Nothing until
    ''' assigned.
    ''' </summary>
    Friend WithEvents lblLower_std_reasonable_limit As Windows.Forms.Label
    Friend WithEvents lblUpper_std_reasonable_limit As Windows.Forms.Label
    Friend WithEvents txtUpper_std_reasonable_limit As Windows.Forms.TextBox
    Friend WithEvents txtLower_std_reasonable_limit As Windows.Forms.TextBox

    ''' <summary>
    ''' Both data sets start as Nothing, so code must assign them before reading.
    ''' </summary>
    Private dsProcess_values As DataSet
    Private dsAlarms As DataSet

    Private lhLayout_handler As Layout_Handler

End Class
