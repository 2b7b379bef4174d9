' Declares the state of a Windows Forms window built on the OpcLabs EasyOpc libraries. It holds
' the controls for its info, queue, module, settings and OPC test tabs, along with the plain
' fields the form's code shares. Pending work is kept in separate typed queues for OPC writes,
' high- and low-priority SQL writes, log writes and web service writes. Dictionaries keyed by
' integers or strings map process values to OPC addresses, servers, item groups and machines.
' Several subscription managers are declared WithEvents, and a list also holds managers as their
' SubscriptionManager base type.
Imports System.ComponentModel
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports System.Data.SqlClient
Imports opc
Imports fensavo_service
Imports System.Threading
Imports NCalc


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets event handlers bind to these controls with Handles clauses, and
    ''' Friend also makes them reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents tblpInfo As TableLayoutPanel
    Friend WithEvents tcMain As TabControl
    Friend WithEvents tpInfo As TabPage
    Friend WithEvents tpQueue As TabPage
    Friend WithEvents tblpQueue As TableLayoutPanel
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents tblpVersion As TableLayoutPanel
    Friend WithEvents gbxWs_queue As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cbxWs_queue_active As CheckBox
    Friend WithEvents pbWs_queue As ProgressBar
    Friend WithEvents gbxModules As GroupBox
    Friend WithEvents tblpModules_info As TableLayoutPanel
    Friend WithEvents lblModules_running_label As Label
    Friend WithEvents lblModules_running As Label
    Friend WithEvents tpModules As TabPage
    Friend WithEvents tlpModules As TableLayoutPanel
    Friend WithEvents gbxModule_list As GroupBox
    Friend WithEvents lbxModules As ListBox
    Friend WithEvents tabp_settings As TabPage
    Friend WithEvents btnFensavo_local As Button
    Friend WithEvents tabpOpc_test As TabPage
    Friend WithEvents tblpOpc_test As TableLayoutPanel
    Friend WithEvents gbpOpc_da As GroupBox
    Friend WithEvents tblpOPC_da As TableLayoutPanel
    Friend WithEvents btnTest_opc_da As Button
    Friend WithEvents lblMachine_da As Label
    Friend WithEvents lblOPC_item_da As Label
    Friend WithEvents lblOPC_server_class_da As Label
    Friend WithEvents tbxMachine_da As TextBox
    Friend WithEvents tbxOPC_item_da As TextBox
    Friend WithEvents tbxServer_class_da As TextBox
    Friend WithEvents gbpOPC_ua As GroupBox
    Friend WithEvents tblpOPC_ua As TableLayoutPanel
    Friend WithEvents lblOPC_da_read_value As Label
    Friend WithEvents lblOPC_ue_endpointdescriptor As Label
    Friend WithEvents lblOPC_ua_nodedescriptor As Label
    Friend WithEvents lblOPC_ua_read_value As Label
    Friend WithEvents btnTest_opc_ua As Button
    Friend WithEvents tbxEndPointDescriptor As TextBox
    Friend WithEvents tbxNodeDescriptor As TextBox
    Friend WithEvents lblOPC_ua_timestamp As Label
    ''' <summary>
    ''' Fully qualified because the imported System.Threading namespace also defines a Timer; these
    ''' Forms timers raise Tick on the UI thread.
    ''' </summary>
    Friend WithEvents tmrDelete_log_files As System.Windows.Forms.Timer
    Friend WithEvents tmrValue_on_change_new_value As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents cbxCheck_signal_quality As CheckBox
    Friend WithEvents gbxFensavo_local_settings As GroupBox
    Friend WithEvents btnOPC_ua_write As Button
    Friend WithEvents tbxOPC_ua_write As TextBox

    ''' <summary>
    ''' Dim at class level declares private fields; numbers start at zero and tables at Nothing
    ''' until assigned.
    ''' </summary>
    Dim intSubscription_rate As Integer
    Dim dtProcess_data_table As DataTable
    Dim dtProcess_value_limits As DataTable
    Dim intSuccessfull_subscriptions As Integer

    ''' <summary>
    ''' Each queue holds one kind of pending write, and SQL writes are split across two queues by
    ''' priority so they can be drained in a chosen order.
    ''' </summary>
    Dim opcWrite_queue As New SingleQueue(Of OPC_Write_Value)
    Dim sqlHigh_priority_write_queue As New SingleQueue(Of SQL_Write)
    Dim sqlLow_priority_write_queue As New SingleQueue(Of SQL_Write)
    Dim logWrite_queue As New SingleQueue(Of Logg_Write)

    Dim wsWrite_queue As New SingleQueue(Of Webservice_Write)

    ''' <summary>
    ''' Dictionary throws on a duplicate Add and on reading a missing key through the indexer, so
    ''' lookups by integer key need ContainsKey or TryGetValue first.
    ''' </summary>
    Dim dictProcess_value_address As New Dictionary(Of Integer, OPC_Address)


    Dim strCurrdir As String
    Dim strOpc_connector_dir As String
    Dim strCompany_file As String
    Dim strSubscription_time_file As String
    Dim strCopy_to_fensavo_file As String
    Dim strCheck_signal_quality_file As String
    Dim strAlternate_connection_string_file As String
    Dim strAlternate_fensavo_local_connection_string_file As String
    Dim strHeartbeat_restart_file As String

    Dim strSplit_constant As String
    ''' <summary>
    ''' Both maps are keyed by string; the item map keeps a list of DAItemGroupArguments per key, so
    ''' several items can share one key.
    ''' </summary>
    Dim dictServer_map As New Dictionary(Of String, OpcLabs.EasyOpc.ServerDescriptor)
    Dim dictItem_map As New Dictionary(Of String, List(Of DAItemGroupArguments))
    Dim dictMachines As New Dictionary(Of String, OPC_Machine)

    ''' <summary>
    ''' These string settings stay Nothing until assigned, so code that uses them must run after
    ''' they are set.
    ''' </summary>
    Dim company_id As String
    Dim company_key As String
    Dim strSystem_connection_string As String
    Dim intResubscribe_rate As Integer
    Dim strFensavo_local_connection_string As String
    Dim strFensavo_local_server As String
    Dim strFensavo_local_login As String
    Dim strFensavo_local_password As String

    Dim lstOpc_logg_tables As New List(Of OPC_logg_table)

    Dim intOPC_copy_time As Integer

    Dim intTransactions_copied As Integer
    Dim intTransactions_failed As Integer

    Dim dtLatest_run As DateTime

    Dim tot_wait_before_closing As Integer

    Dim intMin_count_before_alarm As Integer
    Dim intMin_count_before_scrap As Integer


    Dim dtLatest_subscription_time As DateTime

    Dim bolWarned_for_lack_of_subscriptions As Boolean
    Dim lngMax_time_without_subscription As Long

    Dim zumbach As Zumbach_frame

    Dim intSearch_opc_write_found As Integer

    Dim dtLatest_opc_write_run As DateTime

    Dim dictProcess_parameters As New Dictionary(Of Integer, ProcessParameter)

    ''' <summary>
    ''' Maps a DAItemDescriptor back to an integer, so lookups depend on how DAItemDescriptor
    ''' compares for equality as a dictionary key.
    ''' </summary>
    Dim dictRecord_no_Item_descriptor_map As New Dictionary(Of DAItemDescriptor, Integer)

    Dim lstModules As New List(Of ProcessValueModule)

    Dim strCSV_source_folder As String

    ''' <summary>
    ''' Each integer key maps to a list of LogOnChangeValue entries; a key with no entries may be
    ''' absent rather than mapped to an empty list.
    ''' </summary>
    Dim dictChange_on_other_values As New Dictionary(Of Integer, List(Of LogOnChangeValue))


    ''' <summary>
    ''' Declared WithEvents so events of the settings window can be handled by this form with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents frmServer_settings As frmOpc_fensavo_local

    Friend WithEvents statusViewManager As StatusViewManager
    Friend WithEvents constantSubscriptionManager As ConstantSubscriptionManager
    Friend WithEvents opcUASubsctiptionManager As OPCUASubscriptionManager
    Friend WithEvents wittraSubscriptionManager As WittraSubscriptionManager
    Friend WithEvents stopReasonSubscriptionManager As StopReasonSubscriptionManager
    Friend WithEvents HttpSubscriptionManager As HttpSubscriptionManager
    Friend WithEvents mqttSubscriptionManager As MqTTSubscriptionManager
    Friend WithEvents formulaSubscriptionManager As FormulaSubscriptionManager

    ''' <summary>
    ''' Typed as the SubscriptionManager base, so managers of different kinds can be stored and
    ''' iterated together.
    ''' </summary>
    Dim ActiveManagers As New List(Of SubscriptionManager)


    ''' <summary>
    ''' Private here is equivalent to Dim at class level; this field and the next hold two distinct
    ''' manager types, DataManager and clsDataManager.
    ''' </summary>
    Private dataManager As DataManager

    Dim dmDataManager As clsDataManager

    ''' <summary>
    ''' Holds ProcessParameter entries separately from the integer-keyed parameter dictionary, so
    ''' the same parameter can appear in both collections.
    ''' </summary>
    Dim lstValue_on_change As New List(Of ProcessParameter)


End Class
