' Lets the user pick a logged internal activity by date range and type, then creates a new test
' activity linked to that activity and to a mother record. When the form is first shown, it reads
' the standard type code and the template child record number from multitable settings. It then
' fills the type combo box, sets a one-day window ending now and loads matching activities into
' the grid. Search reloads the grid with the current filters. Add copies the template activity,
' links it, starts it through the web service, then writes the source row's timestamp and work
' order details onto the started record. Each handler catches and logs its own exceptions instead
' of passing them to the caller.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' Callers construct the form with the mother record number, show it and read StartedRecordNo after
''' it closes; that field stays -1 unless Add completes both of its updates.
''' </summary>
Public Class frmAdd_new_sf0_test
    ''' <summary>
    ''' Read from multitable on load; when it is empty, load_types selects the first type instead.
    ''' </summary>
    Private strStandard_type_code As String
    ''' <summary>
    ''' The mother number comes from the constructor and becomes the new test's batch link; the
    ''' child number names the template activity that Add copies, and it is -1 when it could not be
    ''' read.
    ''' </summary>
    Private intMother_record_no, intChild_record_no As Integer
    Private WithEvents lhAvailable_layout_handler, lhSelected_layout_handler As Layout_Handler
    ''' <summary>
    ''' Built and loaded in shown_loading; translate_tables depends on it, so grid captions can only
    ''' be translated after the form has been shown.
    ''' </summary>
    Private ttTranslate As Translate_Tables

    ''' <summary>
    ''' Will be returned the record_no for the newly created tests child number.
    ''' </summary>
    ''' <remarks></remarks>
    Public StartedRecordNo As Integer = -1

    ''' <summary>
    ''' Translation happens here, before Shown, so captions are in place when the form first paints;
    ''' data loading waits for the Shown event.
    ''' </summary>
    Public Sub New(intMother_record_no As Integer)
        Me.InitializeComponent()

        Me.intMother_record_no = intMother_record_no
        translate_form()
    End Sub

    ''' <summary>
    ''' Translated the form.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub translate_form()
        Text = tlFensavo.Tl(3554) ' "Add test"

        gbxSearch.Text = tlFensavo.Tl(415) ' "Search"
        lblDate_from.Text = tlFensavo.Tl(50) ' "Start date:"
        lblDate_to.Text = tlFensavo.Tl(52) ' "End date:"
        lblType.Text = tlFensavo.Tl(361) ' "Type"
        btnSearch.Text = tlFensavo.Tl(415) ' "Search"

        gbxSelection.Text = tlFensavo.Tl(480) ' "Selection"

        ' These two captions are fixed Swedish text rather than lookups through Tl.
        btnClose.Text = "Stäng"
        btnAdd.Text = "Lägg till"
    End Sub

    ''' <summary>
    ''' Close the form.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starting point
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmAdd_new_sf0_test_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        shown_loading()
    End Sub

    ''' <summary>
    ''' Also starting point, but here the data is fetched that the form needs.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shown_loading()
        Dim strStandard_type_code, strChild_activity_record_no As String
        Dim intChild_record_no As Integer

        ' Order matters: the standard type code must be read before load_types uses it to choose
        ' the default selection, and the types and dates must be set before load_activities reads
        ' them as filters.
        Try
            'Load the translation of the table columns
            ttTranslate = New Translate_Tables
            ttTranslate.load_translation()

            'Fetch the standard_type to get
            get_standard_type()

            'Fetch the child activity record no from multitable.
            get_children_activity_record_no()

            'Fill the combo box with the types of activities from the selected standard activity.
            load_types()

            'Set end date to now
            deDate_to.DateTime = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0)

            'Set start date to one day before now
            deDate_from.DateTime = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0).AddDays(-1)

            btnSearch.Focus()
            load_activities()

        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - shown_loading, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub get_children_activity_record_no()
        Try
            ' CInt throws when the stored value is not numeric; the catch then sets -1, and Add's
            ' template lookup uses that -1.
            intChild_record_no = CInt(get_multitable_value("internal_activity_sf0", "sf0_child_record_no"))
        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - get_children_activity_record_no, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            intChild_record_no = -1
        End Try
    End Sub

    Private Sub get_standard_type()
        Try
            ' On failure the field keeps its previous value, and load_types falls back to the
            ' first item when that value is empty.
            strStandard_type_code = get_multitable_value("internal_activity_sf0", "sf0_standard_type_code")
        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - get_standard_type, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Wraps one type row for the combo box: ToString supplies the displayed text, while Code is
    ''' what load_activities sends as the filter.
    ''' </summary>
    Private Class Internal_Activity_Type
        Public Code, Description As String
        Public Sub New(Code As String, Description As String)
            Me.Code = Code
            Me.Description = Description
        End Sub
        ''' <summary>
        ''' This function will make the control show the description in the dropdown menu, however the code will be returned for all other fecthing of data on this object.
        ''' </summary>
        ''' <returns></returns>
        Public Overrides Function ToString() As String
            Return Description
        End Function
        ''' <summary>
        ''' Compares by Code only: another item matches on equal Code, and any other object matches
        ''' when its ToString equals Code, so a plain code string counts as equal to the item
        ''' carrying it.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is Internal_Activity_Type Then
                Return String.Equals(DirectCast(obj, Internal_Activity_Type).Code, Code)
            Else
                Return obj.ToString.Equals(Code)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Load the internal activity types.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub load_types()
        Dim dsInternal_types As DataSet
        Dim ci As ComboBoxItemCollection

        Try
            ' Cleared first so that repeated calls do not duplicate the items.
            cbxTypes.Properties.Items.Clear()

            dsInternal_types = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsInternal_types) Then
                ci = cbxTypes.Properties.Items
                ' BeginUpdate and EndUpdate batch the additions; the Finally ensures EndUpdate
                ' runs even if a row fails partway through.
                ci.BeginUpdate()
                Try
                    For Each drType As DataRow In dsInternal_types.Tables(0).Rows
                        Dim strCode, strDescription As String
                        ' A DBNull code or description becomes an empty string, so every item has
                        ' non-null text.
                        strCode = IIf(IsDBNull(drType.Item("code")), "", drType.Item("code"))
                        strDescription = IIf(IsDBNull(drType.Item("description")), "", drType.Item("description"))
                        ci.Add(New Internal_Activity_Type(strCode, strDescription))
                    Next
                Finally
                    ci.EndUpdate()
                End Try


                ' With no items, nothing is selected, and load_activities then falls back to type
                ' -1.
                If cbxTypes.Properties.Items.Count > 0 Then
                    If String.IsNullOrEmpty(strStandard_type_code) Then
                        cbxTypes.SelectedIndex = 0
                    Else
                        ' Assigns the bare code string; the selection relies on
                        ' Internal_Activity_Type.Equals treating that string as equal to the item
                        ' with the same Code.
                        cbxTypes.SelectedItem = strStandard_type_code
                    End If
                End If


            End If
        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - load_types, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Load activities.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub load_activities()
        Dim dtStart_date, dtStop_date As DateTime
        Dim strType_Code As String
        Dim dsInternal_activities As DataSet

        Try
            'Rensa fälten.
            gcAvailable.DataSource = Nothing

            dtStart_date = deDate_from.DateTime
            dtStop_date = deDate_to.DateTime
            Try
                ' With nothing selected the cast yields Nothing and reading Code throws, so the
                ' catch substitutes -1, which is converted to the string "-1".
                strType_Code = CType(cbxTypes.SelectedItem, Internal_Activity_Type).Code
            Catch ex As Exception
                strType_Code = -1
            End Try
            ' Both dates are sent as text in yyyy-MM-dd HH:mm:ss form.
            dsInternal_activities = objws.fensavo_get_internal_activity_sf0_16_1_10(StrCompany_id, StrCompany_key, dtStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dtStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strType_Code, "")
            If ds_is_valid(dsInternal_activities) Then
                gcAvailable.DataSource = dsInternal_activities.Tables(0)
                ' Column visibility is applied only after a valid result has been bound.
                set_standard_columns_available()
            End If
            translate_tables()
        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - load_activities, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets each grid column's caption from its field name through the loaded translation table;
    ''' the loop variable reuses the grid control's name but here stands for a column.
    ''' </summary>
    Private Sub translate_tables()
        Try
            For Each gcAvailable As GridColumn In gvAvailable.Columns
                gcAvailable.Caption = ttTranslate.translate(gcAvailable.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - translate_tables, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            load_activities()
        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - btnSearch_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub set_standard_columns_available()
        Try
            For Each gcAvailable As GridColumn In gvAvailable.Columns
                ' Only timestamp, machine_id and description stay visible, with timestamp sorted
                ' ascending by value and shown to the minute; the other fields remain in the data
                ' source for Add to read.
                If gcAvailable.FieldName = "timestamp" Then
                    gcAvailable.Visible = True
                    gcAvailable.SortIndex = 1
                    gcAvailable.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
                    gcAvailable.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    gcAvailable.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    gcAvailable.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
                ElseIf gcAvailable.FieldName = "machine_id" Then
                    gcAvailable.Visible = True
                ElseIf gcAvailable.FieldName = "description" Then
                    gcAvailable.Visible = True
                Else
                    gcAvailable.Visible = False
                End If

            Next
        Catch ex As Exception
            logg("Exception in frmAdd_new_sf0_test - set_standard_columns_available, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Create a new child and move it to the production state.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim drSource As DataRow
        Dim taNew_internal_test As Internal_activity
        Dim strNew_record_no, strNew_activity_record_no, strPart_no, strPart_type, strTimestamp As String
        Dim intCard_no, intP_order, intNew_record_no As Integer
        Dim dsChild_data As DataSet

        Try
            ' Only the first selected row is used, even when several rows are selected.
            If gvAvailable.SelectedRowsCount > 0 Then
                'Fetch the activity data.
                drSource = CType(gvAvailable.GetRow(gvAvailable.GetSelectedRows(0)), DataRowView).Row

                ' The template activity is fetched on each click by the child record number read
                ' at load time, and its first row seeds the new test.
                dsChild_data = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, Me.intChild_record_no)
                If ds_is_valid(dsChild_data) Then
                    taNew_internal_test = New Internal_activity(dsChild_data.Tables(0).Rows(0))
                    ' The new test is linked to the mother record as its batch and to the chosen
                    ' source activity through that row's record_no.
                    taNew_internal_test.Batch_record_link = Me.intMother_record_no
                    taNew_internal_test.Other_record_link = drSource.Item("record_no")
                    ' A missing machine id is stored as ALL.
                    taNew_internal_test.Machine_Id = IIf(IsDBNull(drSource.Item("machine_id")), "ALL", drSource.Item("machine_id"))
                    ' The started test's record number is kept apart from the template's, and
                    ' the updates below target it.
                    intNew_record_no = taNew_internal_test.start_activity(usFensavo.Username, True, DateTime.MinValue, 1)

                    ' Missing part fields fall back to empty text, and missing card or order
                    ' numbers fall back to -1.
                    strPart_no = IIf(IsDBNull(drSource.Item("part_no")), "", drSource.Item("part_no"))
                    strPart_type = IIf(IsDBNull(drSource.Item("part_type_id")), "", drSource.Item("part_type_id"))
                    intCard_no = IIf(IsDBNull(drSource.Item("card_no")), -1, drSource.Item("card_no"))
                    intP_order = IIf(IsDBNull(drSource.Item("p_order")), -1, drSource.Item("p_order"))
                    strTimestamp = drSource.Item("timestamp")
                    ' The source row's timestamp is written into the new test's checklist entry
                    ' named timestamp; if that fails, the form stays open with StartedRecordNo at
                    ' -1.
                    If Not objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, intNew_record_no, strTimestamp, 1, "timestamp", "") Then
                        MsgBox("Misslyckades med att skapa testet. Aktiviteten saknar en checklista med timestamp.", vbInformation, "Skapa test")
                        Me.StartedRecordNo = -1
                        Exit Sub
                    End If

                    'Add production details.
                    If Not objws.fensavo_update_internal_activity_work_order_info(StrCompany_id, StrCompany_key, intNew_record_no, strPart_no, strPart_type, intCard_no, intP_order) Then
                        MsgBox("Misslyckades med att skapa testet. Misslyckades med att uppdatera produktionsinställningar på testet.", vbInformation, "Skapa test")
                        Me.StartedRecordNo = -1
                        Exit Sub
                    End If

                    ' Set before Close so that the caller sees the number once the form has
                    ' closed.
                    StartedRecordNo = intNew_record_no
                    Me.Close()
                Else
                    MsgBox("Hittade ej aktiviteten som är vald som test aktivitet.", MsgBoxStyle.Exclamation, "Skapa test")
                    Exit Sub
                End If

            Else
                MsgBox("Var god välj en rad.", MsgBoxStyle.Information, "Nytt test")
                Exit Sub
            End If

        Catch ex As Exception
            ' Exceptions are only logged, without any message to the user, and the form stays
            ' open.
            logg("Exception frmAdd_new_sf0_test - btnAdd_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
