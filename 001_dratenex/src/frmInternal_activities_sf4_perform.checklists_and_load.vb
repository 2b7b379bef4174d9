Imports DevExpress.Data.ExpressionEditor
Imports DevExpress.Internal
Imports System.Runtime.InteropServices
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.XtraEditors.MaskedTextBoxController
Imports nsIso_standard

Partial Public Class frmInternal_activities_sf4_perform
    Inherits System.Windows.Forms.Form

    'button add test

    ''' <summary>
    ''' contains checklist that does not have a cell and need to be updated differently
    ''' </summary>

#Region "save-functions"


    Private Sub save_test_date()

        Try

            Dim scell As DevExpress.Spreadsheet.Cell
            Dim ws As Worksheet = Me.scSpread_sheet.ActiveWorksheet

            'get test_date from worksheet
            scell = get_cell_by_name("test_date", ws.Workbook)
            If scell IsNot Nothing Then
                ' The same date is sent to every test in dictColumn_map, because the sheet cannot
                ' tell which test the single test_date cell belongs to. An empty date cell sends
                ' nothing.
                For Each testmapping As KeyValuePair(Of Integer, Integer) In dictColumn_map
                    If Not String.IsNullOrEmpty(scell.DisplayText) Then
                        'save test date
                        'to all tests

                        objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, testmapping.Key,
                            scell.DisplayText, 1, "test_date", strEmployee)

                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - save_checklists, message: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' save/update data from checklist to cells in the spreadsheet
    ''' data is gathered by checklist-name from record_no in checklist-table
    ''' data is saved to cell-reference named like the checklist
    ''' </summary>
    Private Function save_checklists() As Boolean

        Try
            Dim ws As Worksheet = Me.scSpread_sheet.ActiveWorksheet
            Dim blnAll_saved As Boolean = True
            For Each def_name As DevExpress.Spreadsheet.DefinedName In ws.Workbook.DefinedNames
                'check if cell contains checklist-value and update if it is differnt
                If dictCell_map.ContainsKey(def_name.Name) AndAlso synchronize_cell_to_checklist(def_name.Name) Then
                    '        'dictCell_map kommer in från huvudformuläret och beskriver vilka checklistor som är flyttade till spreadssheeten - nycklen är namnet på defined_name i spreadsheet - namn måste på checklist-namn
                    Dim record_no As Integer = CInt(dictCell_map(def_name.Name))
                    ' Only the first cell of the named range is read, even when the name covers
                    ' more cells.
                    Dim strEntered_value As String = CStr(CType(def_name.Range(0), CellRange).Value.ToString)
                    Dim intStatus As Integer
                    ' A blank cell is saved with status 0 and a filled cell with status 1, so
                    ' clearing a cell also resets its status.
                    If Not String.IsNullOrEmpty(strEntered_value) Then intStatus = 1 Else intStatus = 0

                    Dim obj_send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_checklist)
                    Dim obj_return As New FensavoReturnData
                    obj_send.AddValue("record_no", record_no)
                    obj_send.AddValue("entered_value", strEntered_value)
                    obj_send.AddValue("who", strEmployee)
                    ' Local time in a sortable 24-hour format. The same moment is not shared
                    ' across names, because each one reads the clock on its own.
                    obj_send.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                    obj_send.AddValue("status", intStatus)
                    obj_return = obj_send.Execute

                    ' A failed call is logged. The loop goes on with the next name, and the
                    ' function returns False at the end.
                    If obj_return.call_code <> 0 Then
                        logg("frmInternal_activities_sf4_perform.save_checklists : Error(s) occurred trying to call fensavo_update_internal_activity_action_list_checklist, message : " & obj_return.call_message)
                        blnAll_saved = False
                    End If

                End If
            Next


            'save checklist-items that should be saved but are not connected to a cell (could be checklists containing tables) 
            For Each item As ChecklistMapItem In lstChecklistMapItem
                objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, item.Record_no,
                    item.Entered_Value, 1, item.Question_note, strEmployee)
            Next

            Return blnAll_saved

        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - save_checklists, message: " & ex.Message)

        End Try

        ' This is reached after an exception. Anything saved before the failure stays saved.
        Return False

    End Function

    Private Function load_checklist_to_cell(ByVal strChecklist_name As String) As Boolean


        ' These three checklists are never loaded into cells. Any other name returns True.
        Select Case strChecklist_name
            Case "fgrad1"
                Return False
            Case "fgrad2"
                Return False
            Case "fgradavg"
                Return False
        End Select

        Return True

    End Function

    ''' <summary>
    ''' decides if a defined name should be synchronized to a checklist
    ''' it is only needed to collect some predefined cells here
    ''' just collects the expceptions - rest iof cells are synchronized
    ''' </summary>
    ''' <param name="strCell_name"></param>
    ''' <returns></returns>
    Private Function synchronize_cell_to_checklist(ByVal strCell_name As String) As Boolean

        ' test_date is left out here because save_test_date writes it to all tests. Any other
        ' defined name found in dictCell_map is sent as a checklist value.
        Select Case strCell_name
            Case "test_date"
                Return False
                'Krävs då test_date uppdateraras för alla extruderrecord när spara klickas
                'Det är omöjligt att i spreadsheeten tala om för vilken extruder test_date ska uppdateras
            Case Else

        End Select


        Return True

    End Function

#End Region
    Private Sub btnAdd_test_Click(sender As Object, e As EventArgs) Handles btnAdd_test.Click

        Try

            Dim frm_add_test As New frmAdd_new_sf0_test(intMother_record_no)
            frm_add_test.ShowDialog(Me)

            'start to load data if already open test was added
            If frm_add_test.StartedRecordNo <> -1 Then shown_loading()


        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - btnAdd_test_Click, message: " & ex.Message)
        End Try


    End Sub


    Private Sub frmInternal_activities_sf4_perform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Function get_comment_data(ByVal record_no As Integer) As String

        Dim speed As String = "-"
        Dim zon_a As String = "-"
        Dim zon_b As String = "-"
        Dim zon_c As String = "-"
        Dim zon_d As String = "-"


        Dim strComment As String = ""

        Try
            Dim ds As DataSet = objws.fensavo_get_internal_activity_performed_checklist(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(ds) Then
                For Each dr_data As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(dr_data("question_note")) Then

                        Select Case dr_data("question_note")
                            Case "speed"
                                speed = IIf(IsDBNull(dr_data("entered_value")), "-", dr_data("entered_value"))
                                Try
                                    ' n1 rounds to one decimal and n0 to a whole number, both with
                                    ' the current culture's group separator. A value that does not
                                    ' convert becomes "-".
                                    speed = StringToDouble(speed).ToString("n1")
                                Catch ex As Exception
                                    speed = "-"
                                End Try
                            Case "zon_a"
                                zon_a = IIf(IsDBNull(dr_data("entered_value")), "-", dr_data("entered_value"))
                                Try
                                    zon_a = StringToDouble(zon_a).ToString("n0")
                                Catch ex As Exception
                                    zon_a = "-"
                                End Try
                            Case "zon_b"
                                zon_b = IIf(IsDBNull(dr_data("entered_value")), "-", dr_data("entered_value"))
                                Try
                                    zon_b = StringToDouble(zon_b).ToString("n0")
                                Catch ex As Exception
                                    zon_b = "-"
                                End Try
                            Case "zon_c"
                                zon_c = IIf(IsDBNull(dr_data("entered_value")), "-", dr_data("entered_value"))
                                Try
                                    zon_c = StringToDouble(zon_c).ToString("n0")
                                Catch ex As Exception
                                    zon_c = "-"
                                End Try
                            Case "zon_d"
                                zon_d = IIf(IsDBNull(dr_data("entered_value")), "-", dr_data("entered_value"))
                                Try
                                    zon_d = StringToDouble(zon_d).ToString("n0")
                                Catch ex As Exception
                                    zon_d = "-"
                                End Try
                        End Select
                    End If
                Next dr_data
                ' A reading with no matching row keeps its "-" default. For example, a speed of
                ' 12.34 with only zon_a at 215.6 gives "12.3/216/-/-/-".
                strComment = speed & "/" & zon_a & "/" & zon_b & "/" & zon_c & "/" & zon_d
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - get_comment_data, message: " & ex.Message)
            Return ""
        End Try

        Return strComment
    End Function

    Private Function get_customer(ByVal part_no As String) As String
        Try
            ' An empty or Nothing part number returns "" without a server call.
            If Not String.IsNullOrEmpty(part_no) Then

                ' Only names that were found are cached. An unknown part, or one with no name, is
                ' asked from the server again on every call and gives "".
                If dictCustomer_parts.ContainsKey(part_no) Then
                    Return dictCustomer_parts(part_no)
                Else
                    'get from erp
                    Dim ds As DataSet = objws.fensavo_get_erp_customer_parts(StrCompany_id, StrCompany_key, part_no)
                    If ds_is_valid(ds) Then
                        ' Only the first returned row is used when a part number matches several
                        ' customers.
                        If Not IsDBNull(ds.Tables(0).Rows(0)("k_namn")) Then
                            dictCustomer_parts.Add(part_no, CStr(ds.Tables(0).Rows(0)("k_namn")))
                            Return CStr(ds.Tables(0).Rows(0)("k_namn"))
                        End If
                    End If


                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - get_comment_data, message: " & ex.Message)
        End Try

        Return ""

    End Function


End Class
