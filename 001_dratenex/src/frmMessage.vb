' Shows the messages that are active right now and, for users with edit permission, lets them
' create, edit and delete messages and message types. Each message is aimed at a machine,
' department, zone and category, and has a time window and an optional type. A BackgroundWorker
' downloads the messages, the lookup lists and the types into DataTable fields. Its completion
' handler then binds the grids, restores their layouts and refills the combo boxes. Every edit
' sends its change to the web service and then restarts the same worker, so the grids reload from
' the server instead of being patched locally.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMessage
#Region "Declarations"
    ''' <summary>
    ''' Filled by the worker thread in do_work and read on the UI thread in load_grids; dtAll is the
    ''' full message table and dtCurrently_active is a filtered copy of it.
    ''' </summary>
    Dim dtAll As DataTable
    Dim dtCurrently_active As DataTable
    Dim dtMachines As DataTable
    Dim dtDepartments As DataTable
    Dim dtZones As DataTable
    Dim dtCategories As DataTable
    Dim dtTypes As DataTable
    Dim ttTranslate As Translate_Tables

    ''' <summary>
    ''' One layout handler per grid, each with its own function_name and the current user as Owner,
    ''' so the two grids keep separate saved layouts.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    Private WithEvents lhLayout_handler_admin As Layout_Handler

    ''' <summary>
    ''' record_no of the message loaded by btnEdit_Click; -1 means none, and btnUpdate_Click refuses
    ''' to run while it is -1.
    ''' </summary>
    Private selected_record_no As Integer = -1
    ''' <summary>
    ''' record_no of the message type loaded by btnEdit_type_Click; -1 means none, and
    ''' btnUpdate_type_Click does nothing while it is -1.
    ''' </summary>
    Private selected_type As Integer = -1
#End Region

    ''' <summary>
    ''' edit_permission only controls whether tab headers are shown; when false they are hidden, so
    ''' pages cannot be switched by clicking a header.
    ''' </summary>
    Public Sub New(edit_permission As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        If edit_permission Then
            tabMessages.ShowTabHeader = DevExpress.Utils.DefaultBoolean.True
        Else
            tabMessages.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        End If
        lhLayout_handler = New Layout_Handler(gcMessages)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "client_messages_table"
        lhLayout_handler.custom_overview_menu_name = "table"
        lhLayout_handler_admin = New Layout_Handler(gcMessage_admin)
        lhLayout_handler_admin.Owner = usFensavo.Username
        lhLayout_handler_admin.function_name = "client_messages_admin_table"
        lhLayout_handler_admin.custom_overview_menu_name = "table"
        ' The translation table is loaded once here, before any data arrives, because
        ' translate_columns and fill_gc_message_types use it to caption columns.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()
    End Sub

#Region "Form load"
    ''' <summary>
    ''' Captions are set first so they are in place before the worker starts. The IsBusy guard
    ''' appears before every RunWorkerAsync in this form, because starting a BackgroundWorker that
    ''' is still running throws.
    ''' </summary>
    Private Sub load_form() Handles Me.Load
        translate_form()
        Me.CenterToParent()
        If Not bgwLoad_data.IsBusy Then
            bgwLoad_data.RunWorkerAsync()
        End If
    End Sub
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(3773)
        tabpAdmin.Text = tlFensavo.Tl(506)
        tabpView.Text = tlFensavo.Tl(516)
        tabpTypes.Text = tlFensavo.Tl(3947)
        lblMachine.Text = tlFensavo.Tl(1)
        lblDepartmet.Text = tlFensavo.Tl(2)
        lblZone.Text = tlFensavo.Tl(331)
        lblCategory.Text = tlFensavo.Tl(332)
        lblStart_time.Text = tlFensavo.Tl(51)
        lblEnd_time.Text = tlFensavo.Tl(53)
        lblMessage.Text = tlFensavo.Tl(1372)
        lblType_name.Text = tlFensavo.Tl(37)
        lblMessage_type.Text = tlFensavo.Tl(361)

        btnRemove.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnSave.Text = tlFensavo.Tl(515)
        btnRemove_type.Text = tlFensavo.Tl(281)
        btnEdit_type.Text = tlFensavo.Tl(506)
        btnUpdate_type.Text = tlFensavo.Tl(169)
        btnCreate_type.Text = tlFensavo.Tl(4895)
    End Sub
    ''' <summary>
    ''' Each column's caption comes from its field name. This runs in load_grids after the
    ''' DataSources are set, since the columns it loops over come from the bound tables.
    ''' </summary>
    Private Sub translate_columns()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvMessages.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
            Next
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvMessage_admin.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmMessage - translate_columns, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it only fills DataTable fields and touches no controls. Each
    ''' download catches its own exceptions. A failed one leaves its field at the previous value, or
    ''' Nothing on first load, and the others still run.
    ''' </summary>
    Private Sub do_work() Handles bgwLoad_data.DoWork
        load_gc_view_messages()
        download_cmb_machines()
        download_cmb_departments()
        download_cmb_zones()
        download_cmb_categories()
        download_message_types()
    End Sub

    ''' <summary>
    ''' Runs when do_work finishes. Order matters: tables are bound before captions are translated
    ''' and layouts restored, because both need the grid columns to exist. The combos are refilled
    ''' after that. Index 0 of each target combo is the "all" entry that its fill method adds first.
    ''' </summary>
    Private Sub load_grids() Handles bgwLoad_data.RunWorkerCompleted
        gcMessage_admin.DataSource = dtAll
        gcMessages.DataSource = dtCurrently_active
        translate_columns()
        restore_xml_settings(gcMessages, lhLayout_handler)
        restore_xml_settings(gcMessage_admin, lhLayout_handler_admin)

        fill_gc_message_types()

        fill_cmb_machines()
        fill_cmb_departments()
        fill_cmb_zones()
        fill_cmb_categories()
        fill_cmb_message_types()

        cmbMachine.SelectedIndex = 0
        cmbDepartment.SelectedIndex = 0
        cmbZone.SelectedIndex = 0
        cmbDepartment.SelectedIndex = 0
        deStart_date.DateTime = Now
        deEnd_date.DateTime = Now
        meMessage.Text = ""
    End Sub
    ''' <summary>
    ''' dtAll keeps every row for the admin grid. dtCurrently_active keeps only rows whose window
    ''' contains the current time, with exclusive bounds. For example, a message from 08:00 to 17:00
    ''' is included at 12:00 but not at exactly 17:00. If the dataset is not valid, both fields keep
    ''' their earlier values.
    ''' </summary>
    Private Sub load_gc_view_messages()
        Try
            Dim ds As DataSet = objws.fensavo_get_messages(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                ' The time conversion is applied to the whole dataset before filtering, so the
                ' filter and both grids work on the converted times.
                convertFromLocalToDBTime(ds)
                Dim dtView As New DataView
                dtView.Table = ds.Tables(0)
                dtView.RowFilter = "start_time < '" & Now & "' and end_time > '" & Now & "'"
                ' ToTable copies the matching rows into a new table, so the view grid is bound to
                ' a different table from the admin grid.
                dtCurrently_active = dtView.ToTable
                dtAll = ds.Tables(0)
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - load_gc_admin_messages, message: " & ex.Message)
        End Try
    End Sub
    Private Sub download_cmb_machines()
        Try
            Dim ds As DataSet = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)
            If modShared.ds_is_valid(ds) Then
                dtMachines = ds.Tables(0)
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - download_cmb_machines, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The third argument picks which list fget_dep_list returns. Here 1 pairs with the
    ''' object_departments table, as 2 and 3 pair with object_zones and object_machine_categories
    ''' below. If the named table is absent, the field becomes Nothing and the combo gets only
    ''' "all".
    ''' </summary>
    Private Sub download_cmb_departments()
        Try
            Dim ds As DataSet = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)
            Dim table_name As String = "object_departments"
            If ds_is_valid(ds) Then
                dtDepartments = ds.Tables(table_name)
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - download_cmb_departments, message: " & ex.Message)
        End Try
    End Sub
    Private Sub download_cmb_zones()
        Try
            Dim ds As DataSet = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 2)
            Dim table_name As String = "object_zones"
            If ds_is_valid(ds) Then
                dtZones = ds.Tables(table_name)
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - download_cmb_zones, message: " & ex.Message)
        End Try
    End Sub
    Private Sub download_cmb_categories()
        Try
            Dim ds As DataSet = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 3)
            Dim table_name As String = "object_machine_categories"
            If ds_is_valid(ds) Then
                dtCategories = ds.Tables(table_name)
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - download_cmb_zones, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The list is rebuilt from scratch with an "all" entry first, then one entry per machine. A
    ''' row with object_no "M12" and description "Press" becomes value M12 with text "M12: Press".
    ''' Rows with a null number are skipped, and a null description leaves the text as "M12: ".
    ''' </summary>
    Private Sub fill_cmb_machines()
        Try
            cmbMachine.Properties.Items.Clear()
            cmbMachine.Properties.Items.Add(New TextToValue("all", tlFensavo.Tl(570)))
            If Not dtMachines Is Nothing Then
                For Each row As DataRow In dtMachines.Rows
                    Dim machine_no As String = IIf(IsDBNull(row("object_no")), Nothing, row("object_no"))
                    Dim machine_de As String = IIf(IsDBNull(row("object_description")), Nothing, row("object_description"))
                    If machine_no <> Nothing Then
                        cmbMachine.Properties.Items.Add(New TextToValue(machine_no, machine_no & ": " & machine_de))
                    End If
                Next
            End If
            cmbMachine.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmMessage - fill_cmb_machines, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fill_cmb_machines, using the code and description columns of the department
    ''' table.
    ''' </summary>
    Private Sub fill_cmb_departments()
        Try
            cmbDepartment.Properties.Items.Clear()
            cmbDepartment.Properties.Items.Add(New TextToValue("all", tlFensavo.Tl(570)))
            If Not dtDepartments Is Nothing Then
                For Each row As DataRow In dtDepartments.Rows
                    Dim department_no As String = IIf(IsDBNull(row("code")), Nothing, row("code"))
                    Dim department_name As String = IIf(IsDBNull(row("description")), Nothing, row("description"))
                    If department_no <> Nothing Then
                        cmbDepartment.Properties.Items.Add(New TextToValue(department_no, department_no & ": " & department_name))
                    End If
                Next
            End If
            cmbDepartment.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmMessage - fill_cmb_departments, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fill_cmb_machines, using the code and description columns of the zone table.
    ''' </summary>
    Private Sub fill_cmb_zones()
        Try
            cmbZone.Properties.Items.Clear()
            cmbZone.Properties.Items.Add(New TextToValue("all", tlFensavo.Tl(570)))
            If dtZones IsNot Nothing Then
                For Each row As DataRow In dtZones.Rows
                    Dim zone_no As String = IIf(IsDBNull(row("code")), Nothing, row("code"))
                    Dim zone_name As String = IIf(IsDBNull(row("description")), Nothing, row("description"))
                    If zone_no <> Nothing Then
                        cmbZone.Properties.Items.Add(New TextToValue(zone_no, zone_no & ": " & zone_name))
                    End If
                Next
            End If
            cmbZone.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmMessage - fill_cmb_zones, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fill_cmb_machines, using the code and description columns of the category
    ''' table.
    ''' </summary>
    Private Sub fill_cmb_categories()
        Try
            cmbCategory.Properties.Items.Clear()
            cmbCategory.Properties.Items.Add(New TextToValue("all", tlFensavo.Tl(570)))
            If Not dtCategories Is Nothing Then
                For Each row As DataRow In dtCategories.Rows
                    Dim category_no As String = IIf(IsDBNull(row("code")), Nothing, row("code"))
                    Dim category_name As String = IIf(IsDBNull(row("description")), Nothing, row("description"))
                    If category_no <> Nothing Then
                        cmbCategory.Properties.Items.Add(New TextToValue(category_no, category_no & ": " & category_name))
                    End If
                Next
            End If
            cmbCategory.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmMessage - fill_cmb_categories, message: " & ex.Message)
        End Try
    End Sub
#End Region
#Region "btn admin click"
    ''' <summary>
    ''' Deletes only when exactly one admin row is selected and its record_no is not null. A reply
    ''' of exactly "OK" clears the editor and reloads. Any other reply shows a warning and leaves
    ''' the form as it is.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If gvMessage_admin.SelectedRowsCount = 1 Then
            Dim dr As DataRow = gvMessage_admin.GetDataRow(gvMessage_admin.GetSelectedRows(0))
            Dim record_no As Integer = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
            If record_no <> -1 Then

                Dim sql As String = "delete from object_messages where company_id = '" & StrCompany_id & "' and record_no = " & record_no
                ' When BolProxy is set, objws is replaced by the proxy instance before the call;
                ' update_data does the same.
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                Dim ret As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sql)
                If ret <> "OK" Then
                    MsgBox(tlFensavo.Tl(929), MsgBoxStyle.Exclamation, tlFensavo.Tl(3773))
                    Exit Sub
                Else
                    clear_form()
                    If Not bgwLoad_data.IsBusy Then
                        bgwLoad_data.RunWorkerAsync()
                    End If
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(2406), MsgBoxStyle.Exclamation, tlFensavo.Tl(3773))
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected admin row into the editor fields. Null targets become "all", null times
    ''' become the current time, and a null message becomes "all". This is the only place
    ''' selected_record_no is set, which is what enables btnUpdate_Click.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvMessage_admin.SelectedRowsCount = 1 Then
                Dim dr As DataRow = gvMessage_admin.GetDataRow(gvMessage_admin.GetSelectedRows(0))
                Dim machine As String = IIf(IsDBNull(dr("machine_id")), "all", dr("machine_id"))
                Dim department As String = IIf(IsDBNull(dr("department")), "all", dr("department"))
                Dim zone As String = IIf(IsDBNull(dr("zone")), "all", dr("zone"))
                Dim category As String = IIf(IsDBNull(dr("category")), "all", dr("category"))
                Dim start As String = IIf(IsDBNull(dr("start_time")), Now, dr("start_time"))
                Dim finish As String = IIf(IsDBNull(dr("end_time")), Now, dr("end_time"))
                Dim message As String = IIf(IsDBNull(dr("message")), "all", dr("message"))
                selected_record_no = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                Dim message_type As Integer = IIf(IsDBNull(dr("message_type")), -1, dr("message_type"))
                cmbMachine.SelectedItem = machine
                cmbDepartment.SelectedItem = department
                cmbZone.SelectedItem = zone
                cmbCategory.SelectedItem = category
                ' A null type is shown as no selection at all rather than as the placeholder
                ' entry.
                If message_type = -1 Then
                    cmbMessage_type.SelectedIndex = -1
                Else
                    cmbMessage_type.SelectedItem = message_type
                End If
                deStart_date.DateTime = CDate(start)
                deEnd_date.DateTime = CDate(finish)
                ' Lone LF line breaks from the row are widened to CRLF so the memo editor shows
                ' them as separate lines; "a" LF "b" becomes "a" CRLF "b".
                message = message.Replace(vbLf, vbCrLf)
                meMessage.Text = message
            Else
                MsgBox(tlFensavo.Tl(2407), MsgBoxStyle.Exclamation, tlFensavo.Tl(3773))
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the record chosen by btnEdit_Click, then clears the editor and reloads the grids
    ''' only if update_data returns True.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If Not selected_record_no = -1 Then
            If update_data(True) Then
                clear_form()
                If Not bgwLoad_data.IsBusy Then
                    bgwLoad_data.RunWorkerAsync()
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(2407), MsgBoxStyle.Exclamation, tlFensavo.Tl(3773))
        End If
    End Sub
    ''' <summary>
    ''' Inserts a new message from the editor fields, then clears the editor and reloads the grids
    ''' only if the insert succeeds.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If update_data(False) Then
            clear_form()
            If Not bgwLoad_data.IsBusy Then
                bgwLoad_data.RunWorkerAsync()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds one SQL statement from the editor and sends it through the service. It returns True
    ''' only when the reply is exactly "OK"; any other reply, any validation failure and any
    ''' exception all end at the False assignment at the bottom.
    ''' </summary>
    Private Function update_data(ByVal is_update As Boolean) As Boolean
        Try
            Dim machine As String
            Try
                ' With no selection the cast yields Nothing and reading .value throws. The catch
                ' turns that into "", which the check below treats as missing.
                machine = CType(cmbMachine.SelectedItem, TextToValue).value
            Catch
                machine = ""
            End Try
            Dim department As String
            Try
                department = CType(cmbDepartment.SelectedItem, TextToValue).value
            Catch
                department = ""
            End Try
            Dim zone As String
            Try
                zone = CType(cmbZone.SelectedItem, TextToValue).value
            Catch
                zone = ""
            End Try
            Dim category As String
            Try
                category = CType(cmbCategory.SelectedItem, TextToValue).value
            Catch
                category = ""
            End Try
            Dim message_type As Integer
            Try
                message_type = CType(cmbMessage_type.SelectedItem, TextToID).ID
            Catch ex As Exception
                ' No type selected, or an item that is not a TextToID, is stored as -1.
                message_type = -1
            End Try


            ' The fixed format avoids culture-dependent date text; for example, 2 pm is written as
            ' 14:00:00.
            Dim start As String = deStart_date.DateTime.ToString("yyyy-MM-dd HH:mm:ss")
            Dim finish As String = deEnd_date.DateTime.ToString("yyyy-MM-dd HH:mm:ss")
            Dim message As String = meMessage.Text
            Dim sql As String = ""

            ' All four targets must have a value; "all" counts as a value, so only an empty
            ' selection blocks saving.
            If machine <> "" And department <> "" And zone <> "" And category <> "" Then
                If is_update Then
                    sql = "update object_messages" & vbCrLf
                    ' Single quotes in text values are doubled so each SQL literal stays closed;
                    ' "it's" is sent as 'it''s'. The where clause matches on record_no alone.
                    sql &= "set machine_id = '" & machine.Replace("'", "''") & "', department = '" & department.Replace("'", "''") & "', zone = '" & zone.Replace("'", "''") & "', category = '" & category.Replace("'", "''") & "', start_time = '" & start & "', end_time = '" & finish & "', message = '" & message.Replace("'", "''") & "', message_type = " & message_type & vbCrLf
                    sql &= "where record_no = " & selected_record_no
                Else
                    ' An insert supplies company_id itself; record_no is not in the column list.
                    sql = "insert into object_messages (company_id, machine_id, department, zone, category, start_time, end_time, message, message_type)" & vbCrLf
                    sql &= "values('" & StrCompany_id & "', '" & machine.Replace("'", "''") & "', '" & department.Replace("'", "''") & "', '" & zone.Replace("'", "''") & "', '" & category.Replace("'", "''") & "', '" & start & "', '" & finish & "', '" & message.Replace("'", "''") & "', " & message_type & ")" & vbCrLf
                End If
                Dim ret As String
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                ret = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sql)

                If ret <> "OK" Then
                Else
                    ' Assigning to the function name sets the return value, and Exit Function
                    ' skips the False assignment below.
                    update_data = True
                    Exit Function
                End If
            Else
                MsgBox(tlFensavo.Tl(3782), MsgBoxStyle.Exclamation, tlFensavo.Tl(3773))
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - update_data, message: " & ex.Message)
        End Try
        update_data = False
    End Function
    ''' <summary>
    ''' Resets the four targets to "all", both dates to now, and empties the message. The type combo
    ''' and selected_record_no are left as they are.
    ''' </summary>
    Private Sub clear_form()
        cmbMachine.SelectedIndex = 0
        cmbDepartment.SelectedIndex = 0
        cmbZone.SelectedIndex = 0
        cmbCategory.SelectedIndex = 0
        deStart_date.DateTime = Now
        deEnd_date.DateTime = Now
        meMessage.Text = ""
    End Sub
#End Region
#Region "Load reports settings"
    ''' <summary>
    ''' The handler passed in, not the field of the same name, has its settings loaded first. If the
    ''' file named by Overview_xml_filename exists, the grid's main view is restored from it; both
    ''' grids check the same file name.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' Default layout: every column is hidden, then eight known columns are shown. If
                ' any of these columns is missing from the bound table, the lookup throws and the
                ' rest of the default is skipped and logged.
                Dim gv As GridView = gcTable.ViewCollection(0)
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                    column.Visible = False
                Next
                ' A read-only memo editor is used for the message column so long text can be shown
                ' in the cell.
                Dim re As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
                re.ReadOnly = True
                re.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                re.WordWrap = True
                gv.GridControl.RepositoryItems.Add(re)
                gv.Columns("message").ColumnEdit = re
                gv.Columns("message_type_name").Visible = True
                gv.Columns("message").Visible = True
                gv.Columns("end_time").Visible = True
                gv.Columns("start_time").Visible = True
                gv.Columns("category").Visible = True
                gv.Columns("zone").Visible = True
                gv.Columns("department").Visible = True
                gv.Columns("machine_id").Visible = True
                gv.BestFitColumns()
                ' Auto width is turned off after best fit so the fitted widths stay, and the grid
                ' scrolls sideways instead of squeezing columns.
                gv.OptionsView.ColumnAutoWidth = False
            End If
        Catch ex As Exception
            logg("Errors occurred in frmMessage - load_xml_settings message : " & ex.Message)
        End Try
    End Sub
#End Region
#Region "Types"
    ''' <summary>
    ''' An empty name is rejected with a warning. The service returns a Boolean; on True the text
    ''' box is cleared and everything is reloaded, which refreshes both the types grid and the type
    ''' combo.
    ''' </summary>
    Private Sub btnCreate_type_Click(sender As Object, e As EventArgs) Handles btnCreate_type.Click
        Try
            Dim type_name As String = txtType_name.Text
            If type_name <> "" Then
                Dim ret As Boolean = objws.fensavo_create_message_type(StrCompany_id, StrCompany_key, type_name)
                If ret Then
                    clear_types()
                    If Not bgwLoad_data.IsBusy Then
                        bgwLoad_data.RunWorkerAsync()
                    End If
                Else
                    MsgBox(tlFensavo.Tl(3948), MsgBoxStyle.Exclamation, tlFensavo.Tl(1372))
                End If
            Else
                MsgBox(tlFensavo.Tl(3782), MsgBoxStyle.Exclamation, tlFensavo.Tl(1372))
            End If
        Catch ex As Exception
            logg("Exception occurred in frmMessage - btnCreate_type_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub clear_types()
        txtType_name.Text = ""
    End Sub
    ''' <summary>
    ''' Runs on the worker thread like the other downloads; the types table feeds both the types
    ''' grid and the message type combo.
    ''' </summary>
    Private Sub download_message_types()
        Try
            Dim ds As DataSet = objws.fensavo_get_message_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                dtTypes = ds.Tables(0)
            End If
        Catch ex As Exception
            logg("Exception in frmMessage - download_message_types, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds the types grid and shows only the name column, with every caption translated. When no
    ''' types were downloaded the grid keeps its previous binding.
    ''' </summary>
    Private Sub fill_gc_message_types()
        If Not dtTypes Is Nothing Then
            gcMessage_types.DataSource = dtTypes

            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvMessage_types.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
                column.Visible = False
            Next
            gvMessage_types.Columns("name").Visible = True
            gvMessage_types.BestFitColumns()
            gvMessage_types.OptionsView.ColumnAutoWidth = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the type combo while keeping the user's choice. The selected ID is read into a
    ''' local before the list is cleared and reselected afterwards. The local is separate from the
    ''' selected_type field used by the type editor.
    ''' </summary>
    Private Sub fill_cmb_message_types()
        Dim selected_type As Integer = -1
        If cmbMessage_type.SelectedIndex <> -1 Then
            selected_type = CType(cmbMessage_type.SelectedItem, TextToID).ID
        End If
        cmbMessage_type.Properties.Items.Clear()
        ' The placeholder entry has ID -1, which update_data stores when it is chosen.
        cmbMessage_type.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
        If Not dtTypes Is Nothing Then
            For Each row As DataRow In dtTypes.Rows
                ' Rows with a null record_no are not offered.
                Dim record_no As Integer = IIf(IsDBNull(row("record_no")), -1, row("record_no"))
                Dim type_name As String = IIf(IsDBNull(row("name")), -1, row("name"))
                If record_no <> -1 And type_name <> "" Then
                    cmbMessage_type.Properties.Items.Add(New TextToID(record_no, type_name))
                End If
            Next
        End If
        If cmbMessage_type.Properties.Items.Count > 0 Then
            If Not selected_type = -1 Then
                cmbMessage_type.SelectedItem = selected_type
            Else
                cmbMessage_type.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the one selected type. This service replies in lowercase "ok" on success, and the
    ''' comparison is case-sensitive, so "OK" would count as failure. Both outcomes show a message
    ''' box, but only success reloads.
    ''' </summary>
    Private Sub btnRemove_type_Click(sender As Object, e As EventArgs) Handles btnRemove_type.Click
        Try
            If gvMessage_types.SelectedRowsCount = 1 Then
                Dim dr As DataRow = gvMessage_types.GetDataRow(gvMessage_types.GetSelectedRows(0))
                Dim record_no As Integer = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                If record_no <> -1 Then
                    Dim ret As String = objws.fensavo_remove_message_type(StrCompany_id, StrCompany_key, record_no)
                    If ret = "ok" Then
                        MsgBox(tlFensavo.Tl(3951), MsgBoxStyle.Information, tlFensavo.Tl(1372))
                        If Not bgwLoad_data.IsBusy Then
                            bgwLoad_data.RunWorkerAsync()
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(3950), MsgBoxStyle.Information, tlFensavo.Tl(1372))
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Exception occurred in frmMessage - btnRemove_type_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Renames the type chosen by btnEdit_type_Click. After success selected_type is reset to -1,
    ''' so another rename needs a new Edit first. Without a chosen type the click does nothing and
    ''' shows nothing.
    ''' </summary>
    Private Sub btnUpdate_type_Click(sender As Object, e As EventArgs) Handles btnUpdate_type.Click
        Try
            If Not selected_type = -1 Then
                Dim type_name As String = txtType_name.Text
                If type_name <> "" Then
                    Dim ret As Boolean = objws.fensavo_update_message_type(StrCompany_id, StrCompany_key, selected_type, type_name)
                    If ret Then
                        selected_type = -1
                        clear_types()
                        If Not bgwLoad_data.IsBusy Then
                            bgwLoad_data.RunWorkerAsync()
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(3952), MsgBoxStyle.Exclamation, tlFensavo.Tl(1372))
                    End If
                Else
                    MsgBox(tlFensavo.Tl(3782), MsgBoxStyle.Exclamation, tlFensavo.Tl(1372))
                End If
            End If

        Catch ex As Exception
            logg("Exception occurred in frmMessage - btnUpdate_type_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the selected type's name into the text box and stores its record_no in selected_type
    ''' for btnUpdate_type_Click.
    ''' </summary>
    Private Sub btnEdit_type_Click(sender As Object, e As EventArgs) Handles btnEdit_type.Click
        Try
            If gvMessage_types.SelectedRowsCount = 1 Then
                Dim dr As DataRow = gvMessage_types.GetDataRow(gvMessage_types.GetSelectedRows(0))
                selected_type = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                Dim type_name As String = IIf(IsDBNull(dr("name")), -1, dr("name"))
                txtType_name.Text = type_name
            End If
        Catch ex As Exception
            logg("Exception occurred in frmMessage - btnEdit_type_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region
End Class
