' Client-side proxy members that call a remote SOAP service to update translations and to save,
' copy, update or delete SQL and pivot graph overviews, all through the SoapHttpClientProtocol
' base class. Most operations are offered in three calling styles. The first is a blocking call
' through Invoke. The second is a Begin/End pair over BeginInvoke and EndInvoke. The third is an
' event-based pair of Async overloads that hand a cached completion delegate to InvokeAsync, which
' later runs a private completion handler that raises the operation's Completed event. Every style
' packs the arguments into a hand-built Object array whose order must match the parameter list,
' and reads the return value from element 0 of the results array. The per-operation
' OperationCompleted delegate fields are the only state these methods share; each is created on
' first asynchronous use and reused afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub fensavo_load_languages_for_translationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal language_from As String, ByVal language_to As String, ByVal userState As Object)
            ' The completion delegate is created on the first event-based call and kept in its
            ' field, so later calls reuse it instead of building a new delegate each time. If two
            ' threads reach this check together, both assign an equivalent delegate to the same
            ' handler, so either one works.
            If (Me.fensavo_load_languages_for_translationsOperationCompleted Is Nothing) Then
                Me.fensavo_load_languages_for_translationsOperationCompleted = AddressOf Me.Onfensavo_load_languages_for_translationsOperationCompleted
            End If
            ' The four values are packed in parameter-list order, and the base class pairs them
            ' with the operation's parameters by position. userState travels untouched and comes
            ' back as UserState in the completed event. It is also the value CancelAsync takes to
            ' cancel this particular call.
            Me.InvokeAsync("fensavo_load_languages_for_translations", New Object() {company_id, company_key, language_from, language_to}, Me.fensavo_load_languages_for_translationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this with the completion data typed as Object. The handler turns it
        ''' into the operation's own event arguments.
        ''' </summary>
        Private Sub Onfensavo_load_languages_for_translationsOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is Nothing test, so the block runs only when at least one
            ' handler is attached. With no subscriber, the outcome of the call, including any
            ' error or cancellation, is dropped without being seen or thrown.
            If (Not (Me.fensavo_load_languages_for_translationsCompletedEvent) Is Nothing) Then
                ' The cast is needed because the completion data reaches this handler through its
                ' Object-typed parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as they are. A failed call
                ' arrives here as data rather than as an exception, so subscribers must check
                ' Error and Cancelled before using the result.
                RaiseEvent fensavo_load_languages_for_translationsCompleted(Me, New fensavo_load_languages_for_translationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_multiple_translations", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_update_multiple_translations(ByVal company_id As String, ByVal company_key As String, ByVal dtTranslations As System.Data.DataTable, ByVal lang_code As String)
            ' This operation returns nothing, so the results array from Invoke is discarded. A
            ' server fault still reaches the caller, because Invoke throws a SoapException for it.
            ' dtTranslations is serialized into the request by the XML serializer, which refuses a
            ' DataTable whose TableName is not set.
            Me.Invoke("fensavo_update_multiple_translations", New Object() {company_id, company_key, dtTranslations, lang_code})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_update_multiple_translations(ByVal company_id As String, ByVal company_key As String, ByVal dtTranslations As System.Data.DataTable, ByVal lang_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This returns at once while the request runs in the background. callback, if given,
            ' fires on completion, and asyncState is available through the returned IAsyncResult's
            ' AsyncState.
            Return Me.BeginInvoke("fensavo_update_multiple_translations", New Object() {company_id, company_key, dtTranslations, lang_code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_update_multiple_translations(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke waits if the call is still running and rethrows any failure from the
            ' request. It is the only way this path reports errors, even though there is no value
            ' to read.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_multiple_translationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dtTranslations As System.Data.DataTable, ByVal lang_code As String)
            ' This passes Nothing as userState, so the completed event reports Nothing as
            ' UserState. Overlapping calls of this operation then cannot be told apart by their
            ' state.
            Me.fensavo_update_multiple_translationsAsync(company_id, company_key, dtTranslations, lang_code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_multiple_translationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dtTranslations As System.Data.DataTable, ByVal lang_code As String, ByVal userState As Object)
            ' This operation keeps its own delegate field, created lazily once per proxy instance
            ' like the others.
            If (Me.fensavo_update_multiple_translationsOperationCompleted Is Nothing) Then
                Me.fensavo_update_multiple_translationsOperationCompleted = AddressOf Me.Onfensavo_update_multiple_translationsOperationCompleted
            End If
            ' The order company_id, company_key, dtTranslations, lang_code must stay in step with
            ' the synchronous and Begin paths. All three send the same operation name, so only
            ' this array decides which value lands in which parameter.
            Me.InvokeAsync("fensavo_update_multiple_translations", New Object() {company_id, company_key, dtTranslations, lang_code}, Me.fensavo_update_multiple_translationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Because the operation has no return value, this handler builds its event arguments
        ''' differently from the other handlers.
        ''' </summary>
        Private Sub Onfensavo_update_multiple_translationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_multiple_translationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are forwarded, in a plain
                ' AsyncCompletedEventArgs. invokeArgs.Results is left unused because there is no
                ' result to carry.
                RaiseEvent fensavo_update_multiple_translationsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_pivot_graph_overview", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Invoke looks up a method on this class by the name string to find its SOAP action
            ' and parameter layout. The string must therefore match this method's own name, and
            ' the Begin and Async paths rely on the same lookup.
            Dim results() As Object = Me.Invoke("fensavo_delete_pivot_graph_overview", New Object() {company_id, company_key, record_no})
            ' results(0) holds the return value. Under Option Strict Off, CType of an Object that
            ' is Nothing yields False rather than throwing, so a missing value would look the same
            ' as a refused delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback is not marshalled to the caller's synchronization context, unlike the
            ' event-based path. Pass the returned IAsyncResult to
            ' Endfensavo_delete_pivot_graph_overview exactly once.
            Return Me.BeginInvoke("fensavo_delete_pivot_graph_overview", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks until the response arrives and rethrows any exception raised by the
            ' request. Only after that does the Boolean conversion run, exactly as in the
            ' synchronous version.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' This passes Nothing as userState and otherwise follows the userState overload.
            Me.fensavo_delete_pivot_graph_overviewAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The field belongs to this operation alone, so pending deletes, saves and updates
            ' never share a completion delegate.
            If (Me.fensavo_delete_pivot_graph_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_delete_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_delete_pivot_graph_overviewOperationCompleted
            End If
            ' record_no is boxed into the array as an Integer. For example, 42 travels as a boxed
            ' Int32 and is written using the Integer type declared on the synchronous method.
            Me.InvokeAsync("fensavo_delete_pivot_graph_overview", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_pivot_graph_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' invokeArgs.Results is the same kind of array the synchronous call reads element 0 from.
        ''' Here it is forwarded whole to the event arguments.
        ''' </summary>
        Private Sub Onfensavo_delete_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_pivot_graph_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_pivot_graph_overviewCompleted(Me, New fensavo_delete_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_sql_overview_3_0_R", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_sql_overview_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String) As System.Data.DataSet
            ' Five values go out. The reply is a DataSet rebuilt from the response XML, so its
            ' tables and columns are whatever the service returns.
            Dim results() As Object = Me.Invoke("fensavo_save_sql_overview_3_0_R", New Object() {company_id, company_key, username, sql_query_id, name})
            ' CType to DataSet leaves Nothing as Nothing. A reply without a DataSet therefore
            ' reaches the caller as Nothing rather than as an exception, and callers must test for
            ' it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_sql_overview_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path sends the same five values in the same order as the synchronous save.
            ' Changing one array without the other would make the two paths disagree.
            Return Me.BeginInvoke("fensavo_save_sql_overview_3_0_R", New Object() {company_id, company_key, username, sql_query_id, name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_sql_overview_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing passes through unchanged here, just as in the synchronous save.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_sql_overview_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String)
            ' This passes Nothing as userState. Callers who start several saves at once should use
            ' the overload that takes userState instead.
            Me.fensavo_save_sql_overview_3_0_RAsync(company_id, company_key, username, sql_query_id, name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_sql_overview_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal userState As Object)
            If (Me.fensavo_save_sql_overview_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_save_sql_overview_3_0_ROperationCompleted = AddressOf Me.Onfensavo_save_sql_overview_3_0_ROperationCompleted
            End If
            ' For example, sql_query_id 7 and name "Sales" travel as elements 3 and 4 of this
            ' array, after company_id, company_key and username.
            Me.InvokeAsync("fensavo_save_sql_overview_3_0_R", New Object() {company_id, company_key, username, sql_query_id, name}, Me.fensavo_save_sql_overview_3_0_ROperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_sql_overview_3_0_ROperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_sql_overview_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back as given, which lets a caller with several saves in flight
                ' match each returned DataSet to its request.
                RaiseEvent fensavo_save_sql_overview_3_0_RCompleted(Me, New fensavo_save_sql_overview_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_sql_overview_20_0_27", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_sql_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer) As System.Data.DataSet
            ' This is the same request as fensavo_save_sql_overview_3_0_R, plus update_frequency
            ' as a sixth argument. Each suffix is its own SOAP action, so choosing the operation
            ' also decides whether update_frequency is sent.
            Dim results() As Object = Me.Invoke("fensavo_save_sql_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency})
            ' The DataSet is taken from results(0) with the same conversion as the five-argument
            ' save, so both replies can be handled alike, including the Nothing case.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_sql_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' update_frequency is the sixth element, at index 5. The array is built by hand, so
            ' dropping or misplacing it still compiles, and nothing but this line keeps it in step
            ' with the parameter list.
            Return Me.BeginInvoke("fensavo_save_sql_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_sql_overview_20_0_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any request failure before the conversion runs. A failed save
            ' therefore never reaches the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_sql_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer)
            ' Nothing becomes the userState, so completion events from this overload all carry
            ' Nothing as UserState.
            Me.fensavo_save_sql_overview_20_0_27Async(company_id, company_key, username, sql_query_id, name, update_frequency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_sql_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal userState As Object)
            ' This operation has its own completion delegate, separate from the five-argument
            ' save, so the two can be pending at once without sharing a handler.
            If (Me.fensavo_save_sql_overview_20_0_27OperationCompleted Is Nothing) Then
                Me.fensavo_save_sql_overview_20_0_27OperationCompleted = AddressOf Me.Onfensavo_save_sql_overview_20_0_27OperationCompleted
            End If
            ' This array is identical to the synchronous and Begin paths, with update_frequency
            ' last. For example, sql_query_id 7, name "Sales" and update_frequency 30 give
            ' {company_id, company_key, username, 7, "Sales", 30}.
            Me.InvokeAsync("fensavo_save_sql_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, Me.fensavo_save_sql_overview_20_0_27OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_sql_overview_20_0_27OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_sql_overview_20_0_27CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raised event carries this operation's own argument type, so subscribers of
                ' the five-argument save do not receive it.
                RaiseEvent fensavo_save_sql_overview_20_0_27Completed(Me, New fensavo_save_sql_overview_20_0_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_copy_own_sql_overview_22_4_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_copy_own_sql_overview_22_4_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer) As Boolean
            ' This takes the same six arguments in the same order as
            ' fensavo_save_sql_overview_20_0_27 but returns Boolean instead of a DataSet. The two
            ' can't be swapped by changing only the operation name.
            Dim results() As Object = Me.Invoke("fensavo_copy_own_sql_overview_22_4_0", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency})
            ' As with the delete, a missing value would convert to False under Option Strict Off,
            ' which cannot be told apart from a service that answered False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_copy_own_sql_overview_22_4_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path keeps update_frequency at index 5, matching the synchronous copy.
            Return Me.BeginInvoke("fensavo_copy_own_sql_overview_22_4_0", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_copy_own_sql_overview_22_4_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean is read from element 0 after EndInvoke has rethrown any failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_copy_own_sql_overview_22_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer)
            ' This forwards Nothing as userState to the full overload.
            Me.fensavo_copy_own_sql_overview_22_4_0Async(company_id, company_key, username, sql_query_id, name, update_frequency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_copy_own_sql_overview_22_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal userState As Object)
            If (Me.fensavo_copy_own_sql_overview_22_4_0OperationCompleted Is Nothing) Then
                Me.fensavo_copy_own_sql_overview_22_4_0OperationCompleted = AddressOf Me.Onfensavo_copy_own_sql_overview_22_4_0OperationCompleted
            End If
            ' The six values keep the synchronous order, so the event-based copy sends the same
            ' request as the blocking one.
            Me.InvokeAsync("fensavo_copy_own_sql_overview_22_4_0", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, Me.fensavo_copy_own_sql_overview_22_4_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_copy_own_sql_overview_22_4_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_copy_own_sql_overview_22_4_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the Boolean answer through these event arguments. They
                ' should check Error first, since a failed copy arrives here as data.
                RaiseEvent fensavo_copy_own_sql_overview_22_4_0Completed(Me, New fensavo_copy_own_sql_overview_22_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_pivot_graph_overview", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String) As Boolean
            ' This takes the same five arguments as the five-argument SQL save, but the reply is
            ' only a Boolean, so no details of the saved record come back to the caller.
            Dim results() As Object = Me.Invoke("fensavo_save_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name})
            ' A Nothing element would convert to False here rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must match the synchronous pivot save position for position. Both send the
            ' same operation name.
            Return Me.BeginInvoke("fensavo_save_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure before this conversion, so a False here is an answer
            ' from the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String)
            ' This passes Nothing as userState, so the completion cannot be matched to a
            ' particular call by state.
            Me.fensavo_save_pivot_graph_overviewAsync(company_id, company_key, username, sql_query_id, name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal userState As Object)
            If (Me.fensavo_save_pivot_graph_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_save_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_save_pivot_graph_overviewOperationCompleted
            End If
            ' The five-value array is the same as in the synchronous path. It differs from the
            ' six-value variant only by the missing update_frequency.
            Me.InvokeAsync("fensavo_save_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name}, Me.fensavo_save_pivot_graph_overviewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_pivot_graph_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome is reported only when a handler is attached; otherwise it is
                ' discarded by the check above.
                RaiseEvent fensavo_save_pivot_graph_overviewCompleted(Me, New fensavo_save_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_pivot_graph_overview_20_0_27", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pivot_graph_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer) As Boolean
            ' The arguments match fensavo_save_pivot_graph_overview with update_frequency appended
            ' last. The array order must match this parameter list.
            Dim results() As Object = Me.Invoke("fensavo_save_pivot_graph_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_pivot_graph_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path sends update_frequency at index 5, the same slot as the synchronous
            ' call.
            Return Me.BeginInvoke("fensavo_save_pivot_graph_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_pivot_graph_overview_20_0_27(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This reads the same Boolean conversion from element 0 as the synchronous version.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_pivot_graph_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer)
            ' This forwards Nothing as userState to the seven-parameter overload.
            Me.fensavo_save_pivot_graph_overview_20_0_27Async(company_id, company_key, username, sql_query_id, name, update_frequency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_pivot_graph_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal userState As Object)
            ' This operation has its own delegate field, separate from the five-argument pivot
            ' save.
            If (Me.fensavo_save_pivot_graph_overview_20_0_27OperationCompleted Is Nothing) Then
                Me.fensavo_save_pivot_graph_overview_20_0_27OperationCompleted = AddressOf Me.Onfensavo_save_pivot_graph_overview_20_0_27OperationCompleted
            End If
            ' For example, update_frequency 30 becomes the sixth array element here, just as it
            ' does on the other two paths.
            Me.InvokeAsync("fensavo_save_pivot_graph_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, Me.fensavo_save_pivot_graph_overview_20_0_27OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_pivot_graph_overview_20_0_27OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_pivot_graph_overview_20_0_27CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event for this operation carries its own argument type, distinct from the
                ' five-argument pivot save's event.
                RaiseEvent fensavo_save_pivot_graph_overview_20_0_27Completed(Me, New fensavo_save_pivot_graph_overview_20_0_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_copy_pivot_graph_overview_22_4_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_copy_pivot_graph_overview_22_4_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer) As Boolean
            ' The argument order matches fensavo_copy_own_sql_overview_22_4_0. Only the operation
            ' name decides whether a SQL overview or a pivot graph overview is copied.
            Dim results() As Object = Me.Invoke("fensavo_copy_pivot_graph_overview_22_4_0", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency})
            ' A Nothing element would convert to False rather than throw, so False alone does not
            ' show that a response value was present.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_copy_pivot_graph_overview_22_4_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path sends six values in the synchronous order, with update_frequency
            ' last.
            Return Me.BeginInvoke("fensavo_copy_pivot_graph_overview_22_4_0", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_copy_pivot_graph_overview_22_4_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows a failed copy before this conversion runs.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_copy_pivot_graph_overview_22_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer)
            ' This forwards Nothing as userState.
            Me.fensavo_copy_pivot_graph_overview_22_4_0Async(company_id, company_key, username, sql_query_id, name, update_frequency, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_copy_pivot_graph_overview_22_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal userState As Object)
            If (Me.fensavo_copy_pivot_graph_overview_22_4_0OperationCompleted Is Nothing) Then
                Me.fensavo_copy_pivot_graph_overview_22_4_0OperationCompleted = AddressOf Me.Onfensavo_copy_pivot_graph_overview_22_4_0OperationCompleted
            End If
            ' The array matches the synchronous pivot copy. Because the SQL copy uses the same
            ' layout, a call aimed at the wrong operation still compiles and sends a well-formed
            ' request.
            Me.InvokeAsync("fensavo_copy_pivot_graph_overview_22_4_0", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency}, Me.fensavo_copy_pivot_graph_overview_22_4_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_copy_pivot_graph_overview_22_4_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_copy_pivot_graph_overview_22_4_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must look at Error and Cancelled before trusting the Boolean in these
                ' arguments.
                RaiseEvent fensavo_copy_pivot_graph_overview_22_4_0Completed(Me, New fensavo_copy_pivot_graph_overview_22_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_sql_overview_3_0_R", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sql_overview_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no sits at index 5, the slot that update_frequency takes in the save and copy
            ' operations. For example, sql_query_id 7, name "Sales" and record_no 12 send
            ' {company_id, company_key, username, 7, "Sales", 12}.
            Dim results() As Object = Me.Invoke("fensavo_update_sql_overview_3_0_R", New Object() {company_id, company_key, username, sql_query_id, name, record_no})
            ' As with the saves, a reply without a DataSet comes back as Nothing rather than
            ' raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_sql_overview_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path keeps record_no at index 5, like the synchronous update.
            Return Me.BeginInvoke("fensavo_update_sql_overview_3_0_R", New Object() {company_id, company_key, username, sql_query_id, name, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_sql_overview_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure first, so reaching this line means the call
            ' completed. The DataSet may still be Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sql_overview_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer)
            ' This forwards Nothing as userState to the full overload.
            Me.fensavo_update_sql_overview_3_0_RAsync(company_id, company_key, username, sql_query_id, name, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sql_overview_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_update_sql_overview_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_update_sql_overview_3_0_ROperationCompleted = AddressOf Me.Onfensavo_update_sql_overview_3_0_ROperationCompleted
            End If
            ' The array mirrors the synchronous fensavo_update_sql_overview_3_0_R call. A
            ' different order here would make the event-based path send values under the wrong
            ' elements while the other two paths stay correct.
            Me.InvokeAsync("fensavo_update_sql_overview_3_0_R", New Object() {company_id, company_key, username, sql_query_id, name, record_no}, Me.fensavo_update_sql_overview_3_0_ROperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_sql_overview_3_0_ROperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sql_overview_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState returns unchanged, so a caller can match each updated DataSet to the
                ' call that requested it.
                RaiseEvent fensavo_update_sql_overview_3_0_RCompleted(Me, New fensavo_update_sql_overview_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_sql_overview_20_0_27", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_sql_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer, ByVal update_frequency As Integer) As System.Data.DataSet
            ' Seven values go out, with record_no at index 5 and update_frequency at index 6. Both
            ' are Integer, so swapping them compiles without warning: record_no 12 and
            ' update_frequency 30 must give {…, 12, 30}, while {…, 30, 12} would send 30 as
            ' record_no.
            Dim results() As Object = Me.Invoke("fensavo_update_sql_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, record_no, update_frequency})
            ' The DataSet conversion is the same as the three-suffix update, and Nothing is passed
            ' through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_sql_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer, ByVal update_frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path must keep record_no before update_frequency, matching the synchronous
            ' array.
            Return Me.BeginInvoke("fensavo_update_sql_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, record_no, update_frequency}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_sql_overview_20_0_27(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This conversion runs only after EndInvoke has rethrown any failure. A successful
            ' call may still yield Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_sql_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer, ByVal update_frequency As Integer)
            ' Nothing is passed as userState, so completion events from this overload carry
            ' Nothing as UserState and cannot be used with CancelAsync to single out this call.
            Me.fensavo_update_sql_overview_20_0_27Async(company_id, company_key, username, sql_query_id, name, record_no, update_frequency, Nothing)
        End Sub
        
    End Class
    
End Namespace
