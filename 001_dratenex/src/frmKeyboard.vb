' Declares one part of a partial Windows Forms class: the form's controls, including grids, list
' boxes, tab pages, layout panels and a background worker, plus private fields that hold limits,
' field lists, saved choices and a display flag.
Imports System.ComponentModel
Imports dorvario.bugsnag_class
Imports dorvario

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKeyboard
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method in the class bind to these controls' events with a Handles
    ''' clause, and assigning a new instance to one of these fields moves those handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents btnKeyboard_choose_by_grid_choose As System.Windows.Forms.Button
    Friend WithEvents dgvChoose_by_grid As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblChoose_by_grid_header As System.Windows.Forms.Label
    Friend WithEvents btnKeyboard_search_manually As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_minus As System.Windows.Forms.Button
    Friend WithEvents tabpInput_choose_multiple_by_grid As System.Windows.Forms.TabPage
    Friend WithEvents btnChoose_multiple_by_grid_cancel As System.Windows.Forms.Button
    Friend WithEvents btnChoose_multiple_by_grid_ok As System.Windows.Forms.Button
    Friend WithEvents dgvChoose_multiple_by_grid As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblChoose_multiple_by_grid_header As System.Windows.Forms.Label
    Friend WithEvents tabpPush_over_selection As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPush_over_selection_header As System.Windows.Forms.Label
    Friend WithEvents lstSelected_items As System.Windows.Forms.ListBox
    Friend WithEvents lstAvailable_items As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnPush_selected_items As System.Windows.Forms.Button
    Friend WithEvents btnPush_back_items As System.Windows.Forms.Button
    Friend WithEvents btnCancel_selection As System.Windows.Forms.Button
    Friend WithEvents btnSave_selection As System.Windows.Forms.Button
    ''' <summary>
    ''' A BackgroundWorker runs its DoWork handler on a thread-pool thread, so that handler must not
    ''' touch these controls directly.
    ''' </summary>
    Friend WithEvents bgwFrmKeyboard_assign_searchresults As System.ComponentModel.BackgroundWorker
    Friend WithEvents cmdSF190 As Button
    Friend WithEvents btnSpecial_char As Button

    ''' <summary>
    ''' Dim at class level makes these fields Private; until they are assigned, the numbers are 0,
    ''' the flag is False, and the ArrayList, Translate and DataSet references are Nothing.
    ''' </summary>
    Dim iMax_lenght_of_text As Integer
    Dim dblMinValue As Double
    Dim dblMaxValue As Double
    Dim arlFields_to_return As ArrayList
    Dim translation As Translate
    Dim arlFields_to_show As ArrayList
    Dim ds_saved_choices As DataSet
    Dim bolShow_column_names As Boolean
    'True when preload data must be made visible when Input_search is displayed.

End Class
