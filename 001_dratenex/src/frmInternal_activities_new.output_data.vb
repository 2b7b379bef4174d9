' When the selected checklist row answers a yes/no question and is flagged to produce output, this
' code carries out the outputs configured for that answer. Those outputs are writing a linked
' stored document to a folder, sending a mail system message, showing an operator message,
' starting an action sequence on the machine, marking the activity to finish and starting
' follow-up internal activities. Placeholder tags such as <%machine_id%> in folders, mail texts
' and messages are filled through replaceTags from one dictionary built from the row and session
' values. The mail body ends with a footer from GetInternalActivityFooter, which reads the same
' row through TryGetFromRow. The caller gets a success flag as the return value and a finish
' request through the ByRef finish_activity argument.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars.Docking
Imports dratenex.frmJalvonorBoxTouch
Imports System.Security.Policy
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.Utils.Menu
Imports System.Web.UI.WebControls

Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

#Region "Output on row to next row"
    ''' <summary>
    ''' Returns True only when the yes or the no branch runs to its end. It returns False when the
    ''' row is locked or not flagged for output, when input_type is not 1, 2 or 7, when
    ''' entered_value is neither "1" nor "0", when a follow-up activity cannot be found or started,
    ''' or on any logged exception. Outputs already sent before a False return are not undone.
    ''' </summary>
    Private Function output_data_from_row(ByRef finish_activity As Boolean) As Boolean

        Try
            Dim opnValueMode As Boolean = False
            ' With no selected row, indexing the empty array throws, so the outer Catch logs the
            ' error and the method returns False. In that case finish_activity keeps the caller's
            ' value, because it is only reset further down.
            Dim rowHandle As Integer = gvLines.GetSelectedRows()(0)
            ' IIf evaluates both arguments, so the cell is read even when it is DBNull; the DBNull
            ' check only chooses -1 before the conversion to Integer.
            Dim record_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "record_no")), -1, gvLines.GetRowCellValue(rowHandle, "record_no"))

            ' A missing input_type becomes 0, which is none of the handled types 1, 2 or 7, so
            ' such a row produces no output.
            Dim input_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "input_type")), 0, gvLines.GetRowCellValue(rowHandle, "input_type"))

            Dim use_output_data_from_row As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "use_output_data_from_row")), False, gvLines.GetRowCellValue(rowHandle, "use_output_data_from_row"))

            Dim output_on_yes_output_folder As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_yes_output_folder")), "", gvLines.GetRowCellValue(rowHandle, "output_on_yes_output_folder"))
            Dim output_on_no_output_folder As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_no_output_folder")), "", gvLines.GetRowCellValue(rowHandle, "output_on_no_output_folder"))

            Dim output_on_no_email_address As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_no_email_address")), "", gvLines.GetRowCellValue(rowHandle, "output_on_no_email_address"))
            Dim output_on_yes_email_address As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_yes_email_address")), "", gvLines.GetRowCellValue(rowHandle, "output_on_yes_email_address"))

            Dim output_on_yes_email_header As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_yes_email_header")), "", gvLines.GetRowCellValue(rowHandle, "output_on_yes_email_header"))
            Dim output_on_no_email_header As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_no_email_header")), "", gvLines.GetRowCellValue(rowHandle, "output_on_no_email_header"))
            Dim output_on_no_email_text As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_no_email_text")), "", gvLines.GetRowCellValue(rowHandle, "output_on_no_email_text"))
            Dim output_on_yes_email_text As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_yes_email_text")), "", gvLines.GetRowCellValue(rowHandle, "output_on_yes_email_text"))
            Dim output_on_yes_operator_message As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_yes_operator_message")), "", gvLines.GetRowCellValue(rowHandle, "output_on_yes_operator_message"))
            Dim output_on_no_operator_message As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_no_operator_message")), "", gvLines.GetRowCellValue(rowHandle, "output_on_no_operator_message"))

            Dim output_on_no_finish_activity As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_no_finish_activity")), False, gvLines.GetRowCellValue(rowHandle, "output_on_no_finish_activity"))
            Dim output_on_yes_finish_activity As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_yes_finish_activity")), False, gvLines.GetRowCellValue(rowHandle, "output_on_yes_finish_activity"))
            ' A value of -1 means no action list is configured; the branches test for it before
            ' writing an action sequence.
            Dim output_on_yes_action_list As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_yes_action_list")), -1, gvLines.GetRowCellValue(rowHandle, "output_on_yes_action_list"))
            Dim output_on_no_action_list As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "output_on_no_action_list")), -1, gvLines.GetRowCellValue(rowHandle, "output_on_no_action_list"))


            ' A follow-up activity is created only when its id is not -1 and its quantity is above
            ' zero, so a null quantity (-1) or a quantity of 0 also skips it.
            Dim activity_to_create_yes As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "activity_to_create_yes")), -1, gvLines.GetRowCellValue(rowHandle, "activity_to_create_yes"))
            Dim qty_to_create_yes As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "qty_to_create_yes")), -1, gvLines.GetRowCellValue(rowHandle, "qty_to_create_yes"))

            Dim activity_to_create_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "activity_to_create_no")), -1, gvLines.GetRowCellValue(rowHandle, "activity_to_create_no"))
            Dim qty_to_create_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "qty_to_create_no")), -1, gvLines.GetRowCellValue(rowHandle, "qty_to_create_no"))

            ' A locked checklist row sets opnValueMode, and the guard below then skips every
            ' output.
            opnValueMode = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "checklist_row_locked")), False, gvLines.GetRowCellValue(rowHandle, "checklist_row_locked"))

            Dim machine_id As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "machine_id")), "", gvLines.GetRowCellValue(rowHandle, "machine_id"))
            Dim tool_id As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "tool_id")), "", gvLines.GetRowCellValue(rowHandle, "tool_id"))
            Dim part_no As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "part_no")), "", gvLines.GetRowCellValue(rowHandle, "part_no"))
            Dim part_type_id As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "part_type_id")), "", gvLines.GetRowCellValue(rowHandle, "part_type_id"))
            Dim card_no As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "card_no")), "", gvLines.GetRowCellValue(rowHandle, "card_no"))
            Dim p_order As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "p_order")), "", gvLines.GetRowCellValue(rowHandle, "p_order"))
            Dim ia_record_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "record_no")), -1, gvLines.GetRowCellValue(rowHandle, "record_no"))
            Dim record_link As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "record_link")), -1, gvLines.GetRowCellValue(rowHandle, "record_link"))
            ' A null create_date becomes Nothing, which for Date is the type's default value, so
            ' the equality test on the <%create_date%> line maps it to an empty string.
            Dim create_date As Date = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "create_date")), Nothing, gvLines.GetRowCellValue(rowHandle, "create_date"))

            ' Reset before any branch runs; only the yes or no branch can set it back to True.
            finish_activity = False

            ' Dictionary.Add throws on a duplicate key, so each tag name must stay unique; a throw
            ' here would end in the logged False return.
            Dim dicCurrent As New Dictionary(Of String, String)

            dicCurrent.Add("<%machine_id%>", machine_id)
            dicCurrent.Add("<%company_id%>", StrCompany_id)
            dicCurrent.Add("<%tool_id%>", tool_id)
            dicCurrent.Add("<%part_no%>", part_no)
            ' IIf yields an Object that is converted to the String value; for example record_no 42
            ' becomes "42", and -1 becomes "".
            dicCurrent.Add("<%row_record_no%>", IIf(record_no = -1, "", record_no))

            dicCurrent.Add("<%internal_activity_record_no%>", IIf(record_link = -1, "", record_link))

            ' The timestamp uses a 24-hour, sortable layout, for example 2 PM as 14:00:00, and is
            ' taken once, so every text filled in this call shows the same time.
            dicCurrent.Add("<%now%>", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            dicCurrent.Add("<%create_date%>", IIf(create_date = Nothing, "", create_date.ToString("yyyy-MM-dd HH:mm:ss")))


            ' The folder templates are filled from the tags added so far, so at this point they
            ' cannot use <%employee%>, which is added afterwards. The write calls below fill the
            ' raw folder template again using the complete dictionary.
            dicCurrent.Add("<%yes_output_folder%>", replaceTags(output_on_yes_output_folder, dicCurrent))
            dicCurrent.Add("<%no_output_folder%>", replaceTags(output_on_no_output_folder, dicCurrent))

            dicCurrent.Add("<%employee%>", strEmployee_number)

            ' The linked document is read from the row held in currentPDFSetting, not from the
            ' selected row. A missing setting, a DBNull value or any read error all give -1, which
            ' turns off the folder writes.
            Dim document_2_link As Integer
            Try
                If currentPDFSetting IsNot Nothing Then
                    document_2_link = IIf(IsDBNull(gvLines.GetRowCellValue(currentPDFSetting.row, "document_2_link")), -1, gvLines.GetRowCellValue(currentPDFSetting.row, "document_2_link"))
                Else
                    document_2_link = -1
                End If
            Catch ex As Exception
                document_2_link = -1
            End Try

            ' Both conditions must hold: the row is not locked and it is flagged to use its output
            ' data.
            If opnValueMode = False And use_output_data_from_row = True Then

                If input_type = 1 Or input_type = 2 Or input_type = 7 Then

                    ' For the handled input types, "1" selects the yes outputs and "0" the no
                    ' outputs; any other value, including an empty cell, falls through to the
                    ' final Return False.
                    Dim resulting_output_value_3 As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "entered_value")), "", gvLines.GetRowCellValue(rowHandle, "entered_value"))
                    'Footer
                    Dim footerIA As String = GetInternalActivityFooter(rowHandle)

                    If resulting_output_value_3 = "1" Then ' YES
                        'Write Output folder
                        If Not String.IsNullOrEmpty(output_on_yes_output_folder) Then
                            ' A file is written only when both a folder template and a linked
                            ' document exist.
                            If Not document_2_link = -1 Then
                                objws.fensavo_write_stored_file_to_disk(StrCompany_id, StrCompany_key, document_2_link, replaceTags(output_on_yes_output_folder, dicCurrent))

                            End If
                        End If

                        'Send email
                        If Not String.IsNullOrEmpty(output_on_yes_email_address) AndAlso Not String.IsNullOrEmpty(output_on_yes_email_header) AndAlso Not String.IsNullOrEmpty(output_on_yes_email_text) Then
                            ' A mail is queued only when the address, header and text are all
                            ' non-empty. The body is the filled text, two line breaks and then the
                            ' row-data footer.
                            objws.fensavo_create_system_message_16_1_1(StrCompany_id, StrCompany_key, "mail", "", output_on_yes_email_address, replaceTags(output_on_yes_email_header, dicCurrent),
                                                                        replaceTags(output_on_yes_email_text, dicCurrent) & vbNewLine & vbNewLine & footerIA)
                        End If

                        'Print operator message
                        If Not String.IsNullOrEmpty(output_on_yes_operator_message) Then
                            ' The filled message is shown to the operator on this form.
                            JalvonorBoxTouch(replaceTags(output_on_yes_operator_message, dicCurrent), Type.Information, "", -1, Me)
                        End If

                        If output_on_yes_action_list <> -1 Then
                            ' The configured action list is sent for the machine taken from this
                            ' row.
                            objws.fensavo_write_opc_action_sequence(StrCompany_id, StrCompany_key, machine_id, output_on_yes_action_list)
                        End If

                        ' This only ever raises the flag; the caller decides what finishing means.
                        If output_on_yes_finish_activity Then
                            finish_activity = True
                        End If

                        ' The follow-up activity is loaded by its id and started with the
                        ' configured quantity.
                        If activity_to_create_yes <> -1 AndAlso qty_to_create_yes > 0 Then
                            ' Only the first row of the first table is used as the template for
                            ' the new activity.
                            Dim ds_ia As DataSet = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, activity_to_create_yes)
                            If ds_is_valid(ds_ia) Then
                                Dim iaa As New Internal_activity(ds_ia.Tables(0).Rows(0))

                                Dim dt As Date = Now
                                ' The template's schedule is cleared, and machine, part, tool and
                                ' part type are replaced with the values of the current row, so
                                ' the new activity belongs to the same context.
                                iaa.Schedule = Nothing
                                iaa.Machine_Id = machine_id
                                iaa.Part_no = part_no
                                iaa.Tool_id = tool_id
                                iaa.Part_type_id = part_type_id
                                ' A result of zero or below counts as a failure. The mail, file
                                ' write and action sequence already issued above stay in effect
                                ' when this branch then returns False.
                                Dim result = iaa.start_activity(strEmployee_number, True, dt, qty_to_create_yes)
                                If result <= 0 Then
                                    MsgBox("Unable to start a new activity.")
                                    Return False
                                Else

                                    ' Card number and production order are copied to the started
                                    ' activity only when both are non-empty.
                                    If Not String.IsNullOrEmpty(card_no) AndAlso Not String.IsNullOrEmpty(p_order) AndAlso result <> -1 Then
                                        objws.fensavo_updated_started_internal_activity_card_no_and_p_order(StrCompany_id, StrCompany_key, result, p_order, card_no)
                                    End If
                                End If
                            Else
                                MsgBox("Unable to find the new activity.")
                                Return False
                            End If

                        End If

                        ' Reached after every configured yes output has been issued; outputs whose
                        ' settings are empty are skipped without affecting the result.
                        Return True

                    ElseIf resulting_output_value_3 = "0" Then 'NO

                        'Write Output folder
                        If Not String.IsNullOrEmpty(output_on_no_output_folder) Then
                            ' The no branch mirrors the yes branch step for step, using the
                            ' no-side settings and the same dictionary and footer.
                            If Not document_2_link = -1 Then
                                objws.fensavo_write_stored_file_to_disk(StrCompany_id, StrCompany_key, document_2_link, replaceTags(output_on_no_output_folder, dicCurrent))

                            End If
                        End If

                        'Send email
                        If Not String.IsNullOrEmpty(output_on_no_email_address) AndAlso Not String.IsNullOrEmpty(output_on_no_email_header) AndAlso Not String.IsNullOrEmpty(output_on_no_email_text) Then
                            objws.fensavo_create_system_message_16_1_1(StrCompany_id, StrCompany_key, "mail", "", output_on_no_email_address, replaceTags(output_on_no_email_header, dicCurrent), replaceTags(output_on_no_email_text, dicCurrent) & vbNewLine & vbNewLine & footerIA)
                        End If

                        'Print operator message
                        If Not String.IsNullOrEmpty(output_on_no_operator_message) Then
                            JalvonorBoxTouch(replaceTags(output_on_no_operator_message, dicCurrent), Type.Information, "", -1, Me)
                        End If

                        If output_on_no_action_list <> -1 Then
                            objws.fensavo_write_opc_action_sequence(StrCompany_id, StrCompany_key, machine_id, output_on_no_action_list)
                        End If

                        If output_on_no_finish_activity Then
                            finish_activity = True
                        End If

                        ' Same creation rule as the yes side: a valid activity id and a quantity
                        ' above zero.
                        If activity_to_create_no <> -1 AndAlso qty_to_create_no > 0 Then
                            Dim ds_ia As DataSet = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, activity_to_create_no)
                            If ds_is_valid(ds_ia) Then
                                Dim iaa As New Internal_activity(ds_ia.Tables(0).Rows(0))

                                Dim dt As Date = Now
                                iaa.Schedule = Nothing
                                iaa.Machine_Id = machine_id
                                iaa.Part_no = part_no
                                iaa.Tool_id = tool_id
                                iaa.Part_type_id = part_type_id
                                Dim result = iaa.start_activity(strEmployee_number, True, dt, qty_to_create_no)
                                If result <= 0 Then
                                    MsgBox("Unable to start a new activity.")
                                    Return False
                                Else
                                    If Not String.IsNullOrEmpty(card_no) AndAlso Not String.IsNullOrEmpty(p_order) AndAlso result <> -1 Then
                                        objws.fensavo_updated_started_internal_activity_card_no_and_p_order(StrCompany_id, StrCompany_key, result, p_order, card_no)
                                    End If
                                End If
                            Else
                                MsgBox("Unable to find the new activity.")
                                Return False
                            End If
                        End If

                        ' Reached after every configured no output has been issued.
                        Return True

                    End If
                End If
            End If
        Catch ex As Exception
            ' The exception is only logged, and control falls through to the final Return False.
            logg("Exception in frmInternal_activities_new - output_data_from_row, message: " & ex.Message)
        End Try

        ' Reached for locked or unflagged rows, for unhandled input types, for entered values
        ' other than "1" or "0", and after a logged exception.
        Return False

    End Function

    ''' <summary>
    ''' Builds a plain-text block for the mail body: a dashed title line, then for each field a
    ''' translated label line followed by that field's value on the next line. The fields are
    ''' description, question, entered value, work order, part, tool and machine. On an exception
    ''' the text built so far is returned.
    ''' </summary>
    Private Function GetInternalActivityFooter(ByRef rowHandle As Integer) As String

        Dim str As New System.Text.StringBuilder
        Try

            ' Produces a title such as "---------- label ----------", with the label text taken
            ' from the translation lookup.
            str.Append("---------- " & tlFensavo.Tl(440) & " ----------" & vbNewLine) ' Row Data
            str.Append(tlFensavo.Tl(28) & ": " & vbNewLine) 'description
            str.Append(TryGetFromRow(rowHandle, "description") & vbNewLine)
            str.Append(tlFensavo.Tl(2277) & ": " & vbNewLine) 'question
            str.Append(TryGetFromRow(rowHandle, "question") & vbNewLine)
            str.Append(tlFensavo.Tl(1090) & ": " & vbNewLine) 'Entered_value
            Try
                ' TryGetFromRow returns "" when the read fails, and converting "" to Integer
                ' throws; the inner Catch then appends the raw entered value instead.
                Dim inputType As Integer = TryGetFromRow(rowHandle, "input_type")
                Dim value As String = TryGetFromRow(rowHandle, "entered_value")
                ' Only types 1 and 2 are translated, so for input_type 1 an entered value of "1"
                ' is shown as the translated yes text. Type 7, which the output branches also
                ' handle, keeps its raw "1" or "0".
                If inputType = 1 Or inputType = 2 Then
                    If value = "1" Then
                        value = tlFensavo.Tl(2996) 'yes
                    End If

                    If value = "0" Then
                        value = tlFensavo.Tl(2997) 'no
                    End If
                End If
                str.Append(value & vbNewLine)
            Catch ex As Exception
                str.Append(TryGetFromRow(rowHandle, "entered_value") & vbNewLine)
            End Try
            str.Append(tlFensavo.Tl(67) & ": " & vbNewLine) 'work_order_no
            str.Append(TryGetFromRow(rowHandle, "work_order_no") & vbNewLine)
            str.Append(tlFensavo.Tl(1594) & ": " & vbNewLine) 'part_no
            str.Append(TryGetFromRow(rowHandle, "part_no") & vbNewLine)
            str.Append(tlFensavo.Tl(704) & ": " & vbNewLine) 'tool_id
            str.Append(TryGetFromRow(rowHandle, "tool_id") & vbNewLine)
            str.Append(tlFensavo.Tl(1) & ": " & vbNewLine) 'machine
            str.Append(TryGetFromRow(rowHandle, "machine_id") & vbNewLine)


        Catch ex As Exception
            ' On an error the exception is logged and the loop of fields stops, so the footer may
            ' hold only some of the fields.
            logg("Exception in frmInternal_activities_new - output_data_from_row, message: " & ex.Message)
        End Try

        Return str.ToString()

    End Function

    ''' <summary>
    ''' Returns the cell text, or "" when the read or ToString throws, for example when no cell
    ''' value is returned. With no declared return type, the result is an Object that holds a
    ''' String.
    ''' </summary>
    Private Function TryGetFromRow(ByRef rowHandle As Integer, column As String)
        Try
            Return gvLines.GetRowCellValue(rowHandle, column).ToString()
        Catch ex As Exception
            Return ""
        End Try

    End Function
#End Region

End Class
