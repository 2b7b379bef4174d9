Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private Sub Onfensavo_apply_default_tool_settings_to_all_toolsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_apply_default_tool_settings_to_all_toolsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_apply_default_tool_settings_to_all_toolsCompleted(Me, New fensavo_apply_default_tool_settings_to_all_toolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_apply_default_tool_settings_to_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_apply_default_tool_settings_to_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_apply_default_tool_settings_to_tool", New Object() {company_id, company_key, tool_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_apply_default_tool_settings_to_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_apply_default_tool_settings_to_tool", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_apply_default_tool_settings_to_tool(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_apply_default_tool_settings_to_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_apply_default_tool_settings_to_toolAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_apply_default_tool_settings_to_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            If (Me.fensavo_apply_default_tool_settings_to_toolOperationCompleted Is Nothing) Then
                Me.fensavo_apply_default_tool_settings_to_toolOperationCompleted = AddressOf Me.Onfensavo_apply_default_tool_settings_to_toolOperationCompleted
            End If
            Me.InvokeAsync("fensavo_apply_default_tool_settings_to_tool", New Object() {company_id, company_key, tool_id}, Me.fensavo_apply_default_tool_settings_to_toolOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_apply_default_tool_settings_to_toolOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_apply_default_tool_settings_to_toolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_apply_default_tool_settings_to_toolCompleted(Me, New fensavo_apply_default_tool_settings_to_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_setting_input_groups_for_mach"& _ 
            "ine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setting_input_groups_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_setting_input_groups_for_machine", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_setting_input_groups_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_setting_input_groups_for_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_setting_input_groups_for_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_setting_input_groups_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_setting_input_groups_for_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_setting_input_groups_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_setting_input_groups_for_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_setting_input_groups_for_machineOperationCompleted = AddressOf Me.Onfensavo_get_setting_input_groups_for_machineOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_setting_input_groups_for_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_setting_input_groups_for_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_setting_input_groups_for_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_setting_input_groups_for_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_setting_input_groups_for_machineCompleted(Me, New fensavo_get_setting_input_groups_for_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_missing_tool_inserts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_create_missing_tool_inserts(ByVal company_id As String, ByVal company_key As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_create_missing_tool_inserts", New Object() {company_id, company_key})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_missing_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_missing_tool_inserts", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_missing_tool_inserts(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_missing_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_create_missing_tool_insertsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_missing_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_create_missing_tool_insertsOperationCompleted Is Nothing) Then
                Me.fensavo_create_missing_tool_insertsOperationCompleted = AddressOf Me.Onfensavo_create_missing_tool_insertsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_create_missing_tool_inserts", New Object() {company_id, company_key}, Me.fensavo_create_missing_tool_insertsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_missing_tool_insertsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_missing_tool_insertsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_missing_tool_insertsCompleted(Me, New fensavo_create_missing_tool_insertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_material_reporting_info_20_0_2"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_material_reporting_info_20_0_2(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_material_reporting_info_20_0_2", New Object() {company_id, company_key, strCard_no, strMachine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_material_reporting_info_20_0_2(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_material_reporting_info_20_0_2", New Object() {company_id, company_key, strCard_no, strMachine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_material_reporting_info_20_0_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_material_reporting_info_20_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String)
            Me.fensavo_get_material_reporting_info_20_0_2Async(company_id, company_key, strCard_no, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_material_reporting_info_20_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_material_reporting_info_20_0_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_material_reporting_info_20_0_2OperationCompleted = AddressOf Me.Onfensavo_get_material_reporting_info_20_0_2OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_material_reporting_info_20_0_2", New Object() {company_id, company_key, strCard_no, strMachine_id}, Me.fensavo_get_material_reporting_info_20_0_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_material_reporting_info_20_0_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_material_reporting_info_20_0_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_material_reporting_info_20_0_2Completed(Me, New fensavo_get_material_reporting_info_20_0_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_system_message_to_group", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_create_system_message_to_group(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal intMessage_group As Integer, ByVal strSubject As String, ByVal strMessage As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_create_system_message_to_group", New Object() {company_id, company_key, strMessage_type, strMessage_From, intMessage_group, strSubject, strMessage})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_system_message_to_group(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal intMessage_group As Integer, ByVal strSubject As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_system_message_to_group", New Object() {company_id, company_key, strMessage_type, strMessage_From, intMessage_group, strSubject, strMessage}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_system_message_to_group(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_system_message_to_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal intMessage_group As Integer, ByVal strSubject As String, ByVal strMessage As String)
            Me.fensavo_create_system_message_to_groupAsync(company_id, company_key, strMessage_type, strMessage_From, intMessage_group, strSubject, strMessage, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_system_message_to_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMessage_type As String, ByVal strMessage_From As String, ByVal intMessage_group As Integer, ByVal strSubject As String, ByVal strMessage As String, ByVal userState As Object)
            If (Me.fensavo_create_system_message_to_groupOperationCompleted Is Nothing) Then
                Me.fensavo_create_system_message_to_groupOperationCompleted = AddressOf Me.Onfensavo_create_system_message_to_groupOperationCompleted
            End If
            Me.InvokeAsync("fensavo_create_system_message_to_group", New Object() {company_id, company_key, strMessage_type, strMessage_From, intMessage_group, strSubject, strMessage}, Me.fensavo_create_system_message_to_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_system_message_to_groupOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_system_message_to_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_system_message_to_groupCompleted(Me, New fensavo_create_system_message_to_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_ds_20_0"& _ 
            "_4", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_ds_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_ds_20_0_4", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_running_orders_machine_ds_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_ds_20_0_4", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_running_orders_machine_ds_20_0_4(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_running_orders_machine_ds_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_running_orders_machine_ds_20_0_4Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_running_orders_machine_ds_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_running_orders_machine_ds_20_0_4OperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_ds_20_0_4OperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_ds_20_0_4OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_running_orders_machine_ds_20_0_4", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_running_orders_machine_ds_20_0_4OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_machine_ds_20_0_4OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_orders_machine_ds_20_0_4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_running_orders_machine_ds_20_0_4Completed(Me, New fensavo_get_running_orders_machine_ds_20_0_4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_orders_machine_ds_20_0"& _ 
            "_27", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_orders_machine_ds_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolForce_new_data As Boolean) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_running_orders_machine_ds_20_0_27", New Object() {company_id, company_key, machine_id, bolForce_new_data})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_running_orders_machine_ds_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolForce_new_data As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_running_orders_machine_ds_20_0_27", New Object() {company_id, company_key, machine_id, bolForce_new_data}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_running_orders_machine_ds_20_0_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_running_orders_machine_ds_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolForce_new_data As Boolean)
            Me.fensavo_get_running_orders_machine_ds_20_0_27Async(company_id, company_key, machine_id, bolForce_new_data, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_running_orders_machine_ds_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolForce_new_data As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_running_orders_machine_ds_20_0_27OperationCompleted Is Nothing) Then
                Me.fensavo_get_running_orders_machine_ds_20_0_27OperationCompleted = AddressOf Me.Onfensavo_get_running_orders_machine_ds_20_0_27OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_running_orders_machine_ds_20_0_27", New Object() {company_id, company_key, machine_id, bolForce_new_data}, Me.fensavo_get_running_orders_machine_ds_20_0_27OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_running_orders_machine_ds_20_0_27OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_orders_machine_ds_20_0_27CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_running_orders_machine_ds_20_0_27Completed(Me, New fensavo_get_running_orders_machine_ds_20_0_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_status_20_0_4", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_machine_status_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status_20_0_4", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_status_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_status_20_0_4", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_status_20_0_4(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_status_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String)
            Me.fensavo_get_machine_status_20_0_4Async(company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_status_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_status_20_0_4OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_status_20_0_4OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_20_0_4OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_machine_status_20_0_4", New Object() {company_id, company_key, machine_id, strCriteria, strCriteria_value, strCard_no}, Me.fensavo_get_machine_status_20_0_4OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_status_20_0_4OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_status_20_0_4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_status_20_0_4Completed(Me, New fensavo_get_machine_status_20_0_4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF257", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_check_SF257(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_check_SF257", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_SF257(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF257", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_SF257(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_SF257Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_check_SF257Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_SF257Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_check_SF257OperationCompleted Is Nothing) Then
                Me.fensavo_check_SF257OperationCompleted = AddressOf Me.Onfensavo_check_SF257OperationCompleted
            End If
            Me.InvokeAsync("fensavo_check_SF257", New Object() {company_id, company_key, machine_id}, Me.fensavo_check_SF257OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_SF257OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_SF257CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_SF257Completed(Me, New fensavo_check_SF257CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF258", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_check_SF258(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_check_SF258", New Object() {company_id, company_key, machine_id, card_no})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_SF258(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF258", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_SF258(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_SF258Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            Me.fensavo_check_SF258Async(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_SF258Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_check_SF258OperationCompleted Is Nothing) Then
                Me.fensavo_check_SF258OperationCompleted = AddressOf Me.Onfensavo_check_SF258OperationCompleted
            End If
            Me.InvokeAsync("fensavo_check_SF258", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_check_SF258OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_SF258OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_SF258CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_SF258Completed(Me, New fensavo_check_SF258CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
