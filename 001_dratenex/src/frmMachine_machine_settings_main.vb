' Declares the controls and form-level state of a tabbed DevExpress form, along with its
' constructor and disposal logic. The constructor runs InitializeComponent so the WithEvents
' controls exist before their handlers can fire. Datasets, selection indexes, the machine list and
' the property dictionary live as fields shared by every method of the class. Dispose releases the
' components container before handing off to the base form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMachine_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any method declaring Handles on one of these controls is hooked up when the
    ''' field is assigned, and unhooked from the old instance when it is reassigned.
    ''' </summary>
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpProperty As DevExpress.XtraEditors.GroupControl
    Friend WithEvents seProperty_order As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbeProperty_group_link As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents teProperty_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProperty_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_group_link As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xtpProperty_group As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblpProperty_group As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents xtcMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpProperty_parts_settings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gcProperty_parts As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblProperties As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnShow_properties_parts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxProperties As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnRemove_selected_parts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_selected_machines As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAvailable_property_parts As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_property_machines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcSelected_property_parts As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_property_machines As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A BackgroundWorker runs DoWork off the UI thread, so controls may only be touched from its
    ''' ProgressChanged or RunWorkerCompleted handlers.
    ''' </summary>
    Friend WithEvents bgwLoad_property_machines As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnReload_group As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpProperties As TableLayoutPanel
    Friend WithEvents lblData_source As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeData_source As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSql_query As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeQuery As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblChecklist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeChecklist As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwLoad_query_and_checklist As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' These DataSets start as Nothing, so reading tables from one before it has been assigned
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim dsProperty_group, dsProperty As DataSet
    Dim dsSetting_property_group As DataSet
    Dim dsMachine_machine_property_machines, dsMachine_machine_property_selected, dsMachine_machine_property_available As DataSet
    ''' <summary>
    ''' Starting at -1 rather than the Integer default of 0 keeps the initial value distinct from a
    ''' first row index of 0.
    ''' </summary>
    Dim intSelected_group As Integer = -1
    Dim intProperty_group_record_no As Integer = -1
    Dim intProperty_record_no As Integer = -1
    Dim strMachine_machine_properties_machine_id As String
    Dim intMachine_machine_properties_group_record_link As Integer = -1
    Dim dsMachine_properties_machine_id As DataSet
    Dim dtMachine_machine_setting_machine_type_property As DataTable
    Dim dsMachine_setting_machine_type_property As DataSet
    Dim dsMachine_property_units As DataSet
    ''' <summary>
    ''' Both collections are created here, so they are never Nothing. Dictionary keys use
    ''' case-sensitive ordinal comparison, and calling Add with an existing key throws
    ''' ArgumentException.
    ''' </summary>
    Dim lstMachines As New List(Of String)
    Dim dictProperty As New Dictionary(Of String, DataRow)
    ''' <summary>
    ''' Unlike the -1 fields above, this one starts at 0, and the array below stays Nothing until it
    ''' is assigned.
    ''' </summary>
    Dim intSearched_machine_type_record_link As Integer
    Dim strSearched_machines() As String
    Dim intSearched_property_record_no As Integer
    Dim dsAvailable_property_parts As DataSet
    Dim dsSelected_property_parts As DataSet
    Dim dsSql_queries As DataSet
    Dim dsChecklist As DataSet
    ''' <summary>
    ''' Field initializers run inside the constructor before InitializeComponent, so StrCompany_id
    ''' and StrCompany_key must already be set when the form is created.
    ''' </summary>
    Dim listManager As New ListManager(StrCompany_id, StrCompany_key)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call, not finalization.
        ' Components can be Nothing if nothing ever created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form always releases its own window resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
