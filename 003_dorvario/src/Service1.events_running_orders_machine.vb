Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_dsCompleted As fensavo_get_running_orders_machine_dsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_ds_2Completed As fensavo_get_running_orders_machine_ds_2CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_ds_3_0_NCompleted As fensavo_get_running_orders_machine_ds_3_0_NCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_dsCompleted As fensavo_get_running_orders_dsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_on_machineCompleted As fensavo_get_running_orders_on_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_specified_orderCompleted As fensavo_get_running_orders_machine_specified_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_specified_order_3_0_BCompleted As fensavo_get_running_orders_machine_specified_order_3_0_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_specified_order_3_0_CCompleted As fensavo_get_running_orders_machine_specified_order_3_0_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_card_noCompleted As fensavo_get_running_orders_machine_card_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_running_orders_machine_card_no_2_5Completed As fensavo_get_running_orders_machine_card_no_2_5CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_finished_orders_machineCompleted As fensavo_get_finished_orders_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_finished_orders_machine_2_6_ACompleted As fensavo_get_finished_orders_machine_2_6_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_finished_orders_machine_3_0_ACompleted As fensavo_get_finished_orders_machine_3_0_ACompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_finished_orders_machine_3_0_BCompleted As fensavo_get_finished_orders_machine_3_0_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_finished_orders_machine_24_1_0Completed As fensavo_get_finished_orders_machine_24_1_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_version_informationCompleted As fensavo_get_version_informationCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_version_information_3_0_BCompleted As fensavo_get_version_information_3_0_BCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_planned_orders_machineCompleted As fensavo_get_planned_orders_machineCompletedEventHandler
        
    End Class
    
End Namespace
