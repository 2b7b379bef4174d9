' Designer-generated declarations for a checklist-administration user control, sharing one class
' with other partial files. They cover control limits, a hidden flag, input verification, a
' material filter with a regex option, multi-machine selection and measurement method, plus the
' tables and data sets the control fills later.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses elsewhere in the class bind to them,
    ''' and assigning a new control to a field moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents lblSkip_create_on_activity_create As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUpper_control_limit As System.Windows.Forms.Label
    Friend WithEvents lblLower_control_limit As System.Windows.Forms.Label
    Friend WithEvents txtUpper_control_limit As System.Windows.Forms.TextBox
    Friend WithEvents txtLower_control_limit As System.Windows.Forms.TextBox
    Friend WithEvents chkHidden As System.Windows.Forms.CheckBox
    Friend WithEvents lblHidden As System.Windows.Forms.Label
    Friend WithEvents lblUse_reasonable_limit_as_deviation As System.Windows.Forms.Label
    Friend WithEvents cbxUse_reasonable_limit_as_deviation As System.Windows.Forms.CheckBox
    Friend WithEvents cbUse_input_verification As System.Windows.Forms.CheckBox
    Friend WithEvents cbInput_verification_source As System.Windows.Forms.ComboBox
    Friend WithEvents lblUse_input_verification_header As System.Windows.Forms.Label
    Friend WithEvents lblInput_verification_source_header As System.Windows.Forms.Label
    Friend WithEvents txtMaterialFilter As System.Windows.Forms.TextBox
    Friend WithEvents lblMaterialFilter As System.Windows.Forms.Label
    Friend WithEvents cbMaterialFilterUseRegex As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A CheckedComboBoxEdit lets several machines be checked at once, whereas the ComboBoxEdit
    ''' below holds a single measurement method.
    ''' </summary>
    Friend WithEvents cmbMulti_condition_machines As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cbeMeasurement_method As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMeasurement_method As System.Windows.Forms.Label
    Friend WithEvents lblMeasure_position As System.Windows.Forms.Label

    ''' <summary>
    ''' These DataTable and DataSet references are Nothing until assigned. Any event handler that
    ''' can fire before they are filled must check for Nothing before reading rows.
    ''' </summary>
    Private dtPart_no As DataTable
    Private dtPart_type As DataTable
    Private dtTool_id As DataTable
    Private dtSql_queries As DataTable
    Private dtList As DataTable
    Private dsChecklist As DataSet
    Private dsActionList As DataSet
    Private dsChecklistLines As DataSet
    Private dsMachines As DataSet
    Private strDescription As String

    ''' <summary>
    ''' Like the data fields above, this reference stays Nothing until some code assigns it, so
    ''' callers reached early must check it first.
    ''' </summary>
    Private lhLayout_handler As Layout_Handler
End Class
