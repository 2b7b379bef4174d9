' Holds part of the admin form: menu handlers that open admin screens, a refresh path for
' data-bound controls, and a test of alternate web service addresses. Most menu handlers create
' their user control only on the first click, dock it to fill a tab page and select that tab;
' later clicks reuse the same instance. When the shared data manager raises dataLoaded,
' DataManagerDataLoaded picks the registered containers whose data is stale and hands each one to
' the combo box, grid or search lookup loader. Each loader records the data's timestamp on its
' container, so the same load is not applied twice. Failures are logged, breadcrumbed and sent to
' Bugsnag, without being rethrown.
Imports System.Reflection
Imports dratenex.ConfirmationDialogForm
Imports dratenex.clsCalibration
Imports System.ComponentModel
Imports System.Resources
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.Threading
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars.Docking
Imports DevExpress.Utils.Internal
Imports System.Data.SqlClient
Imports DevExpress.XtraPivotGrid
Imports Microsoft.Office.Interop
Imports DevExpress.PivotGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler
Imports DevExpress.Data.PivotGrid
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraReports.Wizards
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraScheduler.Services
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports System.Text.RegularExpressions

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm


#Region "ADMIN"


    Private bolEdit_machine_in_progress As Boolean = False
    Private bol_clear_user_form As Boolean = True
    Dim usAdmin As User = New User()
    Dim dsEmployee_information As DataSet = New DataSet
    Dim dsReport_mangement As DataSet = New DataSet
    Dim ds_translate As DataSet = New DataSet
    Private intDatagrid_row As Integer = -1
    Private intRecord_no As Integer = -1
    Private intDaytype_schedules_record_no As Integer = -1
    Private intCalendar_template_id As Integer = -1
    Private intAttention_type As Integer = -1
    Private intAttention_slide_show_id As Integer = -1
    Private strAttention_slide_show_id_description As String = ""
    Private strSelected_machine_id As String = ""
    Private strTool_id As String = "-1"
    Private intNew_chosen As Integer = -1
    Private intOld_chosen As Integer = -1
    Private intOld_cavities As Integer = -1
    Private bolConsumption_tool_machine_part As Boolean = False
    ''' <summary>
    ''' Declared with upper bound 1, so each of these three arrays holds two elements, index 0 and
    ''' 1.
    ''' </summary>
    Private imgKPI_type(1) As Image
    Private strImage_KPI_type(1) As String
    Private strImage_KPI_name_type(1) As String
    Private intProcess_value_sql_record_link As Integer = -1
    Private bolLoad_layout_etouch_parameters As Boolean = True  'this boolean prevents the layout to store with empty row
    Private bolLoad_layout_daytype As Boolean = True
    Private bolLoad_layout_datytype_schedule As Boolean = True
    Private bolLoad_layout_machines As Boolean = True
    Private bolLoad_layout_stop_reason As Boolean = True
    Private bolLoad_layout_parts As Boolean = True
    Private bolLoad_layout_users As Boolean = True
    Private bolLoad_layout_process_value As Boolean = True


    ''' <summary>
    ''' WithEvents is what lets DataManagerDataLoaded use Handles DataManager.dataLoaded. The field
    ''' is bound to the shared usFensavo.dataManager when the form is built, so this form reacts to
    ''' loads made anywhere on that manager.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Registry of controls that the dataLoaded handler refreshes, keyed by a string. Each
    ''' container carries its data type, its control, options such as filter or None/All entries,
    ''' and the timestamp of the data it last showed. Only controls held here are refreshed.
    ''' </summary>
    Private dictDataManagerObjects As Dictionary(Of String, clsDataObjectContainer) = New Dictionary(Of String, clsDataObjectContainer)

    Dim intSelected_after_load As Integer = -1

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "CLIENT"

#Region "ADMIN"

#Region "GLOBALS"

    ''' <summary>
    ''' Opens the tool ID change control in a separate host form. Setting MaximumSize and
    ''' MinimumSize to the same size stops the user from resizing it. Show is non-modal, so the
    ''' admin form stays usable while it is open.
    ''' </summary>
    Private Sub tsmiChange_tool_ID_Click(sender As Object, e As EventArgs) Handles tsmiChange_tool_ID.Click
        Dim frmChange_tool_ID As New frmEmpty_user_control_form
        Dim ucChange_tool_ID As New ucAdmin_Change_tool_ID
        Try
            frmChange_tool_ID.Text = tlFensavo.Tl(5220)
            frmChange_tool_ID.Size = New Point(500, 300)
            frmChange_tool_ID.MaximumSize = frmChange_tool_ID.Size
            frmChange_tool_ID.MinimumSize = frmChange_tool_ID.Size
            ucChange_tool_ID.Dock = DockStyle.Fill
            frmChange_tool_ID.Controls.Add(ucChange_tool_ID)
            ucChange_tool_ID.Visible = True
            frmChange_tool_ID.Show()
        Catch ex As Exception
            logg("Exceptions occurred in frmAdmin, tsmiChange_tool_ID, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiChange_tool_ID", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

#End Region

#Region "PRIVATE INITIALIZATION"

    ''' <summary>
    ''' Matches one loaded data set to every container that shows it. A container is refreshed only
    ''' if its dataType equals the data's type and its DataTimeStamp differs from tmsLastUpdate. The
    ''' loader then writes tmsLastUpdate back, so a second event carrying the same timestamp is
    ''' skipped. Example: a container stamped 10:00 gets a 10:05 load and is refreshed; a repeat
    ''' 10:05 event then leaves it alone. The loaders catch their own errors, so one failing
    ''' container does not stop the loop.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded

        Try
            For Each r As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects

                If r.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso r.Value.dataType = data.getDataType() Then

                    ' Container types with no Case here are never refreshed and keep their old
                    ' stamp.
                    Select Case r.Value.getContainerType()
                        Case clsDataObjectContainer.enmContainerType.ComboBox

                            LoadComboBox(data, r.Value)

                        Case clsDataObjectContainer.enmContainerType.GridControl

                            LoadGridControl(data, r.Value)

                        Case clsDataObjectContainer.enmContainerType.SearchLookUpEdit

                            LoadSearchLookUpEdit(data, r.Value)

                    End Select

                End If

            Next

        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - DataManagerDataLoaded", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try



    End Sub

    ''' <summary>
    ''' Fills a DevExpress ComboBoxEdit or a WinForms ComboBox with TextToValue items. Optional
    ''' entries come first: None, then All. After them comes one item per row, valued by the code
    ''' column and shown as "code - description". Example: a row with code M01 and description Press
    ''' becomes value M01, text "M01 - Press".
    ''' </summary>
    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)
        Dim dsData As DataSet
        Dim dtData As DataTable
        Dim objContainer As Object

        Try

            dsData = data.getData()

            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then

                ' Copy gives a separate table, so the row filter below cannot change the table the
                ' data object still holds. If the named table is absent, this line throws. The
                ' catch then leaves the timestamp unchanged, so the next load retries.
                dtData = dsData.Tables(data.dataTableName).Copy

                ' An empty filter means every row is listed. Otherwise the DataView RowFilter
                ' expression keeps only matching rows, and ToTable turns the result back into a
                ' plain table for the item loop.
                If ContainerObject.Filter <> "" Then
                    Dim dwData As New DataView(dtData)
                    dwData.RowFilter = ContainerObject.Filter
                    dtData = dwData.ToTable()
                End If

                objContainer = ContainerObject.getContainer()

                If TypeOf objContainer Is DevExpress.XtraEditors.ComboBoxEdit Then
                    Dim cmbb As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(objContainer, DevExpress.XtraEditors.ComboBoxEdit)
                    ' Clearing first makes a refresh replace the list rather than append to it.
                    cmbb.Properties.Items.Clear()

                    If ContainerObject.AddNone = True Then
                        cmbb.Properties.Items.Add(New TextToValue(ContainerObject.NoneValue, ContainerObject.NoneDescription))
                    End If

                    If ContainerObject.AddAll = True Then
                        cmbb.Properties.Items.Add(New TextToValue(ContainerObject.AllValue, ContainerObject.AllDescription))
                    End If

                    For Each r As DataRow In dtData.Rows
                        cmbb.Properties.Items.Add(New TextToValue(r(data.codeName), r(data.codeName) & " - " & r(data.descriptionName)))
                    Next

                    ' Unless skipSelection is set, index 0 is selected. That is the None entry if
                    ' one was added, then All, then the first data row.
                    If ContainerObject.skipSelection = False Then
                        cmbb.SelectedIndex = 0
                    End If

                ElseIf TypeOf objContainer Is ComboBox Then
                    Dim cmbb As ComboBox = DirectCast(objContainer, ComboBox)
                    cmbb.Items.Clear()

                    If ContainerObject.AddNone = True Then
                        cmbb.Items.Add(New TextToValue(ContainerObject.NoneValue, ContainerObject.NoneDescription))
                    End If

                    If ContainerObject.AddAll = True Then
                        cmbb.Items.Add(New TextToValue(ContainerObject.AllValue, ContainerObject.AllDescription))
                    End If

                    For Each r As DataRow In dtData.Rows
                        cmbb.Items.Add(New TextToValue(r(data.codeName), r(data.codeName) & " - " & r(data.descriptionName)))
                    Next

                    ' The WinForms branch selects index 0 only when the list has at least one
                    ' item.
                    If ContainerObject.skipSelection = False AndAlso cmbb.Items.Count > 0 Then
                        cmbb.SelectedIndex = 0
                    End If

                End If

                ' The stamp is set whenever the data set had tables, even if the control was
                ' neither combo type.
                ContainerObject.DataTimeStamp = data.tmsLastUpdate

            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - LoadComboboxes", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Rebinds a grid to the named table of the loaded data. Field names become translated
    ''' captions, and the user's scroll and focus position is kept across the rebind. Only the first
    ''' view is used; it is cast to GridView, and any other view type lands in the catch.
    ''' </summary>
    Private Sub LoadGridControl(data As clsData, ContainerObject As clsDataObjectContainer)
        Dim dsData As DataSet
        Dim dtData As DataTable
        Try

            dsData = data.getData()

            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then

                dtData = dsData.Tables(data.dataTableName)

                If TypeOf ContainerObject.getContainer() Is GridControl Then

                    Dim gcData As GridControl = DirectCast(ContainerObject.getContainer(), GridControl)

                    If gcData.Views.Count > 0 Then

                        Dim gvData As GridView = DirectCast(gcData.Views(0), GridView)

                        ' The focused row and top visible row are captured before DataSource
                        ' changes, because rebinding resets them. They are put back at the end of
                        ' the method.
                        Dim row_handle = gvData.FocusedRowHandle
                        Dim top_index = gvData.TopRowIndex

                        ' The table is bound directly, not copied, so the grid shows the same
                        ' DataTable object the data object returned.
                        gcData.DataSource = dtData

                        ' Only the machines grid gets its saved layout reapplied after binding. It
                        ' runs before the caption pass, so the translated captions below are what
                        ' remain.
                        If ContainerObject.name = gcMachines.Name Then
                            restore_xml_settings(gcMachines, lhMachines_layout_handler, "admin_machines")
                        End If


                        For Each gvColumn As GridColumn In gvData.Columns

                            ' Captions come from translating each column's field name. order_time
                            ' then takes a fixed translation text in place of that.
                            gvColumn.Caption = ttTranslate.translate(gvColumn.FieldName)

                            If gvColumn.FieldName = "order_time" Then
                                gvColumn.Caption = tlFensavo.Tl(464)
                            End If
                        Next

                        ' The timestamp is recorded once binding and captions are done, before the
                        ' fixed column pass.
                        ContainerObject.DataTimeStamp = data.tmsLastUpdate


                        ' This pass always walks gvMachines, whichever grid was loaded. Any of its
                        ' columns whose caption equals translation 179 is pinned to the left edge.
                        For Each gvColumn As GridColumn In gvMachines.Columns
                            If gvColumn.Caption = tlFensavo.Tl(179) Then
                                gvColumn.Fixed = FixedStyle.Left
                            End If
                        Next

                        gvData.FocusedRowHandle = row_handle
                        gvData.TopRowIndex = top_index

                    End If


                End If


            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - LoadGridControl, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - LoadGridControl", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Binds a SearchLookUpEdit to the loaded table. For process value data, it also defines which
    ''' field is shown, which is stored and which popup columns appear.
    ''' </summary>
    Private Sub LoadSearchLookUpEdit(data As clsData, ContainerObject As clsDataObjectContainer)
        Dim dsData As DataSet
        Dim dtData As DataTable
        Try

            dsData = data.getData()

            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then

                dtData = dsData.Tables(data.dataTableName)

                If TypeOf ContainerObject.getContainer() Is SearchLookUpEdit Then

                    Dim edtSearchLookup As SearchLookUpEdit = DirectCast(ContainerObject.getContainer(), SearchLookUpEdit)

                    ' With auto-population off, the popup shows only columns added explicitly.
                    ' Without this, every field of the table would appear.
                    edtSearchLookup.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False

                    edtSearchLookup.Properties.DataSource = dtData

                    ' Only ProcessValue data sets members and columns. For any other data type,
                    ' the new DataSource is bound and the earlier members and columns are kept.
                    Select Case data.getDataType
                        Case clsData.enmDataType.ProcessValue

                            ' The editor displays parameter_name but stores record_no as its edit
                            ' value.
                            edtSearchLookup.Properties.DisplayMember = "parameter_name"
                            edtSearchLookup.Properties.ValueMember = "record_no"

                            ' Columns are cleared before adding, so a refresh does not duplicate
                            ' them. The four added columns appear in order: id, parameter number,
                            ' description, machine.
                            edtSearchLookup.Properties.PopupView.Columns.Clear()

                            Dim columnID = edtSearchLookup.Properties.PopupView.Columns.AddField("record_no")
                            columnID.VisibleIndex = 0
                            columnID.Caption = tlFensavo.Tl(177) 'id

                            Dim columnNumber = edtSearchLookup.Properties.PopupView.Columns.AddField("parameter_number")
                            columnNumber.VisibleIndex = 1
                            columnNumber.Caption = tlFensavo.Tl(2146) 'parameter number

                            Dim columnDescription = edtSearchLookup.Properties.PopupView.Columns.AddField("parameter_name")
                            columnDescription.VisibleIndex = 2
                            columnDescription.Caption = tlFensavo.Tl(2147) 'parameter description

                            Dim columnMachine As GridColumn = edtSearchLookup.Properties.PopupView.Columns.AddField("machine_id")
                            columnMachine.VisibleIndex = 3
                            columnMachine.Caption = tlFensavo.Tl(1)

                    End Select

                    ContainerObject.DataTimeStamp = data.tmsLastUpdate

                End If

            End If


        Catch ex As Exception
            logg("Exception in frmAdmin - LoadSearchLookUpEdit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - LoadSearchLookUpEdit", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#End Region

#End Region

#Region "General Company Settings"

    ''' <summary>
    ''' Creates the machine line control on the first click only and adds it to its tab, then
    ''' selects that tab on every click.
    ''' </summary>
    Private Sub tsmiMachine_lines_Click(sender As Object, e As EventArgs) Handles tsmiMachine_lines.Click
        Try
            If ucAdmin_machine_lines Is Nothing Then
                ucAdmin_machine_lines = New ucAdmin_machine_line
                ucAdmin_machine_lines.Dock = DockStyle.Fill
                tabpMachine_lines.Controls.Add(ucAdmin_machine_lines)
            End If
            tabAdmin.SelectTab(tabpMachine_lines)

        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiMachine_lines_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiMachine_lines_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

#Region "Stop Statistic Group"

    ''' <summary>
    ''' Here the tab is selected before the control is created. On every click, including the first,
    ''' empty_stop_statistic_group runs to reset the control.
    ''' </summary>
    Private Sub tsmiBasic_stopStatisticGroup_Click(sender As Object, e As EventArgs) Handles tsmiStop_statistic_group.Click
        tabAdmin.SelectTab(tabpStop_statistic_group)

        If ucAdmin_stop_statistic_group Is Nothing Then
            ucAdmin_stop_statistic_group = New ucAdmin_stop_statistic_group
            tabpStop_statistic_group.Controls.Add(ucAdmin_stop_statistic_group)
            ucAdmin_stop_statistic_group.Dock = DockStyle.Fill

        End If
        ucAdmin_stop_statistic_group.empty_stop_statistic_group()
    End Sub

#End Region

#Region "Module settings"
    ''' <summary>
    ''' LoadData runs on every click, so reopening the list screen reloads its data, not just the
    ''' first time.
    ''' </summary>
    Private Sub tsmiList_admin_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiList_admin.Click
        If ucAdmin_list Is Nothing Then
            ucAdmin_list = New ucAdmin_list
            ucAdmin_list.Dock = DockStyle.Fill
            tabpList_admin.Controls.Add(ucAdmin_list)
        End If
        ucAdmin_list.LoadData()
        tabAdmin.SelectTab(tabpList_admin)
    End Sub


    ''' <summary>
    ''' Two menu items share this handler. Each click opens a new, non-modal settings window owned
    ''' by this form, passing the current username.
    ''' </summary>
    Private Sub tsmiProduction_settings_saved_points_Click(sender As Object, e As EventArgs) Handles tsmiProduction_settings_saved_points.Click, tsmiProduction_settings_saved_points_in_tool.Click
        Try
            Dim frmProduction_settings_saved_points As New frmProduction_settings_saved_points(usFensavo.Username)
            frmProduction_settings_saved_points.Show(Me)
        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiProduction_settings_saved_points_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiProduction_settings_saved_points_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' EmptyModuleSettings runs on every click, after the control exists.
    ''' </summary>
    Private Sub tsmiModule_settings_Click(sender As Object, e As EventArgs) Handles tsmiModule_settings.Click
        tabAdmin.SelectTab(tabpModule_settings)

        If ucModule_settings Is Nothing Then
            ucModule_settings = New ucModule_settings()
            tabpModule_settings.Controls.Add(ucModule_settings)
            ucModule_settings.Dock = DockStyle.Fill
        End If
        ucModule_settings.EmptyModuleSettings()
    End Sub

    ''' <summary>
    ''' Access is allowed when the level returned by check_security for this screen is no higher
    ''' than the user's type. Example: a required level of 3 with user type 5 opens the screen; with
    ''' user type 2 it shows the warning box. The screen is reset with
    ''' empty_general_company_settings on each permitted opening.
    ''' </summary>
    Private Sub tsmiGeneral_company_settings_Click(sender As Object, e As EventArgs) Handles tsmiGeneral_company_settings.Click
        If check_security("General company settings") <= CDbl(usAdmin.Usertype) Then
            tabAdmin.SelectTab(tabpGeneral_company_settings)

            If ucAdmin_general_company_settings Is Nothing Then
                ucAdmin_general_company_settings = New ucAdmin_general_company_settings
                tabpGeneral_company_settings.Controls.Add(ucAdmin_general_company_settings)
                ucAdmin_general_company_settings.Dock = DockStyle.Fill
            End If
            ucAdmin_general_company_settings.empty_general_company_settings()
        Else
            MsgBox(tlFensavo.Tl(7014), MsgBoxStyle.Exclamation, tlFensavo.Tl(2348))
        End If
    End Sub

    ''' <summary>
    ''' Only creates and docks the message groups control. Unlike several other screens, nothing is
    ''' reset on later clicks.
    ''' </summary>
    Private Sub tsmiMessage_groups_Click(sender As Object, e As EventArgs) Handles tsmiMessage_groups.Click
        tabAdmin.SelectTab(tabpMessage_groups)

        If ucAdmin_message_groups Is Nothing Then
            ucAdmin_message_groups = New ucAdmin_message_group
            tabpMessage_groups.Controls.Add(ucAdmin_message_groups)
            ucAdmin_message_groups.Dock = DockStyle.Fill

        End If
    End Sub

#End Region

#Region "Update gold parts from scrap data"

    ''' <summary>
    ''' Asks the web service to recalculate gold parts for this company. True shows message 3960 and
    ''' false shows message 465, each for 3 seconds. An exception shows no message and is only
    ''' logged.
    ''' </summary>
    Private Sub tsmiParts_update_gold_parts_Click(sender As Object, e As EventArgs) Handles tsmiParts_update_gold_parts.Click

        Try
            If objws.fensavo_calculate_gold_part(StrCompany_id, StrCompany_key) Then
                show_three_second_message(tlFensavo.Tl(3960), ParentForm, New Point(), 3)
            Else
                show_three_second_message(tlFensavo.Tl(465), ParentForm, New Point(), 3)
            End If

        Catch ex As Exception
            logg("Errors occurred in tsmiParts_update_gold_parts_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiParts_update_gold_parts_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

#End Region

#Region "internal activity limits edit process"


    ''' <summary>
    ''' Index 0 clears and disables both limit fields. Any other index enables them but keeps what
    ''' was already typed. With an empty list, nothing changes.
    ''' </summary>
    Private Sub cmbInternal_activity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbInternal_activity.SelectedIndexChanged
        Try
            If cmbInternal_activity.Items.Count > 0 Then
                If cmbInternal_activity.SelectedIndex = 0 Then
                    txtLower_limit_create_activity.Text = ""
                    txtUpper_limit_create_activity.Text = ""

                    txtLower_limit_create_activity.Enabled = False
                    txtUpper_limit_create_activity.Enabled = False
                Else

                    txtLower_limit_create_activity.Enabled = True
                    txtUpper_limit_create_activity.Enabled = True


                End If

            End If
        Catch ex As Exception
            logg("Errors occurred in cmbInternal_activity_SelectedIndexChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - cmbInternal_activity_SelectedIndexChanged", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

#Region "MACHINE SPECIFIC SCRAP REASONS"
    ''' <summary>
    ''' Creates and docks the scrap reasons control on the first click only. The tab is selected
    ''' before that check.
    ''' </summary>
    Private Sub tsmiMachine_specific_scrap_reasons_Click(sender As Object, e As EventArgs) Handles tsmiMachine_specific_scrap_reasons.Click
        tabAdmin.SelectTab(tabpMachine_specific_scrap_reasons)
        If ucAdmin_machine_specific_scrap_reasons Is Nothing Then
            ucAdmin_machine_specific_scrap_reasons = New ucAdmin_machine_specific_scrap_reasons
            tabpMachine_specific_scrap_reasons.Controls.Add(ucAdmin_machine_specific_scrap_reasons)
            ucAdmin_machine_specific_scrap_reasons.Dock = DockStyle.Fill
        End If
    End Sub

#End Region

#Region "MACHINES HAVING SCRAP REASONS"

    ''' <summary>
    ''' Same lazy pattern as the screen above: select the tab, create the control once, dock it to
    ''' fill.
    ''' </summary>
    Private Sub tsmiMachines_having_scrap_reasons_Click(sender As Object, e As EventArgs) Handles tsmiMachines_having_scrap_reasons.Click
        tabAdmin.SelectTab(tabpMachines_having_scrap_reasons)
        If ucAdmin_machines_having_scrap_reasons Is Nothing Then
            ucAdmin_machines_having_scrap_reasons = New ucAdmin_machines_having_scrap_reasons
            tabpMachines_having_scrap_reasons.Controls.Add(ucAdmin_machines_having_scrap_reasons)
            ucAdmin_machines_having_scrap_reasons.Dock = DockStyle.Fill
        End If
    End Sub
#End Region

#Region "Machine Id change"

    ''' <summary>
    ''' Unlike the tool ID form, this host form is centered and shown with ShowDialog. The admin
    ''' form is blocked until it closes. The control receives the current employee and email before
    ''' it is shown.
    ''' </summary>
    Private Sub tsmiChange_machine_ID_Click(sender As Object, e As EventArgs) Handles tsmiChange_machine_ID.Click
        Try
            Dim frmMachine_ID_change As New frmEmpty_user_control_form
            Dim ucMachine_ID_change As New ucMachine_id_change(usFensavo.Employee)
            frmMachine_ID_change.Text = tlFensavo.Tl(5134)
            frmMachine_ID_change.Size = New Size(New Point(300, 200))
            frmMachine_ID_change.StartPosition = FormStartPosition.CenterScreen
            frmMachine_ID_change.MaximumSize = frmMachine_ID_change.Size
            frmMachine_ID_change.MinimumSize = frmMachine_ID_change.Size
            ucMachine_ID_change.email = usFensavo.EMail
            ucMachine_ID_change.Dock = DockStyle.Fill
            ucMachine_ID_change.Visible = True
            frmMachine_ID_change.Controls.Add(ucMachine_ID_change)
            frmMachine_ID_change.ShowDialog()

        Catch ex As Exception
            logg("Errors occurred in frmAdmin, tsmiChange_machine_ID_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiChange_machine_ID_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
    End Sub

#End Region

#Region "Report settings"
    Private Sub tsmiReport_settings_Click(sender As Object, e As EventArgs) Handles tsmiReport_settings.Click

        tabAdmin.SelectTab(tabpReport_settings)

        If ucAdmin_report_settings Is Nothing Then
            ucAdmin_report_settings = New ucAdmin_report_settings(True)
            tabpReport_settings.Controls.Add(ucAdmin_report_settings)
            ucAdmin_report_settings.Dock = DockStyle.Fill

        End If
    End Sub
#End Region

#Region "Manually linked documents"

    ''' <summary>
    ''' The control is created once and placed in the tab page looked up by its name. The Contains
    ''' check stops it from being added to that page a second time.
    ''' </summary>
    Private Sub tsmiManually_linked_doc_Click(sender As Object, e As EventArgs) Handles tsmiManually_linked_documents2.Click
        Try

            If ucManual_doc_links Is Nothing Then
                ucManual_doc_links = New ucManually_linked_documents
            End If

            If Not tabAdmin.TabPages("tabpDocument_links").Controls.Contains(ucManual_doc_links) Then
                ucManual_doc_links.Dock = DockStyle.Fill
                tabAdmin.TabPages("tabpDocument_links").Controls.Add(ucManual_doc_links)
            End If

            ucManual_doc_links.Visible = True


            tabAdmin.SelectTab("tabpDocument_links")


        Catch ex As Exception
            logg("Errors occurred in tsmiManually_linked_doc_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiManually_linked_doc_click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)


        End Try
    End Sub

#End Region

#Region "Test WS"
    ''' <summary>
    ''' Both test buttons share this handler; the clicked button's name decides which text box
    ''' supplies the URL. If the name matches neither case, the proxy keeps the Url it was
    ''' constructed with.
    ''' </summary>
    Private Sub test_ws(sender As Object, e As EventArgs) Handles btnWs_test1.Click, btnWs_test2.Click
        Dim objws_test As New Service1()
        Dim str_alive As String = ""
        Try
            ' A timeout of 10000 limits how long fensavo_alive can wait before throwing.
            objws_test.Timeout = 10000
            Select Case sender.name
                Case "btnWs_test1"

                    objws_test.Url = txtAlt_ws_adress1.Text

                Case "btnWs_test2"

                    objws_test.Url = txtAlt_ws_adress2.Text

            End Select

            ' str_alive keeps its empty starting value if this call or anything before it throws.
            ' The Finally block then reports failure for the URL.
            str_alive = objws_test.fensavo_alive(StrCompany_id)
        Catch ex As Exception
            logg("Errors occurred in test_ws, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - test_ws", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally

            ' UCase makes the check case-insensitive, so "yes" or "Yes" also count as connected.
            ' The "[]" marker in the translated text is replaced with the tested URL, and the
            ' message shows for 5 seconds.
            If UCase(str_alive) = "YES" Then
                Dim s As String = tlFensavo.Tl(4992) 'WS:[] connected successfully!
                s = s.Replace("[]", objws_test.Url)
                show_three_second_message(s, Me, New Point(500, 200), 5)
            Else
                Dim s As String = tlFensavo.Tl(4993) 'WS:[] not connected, check application run in debug mode!
                s = s.Replace("[]", objws_test.Url)
                show_three_second_message(s, Me, New Point(500, 200), 5)
            End If
        End Try

    End Sub

#End Region

End Class
