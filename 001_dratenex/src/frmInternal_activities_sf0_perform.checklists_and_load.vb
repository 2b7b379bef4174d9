' Saves worksheet values from the performed-activity spreadsheet back to checklist records, and
' reads data back for display. save_checklists walks the workbook's defined names, sending each
' name found in dictCell_map as an action-list update, then writes every lstChecklistMapItem entry
' by name. The "test_date" cell is kept out of that loop by synchronize_cell_to_checklist and is
' written by save_test_date for each key of dictColumn_map instead. get_comment_data and
' get_customer read from the web service; get_customer caches customer names in
' dictCustomer_parts. All calls share objws, the company id and key, and strEmployee.
Imports DevExpress.Spreadsheet

Partial Public Class frmInternal_activities_sf0_perform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends the displayed text of the workbook's "test_date" cell, not its underlying value, once
    ''' for each key of dictColumn_map. The key goes in the argument slot where save_checklists
    ''' passes a record number. Nothing is sent when no cell has that name, and exceptions are
    ''' logged and swallowed.
    ''' </summary>
    Private Sub save_test_date()
        Try
            Dim objWorksheet As Worksheet = scSpread_sheet.ActiveWorksheet
            Dim objCell As Cell = get_cell_by_name("test_date", objWorksheet.Workbook)
            If objCell IsNot Nothing Then
                'Loop Each Column
                For Each objColum As KeyValuePair(Of Integer, Integer) In dictColumn_map
                    ' The check depends only on the cell, so an empty date skips every column and
                    ' nothing is cleared on the server.
                    If String.IsNullOrEmpty(objCell.DisplayText) Then Continue For
                    objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id,
                                                                                            StrCompany_key,
                                                                                            objColum.Key,
                                                                                            objCell.DisplayText,
                                                                                            1,
                                                                                            "test_date",
                                                                                            strEmployee)
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf0_perform - save_checklists, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only defined names that are also keys of dictCell_map are sent; other workbook names and map
    ''' keys without a matching defined name are ignored. A failed call does not stop later items,
    ''' so a False result can follow a partial save.
    ''' </summary>
    Private Function save_checklists() As Boolean
        Try
            Dim objWorksheet As Worksheet = scSpread_sheet.ActiveWorksheet
            Dim blnAll_saved As Boolean = True
            For Each objDefined_name As DefinedName In objWorksheet.Workbook.DefinedNames
                If dictCell_map.ContainsKey(objDefined_name.Name) Then
                    ' Skipping here leaves "test_date" to save_test_date, so that cell is not also
                    ' sent as an action-list value.
                    If Not synchronize_cell_to_checklist(objDefined_name.Name) Then Continue For
                    Dim intRN As Integer = dictCell_map(objDefined_name.Name)
                    ' Only the first cell of the named range is read.
                    Dim strVal As String = CType(objDefined_name.Range.Item(0), CellRange).Value.ToString()
                    Dim intStatus As Integer
                    ' Any non-empty text counts as done, so an entered "0" still gives status 1;
                    ' only an empty value gives 0.
                    If Not String.IsNullOrEmpty(strVal) Then
                        intStatus = 1
                    Else
                        intStatus = 0
                    End If


                    Dim send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_checklist)
                    Dim return_data As New FensavoReturnData

                    send_data.AddValue("record_no", intRN)
                    send_data.AddValue("entered_value", strVal)
                    send_data.AddValue("who", strEmployee)
                    ' Now is read again for each name, so rows saved by one call can carry
                    ' slightly different finish times.
                    send_data.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                    send_data.AddValue("status", intStatus)
                    return_data = send_data.Execute()
                    ' A failed call is logged. The loop goes on, and the function then
                    ' returns False.
                    If return_data.call_code <> 0 Then
                        logg("frmInternal_activities_sf0_perform.save_checklists : Error(s) occurred trying to call fensavo_update_internal_activity_action_list_checklist, message : " & return_data.call_message)
                        blnAll_saved = False
                    End If
                End If
            Next

            ' Runs after the defined-name loop even if some of those calls failed, using the same
            ' fixed argument 1 as the test date write.
            For Each objCheckListItem As ChecklistMapItem In lstChecklistMapItem
                objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id,
                                                                                            StrCompany_key,
                                                                                            objCheckListItem.Record_no,
                                                                                            objCheckListItem.Entered_Value,
                                                                                            1,
                                                                                            objCheckListItem.Question_note,
                                                                                            strEmployee)
            Next

            ' True means no exception was thrown and every action list update succeeded; the
            ' by-name writes are not checked.
            Return blnAll_saved
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf0_perform - save_checklists, message: " & ex.Message)
        End Try

        Return False
    End Function

    'preload a cell with the value of a checklist
    'Return True if we still want work with this cell for write
    'Return False if not
    Private Function load_checklist_to_cell(strChecklist_name As String) As Boolean
        ' Only "fgrad1", "fgrad2" and "fgradavg" give False; any other name, including an empty
        ' one, falls through to True.
        Select Case strChecklist_name

            Case "fgrad1"
                Return False
            Case "fgrad2"
                Return False
            Case "fgradavg"
                Return False
            Case Else

        End Select
        Return True
    End Function

    Private Function synchronize_cell_to_checklist(strCell_name As String) As Boolean
        ' "test_date" is the only name excluded, so a new cell that needs its own save path must
        ' be added here as well as given a save routine.
        Select Case strCell_name
            Case "test_date"
                Return False
            Case Else
                Return True
        End Select

    End Function


    ''' <summary>
    ''' Opens the add-test dialog modally for intMother_record_no.
    ''' </summary>
    Private Sub btnAdd_test_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd_test.Click
        Try
            Dim f As New frmAdd_new_sf0_test(intMother_record_no)
            f.ShowDialog(Me)

            ' A StartedRecordNo of -1 leaves the form as it is; any other value reloads it through
            ' shown_loading.
            If f.StartedRecordNo <> -1 Then
                shown_loading()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf0_perform - btnAdd_test_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmInternal_activities_sf0_perform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub

    ''' <summary>
    ''' Builds a "speed/zone a/zone b/zone c/zone d" summary from the performed checklist rows of
    ''' record_no. Rows whose question_note is null or not one of the five handled notes are
    ''' ignored. Returns "" when the dataset is not valid or an exception is thrown.
    ''' </summary>
    Private Function get_comment_data(record_no As Integer) As String
        Dim value As String = "-"
        Dim za As String = "-"
        Dim zb As String = "-"
        Dim zc As String = "-"
        Dim zd As String = "-"
        Dim strComment As String = ""
        Try
            Dim a_ds As DataSet = objws.fensavo_get_internal_activity_performed_checklist(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(a_ds) Then
                For Each dr As DataRow In a_ds.Tables(0).Rows
                    If Not IsDBNull(dr("question_note")) Then
                        Select Case dr("question_note")
                            Case "speed"
                                value = IIf(IsDBNull(dr("entered_value")), "-", dr("entered_value"))
                                Try
                                    ' Speed keeps one decimal place and zones none, so under an
                                    ' en-US culture 12.34 becomes "12.3" and 1499.6 becomes
                                    ' "1,500". A null entered_value starts as "-", and any value
                                    ' whose conversion throws ends up as "-".
                                    value = StringToDouble(value).ToString("n1")
                                Catch ex As Exception
                                    value = "-"
                                End Try
                                Continue For

                            Case "zon_a"
                                za = IIf(IsDBNull(dr("entered_value")), "-", dr("entered_value"))
                                Try
                                    za = StringToDouble(za).ToString("n0")
                                Catch ex As Exception
                                    za = "-"
                                End Try
                                Continue For

                            Case "zon_b"
                                zb = IIf(IsDBNull(dr("entered_value")), "-", dr("entered_value"))
                                Try
                                    zb = StringToDouble(zb).ToString("n0")
                                Catch ex As Exception
                                    zb = "-"
                                End Try
                                Continue For

                            Case "zon_c"
                                zc = IIf(IsDBNull(dr("entered_value")), "-", dr("entered_value"))
                                Try
                                    zc = StringToDouble(zc).ToString("n0")
                                Catch ex As Exception
                                    zc = "-"
                                End Try
                                Continue For

                            Case "zon_d"
                                zd = IIf(IsDBNull(dr("entered_value")), "-", dr("entered_value"))
                                Try
                                    zd = StringToDouble(zd).ToString("n0")
                                Catch ex As Exception
                                    zd = "-"
                                End Try
                                Continue For
                        End Select
                    End If
                Next
                ' A field with no matching row keeps its "-" default, as in "12.3/-/-/-/-". If
                ' several rows share a note, the last one wins.
                strComment = value & "/" & za & "/" & zb & "/" & zc & "/" & zd
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf0_perform - get_comment_data, message: " & ex.Message)
            Return ""
        End Try

        Return strComment
    End Function

    ''' <summary>
    ''' Returns the customer name for part_no, served from dictCustomer_parts after the first
    ''' successful lookup. On a cache miss only the first row of the ERP result is read. A part
    ''' whose name is null is not cached and is queried again on every call. The result is "" for an
    ''' empty part_no, a null name or an exception.
    ''' </summary>
    Private Function get_customer(part_no As String) As String
        Try
            If Not String.IsNullOrEmpty(part_no) Then
                If dictCustomer_parts.ContainsKey(part_no) Then
                    Return dictCustomer_parts(part_no)
                Else
                    Dim a_ds As DataSet = objws.fensavo_get_erp_customer_parts(StrCompany_id, StrCompany_key, part_no)
                    If ds_is_valid(a_ds) Then
                        If Not IsDBNull(a_ds.Tables(0).Rows(0)("k_namn")) Then
                            ' The ContainsKey check above makes the key new at this point, so Add
                            ' does not hit a duplicate within one call.
                            dictCustomer_parts.Add(part_no, a_ds.Tables(0).Rows(0)("k_namn"))
                            Return a_ds.Tables(0).Rows(0)("k_namn")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf0_perform - get_comment_data, message: " & ex.Message)
        End Try

        Return ""
    End Function
End Class
