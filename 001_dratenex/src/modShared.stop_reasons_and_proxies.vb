' Fills Windows Forms combo boxes and checked combo editors with stop, scrap, checklist and pager
' lists fetched from the web service, keeps stop reasons in shared parallel arrays, loads per-site
' page security, and builds web service clients routed through a proxy. Most loaders follow one
' path: when BolProxy is set they replace the shared objws client with a new one from
' webservicelocal_proxy, call a service method with StrCompany_id and StrCompany_key, then clear
' the target list and add one "code : description" item per row. load_stop_reason_array must run
' before load_stop_reason_translated, which reads only the arrays the former fills. The list
' loaders catch errors and pass them to logg instead of throwing.
Imports System.Net

Partial Module modShared




    ''' <summary>
    ''' Returns True whenever no exception occurs, including when the service returns Nothing and
    ''' the combo box is left with its previous items; False only after a logged error.
    ''' </summary>
    Public Function get_checklist(ByVal chosen_combobox As ComboBox) As Boolean

        Dim row_counter As Integer = 0
        get_checklist = False

        Try
            If BolProxy Then
                ' Each call builds a fresh proxied client and stores it in the shared objws, so
                ' every later call in the module uses it too; without BolProxy, objws is used as
                ' it already stands.
                objws = webservicelocal_proxy()
            End If

            Dim ds_check_lists As DataSet = objws.fensavo_get_checklist(StrCompany_id, StrCompany_key)

            If ds_check_lists IsNot Nothing Then
                chosen_combobox.Items.Clear()
                ' The loop variable is not read; row_counter walks the same rows in the same
                ' order, so the item added for row n is built from Rows(n).
                For Each dr As DataRow In ds_check_lists.Tables("object_checklist").Rows
                    chosen_combobox.Items.Add(ds_check_lists.Tables("object_checklist").Rows(row_counter).Item("code") & " : " & ds_check_lists.Tables("object_checklist").Rows(row_counter).Item("description"))
                    row_counter = row_counter + 1
                Next
            End If

            get_checklist = True

        Catch ex As Exception
            logg("error get_checklist(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            get_checklist = False
        End Try

    End Function

    ''' <summary>
    ''' Returns nothing to the caller, so a failed service call shows only as a log line and an
    ''' unchanged or cleared combo box.
    ''' </summary>
    Public Sub get_pager_id_list(ByVal group_id As String, ByVal chosen_combobox As ComboBox)

        Dim row_counter As Integer = 0

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds_pager_list As DataSet = objws.fensavo_get_pager(StrCompany_id, StrCompany_key, group_id)

            If ds_pager_list IsNot Nothing Then
                chosen_combobox.Items.Clear()
                For Each dr As DataRow In ds_pager_list.Tables("object_pager").Rows
                    chosen_combobox.Items.Add(ds_pager_list.Tables("object_pager").Rows(row_counter).Item("pager_id") & " : " & ds_pager_list.Tables("object_pager").Rows(row_counter).Item("description"))
                    row_counter = row_counter + 1
                Next
            End If

        Catch ex As Exception
            logg("error get_pager_id_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as get_checklist, but values are converted with ToString before joining, so DBNull
    ''' fields become empty text instead of failing the concatenation.
    ''' </summary>
    Public Function get_pager_group_list(ByVal chosen_combobox As ComboBox) As Boolean
        Dim row_counter As Integer = 0
        get_pager_group_list = False

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds_reason_list As DataSet = objws.fensavo_get_pager_group_list(StrCompany_id, StrCompany_key)

            If ds_reason_list IsNot Nothing Then
                chosen_combobox.Items.Clear()
                For Each dr As DataRow In ds_reason_list.Tables("object_pager_groups").Rows
                    chosen_combobox.Items.Add(ds_reason_list.Tables("object_pager_groups").Rows(row_counter).Item("group_id").ToString & " : " & ds_reason_list.Tables("object_pager_groups").Rows(row_counter).Item("description").ToString)
                    row_counter = row_counter + 1
                Next
            End If
            get_pager_group_list = True
        Catch ex As Exception
            logg("error get_pager_group_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            get_pager_group_list = False
        End Try
    End Function

    ''' <summary>
    ''' Builds the list only from the shared arrays, so load_stop_reason_array must have run first
    ''' with the same language codes; no service call is made here.
    ''' </summary>
    Public Sub load_stop_reason_translated(ByVal chosen_combobox As ComboBox, ByVal user_lang_code As String, ByVal system_lang_code As String, ByVal show_by_category As Boolean, Optional ByVal choice As Boolean = True, Optional ByVal stop_reason_category As String = "All")

        Dim row_counter As Integer = 0

        Try
            ' Cleared before the loop, so if the arrays were never loaded and UBound throws, the
            ' box ends up empty and the error is only logged.
            chosen_combobox.Items.Clear()


            ' Loaded arrays of length zero have an upper bound of -1, so the loop body never runs
            ' and only the optional trailing entries are added.
            For row_counter = 0 To UBound(arrStop_reason)

                ' Different codes mean a translation may exist; load_stop_reason_array stores "-"
                ' when it has none, and then the base description is shown instead.
                If user_lang_code <> system_lang_code Then
                    ' Filtering applies only when show_by_category is set and a real category is
                    ' given; passing "All" shows every reason.
                    If show_by_category And stop_reason_category <> "All" Then
                        ' A reason whose category is "All" appears under every filter; for example
                        ' with filter "Mech", rows marked "Mech" or "All" are added and a row
                        ' marked "Elec" is skipped.
                        If arrStop_category(row_counter) = stop_reason_category Or arrStop_category(row_counter) = "All" Then
                            If arrStop_description_translated(row_counter) = "-" Then
                                chosen_combobox.Items.Add(arrStop_reason(row_counter) & " : " & arrStop_description(row_counter))
                            Else
                                chosen_combobox.Items.Add(arrStop_reason(row_counter) & " : " & arrStop_description_translated(row_counter))
                            End If
                        End If
                    Else
                        If arrStop_description_translated(row_counter) = "-" Then
                            chosen_combobox.Items.Add(arrStop_reason(row_counter) & " : " & arrStop_description(row_counter))
                        Else
                            chosen_combobox.Items.Add(arrStop_reason(row_counter) & " : " & arrStop_description_translated(row_counter))
                        End If
                    End If
                Else
                    If show_by_category And stop_reason_category <> "All" Then
                        If arrStop_category(row_counter) = stop_reason_category Or arrStop_category(row_counter) = "All" Then
                            chosen_combobox.Items.Add(arrStop_reason(row_counter) & " : " & arrStop_description(row_counter))
                        End If
                    Else
                        chosen_combobox.Items.Add(arrStop_reason(row_counter) & " : " & arrStop_description(row_counter))
                    End If
                End If
            Next

            ' With the default choice = True, the two extra entries come after all reasons, so
            ' their indexes are the reason count and the reason count plus one.
            If choice Then
                chosen_combobox.Items.Add("No stop reason")
                chosen_combobox.Items.Add("All")
            End If

        Catch ex As Exception
            logg("Error load_stop_reason_translated(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub


    Public Sub load_stop_reason_array(ByVal user_lang_code As String, ByVal system_lang_code As String)

        ' This will clear the array so it don't keep incremtning
        Dim row_counter As Integer = 0


        Try
            ' Each array is cleared only if it was created, since the first call finds them all
            ' Nothing.
            If arrStop_description IsNot Nothing Then
                Array.Clear(arrStop_description, 0, arrStop_description.Length)
            End If
            If arrStop_reason IsNot Nothing Then
                Array.Clear(arrStop_reason, 0, arrStop_reason.Length)
            End If
            If arrStop_description_translated IsNot Nothing Then
                Array.Clear(arrStop_description_translated, 0, arrStop_description_translated.Length)
            End If
            If arrStop_category IsNot Nothing Then
                Array.Clear(arrStop_category, 0, arrStop_category.Length)
            End If
            If arrStop_color IsNot Nothing Then
                Array.Clear(arrStop_color, 0, arrStop_color.Length)
            End If

            ' Clears happen before the service call, so if the table lookup throws below, the
            ' arrays keep their old length with every element cleared.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If


            Dim ds_stop_reasons As DataSet = objws.fensavo_get_stop_reason_list_translated_3_0_N(StrCompany_id, StrCompany_key, user_lang_code, system_lang_code)
            Dim table_name As String
            ' The service returns a per-language view table when the user language differs from
            ' the system one, and the base table otherwise; the wrong name makes Tables return
            ' Nothing and the row count throws.
            If user_lang_code <> system_lang_code Then
                table_name = "stop_reasons_view_" & user_lang_code
            Else
                table_name = "object_stop_reasons"
            End If

            ' A Nothing dataset gives x = 0, so the ReDims below produce empty arrays with upper
            ' bound -1 instead of failing.
            Dim x As Integer = If(ds_stop_reasons Is Nothing, 0, ds_stop_reasons.Tables(table_name).Rows.Count)

            ' All five arrays are sized together so one index names the same stop reason in each;
            ' for example 3 rows give ReDim (2) and indexes 0 to 2.
            ReDim arrStop_description(x - 1)
            ReDim arrStop_reason(x - 1)
            ReDim arrStop_description_translated(x - 1)
            ReDim arrStop_category(x - 1)
            ReDim arrStop_color(x - 1)

            If ds_stop_reasons IsNot Nothing Then

                For Each dr As DataRow In ds_stop_reasons.Tables(table_name).Rows
                    If user_lang_code <> system_lang_code Then
                        arrStop_description(row_counter) = Trim(ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("stop_description"))
                        arrStop_description_translated(row_counter) = Trim(ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("translated"))
                    Else
                        arrStop_description(row_counter) = Trim(ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("stop_description"))
                        ' "-" is the marker load_stop_reason_translated checks to fall back to the
                        ' untranslated description.
                        arrStop_description_translated(row_counter) = "-"
                    End If

                    arrStop_reason(row_counter) = ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("stop_code")

                    ' A missing category becomes "All", which makes that reason show under every
                    ' category filter.
                    If Not IsDBNull(ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("category")) Then
                        arrStop_category(row_counter) = ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("category")
                    Else
                        arrStop_category(row_counter) = "All"
                    End If
                    ' The comparison is evaluated first, so an empty category is also turned into
                    ' "All", like a DBNull one.
                    If arrStop_category(row_counter) = "" = True Then
                        arrStop_category(row_counter) = "All"
                    End If

                    If Not IsDBNull(ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("stop_reason_color")) Then
                        arrStop_color(row_counter) = ds_stop_reasons.Tables(table_name).Rows(row_counter).Item("stop_reason_color")
                    Else
                        ' An empty string rather than Nothing marks a reason with no colour, so
                        ' readers of arrStop_color can compare without a null check.
                        arrStop_color(row_counter) = ""
                    End If
                    row_counter = row_counter + 1

                Next
            End If

        Catch ex As Exception
            logg("Error load_stop_reason_array, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub


    ''' <summary>
    ''' Returns True whenever no exception occurs, even when ds_is_valid rejects the data and the
    ''' combo box keeps its previous items.
    ''' </summary>
    Public Function get_stopreason_list(ByVal chosen_combobox As ComboBox, Optional ByVal order_by As String = "code_order", Optional bolSetup_stop_reasons As Boolean = False, Optional bolText_to_value As Boolean = False) As Boolean

        Dim ds_stop_reasons As New DataSet
        Dim row_counter As Integer = 0
        Dim ret_value As Boolean = False

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            If bolSetup_stop_reasons = False Then
                ' Any order_by other than these two values makes no service call and leaves
                ' ds_stop_reasons as the empty DataSet created above.
                Select Case order_by
                    Case "code_order"
                        ds_stop_reasons = objws.fensavo_get_stop_reason_list(StrCompany_id, StrCompany_key)

                    Case "stop_code"
                        ds_stop_reasons = objws.fensavo_get_stop_reason_list_3_0_B(StrCompany_id, StrCompany_key, 2)
                End Select

            Else
                ds_stop_reasons = objws.fensavo_get_setup_stop_reason_list(StrCompany_id, StrCompany_key)
            End If

            If ds_is_valid(ds_stop_reasons) = True Then
                chosen_combobox.Items.Clear()
                ' With bolText_to_value the items are TextToValue objects built from the stop code
                ' and the display text; otherwise they are plain strings, so callers reading
                ' SelectedItem must expect the matching type.
                If bolText_to_value = True Then
                    ' The first item always uses the code "-", so the real reasons start at index
                    ' 1 in either mode.
                    chosen_combobox.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(833) & ">"))
                Else
                    chosen_combobox.Items.Add(":" & tlFensavo.Tl(833))
                End If

                For Each dr As DataRow In ds_stop_reasons.Tables("object_stop_reasons").Rows
                    If bolText_to_value = True Then
                        chosen_combobox.Items.Add(New TextToValue(ds_stop_reasons.Tables("object_stop_reasons").Rows(row_counter).Item("stop_code"), ds_stop_reasons.Tables("object_stop_reasons").Rows(row_counter).Item("stop_code") & " : " & ds_stop_reasons.Tables("object_stop_reasons").Rows(row_counter).Item("stop_description")))
                    Else
                        chosen_combobox.Items.Add(ds_stop_reasons.Tables("object_stop_reasons").Rows(row_counter).Item("stop_code") & " : " & ds_stop_reasons.Tables("object_stop_reasons").Rows(row_counter).Item("stop_description"))
                    End If

                    row_counter = row_counter + 1
                Next
            End If

            ret_value = True

            get_stopreason_list = ret_value

        Catch ex As Exception
            logg("error get_stopreason_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            ret_value = False
            get_stopreason_list = ret_value
        End Try
    End Function

    Public Function get_stopreason_and_codes_list(ByVal chosen_combobox As ComboBox, Optional bolText_to_value As Boolean = False) As Boolean

        Dim ds As New DataSet
        Dim row_counter As Integer = 0
        Dim ret_value As Boolean = False

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Stop codes and function codes come back in one table read by index 0, so its name
            ' does not matter here, but it must have stop_code and stop_description columns.
            ds = objws.fensavo_get_function_codes_and_stop_codes(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) = True Then
                chosen_combobox.Items.Clear()
                If bolText_to_value = True Then
                    chosen_combobox.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(833) & ">"))
                Else
                    chosen_combobox.Items.Add(":" & tlFensavo.Tl(833))
                End If

                For Each dr As DataRow In ds.Tables(0).Rows
                    If bolText_to_value = True Then
                        chosen_combobox.Items.Add(New TextToValue(ds.Tables(0).Rows(row_counter).Item("stop_code"), ds.Tables(0).Rows(row_counter).Item("stop_code") & " : " & ds.Tables(0).Rows(row_counter).Item("stop_description")))
                    Else
                        chosen_combobox.Items.Add(ds.Tables(0).Rows(row_counter).Item("stop_code") & " : " & ds.Tables(0).Rows(row_counter).Item("stop_description"))
                    End If

                    row_counter = row_counter + 1
                Next
            End If

            ret_value = True

            get_stopreason_and_codes_list = ret_value

        Catch ex As Exception
            logg("error get_stopreason_and_codes_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            ret_value = False
            get_stopreason_and_codes_list = ret_value
        End Try
    End Function


    ''' <summary>
    ''' Overload for a checked combo editor; items always go through Properties.Items as TextToValue
    ''' objects, and the two leading entries use the codes "all" and "-" ahead of the real stop
    ''' codes.
    ''' </summary>
    Public Function get_stopreason_list(ByVal chosen_combobox As DevExpress.XtraEditors.CheckedComboBoxEdit, Optional ByVal order_by As String = "code_order", Optional bolSetup_stop_reasons As Boolean = False) As Boolean

        Dim ds_stop_reasons As New DataSet
        Dim dr As DataRow
        Dim ret_value As Boolean = False

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If


            If bolSetup_stop_reasons = False Then
                Select Case order_by
                    Case "code_order"
                        ds_stop_reasons = objws.fensavo_get_stop_reason_list(StrCompany_id, StrCompany_key)

                    Case "stop_code"
                        ds_stop_reasons = objws.fensavo_get_stop_reason_list_3_0_B(StrCompany_id, StrCompany_key, 2)
                End Select

            Else
                ds_stop_reasons = objws.fensavo_get_setup_stop_reason_list(StrCompany_id, StrCompany_key)
            End If

            If ds_is_valid(ds_stop_reasons) = True Then
                chosen_combobox.Properties.Items.Clear()
                chosen_combobox.Properties.Items.Add(New TextToValue("all", "<" & tlFensavo.Tl(570) & ">"))
                chosen_combobox.Properties.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(3479) & ">"))

                ' dr is declared outside the loop and read directly, unlike the index-based loops
                ' above.
                For Each dr In ds_stop_reasons.Tables("object_stop_reasons").Rows
                    chosen_combobox.Properties.Items.Add(New TextToValue(dr("stop_code"), dr("stop_code") & " : " & dr("stop_description")))
                Next
            End If

            ret_value = True
            get_stopreason_list = ret_value

        Catch ex As Exception
            logg("error get_stopreason_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            ret_value = False
            get_stopreason_list = ret_value
        End Try

    End Function


    ''' <summary>
    ''' Data comes from a FensavoJsonSendData request instead of an objws method; a call_code other
    ''' than 0 is logged with its message and ds is set to Nothing.
    ''' </summary>
    Public Function get_stopreason_group_list(ByVal chosen_combobox As DevExpress.XtraEditors.CheckedComboBoxEdit) As Boolean

        Dim ds As New DataSet
        Dim dr As DataRow
        Dim ret_value As Boolean = False

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_stop_reason_group_list)
            Dim returnData As FensavoReturnData = data.Execute()
            If returnData.call_code = 0 Then
                ds = returnData.GetReturnValue()
            Else
                logg("modShared - Failed to load get_stopreason_group_list, call_code: " & returnData.call_code & ", call_message: " & returnData.call_message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
                ds = Nothing
            End If

            ' The editor is cleared and refilled only when ds_is_valid accepts the data, yet the
            ' function still returns True on a failed call_code.
            If ds_is_valid(ds) = True Then
                chosen_combobox.Properties.Items.Clear()
                chosen_combobox.Properties.Items.Add(New TextToValue("all", "<" & tlFensavo.Tl(570) & ">"))
                chosen_combobox.Properties.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(4564) & ">"))

                ' Group rows use code and description columns, unlike the stop_code and
                ' stop_description of the stop reason tables.
                For Each dr In ds.Tables("object_stop_reason_groups").Rows
                    chosen_combobox.Properties.Items.Add(New TextToValue(dr("code"), dr("code") & " : " & dr("description")))
                Next
            End If

            ret_value = True
            get_stopreason_group_list = ret_value

        Catch ex As Exception
            logg("error modShared - get_stopreason_group_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            ret_value = False
            get_stopreason_group_list = ret_value
        End Try

    End Function


    Public Sub get_scrapreason_list(ByVal chosen_combobox As ComboBox)

        Dim row_counter As Integer = 0

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Scrap reasons are read from a table named object_stop_reasons with stop_code and
            ' stop_description columns, the same names the stop reason loaders use.
            Dim ds_stop_reasons As DataSet = objws.fensavo_get_scrapreason_list(StrCompany_id, StrCompany_key)

            If ds_stop_reasons IsNot Nothing Then
                chosen_combobox.Items.Clear()
                For Each dr As DataRow In ds_stop_reasons.Tables("object_stop_reasons").Rows
                    chosen_combobox.Items.Add(ds_stop_reasons.Tables("object_stop_reasons").Rows(row_counter).Item("stop_code") & " : " & ds_stop_reasons.Tables("object_stop_reasons").Rows(row_counter).Item("stop_description"))
                    row_counter = row_counter + 1
                Next
            End If

        Catch ex As Exception
            logg("error get_scrapreason_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    Public Function get_scrapreason_list_etouch(ByVal chosen_combobox As ComboBox) As Boolean

        Dim row_counter As Integer = 0
        get_scrapreason_list_etouch = False

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds_stop_reasons As DataSet = objws.fensavo_get_object_scrap_reason_2_2(StrCompany_id, StrCompany_key)

            If ds_stop_reasons IsNot Nothing Then
                chosen_combobox.Items.Clear()
                ' A blank first item means index 0 is empty and the scrap reasons start at index
                ' 1.
                chosen_combobox.Items.Add("")
                For Each dr As DataRow In ds_stop_reasons.Tables("object_scrap_reason").Rows
                    chosen_combobox.Items.Add(ds_stop_reasons.Tables("object_scrap_reason").Rows(row_counter).Item("code") & " : " & ds_stop_reasons.Tables("object_scrap_reason").Rows(row_counter).Item("description"))
                    row_counter = row_counter + 1
                Next
            End If

            get_scrapreason_list_etouch = True

        Catch ex As Exception
            logg("error get_scrapreason_list_etouch(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            get_scrapreason_list_etouch = False
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the table has a column named sort_by; otherwise the combo box is left
    ''' unchanged and False is returned without logging.
    ''' </summary>
    Public Function get_scrapreason_list_sorted(ByVal chosen_combobox As ComboBox, ByVal sort_by As String) As Boolean
        Dim row_counter As Integer = 0
        get_scrapreason_list_sorted = False

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds_stop_reasons As DataSet = objws.fensavo_get_object_scrap_reason_2_2(StrCompany_id, StrCompany_key)

            If ds_stop_reasons IsNot Nothing Then
                ' Checking the column first avoids an exception from the sort expression; for
                ' example sort_by "description" gives the sort "description asc".
                If ds_stop_reasons.Tables("object_scrap_reason").Columns.Contains(sort_by) Then
                    chosen_combobox.Items.Clear()

                    ' The row filter is empty, and only rows whose state is Unchanged are passed
                    ' into the view, in ascending sort_by order.
                    Dim dv As DataView = New DataView(ds_stop_reasons.Tables("object_scrap_reason"), "", sort_by & " asc", DataViewRowState.Unchanged)

                    For Each drv As DataRowView In dv
                        chosen_combobox.Items.Add(drv.Item("code") & " : " & drv.Item("description"))
                        row_counter = row_counter + 1
                    Next
                    get_scrapreason_list_sorted = True
                End If
            End If

        Catch ex As Exception
            logg("error get_scrapreason_list_etouch(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            get_scrapreason_list_sorted = False
        End Try
    End Function


    ''' <summary>
    ''' Returns False when the service gives Nothing, leaving AlSecurity empty and bolCheck_security
    ''' unchanged from its previous value.
    ''' </summary>
    Public Function load_security() As Boolean
        Dim row_counter As Integer
        load_security = False

        Try
            ' Emptied first so repeated calls replace the list instead of appending to it.
            AlSecurity.Clear()

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim ds_security As DataSet = objws.dratenex_security_per_site(StrCompany_id, StrCompany_key)

            If ds_security IsNot Nothing Then
                Dim site_security As Security_per_site
                ' Set before the loop, so an exception while reading rows flips it back to False
                ' in the catch, but AlSecurity keeps the entries added before the failure.
                load_security = True

                ' Security checks are switched on only when at least one page row exists; an empty
                ' table turns them off.
                If ds_security.Tables("object_client_page_security").Rows.Count = 0 Then
                    bolCheck_security = False
                Else
                    bolCheck_security = True
                End If

                For Each dr As DataRow In ds_security.Tables("object_client_page_security").Rows
                    site_security = New Security_per_site
                    ' DBNull columns are skipped, so the matching Security_per_site property keeps
                    ' whatever value the new object starts with.
                    If Not IsDBNull(ds_security.Tables("object_client_page_security").Rows(row_counter).Item("page_name")) Then
                        site_security.Page_name = ds_security.Tables("object_client_page_security").Rows(row_counter).Item("page_name")
                    End If

                    If Not IsDBNull(ds_security.Tables("object_client_page_security").Rows(row_counter).Item("security_level")) Then
                        site_security.Security_level = ds_security.Tables("object_client_page_security").Rows(row_counter).Item("security_level")
                    End If

                    If Not IsDBNull(ds_security.Tables("object_client_page_security").Rows(row_counter).Item("notes")) Then
                        site_security.Notes = ds_security.Tables("object_client_page_security").Rows(row_counter).Item("notes")
                    End If

                    AlSecurity.Add(site_security)

                    row_counter = row_counter + 1
                Next
            End If

        Catch ex As Exception
            logg("Error load_security, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            load_security = False
        End Try
    End Function


    ''' <summary>
    ''' Each call creates a new client whose proxy, address, port and network credentials all come
    ''' from the shared Str/IntProxy settings.
    ''' </summary>
    Public Function webservicelocal_proxy() As Service1

        Dim objProxy As New Service1
        Dim objNetCred As New NetworkCredential(StrProxy_user, StrProxy_password, StrProxy_domain)
        Dim myProxy As New WebProxy(StrProxy_IP_address, IntProxy_port)
        ' Expect100Continue is a process-wide ServicePointManager setting, so this changes it for
        ' every later HTTP request, not just this client.
        ServicePointManager.Expect100Continue = BolExpect100Continue
        myProxy.Credentials = objNetCred
        objProxy.Proxy = myProxy
        Return objProxy

    End Function

    ''' <summary>
    ''' Same setup as webservicelocal_proxy, but for the fensavo_messages service.
    ''' </summary>
    Public Function webservice_message_proxy() As fensavo_messages

        Dim objProxy As New fensavo_messages
        Dim objNetCred As New NetworkCredential(StrProxy_user, StrProxy_password, StrProxy_domain)
        Dim myProxy As New WebProxy(StrProxy_IP_address, IntProxy_port)
        ServicePointManager.Expect100Continue = BolExpect100Continue
        myProxy.Credentials = objNetCred
        objProxy.Proxy = myProxy
        Return objProxy

    End Function


    ''' <summary>
    ''' The whole reply to the request as UTF-8 text; the response and its reader are closed also
    ''' when the read fails.
    ''' </summary>
    Friend Function readResponse(ByVal httpRequest As HttpWebRequest) As String
        ' GetResponse throws a WebException for an error status and is not caught here, so callers
        ' must handle it.
        Using response As HttpWebResponse = DirectCast(httpRequest.GetResponse(), HttpWebResponse)
            Using reader As New IO.StreamReader(response.GetResponseStream(), System.Text.Encoding.UTF8)
                Return reader.ReadToEnd()
            End Using
        End Using
    End Function

End Module
