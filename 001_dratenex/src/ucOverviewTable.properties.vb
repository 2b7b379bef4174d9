' Defines the public surface of a grid user control: the events it raises, appearance and
' behaviour properties, and the data_source property that binds a DataTable to the grid. Many
' setters keep a local copy and also push the value into lhLayout_handler, so the getter returns
' the local copy while the handler holds the same value for its own settings work. The first
' non-null data_source assignment after a reset does the full setup: clear columns, bind, call
' init_grid, format DateTime columns, call init_columns, load layout settings and call
' format_data. Later assignments only rebind and reapply focus, scroll and filter options.
' bolInitiated is reset when view changes to a different value or when Nothing is bound, which
' makes the next table go through the full setup again.
Imports System.IO
Imports dorvario.modShared
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shadows makes each of these event declarations hide any inherited member of the same name
    ''' instead of overriding it.
    ''' </summary>
    Public Shadows Event ActivityList_OrderFinished As ActivityList_OrderFinishedEventHandler
    Public Shadows Event ActivityList_UncodedStops As ActivityList_UncodedStopsEventHandler
    Public Shadows Event ActivityList_MachineStopped As ActivityList_MachineStoppedEventHandler


    Public Shadows Event save_settings_dashboard As save_settings_dashboardEventHandler
    Public Shadows Event change_location_and_size As change_location_and_sizeEventHandler
    Public Shadows Event mouse_down As mouse_downEventHandler
    Public Shadows Event mouse_up As mouse_upEventHandler
    Public Shadows Event mouse_move As mouse_moveEventHandler

    ''' <summary>
    ''' Releases the five status images; Overloads adds this parameterless Dispose beside the
    ''' inherited one, and the whole sequence sits in one Try whose exceptions are swallowed, so the
    ''' call does not throw.
    ''' </summary>
    Public Overloads Sub Dispose()
        Try
            imgWrench.Dispose()
            imgWarning.Dispose()
            imgAlarm.Dispose()
            imgError.Dispose()
            imgDelete.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only stores the flag; nothing here rebuilds the grid, so the value matters only where other
    ''' code reads bolSkip_banded_header.
    ''' </summary>
    Public Property skip_banded_header() As Boolean
        Get
            skip_banded_header = bolSkip_banded_header
        End Get
        Set(ByVal value As Boolean)
            bolSkip_banded_header = value

        End Set
    End Property

    Public Property eTouch_multiselect() As Boolean
        Get
            eTouch_multiselect = bolEtouch_multiselect
        End Get
        Set(ByVal value As Boolean)
            bolEtouch_multiselect = value
        End Set
    End Property


    Public Property last_row_selected() As Integer
        Get
            Return iLast_row_selected
        End Get
        Set(ByVal iVal As Integer)
            iLast_row_selected = iVal
        End Set
    End Property

    Public Property last_column_selected() As String
        Get
            last_column_selected = strLast_column_selected
        End Get
        Set(ByVal strVal As String)
            strLast_column_selected = strVal
        End Set
    End Property

    Public Property enable_etouch_data_entry() As Boolean
        Get
            enable_etouch_data_entry = bolEnable_etouch_data_entry
        End Get
        Set(ByVal bolVal As Boolean)
            bolEnable_etouch_data_entry = bolVal
        End Set
    End Property

    ''' <summary>
    ''' The flag is both kept locally and forwarded to the layout handler; restore_xml_settings
    ''' reads it to decide whether to log its errors.
    ''' </summary>
    Public Property supress_eTouch_warning_logs() As Boolean
        Get
            supress_eTouch_warning_logs = bolSupress_eTouch_warning_logs
        End Get
        Set(ByVal bolVal As Boolean)
            bolSupress_eTouch_warning_logs = bolVal
            lhLayout_handler.suppress_eTouch_warning_logs = bolVal
        End Set
    End Property

    ''' <summary>
    ''' Like owner, alternative_standard_settings_file and forced_admin_rights, this keeps a local
    ''' copy for the getter and hands the same value to lhLayout_handler.
    ''' </summary>
    Public Property functionspecific_settings_file() As String
        Get
            functionspecific_settings_file = strFunctionspecific_settings_file
        End Get
        Set(ByVal strVal As String)
            strFunctionspecific_settings_file = strVal
            lhLayout_handler.Functionspecific_settings_file = strVal
        End Set
    End Property

    Public Property owner() As String
        Get
            owner = strOwner
        End Get
        Set(ByVal strVal As String)
            strOwner = strVal
            lhLayout_handler.Owner = strVal
        End Set
    End Property

    Public Property alternative_standard_settings_file() As String
        Get
            alternative_standard_settings_file = strAlternative_standard_settings_file
        End Get
        Set(ByVal strVal As String)
            strAlternative_standard_settings_file = strVal
            lhLayout_handler.alternative_standard_settings_file = strVal
        End Set
    End Property

    Public Property forced_admin_rights() As Boolean
        Get
            forced_admin_rights = bolForced_admin_right
        End Get
        Set(ByVal bolVal As Boolean)
            bolForced_admin_right = bolVal
            lhLayout_handler.forced_admin_rights = bolVal
        End Set
    End Property

    ''' <summary>
    ''' The colour properties only store values; no repaint or reformat is triggered from these
    ''' setters.
    ''' </summary>
    Public Property marked_row_color() As Color
        Get
            marked_row_color = grid_marked_row_color
        End Get
        Set(ByVal value As Color)
            grid_marked_row_color = value

        End Set
    End Property

    Public Property grheader_background_color() As Color
        Get
            grheader_background_color = grid_header_background_color
        End Get
        Set(ByVal value As Color)
            grid_header_background_color = value
        End Set
    End Property

    Public Property grbackground_color() As Color
        Get
            grbackground_color = grid_background_color
        End Get
        Set(ByVal value As Color)
            grid_background_color = value

        End Set
    End Property

    Public Property grheader_color() As Color
        Get
            grheader_color = grid_header_text_color
        End Get
        Set(ByVal value As Color)
            grid_header_text_color = value
        End Set
    End Property

    Public Property grtext_color() As Color
        Get
            grtext_color = grid_text_color
        End Get
        Set(ByVal value As Color)
            grid_text_color = value
        End Set
    End Property

    Public Property grrow_color_odd_row() As Color
        Get
            grrow_color_odd_row = row_color_odd
        End Get
        Set(ByVal value As Color)
            row_color_odd = value
        End Set
    End Property

    Public Property grrow_color_even_row() As Color
        Get
            grrow_color_even_row = row_color_even
        End Get
        Set(ByVal value As Color)
            row_color_even = value
        End Set
    End Property

    ''' <summary>
    ''' Clamps the size to the range 5 to 30 before storing, for example 3 becomes 5, 42 becomes 30
    ''' and 12.5 stays 12.5.
    ''' </summary>
    Public Property character_size() As Single
        Get
            character_size = sngCharacter_size
        End Get
        Set(ByVal value As Single)
            If value < 5 Then
                sngCharacter_size = 5
            ElseIf value > 30 Then
                sngCharacter_size = 30
            Else
                sngCharacter_size = value
            End If
            ' Runs on every assignment, even when the clamped value equals the current one, so the
            ' grid font is reapplied each time.
            set_grid_font()
        End Set
    End Property

    ''' <summary>
    ''' No local field backs this property; both get and set go straight through to the layout
    ''' handler, as selected_record_no does.
    ''' </summary>
    Public Property selected_days() As Integer
        Get
            selected_days = lhLayout_handler.selected_days
        End Get
        Set(ByVal intVal As Integer)
            lhLayout_handler.selected_days = intVal
        End Set
    End Property

    Public Property selected_record_no() As Integer
        Get
            selected_record_no = lhLayout_handler.selected_record_no
        End Get
        Set(ByVal intVal As Integer)
            lhLayout_handler.selected_record_no = intVal
        End Set
    End Property

    Public Property custom_overview_menu_name() As String
        Get
            custom_overview_menu_name = lhLayout_handler.custom_overview_menu_name
        End Get
        Set(ByVal strVal As String)
            ' The handler value is set first because update_standard_file builds the path from
            ' custom_overview_menu_name, which reads it back from the handler.
            lhLayout_handler.custom_overview_menu_name = strVal
            update_standard_file()
        End Set
    End Property

    Public Property custom_user_view() As Boolean
        Get
            custom_user_view = lhLayout_handler.custom_user_view
        End Get
        Set(ByVal bolVal As Boolean)
            ' update_standard_file branches on the handler's custom_user_view, so the handler must
            ' hold the new value before the path is rebuilt.
            lhLayout_handler.custom_user_view = bolVal
            update_standard_file()
        End Set
    End Property

    Public Property selected_custom_overview() As String
        Get
            selected_custom_overview = strSelected_view
        End Get
        Set(ByVal strVal As String)
            strSelected_view = strVal
            lhLayout_handler.selected_view = strVal
        End Set
    End Property

    ''' <summary>
    ''' Also forwards the value as the handler's function_name, while strFunction_name is left
    ''' untouched.
    ''' </summary>
    Public Property view() As String
        Get
            view = strView
        End Get
        Set(ByVal strVal As String)
            ' strVal must not be Nothing because Equals is called on it; assigning the current
            ' value again leaves bolInitiated and the handler as they are.
            If Not strVal.Equals(strView) Then
                ' Clearing this flag makes the next data_source assignment clear the columns and
                ' rerun the full column and layout setup for the new view.
                bolInitiated = False
                strView = strVal
                lhLayout_handler.function_name = strVal
            End If
        End Set
    End Property

    Public Property overview_info() As Integer
        Get
            overview_info = intOverview_info
        End Get
        Set(ByVal intVal As Integer)
            intOverview_info = intVal
            ' The column names are reloaded on every assignment, whether or not the number
            ' changed.
            load_column_names()
        End Set
    End Property

    ''' <summary>
    ''' Builds the path from the current directory at call time, for example menu name "Stops" gives
    ''' user_files\fensavo_standard_Stops.xml under that directory.
    ''' </summary>
    Private Sub update_standard_file()
        If lhLayout_handler.custom_user_view Then
            strSettings_standard_file_name = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "fensavo_standard_" & custom_overview_menu_name & ".xml"
        Else
            ' Every non-custom view shares this single file name, and the menu name is ignored in
            ' this branch.
            strSettings_standard_file_name = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "fensavo_standard_overview.xml"
        End If
    End Sub

    ''' <summary>
    ''' Both loading-panel methods act on gvGrid_view, whichever view is currently the grid's
    ''' MainView.
    ''' </summary>
    Public Sub ShowLoadingPanel()
        gvGrid_view.ShowLoadingPanel()
    End Sub

    Public Sub HideLoadingPanel()
        gvGrid_view.HideLoadingPanel()
    End Sub

    Public Shadows Property data_source() As System.Data.DataTable
        Get
            ' Returns whatever object the grid control is currently bound to.
            Return gcGrid_control.DataSource
        End Get
        Set(ByVal value As System.Data.DataTable)
            ' counter records how far the setter got, so each logged error shows the step, for
            ' example a failure inside init_grid logs counter = 4.
            Dim counter As Integer = 0
            Dim col_value As String
            Try
                If bolExtended_logging_enabled then logg("ucOverviewTable, data_source, lhLayout_handler.function_name [" & lhLayout_handler.function_name & "], me.invokeRequired [" & me.InvokeRequired.ToString & "]")

                ' Grid updates stay suspended for the whole rebind; the Finally block calls
                ' EndUpdate even when a step throws.
                gcGrid_control.BeginUpdate()
                counter = 1

                counter = 2

                Try

                    ' Columns are cleared only before the first setup, so once initiated, existing
                    ' columns and their applied layout survive a rebind to a new table.
                    If Not bolInitiated Then
                        gvGrid_view.Columns.Clear()
                    End If

                    counter = 3

                    gcGrid_control.DataSource = value

                    counter = 4
                    init_grid()
                    counter = 5

                    ' The one-time setup runs only when the control is not yet initiated and a
                    ' real table is given.
                    If Not bolInitiated And Not value Is Nothing Then

                        ' The banded view checks each column exists and swallows errors per column
                        ' before formatting it.
                        If gcGrid_control.MainView.Name = "advBandedGridView" Then

                            For Each col As DataColumn In value.Columns
                                If col.DataType.FullName = "System.DateTime" Then
                                    Try
                                        If gvAdvBandedGridView.Columns.Item(col.ColumnName) IsNot Nothing Then
                                            gvAdvBandedGridView.Columns.Item(col.ColumnName).DisplayFormat.FormatType = FormatType.DateTime
                                            ' Format string G shows the short date with the long
                                            ' time in the current culture, and dateEditRepository
                                            ' becomes the editor for the column.
                                            gvAdvBandedGridView.Columns.Item(col.ColumnName).DisplayFormat.FormatString = "G"
                                            gvAdvBandedGridView.Columns.Item(col.ColumnName).ColumnEdit = dateEditRepository
                                        End If
                                    Catch ex As Exception
                                    End Try
                                End If
                            Next
                        Else


                            ' Unlike the banded path, no existence check or per-column Try is
                            ' used, so an error here ends the whole setup block and is logged with
                            ' counter 5.
                            For Each col As DataColumn In value.Columns
                                If col.DataType.FullName = "System.DateTime" Then
                                    gvGrid_view.Columns.Item(col.ColumnName).DisplayFormat.FormatType = FormatType.DateTime
                                    gvGrid_view.Columns.Item(col.ColumnName).DisplayFormat.FormatString = "G"
                                    gvGrid_view.Columns.Item(col.ColumnName).ColumnEdit = dateEditRepository
                                End If
                            Next
                        End If
                        counter = 6
                        ' Order matters: columns are set up first, saved layout settings are then
                        ' applied over them, and format_data runs on the result.
                        init_columns()
                        lhLayout_handler.load_settings_to_grid(False)
                        format_data()
                        ' The flag is set only after all setup steps succeed, so an exception
                        ' leaves it False and the next assignment retries the full setup.
                        bolInitiated = True
                        gvGrid_view.OptionsBehavior.AutoExpandAllGroups = True
                        gvGrid_view.OptionsView.ShowGroupPanel = False

                    End If
                    counter = 7
                Catch ex As Exception
                    logg("Error in ucOverviewTable, data_source Set property, message: " & ex.Message & ", counter = " & counter)
                End Try

                ' col_value holds the last column processed so the error log below can name it.
                col_value = ""

                Try
                    If Not IsNothing(value) Then
                        ' On the plain grid view every bound column that exists in the view gets a
                        ' checked-list filter popup, on every assignment and not only the first.
                        For Each col As System.Data.DataColumn In value.Columns
                            If Not gcGrid_control.MainView.Name = "advBandedGridView" Then
                                If Not IsNothing(gvGrid_view.Columns(col.ColumnName)) Then
                                    col_value = gvGrid_view.Columns(col.ColumnName).ToString
                                    gvGrid_view.Columns(col.ColumnName).OptionsFilter.FilterPopupMode = FilterPopupMode.CheckedList
                                End If
                            End If
                        Next
                    End If
                    counter = 8
                Catch ex As Exception

                    logg("Errors occurred in ucOverviewTable, setting property data_source, message : " & ex.Message & ", counter = " & counter & " Last_col_value : [" & col_value & "]")
                End Try
                ' Binding Nothing resets initiation, so the next non-null table clears and
                ' rebuilds the columns.
                If value Is Nothing Then
                    bolInitiated = False
                End If
                counter = 9
                gvGrid_view.OptionsView.ColumnAutoWidth = False
                counter = 10
                ' A value of -1 means no row to restore; otherwise the focused row is put back
                ' after the rebind.
                If Not intSelected_row = -1 Then
                    If gcGrid_control.MainView.Name = "advBandedGridView" Then
                        gvAdvBandedGridView.FocusedRowHandle = CType(intSelected_row, Integer)
                    Else
                        gvGrid_view.FocusedRowHandle = intSelected_row
                    End If
                End If
                counter = 11
                ' The top visible row is restored the same way, keeping the scroll position across
                ' refreshes.
                If Not intSelected_top_row = -1 Then
                    If gcGrid_control.MainView.Name = "advBandedGridView" Then
                        gvAdvBandedGridView.TopRowIndex = CType(intSelected_top_row, Integer)
                    Else
                        gvGrid_view.TopRowIndex = intSelected_top_row
                    End If
                End If
                counter = 12

                ' Multi-select is reapplied from bolMulti_select each time data is bound.
                gvGrid_view.OptionsSelection.MultiSelect = bolMulti_select

            Catch ex As Exception
                ' The data_source getter is read here, so the error is logged only while the grid
                ' still has a data source.
                If Not IsNothing(data_source) Then
                    logg("Exception in ucOverviewTable.data_source, message: " & ex.Message & ", counter = " & counter)
                End If
            Finally
                If bolExtended_logging_enabled Then logg("ucOverviewTable, data_source, try/catch-finally reached gcGrid_control.EndUpdate")
                gcGrid_control.EndUpdate()

            End Try
            ' Runs after EndUpdate on every assignment, so captions are translated even when the
            ' setup above failed.
            translate()
            If gcGrid_control.MainView.Name = "advBandedGridView" Then
                gvAdvBandedGridView.OptionsMenu.ShowConditionalFormattingItem = True
            Else
                gvGrid_view.OptionsMenu.ShowConditionalFormattingItem = True
            End If

            Try
                If Not gcGrid_control.MainView.Name = "advBandedGridView" Then
                    ' When bound columns exist but none is visible, the customization form is
                    ' opened so the user can choose columns; And evaluates all of its operands,
                    ' and the AndAlso chain also reads Me.Parent.Name, so a control with no parent
                    ' ends in the catch below.
                    If gvGrid_view.VisibleColumns.Count = 0 And gvGrid_view.Columns.Count > 0 And gvGrid_view.IsVisible AndAlso VisibleColumnCount_override AndAlso Not Me.Parent.Name = "gpbRunning_orders" Then
                        gvGrid_view.ShowCustomization()

                        logg("strFunction_name (ShowCustomization) : " & strFunction_name & ", gvGrid_view.name " & gvGrid_view.Name.ToString & " gvGrid_view.Columns.Count " & gvGrid_view.Columns.Count.ToString & " ,gvGrid_view.VisibleColumns.Count [" & gvGrid_view.VisibleColumns.Count.ToString & "],gvGrid_view.IsVisible [" & gvGrid_view.IsVisible.ToString & "]")
                        ' Odd-row appearance is turned off whenever the customization form is
                        ' opened this way.
                        gvGrid_view.OptionsView.EnableAppearanceOddRow = False
                    End If
                End If
            Catch ex As Exception
                logg("Exception in ucOverview_table - data_source, message: " & ex.Message)
            End Try



        End Set
    End Property
    ''' <summary>
    ''' Keeps the local name and the handler's function_name in step; the view setter changes only
    ''' the handler's copy.
    ''' </summary>
    Public Property function_name() As String
        Get
            function_name = strFunction_name
        End Get
        Set(ByVal strVal As String)
            strFunction_name = strVal
            lhLayout_handler.function_name = strFunction_name
        End Set
    End Property

    Public Property set_padding() As Integer
        Get
            set_padding = gcGrid_control.Padding.Top
        End Get
        Set(ByVal intVal As Integer)
            ' The same value is applied as top and bottom padding, and the getter reports only
            ' Top.
            gcGrid_control.Padding = New Padding(0, intVal, 0, intVal)
        End Set
    End Property

    Public Property set_header_size() As Integer
        Get
            set_header_size = gvGrid_view.ColumnPanelRowHeight
        End Get
        Set(ByVal intVal As Integer)
            ' 0 is mapped to -1, which leaves the header height to the grid's default, so after
            ' setting 0 the getter returns -1.
            If intVal = 0 Then
                gvGrid_view.ColumnPanelRowHeight = -1
            Else
                gvGrid_view.ColumnPanelRowHeight = intVal
            End If

        End Set
    End Property

    Public Property is_dashboard_object() As Boolean
        Get
            is_dashboard_object = bolIs_dashboard_object
        End Get
        Set(ByVal bolVal As Boolean)
            ' The local flag is stored before the handler is updated, so it keeps the new value
            ' even if the handler assignment throws.
            bolIs_dashboard_object = bolVal
            Try
                lhLayout_handler.is_dashboard_object = bolVal
            Catch ex As Exception
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Reapplies saved layout settings and formatting to the current columns without rebinding or
    ''' clearing them; the reload_file argument is not read in this body.
    ''' </summary>
    Public Sub restore_xml_settings(Optional reload_file As Boolean = True)

        Try
            lhLayout_handler.load_settings_to_grid(False)
            format_data()
        Catch ex As Exception
            ' Errors are logged only when eTouch warning logs are not suppressed.
            If Not supress_eTouch_warning_logs Then logg("Errors occurred in ucOverviewTable - load_xml_settings message : " & ex.Message)
        End Try

    End Sub


End Class
