' Declares a DevExpress XtraForm's controls, four BackgroundWorker components and the form-level
' DataSets, lists and sentinel values that its event handlers share. The controls are grouped
' under XtraTab pages, each pairing an available grid with a selected grid and add/remove buttons.
' The constructor does nothing but call InitializeComponent. Field initializers such as lstParts,
' dictProperty and listManager therefore run before InitializeComponent, when no control exists
' yet. Dispose releases the components container before handing off to the base form.
Imports System.Data.Odbc
Imports DevExpress.Mvvm.Native
Imports DevExpress.Office.Layout
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonEdit
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport.Xls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports MQTTnet.Internal
Imports Okuma.NotificationSystem
Imports OpcLabs.EasyOpc.DataAccess.OpcValue
Imports balt.base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPart_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first in the constructor, since every WithEvents control field
    ''' stays Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A finalizer-driven call passes disposing False, so only managed components are released
        ' on an explicit Dispose, and a form with no designer components (components Nothing)
        ' skips that step.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base XtraForm dispose runs for both values of disposing, so it is reached even when
        ' the components container was never created.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these workers are declared WithEvents, handlers can attach through Handles clauses
    ''' on DoWork and RunWorkerCompleted without explicit AddHandler calls.
    ''' </summary>
    Friend WithEvents bgwLoad_part_type_and_part_no As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpProperty As DevExpress.XtraEditors.GroupControl
    Friend WithEvents seProperty_order As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbeProperty_group_link As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents teProperty_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProperty_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_group_link As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xtpProperty_group As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblpProperty_group As TableLayoutPanel
    Friend WithEvents xtcMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpProperty_parts_settings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gcProperty_parts As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblProperties As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnShow_properties_parts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxProperties As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnRemove_selected_parts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_selected_parts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_property_parts As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_property_parts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_property_parts As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_property_parts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_property_parts As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnReload_group As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpPart_settings_properties As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblChecklist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSql_query As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblData_source As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeData_source As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeQuery As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeChecklist As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwLoad_query_and_checklist As System.ComponentModel.BackgroundWorker
    Friend WithEvents tabpProperty_settings_default As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents gpDefault_part_settings As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnRemove_selected_default_part_settings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_selected_default_part_settings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcAvailable As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_default_part_settings As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_default_part_settings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcSelected As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_default_part_settings As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_default_part_settings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnApply_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_default_setting_part As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' All four integers default to 0, which is itself a valid row handle and top row index, so
    ''' reading them before they are assigned yields the first row rather than an empty marker.
    ''' </summary>
    Dim AvailableFocusedRowHandle, AvailableTopRowIndex, SelectedFocusedRowHandle, SelectedTopRowIndex As Integer
    ''' <summary>
    ''' None of these DataSets is created here, so each is Nothing until assigned and any code
    ''' reading them must not run before the matching load.
    ''' </summary>
    Dim dsDefault_tool_settings_available, dsDefault_tool_settings_selected As DataSet
    Dim dsProperty_group As DataSet
    Dim dsProperty As DataSet
    Dim dsPart_property_group As DataSet
    Dim dsPart_property_parts As DataSet
    Dim dsPart_property_selected As DataSet
    Dim dsPart_property_available As DataSet

    ''' <summary>
    ''' These start at -1 instead of the Integer default of 0, so a value of 0 cannot be confused
    ''' with the unassigned state.
    ''' </summary>
    Dim intSelected_group As Integer = -1
    Dim intProperty_record_no As Integer = -1
    Dim strPart_properties_part_no As String
    Dim intPart_properties_group_record_link As Integer = -1

    'For property settings
    Dim dsMachine_properties_part_no As DataSet
    Dim dsMachine_properties_party_type As DataSet
    Dim dtPart_setting_part_type_property As DataTable
    Dim dsPart_setting_part_type_property As DataSet
    Dim dsMachine_property_units As DataSet
    ''' <summary>
    ''' Both collections are created at field initialization, so they are never Nothing and start
    ''' empty for each form instance.
    ''' </summary>
    Dim lstParts As New List(Of String)
    ''' <summary>
    ''' The keys are Strings, so a lookup through the indexer throws on a missing key and an Add
    ''' with a duplicate key throws as well.
    ''' </summary>
    Dim dictProperty As New Dictionary(Of String, DataRow)
    Dim intSearched_part_type_record_link As Integer
    ''' <summary>
    ''' The array is declared but not allocated, so it stays Nothing until assigned and reading
    ''' Length or indexing it before then throws.
    ''' </summary>
    Dim strSearched_parts() As String
    Dim intSearched_property_record_no As Integer
    Dim dsAvailable_property_parts As DataSet
    Dim dsSelected_property_parts As DataSet
    ''' <summary>
    ''' It is declared WithEvents without New, so its events can be handled through Handles clauses
    ''' only once an instance is assigned.
    ''' </summary>
    Dim WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' StrCompany_id and StrCompany_key are read once, when the form instance is constructed, so
    ''' later changes to them do not reach this ListManager.
    ''' </summary>
    Dim listManager As New ListManager(StrCompany_id, StrCompany_key)
    Dim dsSql_queries As DataSet
    Dim dsChecklist As DataSet

End Class
