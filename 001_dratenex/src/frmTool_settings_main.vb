' Declares the state of a DevExpress form that pairs tools with locked properties. It holds two
' available/selected grid pairs: one is keyed by a tool chosen in a search lookup, the other by a
' property chosen in a combo box. Each pair has add, delete and search buttons and a
' BackgroundWorker for loading. The remaining fields are private datasets, strings and integers;
' none has an initializer, so each stays Nothing or zero until assigned.
Imports System.ComponentModel
Imports Fensavo_base
Imports Fensavo_graphs
Imports Fensavo_pivot
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Components added to this container are disposed together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these controls are Friend WithEvents, handlers can be wired with Handles clauses,
    ''' and assigning a new instance to a field moves those handlers to it automatically.
    ''' </summary>
    Friend WithEvents btnDelete_locked_selected_tool_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_locked_selected_tool_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents gpcProperties As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents lblProperties2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbLocked_properties As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSearch_locked_tools As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete_locked_selected_tool As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_locked_selected_tool As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpcAvailable2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcLocked_available_property_tool As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLocked_available_property_tool As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gpcSelected2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcLocked_selected_property_tool As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLocked_selected_property_tool As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread, while RunWorkerCompleted returns to
    ''' the UI thread when the worker was started from it, so only the completed handler may touch
    ''' these grids.
    ''' </summary>
    Friend WithEvents bgwLoad_locked_available_and_selected_tools As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_locked_available_and_selected_properties As System.ComponentModel.BackgroundWorker
    Friend WithEvents gpcTool As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents lblTool As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch_locked_properties As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbLocked_properties_tool_id As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gpcAvailable As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcLocked_available_tool_property As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLocked_available_tool_property As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gpcSelected As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcLocked_selected_tool_property As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLocked_selected_tool_property As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' Dim at class level makes these DataSets Private to the class; each is Nothing until
    ''' assigned, so code must check before reading Tables.
    ''' </summary>
    Dim dsProperty As DataSet
    Dim dsProperty_group As DataSet
    Dim dsTool_property_group As DataSet
    Dim dsTool_property_tools As DataSet
    Dim dsTool_property_selected As DataSet
    Dim dsTool_property_available As DataSet
    Dim dsTool_property_selected_locked As DataSet
    Dim dsTool_property_available_locked As DataSet

    Dim dsProperty_tools_selected_locked As DataSet
    Dim dsProperty_tools_available_locked As DataSet

    ''' <summary>
    ''' Both tool-id strings start as Nothing rather than an empty string: VB's = operator treats
    ''' Nothing and "" as equal, but calling Length or Trim on Nothing throws.
    ''' </summary>
    Dim strTool_properties_tool_id As String
    Dim strLocked_tool_properties_tool_id As String
    Dim dsMachine_properties_tool_id As DataSet
    Dim dtTool_setting_tool_type_property As DataTable
    Dim dsTool_setting_tool_type_property As DataSet
    Dim dsMachine_property_units As DataSet
    ''' <summary>
    ''' Without an initializer this Integer starts at 0, the same as an explicitly stored zero, so 0
    ''' cannot tell "never searched" apart from a stored value.
    ''' </summary>
    Dim intSearched_tool_type_record_link As Integer

    ''' <summary>
    ''' This array starts as Nothing rather than empty; test for Nothing before reading Length or
    ''' looping over it.
    ''' </summary>
    Dim strSearched_tools() As String
    Dim intSearched_property_record_no As Integer

    Dim dsAvailable_property_tools As DataSet
    Dim dsSelected_property_tools As DataSet

    Dim dsSql_queries As DataSet
    Dim dsChecklist As DataSet

    Dim dsDefault_tool_settings_available As DataSet
    Dim dsDefault_tool_settings_selected As DataSet

    ''' <summary>
    ''' These four Integers start at 0, which is also the handle of the first data row in a
    ''' DevExpress grid, so a value of 0 cannot mean "no saved position".
    ''' </summary>
    Dim selRow_right As Integer
    Dim firstRow_right As Integer
    Dim selRow_left As Integer
    Dim firstRow_left As Integer
End Class
