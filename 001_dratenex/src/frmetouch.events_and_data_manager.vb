' Declares the form's events, public ones that outside code can subscribe to and private ones kept
' inside the class, along with the data manager field whose events the form can handle.
Imports DevExpress.XtraEditors
Imports Advantech.Adam
Imports eltevik
Imports Newtonsoft.Json
Imports DevExpress.CodeParser
Imports System.Web.ClientServices.Providers
Imports System.Web.Script.Serialization
Imports DevExpress.Pdf
Imports System.Security.Policy

Partial Public Class frmetouch
    Inherits XtraForm


    ''' <summary>
    ''' Each public event may have any number of subscribers, and raising one that has none does
    ''' nothing.
    ''' </summary>
    Public Event evteTouch_shiftcode_updated As evteTouch_shiftcode_updatedEventHandler
    Public Event evtEtouch_machine_status_updated As evtEtouch_machine_status_updatedEventHandler
    Public Event evteTouch_real_speed_updated As evteTouch_real_speed_updatedEventHandler
    Public Event evtEtouch_form_resize_end As evtEtouch_form_resize_endEventHandler

    Public Event evtEtouch_running_orders_updated As evtEtouch_running_orders_updatedEventHandler
    Public Event eTouch_resized As eTouch_resizedEventHandler

    ''' <summary>
    ''' Because the field is WithEvents, Handles clauses follow whatever object is assigned here, so
    ''' reassigning it moves those handlers, and while it holds Nothing none of them run.
    ''' </summary>
    Friend WithEvents dmDataManager As clsDataManager

    Public Event evtVerify_machine_status_triggered As evtVerify_machine_status_triggeredEventHandler
    Public Event evtUpdate_planned_and_runnin_orders As evtUpdate_planned_and_runnin_ordersEventHandler

    Public Event evteTouch_SF255_code_scanned As evteTouch_SF255_code_scannedEventHandler
    Public Event evteTouch_OEE_value_changed As evteTouch_OEE_value_changedEventHandler

    Public Event evteTouch_enable_focus_timer As evteTouch_enable_focus_timerEventHandler

    ''' <summary>
    ''' Being private, only code inside this class can raise or handle it.
    ''' </summary>
    Private Event planned_orders_reloaded_with_status As planned_orders_reloaded_with_statusEventHandler

    Public Event eTouch_running_orders_refreshed As eTouch_running_orders_refreshedEventHandler
    Public Event SF88_values_updated As SF88_values_updatedEventHandler

    Public Event evtset_SF197_status_running_order As evtset_SF197_status_running_orderEventHandler
    Private Event evtRunning_orders_reload_required As evtRunning_orders_reload_requiredEventHandler

End Class
