''' <summary>
''' Turns rows of a print-job DataSet into typed print job objects. PrunePrintJobs first drops
''' repeated nice_label rows for the same machine. GetPrintJob is then called for each row and picks
''' a job class from the row's document_type. Label jobs receive folder paths from the three
''' settings objects. Those settings start empty and are exposed through read-only properties, so
''' callers must fill them before GetPrintJob builds a job that reads them, and failures are logged
''' and give Nothing.
''' </summary>
Public Class Print_Job_Factory
    Private Class Nice_label_print_settings
        Public Nice_label_layout_folder As String
        Public Nice_label_folder As String
        Public Nice_label_backup_folder As String
    End Class
    Private Class Bartender_print_settings
        Public Bartender_layout_folder As String
        Public Bartender_folder As String
        Public Bartender_backup_folder As String
    End Class
    Public Class M3_print_settings
        Public M3_address As String
    End Class
    ''' <summary>
    ''' One instance of each settings kind lives as long as the factory. The properties return these
    ''' same instances, so values set through them are seen by every later GetPrintJob call.
    ''' </summary>
    Private private_nice_label_print_settings As New Nice_label_print_settings()
    Private private_bartender_print_settings As New Bartender_print_settings()
    Private private_m3_print_settings As New M3_print_settings()
    Public ReadOnly Property NiceLabelPrintSettings
        Get
            Return private_nice_label_print_settings
        End Get
    End Property
    Public ReadOnly Property BartenderPrintSettings
        Get
            Return private_bartender_print_settings
        End Get
    End Property
    Public ReadOnly Property M3PrintSettings As M3_print_settings
        Get
            Return private_m3_print_settings
        End Get
    End Property
    ''' <summary>
    ''' Returns a new DataSet with a copy of the first table's schema, keeping only the first
    ''' nice_label row for each machine_id and copying every other row. Later tables are not carried
    ''' over. A Nothing input gives Nothing, and a DataSet with no tables gives an empty DataSet.
    ''' </summary>
    Public Function PrunePrintJobs(ds As DataSet) As DataSet
        If ds Is Nothing Then
            Return Nothing
        End If
        Dim ds_pruned As New DataSet
        If ds.Tables.Count > 0 Then
            ds_pruned.Tables.Add(ds.Tables(0).Clone)
        Else
            Return ds_pruned
        End If
        ' Holds the machine keys already emitted for nice_label rows. For example, nice_label rows
        ' with machine_id 5, 5 and 7 give the keys fensavo_label5 twice and fensavo_label7 once,
        ' so the second row for machine 5 is dropped and two rows remain.
        Dim lstChecked As New List(Of String)
        For Each row As DataRow In ds.Tables(0).Rows()
            ' The type test ignores case, and a DBNull document_type counts as empty, so such rows
            ' fall to the Else branch and are always kept.
            If CStr(IIf(IsDBNull(row("document_type")) = True, "", row("document_type"))).ToLower() = "nice_label" Then
                Dim strMachine_id As String = "fensavo_label" & row("machine_id")
                If Not lstChecked.Contains(strMachine_id) Then
                    ds_pruned.Tables(0).Rows.Add(row.ItemArray())
                    lstChecked.Add(strMachine_id)
                End If
            Else
                ds_pruned.Tables(0).Rows.Add(row.ItemArray())
            End If
        Next
        Return ds_pruned
    End Function


    ''' <summary>
    ''' Builds the job for one row, chosen by the lower-cased document_type. A type the Select does
    ''' not list leaves result as Nothing, so Nothing is returned. Several types share one class;
    ''' for example, sf208, sf208_5087 and op_card_5087 all build Print_Job_Report_sf208. Any
    ''' exception, such as a missing column, is logged and also gives Nothing.
    ''' </summary>
    Public Function GetPrintJob(row As DataRow) As Pallet_Flag_Print_Job
        Dim result As Pallet_Flag_Print_Job
        Try
            ' DBNull columns become empty strings, so the Select and the work-order lookup get
            ' usable values.
            Dim strPrint_text As String = IIf(IsDBNull(row("print_text")) = True, "", row("print_text"))
            Dim strDocument_type As String = IIf(IsDBNull(row("document_type")) = True, "", row("document_type"))
            Dim strCard_no As String = IIf(IsDBNull(row("card_no")) = True, "", row("card_no"))
            Dim strWork_order_no As String = IIf(IsDBNull(row("work_order_no")) = True, "", row("work_order_no"))
            Select Case strDocument_type.ToLower()
                Case "pallet_flag_pyramid"
                    ' Reads the next operation from the second semicolon-separated field of
                    ' print_text, so "x;20;y" gives "20", and uses it to look up the work order.
                    Dim strNext_operation As String = GetPrintTextPosition(strPrint_text, 1, ";")
                    Dim ds As DataSet = objws.fensavo_get_work_order(StrCompany_id, StrCompany_key, strNext_operation, strCard_no, strWork_order_no)
                    If Not ds_is_valid(ds) Then
                        Exit Select
                    End If
                    ' A DBNull last_op counts as False. When last_op is true, the first work-order
                    ' row produces a warehouse job; otherwise it produces a next-operation job.
                    ' Both are built from the print row and that work-order row.
                    If IIf(IsDBNull(ds.Tables(0).Rows(0)("last_op")), False, ds.Tables(0).Rows(0)("last_op")) Then
                        result = New Print_Job_Pyramid_Warehouse(row, ds.Tables(0).Rows(0))
                        Exit Select
                    Else
                        result = New Print_Job_Pyramid_Next_Operation(row, ds.Tables(0).Rows(0))
                        Exit Select
                    End If
                Case "sf106_label"
                    result = New Print_Job_PDF(row)
                    Exit Select
                Case "sf107_pdf"
                    result = New Print_Job_PDF(row)
                    Exit Select
                Case "print_green_card"
                    result = New Print_Job_Green_Card(row)
                    Exit Select
                Case "nice_label"
                    result = New Print_job_nice_label(row, NiceLabelPrintSettings.Nice_label_folder, NiceLabelPrintSettings.Nice_label_layout_folder, NiceLabelPrintSettings.Nice_label_backup_folder)
                    Exit Select
                Case "sf208_5087"
                    result = New Print_Job_Report_sf208(row)
                    Exit Select
                Case "sf208"
                    result = New Print_Job_Report_sf208(row)
                    Exit Select
                Case "op_card_5087"
                    result = New Print_Job_Report_sf208(row)
                    Exit Select
                Case "pallet_flag_sf249"
                    result = New Print_Job_sf249_Pallet_Flag(row)
                    Exit Select
                Case "sf447_print"
                    result = New Print_Job_sf249_Pallet_Flag(row)
                    Exit Select
                Case "sf249_print"
                    result = New Print_Job_sf249_Pallet_Flag(row)
                    Exit Select
                Case "material_receipt_sf259"
                    result = New Print_Job_material_receipt(row)
                    Exit Select
                Case "pallet_flag_sf279"
                    result = New Print_job_sf_279(row, NiceLabelPrintSettings.Nice_label_folder, NiceLabelPrintSettings.Nice_label_layout_folder, NiceLabelPrintSettings.Nice_label_backup_folder)
                    Exit Select
                Case "operation_card_sf304"
                    result = New Print_job_sf304(row)
                    Exit Select
                Case "bartender"
                    result = New Print_Job_Bartender(row, BartenderPrintSettings.Bartender_folder, BartenderPrintSettings.Bartender_layout_folder, BartenderPrintSettings.Bartender_backup_folder)
                    Exit Select
                Case "m3_api"
                    result = New Print_Job_M3(row, M3PrintSettings.M3_address)
                    Exit Select
                Case "sf402_print"
                    result = New Print_Job_sf402(row)
                    Exit Select
                Case "sf418_print"
                    result = New Print_Job_sf418(row)
                    Exit Select
                Case "sf425_print"
                    logg("SF425 printjob created")
                    result = New Print_Job_sf425(row)
                    Exit Select
                Case "sf444_print"
                    logg("SF444 printjob created")
                    result = New Print_Job_sf444(row)
                    Exit Select
                Case "sf448_domino"
                    logg("SF448 printjob created")
                    result = New Print_Job_sf448(row)
                    Exit Select
                Case "operation_card_sf466"
                    result = New Print_Job_sf466_operation_card(row)
                    Exit Select
            End Select
            Return result
        Catch ex As Exception
            logg("Exception in Print_Job_Factory - GetPrintJob, message: " & ex.Message)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the field at zero-based index intPos after splitting on the separator. It returns
    ''' Nothing when there are too few fields. It also returns Nothing when the text is Nothing,
    ''' because the split then throws and the error is logged.
    ''' </summary>
    Private Function GetPrintTextPosition(strPrint_text As String, intPos As Integer, Optional strSeparator As String = ";")
        Try
            Dim strs() As String = strPrint_text.Split(strSeparator)
            If Not strs Is Nothing Then
                If intPos < strs.Length Then
                    Return strs(intPos)
                End If
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_Factory - GetPrintTextPosition, message: " & ex.Message)
        End Try
        Return Nothing
    End Function
End Class
