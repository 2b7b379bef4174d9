' Client-side proxy calls for a SOAP web service covering attention overviews, list views,
' remaining and consumed machine time, planned quantities, time per piece, collation info and
' planned orders per machine. Each operation comes in three calling styles that share one name
' string and one wire layout: a blocking call through the base class Invoke, a Begin/End pair
' built on IAsyncResult, and an event-based Async call whose completion is routed through a
' private handler that raises a typed Completed event. Requests go to the endpoint held in the
' inherited Url property. Every argument travels as a string, and the typed result comes back as
' the first element of the response array.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion handler for the overview-data async call. It runs when the base class finishes
    ''' the request it started, and it turns the untyped result into the typed Completed event.
    ''' </summary>
    Private Sub Onattention_Overview1_DataOperationCompleted(ByVal arg As Object)
        ' This reads the hidden backing field of the Completed event. When no handler is attached,
        ' the result and any error or cancellation are dropped without notice.
        If (Not (Me.attention_Overview1_DataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged, so a subscriber must
            ' check Error and Cancelled itself before it reads the result.
            RaiseEvent attention_Overview1_DataCompleted(Me, New attention_Overview1_DataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal wrapped binding. The request becomes one element named after the operation
    ''' in the given namespace, with one child per parameter named after that parameter. Renaming a
    ''' parameter therefore changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/attention_overview1_data_erp_connected", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function attention_overview1_data_erp_connected(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String, ByVal table_postfix As String) As System.Data.DataSet
        ' Invoke finds this method's metadata by the name string, so the string must match the
        ' method name exactly. The object array must list the five values in the same order as the
        ' parameters. A SOAP fault is thrown here as a SoapException.
        Dim results() As Object = Me.Invoke("attention_overview1_data_erp_connected", New Object() {company_id, company_key, type_id, type_value, table_postfix})
        ' The response array holds the return value first. The cast fails with
        ' InvalidCastException if the server's payload does not deserialize to a DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Returns at once with a handle. The caller must pass that handle to the matching End method
    ''' to collect the DataSet or the exception. Callback and asyncState are passed straight to the
    ''' base class.
    ''' </summary>
    Public Function Beginattention_overview1_data_erp_connected(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String, ByVal table_postfix As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("attention_overview1_data_erp_connected", New Object() {company_id, company_key, type_id, type_value, table_postfix}, callback, asyncState)
    End Function

    Public Function Endattention_overview1_data_erp_connected(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the request completes if it has not already, and rethrows any
        ' fault or transport error raised during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so its completion cannot be told
    ''' apart from other calls by state.
    ''' </summary>
    Public Overloads Sub attention_overview1_data_erp_connectedAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String, ByVal table_postfix As String)
        Me.attention_overview1_data_erp_connectedAsync(company_id, company_key, type_id, type_value, table_postfix, Nothing)
    End Sub

    Public Overloads Sub attention_overview1_data_erp_connectedAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal type_value As String, ByVal table_postfix As String, ByVal userState As Object)
        ' The completion delegate is created lazily on the first async call and cached in the
        ' field, so later calls reuse the same delegate instead of allocating a new one.
        If (Me.attention_overview1_data_erp_connectedOperationCompleted Is Nothing) Then
            Me.attention_overview1_data_erp_connectedOperationCompleted = AddressOf Me.Onattention_overview1_data_erp_connectedOperationCompleted
        End If
        ' InvokeAsync returns immediately. The cached delegate fires later with an
        ' InvokeCompletedEventArgs, posted through the synchronization context captured at this
        ' call, so a UI caller gets its event back on the UI thread.
        Me.InvokeAsync("attention_overview1_data_erp_connected", New Object() {company_id, company_key, type_id, type_value, table_postfix}, Me.attention_overview1_data_erp_connectedOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Same unwrapping as the other completion handlers, applied to the ERP-connected overview
    ''' call. The subscriber sees a typed args object wrapping the Results array.
    ''' </summary>
    Private Sub Onattention_overview1_data_erp_connectedOperationCompleted(ByVal arg As Object)
        If (Not (Me.attention_overview1_data_erp_connectedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent attention_overview1_data_erp_connectedCompleted(Me, New attention_overview1_data_erp_connectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' List-view operation: the selected routine and a free-form param string are sent to the
    ''' server, and their meaning is decided there.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/attention_DataListView", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function attention_DataListView(ByVal company_id As String, ByVal company_key As String, ByVal selectedRoutine As String, ByVal param As String) As System.Data.DataSet
        ' The four arguments are packed in declaration order: company_id, company_key,
        ' selectedRoutine, param. Moving them in the array without also changing the signature
        ' would put values under the wrong XML element names.
        Dim results() As Object = Me.Invoke("attention_DataListView", New Object() {company_id, company_key, selectedRoutine, param})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The IAsyncResult form of the list-view call. An exception raised during the call is held
    ''' until Endattention_DataListView is called.
    ''' </summary>
    Public Function Beginattention_DataListView(ByVal company_id As String, ByVal company_key As String, ByVal selectedRoutine As String, ByVal param As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("attention_DataListView", New Object() {company_id, company_key, selectedRoutine, param}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unwraps the DataSet from slot 0 once the asynchronous request has finished.
    ''' </summary>
    Public Function Endattention_DataListView(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub attention_DataListViewAsync(ByVal company_id As String, ByVal company_key As String, ByVal selectedRoutine As String, ByVal param As String)
        Me.attention_DataListViewAsync(company_id, company_key, selectedRoutine, param, Nothing)
    End Sub

    ''' <summary>
    ''' The event-based form. userState comes back in the completed args, which lets a caller with
    ''' several list-view requests in flight match each result to its request.
    ''' </summary>
    Public Overloads Sub attention_DataListViewAsync(ByVal company_id As String, ByVal company_key As String, ByVal selectedRoutine As String, ByVal param As String, ByVal userState As Object)
        If (Me.attention_DataListViewOperationCompleted Is Nothing) Then
            Me.attention_DataListViewOperationCompleted = AddressOf Me.Onattention_DataListViewOperationCompleted
        End If
        ' The same operation name and argument order as the blocking call, so all three styles
        ' share one server operation.
        Me.InvokeAsync("attention_DataListView", New Object() {company_id, company_key, selectedRoutine, param}, Me.attention_DataListViewOperationCompleted, userState)
    End Sub

    Private Sub Onattention_DataListViewOperationCompleted(ByVal arg As Object)
        ' When nobody has subscribed to attention_DataListViewCompleted, the handler returns
        ' without building args.
        If (Not (Me.attention_DataListViewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent attention_DataListViewCompleted(Me, New attention_DataListViewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Maintenance-style call with only the company credentials. Its result is a plain string whose
    ''' content is defined by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/update_Remaining_Time_all_Running_Machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function update_Remaining_Time_all_Running_Machines(ByVal company_id As String, ByVal company_key As String) As String
        ' The array carries only company_id and company_key. No machine is named, so the server
        ' decides which machines are affected.
        Dim results() As Object = Me.Invoke("update_Remaining_Time_all_Running_Machines", New Object() {company_id, company_key})
        ' The cast to String gives Nothing when the response element is empty or absent.
        Return CType(results(0), String)
    End Function

    Public Function Beginupdate_Remaining_Time_all_Running_Machines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("update_Remaining_Time_all_Running_Machines", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Same unwrapping as the blocking call. A server fault surfaces here, not in Begin.
    ''' </summary>
    Public Function Endupdate_Remaining_Time_all_Running_Machines(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    Public Overloads Sub update_Remaining_Time_all_Running_MachinesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.update_Remaining_Time_all_Running_MachinesAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The event-based update. The delegate is cached on first use, and the result arrives through
    ''' update_Remaining_Time_all_Running_MachinesCompleted.
    ''' </summary>
    Public Overloads Sub update_Remaining_Time_all_Running_MachinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.update_Remaining_Time_all_Running_MachinesOperationCompleted Is Nothing) Then
            Me.update_Remaining_Time_all_Running_MachinesOperationCompleted = AddressOf Me.Onupdate_Remaining_Time_all_Running_MachinesOperationCompleted
        End If
        Me.InvokeAsync("update_Remaining_Time_all_Running_Machines", New Object() {company_id, company_key}, Me.update_Remaining_Time_all_Running_MachinesOperationCompleted, userState)
    End Sub

    Private Sub Onupdate_Remaining_Time_all_Running_MachinesOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the returned string and any Error are lost.
        If (Not (Me.update_Remaining_Time_all_Running_MachinesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent update_Remaining_Time_all_Running_MachinesCompleted(Me, New update_Remaining_Time_all_Running_MachinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Keyed by card_no rather than machine, and it returns an Integer that the server computes as
    ''' a percentage.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/GetRemainingTimePercentage", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetRemainingTimePercentage(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Integer
        Dim results() As Object = Me.Invoke("GetRemainingTimePercentage", New Object() {company_id, company_key, card_no})
        ' The boxed Integer in slot 0 is unboxed. A fault or transport failure has already been
        ' thrown by Invoke before this line runs.
        Return CType(results(0), Integer)
    End Function

    Public Function BeginGetRemainingTimePercentage(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetRemainingTimePercentage", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function

    Public Function EndGetRemainingTimePercentage(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The asynchronous counterpart unboxes the same Integer after EndInvoke has waited for the
        ' response.
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub GetRemainingTimePercentageAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.GetRemainingTimePercentageAsync(company_id, company_key, card_no, Nothing)
    End Sub

    ''' <summary>
    ''' card_no, together with the company pair, is the only input. Passing the same userState for
    ''' concurrent calls makes the results hard to tell apart in the handler.
    ''' </summary>
    Public Overloads Sub GetRemainingTimePercentageAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.GetRemainingTimePercentageOperationCompleted Is Nothing) Then
            Me.GetRemainingTimePercentageOperationCompleted = AddressOf Me.OnGetRemainingTimePercentageOperationCompleted
        End If
        ' The three values must stay in the order company_id, company_key, card_no, matching the
        ' attributed method's parameters.
        Me.InvokeAsync("GetRemainingTimePercentage", New Object() {company_id, company_key, card_no}, Me.GetRemainingTimePercentageOperationCompleted, userState)
    End Sub

    Private Sub OnGetRemainingTimePercentageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRemainingTimePercentageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw Results array. The Integer is read from it by the args
            ' class, not here.
            RaiseEvent GetRemainingTimePercentageCompleted(Me, New GetRemainingTimePercentageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike GetRemainingTimePercentage, this percentage is asked for by machine_id, so the two
    ''' integers come from different keys.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_consumed_time_percentage_running_order_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function get_consumed_time_percentage_running_order_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Integer
        Dim results() As Object = Me.Invoke("get_consumed_time_percentage_running_order_3_0_N", New Object() {company_id, company_key, machine_id})
        ' Unboxes the Integer percentage returned for the machine's running order.
        Return CType(results(0), Integer)
    End Function

    Public Function Beginget_consumed_time_percentage_running_order_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("get_consumed_time_percentage_running_order_3_0_N", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function

    Public Function Endget_consumed_time_percentage_running_order_3_0_N(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' After EndInvoke returns, slot 0 holds the Integer. A failed call throws from EndInvoke
        ' before the cast.
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub get_consumed_time_percentage_running_order_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.get_consumed_time_percentage_running_order_3_0_NAsync(company_id, company_key, machine_id, Nothing)
    End Sub

    ''' <summary>
    ''' The event-based form keyed by machine. The completion delegate field is shared by every call
    ''' to this operation on this proxy instance.
    ''' </summary>
    Public Overloads Sub get_consumed_time_percentage_running_order_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.get_consumed_time_percentage_running_order_3_0_NOperationCompleted Is Nothing) Then
            Me.get_consumed_time_percentage_running_order_3_0_NOperationCompleted = AddressOf Me.Onget_consumed_time_percentage_running_order_3_0_NOperationCompleted
        End If
        Me.InvokeAsync("get_consumed_time_percentage_running_order_3_0_N", New Object() {company_id, company_key, machine_id}, Me.get_consumed_time_percentage_running_order_3_0_NOperationCompleted, userState)
    End Sub

    Private Sub Onget_consumed_time_percentage_running_order_3_0_NOperationCompleted(ByVal arg As Object)
        If (Not (Me.get_consumed_time_percentage_running_order_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Error and Cancelled unchanged. A handler that reads the result without
            ' checking Error will meet the failure there.
            RaiseEvent get_consumed_time_percentage_running_order_3_0_NCompleted(Me, New get_consumed_time_percentage_running_order_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Planned quantity for a card, returned as a Double so that fractional quantities survive the
    ''' round trip.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/Get_Planned_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Get_Planned_qty(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double
        Dim results() As Object = Me.Invoke("Get_Planned_qty", New Object() {company_id, company_key, card_no})
        ' The boxed Double is unboxed from the first response slot.
        Return CType(results(0), Double)
    End Function

    Public Function BeginGet_Planned_qty(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Get_Planned_qty", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function

    Public Function EndGet_Planned_qty(ByVal asyncResult As System.IAsyncResult) As Double
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same Double unboxing after the asynchronous request has finished.
        Return CType(results(0), Double)
    End Function

    Public Overloads Sub Get_Planned_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.Get_Planned_qtyAsync(company_id, company_key, card_no, Nothing)
    End Sub

    ''' <summary>
    ''' Caches OnGet_Planned_qtyOperationCompleted as the completion delegate the first time any
    ''' planned-quantity async call is made.
    ''' </summary>
    Public Overloads Sub Get_Planned_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.Get_Planned_qtyOperationCompleted Is Nothing) Then
            Me.Get_Planned_qtyOperationCompleted = AddressOf Me.OnGet_Planned_qtyOperationCompleted
        End If
        ' card_no is the third array element, matching the third parameter of Get_Planned_qty.
        Me.InvokeAsync("Get_Planned_qty", New Object() {company_id, company_key, card_no}, Me.Get_Planned_qtyOperationCompleted, userState)
    End Sub

    Private Sub OnGet_Planned_qtyOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_Planned_qtyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises Get_Planned_qtyCompleted only when at least one handler is attached.
            RaiseEvent Get_Planned_qtyCompleted(Me, New Get_Planned_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The time-per-piece operation returns an array of Doubles, not a single value. The server
    ''' decides how many elements there are, so callers must check Length before indexing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_time_per_piece", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_time_per_piece(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double()
        Dim results() As Object = Me.Invoke("fensavo_get_time_per_piece", New Object() {company_id, company_key, card_no})
        ' The cast expects a Double array. If the response deserializes to something else,
        ' InvalidCastException is thrown here.
        Return CType(results(0), Double())
    End Function

    Public Function Beginfensavo_get_time_per_piece(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_time_per_piece", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_time_per_piece(ByVal asyncResult As System.IAsyncResult) As Double()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The asynchronous result is unwrapped into the same Double array type. An empty or
        ' missing array reaches the caller as the server sent it.
        Return CType(results(0), Double())
    End Function

    Public Overloads Sub fensavo_get_time_per_pieceAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.fensavo_get_time_per_pieceAsync(company_id, company_key, card_no, Nothing)
    End Sub

    ''' <summary>
    ''' The event-based time-per-piece call. Its userState is returned in the Completed args.
    ''' </summary>
    Public Overloads Sub fensavo_get_time_per_pieceAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_time_per_pieceOperationCompleted Is Nothing) Then
            Me.fensavo_get_time_per_pieceOperationCompleted = AddressOf Me.Onfensavo_get_time_per_pieceOperationCompleted
        End If
        ' The operation name string here is the same one used by the blocking and Begin forms of
        ' this call.
        Me.InvokeAsync("fensavo_get_time_per_piece", New Object() {company_id, company_key, card_no}, Me.fensavo_get_time_per_pieceOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_time_per_pieceOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_time_per_pieceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw Results array, which holds the Double array at index 0.
            RaiseEvent fensavo_get_time_per_pieceCompleted(Me, New fensavo_get_time_per_pieceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Collation info takes only the company pair and returns a DataSet, so the server chooses
    ''' which data is included.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_collation_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_collation_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A two-element argument array, in the same order as the method's two parameters.
        Dim results() As Object = Me.Invoke("fensavo_get_collation_info", New Object() {company_id, company_key})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_collation_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_collation_info", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_collation_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps the DataSet once EndInvoke has waited for completion.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_collation_infoAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_collation_infoAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily binds the collation completion handler, then starts the request without blocking.
    ''' </summary>
    Public Overloads Sub fensavo_get_collation_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_collation_infoOperationCompleted Is Nothing) Then
            Me.fensavo_get_collation_infoOperationCompleted = AddressOf Me.Onfensavo_get_collation_infoOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_collation_info", New Object() {company_id, company_key}, Me.fensavo_get_collation_infoOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_collation_infoOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_collation_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Skips event creation when no subscriber is attached.
            RaiseEvent fensavo_get_collation_infoCompleted(Me, New fensavo_get_collation_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Planned orders for a machine, with view, sort column, sort direction and ERP connection all
    ''' passed as strings. The server interprets them, so a misspelled sort value is not caught
    ''' here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_2_3_E", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_planned_orders_machine_2_3_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String) As System.Data.DataSet
        ' The seven values go in parameter order. The sort column and direction follow view and
        ' come before erp_connection.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_2_3_E", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_planned_orders_machine_2_3_E(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form uses the same seven-value array followed by callback and state. The
        ' caller must pair it with Endfensavo_get_planned_orders_machine_2_3_E.
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_2_3_E", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_planned_orders_machine_2_3_E(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is unwrapped from slot 0. The server's fault, if any, is rethrown by
        ' EndInvoke just before.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String)
        ' Delegates to the eight-argument overload with Nothing as userState.
        Me.fensavo_get_planned_orders_machine_2_3_EAsync(company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String, ByVal userState As Object)
        If (Me.fensavo_get_planned_orders_machine_2_3_EOperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_2_3_EOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_2_3_EOperationCompleted
        End If
        ' Each variant has its own completion delegate field, so completions of the _2_3_E call
        ' never raise another variant's event.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_2_3_E", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection}, Me.fensavo_get_planned_orders_machine_2_3_EOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_planned_orders_machine_2_3_EOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_planned_orders_machine_2_3_ECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the _2_3_E Completed event with the args built from the
            ' InvokeCompletedEventArgs.
            RaiseEvent fensavo_get_planned_orders_machine_2_3_ECompleted(Me, New fensavo_get_planned_orders_machine_2_3_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The _2_3_F variant takes exactly the same seven parameters as _2_3_E. Only the operation
    ''' name and SOAP action differ, so the server selects behaviour by the operation called.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_2_3_F", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_planned_orders_machine_2_3_F(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String) As System.Data.DataSet
        ' The name string must be the _2_3_F one. Reusing the _2_3_E string would look up the
        ' other method's metadata and send the request to that operation.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_2_3_F", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_planned_orders_machine_2_3_F(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form for _2_3_F. The arguments have the same layout as the blocking call.
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_2_3_F", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_planned_orders_machine_2_3_F(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String)
        ' Forwards to the full overload with no user state.
        Me.fensavo_get_planned_orders_machine_2_3_FAsync(company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_planned_orders_machine_2_3_FAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal view As String, ByVal strSortOrder As String, ByVal strAscDesc As String, ByVal erp_connection As String, ByVal userState As Object)
        If (Me.fensavo_get_planned_orders_machine_2_3_FOperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_2_3_FOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_2_3_FOperationCompleted
        End If
        ' Starts the _2_3_F request through its own cached completion delegate.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_2_3_F", New Object() {company_id, company_key, machine_id, view, strSortOrder, strAscDesc, erp_connection}, Me.fensavo_get_planned_orders_machine_2_3_FOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_planned_orders_machine_2_3_FOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_planned_orders_machine_2_3_FCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed _2_3_F args hold the DataSet result in their Results array.
            RaiseEvent fensavo_get_planned_orders_machine_2_3_FCompleted(Me, New fensavo_get_planned_orders_machine_2_3_FCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The _2_3_G variant adds erp_resource as the fourth parameter, and it names the sort
    ''' parameters sort_order and asc_desc. Under wrapped literal binding those names become the
    ''' element names, so they differ on the wire from the E and F variants.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_2_3_G", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_planned_orders_machine_2_3_G(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String) As System.Data.DataSet
        ' Eight values, with erp_resource between machine_id and view. Callers moving from the E
        ' or F variants must shift their arguments, because all of them are strings and the
        ' compiler cannot catch a misordering.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_2_3_G", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function Beginfensavo_get_planned_orders_machine_2_3_G(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same eight-value order as the blocking _2_3_G call, followed by callback and asyncState.
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_2_3_G", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_planned_orders_machine_2_3_G(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps the _2_3_G DataSet after EndInvoke has completed or rethrown.
        Return CType(results(0), System.Data.DataSet)
    End Function

End Class
