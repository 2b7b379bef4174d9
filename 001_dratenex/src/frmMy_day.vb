' Partial Windows Forms class whose shown part declares only fields: controls exposed with
' WithEvents, and private working state. The controls are labels, scroll and action buttons, two
' list boxes with up/down buttons, and a tab page holding a group box and picture box. The state
' fields hold a machine id and description, a start and stop date, stop-reason flags and text, and
' integer counters with a selection flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMy_day
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods that use a Handles clause on these controls attach to their
    ''' events automatically.
    ''' </summary>
    Friend WithEvents lblMy_day1_50_6 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day1_40_5 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day1_30_4 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day1_20_3 As System.Windows.Forms.Label
    Friend WithEvents btnMy_day_scroll_last As System.Windows.Forms.Button
    Friend WithEvents btnMy_day_scroll_first As System.Windows.Forms.Button
    Friend WithEvents btnMy_day_scroll_down As System.Windows.Forms.Button
    Friend WithEvents btnMy_day_scroll_up As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCreate_overtime As System.Windows.Forms.Button
    Friend WithEvents lstStop_reason As System.Windows.Forms.ListBox
    Friend WithEvents btnStop_reason_up As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_down As System.Windows.Forms.Button
    Friend WithEvents btnStop_reasonsave As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_cancel As System.Windows.Forms.Button
    Friend WithEvents btnChange_to_stop_time As System.Windows.Forms.Button
    Friend WithEvents btnChange_day As System.Windows.Forms.Button
    Friend WithEvents btnDelete_overtime As System.Windows.Forms.Button
    Friend WithEvents tabpStop_reason_group As System.Windows.Forms.TabPage
    Friend WithEvents gpbStop_reason_group_head As System.Windows.Forms.GroupBox
    Friend WithEvents picStop_reason_group As System.Windows.Forms.PictureBox
    Friend WithEvents lblStop_reason_group_head As System.Windows.Forms.Label
    Friend WithEvents lblStop_reason_lst_head As System.Windows.Forms.Label
    Friend WithEvents btnStop_reason_group_cancel As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_group_choose As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_group_down As System.Windows.Forms.Button
    Friend WithEvents btnStop_reason_group_up As System.Windows.Forms.Button
    Friend WithEvents lstStop_reason_group As System.Windows.Forms.ListBox
    Friend WithEvents lblStopreason_group_lst_head As System.Windows.Forms.Label

    ''' <summary>
    ''' ArrayList stores Object elements, so items read back need a cast; both lists stay Nothing
    ''' until code assigns them.
    ''' </summary>
    Dim AlMy_day_control As ArrayList
    Dim AlMy_day As ArrayList

    ''' <summary>
    ''' Unlike the Dim fields, which are Private, these Public fields can be set from outside the
    ''' form.
    ''' </summary>
    Public strMachine_id As String
    Public strMachine_description As String

    ''' <summary>
    ''' Date fields default to Date.MinValue and the Boolean to False until assigned.
    ''' </summary>
    Dim dteStart_date As Date
    Dim dteStop_date As Date
    Dim bolToday As Boolean


    Public bolStopreason_by_group As Boolean

    Dim strStop_reason As String

    ''' <summary>
    ''' These Integer fields all start at 0 until assigned.
    ''' </summary>
    Dim intShow_total As Integer

    Dim intShow_first As Integer
    Dim intShow_last As Integer

    ''' <summary>
    ''' intChoose starts at 0 and bolChoose at False.
    ''' </summary>
    Dim intChoose As Integer
    Dim bolChoose As Boolean


End Class
