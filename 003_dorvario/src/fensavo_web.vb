' Calls the Service1 SOAP web service over HTTP, alongside the completion delegates and one
' serializable enum its callers use. The constructor fixes the endpoint from application settings.
' Every remote operation then has the same shape: a blocking method passes its own name and an
' empty argument array to Invoke, a Begin method starts the same request through BeginInvoke, and
' an End method finishes it through EndInvoke, returning element 0 of the results for String
' operations. No operation takes parameters, so calls share only base class settings such as Url
' and Timeout. Each End needs the IAsyncResult from its own Begin.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="fensavo_webSoap", [Namespace]:="http://www.fensavo.se/ws/Service1")>  _
    Partial Public Class fensavo_web
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' Base construction must run first, because it sets up the transport properties,
            ' including Url, that the next lines assign.
            MyBase.New
            ' Reading through ApplicationSettingsBase fetches the endpoint by string key instead
            ' of a typed settings property, so the key below is only checked at run time.
            Dim urlSetting As System.Configuration.ApplicationSettingsBase = My.Settings
            ' The hard-coded endpoint applies only when no settings object is available; whenever
            ' one exists, the configured value wins.
            If (Not (urlSetting Is Nothing)) Then
                ' The indexer returns Object, hence the cast to String. The key must exist among
                ' the settings, or the indexer throws instead of falling back to the branch below.
                ' A changed configured value becomes the endpoint of every proxy created
                ' afterwards.
                Me.Url = CType(urlSetting("local_dorvario_fensavo_web"),String)
            Else
                ' Local fallback endpoint. Url stays writable and each call reads it when made, so
                ' a caller can still point an existing instance elsewhere.
                Me.Url = "http://localhost/fensavo_ws/Service1.asmx"
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_add_month_to_date",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_add_month_to_date()
            ' Invoke looks up this class's method by the name it is given, so the string must stay
            ' equal to the VB method name; the SOAP action and namespaces come from the attribute
            ' above. New Object(-1) {} has upper bound -1, which means length 0, matching an
            ' operation with no parameters. The returned array is discarded because the operation
            ' has no result, and a SOAP fault or transport error is thrown here.
            Me.Invoke("fensavo_add_month_to_date", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_add_month_to_date(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns without waiting. callback runs when the reply or an
            ' error arrives, and asyncState comes back as AsyncState on the returned IAsyncResult
            ' so the callback can tell which call finished.
            Return Me.BeginInvoke("fensavo_add_month_to_date", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_add_month_to_date(ByVal asyncResult As System.IAsyncResult)
            ' Pass only the IAsyncResult returned by Beginfensavo_add_month_to_date. EndInvoke
            ' waits if the call is still running and rethrows any failure, so a SOAP fault
            ' surfaces here rather than in Begin.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_admin_chg_emp_password",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_admin_chg_emp_password()
            ' The attribute's action and namespaces decide what reaches the server, and this
            ' string only selects which method's metadata Invoke uses. No values travel with the
            ' request because the argument array is empty.
            Me.Invoke("fensavo_admin_chg_emp_password", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_admin_chg_emp_password(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns an IAsyncResult at once. The outcome is learned only through callback or
            ' Endfensavo_admin_chg_emp_password, never from this method.
            Return Me.BeginInvoke("fensavo_admin_chg_emp_password", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_admin_chg_emp_password(ByVal asyncResult As System.IAsyncResult)
            ' Without this call the outcome of the asynchronous request, including any server
            ' fault, is never seen by the caller.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_backup_db",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Function fensavo_backup_db() As String
            ' Invoke returns the return value first and any out values after it. This operation
            ' has no parameters, so the array holds just its String at index 0.
            Dim results() As Object = Me.Invoke("fensavo_backup_db", New Object(-1) {})
            ' The cast acts on whatever the deserializer produced. A nil return value arrives as
            ' Nothing, so callers must handle Nothing as well as text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_backup_db(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once; the String result is only available through Endfensavo_backup_db.
            Return Me.BeginInvoke("fensavo_backup_db", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_backup_db(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke yields the same array shape as Invoke, so the String is again at index 0.
            ' If the request is still running, this line waits for it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casting the same way as fensavo_backup_db means blocking and asynchronous callers
            ' see the same value for the same reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_backup_list_from_path_gen",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_backup_list_from_path_gen()
            ' A rename on the server needs both this string and the attribute's action updated.
            ' The action fixes what goes on the wire, while the string only finds this method's
            ' metadata; if it names no method of the class, Invoke cannot proceed.
            Me.Invoke("fensavo_backup_list_from_path_gen", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_backup_list_from_path_gen(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback may be Nothing. The caller then waits in
            ' Endfensavo_backup_list_from_path_gen or polls IsCompleted on the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_backup_list_from_path_gen", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_backup_list_from_path_gen(ByVal asyncResult As System.IAsyncResult)
            ' Must receive the IAsyncResult from Beginfensavo_backup_list_from_path_gen, not from
            ' another operation.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_backup_single_db",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Function fensavo_backup_single_db() As String
            ' The calling thread is held for the whole round trip, bounded by the Timeout
            ' inherited from the base class. With the default of 100000 milliseconds, a server
            ' task lasting two minutes ends here in a WebException instead of a result.
            Dim results() As Object = Me.Invoke("fensavo_backup_single_db", New Object(-1) {})
            ' There are no out parameters, so the results array has length 1 and element 0 is the
            ' returned String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_backup_single_db(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This IAsyncResult is the only handle to the request; losing it leaves no way to read
            ' the String the service sends back.
            Return Me.BeginInvoke("fensavo_backup_single_db", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_backup_single_db(ByVal asyncResult As System.IAsyncResult) As String
            ' If the request failed, EndInvoke throws before results is assigned, so the cast
            ' below never runs for a failed call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_backup_single_db_text",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Function fensavo_backup_single_db_text() As String
            ' Same Invoke shape as fensavo_backup_single_db but with its own action, so the server
            ' treats the two as separate operations even though both take nothing and return a
            ' String.
            Dim results() As Object = Me.Invoke("fensavo_backup_single_db_text", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_backup_single_db_text(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback may run on a thread-pool thread rather than the caller's thread, so code in
            ' it that touches a user interface has to marshal back first.
            Return Me.BeginInvoke("fensavo_backup_single_db_text", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_backup_single_db_text(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_backup_single_db_text_append",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Function fensavo_backup_single_db_text_append() As String
            ' RequestNamespace and ResponseNamespace from the attribute qualify the empty request
            ' element and the expected response element. Both name the same namespace that the
            ' class's binding declares.
            Dim results() As Object = Me.Invoke("fensavo_backup_single_db_text_append", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_backup_single_db_text_append(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns before the reply arrives; pair it with
            ' Endfensavo_backup_single_db_text_append.
            Return Me.BeginInvoke("fensavo_backup_single_db_text_append", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_backup_single_db_text_append(ByVal asyncResult As System.IAsyncResult) As String
            ' Reads index 0 the same way the blocking method does, so both paths return the same
            ' String for the same reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SAP_after_credentials_entered",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SAP_after_credentials_entered()
            ' A Sub still waits for the response message. Returning normally means the service
            ' answered without a fault, not only that the request was sent.
            Me.Invoke("fensavo_check_SAP_after_credentials_entered", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_SAP_after_credentials_entered(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each Begin call starts its own HTTP request. Starting this twice before ending
            ' either yields two IAsyncResult values, and each one needs its own End call.
            Return Me.BeginInvoke("fensavo_check_SAP_after_credentials_entered", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_SAP_after_credentials_entered(ByVal asyncResult As System.IAsyncResult)
            ' Nothing is returned, so the only information here is whether EndInvoke throws.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SAP_for_machines_as_work_centers",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SAP_for_machines_as_work_centers()
            ' An operation with no inputs and no outputs reports success only by not throwing. A
            ' SoapException means the service returned a fault; a WebException means a transport
            ' failure, such as an unreachable Url.
            Me.Invoke("fensavo_check_SAP_for_machines_as_work_centers", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_SAP_for_machines_as_work_centers(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is passed back untouched as AsyncState. For example, passing the form
            ' that started the check lets the callback know where to report completion.
            Return Me.BeginInvoke("fensavo_check_SAP_for_machines_as_work_centers", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_SAP_for_machines_as_work_centers(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF226_pallet_flag",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SF226_pallet_flag()
            ' The attribute's action value becomes the SOAPAction header of the request, which the
            ' service can route on; the string passed here never leaves the proxy.
            Me.Invoke("fensavo_check_SF226_pallet_flag", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_SF226_pallet_flag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF226_pallet_flag", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_SF226_pallet_flag(ByVal asyncResult As System.IAsyncResult)
            ' Use the IAsyncResult from Beginfensavo_check_SF226_pallet_flag only.
            Me.EndInvoke(asyncResult)
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF228_scrap_vs_SF90",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SF228_scrap_vs_SF90()
            ' Credentials, Proxy and the other settings inherited from the base class apply to
            ' this request as they stand on the instance at the moment of the call.
            Me.Invoke("fensavo_check_SF228_scrap_vs_SF90", New Object(-1) {})
        End Sub

        '''<remarks/>
        Public Function Beginfensavo_check_SF228_scrap_vs_SF90(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF228_scrap_vs_SF90", New Object(-1) {}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Sub Endfensavo_check_SF228_scrap_vs_SF90(ByVal asyncResult As System.IAsyncResult)
            ' Blocks only while the request is unfinished. Called from inside the completion
            ' callback, the reply is already there and this returns at once.
            Me.EndInvoke(asyncResult)
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF290_WO_quantity_revision",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SF290_WO_quantity_revision()
            ' Even with no parameters, the RPC request body still carries an element named for the
            ' operation, with no children.
            Me.Invoke("fensavo_check_SF290_WO_quantity_revision", New Object(-1) {})
        End Sub

        '''<remarks/>
        Public Function Beginfensavo_check_SF290_WO_quantity_revision(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF290_WO_quantity_revision", New Object(-1) {}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Sub Endfensavo_check_SF290_WO_quantity_revision(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub


        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF290_pallet_flag",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SF290_pallet_flag()
            ' Method name and string differ from fensavo_check_SF226_pallet_flag only in the
            ' digits. If the string named the other method, Invoke would use that method's
            ' metadata and call the other operation, so the three members and the attribute must
            ' be edited together.
            Me.Invoke("fensavo_check_SF290_pallet_flag", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_SF290_pallet_flag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF290_pallet_flag", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_SF290_pallet_flag(ByVal asyncResult As System.IAsyncResult)
            ' Pass only the IAsyncResult from Beginfensavo_check_SF290_pallet_flag.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF292_quantity_revision",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SF292_quantity_revision()
            ' Returns only after the service has finished, so a caller that runs several check
            ' methods in a row runs them strictly one after another.
            Me.Invoke("fensavo_check_SF292_quantity_revision", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_SF292_quantity_revision(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF292_quantity_revision", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_SF292_quantity_revision(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF50_at_qty_revision_SBP",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_SF50_at_qty_revision_SBP()
            Me.Invoke("fensavo_check_SF50_at_qty_revision_SBP", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_SF50_at_qty_revision_SBP(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF50_at_qty_revision_SBP", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_SF50_at_qty_revision_SBP(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_dualpricing_SF80_to_SF349",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_dualpricing_SF80_to_SF349()
            ' The attribute's action and this string hold the same operation name. Renaming only
            ' the VB method means changing this string too, while the action can stay as it is.
            Me.Invoke("fensavo_check_dualpricing_SF80_to_SF349", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_dualpricing_SF80_to_SF349(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately; pair with Endfensavo_check_dualpricing_SF80_to_SF349.
            Return Me.BeginInvoke("fensavo_check_dualpricing_SF80_to_SF349", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_dualpricing_SF80_to_SF349(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_local_eTouch_is_higher_revision_than_global",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_local_eTouch_is_higher_revision_than_global()
            Me.Invoke("fensavo_check_local_eTouch_is_higher_revision_than_global", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_local_eTouch_is_higher_revision_than_global(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_local_eTouch_is_higher_revision_than_global", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_local_eTouch_is_higher_revision_than_global(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_pay_time_exclude_per_stop",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_pay_time_exclude_per_stop()
            ' At this level the pay_time operations are independent: the proxy imposes no order
            ' among them, so any sequence that is needed has to come from the caller.
            Me.Invoke("fensavo_check_pay_time_exclude_per_stop", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_pay_time_exclude_per_stop(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult does not show success until the End method is called;
            ' IsCompleted only says that the reply has arrived.
            Return Me.BeginInvoke("fensavo_check_pay_time_exclude_per_stop", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_pay_time_exclude_per_stop(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_pay_time_log_employees",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_pay_time_log_employees()
            Me.Invoke("fensavo_check_pay_time_log_employees", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_pay_time_log_employees(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_pay_time_log_employees", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_pay_time_log_employees(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_pay_time_perform_3_0_Z",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_pay_time_perform_3_0_Z()
            ' The names ending in _3_0_Z and _5_9_W are separate server operations with separate
            ' actions, and the proxy treats them as unrelated.
            Me.Invoke("fensavo_check_pay_time_perform_3_0_Z", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_pay_time_perform_3_0_Z(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_pay_time_perform_3_0_Z", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_pay_time_perform_3_0_Z(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_pay_time_perform_5_9_W",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_pay_time_perform_5_9_W()
            Me.Invoke("fensavo_check_pay_time_perform_5_9_W", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_pay_time_perform_5_9_W(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_pay_time_perform_5_9_W", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_pay_time_perform_5_9_W(ByVal asyncResult As System.IAsyncResult)
            ' Pass the IAsyncResult from Beginfensavo_check_pay_time_perform_5_9_W only.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_pay_time_progress",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_pay_time_progress()
            ' As with every Sub here, the array Invoke returns is discarded because the operation
            ' declares no return value and no out parameters.
            Me.Invoke("fensavo_check_pay_time_progress", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_pay_time_progress(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_pay_time_progress", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_pay_time_progress(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_pay_time_task_lock",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_pay_time_task_lock()
            Me.Invoke("fensavo_check_pay_time_task_lock", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_pay_time_task_lock(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback receives the same IAsyncResult this method returns, so it can pass that
            ' object straight to Endfensavo_check_pay_time_task_lock.
            Return Me.BeginInvoke("fensavo_check_pay_time_task_lock", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_pay_time_task_lock(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_setup_time_registration",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_setup_time_registration()
            Me.Invoke("fensavo_check_setup_time_registration", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_setup_time_registration(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately; pair with Endfensavo_check_setup_time_registration.
            Return Me.BeginInvoke("fensavo_check_setup_time_registration", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_setup_time_registration(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_stop_reason_changes_now",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_stop_reason_changes_now()
            ' This _now operation and the _since_last_check one below send no time or marker from
            ' this side, so whatever tells them apart is decided by the service.
            Me.Invoke("fensavo_check_stop_reason_changes_now", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_stop_reason_changes_now(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_stop_reason_changes_now", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_stop_reason_changes_now(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_stop_reason_changes_since_last_check",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_stop_reason_changes_since_last_check()
            Me.Invoke("fensavo_check_stop_reason_changes_since_last_check", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_stop_reason_changes_since_last_check(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_stop_reason_changes_since_last_check", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_stop_reason_changes_since_last_check(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_stop_reason_quick_codes",  _
         RequestNamespace:="http://www.fensavo.se/ws/Service1",  _
         ResponseNamespace:="http://www.fensavo.se/ws/Service1")>  _
        Public Sub fensavo_check_stop_reason_quick_codes()
            ' Every operation in the class uses the same Invoke, BeginInvoke and EndInvoke triple.
            ' Adding one means copying all three members, with the new name in each string and in
            ' the attribute.
            Me.Invoke("fensavo_check_stop_reason_quick_codes", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_check_stop_reason_quick_codes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_stop_reason_quick_codes", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_check_stop_reason_quick_codes(ByVal asyncResult As System.IAsyncResult)
            ' Ending completes only this request; the proxy instance can still be used for further
            ' calls on any operation.
            Me.EndInvoke(asyncResult)
        End Sub
    End Class

End Namespace

''' <summary>
''' No access modifier at namespace level makes this and the following untagged handlers Friend,
''' usable only inside this assembly. They sit outside the fensavo_ws.local_dorvario namespace.
''' </summary>
Delegate Sub fensavo_add_month_to_dateCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Takes AsyncCompletedEventArgs, which reports only Error, Cancelled and UserState, matching
''' fensavo_admin_chg_emp_password being a Sub with no result.
''' </summary>
Delegate Sub fensavo_admin_chg_emp_passwordCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Has its own args type instead of AsyncCompletedEventArgs because fensavo_backup_db returns a
''' String; check Error before using any result the args carry.
''' </summary>
Delegate Sub fensavo_backup_dbCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_backup_dbCompletedEventArgs)

''' <summary>
''' Takes plain AsyncCompletedEventArgs because fensavo_backup_list_from_path_gen is a Sub; a
''' handler tests e.Error, which is Nothing on success.
''' </summary>
Delegate Sub fensavo_backup_list_from_path_genCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Its own args type because fensavo_backup_single_db returns a String.
''' </summary>
Delegate Sub fensavo_backup_single_dbCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_backup_single_dbCompletedEventArgs)

''' <summary>
''' fensavo_backup_single_db_text returns a String, so its handler gets an args type named after
''' that operation.
''' </summary>
Delegate Sub fensavo_backup_single_db_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_backup_single_db_textCompletedEventArgs)

''' <summary>
''' The text operation and its _append form have separate delegates and args types even though both
''' return a String. A handler written for one cannot be attached where the other is expected.
''' </summary>
Delegate Sub fensavo_backup_single_db_text_appendCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_backup_single_db_text_appendCompletedEventArgs)

''' <summary>
''' From here through the quick_codes handler, each delegate takes AsyncCompletedEventArgs, in line
''' with each matching check operation being a Sub in the proxy class.
''' </summary>
Delegate Sub fensavo_check_SAP_after_credentials_enteredCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_SAP_for_machines_as_work_centersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_SF226_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_SF228_scrap_vs_SF90CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_SF290_WO_quantity_revisionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The SF290 pallet-flag and SF290 quantity-revision handlers differ only in their names; since
''' delegate types do not convert to each other, the exact name has to be used.
''' </summary>
Delegate Sub fensavo_check_SF290_pallet_flagCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_SF292_quantity_revisionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_SF50_at_qty_revision_SBPCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_dualpricing_SF80_to_SF349CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_local_eTouch_is_higher_revision_than_globalCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_pay_time_exclude_per_stopCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Like the other pay_time handlers, this one can only report that the operation finished or
''' failed, because the operation itself returns nothing.
''' </summary>
Delegate Sub fensavo_check_pay_time_log_employeesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_pay_time_perform_3_0_ZCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_pay_time_perform_5_9_WCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_pay_time_progressCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_pay_time_task_lockCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_setup_time_registrationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Pairs with fensavo_check_stop_reason_changes_now, which differs from the since_last_check
''' handler below only in name; both get the same args type.
''' </summary>
Delegate Sub fensavo_check_stop_reason_changes_nowCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

Delegate Sub fensavo_check_stop_reason_changes_since_last_checkCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Last delegate without an access modifier. Every delegate after it is declared Public and so can
''' be used from other assemblies.
''' </summary>
Delegate Sub fensavo_check_stop_reason_quick_codesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Public and, unlike the check handlers above, typed on an args class named after its own
''' operation rather than on AsyncCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_reason_eTouch_16_1_81CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_reason_eTouch_16_1_81CompletedEventArgs)

''' <summary>
''' The _3_0 handler is distinct from the _16_1_81 one above and the _3_0_R one below; each suffix
''' has its own delegate and args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_reason_eTouch_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_reason_eTouch_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_reason_eTouch_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_reason_eTouch_3_0_RCompletedEventArgs)

''' <summary>
''' The erp23 and erp_3_0 stop-transaction handlers are two unrelated types; wiring must use the one
''' named for the operation being started.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_transactions_erp23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_transactions_erp23CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stop_transactions_erp_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stop_transactions_erp_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_stopreason_at_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_stopreason_at_machineCompletedEventArgs)

''' <summary>
''' The sys_text and sys_text_translation handlers pair by exact suffix, five text forms and four
''' translation forms in all; a handler for v20_0_20 cannot stand in for 20_0_22.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_20_0_22CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_20_0_22CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_translation_v20_0_20CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_translation_v20_0_20CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_translation_v20_0_21CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_translation_v20_0_21CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_translation_v20_0_22CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_translation_v20_0_22CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_translation_v20_0_25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_translation_v20_0_25CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_v20_0_20CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_v20_0_20CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_v20_0_21CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_v20_0_21CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_sys_text_v20_0_25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_sys_text_v20_0_25CompletedEventArgs)

''' <summary>
''' Public handler whose args type carries the operation name followed by CompletedEventArgs, the
''' pattern every Public delegate in this document follows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_system_message_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_system_message_statusCompletedEventArgs)

''' <summary>
''' The tool_inserts group has six separate handlers: the base operation, close, open, watch, and
''' the _3_0_S forms of close and open.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_insertsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_insertsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_inserts_closeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_inserts_closeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_inserts_close_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_inserts_close_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_inserts_openCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_inserts_openCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_inserts_open_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_inserts_open_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_inserts_watchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_inserts_watchCompletedEventArgs)

''' <summary>
''' The timestamp handlers come in pairs, a plain form and a _16_1_121 form, for both the
''' machine-setting and the tool-setting operation, giving four distinct types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_machine_setting_tool_type_property_with_timestampCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_machine_setting_tool_type_property_with_timestampCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_setting_tool_property_with_timestampCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_setting_tool_property_with_timestampCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121CompletedEventArgs)

''' <summary>
''' The transaction handlers here, for the base operation, status and status_3_0_S, are three types
''' that cannot replace one another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_transactionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_transactionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_transaction_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_transaction_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_transaction_status_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_transaction_status_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_transactions_erpCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_transactions_erpCompletedEventArgs)

''' <summary>
''' Three uncoded_stops handlers follow, the plain form, _16_1_15 and _24h, each with its own args
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_uncoded_stopsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_uncoded_stopsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_uncoded_stops_16_1_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_uncoded_stops_16_1_15CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_uncoded_stops_24hCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_uncoded_stops_24hCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_unprocessed_FENBENIX_material_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_unprocessed_FENBENIX_material_recordsCompletedEventArgs)

''' <summary>
''' Like every Public handler here, the signature is fixed as an Object sender and the operation's
''' own args type, so a handler method must declare those two parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_user_defined_sqlCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_user_defined_sqlCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_version_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_version_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_warehouselocation_from_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_warehouselocation_from_monitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_wo_material_trace_logCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_wo_material_trace_logCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_wo_row_SF290CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_wo_row_SF290CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_work_orderCompletedEventArgs)

''' <summary>
''' The work_order family has five handlers: the plain one, batch, batch_no, dates and info, each
''' named and typed for its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_work_order_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_work_order_batchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_work_order_batch_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_work_order_batch_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_work_order_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_work_order_datesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_update_work_order_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_update_work_order_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_updated_started_internal_activity_card_no_and_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_updated_started_internal_activity_card_no_and_p_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_upload_collector_machine_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_upload_collector_machine_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_upload_import_order_fileCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_upload_import_order_fileCompletedEventArgs)

''' <summary>
''' The three used_setup_time handlers differ by the suffixes _24A and _3_0_A; each args type
''' carries the same suffix as its delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_used_setup_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_used_setup_timeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_used_setup_time_24ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_used_setup_time_24ACompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_used_setup_time_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_used_setup_time_3_0_ACompletedEventArgs)

''' <summary>
''' validate_batch comes in three forms, plain, _15_2_114 and _16_1_32, so three separate handler
''' types exist for what the names show as one operation family.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_validate_batchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_validate_batchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_validate_batch_15_2_114CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_validate_batch_15_2_114CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_validate_batch_16_1_32CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_validate_batch_16_1_32CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_validate_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_validate_partCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_SF192_qty_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_SF192_qty_reportingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_SF349_qty_reportingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_SF349_qty_reportingCompletedEventArgs)

''' <summary>
''' The verify handlers from here to verify_webservice_connection_with_company are independent
''' types, including three verify_login forms with different suffixes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_dashboard_quick_loginCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_dashboard_quick_loginCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_employeeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_employeeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_employee_genericCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_employee_genericCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_login_20_0_19CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_login_20_0_19CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_login_22_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_login_22_4_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_login_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_login_3_0_SCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_sf228_scrapCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_sf228_scrapCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_sf297_wo_startCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_sf297_wo_startCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_tool_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_tool_idCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_verify_webservice_connection_with_companyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_verify_webservice_connection_with_companyCompletedEventArgs)

''' <summary>
''' The version_management handlers number five: update_all and update_all_16_1_16, then updates,
''' updates_16_1_16 and updates_21_4_0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_version_management_update_allCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_version_management_update_allCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_version_management_update_all_16_1_16CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_version_management_update_all_16_1_16CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_version_management_updatesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_version_management_updatesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_version_management_updates_16_1_16CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_version_management_updates_16_1_16CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_version_management_updates_21_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_version_management_updates_21_4_0CompletedEventArgs)

''' <summary>
''' The two web_security handlers, page_name and per_site, are separate types with separate args.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_web_security_page_nameCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_web_security_page_nameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_web_security_per_siteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_web_security_per_siteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_workorder_materials_genericCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_workorder_materials_genericCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_write_eTouch_machine_list_form_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_write_eTouch_machine_list_form_settingsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_write_opc_action_sequenceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_write_opc_action_sequenceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_write_stored_file_to_diskCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_write_stored_file_to_diskCompletedEventArgs)

''' <summary>
''' Handler for fensavo_ws_log_from_app; as with the others, its args type name is the operation
''' name followed by CompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_ws_log_from_appCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ws_log_from_appCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_ws_machine_nameCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ws_machine_nameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_ws_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ws_templateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_fenlenex_access_21_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_fenlenex_access_21_5_0CompletedEventArgs)

''' <summary>
''' The first handler here whose name does not start with fensavo_; the same naming rule still links
''' it to its args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub call_status_dsCompletedEventHandler(ByVal sender As Object, ByVal e As call_status_dsCompletedEventArgs)

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fensavo.se/ws/Service1")>  _
Public Enum cancellation_reasons
    
    '''<remarks/>
    from_qty = 0
    
    '''<remarks/>
    from_request = 1
End Enum

''' <summary>
''' Declared after the cancellation_reasons enum, but pairs only with its own args type and has no
''' tie to the enum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub check_SF266_skip_prepare_statusCompletedEventHandler(ByVal sender As Object, ByVal e As check_SF266_skip_prepare_statusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub clear_Planning_at_Machine_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As clear_Planning_at_Machine_MonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub collector_get_SAP_parametersCompletedEventHandler(ByVal sender As Object, ByVal e As collector_get_SAP_parametersCompletedEventArgs)

''' <summary>
''' The create_SF90_pallet_flag_file family has five handlers, the plain form and four suffixed
''' forms, each needing the exactly matching args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub create_SF90_pallet_flag_fileCompletedEventHandler(ByVal sender As Object, ByVal e As create_SF90_pallet_flag_fileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub create_SF90_pallet_flag_file_16_1_113CompletedEventHandler(ByVal sender As Object, ByVal e As create_SF90_pallet_flag_file_16_1_113CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub create_SF90_pallet_flag_file_16_1_116CompletedEventHandler(ByVal sender As Object, ByVal e As create_SF90_pallet_flag_file_16_1_116CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub create_SF90_pallet_flag_file_16_1_125CompletedEventHandler(ByVal sender As Object, ByVal e As create_SF90_pallet_flag_file_16_1_125CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub create_SF90_pallet_flag_file_DorlaViaCompletedEventHandler(ByVal sender As Object, ByVal e As create_SF90_pallet_flag_file_DorlaViaCompletedEventArgs)

''' <summary>
''' Handler for create_material_corrections, with an args type named after that operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub create_material_correctionsCompletedEventHandler(ByVal sender As Object, ByVal e As create_material_correctionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub ds_ct_statusCompletedEventHandler(ByVal sender As Object, ByVal e As ds_ct_statusCompletedEventArgs)

''' <summary>
''' Public and typed on its own args class like the handlers around it; whatever the matching
''' operation returns reaches a handler only through that args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub dummyCompletedEventHandler(ByVal sender As Object, ByVal e As dummyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub erp_connect_delete_cancelled_planned_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As erp_connect_delete_cancelled_planned_ordersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub exclude_from_datasetCompletedEventHandler(ByVal sender As Object, ByVal e As exclude_from_datasetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub export_monitor_valraro_infoCompletedEventHandler(ByVal sender As Object, ByVal e As export_monitor_valraro_infoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub export_pyramid_base_tablesCompletedEventHandler(ByVal sender As Object, ByVal e As export_pyramid_base_tablesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub generate_SF90_Bartender_fileCompletedEventHandler(ByVal sender As Object, ByVal e As generate_SF90_Bartender_fileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_card_no_from_stringCompletedEventHandler(ByVal sender As Object, ByVal e As get_card_no_from_stringCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_categoriesCompletedEventHandler(ByVal sender As Object, ByVal e As get_categoriesCompletedEventArgs)

''' <summary>
''' The handler name ends in _3_0_N, which its args type repeats; renaming either alone would break
''' the pairing in any handler method declared against them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_consumed_time_percentage_running_order_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As get_consumed_time_percentage_running_order_3_0_NCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_current_stop_info_all_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As get_current_stop_info_all_machinesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_departmentsCompletedEventHandler(ByVal sender As Object, ByVal e As get_departmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_dynamics_error_messageCompletedEventHandler(ByVal sender As Object, ByVal e As get_dynamics_error_messageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_historical_orders_by_part_noCompletedEventHandler(ByVal sender As Object, ByVal e As get_historical_orders_by_part_noCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_last_deliveries_by_cutomer_no_valraroCompletedEventHandler(ByVal sender As Object, ByVal e As get_last_deliveries_by_cutomer_no_valraroCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_last_n_customer_orders_by_customer_from_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As get_last_n_customer_orders_by_customer_from_monitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_last_n_deliveries_by_customer_from_monitorCompletedEventHandler(ByVal sender As Object, ByVal e As get_last_n_deliveries_by_customer_from_monitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_machine_selectionCompletedEventHandler(ByVal sender As Object, ByVal e As get_machine_selectionCompletedEventArgs)

''' <summary>
''' get_machines_at_criteria and its _Category form are separate handler types with separate args.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_machines_at_criteriaCompletedEventHandler(ByVal sender As Object, ByVal e As get_machines_at_criteriaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_machines_at_criteria_CategoryCompletedEventHandler(ByVal sender As Object, ByVal e As get_machines_at_criteria_CategoryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_machines_with_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As get_machines_with_stop_reasonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_materials_dynamicsCompletedEventHandler(ByVal sender As Object, ByVal e As get_materials_dynamicsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_non_Working_HoursCompletedEventHandler(ByVal sender As Object, ByVal e As get_non_Working_HoursCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_operations_by_ProductionOrder_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As get_operations_by_ProductionOrder_MonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_orders_by_customer_valraroCompletedEventHandler(ByVal sender As Object, ByVal e As get_orders_by_customer_valraroCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_stop_reason_list_resultCompletedEventHandler(ByVal sender As Object, ByVal e As get_stop_reason_list_resultCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_sys_Monitor_order_sensitive_changesCompletedEventHandler(ByVal sender As Object, ByVal e As get_sys_Monitor_order_sensitive_changesCompletedEventArgs)

''' <summary>
''' Handler for get_zones, one of several get_ handlers here that each take their own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub get_zonesCompletedEventHandler(ByVal sender As Object, ByVal e As get_zonesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub import_all_dynamics_material_textsCompletedEventHandler(ByVal sender As Object, ByVal e As import_all_dynamics_material_textsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub import_dynamics_material_textsCompletedEventHandler(ByVal sender As Object, ByVal e As import_dynamics_material_textsCompletedEventArgs)

''' <summary>
''' Three handlers share the pelrobex_test prefix, for process_values, surveillance_data and ws, and
''' none can stand in for another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub pelrobex_test_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As pelrobex_test_process_valuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub pelrobex_test_surveillance_dataCompletedEventHandler(ByVal sender As Object, ByVal e As pelrobex_test_surveillance_dataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub pelrobex_test_wsCompletedEventHandler(ByVal sender As Object, ByVal e As pelrobex_test_wsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub perform_jeeves_scrap_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As perform_jeeves_scrap_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub perform_op_card_printoutCompletedEventHandler(ByVal sender As Object, ByVal e As perform_op_card_printoutCompletedEventArgs)

''' <summary>
''' Handler for reset_SF_buffer, typed on the args class of that operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub reset_SF_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As reset_SF_bufferCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sf292_should_skip_FBCompletedEventHandler(ByVal sender As Object, ByVal e As sf292_should_skip_FBCompletedEventArgs)

''' <summary>
''' sf90_create_pallet_flag_record has three handlers, the plain form, _16_1_124 and _16_1_59; the
''' suffix on the delegate always matches the one on its args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sf90_create_pallet_flag_recordCompletedEventHandler(ByVal sender As Object, ByVal e As sf90_create_pallet_flag_recordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sf90_create_pallet_flag_record_16_1_124CompletedEventHandler(ByVal sender As Object, ByVal e As sf90_create_pallet_flag_record_16_1_124CompletedEventArgs)

''' <summary>
''' Last handler in the document; like every other Public one, it pairs by exact name with one args
''' type and cannot be used for a different operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub sf90_create_pallet_flag_record_16_1_59CompletedEventHandler(ByVal sender As Object, ByVal e As sf90_create_pallet_flag_record_16_1_59CompletedEventArgs)
