' Wraps remote SOAP operations on default tool settings, tool-machine properties, property groups
' and machine-property links as methods of a web-service client, with each operation offered in up
' to three calling styles. The blocking method passes its arguments, in signature order, to Invoke
' under the operation's own name and casts the first returned value to Boolean or DataSet. The
' Begin/End pair splits that same exchange into a start that hands back an IAsyncResult and a
' finish that must receive it. The ...Async overloads start the call without blocking, lazily
' store a per-operation completion delegate in a field on this instance, and report back by
' raising that operation's Completed event with its own event-argument type. Every request carries
' company_id and company_key as its first two parameters.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler given to InvokeAsync for the add-default-tool-setting operation; the
        ''' base class calls it once the reply or an error is in, posting it through the
        ''' synchronization context that was current when the call started, so in a UI program it
        ''' runs on that thread.
        ''' </summary>
        Private Sub Onfensavo_add_default_tool_settingOperationCompleted(ByVal arg As Object)
            ' fensavo_add_default_tool_settingCompletedEvent is the hidden backing field Visual
            ' Basic keeps for the Completed event; it is Nothing while no handler is attached, and
            ' then the result, including any error, is dropped without any notice.
            If (Not (Me.fensavo_add_default_tool_settingCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object to fit the SendOrPostCallback delegate;
                ' InvokeAsync hands in an InvokeCompletedEventArgs, so the cast holds for calls
                ' started through this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized reply with the return value at index 0, Error
                ' holds any exception, Cancelled is set after CancelAsync with the same userState,
                ' and UserState is the object the caller passed in; handlers should check Error
                ' and Cancelled before reading the result.
                RaiseEvent fensavo_add_default_tool_settingCompleted(Me, New fensavo_add_default_tool_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string is sent as the SOAPAction header, the two namespaces qualify the
        ''' request and response wrapper elements, and Literal with Wrapped puts one element named
        ''' after the operation in the body with each parameter as a child element; changing any of
        ''' these alters the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_default_tool_setting", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_default_tool_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Invoke finds this method by the string name to read its attribute and parameter
            ' list, so the string must equal the method name and the array must follow the
            ' signature order; for record_no 7 the body holds a
            ' fensavo_delete_default_tool_setting element with company_id, company_key and a
            ' record_no child of 7. A SOAP fault makes Invoke throw a SoapException instead of
            ' returning.
            Dim results() As Object = Me.Invoke("fensavo_delete_default_tool_setting", New Object() {company_id, company_key, record_no})
            ' CType of Nothing to Boolean yields False, so an empty return element reaches the
            ' caller the same way as a False answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same exchange without blocking the caller; callback runs when the reply
        ''' arrives and asyncState comes back as the AsyncState of the returned IAsyncResult, which
        ''' must later go to the matching End method to collect the result.
        ''' </summary>
        Public Function Beginfensavo_delete_default_tool_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_default_tool_setting", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the request if it has not finished yet, and any fault raised during
        ''' the exchange is thrown here rather than from the Begin method.
        ''' </summary>
        Public Function Endfensavo_delete_default_tool_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState leaves nothing to tell concurrent calls of this operation
        ''' apart when the Completed event fires.
        ''' </summary>
        Public Overloads Sub fensavo_delete_default_tool_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_default_tool_settingAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start for deleting a default tool setting; the Boolean answer is delivered
        ''' through fensavo_delete_default_tool_settingCompleted instead of being returned.
        ''' </summary>
        Public Overloads Sub fensavo_delete_default_tool_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call of this operation and reused
            ' afterward, so every such call on this instance completes through the same handler.
            If (Me.fensavo_delete_default_tool_settingOperationCompleted Is Nothing) Then
                Me.fensavo_delete_default_tool_settingOperationCompleted = AddressOf Me.Onfensavo_delete_default_tool_settingOperationCompleted
            End If
            ' InvokeAsync returns at once; userState is handed back unchanged in the event
            ' arguments and is the key that CancelAsync uses to cancel this particular call.
            Me.InvokeAsync("fensavo_delete_default_tool_setting", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_default_tool_settingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_default_tool_settingOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the delete result and any error are discarded.
            If (Not (Me.fensavo_delete_default_tool_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the raw Results array; the Boolean answer sits at index
                ' 0 when no error occurred.
                RaiseEvent fensavo_delete_default_tool_settingCompleted(Me, New fensavo_delete_default_tool_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps the update of one tool-machine property; the same action, namespace and
        ''' wrapped-literal rules decide the element names the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_tool_machine_property", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String) As Boolean
            ' Nine values travel in signature order: the two company values, record_no picking the
            ' property, then description, property_group_record_link, view_order, unit,
            ' field_length and note; swapping two integers such as view_order and field_length
            ' would still send a valid message with wrong meaning, because each value goes into
            ' the element named by its position in the signature.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_machine_property", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note})
            ' Only the Boolean answer returns; nothing of the updated record comes back.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the property update, taking the same nine values followed by the callback
        ''' and its state.
        ''' </summary>
        Public Function Beginfensavo_update_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_tool_machine_property", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean the server sent for the call that produced asyncResult, throwing
        ''' here if the exchange failed.
        ''' </summary>
        Public Function Endfensavo_update_tool_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the overload that does the work.
        ''' </summary>
        Public Overloads Sub fensavo_update_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String)
            Me.fensavo_update_tool_machine_propertyAsync(company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based property update; the result arrives through
        ''' fensavo_update_tool_machine_propertyCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_update_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal userState As Object)
            ' First call on this instance creates the delegate; later calls reuse it.
            If (Me.fensavo_update_tool_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_update_tool_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_update_tool_machine_propertyOperationCompleted
            End If
            ' The argument array here must stay identical in order to the one in the blocking
            ' method, since both are matched against the same signature.
            Me.InvokeAsync("fensavo_update_tool_machine_property", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, field_length, note}, Me.fensavo_update_tool_machine_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_tool_machine_propertyOperationCompleted(ByVal arg As Object)
            ' Drops the completion silently when no handler is attached.
            If (Not (Me.fensavo_update_tool_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation's own event arguments from the four values of the
                ' base-class arguments.
                RaiseEvent fensavo_update_tool_machine_propertyCompleted(Me, New fensavo_update_tool_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps the query for all tool-machine properties of a company; the reply is a DataSet
        ''' rather than a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_tool_machine_properties", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_machine_properties(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent, so the result depends on nothing but the
            ' company.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_machine_properties", New Object() {company_id, company_key})
            ' The DataSet is rebuilt from the XML schema and data in the reply; if the return
            ' element is empty the cast yields Nothing, so callers should check before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the property query; pair it with the End method below to get the DataSet.
        ''' </summary>
        Public Function Beginfensavo_get_tool_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_tool_machine_properties", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Throws any fault from the exchange and otherwise returns the DataSet, which may be
        ''' Nothing.
        ''' </summary>
        Public Function Endfensavo_get_tool_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_tool_machine_propertiesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based property query; the DataSet arrives in
        ''' fensavo_get_tool_machine_propertiesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_tool_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_tool_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_tool_machine_propertiesOperationCompleted
            End If
            ' Starts the query and returns at once; the reply is handled by the stored delegate.
            Me.InvokeAsync("fensavo_get_tool_machine_properties", New Object() {company_id, company_key}, Me.fensavo_get_tool_machine_propertiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_tool_machine_propertiesOperationCompleted(ByVal arg As Object)
            ' Without a handler attached, the fetched DataSet is discarded.
            If (Not (Me.fensavo_get_tool_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet sits at index 0 of Results when Error is Nothing.
                RaiseEvent fensavo_get_tool_machine_propertiesCompleted(Me, New fensavo_get_tool_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps the creation of a tool-machine property; unlike the update it takes no record_no,
        ''' so the record is picked by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_tool_machine_property", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String) As Boolean
            ' Eight values in signature order, the same fields as the update minus record_no; the
            ' Boolean answer gives no record number for the new entry.
            Dim results() As Object = Me.Invoke("fensavo_create_tool_machine_property", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the property creation.
        ''' </summary>
        Public Function Beginfensavo_create_tool_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_tool_machine_property", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the creation result or throws the fault raised during the exchange.
        ''' </summary>
        Public Function Endfensavo_create_tool_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String)
            Me.fensavo_create_tool_machine_propertyAsync(company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based creation; the result arrives through
        ''' fensavo_create_tool_machine_propertyCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_create_tool_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal field_length As Integer, ByVal note As String, ByVal userState As Object)
            If (Me.fensavo_create_tool_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_tool_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_create_tool_machine_propertyOperationCompleted
            End If
            ' Same argument order as the blocking creation method, without record_no.
            Me.InvokeAsync("fensavo_create_tool_machine_property", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, field_length, note}, Me.fensavo_create_tool_machine_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_tool_machine_propertyOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is attached.
            If (Not (Me.fensavo_create_tool_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_tool_machine_propertyCompleted(Me, New fensavo_create_tool_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps the query for property groups; the group record numbers it returns are the kind of
        ''' values passed as property_group_record_link or group_record_link elsewhere in this
        ''' class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_setting_property_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setting_property_group(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two company values.
            Dim results() As Object = Me.Invoke("fensavo_get_setting_property_group", New Object() {company_id, company_key})
            ' An empty return element becomes Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the group query.
        ''' </summary>
        Public Function Beginfensavo_get_setting_property_group(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_setting_property_group", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the group DataSet, or throws the exchange's fault.
        ''' </summary>
        Public Function Endfensavo_get_setting_property_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_setting_property_groupAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based group query with a lazily stored delegate like the others.
        ''' </summary>
        Public Overloads Sub fensavo_get_setting_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_setting_property_groupOperationCompleted Is Nothing) Then
                Me.fensavo_get_setting_property_groupOperationCompleted = AddressOf Me.Onfensavo_get_setting_property_groupOperationCompleted
            End If
            ' userState comes back unchanged in the Completed event arguments.
            Me.InvokeAsync("fensavo_get_setting_property_group", New Object() {company_id, company_key}, Me.fensavo_get_setting_property_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_setting_property_groupOperationCompleted(ByVal arg As Object)
            ' No handler attached means the groups are fetched and discarded.
            If (Not (Me.fensavo_get_setting_property_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_setting_property_groupCompleted(Me, New fensavo_get_setting_property_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps the query for properties that can still be chosen for one machine within one
        ''' group; machine_id is a string while group_record_link is an integer record number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_tool_machine_properties", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_tool_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer) As System.Data.DataSet
            ' The four values go in signature order; for machine_id "M1" and group 3 the body
            ' carries machine_id M1 and group_record_link 3 under the operation element.
            Dim results() As Object = Me.Invoke("fensavo_get_available_tool_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the available-properties query.
        ''' </summary>
        Public Function Beginfensavo_get_available_tool_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_available_tool_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet, which may be Nothing, or throws the exchange's fault.
        ''' </summary>
        Public Function Endfensavo_get_available_tool_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_available_tool_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer)
            Me.fensavo_get_available_tool_machine_propertiesAsync(company_id, company_key, machine_id, group_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the DataSet arrives through
        ''' fensavo_get_available_tool_machine_propertiesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_available_tool_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal group_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_get_available_tool_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_tool_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_available_tool_machine_propertiesOperationCompleted
            End If
            ' Starts the call with the same four values as the blocking method.
            Me.InvokeAsync("fensavo_get_available_tool_machine_properties", New Object() {company_id, company_key, machine_id, group_record_link}, Me.fensavo_get_available_tool_machine_propertiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_available_tool_machine_propertiesOperationCompleted(ByVal arg As Object)
            ' The result is dropped when no handler is attached.
            If (Not (Me.fensavo_get_available_tool_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_available_tool_machine_propertiesCompleted(Me, New fensavo_get_available_tool_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps the query for properties already linked to one machine, selected by machine_id
        ''' alone within the company.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_selected_tool_machine_properties", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_tool_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three values travel in signature order.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_tool_machine_properties", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the selected-properties query.
        ''' </summary>
        Public Function Beginfensavo_get_selected_tool_machine_properties(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_selected_tool_machine_properties", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for the matching Begin call, or throws its fault.
        ''' </summary>
        Public Function Endfensavo_get_selected_tool_machine_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_selected_tool_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_selected_tool_machine_propertiesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the result arrives through
        ''' fensavo_get_selected_tool_machine_propertiesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_tool_machine_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_selected_tool_machine_propertiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_tool_machine_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_selected_tool_machine_propertiesOperationCompleted
            End If
            ' Same three values as the blocking method.
            Me.InvokeAsync("fensavo_get_selected_tool_machine_properties", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_selected_tool_machine_propertiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_selected_tool_machine_propertiesOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.fensavo_get_selected_tool_machine_propertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_selected_tool_machine_propertiesCompleted(Me, New fensavo_get_selected_tool_machine_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with &amp;; the pieces join into one constant
        ''' ending in the full operation name, so any edit must keep both halves together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_tool_machine_setting_machine_proper"& _ 
            "ty", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_tool_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer) As Boolean
            ' Links a property to a machine: property_record_link and property_opc_record_link are
            ' sent as integers after machine_id, in signature order.
            Dim results() As Object = Me.Invoke("fensavo_create_tool_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link})
            ' Only success or failure returns; the new link's record number is not part of the
            ' reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the link creation.
        ''' </summary>
        Public Function Beginfensavo_create_tool_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_tool_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean or throws the exchange's fault.
        ''' </summary>
        Public Function Endfensavo_create_tool_machine_setting_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_tool_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer)
            Me.fensavo_create_tool_machine_setting_machine_propertyAsync(company_id, company_key, machine_id, property_record_link, property_opc_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based link creation; the result arrives through
        ''' fensavo_create_tool_machine_setting_machine_propertyCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_create_tool_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_create_tool_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_create_tool_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_create_tool_machine_setting_machine_propertyOperationCompleted
            End If
            ' Same five values as the blocking method.
            Me.InvokeAsync("fensavo_create_tool_machine_setting_machine_property", New Object() {company_id, company_key, machine_id, property_record_link, property_opc_record_link}, Me.fensavo_create_tool_machine_setting_machine_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_tool_machine_setting_machine_propertyOperationCompleted(ByVal arg As Object)
            ' The result is dropped when no handler is attached.
            If (Not (Me.fensavo_create_tool_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_tool_machine_setting_machine_propertyCompleted(Me, New fensavo_create_tool_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The split action string joins into one constant naming the delete operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_tool_machine_setting_machine_proper"& _ 
            "ty", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_tool_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Removes a link by record_no alone; no machine_id is sent, so the record number must
            ' identify the link within the company.
            Dim results() As Object = Me.Invoke("fensavo_delete_tool_machine_setting_machine_property", New Object() {company_id, company_key, record_no})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the link deletion.
        ''' </summary>
        Public Function Beginfensavo_delete_tool_machine_setting_machine_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_tool_machine_setting_machine_property", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean or throws the exchange's fault.
        ''' </summary>
        Public Function Endfensavo_delete_tool_machine_setting_machine_property(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_delete_tool_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_tool_machine_setting_machine_propertyAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based link deletion with the lazily stored delegate.
        ''' </summary>
        Public Overloads Sub fensavo_delete_tool_machine_setting_machine_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_tool_machine_setting_machine_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_delete_tool_machine_setting_machine_propertyOperationCompleted = AddressOf Me.Onfensavo_delete_tool_machine_setting_machine_propertyOperationCompleted
            End If
            ' Same three values as the blocking method.
            Me.InvokeAsync("fensavo_delete_tool_machine_setting_machine_property", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_tool_machine_setting_machine_propertyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_tool_machine_setting_machine_propertyOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.fensavo_delete_tool_machine_setting_machine_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_tool_machine_setting_machine_propertyCompleted(Me, New fensavo_delete_tool_machine_setting_machine_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string joins across two lines into the full operation name, including its
        ''' numeric suffix, which must match the server exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_tool_machine_setting_tool_type_prope"& _ 
            "rty_16_1_121", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_machine_setting_tool_type_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String) As Boolean
            ' Sends a whole DataSet plus an employee string; the DataSet goes out as schema and
            ' diffgram XML, so its rows keep their added, modified or deleted states for the
            ' server to act on.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_machine_setting_tool_type_property_16_1_121", New Object() {company_id, company_key, data, employee})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the DataSet update; the DataSet should not be changed until the End call
        ''' returns, because it may still be serialized while the request is being sent.
        ''' </summary>
        Public Function Beginfensavo_update_tool_machine_setting_tool_type_property_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_tool_machine_setting_tool_type_property_16_1_121", New Object() {company_id, company_key, data, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean or throws the exchange's fault.
        ''' </summary>
        Public Function Endfensavo_update_tool_machine_setting_tool_type_property_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_tool_machine_setting_tool_type_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String)
            Me.fensavo_update_tool_machine_setting_tool_type_property_16_1_121Async(company_id, company_key, data, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based DataSet update; completion is delivered through the delegate stored in this
        ''' operation's field.
        ''' </summary>
        Public Overloads Sub fensavo_update_tool_machine_setting_tool_type_property_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_update_tool_machine_setting_tool_type_property_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_tool_machine_setting_tool_type_property_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_tool_machine_setting_tool_type_property_16_1_121OperationCompleted
            End If
            ' Starts the upload and returns at once; userState comes back unchanged when the call
            ' completes.
            Me.InvokeAsync("fensavo_update_tool_machine_setting_tool_type_property_16_1_121", New Object() {company_id, company_key, data, employee}, Me.fensavo_update_tool_machine_setting_tool_type_property_16_1_121OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
