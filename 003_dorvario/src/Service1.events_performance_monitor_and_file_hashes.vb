' Declares the completion events of a SOAP client proxy built on SoapHttpClientProtocol, as a
' partial class whose members merge with the rest of Service1 at compile time. Each event has its
' own handler delegate type, so a subscriber's method must match that delegate's signature. Option
' Strict Off permits implicit narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Raising a Visual Basic event with no handlers attached does nothing, so a completion
        ''' with no subscriber goes unseen.
        ''' </summary>
        Public Event fensavo_save_report_settings_data_16_1_122Completed As fensavo_save_report_settings_data_16_1_122CompletedEventHandler
        
        Public Event fensavo_current_performance_monitorCompleted As fensavo_current_performance_monitorCompletedEventHandler
        
        Public Event fensavo_clear_performance_monitorCompleted As fensavo_clear_performance_monitorCompletedEventHandler
        
        Public Event fensavo_get_performance_monitorCompleted As fensavo_get_performance_monitorCompletedEventHandler
        
        Public Event fensavo_get_machine_notesCompleted As fensavo_get_machine_notesCompletedEventHandler
        
        Public Event fensavo_update_machine_note_updated_16_1_105Completed As fensavo_update_machine_note_updated_16_1_105CompletedEventHandler
        
        ''' <summary>
        ''' Events whose names differ only in a numeric suffix are separate members with separate
        ''' delegate types, so a handler attached to one never receives another's completion.
        ''' </summary>
        Public Event fensavo_report_time_per_stopreason_list_16_1_106Completed As fensavo_report_time_per_stopreason_list_16_1_106CompletedEventHandler
        
        Public Event fensavo_report_time_per_stopreason_list_24_7_0Completed As fensavo_report_time_per_stopreason_list_24_7_0CompletedEventHandler
        
        Public Event fensavo_report_production_time_follow_up_excelCompleted As fensavo_report_production_time_follow_up_excelCompletedEventHandler
        
        ''' <summary>
        ''' The two file-hash events are independent, so code that needs both results must subscribe
        ''' to each.
        ''' </summary>
        Public Event fensavo_get_file_hash_for_synched_filesCompleted As fensavo_get_file_hash_for_synched_filesCompletedEventHandler
        
        Public Event fensavo_get_file_hash_for_imagesCompleted As fensavo_get_file_hash_for_imagesCompletedEventHandler
        
        Public Event fensavo_clone_dashboardCompleted As fensavo_clone_dashboardCompletedEventHandler
        
        Public Event fensavo_report_production_report_detailedCompleted As fensavo_report_production_report_detailedCompletedEventHandler
        
        Public Event fensavo_report_production_report_detailed_21_12_0Completed As fensavo_report_production_report_detailed_21_12_0CompletedEventHandler
        
        Public Event fensavo_report_production_report_detailed_22_7_0Completed As fensavo_report_production_report_detailed_22_7_0CompletedEventHandler
        
        Public Event fensavo_report_production_report_detailed_23_1_0Completed As fensavo_report_production_report_detailed_23_1_0CompletedEventHandler
        
        Public Event fensavo_get_object_work_order_pallet_flag_infoCompleted As fensavo_get_object_work_order_pallet_flag_infoCompletedEventHandler
        
        ''' <summary>
        ''' Attach handlers with AddHandler, or with a WithEvents field and a Handles clause; the
        ''' delegate type fixes the arguments the handler receives.
        ''' </summary>
        Public Event fensavo_get_distinct_material_no_for_all_work_orders_materialsCompleted As fensavo_get_distinct_material_no_for_all_work_orders_materialsCompletedEventHandler
    End Class
    
End Namespace
