' Sets up a SOAP web-service client and declares its events, one for each remote operation, all
' named after the operation with a Completed suffix. Because the class derives from
' SoapHttpClientProtocol, the calls it makes go out as SOAP messages over HTTP to whatever Url
' holds at call time. The constructor gives every new instance a default address, and a caller may
' reassign Url before issuing calls to aim at another server. Each event is typed by its own
' handler delegate, so a subscriber attaches a handler of that specific type. Option Strict Off
' allows implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run first so the protocol's default settings exist before
            ' the address is assigned over them.
            MyBase.New
            ' Every instance starts with this hard-coded endpoint; because the assignment happens
            ' once at construction, changing the target later means setting Url on the instance,
            ' which affects only calls made after that.
            Me.Url = "http://localws.example/localws/service1.asmx"
        End Sub
        
        '''<remarks/>
        Public Event fensavo_get_latest_work_order_with_tool_idCompleted As fensavo_get_latest_work_order_with_tool_idCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_setting_property_groupCompleted As fensavo_create_setting_property_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_setting_property_groupCompleted As fensavo_update_setting_property_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_setting_property_groupCompleted As fensavo_delete_setting_property_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_stop_reasons_by_stop_groupCompleted As fensavo_get_statistics_stop_reasons_by_stop_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistics_run_time_stop_timeCompleted As fensavo_get_statistics_run_time_stop_timeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_tool_setting_tool_propertyCompleted As fensavo_create_tool_setting_tool_propertyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_tool_setting_tool_propertyCompleted As fensavo_get_tool_setting_tool_propertyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_tool_machine_setting_tool_type_propertyCompleted As fensavo_get_tool_machine_setting_tool_type_propertyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_16_1_87Completed As fensavo_report_TAK_data_16_1_87CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_16_1_124Completed As fensavo_report_TAK_data_16_1_124CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_report_TAK_data_21_3_0Completed As fensavo_report_TAK_data_21_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_machine_setting_machine_propertyCompleted As fensavo_get_machine_machine_setting_machine_propertyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_Pyramid_dateCompleted As fensavo_get_Pyramid_dateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_central_local_testCompleted As fensavo_central_local_testCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_pallet_flag_erp_reportingsCompleted As fensavo_get_pallet_flag_erp_reportingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_pallet_flag_erp_reportings_statusCompleted As fensavo_update_pallet_flag_erp_reportings_statusCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_cancel_pallet_flag_erp_reportings_statusCompleted As fensavo_cancel_pallet_flag_erp_reportings_statusCompletedEventHandler
    End Class
    
End Namespace
