Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets Handles clauses bind; assigning a new object to the field moves the handlers
    ''' to it.
    ''' </summary>
    Friend WithEvents tsmiAdmin_tool_menu_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_tool_menu_tool_insert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_tool_menu_saved_points As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gbxMachine_settings_escalation As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachine_setting_level3_message_group As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_level2_message_group As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_level1_message_group As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_escalation_level3_minutes As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_escalation_level2_minutes As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_escalation_level1_minutes As System.Windows.Forms.Label
    Friend WithEvents cmbMachine_settings_level3_message_group As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMachine_settings_level2_message_group As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMachine_settings_level1_message_group As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' NumericUpDown values are Decimal and are clamped to the control's Minimum and Maximum.
    ''' </summary>
    Friend WithEvents nudMachine_setting_escalation_level3_minutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMachine_setting_escalation_level2_minutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMachine_setting_escalation_level1_minutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbxMachine_settings_mail_on_deescalation As System.Windows.Forms.CheckBox
    Friend WithEvents cbxMachine_setting_use_escalation As System.Windows.Forms.CheckBox
    Friend WithEvents tsmiAdmin_customerspecific_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSetOwnPassword As ToolStripMenuItem

    ''' <summary>
    ''' Public mutable fields; the constructor only copies the two values.
    ''' </summary>
    Private Class OverviewRecordNoDays
        Public record_no As Integer
        Public days As Integer
        Public Sub New(record_no As Integer, days As Integer)
            Me.record_no = record_no
            Me.days = days
        End Sub
    End Class
    Public Delegate Sub Activitylist_reload_neededEventHandler()
    ''' <summary>
    ''' Members take the default values planned = 0, running = 1, finished = 2, so reordering or
    ''' inserting members changes any stored or compared integer.
    ''' </summary>
    Private Enum ordertypes
        planned
        running
        finished
    End Enum
    Public Delegate Sub set_status_textCallback(strText As String)
    ''' <summary>
    ''' Shows a progress text in the title bar. Can be called from any thread: off the UI thread it
    ''' re-invokes itself through set_status_textCallback.
    ''' </summary>
    Public Sub set_status_text(strText As String)
        Try
            If Me.InvokeRequired Then
                Me.Invoke(New set_status_textCallback(AddressOf set_status_text), strText)
            Else
                Me.Text = strText
                Me.Refresh()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmClient - set_status_text, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Readies the right-click menu for the overview just shown (the statistics charts pass
    ''' "Statistics"): it belongs to the form's bar manager and starts without items.
    ''' </summary>
    Private Sub create_overview_menu(ByVal strOverview As String)
        Try
            pumPopup_menu.Manager = bmBarmanager
            pumPopup_menu.ItemLinks.Clear()
        Catch ex As Exception
            logg("Errors occurred in frmClient - create_overview_menu (" & strOverview & "), message : " & ex.Message)
        End Try
    End Sub
End Class
