' Declares public events on the partial Service1 class, a SOAP client proxy built on
' SoapHttpClientProtocol, with names tied to palette, planned-material, monitor, op-planning,
' counter-reset, stop and part-number operations. Each event has its own delegate type, so a
' handler must match that delegate's signature. Each event also keeps its own handler list, which
' callers join through AddHandler or through a WithEvents field with Handles. In Visual Basic,
' RaiseEvent on an event with no handlers does nothing, so subscribing is optional.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This event is distinct from fensavo_ex_palette_listCompleted below, so code that watches
        ''' both must add a handler to each.
        ''' </summary>
        Public Event fensavo_ex_palettes2Completed As fensavo_ex_palettes2CompletedEventHandler
        
        Public Event fensavo_ex_palette_listCompleted As fensavo_ex_palette_listCompletedEventHandler
        
        Public Event fensavo_ex_planned_material_listCompleted As fensavo_ex_planned_material_listCompletedEventHandler
        
        Public Event fensavo_get_palette_typesCompleted As fensavo_get_palette_typesCompletedEventHandler
        
        Public Event fensavo_get_palette_store_locationsCompleted As fensavo_get_palette_store_locationsCompletedEventHandler
        
        ''' <summary>
        ''' The _2_5 events are separate from fensavo_get_palette_typesCompleted and
        ''' fensavo_get_palette_store_locationsCompleted. A handler added to one is not called when
        ''' the other is raised.
        ''' </summary>
        Public Event fensavo_get_palette_types_2_5Completed As fensavo_get_palette_types_2_5CompletedEventHandler
        
        Public Event fensavo_get_palette_store_locations_2_5Completed As fensavo_get_palette_store_locations_2_5CompletedEventHandler
        
        Public Event fensavo_get_monitor_data_testCompleted As fensavo_get_monitor_data_testCompletedEventHandler
        
        ''' <summary>
        ''' The update and get Margin_Intervals_Monitor events are independent, so a handler on one
        ''' sees nothing raised on the other.
        ''' </summary>
        Public Event fensavo_update_Margin_Intervals_MonitorCompleted As fensavo_update_Margin_Intervals_MonitorCompletedEventHandler
        
        Public Event fensavo_get_Margin_Intervals_MonitorCompleted As fensavo_get_Margin_Intervals_MonitorCompletedEventHandler
        
        ''' <summary>
        ''' Delete and insert completions arrive on separate events, so subscribe to both to follow
        ''' both kinds of Op_Planning_Monitor change.
        ''' </summary>
        Public Event fensavo_delete_Op_Planning_MonitorCompleted As fensavo_delete_Op_Planning_MonitorCompletedEventHandler
        
        Public Event fensavo_insert_Op_Planning_MonitorCompleted As fensavo_insert_Op_Planning_MonitorCompletedEventHandler
        
        Public Event fensavo_reset_own_counter_at_MachineCompleted As fensavo_reset_own_counter_at_MachineCompletedEventHandler
        
        ''' <summary>
        ''' Handlers for stop creation subscribe here, and
        ''' fensavo_get_stop_without_stopreason_3_0_CCompleted further down is a different event.
        ''' </summary>
        Public Event fensavo_create_predefined_stopCompleted As fensavo_create_predefined_stopCompletedEventHandler
        
        Public Event fensavo_get_PartNo_PlanningCompleted As fensavo_get_PartNo_PlanningCompletedEventHandler
        
        ''' <summary>
        ''' This event keeps its own handler list, apart from fensavo_get_PartNo_PlanningCompleted.
        ''' </summary>
        Public Event fensavo_get_PartNo_Planning_2Completed As fensavo_get_PartNo_Planning_2CompletedEventHandler
        
        Public Event fensavo_get_PartList_MonitorCompleted As fensavo_get_PartList_MonitorCompletedEventHandler
        
        ''' <summary>
        ''' Unlike the others, this name has no fensavo_ prefix, so subscribers must use it exactly
        ''' as spelled.
        ''' </summary>
        Public Event get_sys_Monitor_order_sensitive_changesCompleted As get_sys_Monitor_order_sensitive_changesCompletedEventHandler
        
        ''' <summary>
        ''' The _3_0_C suffix belongs to the event name, so Handles clauses and AddHandler calls
        ''' must spell it in full.
        ''' </summary>
        Public Event fensavo_get_stop_without_stopreason_3_0_CCompleted As fensavo_get_stop_without_stopreason_3_0_CCompletedEventHandler
        
    End Class
    
End Namespace
