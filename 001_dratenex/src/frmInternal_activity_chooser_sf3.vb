' Lets the user pick an existing internal activity row and start a new internal activity from it
' through the mother Internal_activity passed to the constructor. On Shown the default type code
' is read first, then the type list is filled, the date range is set to the last 24 hours and the
' grid is loaded; Search reloads the grid with the current filters. Create temporarily points the
' mother's Machine_Id at the chosen row and starts an activity. It then writes the row's timestamp
' and work order info onto the new record. If either write fails, the record is deleted and the
' machine id is restored. After a successful create, StartedRecordNo holds the new record number
' for the caller to read once the form closes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.DXperience.Demos
Imports DorvaRio
Imports DevExpress.Utils
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraPrinting
Imports System
Imports System.IO

Public Class frmInternal_activity_chooser_sf3

    ''' <summary>
    ''' Combo box item pairing a type code with the description shown in the list.
    ''' </summary>
    Private Class Internal_Activity_Type

        Public Code As String
        Public Description As String

        Public Sub New(ByVal Code As String, ByVal Description As String)

            Me.Code = Code
            Me.Description = Description

        End Sub

        Public Overrides Function ToString() As String

            Return Description

        End Function

        ''' <summary>
        ''' A different item matches on Code, and any other object matches when its ToString equals
        ''' Code, so a plain code string can be compared with an item.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean

            If obj Is Nothing Then

                Return False

            ElseIf TypeOf obj Is Internal_Activity_Type Then

                Return String.Equals(DirectCast(obj, Internal_Activity_Type).Code, Me.Code)

            Else

                Return obj.ToString.Equals(Me.Code)

            End If

        End Function

    End Class

    ''' <summary>
    ''' Default type code read from the multitable setting, used by load_types to preselect an
    ''' entry; empty means the first entry is selected.
    ''' </summary>
    Private strStandard_type_code As String

    ''' <summary>
    ''' Activity that new records are started from; its Machine_Id filters the search and is
    ''' temporarily replaced during Create.
    ''' </summary>
    Private iaMother As Internal_activity

    'Layouts
    Private WithEvents lhAvailable_layout_handler As Layout_Handler

    ''' <summary>
    ''' Maps grid field names to column captions; filled in the Load handler and used by
    ''' translate_tables.
    ''' </summary>
    Private ttTranslate As Translate_Tables

    ''' <summary>
    ''' Stays -1 unless Create succeeds, in which case it holds the record number of the started
    ''' activity.
    ''' </summary>
    Public StartedRecordNo As Integer = -1

    Public Sub New(iaMother As Internal_activity)

        InitializeComponent()

        'set master
        Me.iaMother = iaMother

        'Translate
        translate_form()

    End Sub

    Private Sub translate_form()

        Me.Text = tlFensavo.Tl(3554)
        Me.gbxSearch.text = tlFensavo.Tl(415)
        Me.lblDate_from.text = tlFensavo.Tl(50)
        Me.lblDate_to.text = tlFensavo.Tl(52)
        Me.lblType.text = tlFensavo.Tl(361)
        Me.btnSearch.text = tlFensavo.Tl(415)
        Me.gbxSelection.text = tlFensavo.Tl(480)
        Me.btnCancel.text = tlFensavo.Tl(484)
        Me.btnCreate.text = tlFensavo.Tl(4895)

    End Sub

    ''' <summary>
    ''' The layout handler is only created when a user with a non-empty username exists; without it,
    ''' restore_available_xml_settings falls back to the standard columns unless the overview file
    ''' already exists.
    ''' </summary>
    Private Sub frmInternal_activity_chooser_sf3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'center form
        CenterForm(Me, Me.Owner)

        'instantiate a new Translate_Table
        ttTranslate = New Translate_Tables

        'load translation
        ttTranslate.load_translation()

        'set xml filename
        If usFensavo IsNot Nothing Then
            If Not String.IsNullOrEmpty(usFensavo.Username) Then
                'init Layout
                lhAvailable_layout_handler = New Layout_Handler(gcAvailable)
                lhAvailable_layout_handler.Owner = usFensavo.Username
                lhAvailable_layout_handler.function_name = "internal_activity_sf3_available"
                lhAvailable_layout_handler.custom_overview_menu_name = "table_available"
            End If
        End If

    End Sub

    Private Sub get_standard_type()

        Try

            ' Failures are only logged, leaving the code empty so load_types selects the first
            ' type.
            strStandard_type_code = get_multitable_value("internal_activity_sf3", "sf3_standard_type_code")

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - get_standard_type, message: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Must run after get_standard_type, because the default selection depends on
    ''' strStandard_type_code.
    ''' </summary>
    Private Sub load_types()

        Try

            'clear list
            cbxTypes.Properties.Items.Clear()

            'We fill the types here
            Dim ds As DataSet = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then

                With cbxTypes.Properties.Items

                    .BeginUpdate()

                    For Each dsRow As DataRow In ds.Tables(0).Rows

                        ' NULL code or description becomes an empty string, so every row still
                        ' yields an item.
                        Dim strCode As String = IIf(IsDBNull(dsRow.Item("code")), "", dsRow.Item("code"))

                        Dim strDescription As String = IIf(IsDBNull(dsRow.Item("description")), "", dsRow.Item("description"))

                        .Add(New Internal_Activity_Type(strCode, strDescription))

                    Next

                    .EndUpdate()

                    If cbxTypes.Properties.Items.Count > 0 Then

                        If String.IsNullOrEmpty(strStandard_type_code) Then

                            cbxTypes.SelectedIndex = 0

                        Else

                            ' Setting the item by its code string relies on
                            ' Internal_Activity_Type.Equals matching a string against Code.
                            cbxTypes.SelectedItem = strStandard_type_code

                        End If

                    End If

                End With


            End If

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - load_types, message: " & ex.Message)

        End Try

    End Sub

    Private Sub load_activities()

        Try
            'set to null
            gcAvailable.DataSource = Nothing

            'get dateTime

            Dim dtFrom As Date = deDate_from.DateTime

            Dim dtTo As Date = deDate_to.DateTime

            'get type
            Dim strType As String

            ' When nothing usable is selected, the cast fails and the string "-1" is sent as the
            ' type.
            Try
                strType = DirectCast(cbxTypes.SelectedItem, Internal_Activity_Type).Code
            Catch ex As Exception
                strType = -1
            End Try


            ' Both dates are sent as text such as "2024-03-05 14:37:00", and the search is limited
            ' to the mother's current machine.
            Dim ds As DataSet = objws.fensavo_get_internal_activity_sf0_16_1_10(StrCompany_id, StrCompany_key, dtFrom.ToString("yyyy-MM-dd HH:mm:ss"), dtTo.ToString("yyyy-MM-dd HH:mm:ss"), strType, iaMother.Machine_Id)

            If ds_is_valid(ds) Then

                gcAvailable.DataSource = ds.Tables(0)

                'make a copy and delete all rows
                ds.Tables(0).Copy().Rows.Clear()

            End If

            ' The layout is restored before captions are translated, so the captions set by
            ' translate_tables are the ones shown.
            restore_available_xml_settings()

            translate_tables()

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - load_activities, message: " & ex.Message)

        End Try

    End Sub

    Public Sub restore_available_xml_settings()
        Try

            'delete gvAvailable setting file
            Try
                ' Errors such as a missing file are ignored; after this delete, the FileExists
                ' check below only succeeds if load_settings has written the file again.
                My.Computer.FileSystem.DeleteFile(usFensavo.Overview_xml_filename)
            Catch ex As Exception
            End Try

            If lhAvailable_layout_handler IsNot Nothing Then lhAvailable_layout_handler.load_settings()

            If usFensavo IsNot Nothing AndAlso My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                'then load available grid layout
                gcAvailable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                'set standard columns
                set_standard_columns_available()
            End If

        Catch ex As Exception

            logg("Errors occurred in frminternal_activity_viewer - load_xml_settings message : " & ex.Message)

        End Try

    End Sub

    Private Sub translate_tables()

        Try

            ' Each caption is looked up by the column's field name, for example the "timestamp"
            ' column gets the translation for "timestamp".
            For Each clCol As GridColumn In gvAvailable.Columns

                clCol.Caption = ttTranslate.translate(clCol.FieldName)

            Next

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - translate_tables, message: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Fallback layout that shows only the timestamp, machine_id and description columns, with
    ''' timestamp sorted ascending and shown to the minute; every other column is hidden.
    ''' </summary>
    Private Sub set_standard_columns_available()

        Try

            For Each clColumn As GridColumn In gvAvailable.Columns

                If clColumn.FieldName = "timestamp" Then

                    clColumn.Visible = True

                    'repeat settings
                    clColumn.SortIndex = 1
                    clColumn.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
                    clColumn.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    clColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    clColumn.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"

                ElseIf clColumn.FieldName = "machine_id" Then


                    clColumn.Visible = True

                ElseIf clColumn.FieldName = "description" Then


                    clColumn.Visible = True

                Else
                    clColumn.Visible = False
                End If

            Next

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - set_standard_columns_available, message: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Order matters: the default type has to exist before the list is filled, and the list and
    ''' dates have to be set before load_activities reads them.
    ''' </summary>
    Private Sub frmInternal_activity_chooser_sf3_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        Try

            get_standard_type()

            load_types()

            ' Seconds are cut off, so at 14:37:52 the range runs from 14:37:00 the day before to
            ' 14:37:00 today.
            deDate_to.DateTime = New Date(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0)

            deDate_from.DateTime = New Date(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0).AddDays(-1)

            btnSearch.Focus()

            load_activities()

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - frmInternal_activity_chooser_sf3_Shown, message: " & ex.Message)

        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Try

            load_activities()

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - btnSearch_Click, message: " & ex.Message)

        End Try

    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click

        ' -1 means no record has been started yet; the catch block uses this to decide whether a
        ' rollback is needed.
        Dim intRecord_no As Integer = -1
        Dim strOld_machine_id As String = Nothing

        Try

            If iaMother Is Nothing Then

                MsgBox("Misslyckades med att skapa testet. Se logg för mer information.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Skapa test")

                logg("frmInternal_activity_chooser_sf3 - iaMaster is nothing. This should not be the case...")

            Else

                'Make sure a row is selected
                If gvAvailable.SelectedRowsCount > 0 Then

                    'get datarow
                    Dim drow As DataRowView = gvAvailable.GetRow(gvAvailable.GetSelectedRows()(0))

                    If drow IsNot Nothing Then

                        'Create a new internal activity with the values set in this row and initiate a time stamp, return record no of created activity
                        strOld_machine_id = iaMother.Machine_Id
                        ' A row without a machine_id starts the activity on "ALL".
                        iaMother.Machine_Id = IIf(IsDBNull(drow.Item("machine_id")), "ALL", drow.Item("machine_id"))

                        'duplicate saved link
                        iaMother.Other_record_link = drow.Item("record_no")

                        'start new activity and return record number, don't duplicate child activities and set Last activity from last created activity on same resource checklist is checked if exist (argument 1 = True)
                        intRecord_no = iaMother.start_activity(StrEmployee, True, System.DateTime.MinValue, 1)

                        'each internal activity has time stamp that we need to link to the created record
                        Dim TimeStamp = drow.Item("timestamp")

                        'we also need to get extra info like order etc
                        Dim part_no As String = IIf(IsDBNull(drow.Item("part_no")), "", drow.Item("part_no"))
                        Dim part_type_id As String = IIf(IsDBNull(drow.Item("part_type_id")), "", drow.Item("part_type_id"))
                        ' NULL card_no or p_order is sent as -1.
                        Dim card_no As Integer = IIf(IsDBNull(drow.Item("card_no")), -1, drow.Item("card_no"))
                        Dim p_order As Integer = IIf(IsDBNull(drow.Item("p_order")), -1, drow.Item("p_order"))

                        ' The new record is only kept if both the timestamp checklist value and
                        ' the work order info are written; otherwise it is deleted.
                        If objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, intRecord_no, TimeStamp, 1, "timestamp", "") Then

                            If objws.fensavo_update_internal_activity_work_order_info(StrCompany_id, StrCompany_key, intRecord_no, part_no, part_type_id, card_no, p_order) Then

                                StartedRecordNo = intRecord_no

                                ' The form only closes from here after a successful create, so the
                                ' caller can tell success from StartedRecordNo.
                                Me.Close()

                            Else

                                ' Rolls back the started activity and restores the mother's
                                ' machine id, so a later search still filters on the original
                                ' machine.
                                objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, intRecord_no)
                                iaMother.Machine_Id = strOld_machine_id

                                MsgBox("Misslyckades med att skapa testet. Misslyckades med att uppdatera produktionsinställningar på testet.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Skapa test")

                                StartedRecordNo = -1

                            End If

                        Else

                            objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, intRecord_no)
                            iaMother.Machine_Id = strOld_machine_id

                            MsgBox("Misslyckades med att skapa testet. Aktiviteten saknar en checklista med timestamp.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Skapa test")

                            StartedRecordNo = -1

                        End If

                    End If

                End If

            End If

        Catch ex As Exception

            logg("Exception in frmInternal_activity_chooser_sf3 - btnCreate_Click, message: " & ex.Message)

            ' Rolls back only a record that was started but not yet accepted as StartedRecordNo;
            ' an error from the delete itself is ignored so the original exception is the one
            ' logged.
            If intRecord_no <> -1 AndAlso StartedRecordNo <> intRecord_no Then
                iaMother.Machine_Id = strOld_machine_id
                Try
                    objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, intRecord_no)
                Catch
                End Try
            End If

        End Try

    End Sub

End Class
