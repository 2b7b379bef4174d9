Imports MQTTnet
Imports System.Drawing
Imports OpcLabs.EasyOpc.DataAccess.Visualization
Imports OpcLabs.EasyOpc.DataAccess.OperationModel

Imports eltevik
Imports dorvario
Imports dorvario.Spc
Imports dorvario.secure_data
Imports System.Web
Imports Bugsnag

Imports Font = System.Drawing.Font
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every field here is declared WithEvents, so handlers in other parts of this partial class
    ''' can attach through Handles clauses, and assigning a new control to a field moves those
    ''' handlers to the new instance.
    ''' </summary>
    Friend WithEvents cbxScrap_reason_for_trigger_setup As ComboBox
    Friend WithEvents lblScrap_reason_for_trigger_setup As Label
    Friend WithEvents txtIP_whitelist As TextBox
    Friend WithEvents lblIP_whitelist As Label
    Friend WithEvents tabpFormula As TabPage
    Friend WithEvents TableLayoutPanel32 As TableLayoutPanel
    Friend WithEvents lblProcess_value_data_collection_formula_formula_header As Label
    Friend WithEvents lblProcess_value_value_min_time_between_changes As Label
    Friend WithEvents lblProcess_value_value_max_time_between_changes As Label
    Friend WithEvents txtProcess_value_value_min_time_between_changes As TextBox
    Friend WithEvents txtProcess_value_value_max_time_between_changes As TextBox
    Friend WithEvents txtMaintenance_ID As TextBox
    Friend WithEvents lblMaintenance_ID As Label
    Friend WithEvents chkExclude_from_scrap_reporting As CheckBox
    Friend WithEvents lblScrap_reason_exclude_from_erp_scrap_reporting As Label
    Friend WithEvents lblValid_until_header As Label
    ''' <summary>
    ''' This is a DevExpress DateEdit rather than a WinForms control, so its value is read through
    ''' the DevExpress editor properties, not a TextBox Text.
    ''' </summary>
    Friend WithEvents txtValid_until As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbxScrap_cycle As CheckBox
    Friend WithEvents lblScrap_cycle As Label
    Friend WithEvents btnTestFormula As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents teProcess_value_data_collection_formula_formula As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblERP_Scrap_code_header As Label
    Friend WithEvents txtERP_Scrap_code As TextBox
    Friend WithEvents tabpProcess_value_CP_CPK As TabPage
    Friend WithEvents TableLayoutPanel33 As TableLayoutPanel
    Friend WithEvents lblProcess_value_data_collection_CPCPK_record_link_header As Label
    Friend WithEvents txtProcess_value_data_collection_CPCPK_record_link As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbProcess_values_use_as_cycle_time As CheckBox
    Friend WithEvents lblProcess_values_use_as_cycle_time As Label
    Friend WithEvents btnSendToFensavo As Button
    Friend WithEvents cbxPalletflag_printer_2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxeTouch_parameters_document_printer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tabpMqTTDataCollection As TabPage
    Friend WithEvents TableLayoutPanel34 As TableLayoutPanel
    Friend WithEvents txtMqttUsername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMqttRegex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMqttPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMqttSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMqTTAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMqttUsername As Label
    Friend WithEvents lblMqTTSubject As Label
    Friend WithEvents lblMqttPassword As Label
    Friend WithEvents lblMqttRegex As Label
    Friend WithEvents lblMqTTAddress As Label
    Friend WithEvents txtMqttPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMqttPort As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents btnMqttCreateDi1Regex As Button
    Friend WithEvents lbleTouch_parameters_label_layout As Label
    Friend WithEvents cmbeTouch_parameters_label_layout As ComboBox
    Friend WithEvents lblProcess_value_udp_port As Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept within Minimum and Maximum, so it needs converting to
    ''' an integer before it can be used as a port number.
    ''' </summary>
    Friend WithEvents nudProcess_value_udp_port As NumericUpDown
    Friend WithEvents lblProcess_value_UDP_regex As Label
    Friend WithEvents txtProcess_parameters_udp_regex As TextBox
    ''' <summary>
    ''' SpinEdit.Value is also a Decimal and needs the same integer conversion before it is used as
    ''' a level.
    ''' </summary>
    Friend WithEvents seStopReasonGroupUserLevel As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblStopReasonGroupUserLevel As Label
    Friend WithEvents TableLayoutPanel35 As TableLayoutPanel
    Friend WithEvents tsmiInternal_activities_measurement_methods As ToolStripMenuItem
    Friend WithEvents tabpMeasurement_methods As TabPage
    Friend WithEvents cmbPriority As ComboBox
    Friend WithEvents cmbKPI_symbol_type As ComboBox

    ''' <summary>
    ''' Private WithEvents lets only this class handle this object's events, and setting the field
    ''' to Nothing detaches those handlers.
    ''' </summary>
    Private WithEvents lhAdmin_user_layouthandler As Layout_Handler

End Class
