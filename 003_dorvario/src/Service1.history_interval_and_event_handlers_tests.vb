' Declares the types that client code uses with one web service: a serializable enum that picks a
' history time window, and a set of event-handler delegates for finished asynchronous operations.
' Each delegate's name ends in CompletedEventHandler, and its second parameter is the
' CompletedEventArgs type with the same prefix. So a handler written for one operation's
' completion cannot be attached to another operation's event, and each handler reads its results
' only from its own argument type. The delegates hold no state and need no call order; they only
' fix the signature that the sender and the subscriber must share. Option Strict Off lets this
' file use implicit narrowing conversions and late binding, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Chooses the alternative time window for stop-reason history and is exchanged with the service as
''' an Integer-backed enum. XmlSerializer writes the member name rather than the number, so renaming
''' a member such as twentyfour_hours or shift_minus_one changes the text on the wire and breaks
''' matching with the service. The explicit values 0 to 3 keep the numeric form stable for the
''' Serializable attribute and for casts. An unset field defaults to 0, which is none. The XmlType
''' namespace must equal the service's schema namespace, or the element will not bind during
''' serialization.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.mes-vendor.example/ws/Service1")>  _
Public Enum stop_reason_history_alternative_interval As Integer
    
    '''<remarks/>
    none = 0
    
    '''<remarks/>
    shift = 1
    
    '''<remarks/>
    twentyfour_hours = 2
    
    '''<remarks/>
    shift_minus_one = 3
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sf90_create_pallet_flag_record_21_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As sf90_create_pallet_flag_record_21_5_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub should_tool_be_transferredCompletedEventHandler(ByVal sender As Object, ByVal e As should_tool_be_transferredCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sp_whoCompletedEventHandler(ByVal sender As Object, ByVal e As sp_whoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub synch_object_status_mobileCompletedEventHandler(ByVal sender As Object, ByVal e As synch_object_status_mobileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sys_admin_Get_Order_Sensitive_changes_From_number_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As sys_admin_Get_Order_Sensitive_changes_From_number_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sys_admin_Get_Order_Sensitive_changes_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As sys_admin_Get_Order_Sensitive_changes_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sys_admin_Get_Order_Sensitive_changes_Source_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As sys_admin_Get_Order_Sensitive_changes_Source_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub test_SF105CompletedEventHandler(ByVal sender As Object, ByVal e As test_SF105CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub test_fensavo_relog_employeeCompletedEventHandler(ByVal sender As Object, ByVal e As test_fensavo_relog_employeeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub test_bugsnagCompletedEventHandler(ByVal sender As Object, ByVal e As test_bugsnagCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub test_bugsnag_method_logCompletedEventHandler(ByVal sender As Object, ByVal e As test_bugsnag_method_logCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub test_zallevio_M3_callCompletedEventHandler(ByVal sender As Object, ByVal e As test_zallevio_M3_callCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_Remaining_Time_all_Running_MachinesCompletedEventHandler(ByVal sender As Object, ByVal e As update_Remaining_Time_all_Running_MachinesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_SF90_customer_pallet_height_at_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As update_SF90_customer_pallet_height_at_record_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_cancellation_status_to_transferred_by_settingCompletedEventHandler(ByVal sender As Object, ByVal e As update_cancellation_status_to_transferred_by_settingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_local_sys_Monitor_order_sensitive_changesCompletedEventHandler(ByVal sender As Object, ByVal e As update_local_sys_Monitor_order_sensitive_changesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_next_package_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As update_next_package_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_or_create_OPWO_rowCompletedEventHandler(ByVal sender As Object, ByVal e As update_or_create_OPWO_rowCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_planned_setup_and_run_factorCompletedEventHandler(ByVal sender As Object, ByVal e As update_planned_setup_and_run_factorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_started_wo_from_jeeves_planned_orderCompletedEventHandler(ByVal sender As Object, ByVal e As update_started_wo_from_jeeves_planned_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub update_sys_statusCompletedEventHandler(ByVal sender As Object, ByVal e As update_sys_statusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub verify_SF326_stop_code_testCompletedEventHandler(ByVal sender As Object, ByVal e As verify_SF326_stop_code_testCompletedEventArgs)
