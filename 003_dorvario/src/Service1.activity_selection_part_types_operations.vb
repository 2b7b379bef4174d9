' Gives callers typed client-side access to a set of remote SOAP operations that create, update
' and remove properties and part types, fetch batch information for a material as DataSets, and
' clear, read and create activity selection entries. Each operation follows the same pattern. A
' blocking method passes its arguments to Invoke and casts the first result. A Begin/End pair
' wraps BeginInvoke and EndInvoke. An Async overload pair starts InvokeAsync and later raises a
' matching Completed event through a private handler. Every request array starts with company_id
' and company_key, followed by the operation's own arguments, and each operation's async path
' keeps one lazily created callback delegate in a field on this instance.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_property", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_create_property(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String) As Boolean
        ' Invoke looks up this method's SOAP attribute by the name string given here, serializes
        ' the array in order as the wrapped child elements, blocks until the reply arrives and
        ' returns the output values as an array. The array order must match the parameter list,
        ' because values are matched to parameters by position, not by name. A SOAP fault or
        ' transport error surfaces as an exception from Invoke rather than as a False return.
        Dim results() As Object = Me.Invoke("fensavo_create_property", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit})
        ' Element 0 of results holds the deserialized return value. If it is Nothing, VB's CType
        ' yields False, so a missing value reads the same as an explicit False from the service.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_create_property(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same six-value request without blocking and returns at once. The callback, if
        ' not Nothing, runs when the reply arrives, and asyncState comes back on the IAsyncResult
        ' so the caller can match a reply to its request.
        Return Me.BeginInvoke("fensavo_create_property", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_create_property(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke waits if the call is still running and rethrows any error the request hit, so
        ' failures started by the Begin half appear here. Pass it the IAsyncResult returned by
        ' Beginfensavo_create_property.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking method: index 0 is the return value, and Nothing becomes
        ' False.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_create_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String)
        ' Forwards to the overload below with userState Nothing. A caller using this form has no
        ' per-call token to give to CancelAsync or to tell overlapping replies apart in the
        ' Completed handler.
        Me.fensavo_create_propertyAsync(company_id, company_key, description, property_group_record_link, view_order, unit, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_create_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal userState As Object)
        ' The completion delegate is built only on the first async call of this operation. Later
        ' calls reuse the same field instead of creating a new delegate each time.
        If (Me.fensavo_create_propertyOperationCompleted Is Nothing) Then
            Me.fensavo_create_propertyOperationCompleted = AddressOf Me.Onfensavo_create_propertyOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the request finishes, it calls the cached delegate
        ' through the synchronization context captured at this call (the UI thread for a forms
        ' caller), passing InvokeCompletedEventArgs that carry the results, error, cancelled flag
        ' and userState.
        Me.InvokeAsync("fensavo_create_property", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit}, Me.fensavo_create_propertyOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the untyped library callback to the typed Completed event. It runs once per finished
    ''' InvokeAsync call of this operation, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub Onfensavo_create_propertyOperationCompleted(ByVal arg As Object)
        ' fensavo_create_propertyCompletedEvent is the backing field VB generates for the
        ' Completed event. Testing it for Nothing skips building event args when no handler is
        ' attached.
        If (Not (Me.fensavo_create_propertyCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object, so the
            ' cast is needed to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed along unchanged and nothing here throws on a failed
            ' call, so a handler has to inspect them itself before trusting the result.
            RaiseEvent fensavo_create_propertyCompleted(Me, New fensavo_create_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_property", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String) As Boolean
        ' Same flow as the create call, but record_no is sent third, right after the credentials,
        ' making a seven-value array. For record 12 the array would be {id, key, 12, "Width", 3,
        ' 1, "mm"}, and moving record_no elsewhere would put values in the wrong elements.
        Dim results() As Object = Me.Invoke("fensavo_update_property", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit})
        ' A False result and an exception are different outcomes. False comes back in the reply,
        ' while SOAP faults and transport errors are thrown by Invoke before this line runs.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_update_property(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds its own seven-value array in the same order as the blocking call. The two arrays
        ' are written separately, so a change to one has to be repeated in the other.
        Return Me.BeginInvoke("fensavo_update_property", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_update_property(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the request started by Beginfensavo_update_property completes, then
        ' rethrows its error if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_update_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String)
        ' Forwards with userState Nothing to the eight-argument overload, so both Async forms
        ' share one code path.
        Me.fensavo_update_propertyAsync(company_id, company_key, record_no, description, property_group_record_link, view_order, unit, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_update_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal userState As Object)
        ' This operation has its own delegate field, independent of the create-property field. It
        ' is set on the first async update and reused afterwards.
        If (Me.fensavo_update_propertyOperationCompleted Is Nothing) Then
            Me.fensavo_update_propertyOperationCompleted = AddressOf Me.Onfensavo_update_propertyOperationCompleted
        End If
        ' userState is handed to the library unchanged and comes back in the Completed event args.
        ' A handler uses it to match a reply to one of several overlapping update requests.
        Me.InvokeAsync("fensavo_update_property", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit}, Me.fensavo_update_propertyOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs after each finished async update and notifies only subscribers of the update event.
    ''' Subscribers of other operations' events are not called.
    ''' </summary>
    Private Sub Onfensavo_update_propertyOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_propertyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on whole, so the typed args receive the same array that the
            ' blocking call indexes at 0.
            RaiseEvent fensavo_update_propertyCompleted(Me, New fensavo_update_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_part_type", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_create_part_type(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal part_type_id As String) As Boolean
        ' Sends five values: the two credentials, then the description, the note and the
        ' part_type_id string. Unlike the remove and update part-type calls, no integer record_no
        ' is sent.
        Dim results() As Object = Me.Invoke("fensavo_create_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, part_type_id})
        ' Nothing in results(0) converts to False, as in the other Boolean operations.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_create_part_type(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal part_type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same five-value order as the blocking create call. The callback and asyncState
        ' are not part of the request; they only travel with the IAsyncResult.
        Return Me.BeginInvoke("fensavo_create_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, part_type_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_create_part_type(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks until the create request finishes and rethrows any failure it hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_create_part_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal part_type_id As String)
        ' Passes Nothing as userState, so the Completed event for this call carries no caller
        ' token.
        Me.fensavo_create_part_typeAsync(company_id, company_key, part_type_description, part_type_note, part_type_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_create_part_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal part_type_id As String, ByVal userState As Object)
        ' Creates the part-type completion delegate once and caches it for every later async
        ' create.
        If (Me.fensavo_create_part_typeOperationCompleted Is Nothing) Then
            Me.fensavo_create_part_typeOperationCompleted = AddressOf Me.Onfensavo_create_part_typeOperationCompleted
        End If
        ' Returns at once. The outcome arrives later only through
        ' fensavo_create_part_typeCompleted, so a caller with no handler attached never sees the
        ' result or any error.
        Me.InvokeAsync("fensavo_create_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, part_type_id}, Me.fensavo_create_part_typeOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Translates the library callback into the typed part-type creation event and fires nothing
    ''' when there are no subscribers.
    ''' </summary>
    Private Sub Onfensavo_create_part_typeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_part_typeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_part_typeCompleted(Me, New fensavo_create_part_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_remove_part_type", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_remove_part_type(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String) As Boolean
        ' The argument order here is description, note, record_no, part_type_id. This differs from
        ' update_property, where record_no comes right after the credentials, so the array must
        ' follow this method's own parameter list, for example {id, key, "Bolt", "", 7, "B-7"}.
        Dim results() As Object = Me.Invoke("fensavo_remove_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, record_no, part_type_id})
        ' The Boolean reply is read from index 0, and Nothing converts to False.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_remove_part_type(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same six-value order as the blocking remove call, with record_no fifth.
        Return Me.BeginInvoke("fensavo_remove_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, record_no, part_type_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_remove_part_type(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the remove request finishes and rethrows any error from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_remove_part_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String)
        ' Forwards with userState Nothing to the seven-argument overload.
        Me.fensavo_remove_part_typeAsync(company_id, company_key, part_type_description, part_type_note, record_no, part_type_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_remove_part_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String, ByVal userState As Object)
        ' Builds the remove-part-type completion delegate on first use only.
        If (Me.fensavo_remove_part_typeOperationCompleted Is Nothing) Then
            Me.fensavo_remove_part_typeOperationCompleted = AddressOf Me.Onfensavo_remove_part_typeOperationCompleted
        End If
        ' Each overlapping async remove should carry its own userState if the handler needs to
        ' tell which record_no a reply belongs to.
        Me.InvokeAsync("fensavo_remove_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, record_no, part_type_id}, Me.fensavo_remove_part_typeOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the remove-part-type event with the library's results, error, cancelled flag and
    ''' userState, once per finished async remove.
    ''' </summary>
    Private Sub Onfensavo_remove_part_typeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_remove_part_typeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_remove_part_typeCompleted(Me, New fensavo_remove_part_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_part_type", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_part_type(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String) As Boolean
        ' Takes the same six arguments in the same order as the remove call, and only the
        ' operation name string differs. Swapping the two strings would send an update as a
        ' removal with no compile-time error to catch it.
        Dim results() As Object = Me.Invoke("fensavo_update_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, record_no, part_type_id})
        ' As with the other Boolean calls, Nothing in results(0) converts to False.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_update_part_type(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same array order as the blocking update, description and note first, then
        ' record_no, then part_type_id.
        Return Me.BeginInvoke("fensavo_update_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, record_no, part_type_id}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_update_part_type(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Pairs with Beginfensavo_update_part_type and rethrows any failure of that request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_update_part_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String)
        ' Forwards with a Nothing userState to the full overload.
        Me.fensavo_update_part_typeAsync(company_id, company_key, part_type_description, part_type_note, record_no, part_type_id, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_update_part_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_description As String, ByVal part_type_note As String, ByVal record_no As Integer, ByVal part_type_id As String, ByVal userState As Object)
        ' Caches the update-part-type completion delegate after the first async update.
        If (Me.fensavo_update_part_typeOperationCompleted Is Nothing) Then
            Me.fensavo_update_part_typeOperationCompleted = AddressOf Me.Onfensavo_update_part_typeOperationCompleted
        End If
        ' The reply is delivered later through fensavo_update_part_typeCompleted, on the context
        ' captured here.
        Me.InvokeAsync("fensavo_update_part_type", New Object() {company_id, company_key, part_type_description, part_type_note, record_no, part_type_id}, Me.fensavo_update_part_typeOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the finished update outcome to subscribers of the update-part-type event only.
    ''' </summary>
    Private Sub Onfensavo_update_part_typeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_part_typeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_part_typeCompleted(Me, New fensavo_update_part_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_batch_info_Pyramid_15_2_161", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_batch_info_Pyramid_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String) As System.Data.DataSet
        ' Returns a DataSet instead of a Boolean, built by deserializing the DataSet carried in
        ' the reply. Sends three values, with strMaterial_no after the credentials.
        Dim results() As Object = Me.Invoke("fensavo_get_batch_info_Pyramid_15_2_161", New Object() {company_id, company_key, strMaterial_no})
        ' CType gives Nothing when results(0) is Nothing, so callers should test for Nothing
        ' before reading Tables rather than expect an empty DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_batch_info_Pyramid_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three-value request without blocking. The DataSet is available only after
        ' the End call.
        Return Me.BeginInvoke("fensavo_get_batch_info_Pyramid_15_2_161", New Object() {company_id, company_key, strMaterial_no}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_batch_info_Pyramid_15_2_161(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for the reply and rethrows any error before the DataSet is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts index 0 to DataSet, and Nothing passes through as Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_batch_info_Pyramid_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String)
        ' Forwards with userState Nothing to the four-argument overload.
        Me.fensavo_get_batch_info_Pyramid_15_2_161Async(company_id, company_key, strMaterial_no, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_batch_info_Pyramid_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal userState As Object)
        ' Caches this batch query's own completion delegate on first use.
        If (Me.fensavo_get_batch_info_Pyramid_15_2_161OperationCompleted Is Nothing) Then
            Me.fensavo_get_batch_info_Pyramid_15_2_161OperationCompleted = AddressOf Me.Onfensavo_get_batch_info_Pyramid_15_2_161OperationCompleted
        End If
        ' The DataSet reply reaches the caller only through this operation's Completed event.
        Me.InvokeAsync("fensavo_get_batch_info_Pyramid_15_2_161", New Object() {company_id, company_key, strMaterial_no}, Me.fensavo_get_batch_info_Pyramid_15_2_161OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Fires the typed Completed event for this batch query, carrying its Results array whose index
    ''' 0 is the returned DataSet.
    ''' </summary>
    Private Sub Onfensavo_get_batch_info_Pyramid_15_2_161OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_batch_info_Pyramid_15_2_161CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_batch_info_Pyramid_15_2_161Completed(Me, New fensavo_get_batch_info_Pyramid_15_2_161CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_batch_info_Pyramid_16_1_25", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_batch_info_Pyramid_16_1_25(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal strMaterial_desc As String) As System.Data.DataSet
        ' Differs from the three-argument batch query by a fourth string, strMaterial_desc, sent
        ' after strMaterial_no. The array order must stay material number first, then description.
        Dim results() As Object = Me.Invoke("fensavo_get_batch_info_Pyramid_16_1_25", New Object() {company_id, company_key, strMaterial_no, strMaterial_desc})
        ' Returns Nothing rather than an empty DataSet when results(0) is Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_batch_info_Pyramid_16_1_25(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal strMaterial_desc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same four-value order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_batch_info_Pyramid_16_1_25", New Object() {company_id, company_key, strMaterial_no, strMaterial_desc}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_batch_info_Pyramid_16_1_25(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until this batch request finishes and rethrows its error if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_batch_info_Pyramid_16_1_25Async(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal strMaterial_desc As String)
        ' Supplies Nothing as userState and delegates to the five-argument overload.
        Me.fensavo_get_batch_info_Pyramid_16_1_25Async(company_id, company_key, strMaterial_no, strMaterial_desc, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_batch_info_Pyramid_16_1_25Async(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal strMaterial_desc As String, ByVal userState As Object)
        ' This query keeps its own completion delegate field, set on first use.
        If (Me.fensavo_get_batch_info_Pyramid_16_1_25OperationCompleted Is Nothing) Then
            Me.fensavo_get_batch_info_Pyramid_16_1_25OperationCompleted = AddressOf Me.Onfensavo_get_batch_info_Pyramid_16_1_25OperationCompleted
        End If
        ' Returns immediately, and the DataSet arrives in
        ' fensavo_get_batch_info_Pyramid_16_1_25Completed.
        Me.InvokeAsync("fensavo_get_batch_info_Pyramid_16_1_25", New Object() {company_id, company_key, strMaterial_no, strMaterial_desc}, Me.fensavo_get_batch_info_Pyramid_16_1_25OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the typed event for this batch query only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_batch_info_Pyramid_16_1_25OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_batch_info_Pyramid_16_1_25CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_batch_info_Pyramid_16_1_25Completed(Me, New fensavo_get_batch_info_Pyramid_16_1_25CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF166_batch_info_Pyramid", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_SF166_batch_info_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String) As System.Data.DataSet
        ' Has the same three-argument shape as the first batch query but a distinct operation
        ' name. The name string here and the SOAP action in the attribute above are the only
        ' things that select which server routine runs.
        Dim results() As Object = Me.Invoke("fensavo_get_SF166_batch_info_Pyramid", New Object() {company_id, company_key, strMaterial_no})
        ' Nothing in results(0) yields a Nothing DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_SF166_batch_info_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same three-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_get_SF166_batch_info_Pyramid", New Object() {company_id, company_key, strMaterial_no}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_SF166_batch_info_Pyramid(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until this request completes and rethrows its error if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_SF166_batch_info_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String)
        ' Forwards with userState Nothing.
        Me.fensavo_get_SF166_batch_info_PyramidAsync(company_id, company_key, strMaterial_no, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_SF166_batch_info_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMaterial_no As String, ByVal userState As Object)
        ' Builds this query's completion delegate once and reuses it afterwards.
        If (Me.fensavo_get_SF166_batch_info_PyramidOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF166_batch_info_PyramidOperationCompleted = AddressOf Me.Onfensavo_get_SF166_batch_info_PyramidOperationCompleted
        End If
        ' The DataSet reply is delivered through fensavo_get_SF166_batch_info_PyramidCompleted.
        Me.InvokeAsync("fensavo_get_SF166_batch_info_Pyramid", New Object() {company_id, company_key, strMaterial_no}, Me.fensavo_get_SF166_batch_info_PyramidOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the finished query's results, error, cancelled flag and userState to the typed
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_get_SF166_batch_info_PyramidOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_SF166_batch_info_PyramidCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_SF166_batch_info_PyramidCompleted(Me, New fensavo_get_SF166_batch_info_PyramidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_clear_internal_activity_selection", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_clear_internal_activity_selection(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String) As Boolean
        ' owner and type are sent after the credentials. The get and create selection calls below
        ' take the same pair in the same positions, so all three operations address a selection by
        ' those two strings.
        Dim results() As Object = Me.Invoke("fensavo_clear_internal_activity_selection", New Object() {company_id, company_key, owner, type})
        ' Nothing in results(0) converts to False, so the caller cannot tell an empty reply from a
        ' refused clear.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_clear_internal_activity_selection(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same four-value order as the blocking clear.
        Return Me.BeginInvoke("fensavo_clear_internal_activity_selection", New Object() {company_id, company_key, owner, type}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_clear_internal_activity_selection(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the clear request finishes and rethrows any error from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_clear_internal_activity_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String)
        ' Forwards with userState Nothing to the five-argument overload.
        Me.fensavo_clear_internal_activity_selectionAsync(company_id, company_key, owner, type, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_clear_internal_activity_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal userState As Object)
        ' Caches the clear-selection completion delegate on first use.
        If (Me.fensavo_clear_internal_activity_selectionOperationCompleted Is Nothing) Then
            Me.fensavo_clear_internal_activity_selectionOperationCompleted = AddressOf Me.Onfensavo_clear_internal_activity_selectionOperationCompleted
        End If
        ' Because this call returns before the clear completes, starting an async get or create
        ' for the same owner and type right afterwards gives no ordering guarantee between the
        ' requests.
        Me.InvokeAsync("fensavo_clear_internal_activity_selection", New Object() {company_id, company_key, owner, type}, Me.fensavo_clear_internal_activity_selectionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the clear-selection event once per finished async clear.
    ''' </summary>
    Private Sub Onfensavo_clear_internal_activity_selectionOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_clear_internal_activity_selectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_clear_internal_activity_selectionCompleted(Me, New fensavo_clear_internal_activity_selectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_selection", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_internal_activity_selection(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String) As System.Data.DataSet
        ' Reads the selection for the given owner and type as a DataSet, using the same four-value
        ' layout as the clear call.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_selection", New Object() {company_id, company_key, owner, type})
        ' Returns Nothing rather than an empty DataSet when results(0) is Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_get_internal_activity_selection(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same owner and type order as the blocking get.
        Return Me.BeginInvoke("fensavo_get_internal_activity_selection", New Object() {company_id, company_key, owner, type}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function Endfensavo_get_internal_activity_selection(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the get request finishes and rethrows any error before the DataSet is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String)
        ' Forwards with userState Nothing to the full overload.
        Me.fensavo_get_internal_activity_selectionAsync(company_id, company_key, owner, type, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_selectionAsync(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal userState As Object)
        ' Caches the get-selection completion delegate after the first async get.
        If (Me.fensavo_get_internal_activity_selectionOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_selectionOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_selectionOperationCompleted
        End If
        ' The DataSet reply arrives later through
        ' fensavo_get_internal_activity_selectionCompleted.
        Me.InvokeAsync("fensavo_get_internal_activity_selection", New Object() {company_id, company_key, owner, type}, Me.fensavo_get_internal_activity_selectionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the get-selection event with the library's results and status when a handler is
    ''' attached.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_selectionOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_internal_activity_selectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_internal_activity_selectionCompleted(Me, New fensavo_get_internal_activity_selectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_internal_activity_selection", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_create_internal_activity_selection(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String) As Boolean
        ' Adds value as a fifth element after owner and type, giving {company_id, company_key,
        ' owner, type, value}.
        Dim results() As Object = Me.Invoke("fensavo_create_internal_activity_selection", New Object() {company_id, company_key, owner, type, value})
        ' Element 0 is the Boolean reply, and Nothing converts to False.
        Return CType(results(0), Boolean)
    End Function

    '''<remarks/>
    Public Function Beginfensavo_create_internal_activity_selection(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns as soon as the request is started. The Boolean reply is read by passing the
        ' returned IAsyncResult to EndInvoke, which also rethrows any failure.
        Return Me.BeginInvoke("fensavo_create_internal_activity_selection", New Object() {company_id, company_key, owner, type, value}, callback, asyncState)
    End Function

End Class
