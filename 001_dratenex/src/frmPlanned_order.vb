' Declares one part of a DevExpress form: a set of numbered editor controls, several labels, a
' button, a splash screen manager and the form's own state fields. Because the class is Partial,
' these declarations join the form's other parts at compile time, and WithEvents lets handlers in
' any part attach to these controls through Handles clauses. Controls that share a numeric suffix
' make up one numbered set. Alongside the controls, the form keeps two lists, two flags and
' several strings that its code can share.
Imports DevExpress.XtraEditors.TextEdit

''' <summary>
''' Planning module for transforming work orders into production orders
''' It allows search and create Work orders and Production orders
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' For suffixes 1 to 7, each set has a setup-time text box, a factor-run text box and an
    ''' end-date picker. They are declared from 7 down to 1, so the order of declaration does not
    ''' follow the suffix order.
    ''' </summary>
    Friend WithEvents txtPlanned_order_operation_man_setup_time7 As TextBox
    Friend WithEvents dtpPlanned_order_operation_end_date7 As DateTimePicker
    Friend WithEvents txtPlanned_order_operation_man_factor_run6 As TextBox
    Friend WithEvents txtPlanned_order_operation_man_setup_time6 As TextBox
    Friend WithEvents dtpPlanned_order_operation_end_date6 As DateTimePicker
    Friend WithEvents txtPlanned_order_operation_man_factor_run5 As TextBox
    Friend WithEvents txtPlanned_order_operation_man_setup_time5 As TextBox
    Friend WithEvents dtpPlanned_order_operation_end_date5 As DateTimePicker
    Friend WithEvents txtPlanned_order_operation_man_factor_run4 As TextBox
    Friend WithEvents txtPlanned_order_operation_man_setup_time4 As TextBox
    Friend WithEvents dtpPlanned_order_operation_end_date4 As DateTimePicker
    Friend WithEvents txtPlanned_order_operation_man_factor_run3 As TextBox
    Friend WithEvents txtPlanned_order_operation_man_setup_time3 As TextBox
    Friend WithEvents dtpPlanned_order_operation_end_date3 As DateTimePicker
    Friend WithEvents txtPlanned_order_operation_man_factor_run2 As TextBox
    Friend WithEvents txtPlanned_order_operation_man_setup_time2 As TextBox
    Friend WithEvents dtpPlanned_order_operation_end_date2 As DateTimePicker
    Friend WithEvents txtPlanned_order_operation_man_factor_run1 As TextBox
    Friend WithEvents txtPlanned_order_operation_man_setup_time1 As TextBox
    Friend WithEvents dtpPlanned_order_operation_end_date1 As DateTimePicker
    Friend WithEvents lblPlanned_order_work_order_no As Label
    Friend WithEvents lblPlanned_order_part_no As Label
    ''' <summary>
    ''' These two time editors have no suffix, so they stand apart from the numbered start/stop
    ''' editors below.
    ''' </summary>
    Friend WithEvents teStop_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents teStart_time As DevExpress.XtraEditors.TimeEdit
    ''' <summary>
    ''' Start and stop time editors come in pairs for every suffix from 10 down to 1. Code that
    ''' walks the sets must keep each start paired with the stop of the same number.
    ''' </summary>
    Friend WithEvents tePlanned_order_operation_stop_time10 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time10 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time9 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time9 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time8 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time8 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time7 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time7 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time6 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time6 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time5 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time5 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time4 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time4 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time3 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time3 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_stop_time1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents tePlanned_order_operation_start_time1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btnAdmin_parts As Button
    ''' <summary>
    ''' This DevExpress component shows and closes splash or wait forms, and it is held in a field
    ''' so the form's code can reach it.
    ''' </summary>
    Friend WithEvents ssMgr As DevExpress.XtraSplashScreen.SplashScreenManager
    ''' <summary>
    ''' There are ten machine combo boxes, one for each suffix from 10 to 1, which matches the ten
    ''' start/stop pairs above.
    ''' </summary>
    Friend WithEvents cmbMachine10 As ComboBox
    Friend WithEvents cmbMachine9 As ComboBox
    Friend WithEvents cmbMachine8 As ComboBox
    Friend WithEvents cmbMachine7 As ComboBox
    Friend WithEvents cmbMachine6 As ComboBox
    Friend WithEvents cmbMachine5 As ComboBox
    Friend WithEvents cmbMachine4 As ComboBox
    Friend WithEvents cmbMachine3 As ComboBox
    Friend WithEvents cmbMachine2 As ComboBox
    Friend WithEvents cmbMachine1 As ComboBox

    ''' <summary>
    ''' Both lists are created along with each form instance, so they start empty and are never
    ''' Nothing. ArrayList stores items as Object, so values read back need a cast.
    ''' </summary>
    Dim AlPlanned_order_controls As New ArrayList
    Dim AlPlanned_order As New ArrayList

    Dim strMachine_id As String
    ''' <summary>
    ''' These Public fields can be set from outside before the form is used. The Booleans default to
    ''' False and the Strings to Nothing, so any reader must handle the unset case.
    ''' </summary>
    Public bolCreate As Boolean
    Public bolUpdate As Boolean
    Public StrWork_order_no As String
    Public StrPlanned_machine_id As String
    ''' <summary>
    ''' These private fields are visible in every part of the partial class but not outside it.
    ''' intShow_total starts at 0, and the strings start as Nothing.
    ''' </summary>
    Dim strPart_no As String
    Dim strCaption As String
    Dim intShow_total As Integer

End Class
