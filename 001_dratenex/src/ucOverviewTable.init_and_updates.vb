' Sets up the grid-based overview control and writes edited values back into the rows behind it.
' The constructor stores the type and function name, copies the character size and creates a
' Layout_Handler for gcGrid_control. init_columns calls add_unbound_column, hides every column and
' then runs format_data. format_data hands off to format_data_banded_grid when the main view is
' the banded one; otherwise it sets number formats and header alignment field by field.
' set_grid_font must change RowHeight before it calls set_min_max_width, because the width limits
' are computed from that height. Each update_* method writes into the DataRow behind a grid row
' handle and logs any exception instead of rethrowing it.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO

Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so its events can be handled with Handles clauses.
    ''' </summary>
    Public WithEvents gvAdvBandedGridView As New AdvBandedGridView()
    ''' <summary>
    ''' Built from the process's current working directory when the control is constructed, not from
    ''' the executable's folder, so it changes if the working directory changes before construction.
    ''' </summary>
    Dim strSettings_standard_file_name As String = Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "fensavo_standard_overview.xml"
    Dim bolSkip_banded_header As Boolean = False
    Dim strDefault_user As String = "default_user"
    ''' <summary>
    ''' Every image field is loaded with Image.FromFile while the control is constructed, so a
    ''' missing file throws and the control cannot be created. FromFile also keeps each file locked
    ''' for as long as its image exists.
    ''' </summary>
    Private imgRun As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/running-man-icon-32_32.png")
    Private imgGoal As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/signal_flag_checkered.png")
    Private imgEmpty As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/white_empty_image.jpg")
    Private imgGreen As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/tool_status_green.jpg")
    Private imgZTHD_WhiteSmoke As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/HD_whiteSmoke.png")
    Private img_transparent As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/transparent.png")
    Private imgYellow As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/tool_status_yellow.jpg")
    Private imgTrend_up As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/nav_up_right_green.png")
    Private imgTrend_equal As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/nav_right_blue.png")
    Private imgTrend_down As Image = Image.FromFile(Directory.GetCurrentDirectory() & "/images/nav_down_right_red.png")
    Private imageRepository As New RepositoryItemPictureEdit()
    Private imageComboBox As New RepositoryItemImageComboBox()
    Private dateEditRepository As New RepositoryItemDateEdit()
    ''' <summary>
    ''' Keyed by DataRow instance, so an entry is found again only for the same row object, not for
    ''' an equal row reloaded into a new DataRow.
    ''' </summary>
    Private dictUnbound_cache As Dictionary(Of DataRow, Object) = New Dictionary(Of DataRow, Object)
    Private bolInitiated As Boolean = False
    ''' <summary>
    ''' Starts at -1, the value before any row has been recorded.
    ''' </summary>
    Private intSelected_row As Integer = -1
    Private intSelected_top_row As Integer = -1
    ''' <summary>
    ''' Declared without As, so under Option Strict Off this field is typed Object and holds a boxed
    ''' Boolean.
    ''' </summary>
    Private bolShow_delete_column = False
    ''' <summary>
    ''' 8.25 is the starting value; the constructor overwrites it from usFensavo.character_size, and
    ''' set_grid_font falls back to 8.25 when it is zero.
    ''' </summary>
    Dim sngCharacter_size As Single = 8.25F
    Private bolMulti_select As Boolean = False
    Private strDir As String = Directory.GetCurrentDirectory
    ''' <summary>
    ''' These paths use backslashes while the fields above use forward slashes; Windows accepts both
    ''' forms.
    ''' </summary>
    Private imgWrench As Image = Image.FromFile(strDir & "\images\wrench_small.png")
    Private imgWarning As Image = Image.FromFile(strDir & "\images\sign_warning.png")
    Private imgAlarm As Image = Image.FromFile(strDir & "\images\alarm.png")
    Private imgError As Image = Image.FromFile(strDir & "\images\error.png")
    Private imgDelete As Image = Image.FromFile(strDir & "\images\delete.png")
    Dim bolForced_admin_right As Boolean = False
    Dim strAlternative_standard_settings_file As String = ""
    Dim bolIs_dashboard_object As Boolean = False
    Public UseDeafultFont As Boolean = True             'should the deafult overview settings be used
    Public strOwner As String = ""
    Private bolSupress_eTouch_warning_logs As Boolean = False
    Private bolEnable_etouch_data_entry As Boolean = False
    Private iLast_row_selected As Integer = -1
    Private bolEtouch_multiselect As Boolean = False
    Public band_category As String = ""


    ''' <summary>
    ''' InitializeComponent runs first so gcGrid_control already exists when it is passed to the
    ''' Layout_Handler. The character size is copied once here, so later changes to
    ''' usFensavo.character_size are not picked up by this instance.
    ''' </summary>
    Public Sub New(intType As Integer, strFunction_name As String)
        InitializeComponent()
        Me.strFunction_name = strFunction_name
        Me.intType = intType
        sngCharacter_size = usFensavo.character_size

        lhLayout_handler = New Layout_Handler(gcGrid_control)
        lhLayout_handler.function_name = strFunction_name
    End Sub

    Public Sub show_delete_column(bolShow As Boolean)
        ' The flag is stored before the checks. It is therefore kept even when the view or the
        ' unbound_delete column does not exist yet; in that case the call changes nothing on
        ' screen.
        bolShow_delete_column = bolShow
        If Not gvGrid_view Is Nothing Then
            If gvGrid_view.Columns("unbound_delete") IsNot Nothing Then
                If bolShow Then
                    gvGrid_view.Columns("unbound_delete").Visible = True
                Else
                    gvGrid_view.Columns("unbound_delete").Visible = False
                End If
            End If
        End If
    End Sub

    Private Sub set_grid_font()
        Try
            ' IIf evaluates both branches and returns Object, which is converted back to Single. A
            ' size of 0 falls back to the 8.25 default.
            sngCharacter_size = IIf(sngCharacter_size = 0, 8.25, sngCharacter_size)
            ' Paired with EndUpdate in Finally, so the view resumes redrawing even when a step
            ' below throws.
            gvGrid_view.BeginUpdate()
            Dim grid_font = New Font("Tahoma", sngCharacter_size)
            gvGrid_view.Appearance.Row.Font = grid_font
            gvGrid_view.Appearance.HeaderPanel.Font = grid_font
            gvGrid_view.OptionsView.RowAutoHeight = False
            ' Row and header heights are fixed to the font height plus 5 pixels. For example, a
            ' font height of 13 gives 18 for both. Auto height is switched off just before this so
            ' the fixed value is not overridden.
            gvGrid_view.RowHeight = grid_font.Height + 5
            gvGrid_view.ColumnPanelRowHeight = grid_font.Height + 5

            ' Must come after RowHeight is set, because the minimum widths are derived from it.
            set_min_max_width()
        Catch ex As Exception
            logg("Errors occurred in ucOverviewTable, set_grid_font, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            gvGrid_view.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' Flips a Boolean cell in place. A DBNull cell counts as False, so the first toggle writes
    ''' True. If the handle has no data row, GetDataRow returns Nothing, and the resulting
    ''' NullReferenceException is caught and logged, as it is in the other update methods.
    ''' </summary>
    Public Sub update_SF132_checkbox(intRow As Integer, strCol_name As String)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            ' A cell value that cannot be converted to Boolean throws here, and the exception is
            ' logged with no change to the row.
            Dim bolOld_value As Boolean = IIf(IsDBNull(row(strCol_name)), False, row(strCol_name))
            row(strCol_name) = IIf(bolOld_value, False, True)
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_SF132_checkbox, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The column name is fixed. If the table lacks SF132_text, DataRow throws, the error is logged
    ''' and nothing is written.
    ''' </summary>
    Public Sub update_SF132_text(intRow As Integer, strText As String)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("SF132_text") = strText
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_SF132_text, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Public Sub update_SF132_quantity(intRow As Integer, dblQty As Double)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("SF132_quantity") = dblQty
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_SF132_quantity, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' This overload takes no quantity and clears the cell to DBNull instead of writing a number.
    ''' </summary>
    Public Sub update_SF132_quantity(intRow As Integer)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("SF132_quantity") = DBNull.Value
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_SF132_quantity, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub update_SF145_employee_sign(intRow As Integer, strEmployee As String)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("SF145_sign") = strEmployee
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_SF145_employee_sign, message: " & ex.Message.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub update_SF149_quantity(intRow As Integer, dblQty As Double)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("SF149_quantity") = dblQty
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_SF149_quantity, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub update_SF166_quantity(intRow As Integer, dblQty As Double)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("SF166_quantity") = dblQty
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_SF166_quantity, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other update methods, a missing column is skipped silently rather than logged.
    ''' The string is converted to the column's type on assignment, and a failed conversion is
    ''' logged.
    ''' </summary>
    Public Sub update_value_from_eTouch(intRow As Integer, strValue As String, strColumn_name As String)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            If row.Table.Columns.Contains(strColumn_name) Then row(strColumn_name) = strValue
        Catch ex As Exception
            logg("Errors occurred in ucOverviewTable - update_value_fromeTouch, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub update_priority(intRow As Integer, strNew_priority As String)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("machine_priority") = strNew_priority
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_priority, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The two cells are written in order. If the second assignment throws, the first has already
    ''' been changed and stays changed.
    ''' </summary>
    Public Sub update_stop_reason(intRow As Integer, strNew_stop_reason_color As String, strNew_stop_description As String)
        Try
            Dim row As DataRow = gvGrid_view.GetDataRow(intRow)
            row("stop_reason_color") = strNew_stop_reason_color
            row("stop_description") = strNew_stop_description
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_stop_reason, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The inner Try lets a failure in add_unbound_column or in hiding columns be logged, or
    ''' skipped when bolSupress_eTouch_warning_logs is set. Either way, the footer settings and
    ''' format_data still run afterwards.
    ''' </summary>
    Private Sub init_columns()
        Try
            Try
                add_unbound_column()
                ' Hides every column, including any that add_unbound_column just added, so
                ' visibility starts from nothing after this step.
                For Each grid_column As GridColumn In gvGrid_view.Columns
                    grid_column.Visible = False
                Next
            Catch ex As Exception
                If Not bolSupress_eTouch_warning_logs Then logg("No user/standard settings in ucOverviewTable.init_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            gvGrid_view.OptionsView.ShowFooter = True
            gvGrid_view.OptionsView.GroupFooterShowMode = GroupFooterShowMode.VisibleAlways
            format_data()
        Catch ex As Exception
            logg("Exception in ucOverviewTable - init_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Width limits are derived from the current font and row height. For example, 8.25 pt with
    ''' RowHeight 18 gives 8.25*5+18 = 59.25, stored as 59 in the Integer MinWidth. TAK_percent
    ''' matches its own empty branch, so it gets no limits. Exceptions are swallowed without
    ''' logging.
    ''' </summary>
    Private Sub set_min_max_width()
        Try
            For ii = 0 To gvGrid_view.Columns.Count - 1
                If gvGrid_view.Columns(ii).FieldName = "A_percent" Then
                    gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Appearance.Row.Font.SizeInPoints * 5 + CInt(gvGrid_view.RowHeight)
                ElseIf gvGrid_view.Columns(ii).FieldName = "T_percent" Then
                    gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Appearance.Row.Font.SizeInPoints * 5 + CInt(gvGrid_view.RowHeight)
                ElseIf gvGrid_view.Columns(ii).FieldName = "K_percent" Then
                    gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Appearance.Row.Font.SizeInPoints * 5 + CInt(gvGrid_view.RowHeight)
                ElseIf gvGrid_view.Columns(ii).FieldName = "TAK_percent" Then
                Else
                    ' unbound_s is held to a narrow range just above the row height. For example,
                    ' with RowHeight 18 the column stays between 19 and 20 pixels.
                    If gvGrid_view.Columns(ii).FieldName = "unbound_s" Then
                        gvGrid_view.Columns(ii).MinWidth = CInt(gvGrid_view.RowHeight) + 1
                        gvGrid_view.Columns(ii).MaxWidth = CInt(gvGrid_view.RowHeight) + 2
                    ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_cr" Then
                        ' Min and max both equal GetBestWidth, so the column is fixed to its
                        ' content width at the time of this call and is not resized again until
                        ' this method reruns.
                        gvGrid_view.Columns(ii).MaxWidth = gvGrid_view.Columns(ii).GetBestWidth()
                        gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Columns(ii).GetBestWidth()
                    ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_mp" Then
                        gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Columns(ii).GetBestWidth()
                        gvGrid_view.Columns(ii).MaxWidth = gvGrid_view.Columns(ii).GetBestWidth()
                    ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_order_complete" Then
                        gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Columns(ii).GetBestWidth()
                        gvGrid_view.Columns(ii).MaxWidth = gvGrid_view.Columns(ii).GetBestWidth()
                    ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_warning" Then
                        gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Columns(ii).GetBestWidth()
                        gvGrid_view.Columns(ii).MaxWidth = gvGrid_view.Columns(ii).GetBestWidth()
                    ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_log_book" Then
                        gvGrid_view.Columns(ii).MinWidth = gvGrid_view.Columns(ii).GetBestWidth()
                        gvGrid_view.Columns(ii).MaxWidth = gvGrid_view.Columns(ii).GetBestWidth()
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub format_data()
        Try
            ' The banded view is recognized by its Name string. Renaming that view sends it down
            ' the per-column path below instead of format_data_banded_grid.
            If gcGrid_control.MainView.Name = "advBandedGridView" Then
                format_data_banded_grid()
                Exit Sub
            End If
            ' The first matching branch wins for each column. The Tl(19) and unbound_cr branches
            ' are empty, so those columns keep their current formatting.
            For ii = 0 To gvGrid_view.Columns.Count - 1
                If gvGrid_view.Columns(ii).FieldName = "concurrent_orders" Then
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "A_percent" Then
                    ' Only the format type is set, with no format string, so values display with
                    ' the default numeric formatting.
                    gvGrid_view.Columns(ii).DisplayFormat.FormatType = FormatType.Numeric
                ElseIf gvGrid_view.Columns(ii).FieldName = "T_percent" Then
                    gvGrid_view.Columns(ii).DisplayFormat.FormatType = FormatType.Numeric
                ElseIf gvGrid_view.Columns(ii).FieldName = "K_percent" Then
                    gvGrid_view.Columns(ii).DisplayFormat.FormatType = FormatType.Numeric
                ElseIf gvGrid_view.Columns(ii).FieldName = "TAK_percent" Then
                    gvGrid_view.Columns(ii).DisplayFormat.FormatType = FormatType.Numeric
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "recalculated_cycles" Then
                    gvGrid_view.Columns(ii).DisplayFormat.FormatType = FormatType.Numeric
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "recalculated_cycles2" Then
                    gvGrid_view.Columns(ii).DisplayFormat.FormatType = FormatType.Numeric
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "stop_time_minutes" Then
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "stop_time_hours" Then
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "stop_time_seconds" Then
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "stop_time_hh_mm" Then
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_s" Then
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center  '2017-02-15
                ElseIf gvGrid_view.Columns(ii).FieldName = tlFensavo.Tl(19) Then   'stop reason
                ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_cr" Then 'color
                ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_mp" Then  'magic power symbol
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center  '2017-02-15
                ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_order_complete" Then  'order complete symbol
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center  '2017-02-15
                ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_warning" Then  'warning symbol
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center  '2017-02-15
                ElseIf gvGrid_view.Columns(ii).FieldName = "unbound_log_book" Then  'log_book symbol
                    gvGrid_view.Columns(ii).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center  '2017-02-15
                ElseIf gvGrid_view.Columns(ii).FieldName = "order_rem_hours" Then  '2017-06-26
                    gvGrid_view.Columns(ii).DisplayFormat.FormatType = FormatType.Numeric
                End If
            Next
        Catch ex As Exception
            logg("Exception occurredin ucOverview, format_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
