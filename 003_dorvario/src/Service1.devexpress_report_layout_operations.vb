' Client-side proxy that sends SOAP requests for a set of remote operations (report layouts, a
' user-defined SQL entry, a machine flag, scrap chart data, a planning row) and turns the replies
' into typed values. Each operation is exposed in up to three shapes, all built on the inherited
' SoapHttpClientProtocol plumbing: a blocking call over Invoke, a Begin/End pair over BeginInvoke
' and EndInvoke, and event-based Async overloads over InvokeAsync. The Async path stores a
' completion delegate in a per-operation field on first use. That delegate's handler turns the
' library's completion data into a typed event. Every shape passes the operation name and an
' untyped argument array that must match the attributed synchronous method's parameter list.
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
        
        ''' <summary>
        ''' This overload forwards with a Nothing user state. The completed event therefore reports
        ''' UserState as Nothing, so several calls started this way cannot be told apart by their
        ''' state object.
        ''' </summary>
        Public Overloads Sub fensavo_get_production_settings_report_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_number As Integer, ByVal order_started As Boolean)
            Me.fensavo_get_production_settings_report_data_sourceAsync(company_id, company_key, machine_id, work_order_no, op_number, order_started, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_production_settings_report_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_number As Integer, ByVal order_started As Boolean, ByVal userState As Object)
            ' The completion delegate field is filled only on the first asynchronous call. Later
            ' calls reuse the same delegate instead of allocating a new one, so every call of this
            ' operation funnels into the one handler below.
            If (Me.fensavo_get_production_settings_report_data_sourceOperationCompleted Is Nothing) Then
                Me.fensavo_get_production_settings_report_data_sourceOperationCompleted = AddressOf Me.Onfensavo_get_production_settings_report_data_sourceOperationCompleted
            End If
            ' InvokeAsync returns at once and runs the request in the background. The values are
            ' serialized by position, so the array must keep the operation's parameter order. The
            ' callback is posted through the synchronization context current when this method ran,
            ' so a call started on a UI thread reports back on that thread.
            Me.InvokeAsync("fensavo_get_production_settings_report_data_source", New Object() {company_id, company_key, machine_id, work_order_no, op_number, order_started}, Me.fensavo_get_production_settings_report_data_sourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion data arrives typed as Object because the field holds a SendOrPostCallback
        ''' delegate, so it has to be cast before use.
        ''' </summary>
        Private Sub Onfensavo_get_production_settings_report_data_sourceOperationCompleted(ByVal arg As Object)
            ' This tests the event's hidden backing field. When no handler is attached, the result
            ' is discarded without notice, and so is any error it carries.
            If (Not (Me.fensavo_get_production_settings_report_data_sourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four parts of the library's arguments are repackaged into this operation's
                ' own event-args type. Results is the reply's value array, whose first element
                ' holds the return value. Error and Cancelled are passed through so a handler can
                ' tell a failed or cancelled call from a finished one.
                RaiseEvent fensavo_get_production_settings_report_data_sourceCompleted(Me, New fensavo_get_production_settings_report_data_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With literal use and wrapped style, the request body is one element named after the
        ''' operation in the request namespace, with one child element per parameter in declared
        ''' order. The action and namespace strings have to agree with what the service expects, or
        ''' the request is rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_user_defined_sql_16_1_91", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_user_defined_sql_16_1_91(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault from the
            ' service is thrown here as a SoapException, and transport failures surface as their
            ' own exceptions, so nothing is returned on failure.
            Dim results() As Object = Me.Invoke("fensavo_create_user_defined_sql_16_1_91", New Object() {company_id, company_key, description, sql_query, query_type, query_information, query_target})
            ' The reply's first value is the returned DataSet. If results(0) is Nothing, the
            ' caller receives Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This starts the same request without blocking and returns an IAsyncResult. The callback
        ''' runs once the reply arrives, and the caller must pass that IAsyncResult to the matching
        ''' End method to get the value or the error.
        ''' </summary>
        Public Function Beginfensavo_create_user_defined_sql_16_1_91(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_user_defined_sql_16_1_91", New Object() {company_id, company_key, description, sql_query, query_type, query_information, query_target}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks if the request is still running, then returns the reply values. An exception
        ''' raised during the call is thrown here, not at the Begin call.
        ''' </summary>
        Public Function Endfensavo_create_user_defined_sql_16_1_91(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This delegates to the full overload. The Async methods return nothing; the outcome
        ''' arrives only through the completed event raised by the handler below.
        ''' </summary>
        Public Overloads Sub fensavo_create_user_defined_sql_16_1_91Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String)
            Me.fensavo_create_user_defined_sql_16_1_91Async(company_id, company_key, description, sql_query, query_type, query_information, query_target, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_user_defined_sql_16_1_91Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String, ByVal userState As Object)
            ' The same lazy hook-up appears for each operation, pointing at the handler for this
            ' operation only. Copying the block for another operation means changing both the
            ' field name and the handler name.
            If (Me.fensavo_create_user_defined_sql_16_1_91OperationCompleted Is Nothing) Then
                Me.fensavo_create_user_defined_sql_16_1_91OperationCompleted = AddressOf Me.Onfensavo_create_user_defined_sql_16_1_91OperationCompleted
            End If
            ' The seven values follow the synchronous method's parameter order. Swapping
            ' description and sql_query here would put each value in the other's element with no
            ' compile-time error, because the array is untyped.
            Me.InvokeAsync("fensavo_create_user_defined_sql_16_1_91", New Object() {company_id, company_key, description, sql_query, query_type, query_information, query_target}, Me.fensavo_create_user_defined_sql_16_1_91OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_user_defined_sql_16_1_91OperationCompleted(ByVal arg As Object)
            ' The event is raised only when a subscriber exists. A caller that starts the Async
            ' form without attaching a handler never learns whether the SQL entry call succeeded.
            If (Not (Me.fensavo_create_user_defined_sql_16_1_91CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_user_defined_sql_16_1_91Completed(Me, New fensavo_create_user_defined_sql_16_1_91CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses the same wrapped literal binding as the other operations. The response
        ''' namespace string is split across two lines with &amp; _, which concatenates into one
        ''' constant with no added characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_devexpress_report_layout", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String) As System.Data.DataSet
            ' The library finds the operation by this name string and builds the message from the
            ' attributed method's signature. The three values must therefore line up with that
            ' method's parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_devexpress_report_layout", New Object() {company_id, company_key, report_identity})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps asyncState on the returned IAsyncResult for the caller; it is
            ' not sent to the service.
            Return Me.BeginInvoke("fensavo_get_devexpress_report_layout", New Object() {company_id, company_key, report_identity}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_devexpress_report_layout(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType converts results(0) to a DataSet. A reply value of any other type fails here
            ' with an InvalidCastException instead of returning.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String)
            Me.fensavo_get_devexpress_report_layoutAsync(company_id, company_key, report_identity, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String, ByVal userState As Object)
            If (Me.fensavo_get_devexpress_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_get_devexpress_report_layoutOperationCompleted = AddressOf Me.Onfensavo_get_devexpress_report_layoutOperationCompleted
            End If
            ' The name string must equal the attributed method's name exactly. A typo still
            ' compiles but fails at run time, when the library cannot find a matching method.
            Me.InvokeAsync("fensavo_get_devexpress_report_layout", New Object() {company_id, company_key, report_identity}, Me.fensavo_get_devexpress_report_layoutOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_devexpress_report_layoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_devexpress_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the same Results array a blocking call would return, so index 0
                ' again holds the layout DataSet.
                RaiseEvent fensavo_get_devexpress_report_layoutCompleted(Me, New fensavo_get_devexpress_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes a layout record number rather than a report identity, and the number travels
        ''' as an integer element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_remove_devexpress_report_layout", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_remove_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal layout_record_no As Integer) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_remove_devexpress_report_layout", New Object() {company_id, company_key, layout_record_no})
            ' Under Option Strict Off, CType turns a Nothing results(0) into False instead of
            ' throwing. A caller could not distinguish that from an explicit False reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The callback passed here may run on a different thread from the caller, so work that
        ''' touches UI objects needs marshalling.
        ''' </summary>
        Public Function Beginfensavo_remove_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal layout_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_remove_devexpress_report_layout", New Object() {company_id, company_key, layout_record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_remove_devexpress_report_layout(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This unboxes the Boolean from the reply values. Calling it before the request
            ' finishes simply waits for it.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_remove_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal layout_record_no As Integer)
            Me.fensavo_remove_devexpress_report_layoutAsync(company_id, company_key, layout_record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_remove_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal layout_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_remove_devexpress_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_remove_devexpress_report_layoutOperationCompleted = AddressOf Me.Onfensavo_remove_devexpress_report_layoutOperationCompleted
            End If
            ' layout_record_no is boxed into the Object array and written as decimal text. For
            ' example, 42 becomes a layout_record_no element containing 42 inside the wrapper
            ' element.
            Me.InvokeAsync("fensavo_remove_devexpress_report_layout", New Object() {company_id, company_key, layout_record_no}, Me.fensavo_remove_devexpress_report_layoutOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_remove_devexpress_report_layoutOperationCompleted(ByVal arg As Object)
            ' As with the other operations, a completion with no attached handler is dropped,
            ' including a failure of the removal request.
            If (Not (Me.fensavo_remove_devexpress_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_remove_devexpress_report_layoutCompleted(Me, New fensavo_remove_devexpress_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split mid-word with &amp; _. The two pieces join into one unbroken
        ''' constant ending in the operation name, so edits must keep them adjacent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_specific_devexpress_report_layo"& _ 
            "ut", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_specific_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Both a report identity and a record number are sent. The order company_id,
            ' company_key, report_identity, record_no mirrors the declaration and must stay that
            ' way.
            Dim results() As Object = Me.Invoke("fensavo_get_specific_devexpress_report_layout", New Object() {company_id, company_key, report_identity, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_specific_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_specific_devexpress_report_layout", New Object() {company_id, company_key, report_identity, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_specific_devexpress_report_layout(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply is read the same way as the general layout read, with the DataSet at index
            ' 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_specific_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String, ByVal record_no As Integer)
            Me.fensavo_get_specific_devexpress_report_layoutAsync(company_id, company_key, report_identity, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_specific_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_identity As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_specific_devexpress_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_get_specific_devexpress_report_layoutOperationCompleted = AddressOf Me.Onfensavo_get_specific_devexpress_report_layoutOperationCompleted
            End If
            ' All asynchronous calls of this operation share one completion delegate and one
            ' event. UserState is the only thing that ties a completion back to the call that
            ' started it.
            Me.InvokeAsync("fensavo_get_specific_devexpress_report_layout", New Object() {company_id, company_key, report_identity, record_no}, Me.fensavo_get_specific_devexpress_report_layoutOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_specific_devexpress_report_layoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_specific_devexpress_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries this operation's own args type, so handlers for the two layout
                ' reads are attached to separate events even though both return a DataSet.
                RaiseEvent fensavo_get_specific_devexpress_report_layoutCompleted(Me, New fensavo_get_specific_devexpress_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' report_layout is marked base64Binary, so the byte array is written as base64 text inside
        ''' its element. For example, the three bytes 1, 2, 3 are sent as AQID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_devexpress_report_layout", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal layout_name As String, ByVal report_identity As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal report_layout() As Byte) As Integer
            ' There are five arguments, with the byte array last, matching the declared
            ' parameters.
            Dim results() As Object = Me.Invoke("fensavo_save_devexpress_report_layout", New Object() {company_id, company_key, layout_name, report_identity, report_layout})
            ' The Integer reply is converted with CType. Under Option Strict Off, a Nothing
            ' results(0) becomes 0 rather than raising an error.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The Begin and Async overloads have no base64Binary attribute of their own. The bytes are
        ''' still base64-encoded because the library builds every message for this name from the
        ''' attributed synchronous method.
        ''' </summary>
        Public Function Beginfensavo_save_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal layout_name As String, ByVal report_identity As String, ByVal report_layout() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_devexpress_report_layout", New Object() {company_id, company_key, layout_name, report_identity, report_layout}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_save_devexpress_report_layout(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The End form returns the same Integer the blocking call would, and a failed request
            ' throws here.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_save_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal layout_name As String, ByVal report_identity As String, ByVal report_layout() As Byte)
            Me.fensavo_save_devexpress_report_layoutAsync(company_id, company_key, layout_name, report_identity, report_layout, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_save_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal layout_name As String, ByVal report_identity As String, ByVal report_layout() As Byte, ByVal userState As Object)
            If (Me.fensavo_save_devexpress_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_save_devexpress_report_layoutOperationCompleted = AddressOf Me.Onfensavo_save_devexpress_report_layoutOperationCompleted
            End If
            ' The same five-value order as the synchronous method is used, with report_layout
            ' last.
            Me.InvokeAsync("fensavo_save_devexpress_report_layout", New Object() {company_id, company_key, layout_name, report_identity, report_layout}, Me.fensavo_save_devexpress_report_layoutOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_devexpress_report_layoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_devexpress_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result reaches the handler inside Results, still at index 0, as with
                ' every other operation here.
                RaiseEvent fensavo_save_devexpress_report_layoutCompleted(Me, New fensavo_save_devexpress_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The update call takes the record number third and the report identity fourth, unlike the
        ''' save call, which takes layout_name and report_identity before the bytes. Arguments
        ''' copied between the two calls must be reordered.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_devexpress_report_layout", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_identity As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal report_layout() As Byte) As Boolean
            ' The byte array is again base64-encoded, because this attributed method is where the
            ' library reads the base64Binary marking from.
            Dim results() As Object = Me.Invoke("fensavo_update_devexpress_report_layout", New Object() {company_id, company_key, record_no, report_identity, report_layout})
            ' A Nothing results(0) converts to False here, the same as in the other Boolean
            ' operations.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_devexpress_report_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_identity As String, ByVal report_layout() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the identical five-value array; keep it in step with the
            ' synchronous signature when a parameter changes.
            Return Me.BeginInvoke("fensavo_update_devexpress_report_layout", New Object() {company_id, company_key, record_no, report_identity, report_layout}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_devexpress_report_layout(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_identity As String, ByVal report_layout() As Byte)
            Me.fensavo_update_devexpress_report_layoutAsync(company_id, company_key, record_no, report_identity, report_layout, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_devexpress_report_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal report_identity As String, ByVal report_layout() As Byte, ByVal userState As Object)
            If (Me.fensavo_update_devexpress_report_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_update_devexpress_report_layoutOperationCompleted = AddressOf Me.Onfensavo_update_devexpress_report_layoutOperationCompleted
            End If
            ' record_no comes before report_identity here as well, so all three shapes of the
            ' update call keep the same order.
            Me.InvokeAsync("fensavo_update_devexpress_report_layout", New Object() {company_id, company_key, record_no, report_identity, report_layout}, Me.fensavo_update_devexpress_report_layoutOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_devexpress_report_layoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_devexpress_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_devexpress_report_layoutCompleted(Me, New fensavo_update_devexpress_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends a machine id and a Boolean flag. The flag is written as xs:boolean text,
        ''' either true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_set_reset_SF214_OPC_value", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_reset_SF214_OPC_value(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolSet_value As Boolean) As String
            Dim results() As Object = Me.Invoke("fensavo_set_reset_SF214_OPC_value", New Object() {company_id, company_key, machine_id, bolSet_value})
            ' The reply is a String, and a Nothing results(0) stays Nothing. This differs from the
            ' Boolean and Integer operations, which turn a missing value into False or 0.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_set_reset_SF214_OPC_value(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolSet_value As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same four values are sent in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_set_reset_SF214_OPC_value", New Object() {company_id, company_key, machine_id, bolSet_value}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_set_reset_SF214_OPC_value(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_set_reset_SF214_OPC_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolSet_value As Boolean)
            Me.fensavo_set_reset_SF214_OPC_valueAsync(company_id, company_key, machine_id, bolSet_value, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_set_reset_SF214_OPC_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolSet_value As Boolean, ByVal userState As Object)
            If (Me.fensavo_set_reset_SF214_OPC_valueOperationCompleted Is Nothing) Then
                Me.fensavo_set_reset_SF214_OPC_valueOperationCompleted = AddressOf Me.Onfensavo_set_reset_SF214_OPC_valueOperationCompleted
            End If
            ' The flag keeps its position after machine_id. Swapping those two values would fail
            ' only at run time, when the Boolean cannot be serialized as the machine_id string
            ' element or the reverse.
            Me.InvokeAsync("fensavo_set_reset_SF214_OPC_value", New Object() {company_id, company_key, machine_id, bolSet_value}, Me.fensavo_set_reset_SF214_OPC_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_reset_SF214_OPC_valueOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_reset_SF214_OPC_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_set_reset_SF214_OPC_valueCompleted(Me, New fensavo_set_reset_SF214_OPC_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There are twenty-one parameters, mostly paired from/to strings. The dates and shifts are
        ''' plain strings and nothing here converts them, so their text format is whatever the
        ''' caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_scrap_chart_16_1_91", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_scrap_chart_16_1_91(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As String, ByVal dtDate_to As String, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal show_as_percent As Boolean, ByVal show_cycles As Boolean) As System.Data.DataSet
            ' All twenty-one values go in declared order. With this many same-typed strings, a
            ' misplaced pair such as strzone_from and strcategory_from compiles silently and sends
            ' the wrong filter. strCard_no is the only array and goes as one array-valued element.
            Dim results() As Object = Me.Invoke("fensavo_scrap_chart_16_1_91", New Object() {company_id, company_key, username, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to, show_as_percent, show_cycles})
            ' The chart data comes back as the DataSet at index 0, or Nothing when the reply holds
            ' no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_scrap_chart_16_1_91(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As String, ByVal dtDate_to As String, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal show_as_percent As Boolean, ByVal show_cycles As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form repeats the full list; keep it in step with the synchronous signature
            ' whenever a parameter is added.
            Return Me.BeginInvoke("fensavo_scrap_chart_16_1_91", New Object() {company_id, company_key, username, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to, show_as_percent, show_cycles}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_scrap_chart_16_1_91(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_scrap_chart_16_1_91Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As String, ByVal dtDate_to As String, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal show_as_percent As Boolean, ByVal show_cycles As Boolean)
            ' This forwards all twenty-one values plus a Nothing user state to the full overload.
            Me.fensavo_scrap_chart_16_1_91Async(company_id, company_key, username, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to, show_as_percent, show_cycles, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_scrap_chart_16_1_91Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As String, ByVal dtDate_to As String, ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal show_as_percent As Boolean, ByVal show_cycles As Boolean, ByVal userState As Object)
            If (Me.fensavo_scrap_chart_16_1_91OperationCompleted Is Nothing) Then
                Me.fensavo_scrap_chart_16_1_91OperationCompleted = AddressOf Me.Onfensavo_scrap_chart_16_1_91OperationCompleted
            End If
            ' This is the third copy of the same list. show_as_percent and show_cycles must stay
            ' the last two values so they land in their own Boolean elements.
            Me.InvokeAsync("fensavo_scrap_chart_16_1_91", New Object() {company_id, company_key, username, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, strCard_no, strScrap_reason, tool_id_from, tool_id_to, show_as_percent, show_cycles}, Me.fensavo_scrap_chart_16_1_91OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_scrap_chart_16_1_91OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_scrap_chart_16_1_91CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The chart result is delivered only to subscribers of this operation's completed
                ' event, and errors arrive through Error rather than being thrown.
                RaiseEvent fensavo_scrap_chart_16_1_91Completed(Me, New fensavo_scrap_chart_16_1_91CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends only the two company values and a record number, and the reply is unboxed as
        ''' a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_force_delete_detail_planning_row", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/"& _ 
            "Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_force_delete_detail_planning_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_force_delete_detail_planning_row", New Object() {company_id, company_key, record_no})
            ' As with the other Boolean replies, a Nothing value becomes False under Option Strict
            ' Off.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_force_delete_detail_planning_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form uses the same three-value array, so the End method below reads the
            ' same Boolean reply.
            Return Me.BeginInvoke("fensavo_force_delete_detail_planning_row", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_force_delete_detail_planning_row(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This forwards to the full overload below with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_force_delete_detail_planning_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_force_delete_detail_planning_rowAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_force_delete_detail_planning_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' This operation's completion delegate is wired on first use, and later calls reuse
            ' it.
            If (Me.fensavo_force_delete_detail_planning_rowOperationCompleted Is Nothing) Then
                Me.fensavo_force_delete_detail_planning_rowOperationCompleted = AddressOf Me.Onfensavo_force_delete_detail_planning_rowOperationCompleted
            End If
            ' The request is queued with this operation's delegate, and its outcome reaches
            ' callers only through that delegate's handler, never as a return value.
            Me.InvokeAsync("fensavo_force_delete_detail_planning_row", New Object() {company_id, company_key, record_no}, Me.fensavo_force_delete_detail_planning_rowOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
