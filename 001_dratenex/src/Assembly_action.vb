''' <summary>
''' Holds one assembly instruction step for a machine and order, and pushes its data to the objws
''' web service. All values come in through the constructor; only zoom and the two scroll offsets
''' can change afterwards. commit, event_logg and commitToSource call the service at once. Their
''' get_ counterparts build the same write as a Webservice_Write object, so the caller can send it
''' later. commit writes the started-order instruction row, event_logg records a user event, and
''' commitToSource finds the source instruction by order number and action order and stores only the
''' view settings there. Exceptions are logged through logg and not rethrown.
''' </summary>
Public Class Assembly_action
    Private strDescription, strAction_type, strOpc_item, strOpc_server_class, strOpc_machine_name, strPath_to_pdf As String
    Private intFile_record_no As Integer
    Private strValue As String
    Private strValue2 As String
    Private strAction_item As String
    ''' <summary>
    ''' Zoom and scroll offsets default to -1 when the caller leaves them out. These three are the
    ''' only fields with setters, and they are what commitToSource writes back to the source
    ''' instruction.
    ''' </summary>
    Private sngZoom, sngHorizontal_scroll, sngVertical_scroll As Single
    Private intRecord_no As Integer
    Private strMachine_id, strOrder_no As String
    Private intOpc_id As Integer
    Private intAction_order As Integer

    Public ReadOnly Property Action_order As Integer
        Get
            Return intAction_order
        End Get
    End Property

    Public ReadOnly Property Opc_id As Integer
        Get
            Return intOpc_id
        End Get
    End Property

    Public ReadOnly Property Order_no As String
        Get
            Return strOrder_no
        End Get
    End Property

    Public ReadOnly Property Machine_id As String
        Get
            Return strMachine_id
        End Get
    End Property

    Public ReadOnly Property Record_no As Integer
        Get
            Return intRecord_no
        End Get
    End Property

    Public Property Zoom As Single
        Get
            Return sngZoom
        End Get
        Set(value As Single)
            sngZoom = value
        End Set
    End Property

    Public Property Horizontal_scroll As Single
        Get
            Return sngHorizontal_scroll
        End Get
        Set(value As Single)
            sngHorizontal_scroll = value
        End Set
    End Property

    Public Property Vertical_scroll As Single
        Get
            Return sngVertical_scroll
        End Get
        Set(value As Single)
            sngVertical_scroll = value
        End Set
    End Property

    Public ReadOnly Property Action_item As String
        Get
            Return strAction_item
        End Get
    End Property

    Private bolVisible As Boolean
    Public ReadOnly Property Visible As Boolean
        Get
            Return bolVisible
        End Get
    End Property


    Public ReadOnly Property Description As String
        Get
            Return strDescription
        End Get
    End Property


    Public ReadOnly Property Action_type As String
        Get
            Return strAction_type
        End Get
    End Property


    Public ReadOnly Property Opc_item As String
        Get
            Return strOpc_item
        End Get
    End Property


    Public ReadOnly Property Opc_server_class As String
        Get
            Return strOpc_server_class
        End Get
    End Property


    Public ReadOnly Property Opc_machine_name As String
        Get
            Return strOpc_machine_name
        End Get
    End Property


    Public ReadOnly Property Path_to_pdf As String
        Get
            Return strPath_to_pdf
        End Get
    End Property


    Public ReadOnly Property File_Record_No As Integer
        Get
            Return intFile_record_no
        End Get
    End Property


    Public ReadOnly Property Value As String
        Get
            Return strValue
        End Get
    End Property

    Public ReadOnly Property Value2 As String
        Get
            Return strValue2
        End Get
    End Property

    ''' <summary>
    ''' Builds one "label: value" line per field for logging. Machine id, order number, OPC id and
    ''' action order are not included, so log entries from commit cannot tell apart actions that
    ''' share the other values.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim ret As String = ""
        ret &= "Description: " & strDescription & vbNewLine
        ret &= "Visible: " & bolVisible.ToString & vbNewLine
        ret &= "Action type: " & strAction_type & vbNewLine
        ret &= "Action_item: " & strAction_item & vbNewLine
        ret &= "Opc_item: " & strOpc_item & vbNewLine
        ret &= "Opc_server_class: " & strOpc_server_class & vbNewLine
        ret &= "Opc_machine_name: " & strOpc_machine_name & vbNewLine
        ret &= "File_name: " & strPath_to_pdf & vbNewLine
        ret &= "File_record_no: " & intFile_record_no.ToString & vbNewLine
        ret &= "Value: " & strValue & vbNewLine
        ret &= "Value2: " & strValue2 & vbNewLine
        ret &= "Recprd_no: " & intRecord_no.ToString & vbNewLine
        ret &= "Zoom: " & sngZoom.ToString & vbNewLine
        ret &= "Horizontal scroll: " & sngHorizontal_scroll.ToString & vbNewLine
        ret &= "Vertical scroll: " & sngVertical_scroll.ToString & vbNewLine
        Return ret
    End Function

    ''' <summary>
    ''' In the optional parameters, integers and Singles default to -1 and strings to an empty
    ''' string. These defaults are passed to the web service unchanged when the caller gives none;
    ''' nothing here validates them.
    ''' </summary>
    Public Sub New(strDescription As String, bolVisible As Boolean, strAction_type As String, strAction_item As String, intRecord_no As Integer, strMachine_id As String, strOrder_no As String, intAction_order As Integer,
                   Optional intOpc_id As Integer = -1,
                   Optional strOpc_item As String = "", Optional strOpc_server_class As String = "", Optional strOpc_machine_name As String = "",
                   Optional strValue As String = "", Optional strPath_to_pdf As String = "", Optional intFile_record_no As Integer = -1,
                   Optional sngZoom As Single = -1, Optional sngHorizontal_scroll As Single = -1, Optional sngVertical_scroll As Single = -1, Optional strValue2 As String = "")

        Me.strDescription = strDescription
        Me.bolVisible = bolVisible
        Me.strAction_type = strAction_type
        Me.strOpc_item = strOpc_item
        Me.strOpc_server_class = strOpc_server_class
        Me.strOpc_machine_name = strOpc_machine_name
        Me.strPath_to_pdf = strPath_to_pdf
        Me.intFile_record_no = intFile_record_no
        Me.strValue = strValue
        Me.strAction_item = strAction_item
        Me.sngZoom = sngZoom
        Me.sngHorizontal_scroll = sngHorizontal_scroll
        Me.sngVertical_scroll = sngVertical_scroll
        Me.intRecord_no = intRecord_no
        Me.strMachine_id = strMachine_id
        Me.strOrder_no = strOrder_no
        Me.intOpc_id = intOpc_id
        Me.intAction_order = intAction_order
        Me.strValue2 = strValue2

    End Sub
#Region "commit"
    ''' <summary>
    ''' Returns True whenever the service call does not throw; the service's reply is not inspected.
    ''' Visible, Value2, Path_to_pdf and the OPC item, class and machine name are not sent. Vertical
    ''' scroll is passed before horizontal, as in get_commit, so keep the two argument lists in
    ''' step.
    ''' </summary>
    Public Function commit() As Boolean
        Try
            objws.fensavo_update_assembly_started_orders_instructions(
                StrCompany_id, StrCompany_key, intRecord_no,
                strMachine_id, strOrder_no, strDescription,
                intOpc_id, strValue, intFile_record_no,
                strAction_item, strAction_type, intAction_order,
                sngZoom, sngVertical_scroll, sngHorizontal_scroll
                )
            ' Logging comes after the call, so the full dump appears only for writes that returned
            ' without an exception.
            logg("Assembly action " & ToString())
            Return True
        Catch ex As Exception
            logg("Exception in Assembly_action - commit, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Builds the same argument list as commit, wrapped for deferred sending with TTL 1. Returns
    ''' Nothing if construction throws, so callers must check before queuing it.
    ''' </summary>
    Public Function get_commit() As Webservice_Write
        Try
            Return New Assembly_action_commit_started_order_instructions(
                    StrCompany_id, StrCompany_key, intRecord_no, strMachine_id, strOrder_no, strDescription, intOpc_id, strValue,
                    intFile_record_no, strAction_item, strAction_type, intAction_order, sngZoom, sngVertical_scroll, sngHorizontal_scroll
                    ) With {.TTL = 1}
        Catch ex As Exception
            logg("Exception in Assembly_action - get_commit, message: " & ex.Message)
        End Try

        Return Nothing
    End Function
#End Region

#Region "event_logg"
    ''' <summary>
    ''' An omitted timestamp is Nothing, which for DateTime is DateTime.MinValue. The IIf test then
    ''' replaces it with Now, so an explicitly passed MinValue is also logged as the current time.
    ''' The user comes from usFensavo.Username and the instruction from Record_no.
    ''' </summary>
    Public Function event_logg(Optional timestamp As DateTime = Nothing, Optional cycle As Integer = -1, Optional entered_value As String = Nothing, Optional status As String = Nothing, Optional orders_record_link As Integer = -1) As Boolean
        Try
            objws.fensavo_assembly_event_logg(StrCompany_id, StrCompany_key, strMachine_id, usFensavo.Username, IIf(timestamp = Nothing, Now, timestamp), entered_value, Record_no, status, cycle, orders_record_link)
        Catch ex As Exception
            logg("Exception in Assembly_action - event_logg, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Same arguments as event_logg, including the Now substitution for a Nothing timestamp, but
    ''' wrapped for deferred sending with TTL 5.
    ''' </summary>
    Public Function get_event_logg(Optional timestamp As DateTime = Nothing, Optional cycle As Integer = -1, Optional entered_value As String = Nothing, Optional status As String = Nothing, Optional orders_record_link As Integer = -1) As Webservice_Write
        Try
            Return New Assembly_action_event_logg(StrCompany_id, StrCompany_key, strMachine_id, usFensavo.Username, IIf(timestamp = Nothing, Now, timestamp), entered_value, Record_no, status, cycle, orders_record_link) With {.TTL = 5}
        Catch ex As Exception
            logg("Exception in Assembly_action - get_event_logg, message: " & ex.Message)
        End Try

        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Two service calls: a lookup by order number and action order, then an update of that row's
    ''' zoom and scroll values. Returns True whenever nothing throws, including when the lookup
    ''' finds no row and no update is made.
    ''' </summary>
    Public Function commitToSource() As Boolean
        Try
            Dim ds As New DataSet
            ds = objws.fensavo_get_current_assembly_instruction_id(StrCompany_id, StrCompany_key, strOrder_no, intAction_order)
            If ds_is_valid(ds) Then
                ' A DBNull record_no maps to -1 so the update below is skipped. Only the first row
                ' of the first table is used, even if the lookup returns several.
                Dim ds_recno As Integer = IIf(IsDBNull(ds.Tables(0).Rows(0)("record_no")), -1, ds.Tables(0).Rows(0)("record_no"))
                If Not ds_recno = -1 Then
                    ' Here horizontal comes before vertical, unlike in commit. Single.ToString
                    ' uses the current culture, so 1.5 becomes "1,5" where the decimal separator
                    ' is a comma.
                    objws.fensavo_update_specific_assembly_instruction(StrCompany_id, StrCompany_key, ds_recno, sngZoom.ToString, sngHorizontal_scroll.ToString, sngVertical_scroll.ToString)
                End If
            End If
            Return True
        Catch ex As Exception
            logg("Exception in Assembly_action - commitToSource, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Passes order number and action order rather than a resolved record number, so the lookup
    ''' done inline in commitToSource happens when the deferred write runs.
    ''' </summary>
    Public Function get_commitToSource() As Webservice_Write
        Try
            Return New Assembly_action_commit_source(StrCompany_id, StrCompany_key, strOrder_no, intAction_order, sngZoom.ToString, sngHorizontal_scroll.ToString, sngVertical_scroll.ToString) With {.TTL = 1}
        Catch ex As Exception
            logg("Exception in Assembly_action - get_commitToSource, message: " & ex.Message)
        End Try

        Return Nothing
    End Function


End Class
