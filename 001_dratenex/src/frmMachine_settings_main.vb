' Part of a DevExpress form class that holds its editor controls, two BackgroundWorker components
' and the data sets, sentinel integers and lookup collections that the rest of the class shares.
' The constructor builds the controls through InitializeComponent, and Dispose releases the
' designer's component container before handing off to the base form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMachine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents teMachine_setting_machine_ids As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMachine_setting_machine_ids As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_setting_part_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_setting_part_no As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The WithEvents declaration lets Handles clauses elsewhere in the class bind to this worker's
    ''' events.
    ''' </summary>
    Friend WithEvents bgwLoad_part_type_and_part_no As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnAdd_machine_id_machine_setting As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbeMachine_setting_machine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnShow_machine_view As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpProperty_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gpMachine_setting_property_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cbeUnit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblUnit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_property_units As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents teProperty_note As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProperty_note As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_field_length As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seProperty_field_length As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnReload_group As DevExpress.XtraEditors.SimpleButton

#Region "Attributes"
#Region "Graphic"
    Dim dsProperty_group As DataSet
    Dim dsProperty As DataSet
    Dim dsMachine_property_group As DataSet
    Dim dsMachine_property_machine As DataSet
    Dim dsMachine_property_selected As DataSet
    Dim dsMachine_property_available As DataSet
    ''' <summary>
    ''' These integer fields start at -1 rather than the Integer default of 0, so code can tell an
    ''' unset value from record 0.
    ''' </summary>
    Dim intSelected_group As Integer = -1
    Dim intProperty_record_no As Integer = -1
    Dim strMachine_properties_machine_id As String
    Dim intMachine_properties_group_record_link As Integer = -1
    Dim dsMachine_properties_part_no As DataSet
    Dim dsMachine_properties_party_type As DataSet
    Dim dtMachine_setting_part_type_property As DataTable
    Dim dsMachine_setting_part_type_property As DataSet
    Dim dsMachine_property_units As DataSet
    ''' <summary>
    ''' The list and dictionary are created when the form is constructed, so they are never Nothing
    ''' and can be added to straight away.
    ''' </summary>
    Dim lstMachines As New List(Of String)
    Dim dictProperty As New Dictionary(Of String, DataRow)
    Dim intSearched_part_type_record_link As Integer
    Dim strSearched_part_no As String
    Dim strSearched_machines() As String
#End Region
#End Region
#Region "Composition"
    ''' <summary>
    ''' Keyed by string, this keeps one GridScrollPosition per key for the life of the form.
    ''' </summary>
    Private dictScroll_position As New Dictionary(Of String, frmMachine_settings_main.GridScrollPosition)
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because it creates the controls that the WithEvents
    ''' fields refer to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container exists only when the designer created components that need it, so it is
        ' checked for Nothing first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's Dispose is called whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub
End Class
