' Caches one kind of lookup data per instance and reloads it once it is older than a set number of
' minutes. The kind is an enmDataType value given at construction, and the data comes from the
' objws and objwsAdmin service objects or from FensavoJsonSendData calls. The constructor fixes
' the type, the staleness window and the table, code-column and description-column names. loadData
' either raises Loaded at once from the cache or starts the background worker; the worker's DoWork
' calls loadDataset, and its completion handler stamps tmsLastUpdate, clears the loading flag and
' raises Loaded. loadSynchronusData runs the same staleness test but loads on the calling thread,
' both paths share the bolIsLoading guard, and getData hands out copies of the cached DataSet.
Imports System.ComponentModel
''' <summary>
''' Klassen <c>clsData</c> innehåller funktioner för att hantera hämtning och sparande av data
''' </summary>
Public Class clsData
    ''' <summary>
    ''' Cached result of the last accepted load, and Nothing until a load returns data. getData
    ''' hands out copies of it, and the background path replaces it only when loadDataset did not
    ''' throw.
    ''' </summary>
    Protected dsDataset As DataSet
    ''' <summary>
    ''' Time of the last accepted load. Data counts as stale once this plus
    ''' intTimeStampDurationMinutes is before Now. The constructor starts it at year 1, so the first
    ''' check finds it expired for any ordinary window.
    ''' </summary>
    Public tmsLastUpdate As DateTime
    ''' <summary>
    ''' Re-entry guard shared by loadData and loadSynchronusData; while it is True, both return
    ''' without loading or raising Loaded. It is set before a load starts and cleared by the
    ''' completion handler or after the synchronous load.
    ''' </summary>
    Private bolIsLoading As Boolean = False
    ''' <summary>
    ''' Set by loadDataset when a service call threw during the most recent load.
    ''' </summary>
    Private bolLoadFailed As Boolean = False
    ''' <summary>
    ''' Raised after a completed load, after a cache hit, and after a failed background load, in
    ''' which case the previous data is still cached. Handlers receive this instance and read the
    ''' data through getData.
    ''' </summary>
    Public Event Loaded(ByRef data As clsData)
    ''' <summary>
    ''' Runs loadDataset off the calling thread; WithEvents binds its DoWork and RunWorkerCompleted
    ''' handlers further down.
    ''' </summary>
    Friend WithEvents bgwLoadData As New BackgroundWorker
    ''' <summary>
    ''' The value picks both the loader branch in loadDataset and the column names in
    ''' setComboBoxTableProperties. Members after StaticData take consecutive values from 2, so
    ''' inserting a member shifts the integer value of every later member.
    ''' </summary>
    Enum enmDataType
        None = 0
        StaticData = 1
        AvailabilityLevel
        Calendar
        Category
        Certificate
        ChecklistNumericalValueDrawings
        CodeLayout
        CompanySettings
        Department
        Employee
        BELVOZA_data_codes
        BELVOZA_data_codes_bosch
        EventData
        ExcelTemplate
        FinishedWorkOrders
        FunctionCode
        GeneralCompanySettings
        Image
        InternalActivityChecklist
        InternalActivityWithChecklist
        InternalActivityStatus
        InternalActivityTimeSchedules
        InternalActivityType
        ListNoMultiSelect
        LogBookCategory
        LogBookStatus
        Machine
        MachineLine
        MachineSpecificScrapReason
        MachineSpecificSpecialFunctions
        MachineSpecificStopReason
        MachineSpecificTouchParameters
        MessageGroup
        MessageGroupUsersWithGroup
        MessageGroupUsersNoGroup
        ModuleSettings
        OPCActionList
        PalletFlagHistory
        Part
        PartType
        ProcessValue
        ReportSettings
        ScrapReason
        ScrapReasonCategory
        Shift
        ShiftOverhandSchedules
        ShiftHandoverHeader
        Site
        StatusViewClient
        StopReason
        StopReasonCategory
        StopReasonGroup
        StopStatisticGroup
        SqlQueries
        TargetSchedule
        Tool
        ToolsInUse
        ToolType
        User_stopreasons
        Users
        Units
        WorkResource
        WorkOrdersSimple
        Zone
    End Enum
    ''' <summary>
    ''' Fixed at construction; Equals and both Select Case blocks key on it.
    ''' </summary>
    Private dataType As enmDataType
    ''' <summary>
    ''' Staleness window in minutes, read by loadData, loadSynchronusData, VerifyDataValidity and
    ''' InvalidateData. With zero, data counts as stale as soon as the clock moves past
    ''' tmsLastUpdate.
    ''' </summary>
    Protected intTimeStampDurationMinutes As Integer
    ''' <summary>
    ''' Parameters that tell apart two descriptors of the same type; in this class only Equals reads
    ''' them.
    ''' </summary>
    Protected dictInputParameters As Dictionary(Of String, String)
    ''' <summary>
    ''' Table name exposed through dataTableName, set by setComboBoxTableProperties and left as
    ''' Nothing for the types it skips.
    ''' </summary>
    Protected strDataTableName As String
    ''' <summary>
    ''' Code column name exposed through codeName, filled per type in setComboBoxTableProperties.
    ''' </summary>
    Protected strCodeName As String
    ''' <summary>
    ''' Some types set this to an empty string because they have no description column; types with
    ''' no entry at all leave it as Nothing.
    ''' </summary>
    Protected strDescriptionName As String
    ''' <summary>
    ''' This class keeps this default and the one below; derived classes can set them, and the
    ''' TranslationLink properties only read them.
    ''' </summary>
    Protected bolTranslationLinkAvailable As Boolean = False
    Protected strTranslationLinkFieldName As String = ""
    ''' <summary>
    ''' Caller-supplied identifier, taken from dataID in the constructor and defaulting to -1.
    ''' Equals does not compare it.
    ''' </summary>
    Public ID As Integer = -1
    ''' <summary>
    ''' This value and strCompany_key are passed as the first two arguments to every objws and
    ''' objwsAdmin call in loadDataset.
    ''' </summary>
    Protected strCompany_id As String
    Protected strCompany_key As String

    ''' <summary>
    ''' Populerar klassen <c>clsData</c> med värden
    ''' </summary>
    ''' <param name="company_id">Företags id</param>
    ''' <param name="company_key">Företags key</param>
    ''' <param name="dataType">Datatyp</param>
    ''' <param name="intTimeStampDurationMinutes">Giltighet av data i minuter</param>
    ''' <param name="dataID">ID</param>
    ''' <param name="dictInputParameters">Indatapatameterar</param>
    Public Sub New(company_id As String, company_key As String, dataType As enmDataType, intTimeStampDurationMinutes As Integer, dataID As Integer, dictInputParameters As Dictionary(Of String, String))
        Me.dataType = dataType
        Me.intTimeStampDurationMinutes = intTimeStampDurationMinutes
        tmsLastUpdate = New DateTime(1, 1, 1)
        ID = dataID
        ' The dictionary is kept by reference, so later changes the caller makes to it alter what
        ' Equals compares.
        Me.dictInputParameters = dictInputParameters
        strCompany_id = company_id
        strCompany_key = company_key
        ' Called last because it reads dataType. It is Overridable and called from a constructor,
        ' so a derived override runs before the derived constructor body and can rely only on
        ' fields this constructor has already set.
        setComboBoxTableProperties()
    End Sub
    ''' <summary>
    ''' Setter för att tvinga fram en uppdatering av <c>clsData</c>
    ''' </summary>
    Public Sub InvalidateData()
        ' Backdates the stamp by one minute more than the window, so stamp plus window falls one
        ' minute before Now and the next check reloads. With a 10-minute window at 12:00 the stamp
        ' becomes 11:49, and 11:49 + 10 = 11:59 < 12:00. dsDataset is left in place, so getData
        ' keeps returning the old data until a reload replaces it.
        tmsLastUpdate = Now.AddMinutes(-(intTimeStampDurationMinutes + 1))
    End Sub
    ''' <summary>
    ''' Funktion för att jämföra <c>clsData</c> med annan <c>clsData</c> eller enumeration som beskriver datatypen
    ''' </summary>
    ''' <param name="obj">Jämförbart objekt</param>
    ''' <returns>Huruvida de två objekten matchar och därmed representerar samma ifyllda data</returns>
    Public Overrides Function Equals(obj As Object) As Boolean
        ' Two kinds of argument can match. A clsDataDescriptor matches when its data type and
        ' input parameters agree; a bare enmDataType value matches on type alone. ID and the
        ' company values are never compared.
        If TypeOf (obj) Is clsDataDescriptor Then
            Dim tmpDataDescriptor As clsDataDescriptor = obj
            If tmpDataDescriptor.dataType = dataType Then
                ' Both dictionaries being Nothing counts as a match, while Nothing against an
                ' empty dictionary does not. Example: {machine=5} matches {machine=5} but not
                ' {machine=6}, an empty dictionary, or Nothing.
                If dictInputParameters Is Nothing And tmpDataDescriptor.dictInputParameters Is Nothing Then
                    'Två tomma dictionary-objekt skall ansess som samma
                    Return True
                ElseIf dictInputParameters Is Nothing And tmpDataDescriptor.dictInputParameters IsNot Nothing Then
                    Return False
                ElseIf dictInputParameters IsNot Nothing And tmpDataDescriptor.dictInputParameters Is Nothing Then
                    Return False
                ElseIf dictInputParameters.Count = tmpDataDescriptor.dictInputParameters.Count Then
                    For Each entry In dictInputParameters
                        If tmpDataDescriptor.dictInputParameters.ContainsKey(entry.Key) Then
                            If entry.Value <> tmpDataDescriptor.dictInputParameters(entry.Key) Then
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Next
                    Return True
                Else
                    Return False
                End If

            Else
                Return False
            End If
        ElseIf TypeOf (obj) Is clsData.enmDataType Then
            ' Lets callers test an instance directly against a type, for example
            ' data.Equals(enmDataType.Machine).
            Return dataType = CType(obj, enmDataType)
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Subrutin för att börja ladda data
    ''' </summary>
    ''' <param name="forceUpdate">Huruvida datat skall uppdateras eller ej</param>
    Public Overridable Sub loadData(forceUpdate As Boolean)
        Try
            ' A call made while a load is running returns without raising Loaded; the caller is
            ' notified when that running load completes.
            If Not bolIsLoading Then

                ' Loads when forced, when ds_is_valid rejects the cached dataset, or when the
                ' stamp has expired. Example with a 10-minute window and a stamp at 12:00: at
                ' 12:05 Loaded is raised at once from the cache, at 12:11 a reload starts.
                If forceUpdate Or Not ds_is_valid(dsDataset) Or tmsLastUpdate.AddMinutes(intTimeStampDurationMinutes) < Now Then
                    ' Set before the worker starts so that any further call in the meantime is
                    ' ignored; the completion handler clears it.
                    bolIsLoading = True
                    ' A worker still busy with an earlier run is not restarted; that run's
                    ' completion handler clears the flag and raises Loaded.
                    If Not bgwLoadData.IsBusy Then
                        bgwLoadData.RunWorkerAsync()
                    End If
                Else
                    ' On a cache hit, Loaded is raised synchronously on the caller's thread before
                    ' loadData returns.
                    RaiseEvent Loaded(Me)
                End If
            End If
        Catch ex As Exception
            logg("Exception in clsData - loadData, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Funktion för att ladda data synkront. (Startar ej en Background Worker som i <c>loadData()</c>
    ''' </summary>
    ''' <param name="forceUpdate">Huruvida datat skall uppdateras eller ej</param>
    ''' <returns>Den ifyllda datasettet</returns>
    Public Overridable Function loadSynchronusData(forceUpdate As Boolean) As DataSet
        Try
            ' Same staleness test and bolIsLoading guard as loadData, but loadDataset runs on the
            ' calling thread and this method blocks until it returns. While a background load is
            ' running, it returns Nothing without raising Loaded.
            If Not bolIsLoading Then
                If forceUpdate Or Not ds_is_valid(dsDataset) Or tmsLastUpdate.AddMinutes(intTimeStampDurationMinutes) < Now Then
                    bolIsLoading = True
                    ' The result is stored and the time stamped without consulting bolLoadFailed,
                    ' unlike the background path in bgwLoadDataDoWork.
                    dsDataset = loadDataset()
                    bolIsLoading = False
                    tmsLastUpdate = Now
                    RaiseEvent Loaded(Me)
                    ' Both branches return the cached DataSet object itself rather than a copy
                    ' from getData, so a caller that edits it edits the cache.
                    Return dsDataset
                Else
                    RaiseEvent Loaded(Me)
                    Return dsDataset
                End If
            End If
        Catch ex As Exception
            logg("Exception in clsData - loadData, message: " & ex.Message)
        End Try
        ' Reached when a load is already running or when an exception escaped, for example one
        ' thrown by a Loaded handler; callers must allow for Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' Funktion för att verifiera om datan är giltig
    ''' </summary>
    ''' <returns>Huruvida datan hade varit uppdaterad i fall en uppdatering hade utförts</returns>
    Protected Overridable Function VerifyDataValidity() As Boolean
        ' Returns True when the data has expired, which is the same test loadData applies. With a
        ' 10-minute window and a stamp at 12:00 it is False at 12:05 and at exactly 12:10, because
        ' the comparison is strict, and True at 12:11.
        Return tmsLastUpdate.AddMinutes(intTimeStampDurationMinutes) < Now
    End Function
    ''' <summary>
    ''' Funktion för att ladda data och fylla en dataset
    ''' </summary>
    ''' <returns>Den ifyllda datasettet</returns>
    Protected Overridable Function loadDataset() As DataSet
        ' Starts as Nothing, so types with an empty branch or no branch, and any attempt that
        ' throws, return Nothing.
        Dim returnDataset As DataSet = Nothing
        ' Reset on each call so the flag describes only this attempt; bgwLoadDataDoWork and the
        ' completion handler read it afterwards.
        bolLoadFailed = False
        Try
            ' Types whose branch is empty or missing fall through and return Nothing without
            ' setting bolLoadFailed. The background path then stores that Nothing and stamps the
            ' time.
            Select Case dataType
                Case enmDataType.None
                    returnDataset = Nothing
                Case enmDataType.StaticData
                Case enmDataType.AvailabilityLevel
                    returnDataset = objws.fensavo_get_availability_level_description(strCompany_id, strCompany_key)
                Case enmDataType.Calendar
                    returnDataset = objwsAdmin.fensavo_get_calendars(strCompany_id, strCompany_key)
                Case enmDataType.Category
                    ' The JSON branches (Category, Department, StopReasonGroup, Zone) treat
                    ' call_code 0 as success. Any other code is logged and gives Nothing without
                    ' setting bolLoadFailed, so a rejected call replaces the cache just as an
                    ' empty result would.
                    Dim tmpJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_location_type)
                    tmpJsonSendData.AddValue("location_type", "category")

                    Dim retFensavoJsonData As FensavoReturnData = tmpJsonSendData.Execute()

                    If retFensavoJsonData.call_code = 0 Then
                        returnDataset = retFensavoJsonData.GetReturnValue
                    Else
                        logg("clsData - Failed to load category, call_code: " & retFensavoJsonData.call_code & ", call_message: " & retFensavoJsonData.call_message)
                        returnDataset = Nothing
                    End If
                Case enmDataType.Certificate
                    returnDataset = objwsAdmin.fensavo_get_certificate(strCompany_id, strCompany_key)
                Case enmDataType.ChecklistNumericalValueDrawings
                Case enmDataType.CodeLayout
                    returnDataset = objwsAdmin.fensavo_get_code_layouts(strCompany_id, strCompany_key)
                Case enmDataType.CompanySettings
                    returnDataset = objws.fensavo_get_company_buffered(strCompany_id, strCompany_key, False)
                Case enmDataType.Department
                    Dim tmpJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_location_type)
                    tmpJsonSendData.AddValue("location_type", "department")

                    Dim retFensavoJsonData As FensavoReturnData = tmpJsonSendData.Execute()

                    If retFensavoJsonData.call_code = 0 Then
                        returnDataset = retFensavoJsonData.GetReturnValue
                    Else
                        logg("clsData - Failed to load department, call_code: " & retFensavoJsonData.call_code & ", call_message: " & retFensavoJsonData.call_message)
                        returnDataset = Nothing
                    End If
                Case enmDataType.Employee
                Case enmDataType.BELVOZA_data_codes
                    ' The two date-code types use the same call and differ only in the Boolean
                    ' third argument.
                    returnDataset = objwsAdmin.fensavo_get_BELVOZA_date_codes(strCompany_id, strCompany_key, True)
                Case enmDataType.BELVOZA_data_codes_bosch
                    returnDataset = objwsAdmin.fensavo_get_BELVOZA_date_codes(strCompany_id, strCompany_key, False)
                Case enmDataType.EventData
                Case enmDataType.ExcelTemplate
                    ' Builds a request DataSet with one table that has a single Extensions column
                    ' and one row, and passes it as the third argument of the stored-data listing
                    ' call.
                    Dim templateData As New DataSet
                    templateData.Tables.Add()
                    templateData.Tables.Item(0).Columns.Add("Extensions")
                    Dim tmpDataRow As DataRow = templateData.Tables.Item(0).NewRow()
                    tmpDataRow.Item("Extensions") = "%x%"
                    templateData.Tables.Item(0).Rows.Add(tmpDataRow)
                    returnDataset = objws.fensavo_get_list_of_stored_data_by_type(strCompany_id, strCompany_key, templateData)
                Case enmDataType.FinishedWorkOrders
                    returnDataset = objws.fensavo_get_finished_work_orders(strCompany_id, strCompany_key)
                Case enmDataType.FunctionCode
                    returnDataset = objws.fensavo_get_function_codes(strCompany_id, strCompany_key)
                Case enmDataType.GeneralCompanySettings
                    returnDataset = objwsAdmin.fensavo_get_general_company_settings(strCompany_id, strCompany_key)
                Case enmDataType.Image
                    returnDataset = objws.fensavo_get_list_of_stored_images_information(strCompany_id, strCompany_key)
                Case enmDataType.InternalActivityChecklist
                    returnDataset = objwsAdmin.fensavo_get_checklist_3_0(strCompany_id, strCompany_key)
                Case enmDataType.InternalActivityTimeSchedules
                    returnDataset = objwsAdmin.fensavo_get_internal_activity_time_schedules(strCompany_id, strCompany_key)
                Case enmDataType.ListNoMultiSelect
                    returnDataset = objwsAdmin.fensavo_get_list(strCompany_id, strCompany_key)
                Case enmDataType.LogBookCategory
                    returnDataset = objws.fensavo_get_log_book_category(strCompany_id, strCompany_key)
                Case enmDataType.LogBookStatus
                    returnDataset = objws.fensavo_get_log_book_status(strCompany_id, strCompany_key)
                Case enmDataType.Machine
                    returnDataset = objws.fensavo_get_machine_list(strCompany_id, strCompany_key)
                Case enmDataType.MachineLine
                    returnDataset = objwsAdmin.fensavo_get_machine_lines_list(strCompany_id, strCompany_key)
                Case enmDataType.MessageGroup
                    returnDataset = objwsAdmin.fensavo_get_message_group(strCompany_id, strCompany_key)
                Case enmDataType.MessageGroupUsersNoGroup
                    returnDataset = objwsAdmin.fensavo_get_message_group_users_nogroup(strCompany_id, strCompany_key, "")
                Case enmDataType.ModuleSettings
                    returnDataset = objwsAdmin.fensavo_get_process_value_module_settings(strCompany_id, strCompany_key)
                Case enmDataType.OPCActionList
                    returnDataset = objwsAdmin.fensavo_get_machine_opc_action_list(strCompany_id, strCompany_key)
                Case enmDataType.PalletFlagHistory
                    returnDataset = objws.fensavo_get_pallet_flag_history_15_2_159(strCompany_id, strCompany_key, 200)
                Case enmDataType.Part
                    returnDataset = objws.fensavo_get_part_list_16_1_83(strCompany_id, strCompany_key)
                Case enmDataType.PartType
                    returnDataset = objws.fensavo_get_part_types(strCompany_id, strCompany_key)
                Case enmDataType.ProcessValue
                    returnDataset = objws.fensavo_admin_get_process_values(strCompany_id, strCompany_key)
                Case enmDataType.ReportSettings
                    returnDataset = objwsAdmin.fensavo_get_report_settings(strCompany_id, strCompany_key)
                Case enmDataType.ScrapReason
                    returnDataset = objws.fensavo_get_object_scrap_reason_2_2(strCompany_id, strCompany_key)
                Case enmDataType.ScrapReasonCategory
                    returnDataset = objws.fensavo_get_scrap_reason_category_list(strCompany_id, strCompany_key)
                Case enmDataType.Site
                    returnDataset = objws.fensavo_get_site(strCompany_id, strCompany_key)
                Case enmDataType.Shift
                    returnDataset = objws.fensavo_get_shifts(strCompany_id, strCompany_key)
                Case enmDataType.ShiftOverhandSchedules
                    returnDataset = objwsAdmin.fensavo_get_shift_overhand_schedules(strCompany_id, strCompany_key)
                Case enmDataType.ShiftHandoverHeader
                    returnDataset = objws.fensavo_get_shift_handover_header(strCompany_id, strCompany_key)
                Case enmDataType.StatusViewClient
                    returnDataset = objws.fensavo_get_status_view_client_buffered(strCompany_id, strCompany_key, False)
                Case enmDataType.StopReason
                    returnDataset = objws.fensavo_get_stop_reason_list(strCompany_id, strCompany_key)
                Case enmDataType.StopReasonCategory
                    returnDataset = objws.fensavo_get_stop_reason_category_list(strCompany_id, strCompany_key)
                Case enmDataType.StopReasonGroup

                    Dim tmpJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_stop_reason_group_list)
                    Dim retFensavoJsonData As FensavoReturnData = tmpJsonSendData.Execute()

                    If retFensavoJsonData.call_code = 0 Then
                        returnDataset = retFensavoJsonData.GetReturnValue
                    Else
                        logg("clsData - Failed to load StopReasonGroup, call_code: " & retFensavoJsonData.call_code & ", call_message: " & retFensavoJsonData.call_message)
                        returnDataset = Nothing
                    End If
                Case enmDataType.StopStatisticGroup
                    returnDataset = objwsAdmin.fensavo_get_statistic_group(strCompany_id, strCompany_key)
                Case enmDataType.SqlQueries
                    returnDataset = objws.fensavo_get_sql_query_link_list(strCompany_id, strCompany_key)
                Case enmDataType.Tool
                    returnDataset = objws.fensavo_get_tools_3_0_C(strCompany_id, strCompany_key)
                Case enmDataType.ToolsInUse
                    returnDataset = objws.fensavo_get_used_tools_from_object_work_order(strCompany_id, strCompany_key)
                Case enmDataType.ToolType
                    returnDataset = objws.fensavo_get_tool_type(strCompany_id, strCompany_key)
                Case enmDataType.User_stopreasons
                    returnDataset = objwsAdmin.fensavo_get_user_stopreasons(strCompany_id, strCompany_key)
                Case enmDataType.Users
                    returnDataset = objwsAdmin.fensavo_get_users_3_0_N(strCompany_id, strCompany_key)
                Case enmDataType.Units
                Case enmDataType.WorkResource
                Case enmDataType.WorkOrdersSimple
                Case enmDataType.Zone

                    Dim tmpJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_location_type)
                    tmpJsonSendData.AddValue("location_type", "zone")

                    Dim retFensavoJsonData As FensavoReturnData = tmpJsonSendData.Execute()

                    If retFensavoJsonData.call_code = 0 Then
                        returnDataset = retFensavoJsonData.GetReturnValue
                    Else
                        logg("clsData - Failed to load zone, call_code: " & retFensavoJsonData.call_code & ", call_message: " & retFensavoJsonData.call_message)
                        returnDataset = Nothing
                    End If
                Case Else

            End Select
        Catch ex As Exception
            ' An exception thrown anywhere in the Select lands here. returnDataset is still
            ' Nothing because each branch assigns it as its last step. bolLoadFailed then tells
            ' the background path to keep the previous cache and skip the time stamp.
            logg("Exception in clsData - bgwLoadDataDoWork, message: " & ex.Message)
            bolLoadFailed = True
        End Try
        Return returnDataset
    End Function
    ''' <summary>
    ''' Helt enkelt, subrutin för att ange kolumnnamn och anpassa klien till beskriven datatyp
    ''' </summary>
    Protected Overridable Sub setComboBoxTableProperties()
        ' Sets the table name, code column and description column for the chosen type. Types with
        ' an empty case or no case leave all three as Nothing. Tool and ToolsInUse get identical
        ' names, while ShiftOverhandSchedules and ShiftHandoverHeader each use one column as both
        ' code and description.
        Select Case dataType
            Case enmDataType.None
            Case enmDataType.StaticData
            Case enmDataType.AvailabilityLevel
                strDataTableName = "object_availability_level_description"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.Calendar
                strDataTableName = "object_shift_calendar"
                strCodeName = "calendar_id"
                strDescriptionName = "calendar_description"
            Case enmDataType.Category
                strDataTableName = "object_machine_categories"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.Certificate
                strDataTableName = "object_certificate"
                strCodeName = "certificate_id"
                strDescriptionName = "description"
            Case enmDataType.ChecklistNumericalValueDrawings
            Case enmDataType.CodeLayout
            Case enmDataType.CompanySettings
            Case enmDataType.Department
                strDataTableName = "object_departments"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.Employee
            Case enmDataType.BELVOZA_data_codes
                strDataTableName = "object_belvoza_recipe_standard_date_code"
                strCodeName = "record_no"
                strDescriptionName = ""
            Case enmDataType.BELVOZA_data_codes_bosch
                strDataTableName = "object_belvoza_recipe_bosch_date_code"
                strCodeName = "record_no"
                strDescriptionName = ""
            Case enmDataType.EventData
            Case enmDataType.ExcelTemplate
                strDataTableName = "NewDataTable"
                strCodeName = "record_no"
                strDescriptionName = "name"
            Case enmDataType.FinishedWorkOrders
                strDataTableName = "object_card_history"
                strCodeName = "work_order_no"
                strDescriptionName = ""
            Case enmDataType.FunctionCode
                strDataTableName = "NewDataTable"
                strCodeName = "stop_code"
                strDescriptionName = "stop_description"
            Case enmDataType.GeneralCompanySettings
                strDataTableName = "fensavo_ex_multiTable"
                strCodeName = "record_no"
                strDescriptionName = "description"
            Case enmDataType.Image
                strDataTableName = "NewDataTable"
                strCodeName = "record_no"
                strDescriptionName = "name"
            Case enmDataType.InternalActivityChecklist
                strDataTableName = "NewDataTable"
                strCodeName = "record_no"
                strDescriptionName = "description"
            Case enmDataType.InternalActivityTimeSchedules
                strDataTableName = "object_internal_activity_schema"
                strCodeName = "record_no"
                strDescriptionName = "description"
            Case enmDataType.ListNoMultiSelect
                strDataTableName = "object_list"
                strCodeName = "record_no"
                strDescriptionName = "description"
            Case enmDataType.LogBookCategory
                strDataTableName = "object_log_book_category"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.LogBookStatus
                strDataTableName = "object_log_book_status"
                strCodeName = "code"
                strDescriptionName = "note"
            Case enmDataType.Machine
                strDataTableName = "object_machines"
                strCodeName = "object_no"
                strDescriptionName = "object_description"
            Case enmDataType.MachineLine
                strDataTableName = "object_machine_lines"
                strCodeName = "line_id"
                strDescriptionName = "line_description"
            Case enmDataType.MachineSpecificScrapReason
            Case enmDataType.MachineSpecificSpecialFunctions
            Case enmDataType.MachineSpecificStopReason
            Case enmDataType.MachineSpecificTouchParameters
            Case enmDataType.MessageGroup
                strDataTableName = "object_message_group"
                strCodeName = "group_id"
                strDescriptionName = "group_description"
            Case enmDataType.MessageGroupUsersWithGroup
                strDataTableName = "object_message_group_users"
                strCodeName = "record_no"
                strDescriptionName = "username"
            Case enmDataType.MessageGroupUsersNoGroup
                strDataTableName = "object_user"
                strCodeName = "record_no"
                strDescriptionName = "username"
            Case enmDataType.ModuleSettings
                strDataTableName = "object_process_parameter_module_settings"
                strCodeName = "record_no"
                strDescriptionName = ""
            Case enmDataType.OPCActionList
                strDataTableName = "NewDataTable"
                strCodeName = "record_no"
                strDescriptionName = "action_name"
            Case enmDataType.PalletFlagHistory
                strDataTableName = "object_pallet_flag_history"
                strCodeName = "record_no"
                strDescriptionName = "print_text"
            Case enmDataType.Part
                strDataTableName = "object_parts"
                strCodeName = "part_no"
                strDescriptionName = "part_description"
            Case enmDataType.PartType
                strDataTableName = "NewDataTable"
                strCodeName = "part_type_id"
                strDescriptionName = "part_type_description"
            Case enmDataType.ProcessValue
                strDataTableName = "NewDataTable"
                strCodeName = "record_no"
                strDescriptionName = "parameter_name"
            Case enmDataType.ReportSettings
                strDataTableName = "object_report_settings"
                strCodeName = "report_name"
                strDescriptionName = "setting_name"
            Case enmDataType.ScrapReason
                strDataTableName = "object_scrap_reason"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.ScrapReasonCategory
                strDataTableName = "object_scrap_reason_categories"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.Shift
                strDataTableName = "object_shifts"
                strCodeName = "shift_code"
                strDescriptionName = "shift_description"
            Case enmDataType.ShiftOverhandSchedules
                strDataTableName = "object_shift_handover_schedule"
                strCodeName = "schedule"
                strDescriptionName = "schedule"
            Case enmDataType.ShiftHandoverHeader
                strDataTableName = "object_shift_handover_header"
                strCodeName = "report_number"
                strDescriptionName = "report_number"
            Case enmDataType.Site
                strDataTableName = "object_site"
                strCodeName = "site"
                strDescriptionName = "description"
            Case enmDataType.StopReason
                strDataTableName = "object_stop_reasons"
                strCodeName = "stop_code"
                strDescriptionName = "stop_description"
            Case enmDataType.StopReasonCategory
                strDataTableName = "object_stop_reason_categories"
                strCodeName = "stop_category"
                strDescriptionName = "description"
            Case enmDataType.StopReasonGroup
                strDataTableName = "object_stop_reason_groups"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.StopStatisticGroup
                strDataTableName = "object_statistic_group"
                strCodeName = "code"
                strDescriptionName = "description"
            Case enmDataType.SqlQueries
                strDataTableName = "NewDataTable"
                strCodeName = "record_no"
                strDescriptionName = "description"
            Case enmDataType.Tool
                strDataTableName = "object_tools"
                strCodeName = "tool_id"
                strDescriptionName = "tool_description"
            Case enmDataType.ToolsInUse
                strDataTableName = "object_tools"
                strCodeName = "tool_id"
                strDescriptionName = "tool_description"
            Case enmDataType.ToolType
                strDataTableName = "object_tool_type"
                strCodeName = "tool_type"
                strDescriptionName = "tool_type_description"
            Case enmDataType.Users
                strDataTableName = "object_user"
                strCodeName = "username"
                strDescriptionName = "first_and_last_name"
            Case enmDataType.User_stopreasons
            Case enmDataType.Units
            Case enmDataType.WorkResource
            Case enmDataType.WorkOrdersSimple
            Case enmDataType.Zone
                strDataTableName = "object_zones"
                strCodeName = "code"
                strDescriptionName = "description"
        End Select
    End Sub
    ''' <summary>
    ''' Subrutin som startas om bgwLoadDataDoWork i clsData.vb-filen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub bgwLoadDataDoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadData.DoWork
        ' Runs on the worker thread, including any override of loadDataset. Exceptions are caught
        ' here, so the completion handler gets no error from this method and judges success from
        ' bolLoadFailed alone.
        Try

            ' Runs on the worker thread and replaces the cached dataset there. A load whose
            ' service call threw keeps the previous dataset.
            Dim tmpDataset As DataSet = loadDataset()
            If Not bolLoadFailed Then
                dsDataset = tmpDataset
            End If
        Catch ex As Exception
            logg("Exception in clsData - bgwLoadDataDoWork, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Subrutin som startas när bgwLoadData i clsData.vb-filen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub bgwLoadDataRunWorkerComplete(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadData.RunWorkerCompleted
        ' BackgroundWorker raises this on the synchronization context that called RunWorkerAsync,
        ' typically the UI thread when started from one, so Loaded handlers can touch controls
        ' there.
        Try
            ' Not stamped when a service call threw, so the next loadData tries again.
            If Not bolLoadFailed Then
                tmsLastUpdate = Now
            End If
            ' Cleared, and Loaded raised, after a failed load as well as a good one. Listeners are
            ' notified either way and, after a throw, still see the previous dataset.
            bolIsLoading = False
            RaiseEvent Loaded(Me)
        Catch ex As Exception
            logg("Exception in clsData - bgwLoadDataRunWorkerComplete, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Subrutin för att initiera <c>Loaded()</c>-händelsen
    ''' </summary>
    ''' <param name="data">Data som ledde till händelsen</param>
    Protected Sub raiseLoadedEvent(data As clsData)
        ' Visual Basic lets only the declaring class raise an event, so derived classes use this
        ' to notify listeners from their own load code. The argument may be an instance other than
        ' Me.
        RaiseEvent Loaded(data)
    End Sub
    ''' <summary>
    ''' Funktion för att kopiera den ifyllda datasettet
    ''' </summary>
    ''' <returns>Det ifyllda datasetet</returns>
    Public Function getData() As DataSet
        ' Nothing before the first load that returned data, or after a load that returned Nothing.
        If dsDataset Is Nothing Then
            Return Nothing
        Else
            ' DataSet.Copy returns a new object with the structure and rows. Callers can edit it
            ' without touching the cache, and a later reload does not change a copy already handed
            ' out.
            Return dsDataset.Copy
        End If
    End Function
    ''' <summary>
    ''' Funktion för att hämta datatypen
    ''' </summary>
    ''' <returns></returns>
    Public Function getDataType() As enmDataType
        Return dataType
    End Function
    ''' <summary>
    ''' Get-funktion för datatabell, som namnet beskriver
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property dataTableName As String
        Get
            ' Nothing for types that setComboBoxTableProperties does not fill.
            Return strDataTableName
        End Get
    End Property
    ''' <summary>
    ''' Get-funktion för kolumn med kod, som namnet beskriver
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property codeName As String
        Get
            Return strCodeName
        End Get
    End Property
    ''' <summary>
    ''' Get-funktion för beskrivning, som namnet beskriver
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property descriptionName As String
        Get
            ' Can be an empty string for types without a description column; callers binding a
            ' display member must allow for that.
            Return strDescriptionName
        End Get
    End Property
    ''' <summary>
    ''' Get-funktion för ifall en översättningspost finns, som namnet beskriver
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property TranslationLinkAvailable As Boolean
        Get
            ' False unless a derived class sets bolTranslationLinkAvailable.
            Return bolTranslationLinkAvailable
        End Get
    End Property
    ''' <summary>
    ''' Get-funktion för translationfälts namn, som namnet beskriver
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property TranslationLinkFieldName As String
        Get
            ' Empty string unless a derived class sets strTranslationLinkFieldName.
            Return strTranslationLinkFieldName
        End Get
    End Property
End Class
