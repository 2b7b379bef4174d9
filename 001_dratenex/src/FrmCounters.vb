' Declares the counter form's designer-side state: timers, info labels, a debug group of per-coil
' buttons, and per-coil arrays and fields for OPC item names, colours, saved and work-order
' counter values. The constructor builds the controls through InitializeComponent. Dispose
' releases the designer component container and then the base form. Other parts of the partial
' class must supply InitializeComponent and any logic that reads or writes these fields.
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports NCalc
Imports OpcLabs.EasyOpc.DataAccess
Imports Bugsnag
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tmrCheck_events As System.Windows.Forms.Timer
    Friend WithEvents lblWO_info_pos_5 As System.Windows.Forms.Label
    Friend WithEvents lblWO_info_pos_4 As System.Windows.Forms.Label
    Friend WithEvents lblWO_info_pos_3 As System.Windows.Forms.Label
    Friend WithEvents lblWO_info_pos_2 As System.Windows.Forms.Label
    Friend WithEvents lblWO_info_pos_1 As System.Windows.Forms.Label
    Friend WithEvents tmrTEST_Update_count As System.Windows.Forms.Timer
    Friend WithEvents gpbDebug As System.Windows.Forms.GroupBox
    Friend WithEvents btnCoil5_plus_1billion As System.Windows.Forms.Button
    Friend WithEvents btnCoil5_minus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil5_plus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil4_plus_1billion As System.Windows.Forms.Button
    Friend WithEvents btnCoil4_minus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil4_plus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil3_plus_1billion As System.Windows.Forms.Button
    Friend WithEvents btnCoil3_minus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil3_plus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil2_plus_1billion As System.Windows.Forms.Button
    Friend WithEvents btnCoil2_minus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil2_plus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil1_plus_1billion As System.Windows.Forms.Button
    Friend WithEvents btnCoil1_minus_1000 As System.Windows.Forms.Button
    Friend WithEvents btnCoil1_plus_1000 As System.Windows.Forms.Button
    Friend WithEvents tmrWatchdog As System.Windows.Forms.Timer

    Private bolClose_in_progress As Boolean = False
    Private bolSave_needed As Boolean = False
    Private dtLast_statistics_created As Date
    ''' <summary>
    ''' A VB array declared with (5) has six elements, indices 0 through 5, so every per-coil array
    ''' here sized (5) holds six slots.
    ''' </summary>
    Private strParts_running(5) As String
    Private strMachine_id As String
    Private str_read_physical_counter_values_progress As String = ""
    ''' <summary>
    ''' This array is Public, unlike the other per-coil arrays, so code outside the form can read
    ''' and write it directly.
    ''' </summary>
    Public iTEST_Current_count(5) As Double
    Private dtLast_call_to_create_statistics As Date
    Private connection_string As String
    Private iBusy_counter_save_values As Integer = 0
    Private iBusy_counter_update_values As Integer = 0


    Private coil_status(5) As Boolean
    Private work_order_no(5) As String
    Private card_no(5) As String

    Private iSaved_counter_values(5) As Double
    Private iWorkorder_counter_values(5) As Double
    ''' <summary>
    ''' The bound 10 gives eleven elements, indices 0 through 10, which is wider than the six-slot
    ''' per-coil arrays.
    ''' </summary>
    Private dblRecalc_factor(10) As Double
    Private dbllast_counter1 As Double
    Private dbllast_counter2 As Double
    Private dbllast_counter3 As Double
    Private dbllast_counter4 As Double
    Private dbllast_counter5 As Double
    Private strOpc_server_name As String

    ' OPC item names
    Private stropc_item1 As String
    Private stropc_item2 As String
    Private stropc_item3 As String
    Private stropc_item4 As String
    Private stropc_item5 As String

    Private coil_1_color As String
    Private coil_2_color As String
    Private coil_3_color As String
    Private coil_4_color As String
    Private coil_5_color As String
    Private coil_wo_qty(5) As Long

    Private count2 As Integer = 27

    ''' <summary>
    ''' A non-generic ArrayList stores Object items, so readers must cast. It is created with the
    ''' form and so is never Nothing after construction.
    ''' </summary>
    Private arlCoils As New ArrayList

    ''' <summary>
    ''' Field initializers such as the ArrayList and the zeroed counters run before this body, so
    ''' they are already set when InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components can stay Nothing when the designer adds no non-visual components, so it
            ' is checked first. When disposing is False the call comes from finalization, and
            ' managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing this in Finally means the base form is still disposed even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
