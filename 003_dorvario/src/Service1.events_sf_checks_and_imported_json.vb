' Declares the completion events of a SOAP HTTP client proxy, since Service1 inherits
' SoapHttpClientProtocol. There is one event per operation, and each is typed by its own handler
' delegate, so subscribers receive that operation's argument shape. With Option Strict Off,
' implicit narrowing conversions and late binding compile in this file, while Option Explicit On
' still demands that every variable be declared. Because the class is Partial, these declarations
' merge into the single Service1 type.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Declared with Public Event and no custom accessors, so handlers are added and removed
        ''' with AddHandler and RemoveHandler, and only code inside Service1 can raise it.
        ''' </summary>
        Public Event fensavo_is_SF292_partCompleted As fensavo_is_SF292_partCompletedEventHandler
        
        Public Event fensavo_check_sf278_inheritedCompleted As fensavo_check_sf278_inheritedCompletedEventHandler
        
        Public Event fensavo_reset_parts_buffer_externalCompleted As fensavo_reset_parts_buffer_externalCompletedEventHandler
        
        Public Event fensavo_get_calvavo_settingsCompleted As fensavo_get_calvavo_settingsCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from fensavo_get_calvavo_settingsCompleted, so a handler attached
        ''' to one never receives the other's results.
        ''' </summary>
        Public Event fensavo_get_calvavo_settings_21_12_0Completed As fensavo_get_calvavo_settings_21_12_0CompletedEventHandler
        
        Public Event fensavo_Elretra_update_pallet_currentCompleted As fensavo_Elretra_update_pallet_currentCompletedEventHandler
        
        Public Event fensavo_export_active_sfCompleted As fensavo_export_active_sfCompletedEventHandler
        
        Public Event fensavo_test_JSON_eventCompleted As fensavo_test_JSON_eventCompletedEventHandler
        
        Public Event fensavo_fetch_SF334_infoCompleted As fensavo_fetch_SF334_infoCompletedEventHandler
        
        Public Event fensavo_SF338_get_scrapreasons_by_categoryCompleted As fensavo_SF338_get_scrapreasons_by_categoryCompletedEventHandler
        
        Public Event fensavo_get_sf348_dataCompleted As fensavo_get_sf348_dataCompletedEventHandler
        
        Public Event fensavo_pelrobex_testCompleted As fensavo_pelrobex_testCompletedEventHandler
        
        Public Event verify_SF326_stop_code_testCompleted As verify_SF326_stop_code_testCompletedEventHandler
        
        ''' <summary>
        ''' These three events concern imported JSON files, and each needs its own AddHandler call,
        ''' because subscribing to one never subscribes to the others.
        ''' </summary>
        Public Event fensavo_get_object_import_json_filesCompleted As fensavo_get_object_import_json_filesCompletedEventHandler
        
        Public Event fensavo_retry_imported_json_file_transferCompleted As fensavo_retry_imported_json_file_transferCompletedEventHandler
        
        Public Event fensavo_cancel_imported_json_file_transferCompleted As fensavo_cancel_imported_json_file_transferCompletedEventHandler
        
        Public Event fensavo_manual_delete_OPWOCompleted As fensavo_manual_delete_OPWOCompletedEventHandler
        
        ''' <summary>
        ''' Its handler type differs from the one on the next event, so a handler written for one of
        ''' the two cannot be attached to the other.
        ''' </summary>
        Public Event fensavo_get_sf90_rowCompleted As fensavo_get_sf90_rowCompletedEventHandler
        
        Public Event fensavo_get_sf90_box_rowCompleted As fensavo_get_sf90_box_rowCompletedEventHandler
        
    End Class
    
End Namespace
