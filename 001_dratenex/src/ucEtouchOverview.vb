' Shows a touch-friendly grid of machine status rows from the status-view service, narrowed to one
' department, category or zone, and lets the user pick a machine. The constructor records the
' criterion and value, reads two special-function flags for the calling machine and prepares a
' layout handler. FormShown triggers load_grid, which fetches and filters rows and then sets
' column visibility, order, saved layout and captions. Side buttons switch the criterion, move the
' focus or confirm the pick. The caller reads selected_machine_id after the form closes;
' FormClosing clears it unless Select closed the form.
Imports dorvario.objfensavoService
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports System.IO

Public Class ucEtouchOverview
    Implements IFensavoUserControl


    ''' <summary>
    ''' Result read by the caller after the form closes; it is non-empty only when Select or a row
    ''' double-click closed the form.
    ''' </summary>
    Public selected_machine_id As String = ""
    ''' <summary>
    ''' Holds only the rows that pass the current filter; load_grid rebuilds it on every load and
    ''' binds its first table to the grid.
    ''' </summary>
    Dim dsData_source As New DataSet
    ''' <summary>
    ''' Not read or written by any code here.
    ''' </summary>
    Dim selected_machine As String = ""
    ''' <summary>
    ''' One of "DEP", "CAT" or "ZONE" in load_grid; a department, category or zone button overwrites
    ''' it before reloading.
    ''' </summary>
    Dim selection_criteria As String
    Dim selected_department As String
    Dim selected_zone As String
    Dim selected_category As String
    Dim ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Stays True unless Select closes the form, so FormClosing knows whether to clear the selected
    ''' machine.
    ''' </summary>
    Dim bolForm_closed_without_selection As Boolean = True
    Public Property calling_machine_id As String
    Public Property sf36_active As Boolean = False
    Public Property sf63_active As Boolean = False
    Dim lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Both images are loaded once from the images folder under the working directory and the same
    ''' instances are returned for every row's icon cell.
    ''' </summary>
    Dim imgGreen As System.Drawing.Image = Image.FromFile(System.IO.Directory.GetCurrentDirectory() + "/images/tool_status_green.jpg")
    Dim imgRed As System.Drawing.Image = Image.FromFile(System.IO.Directory.GetCurrentDirectory() + "/images/tool_status_red.jpg")


    ReadOnly Property Control As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property



    Property Header As String Implements IFensavoUserControlHeader.Header
        Get
            Return ""
        End Get
        Set(value As String)

        End Set
    End Property

    Property Title As String Implements IFensavoUserControlHeader.Title
        Get
            ' The title is looked up in the translation table by index, so the setter has nothing
            ' to store.
            Return tlFensavo.Tl(3)
        End Get
        Set(value As String)

        End Set
    End Property


    ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            ' A new collection is built on each read, holding six buttons: select, three filter
            ' buttons, and up and down.
            Dim buttons As New FensavoButtonCollection
            buttons.Type = FensavoButtonCollection.ButtonType.CustomButtons
            buttons.Add(New FensavoButtonSelect)
            buttons.Add(New FensavoButtonDepartment)
            buttons.Add(New FensavoButtonCategory)
            buttons.Add(New FensavoButtonZone)
            buttons.Add(New FensavoButtonUp)
            buttons.Add(New FensavoButtonDown)
            Return buttons
        End Get
    End Property

    ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property FensavoFormSize As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize
        Get
            Return New FensavoFormSize()
        End Get
    End Property

    Public ReadOnly Property ButtonMenuLocation() As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            Return IFensavoUserControlLayout.ButtonLocation.Right
        End Get
    End Property

    Private Property disable_doubleclick As Boolean


    Public Event MainButtonChanged As IFensavoUserControlButtons.MainButtonChangedEventHandler Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged As IFensavoUserControlButtons.BottomButtonsChangedEventHandler Implements IFensavoUserControlButtons.BottomButtonsChanged
    Public Event CloseForm As IFensavoUserControlFormEvents.CloseFormEventHandler Implements IFensavoUserControlFormEvents.CloseForm
    Public Event HeaderChanged As IFensavoUserControlHeader.HeaderChangedEventHandler Implements IFensavoUserControlHeader.HeaderChanged
    Public Event TitleChanged As IFensavoUserControlHeader.TitleChangedEventHandler Implements IFensavoUserControlHeader.TitleChanged

    ''' <summary>
    ''' strSelection_criteria sets the first filter, strSelection_value its value, an empty
    ''' strCalling_machine_id means the current machine, and bolDisable_doubleclick turns off row
    ''' double-click selection.
    ''' </summary>
    Public Sub New(strSelection_criteria As String, strSelection_value As String, strCalling_machine_id As String, bolDisable_doubleclick As Boolean)
        InitializeComponent()
        Try
            ' Rows with even handles get a fixed height of 50, while odd rows keep the view's
            ' RowHeight, which adjust_row_height sets from the grid size.
            AddHandler GridView1.CalcRowHeight, Sub(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowHeightEventArgs)
                                                    If e.RowHandle Mod 2 = 0 Then
                                                        e.RowHeight = 50
                                                    End If
                                                End Sub

            ttTranslate.load_translation()
            LookAndFeel.TouchUIMode = DefaultBoolean.True

            selection_criteria = strSelection_criteria

            ' The department starts as the selection value whatever the criterion, so a later
            ' department filter has a value even if the form opened by zone or category.
            selected_department = strSelection_value
            Select Case UCase(selection_criteria)
                Case "ZONE"
                    selected_zone = strSelection_value
                Case "DEPARTMENT"
                    selected_department = strSelection_value
                Case "CAT"
                    selected_category = strSelection_value
            End Select
            ' Must run before setup_sf, which reads the special-function flags for this machine
            ' id.
            calling_machine_id = IIf(strCalling_machine_id = "", strMachine_id, strCalling_machine_id)

            ' Matches the exact strings "CAT", "DEP" and "ZONE" used by load_grid, whereas the
            ' block above compares upper-cased text with "DEPARTMENT" instead of "DEP".
            Select Case strSelection_criteria
                Case "CAT"
                    selected_category = strSelection_value
                Case "DEP"
                    selected_department = strSelection_value
                Case "ZONE"
                    selected_zone = strSelection_value
            End Select

            setup_sf()
            Me.disable_doubleclick = bolDisable_doubleclick
            Me.GridView1.OptionsBehavior.Editable = False

            lhLayout_handler = New Layout_Handler(Me.gcOverview)
            ' The saved layout is keyed by company and current machine, so each machine keeps its
            ' own grid layout; forced_admin_rights is set on every construction.
            lhLayout_handler.Owner = "eTouch_" + StrCompany_id + "_" + strMachine_id
            lhLayout_handler.function_name = "eTouch_overview"
            lhLayout_handler.custom_overview_menu_name = "eTouch_overview"
            lhLayout_handler.forced_admin_rights = True
            lhLayout_handler.alternative_standard_settings_file = "eTouch_overview_settings"
        Catch ex As Exception
            logg("Exception occurred in ucEtouchOverview, new, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads special functions 63 and 36 for the calling machine from the web service; any
    ''' exception is swallowed, so a failed call leaves both flags False, which means machine ids
    ''' shown and no sort by description.
    ''' </summary>
    Private Sub setup_sf()
        Try
            sf63_active = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, calling_machine_id, 63)
            sf36_active = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, calling_machine_id, 36)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds two picture columns whose values come from load_unbound_column_data, one for run status
    ''' and one for speed; both share one stretched picture editor and are added only once, as the
    ''' name check stops duplicates on reload.
    ''' </summary>
    Private Sub add_unbound_status_column()
        Try
            If GridView1.Columns("unbound_status") Is Nothing Then
                Dim rep_img As New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
                rep_img.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch

                Dim columnImage As New DevExpress.XtraGrid.Columns.GridColumn
                columnImage.UnboundType = DevExpress.Data.UnboundColumnType.Object
                columnImage.Caption = "unbound_status"
                columnImage.FieldName = "unbound_status"
                columnImage.Name = "unbound_status"
                With columnImage
                    .OptionsColumn.AllowEdit = False
                    .ColumnEdit = rep_img
                    .Visible = True
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                End With

                GridView1.Columns.Add(columnImage)

                Dim columnImage2 As New DevExpress.XtraGrid.Columns.GridColumn
                columnImage2.UnboundType = DevExpress.Data.UnboundColumnType.Object
                columnImage2.Caption = "unbound_c_tid"
                columnImage2.FieldName = "unbound_c_tid"
                columnImage2.Name = "unbound_c_tid"
                With columnImage2
                    .OptionsColumn.AllowEdit = False
                    .ColumnEdit = rep_img
                    .Visible = True
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                End With

                GridView1.Columns.Add(columnImage2)

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Supplies the images for the two unbound columns row by row, reading "status",
    ''' "planned_speed" and "real_speed" from the bound DataRowView.
    ''' </summary>
    Private Sub load_unbound_column_data(sender As Object, e As CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        Try
            If Not IsDBNull(e.Column.FieldName) Then
                Dim row As DataRowView = CType(e.Row, DataRowView)
                If e.Column.FieldName = "unbound_status" Then
                    ' Only status "R" gives the green icon; every other status gives red.
                    If row("status") = "R" Then
                        e.Value = imgGreen
                    Else
                        e.Value = imgRed 'tool_status_red
                    End If
                ElseIf e.Column.FieldName = "unbound_c_tid" Then
                    ' Red when the planned speed plus 5% is above the real speed, with nulls read
                    ' as 0. Example: planned 100 gives 105, so real 104 shows red and real 106
                    ' shows green; a null planned speed gives 0, so any positive real speed shows
                    ' green.
                    If IIf(IsDBNull(row("planned_speed")), 0, row("planned_speed")) * 1.05 > IIf(IsDBNull(row("real_speed")), 0, row("real_speed")) = True Then
                        e.Value = imgRed
                    Else
                        e.Value = imgGreen
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error in uceTouchOverview - load_unbound_column_data, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Hides every column, then shows a fixed set of field names, adds the unbound columns, and
    ''' places the known columns in positions 0 to 7 when they exist; the saved layout restored
    ''' afterwards in load_grid can override this.
    ''' </summary>
    Private Sub setup_default_column_display()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                GridView1.Columns(col.FieldName).Visible = False

            Next

            For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                Select Case col.FieldName
                    Case "machine_id", "status", "T_percent_today", "calendar_stop_time_duration_hours", "real_speed", "unbound_c_tid", "cycle_time_1h", "stop_description", "object_description", "stop_time_shift_hh_mm"
                        col.Visible = True

                    Case Else
                        col.Visible = False
                End Select
            Next

            add_unbound_status_column()

            ' Each Contains check guards a column missing from the returned data, since
            ' ColumnByFieldName then returns Nothing.
            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("machine_id")) = True Then
                GridView1.Columns.ColumnByFieldName("machine_id").VisibleIndex = 0
            End If

            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("object_description")) = True Then
                GridView1.Columns.ColumnByFieldName("object_description").VisibleIndex = 1
            End If

            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("T_percent_today")) = True Then
                GridView1.Columns.ColumnByFieldName("T_percent_today").VisibleIndex = 2
            End If

            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("unbound_c_tid")) = True Then
                GridView1.Columns.ColumnByFieldName("unbound_c_tid").VisibleIndex = 3
            End If

            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("cycle_time_1h")) = True Then
                GridView1.Columns.ColumnByFieldName("cycle_time_1h").VisibleIndex = 4
            End If

            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("unbound_status")) = True Then
                GridView1.Columns.ColumnByFieldName("unbound_status").VisibleIndex = 5
            End If

            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("calendar_stop_time_duration_hours")) = True Then
                GridView1.Columns.ColumnByFieldName("calendar_stop_time_duration_hours").VisibleIndex = 6
            End If

            If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("stop_description")) = True Then
                GridView1.Columns.ColumnByFieldName("stop_description").VisibleIndex = 7
            End If

            ' With special function 36 the description replaces the machine id as the visible
            ' identifier; otherwise the machine id is shown and the description is hidden.
            If sf36_active = True Then
                GridView1.Columns.ColumnByFieldName("machine_id").Visible = False
                GridView1.Columns.ColumnByFieldName("object_description").Visible = True
            Else
                GridView1.Columns.ColumnByFieldName("machine_id").Visible = True
                GridView1.Columns.ColumnByFieldName("object_description").Visible = False
            End If

            ' Special function 63 sorts the grid by description ascending; load_grid separately
            ' sorts the bound view the same way when 36 is active.
            If sf63_active = True Then
                If GridView1.Columns.Contains(GridView1.Columns.ColumnByFieldName("object_description")) = True Then
                    GridView1.Columns("object_description").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                End If
            End If
        Catch ex As Exception
            logg("Exception occurred in setup_default_column_display, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' First captures the machine id of the first selected row, then acts on the button tag.
    ''' Exceptions in either step are swallowed, so a click that fails leaves no message.
    ''' </summary>
    Public Sub ButtonClick(tag$) Implements IFensavoUserControlButtons.ButtonClick
        selected_machine_id = ""
        Try
            ' With no selected rows only Select is stopped with a message; the filter, move and
            ' close buttons still run.
            If GridView1.GetSelectedRows().Length = 0 Then
                If tag = FensavoButton.Select Then
                    MsgBox(tlFensavo.Tl(6261), vbInformation, StrApp) 'no row is selected
                    Exit Sub
                End If
            ElseIf GridView1.GetSelectedRows()(0) = -1 Then
                MsgBox(tlFensavo.Tl(6261), vbInformation, StrApp) 'no row is selected
                Exit Sub
            Else
                Dim row As DataRowView = CType(GridView1.GetRow(GridView1.GetSelectedRows()(0)), DataRowView)
                selected_machine_id = row("machine_id")
            End If
        Catch ex As Exception
        End Try

        Try
            Select Case tag
                Case FensavoButton.Select
                    ' Clearing the flag before closing keeps FormClosing from wiping the machine
                    ' id captured above.
                    bolForm_closed_without_selection = False
                    ParentForm.Close()
                Case FensavoButton.Cancel
                    selected_machine_id = ""
                    ParentForm.Close()
                Case FensavoButton.Department
                    selection_criteria = "DEP"
                    load_grid()
                Case FensavoButton.Category
                    selection_criteria = "CAT"
                    load_grid()
                Case FensavoButton.Zone
                    selection_criteria = "ZONE"
                    load_grid()
                Case FensavoButton.Up
                    ' Moves the focused row one step; the grid keeps the focus within its rows.
                    GridView1.FocusedRowHandle -= 1
                Case FensavoButton.Down
                    GridView1.FocusedRowHandle += 1
                Case "close"
                    selected_machine_id = ""
                    ParentForm.Close()
                Case "exit"
                    selected_machine_id = ""
                    ParentForm.Close()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ButtonChecked(tag$) Implements IFensavoUserControlButtons.ButtonChecked
    End Sub

    Public Sub ButtonUnchecked(tag$) Implements IFensavoUserControlButtons.ButtonUnchecked
    End Sub

    ''' <summary>
    ''' Runs on every close path; only the Select branch keeps selected_machine_id, because every
    ''' other close leaves the flag True.
    ''' </summary>
    Public Sub FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing
        If bolForm_closed_without_selection = True Then
            selected_machine_id = ""
        End If
    End Sub

    ''' <summary>
    ''' The grid is loaded when the form is shown rather than in the constructor, so the control is
    ''' sized when adjust_row_height divides its height.
    ''' </summary>
    Public Sub FormShown(ByVal sender As System.Object, ByVal e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormShown
        load_grid()
    End Sub

    Public Sub FormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormLoad

    End Sub

    ''' <summary>
    ''' Fetches the whole status view, copies only rows matching the current criterion into a fresh
    ''' data set, binds it, then applies column defaults, the saved layout, translated captions and
    ''' row height in that order. Errors are logged and leave the grid as it was.
    ''' </summary>
    Private Sub load_grid()
        Dim dsNew_data As New DataSet
        Try
            Dim obj_jsend_data_riposte As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_status_view_client)
            ' force_reset is always sent as False.
            obj_jsend_data_riposte.AddValue("force_reset", False)
            Dim obj_jreturn_data_riposte As FensavoReturnData = obj_jsend_data_riposte.Execute()

            If obj_jreturn_data_riposte.call_code = 0 Then
                dsNew_data = obj_jreturn_data_riposte.GetReturnValue()
            Else
                logg("frmClient - tsbtnStop_reason_stat_shift_Click failed to download stop_reason, call_code: " & obj_jreturn_data_riposte.call_code & ", call_message: " & obj_jreturn_data_riposte.call_message)
            End If

            ' Clone copies the table structure without rows, so only rows imported below reach the
            ' grid.
            dsData_source = dsNew_data.Clone()
            Dim matching_rows() As DataRow
            Select Case selection_criteria
                Case "DEP"
                    ' Single quotes are doubled for the DataTable filter syntax; department O'Neil
                    ' becomes 'O''Neil'.
                    matching_rows = dsNew_data.Tables(0).Select("department = '" + Replace(selected_department, "'", "''") + "'")
                Case "CAT"
                    matching_rows = dsNew_data.Tables(0).Select("category = '" + Replace(selected_category, "'", "''") + "'")
                Case "ZONE"
                    matching_rows = dsNew_data.Tables(0).Select("zone = '" + Replace(selected_zone, "'", "''") + "'")
            End Select
            Dim new_row As DataRow
            For Each new_row In matching_rows
                dsData_source.Tables(0).ImportRow(new_row)
                ' When the calling machine is among the rows, its non-null department, zone and
                ' category replace the stored values, so a later filter button filters by the
                ' calling machine's own group. Example: opened by zone, with the calling machine
                ' in department D; pressing Department then shows department D.
                If new_row("machine_id") = calling_machine_id Then
                    selected_department = IIf(IsDBNull(new_row("department")) = True, selected_department, new_row("department"))
                    selected_zone = IIf(IsDBNull(new_row("zone")) = True, selected_zone, new_row("zone"))
                    selected_category = IIf(IsDBNull(new_row("category")) = True, selected_category, new_row("category"))
                End If
            Next
            If sf36_active = True Then
                dsData_source.Tables(0).DefaultView.Sort = "object_description" & " " & "asc"
            End If

            ' The column setup must follow binding, because the grid creates its columns from the
            ' bound table.
            gcOverview.DataSource = dsData_source.Tables(0)
            lhLayout_handler.function_name = "eTouch_overview"
            setup_default_column_display()
            ' Restoring the saved layout after the defaults lets a user's saved layout win over
            ' the fixed column order and visibility.
            restore_xml_settings(gcOverview, lhLayout_handler, "eTouch_overview")

            For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                ' Captions are set last, so translated text replaces captions from the data or the
                ' saved layout.
                col.Caption = ttTranslate.translate(col.FieldName)
            Next
            adjust_row_height()
        Catch ex As Exception
            logg("Errors occurred in ucEtouchOverview, load_grid, message : " + ex.Message)
        End Try
    End Sub

    Private Sub adjust_row_height()
        Try
            ' Sizes rows so about 14 fit the grid height; a 700-pixel grid gives 50. Errors are
            ' ignored and the previous height stays.
            GridView1.RowHeight = gcOverview.Size.Height / 14
        Catch ex As Exception

        End Try
    End Sub


#Region "Header"
    Public Sub Translate() Implements IFensavoUserControlTranslate.Translate

    End Sub

    Public Sub SetSmallFont(font As System.Drawing.Font) Implements IFensavoUserControlFont.SetSmallFont


    End Sub

    Public Sub SetMediumFont(font As System.Drawing.Font) Implements IFensavoUserControlFont.SetMediumFont


    End Sub

    Public Sub SetLargeFont(font As System.Drawing.Font) Implements IFensavoUserControlFont.SetLargeFont

    End Sub

#End Region


    Private Sub gcOverview_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub ucEtouchOverview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the close box on the host form but removes minimise and maximise.
        ParentForm.ControlBox = True
        ParentForm.MinimizeBox = False
        ParentForm.MaximizeBox = False
    End Sub

    Private Sub ucEtouchOverview_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
    End Sub

    Private Sub gcOverview_DoubleClick(sender As Object, e As EventArgs) Handles gcOverview.DoubleClick

    End Sub


    ''' <summary>
    ''' Double-clicking a data row acts like the Select button, unless double-click was disabled in
    ''' the constructor; clicks on headers or empty space do nothing.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            If disable_doubleclick = False Then
                Dim mouseEvent As DXMouseEventArgs = TryCast(e, DXMouseEventArgs)
                ' The hit test needs the mouse position from DXMouseEventArgs; if the event
                ' carries other arguments the cast gives Nothing, the call throws, and the catch
                ' logs it.
                Dim gridHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(mouseEvent.Location)
                If gridHitInfo.InRow OrElse gridHitInfo.InRowCell Then
                    ButtonClick(FensavoButton.Select)
                End If
            End If
        Catch ex As Exception
            logg("Exception occurred in ucEtouchOverview, message : " + ex.Message)
        End Try
    End Sub

    Private Sub gcOverview_Click_1(sender As Object, e As EventArgs) Handles gcOverview.Click
    End Sub
End Class
