' Holds the shared state for a DevExpress form that sets up tool and machine properties. The form
' shows property groups, units and the machines available and selected for a property in grids. It
' declares the controls, the background workers that load its data, and the datasets, lists and
' dictionaries its handlers keep between calls. The constructor builds the designer controls
' first, and Dispose releases the component container before handing off to the base form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Newtonsoft.Json.Linq
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmTool_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTool_machine_setting_tool_id As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Because of WithEvents, any handler in the class written with a Handles clause for this
    ''' worker's DoWork or RunWorkerCompleted events is connected to it automatically.
    ''' </summary>
    Friend WithEvents bgwLoad_machine_id_tool_type As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnAdd_tool_id_tool_machine_setting As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbeTool_machine_setting_machine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents gpProperty_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gpMachine_setting_property_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cbeUnit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblUnit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_property_units As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents teProperty_note As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProperty_note As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_field_length As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seProperty_field_length As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents bgwLoad_property_group As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnReload_group As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtpProperty_machine_settings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents gcProperty_tool As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents lblProperties As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxProperties As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnShow_properties_tool As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_selected_tool As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_selected_tool As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcpAvailable_machines As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_property_machines As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_property_machines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcpSelected_machines As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_property_machines As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_property_machines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_property_machine_tools As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_property_machines As System.ComponentModel.BackgroundWorker

    Dim dsProperty As DataSet
    Dim dsProperty_group As DataSet


    ''' <summary>
    ''' All datasets start as Nothing, so code that reads them must run only after they have been
    ''' filled.
    ''' </summary>
    Dim dsTool_machine_property_group As DataSet

    ' used to store the tool machine setting property data returned from the database
    Dim dsTool_machine_property_machines As DataSet

    ' used to hold the current tool machine settings to load to the grid
    Dim dsTool_machine_property_selected As DataSet

    ' used to hold the available machine properties to load to the grid
    Dim dsTool_machine_property_available As DataSet

    ' variables to store the selected property group
    Dim intSelected_group As Integer = -1

    ''' <summary>
    ''' Starts at -1, the same value as intSelected_group and
    ''' intTool_machine_properties_group_record_link.
    ''' </summary>
    Dim intProperty_record_no As Integer = -1

    Dim strTool_machine_properties_machine_id As String
    Dim intTool_machine_properties_group_record_link As Integer = -1

    Dim dsTool_machine_properties_tool_id As DataSet

    Dim dsMachine_properties_party_type As DataSet

    Dim dtTool_machine_setting_tool_type_property As DataTable
    Dim dsTool_machine_setting_tool_type_property As DataSet

    Dim dsMachine_property_units As DataSet

    ''' <summary>
    ''' Created along with the form, so Add and Contains work without a Nothing check.
    ''' </summary>
    Dim lstMachines As New List(Of String)


    ''' <summary>
    ''' By default its string keys are case-sensitive, and calling Add with a key that is already
    ''' present throws an ArgumentException.
    ''' </summary>
    Dim dictProperty As New Dictionary(Of String, DataRow)


    ''' <summary>
    ''' Has no initializer, so it starts at 0 and not at the -1 used by the other record fields.
    ''' </summary>
    Dim intSearched_tool_type_record_link As Integer
    Dim strSearched_tool_id As String
    ''' <summary>
    ''' Declared without a size, so the array stays Nothing until it is assigned.
    ''' </summary>
    Dim strSearched_tools() As String

    ''' <summary>
    ''' Because of WithEvents, Handles clauses for this field follow whatever object is assigned to
    ''' it later.
    ''' </summary>
    Dim WithEvents lhLayout_handler As Layout_Handler


    ''' <summary>
    ''' Keeps one GridScrollPosition for each string key, so several grids can each keep their own
    ''' scroll position.
    ''' </summary>
    Dim dictScroll_position As New Dictionary(Of String, GridScrollPosition)


    ''' <summary>
    ''' Starts at -1, like the other record number fields.
    ''' </summary>
    Dim intSearched_property_record_no As Integer = -1

    Dim dsAvailable_property_machines As DataSet
    Dim dsSelected_property_machines As DataSet

    ''' <summary>
    ''' InitializeComponent must run first, because the controls and workers declared above stay
    ''' Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and the managed container
        ' must not be touched, so the check skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called in both cases so that the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
