' Shows rows of a bound DataTable in a read-only DevExpress grid and wraps the grid's layout,
' drawing and selection. Setting data_source binds the table; on the first bind after a reset it
' adds image columns, hides every column and restores a saved XML layout, which the layout handler
' and the file paths held here supply. Unbound image columns get their values per row in
' CustomUnboundColumnData, and status and percent cells are painted in CustomDrawCell as a
' coloured square sized to the row height. Focus and scroll position are recorded by grid events
' and put back after each rebind. The focused or selected rows can be read back as Transaction or
' Order objects.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucPartsTable
    ''' <summary>
    ''' Compared with intType in add_unbound_column. When a custom view named machine_overview is
    ''' active, only a control built with this type value gets the extra image columns.
    ''' </summary>
    Public Shared OVERVIEW_STANDARD As Object = 1
    ''' <summary>
    ''' Fallback layout file that init_columns restores when the user layout fails to load.
    ''' update_standard_file rebuilds it whenever custom_user_view or custom_overview_menu_name
    ''' changes. The path is taken from the working directory at the moment it is built.
    ''' </summary>
    Dim strSettings_standard_file_name As String = IO.Directory.GetCurrentDirectory() & IO.Path.DirectorySeparatorChar & "user_files" & IO.Path.DirectorySeparatorChar & "fensavo_standard_overview.xml"
    Dim strDefault_user As String = "default_user"
    ''' <summary>
    ''' Created in the constructor around gcGrid_control. selected_days, selected_record_no and the
    ''' custom view properties read and write straight through to it, so they depend on the
    ''' constructor having run.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    Dim dsSettings As DataSet
    Dim strView As String
    ''' <summary>
    ''' Shared editor for every image column. Its NullText of a single space, together with the
    ''' empty strings set in CustomUnboundColumnData, keeps cells without an icon blank.
    ''' </summary>
    Dim imageRepository As RepositoryItemPictureEdit = New RepositoryItemPictureEdit()
    Dim imageComboBox As RepositoryItemImageComboBox = New RepositoryItemImageComboBox()

    Dim dictUnbound_cache As Dictionary(Of DataRow, Object) = New Dictionary(Of DataRow, Object)
    ''' <summary>
    ''' Keyed by colour name. get_desired_color creates one SolidBrush per distinct name and reuses
    ''' it, so repainting cells does not build a new brush on every draw.
    ''' </summary>
    Dim dictBrush_cache As Dictionary(Of String, Brush) = New Dictionary(Of String, Brush)

    Dim intType As Integer
    Dim intOverview_info As Integer
    Dim strFunction_name As String
    Dim strSelected_view As String
    ''' <summary>
    ''' Stays False until data_source has bound a non-null table and run init_columns. A new view
    ''' name or a null table sets it back, and the next data_source then clears the columns and
    ''' applies the layout again.
    ''' </summary>
    Dim bolInitiated As Boolean = False
    ''' <summary>
    ''' Both fields use -1 for "nothing recorded". The FocusedRowChanged and TopRowChanged handlers
    ''' fill them, and data_source writes them back after every rebind, so refreshing the data keeps
    ''' the user's focus and scroll position.
    ''' </summary>
    Dim intSelected_row As Integer = -1
    Dim intSelected_top_row As Integer = -1

    Dim bolShow_delete_column As Object = False
    ''' <summary>
    ''' Default font size in points. The constructor replaces it with the user's setting, and the
    ''' character_size setter limits it to 5 through 30.
    ''' </summary>
    Dim sngCharacter_size As Single = 8.25
    ''' <summary>
    ''' Kept so that data_source can apply the multi-select choice again after each rebind, because
    ''' select_multiple_rows only sets it on the grid once.
    ''' </summary>
    Dim bolMulti_select As Boolean = False

    ''' <summary>
    ''' Each image is loaded once, when the control is constructed, from the images folder under the
    ''' working directory. Image.FromFile throws if a file is missing, so construction fails in that
    ''' case.
    ''' </summary>
    Dim strDir As String = IO.Directory.GetCurrentDirectory
    Dim imgWrench As Image = System.Drawing.Image.FromFile(strDir & "\images\wrench_small.png")
    Dim imgWarning As Image = System.Drawing.Image.FromFile(strDir & "\images\sign_warning.png")
    Dim imgAlarm As Image = System.Drawing.Image.FromFile(strDir & "\images\alarm.png")
    Dim imgError As Image = System.Drawing.Image.FromFile(strDir & "\images\error.png")
    Dim imgDelete As Image = System.Drawing.Image.FromFile(strDir & "\images\delete.png")

    ''' <summary>
    ''' load_column_names fills these names as a set according to overview_info, and each stays
    ''' Nothing until that happens. calculate_a_percent_tooltip reads strRun_time_order and
    ''' strCycle_order from the current row.
    ''' </summary>
    Dim strStop_time As String
    Dim strRun_time As String
    Dim strCycle As String
    Dim strCycle_order As String
    Dim strRun_time_order As String
    Dim strQuality As String
    Dim strEE As String
    Dim strC2 As String
    Dim strP_today As String 'lagt ny produksjon

    ''' <summary>
    ''' Raised from the FocusedRowChanged handler. The grid's FocusedRowChangedEventArgs is passed
    ''' on typed as plain EventArgs.
    ''' </summary>
    Public Event RowSelected As RowSelectedEventHandler
    Public Delegate Sub RowSelectedEventHandler(ByVal sender As Object, ByVal e As EventArgs)

    Public Property character_size As Single
        Get
            Return sngCharacter_size
        End Get

        Set(ByVal value As Single)
            ' Limits the size to the range 5 to 30. For example, 3 becomes 5, 40 becomes 30 and 12
            ' stays 12.
            If value < 5 Then
                sngCharacter_size = 5
            ElseIf value > 30 Then
                sngCharacter_size = 30
            Else
                sngCharacter_size = value
            End If

            ' Each assignment takes effect at once, because row height and column width limits are
            ' recomputed from the new font.
            set_grid_font()
        End Set
    End Property

    ''' <summary>
    ''' These properties keep no state of their own and only forward to the layout handler.
    ''' </summary>
    Public Property selected_days() As Integer
        Get
            Return lhLayout_handler.selected_days()
        End Get

        Set(value As Integer)
            lhLayout_handler.selected_days = value
        End Set
    End Property

    Public Property selected_record_no() As Integer
        Get
            Return lhLayout_handler.selected_record_no()
        End Get

        Set(value As Integer)
            lhLayout_handler.selected_record_no() = value
        End Set
    End Property

    Public Property custom_overview_menu_name() As String
        Get
            Return lhLayout_handler.custom_overview_menu_name()
        End Get

        Set(value As String)
            lhLayout_handler.custom_overview_menu_name() = value
            ' Changing the menu name also moves the fallback layout file, because its name is
            ' built from this value.
            update_standard_file()
        End Set
    End Property

    Public Property custom_user_view() As Boolean
        Get
            Return lhLayout_handler.custom_user_view()
        End Get

        Set(value As Boolean)
            lhLayout_handler.custom_user_view() = value
            update_standard_file()
        End Set
    End Property

    ''' <summary>
    ''' Keeps a local copy for the getter and also passes the name to the layout handler.
    ''' </summary>
    Public Property selected_custom_overview() As String
        Get
            Return strSelected_view
        End Get

        Set(value As String)
            strSelected_view = value
            lhLayout_handler.selected_view = value
        End Set
    End Property

    Public Property view() As String
        Get
            Return strView
        End Get
        Set(ByVal value As String)
            ' Only a value different from the current one resets initialisation, so assigning the
            ' same view again keeps the columns. The value must not be Nothing, since Equals is
            ' called on it.
            If value.Equals(strView) = False Then
                bolInitiated = False
                strView = value
                lhLayout_handler.function_name = value
            End If
        End Set
    End Property

    Public Property overview_info() As Integer
        Get
            Return intOverview_info
        End Get
        Set(ByVal value As Integer)
            intOverview_info = value
            ' Column names are chosen as soon as the value is set. A value outside 1 to 4 matches
            ' no Case and leaves the earlier names in place.
            load_column_names()
        End Set
    End Property

    ''' <summary>
    ''' Example: with a custom user view and menu name "machine_overview", the path becomes
    ''' user_files\fensavo_standard_machine_overview.xml under the current directory.
    ''' </summary>
    Private Sub update_standard_file()
        ' When the custom view is switched off, the path goes back to the shared default file.
        If lhLayout_handler.custom_user_view = True Then
            strSettings_standard_file_name = IO.Directory.GetCurrentDirectory() & IO.Path.DirectorySeparatorChar & "user_files" & IO.Path.DirectorySeparatorChar & "fensavo_standard_" & custom_overview_menu_name & ".xml"
        Else
            strSettings_standard_file_name = IO.Directory.GetCurrentDirectory() & IO.Path.DirectorySeparatorChar & "user_files" & IO.Path.DirectorySeparatorChar & "fensavo_standard_overview.xml"
        End If
    End Sub

    ''' <summary>
    ''' Binding sequence: load the layout settings, clear the columns if not yet initialised, bind,
    ''' apply the grid options, and on the first non-null table add and lay out the columns. After
    ''' that it restores focus and scroll position and applies translation and font. Errors are
    ''' logged rather than thrown.
    ''' </summary>
    Public Property data_source() As DataTable
        Set(ByVal value As DataTable)
            Try

                If value Is Nothing Then
                    logg("ucOverviewTable data_source is nothing.")
                Else
                    logg("ucOverviewTable using data_source with " & value.Columns.Count.ToString & " columns and " & value.Rows.Count.ToString & " rows.")
                End If
                ' BeginUpdate pairs with the EndUpdate below. The inner Try lets a failure in
                ' settings loading or column setup still reach EndUpdate.
                gcGrid_control.BeginUpdate()

                Try
                    ' The layout handler reloads its settings before every bind, not only the
                    ' first.
                    lhLayout_handler.load_settings()
                    ' Columns are cleared only before the first bind after a reset, so columns
                    ' left from an earlier table do not mix with the new ones. Later binds keep
                    ' the existing columns, including the unbound ones.
                    If bolInitiated = False Then
                        gvGrid_view.Columns.Clear()
                    End If
                    gcGrid_control.DataSource = value
                    init_grid()

                    ' A null table never initialises the columns, so the first real table after it
                    ' still builds them.
                    If bolInitiated = False And Not value Is Nothing Then
                        init_columns()
                        bolInitiated = True
                        gvGrid_view.OptionsBehavior.AutoExpandAllGroups = True
                        gvGrid_view.OptionsView.ShowGroupPanel = False
                    End If
                Catch ex As Exception
                    logg("Error in data_source Set property, message: " & ex.Message)
                End Try

                ' Binding Nothing marks the control as uninitialised, which makes the next table
                ' rebuild its columns and layout.
                If value Is Nothing Then bolInitiated = False

                gcGrid_control.EndUpdate()
                gvGrid_view.OptionsView.ColumnAutoWidth = False
                ' Handles recorded by the event handlers are written back here. This keeps focus
                ' and scroll position across periodic rebinds of a fresh table.
                If Not intSelected_row = -1 Then
                    gvGrid_view.FocusedRowHandle = intSelected_row
                End If
                If Not intSelected_top_row = -1 Then
                    gvGrid_view.TopRowIndex = intSelected_top_row
                End If
                ' The grid's multi-select option is set again from the stored flag after every
                ' bind.
                gvGrid_view.OptionsSelection.MultiSelect = bolMulti_select
            Catch ex As Exception
                logg("Exception in ucOverviewTable.data_source, message: " & ex.Message)
            End Try
            ' Captions and fonts are applied after every bind because the columns may have been
            ' recreated. translate replaces every caption with the translation of the column's
            ' field name.
            translate()
            set_grid_font()

            Try
                ' If no layout file left any column visible but there are rows, the column
                ' customization window opens so that the user can choose columns.
                If gvGrid_view.VisibleColumns.Count = 0 Then
                    If gvGrid_view.RowCount > 0 Then
                        gvGrid_view.ShowCustomization()
                        gvGrid_view.OptionsView.EnableAppearanceOddRow = False
                    End If
                End If
            Catch ex As Exception
                logg("Exception in ucOverview_table - data_source, message: " & ex.Message)
            End Try
        End Set
        Get
            Return gcGrid_control.DataSource
        End Get
    End Property

    Property function_name() As String
        Get
            Return strFunction_name
        End Get
        Set(ByVal value As String)
            strFunction_name = value
        End Set
    End Property

    Sub New(intType As Integer, strFunction_name As String)

        ' This call is required by the designer.
        InitializeComponent()
        Me.strFunction_name = strFunction_name
        Me.intType = intType
        ' This copies the user's font size straight into the field, so the 5 to 30 limit in
        ' character_size is not applied here.
        sngCharacter_size = modLogin.usFensavo.Character_size
        ' Created after InitializeComponent, because gcGrid_control must exist before the layout
        ' handler can be built around it.
        lhLayout_handler = New Layout_Handler(gcGrid_control)

    End Sub

    Sub show_delete_column(bolShow As Boolean)
        bolShow_delete_column = bolShow
        ' Only changes visibility when the delete column already exists, which
        ' add_unbound_column_overview_standard provides. Before that, the flag is only stored.
        If Not gvGrid_view Is Nothing AndAlso Not gvGrid_view.Columns("unbound_delete") Is Nothing Then
            If bolShow Then
                gvGrid_view.Columns("unbound_delete").Visible = True
            Else
                gvGrid_view.Columns("unbound_delete").Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a new font from sngCharacter_size and applies it to rows and headers.
    ''' </summary>
    Private Sub set_grid_font()
        gvGrid_view.BeginUpdate()
        Dim panelFont As Font = New Drawing.Font("Tahoma", sngCharacter_size)
        gvGrid_view.Appearance.Row.Font = panelFont
        gvGrid_view.Appearance.HeaderPanel.Font = panelFont
        gvGrid_view.OptionsView.RowAutoHeight = False
        ' Rows and headers are the font height plus 5 pixels. For example, a font 13 pixels high
        ' gives 18-pixel rows. Turning RowAutoHeight off makes this fixed height apply.
        gvGrid_view.RowHeight = panelFont.Height + 5
        gvGrid_view.ColumnPanelRowHeight = panelFont.Height + 5

        ' Width limits depend on RowHeight and the font size, so they must be recomputed after
        ' both are set.
        set_min_max_width()


        gvGrid_view.EndUpdate()

    End Sub

    ''' <summary>
    ''' intRow is a grid row handle, and the value is written into the bound DataRow. An invalid
    ''' handle or a missing column is logged and otherwise ignored.
    ''' </summary>
    Sub update_priority(intRow As Integer, strNew_priority As String)
        Try
            gvGrid_view.GetDataRow(intRow).Item("machine_priority") = strNew_priority
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_priority, message: " & ex.Message)
        End Try
    End Sub

    'Update stop reason
    Sub update_stop_reason(intRow As Integer, strNew_stop_reason_color As String, strNew_stop_description As String)
        Try
            ' The new stop_reason_color is the colour name that paint_status later turns into a
            ' brush through get_desired_color.
            Dim drSelected_row As DataRow = gvGrid_view.GetDataRow(intRow)
            drSelected_row.Item("stop_reason_color") = strNew_stop_reason_color
            drSelected_row.Item("stop_description") = strNew_stop_description
        Catch ex As Exception
            logg("Exception in ucOverviewTable - update_stop_reason, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Must run after the table is bound, because format_dates samples the bound rows.
    ''' </summary>
    Private Sub init_columns()
        Try
            ' Unbound columns are added before the layout is restored, so a saved layout can
            ' include them.
            add_unbound_column()

            ' Every column is hidden first. After the layout is restored, only columns that the
            ' saved layout shows are visible.
            For Each col As Columns.GridColumn In gvGrid_view.Columns
                col.Visible = False
            Next

            ' The user layout file named in the login settings is tried first. If loading it
            ' throws, the standard file in strSettings_standard_file_name is tried. If both fail,
            ' all columns stay hidden and data_source opens the customization window.
            lhLayout_handler.load_settings()
            gcGrid_control.MainView.RestoreLayoutFromXml(modLogin.usFensavo.Overview_xml_filename)

        Catch ex As Exception
            logg("No user/standard settings in ucOverviewTable.init_columns, message: " & ex.Message)
            Try
                gcGrid_control.MainView.RestoreLayoutFromXml(strSettings_standard_file_name)
            Catch ex2 As Exception
                logg("No fensavo_standard settings in ucOverviewTable.init_columns: " & ex2.Message)
            End Try
        End Try
        ' Footers and group footers are turned on regardless of which layout was loaded.
        gvGrid_view.OptionsView.ShowFooter = True
        gvGrid_view.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways

        ' Date detection runs before format_data. For the few fields that format_data names, it
        ' sets the Numeric format type, which replaces a DateTime type chosen here.
        format_dates()

        format_data()

    End Sub

    ''' <summary>
    ''' Sets fixed width limits for known fields and leaves all other columns free.
    ''' </summary>
    Private Sub set_min_max_width()
        For intColindex As Integer = 0 To gvGrid_view.Columns.Count - 1
            If gvGrid_view.Columns(intColindex).FieldName = "a_percent" Then
                ' The minimum width is the font size in points times 5 plus the row height. For
                ' example, 8.25 pt with 18-pixel rows gives 41.25 + 18 = 59.25, stored as 59.
                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Appearance.Row.Font.SizeInPoints * 5 + gvGrid_view.RowHeight

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "t_percent" Then
                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Appearance.Row.Font.SizeInPoints * 5 + gvGrid_view.RowHeight

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "k_percent" Then
                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Appearance.Row.Font.SizeInPoints * 5 + gvGrid_view.RowHeight

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "tak" Then

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_s" Then
                ' Keeps the status column between RowHeight + 1 and RowHeight + 2 pixels. The
                ' painted square is as wide as the cell is high, so it nearly fills the cell.
                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.RowHeight + 1
                gvGrid_view.Columns(intColindex).MaxWidth = gvGrid_view.RowHeight + 2

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_cr" Then

                ' Image columns are locked to their best width, so the user cannot resize them.
                gvGrid_view.Columns(intColindex).MaxWidth = gvGrid_view.Columns(intColindex).GetBestWidth
                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Columns(intColindex).GetBestWidth

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_mp" Then

                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Columns(intColindex).GetBestWidth
                gvGrid_view.Columns(intColindex).MaxWidth = gvGrid_view.Columns(intColindex).GetBestWidth

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_order_complete" Then

                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Columns(intColindex).GetBestWidth
                gvGrid_view.Columns(intColindex).MaxWidth = gvGrid_view.Columns(intColindex).GetBestWidth

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_warning" Then

                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Columns(intColindex).GetBestWidth
                gvGrid_view.Columns(intColindex).MaxWidth = gvGrid_view.Columns(intColindex).GetBestWidth

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_log_book" Then

                gvGrid_view.Columns(intColindex).MinWidth = gvGrid_view.Columns(intColindex).GetBestWidth
                gvGrid_view.Columns(intColindex).MaxWidth = gvGrid_view.Columns(intColindex).GetBestWidth

            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies numeric display formats and header alignment by exact field name. Fields not listed
    ''' keep whatever the restored layout gave them.
    ''' </summary>
    Private Sub format_data()
        For intColindex As Integer = 0 To gvGrid_view.Columns.Count - 1

            If gvGrid_view.Columns(intColindex).FieldName = "concurrent_orders" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "a_percent" Then
                gvGrid_view.Columns(intColindex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "t_percent" Then
                gvGrid_view.Columns(intColindex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "k_percent" Then
                gvGrid_view.Columns(intColindex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "tak" Then
                gvGrid_view.Columns(intColindex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "recalculated_cycles" Then
                gvGrid_view.Columns(intColindex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "recalculated_cycles2" Then
                gvGrid_view.Columns(intColindex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "stop_time_minutes" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "stop_time_hours" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "stop_time_seconds" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "stop_time_hh_mm" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_s" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            ElseIf gvGrid_view.Columns(intColindex).FieldName = tlFensavo.Tl(19) Then 'Current Order

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_cr" Then

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_mp" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_order_complete" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_warning" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "unbound_log_book" Then
                gvGrid_view.Columns(intColindex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            ElseIf gvGrid_view.Columns(intColindex).FieldName = "order_rem_hours" Then
                gvGrid_view.Columns(intColindex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            End If
        Next
    End Sub

    ''' <summary>
    ''' Guesses which columns hold dates by looking at up to the first 30 row handles. A column gets
    ''' the general date/time format "G" when a sampled value parses as a date but not as a number.
    ''' </summary>
    Private Sub format_dates()
        For Each currentColumn As Columns.GridColumn In gvGrid_view.Columns
            Try
                ' This is the smaller of 30 and the row count. For example, a table with 12 rows
                ' samples handles 0 to 11.
                Dim intValue_count As Object = 30
                If intValue_count > gvGrid_view.RowCount Then intValue_count = gvGrid_view.RowCount
                For intRowCount As Integer = 0 To intValue_count - 1
                    ' DBNull cells are skipped. The first non-null value that counts as a date
                    ' decides the column, and Exit For stops sampling it.
                    If IsDBNull(gvGrid_view.GetDataRow(intRowCount).Item(currentColumn.FieldName)) = False Then
                        Dim strDate As String = gvGrid_view.GetDataRow(intRowCount).Item(currentColumn.FieldName)
                        Dim dt As DateTime = Nothing
                        If DateTime.TryParse(strDate, dt) Then
                            Dim strCurrentValue As String = gvGrid_view.GetDataRow(intRowCount).Item(currentColumn.FieldName)
                            Dim dblValue As Double = Nothing
                            ' The number check keeps numeric columns from being formatted as dates
                            ' when their text also parses as a date.
                            If Double.TryParse(strCurrentValue, dblValue) = False Then
                                currentColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                currentColumn.DisplayFormat.FormatString = "G"
                                ' Any exception for one column, such as an unbound field with no
                                ' DataRow item, is swallowed so that the remaining columns are
                                ' still checked.
                                Exit For
                            End If
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try
        Next
    End Sub

    Private Sub translate_overview_standard()
        Try
            If Not gvGrid_view Is Nothing Then
                ' Every caption, including those set when the unbound columns are created, is
                ' replaced by the translation of its field name on each call.
                For intColIndex As Integer = 0 To gvGrid_view.Columns.Count - 1 'translate EXISTING COLUMNS
                    'caption as fieldname, get translation as variable and add to column
                    gvGrid_view.Columns(intColIndex).Caption = tlTable.translate(gvGrid_view.Columns(intColIndex).FieldName)
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in translate_overview_standard, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Public entry point for translation. data_source calls it after each bind.
    ''' </summary>
    Sub translate()
        translate_overview_standard()
    End Sub

    ''' <summary>
    ''' Runs on every bind. It makes the grid read-only, hides the navigator's append and remove
    ''' buttons and sets light grey odd rows.
    ''' </summary>
    Private Sub init_grid()
        gvGrid_view.OptionsBehavior.Editable = False
        gvGrid_view.OptionsView.EnableAppearanceOddRow = True
        gcGrid_control.EmbeddedNavigator.Buttons.Append.Visible = False
        gcGrid_control.EmbeddedNavigator.Buttons.Remove.Visible = False

        ' Total summaries are not recalculated automatically when the data changes.
        gvGrid_view.OptionsBehavior.AutoUpdateTotalSummary = False
        gvGrid_view.Appearance.OddRow.BackColor = System.Drawing.Color.LightGray
    End Sub

    'updated
    Private Sub standard_columns_overview_standard()
        ' Shows a fixed set of known fields, formats them and hides every other column through the
        ' final Else. The number of visible columns is then logged. use_standard_columns calls it
        ' only when the view exists.
        For intColIndex As Integer = 0 To gvGrid_view.Columns.Count - 1
            If gvGrid_view.Columns(intColIndex).FieldName.Equals("machine_id") Then

            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "stop_description" Then
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "concurrent_orders" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "A_percent" Then
                gvGrid_view.Columns(intColIndex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColIndex).MinWidth = 55
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "T_percent" Then
                gvGrid_view.Columns(intColIndex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColIndex).MinWidth = 55
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "K_percent" Then
                gvGrid_view.Columns(intColIndex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColIndex).MinWidth = 55
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "TAK_percent" Then
                gvGrid_view.Columns(intColIndex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "recalculated_cycles" Then
                gvGrid_view.Columns(intColIndex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "recalculated_cycles2" Then
                gvGrid_view.Columns(intColIndex).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                'hide columns
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "stop_time_minutes" Then
                gvGrid_view.Columns(intColIndex).Visible = False
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "stop_time_hours" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "stop_time_seconds" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                gvGrid_view.Columns(intColIndex).Visible = False
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "stop_time_hh_mm" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                gvGrid_view.Columns(intColIndex).Visible = False
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "unboud_s" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = tlFensavo.Tl(19) Then 'Current Order
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "unbound_cr" Then
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "unbound_mp" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "unbound_order_complete" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "unbound_warning" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "unbound_log_book" Then
                gvGrid_view.Columns(intColIndex).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            ElseIf gvGrid_view.Columns(intColIndex).FieldName = "object_description" Then
                gvGrid_view.Columns(intColIndex).Visible = False
            Else
                ' Any field not named above is hidden.
                gvGrid_view.Columns(intColIndex).Visible = False
            End If
        Next

        logg("Using standard grid layout in ucOverview_table.standard_columns_overview_standard. Showing " & gvGrid_view.VisibleColumns.Count.ToString & " of " & gvGrid_view.Columns.Count.ToString & " columns.")
    End Sub


    Private Sub use_standard_columns()
        If Not gvGrid_view Is Nothing Then standard_columns_overview_standard()
    End Sub


    'updated
    Private Sub GridView_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvGrid_view.CustomUnboundColumnData
        ' Computes each unbound cell from other fields of the same row. The row is cast to
        ' DataRowView, so the grid must be bound to a DataTable. Most branches have their own Try
        ' that falls back to a blank or error image. An exception in the warning branch goes to
        ' the outer Catch and is logged.
        Try

            If IsDBNull(e.Column.FieldName) = False Then
                If e.Column.FieldName Is Nothing Then Exit Sub
                Dim drv As DataRowView = e.Row
                If String.Compare(e.Column.FieldName, "unbound_cr") = 0 Then

                    Try
                        ' A cavity_reduction of zero shows as blank. A missing or non-numeric
                        ' value also gives blank.
                        Dim dblValue As Double = drv.Item("cavity_reduction")
                        If dblValue = 0 Then
                            e.Value = ""
                        Else
                            e.Value = dblValue
                        End If
                    Catch ex As Exception
                        e.Value = ""
                    End Try
                End If

                If String.Compare(e.Column.FieldName, "unbound_mp") = 0 Then

                    Try
                        ' strPriority_code and imgPriority_company are read as parallel arrays:
                        ' the image at the index of the matching code is shown. An empty code or
                        ' any error shows the error image, and a code with no match leaves the
                        ' value unset.
                        If drv.Item("machine_priority") <> "" Then
                            For intRowCount As Integer = 0 To imgPriority_company.Length - 1
                                If strPriority_code(intRowCount) = drv.Item("machine_priority") Then
                                    e.Value = imgPriority_company(intRowCount)
                                    Exit For
                                End If
                            Next
                        Else
                            e.Value = imgError
                        End If
                    Catch ex As Exception
                        e.Value = imgError
                    End Try
                End If

                ' The wrench appears only when number_of_new_log_book_records is greater than
                ' zero. Missing or DBNull values give blank.
                If e.Column.FieldName.Equals("unbound_log_book") Then
                    Try
                        If drv.Item("number_of_new_log_book_records") > 0 Then
                            e.Value = imgWrench
                        Else
                            e.Value = ""
                        End If
                    Catch ex As Exception
                        e.Value = ""
                    End Try
                End If

                ' The warning image appears only when last_id_key equals "drec".
                If e.Column.FieldName.Equals("unbound_warning") Then
                    If drv.Item("last_id_key").Equals("drec") Then
                        e.Value = imgWarning
                    Else
                        e.Value = ""
                    End If
                End If


                ' Every row gets the delete image. Whether it can be seen depends only on the
                ' column's visibility, set through show_delete_column.
                If e.Column.FieldName.Equals("unbound_delete") Then
                    e.Value = imgDelete
                End If

                'updated
                If e.Column.FieldName.Equals("unbound_order_complete") Then
                    Try
                        ' The alarm needs all of the following: concurrent_orders above zero,
                        ' show_warning_order_ready true, and remaining_order_time at or below the
                        ' user's Order_remaining_time. Then status must be "R", or "S" with an
                        ' empty stop_description. For example, with remaining 10, limit 15 and
                        ' status "R" the alarm shows, but status "S" with a stop description shows
                        ' blank.
                        If drv.Item("concurrent_orders") > 0 Then
                            If drv.Item("show_warning_order_ready") Then
                                If drv.Item("remaining_order_time") <= usFensavo.Order_remaining_time Then
                                    If drv.Item("status") = "R" Then
                                        e.Value = imgAlarm
                                    ElseIf drv.Item("status") = "S" And drv.Item("stop_description") = "" Then
                                        e.Value = imgAlarm
                                    Else
                                        e.Value = ""
                                    End If
                                Else
                                    e.Value = ""
                                End If
                            Else
                                e.Value = ""
                            End If
                        Else
                            e.Value = ""
                        End If
                    Catch ex As Exception
                        e.Value = ""
                    End Try
                End If
            End If
        Catch ex As Exception
            logg("Error in ucOverviewTable gridView_CustomUnbounColumnData, message: " & ex.Message)
        End Try

    End Sub

    'updated
    Private Sub add_unbound_column_running_orders_overview()
        ' Adds only the status column, at visible index 7. Unlike the standard variant, it does
        ' not check whether the column already exists.
        imageRepository.NullText = " "
        Dim icol As New GridColumn
        icol.VisibleIndex = 7
        icol.UnboundType = DevExpress.Data.UnboundColumnType.Object
        icol.ColumnEdit = imageRepository
        icol.Caption = "S"
        icol.FieldName = "unbound_s"
        icol.ColumnEdit.NullText = " "
        icol.OptionsColumn.AllowEdit = False
        icol.Visible = True
        icol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        gvGrid_view.Columns.Add(icol)
    End Sub

    ''' <summary>
    ''' Each column is added only if no column with that field name exists yet, so repeated
    ''' initialisation does not create duplicates. Visibility and positions set here are overridden
    ''' when init_columns hides all columns and restores the saved layout.
    ''' </summary>
    Private Sub add_unbound_column_overview_standard()
        imageRepository.NullText = " "
        Dim icol As GridColumn

        ' Status column whose cell is painted by paint_status rather than showing an image value.
        If gvGrid_view.Columns("unbound_s") Is Nothing Then
            icol = New GridColumn
            icol.VisibleIndex = 7
            icol.UnboundType = DevExpress.Data.UnboundColumnType.Object
            icol.ColumnEdit = imageRepository
            icol.Caption = "S"
            icol.FieldName = "unbound_s"
            icol.ColumnEdit.NullText = " "
            icol.OptionsColumn.AllowEdit = False
            icol.Visible = True
            icol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            gvGrid_view.Columns.Add(icol)
        End If

        ' The delete column starts hidden and is fixed to the right edge, so it stays in view
        ' while scrolling sideways. show_delete_column toggles it.
        If gvGrid_view.Columns("unbound_delete") Is Nothing Then
            icol = New GridColumn
            icol.UnboundType = DevExpress.Data.UnboundColumnType.Object
            icol.ColumnEdit = imageRepository
            icol.Caption = "Delete"
            icol.FieldName = "unbound_delete"
            icol.ColumnEdit.NullText = " "
            icol.OptionsColumn.AllowEdit = False
            icol.Visible = False
            icol.MaxWidth = icol.GetBestWidth
            icol.Fixed = Columns.FixedStyle.Right
            icol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            gvGrid_view.Columns.Add(icol)
        End If

        If gvGrid_view.Columns("unbound_log_book") Is Nothing Then
            icol = New GridColumn
            icol.VisibleIndex = 3
            icol.UnboundType = DevExpress.Data.UnboundColumnType.Object
            icol.ColumnEdit = imageRepository
            icol.Caption = "Log book"
            icol.FieldName = "unbound_log_book"
            icol.OptionsColumn.AllowEdit = False
            icol.MaxWidth = icol.GetBestWidth
            icol.Visible = True
            icol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            gvGrid_view.Columns.Add(icol)
        End If

        If gvGrid_view.Columns("unbound_warning") Is Nothing Then
            icol = New GridColumn
            icol.VisibleIndex = 2
            icol.UnboundType = DevExpress.Data.UnboundColumnType.Object
            icol.ColumnEdit = imageRepository
            icol.Caption = "Warning"
            icol.FieldName = "unbound_warning"
            icol.OptionsColumn.AllowEdit = False
            icol.MaxWidth = icol.GetBestWidth
            icol.Visible = True
            icol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            gvGrid_view.Columns.Add(icol)
        End If

        If gvGrid_view.Columns("unbound_order_complete") Is Nothing Then
            icol = New GridColumn
            icol.VisibleIndex = 1
            icol.UnboundType = DevExpress.Data.UnboundColumnType.Object
            icol.ColumnEdit = imageRepository
            icol.Caption = "Order complete"
            icol.FieldName = "unbound_order_complete"
            icol.OptionsColumn.AllowEdit = False
            icol.MaxWidth = icol.GetBestWidth
            icol.Visible = True
            icol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            gvGrid_view.Columns.Add(icol)
        End If

        ' CR is a Decimal unbound column with no image editor. Its value comes from
        ' cavity_reduction in CustomUnboundColumnData.
        If gvGrid_view.Columns("unbound_cr") Is Nothing Then
            icol = New GridColumn
            icol.VisibleIndex = 14
            icol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
            icol.Caption = "CR"
            icol.FieldName = "unbound_cr"
            icol.OptionsColumn.AllowEdit = False
            icol.Visible = True
            gvGrid_view.Columns.Add(icol)
        End If

        If gvGrid_view.Columns("unbound_mp") Is Nothing Then
            icol = New GridColumn
            icol.VisibleIndex = 15
            icol.UnboundType = DevExpress.Data.UnboundColumnType.Object
            icol.ColumnEdit = imageRepository
            icol.Caption = "MP"
            icol.FieldName = "unbound_mp"
            icol.MaxWidth = icol.GetBestWidth
            icol.Visible = True
            icol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            gvGrid_view.Columns.Add(icol)
        End If
    End Sub

    Private Sub add_unbound_column()
        ' The standard image columns are added when no custom user view is active. They are also
        ' added when the custom view is machine_overview and the control was built with intType
        ' equal to OVERVIEW_STANDARD.
        If custom_user_view = False Or
            (custom_overview_menu_name.Equals("machine_overview") AndAlso intType = OVERVIEW_STANDARD) Then
            add_unbound_column_overview_standard()

        End If
    End Sub

    ''' <summary>
    ''' Records the focused handle so data_source can restore it after a rebind, then passes the
    ''' change on to listeners through RowSelected.
    ''' </summary>
    Public Sub gvGrid_view_Selection_Changed(sender As Object, e As Views.Base.FocusedRowChangedEventArgs) Handles gvGrid_view.FocusedRowChanged
        intSelected_row = e.FocusedRowHandle
        RaiseEvent RowSelected(sender, e)

    End Sub

    ''' <summary>
    ''' Records the first visible row so a rebind can scroll back to it.
    ''' </summary>
    Public Sub gvGrid_view_TopRow_Changed(sender As Object, e As System.EventArgs) Handles gvGrid_view.TopRowChanged
        intSelected_top_row = gvGrid_view.TopRowIndex
    End Sub

    Public Sub gvGrid_view_Row_Click(sender As Object, e As Views.Grid.RowClickEventArgs) Handles gvGrid_view.RowClick

    End Sub

    ''' <summary>
    ''' These wrappers expose the grid's selection count and focused handle without exposing the
    ''' grid view.
    ''' </summary>
    Function get_selected_row_count() As Integer
        Return gvGrid_view.SelectedRowsCount
    End Function

    Function get_focused_row_handler() As Integer
        Return gvGrid_view.FocusedRowHandle
    End Function

    ''' <summary>
    ''' Builds a Transaction from the focused row. When no row has focus it returns an empty
    ''' Transaction, never Nothing.
    ''' </summary>
    Function get_selected_transaction() As Transaction
        Dim transx As Transaction = New Transaction
        Try
            Dim dr As DataRow = gvGrid_view.GetFocusedDataRow
            ' get_safe_value turns missing columns and DBNull into empty strings, so each property
            ' gets a string even when the table lacks that field.
            If dr Is Nothing = False Then
                transx.Machine_id = get_safe_value(dr, "machine_id")
                transx.Machine_description = get_safe_value(dr, "object_description")
                transx.Department = get_safe_value(dr, "department")
                transx.Department_description = get_safe_value(dr, "department_description")
                transx.Erp_connection_type = get_safe_value(dr, "erp_connection_type")
                transx.Erp_resource = get_safe_value(dr, "erp_resource")
                transx.Part_no = get_safe_value(dr, "part_no")
                transx.Green_limit = get_safe_value(dr, "bar_green_limit")
                transx.Yellow_limit = get_safe_value(dr, "bar_yellow_limit")
                transx.Machine_priority = get_safe_value(dr, "machine_priority")
                ' manual_machine is read directly and falls back to False when it is missing,
                ' DBNull or not convertible.
                Try
                    transx.Manual_machine = dr("manual_machine")
                Catch ex As Exception
                    transx.Manual_machine = False
                End Try

                transx.Stop_reason_category = get_safe_value(dr, "stop_reason_category")
            End If

        Catch ex As Exception

        End Try
        Return transx
    End Function

    ''' <summary>
    ''' Returns a new, empty Order when no row has focus or reading the row fails.
    ''' </summary>
    Function get_selected_order() As Order
        Dim ordSelected As Order = New Order
        Try
            Dim dr As DataRow = gvGrid_view.GetFocusedDataRow
            If dr Is Nothing = False Then
                ordSelected = get_order(dr)
            End If
        Catch ex As Exception

        End Try
        Return ordSelected
    End Function


    ''' <summary>
    ''' Returns the column's value as a String. For example, the number 42 becomes "42". A missing
    ''' column, DBNull or any exception gives an empty string.
    ''' </summary>
    Private Function get_safe_value(drSelected_row As DataRow, strCol_name As String) As String
        Try
            If drSelected_row.Table.Columns.Contains(strCol_name) = True Then
                ' IIf evaluates both branches, and reading a DBNull item does not throw, so this
                ' is the only place a DBNull is turned into "".
                Return IIf(IsDBNull(drSelected_row(strCol_name)), "", drSelected_row(strCol_name))
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Picks the source field names for one of four reporting periods. For example, overview_info 3
    ''' makes the A_percent tooltip divide runtime_24h by cycles_24h.
    ''' </summary>
    Private Sub load_column_names()
        Select Case intOverview_info
            ' For 1 and 4 the order values use the today_order fields, while 2 and 3 use the same
            ' field for the overall and the order value.
            Case 1
                strRun_time = "sumofrun_time"
                strCycle = "sumofcycles"
                strCycle_order = "today_order_cycles"
                strRun_time_order = "today_order_run_time"
                strQuality = "q_today"
                strEE = "ee_today"
                strC2 = "today_c2"
                strP_today = "p_today"
                strStop_time = "sumofstop_time"
            Case 2
                strRun_time = "current_shift_runtime"
                strRun_time_order = "current_shift_runtime"
                strCycle_order = "current_shift_cycles"
                strCycle = "current_shift_cycles"
                strQuality = "q_shift"
                strEE = "ee_shift"
                strC2 = "today_c2"
                strP_today = "p_shift"
                strStop_time = "current_shift_calendar_stop_time"
            Case 3
                strRun_time = "runtime_24h"
                strCycle = "cycles_24h"
                strCycle_order = "cycles_24h"
                strRun_time_order = "runtime_24h"
                strQuality = "q_24h"
                strEE = "ee_24h"
                strC2 = "c2_24h"
                strP_today = "p_24h"
                strStop_time = "stoptime_24h_calendar"
            Case 4
                strRun_time = "sumofrun_time"
                strCycle = "sumofcycles"
                strCycle_order = "today_order_cycles"
                strRun_time_order = "today_order_run_time"
                strQuality = "q_today_calendar"
                strEE = "ee_today_calendar"
                strC2 = "today_c2"
                strP_today = "p_today_calendar"
                strStop_time = "today_calendar_stoptime"
        End Select
    End Sub

    ''' <summary>
    ''' Hands each cell to a painter by field name. A field name ending in "#" is treated as holding
    ''' a colour name and drawn as a swatch.
    ''' </summary>
    Private Sub draw_status_indicators_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles gvGrid_view.CustomDrawCell
        If e.Column.FieldName = "T_percent" Then
            Dim currentView As GridView = CType(sender, GridView)
            paint_T_percent(currentView, e)
        End If

        If e.Column.FieldName = "A_percent" Then
            Dim currentView As GridView = CType(sender, GridView)
            paint_A_percent(currentView, e)
        End If

        If e.Column.FieldName = "K_percent" Then
            Dim currentView As GridView = CType(sender, GridView)
            paint_K_percent(currentView, e)
        End If
        If e.Column.FieldName = "unbound_s" Then
            Dim currentView As GridView = CType(sender, GridView)
            paint_status(currentView, e)
        End If

        'nytt
        If e.Column.FieldName.EndsWith("#") Then
            ' The field name is passed on so the painter reads the colour text from that same
            ' column.
            Dim currentView As GridView = CType(sender, GridView)
            paint_color_field(currentView, e, e.Column.FieldName)

        End If
    End Sub

    ''' <summary>
    ''' Reads the cell text as a colour name through get_desired_color. DBNull, an empty value or an
    ''' exception leaves the swatch light grey. Only the square is drawn, because e.Handled stops
    ''' the grid's default drawing and no text is drawn here.
    ''' </summary>
    Private Sub paint_color_field(currentView As GridView, e As RowCellCustomDrawEventArgs, strField_name As String)
        Dim bgBrush As Brush = Brushes.LightGray
        If Not e Is Nothing Then
            'background color
            Dim rec As Rectangle = e.Bounds
            Try
                'set color based on status
                If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns(strField_name))) Then
                    Dim strFound_field As String = currentView.GetRowCellValue(e.RowHandle, currentView.Columns(strField_name))
                    If Not String.IsNullOrEmpty(strFound_field) Then
                        bgBrush = get_desired_color(strFound_field)
                    End If
                End If
            Catch ex As Exception
                logg("Exception in ucOverviewTable paint_status, message: " & ex.Message)
                bgBrush = Brushes.LightGray
            End Try

            ' The swatch is a square as wide as the cell is high. For example, an 18-pixel row
            ' gives an 18 by 18 square at the left of the cell.
            rec.Width = rec.Height
            'colored indicator
            e.Graphics.FillRectangle(bgBrush, rec)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Status colours: "R" is green, and "S" uses the stop reason colour or yellow depending on
    ''' stop_code. Any other status stays red, and an exception such as a DBNull status also gives
    ''' red.
    ''' </summary>
    Private Sub paint_status(currentView As GridView, e As RowCellCustomDrawEventArgs)
        Dim bgBrush As Brush = Brushes.Red
        If Not e Is Nothing Then
            'background color

            Dim rec As Rectangle = e.Bounds

            ' DBNull stop codes and colours are turned into empty strings before they are
            ' compared.
            Try 'set color based on status
                Dim strStatus As String = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("status"))
                Dim strStop_code As String = ""
                If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_code"))) Then strStop_code = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_code"))
                Dim strStop_reason_color As String = ""
                If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_reason_color"))) Then strStop_reason_color = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_reason_color"))
                If strStop_code Is Nothing Then strStop_code = ""
                If strStatus.Equals("R") Then
                    bgBrush = Brushes.Green
                ElseIf strStatus.Equals("S") And Trim(strStop_code) <> "-" Then
                    bgBrush = get_desired_color(strStop_reason_color)
                ElseIf strStatus.Equals("S") And (Trim(strStop_code) = "-" Or strStop_code.Equals("")) Then
                    bgBrush = Brushes.Yellow
                End If

            Catch ex As Exception
                logg("Exception in ucOverviewTable paint_status, message: " & ex.Message)
                bgBrush = Brushes.Red
            End Try
            ' Text is drawn first over the whole cell. The coloured square is then filled on top
            ' of its left part.
            e.Appearance.DrawString(e.Cache, e.DisplayText, rec)

            rec.Width = rec.Height
            'colored indicator
            e.Graphics.FillRectangle(bgBrush, rec)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' K_percent compares the value with the row's q_yellow_limit and q_green_limit. Zero is grey.
    ''' Otherwise red rises to yellow, then green, and the later check wins. For example, with
    ''' limits 80 and 95, a value of 50 is red, 85 yellow and 97 green.
    ''' </summary>
    Private Sub paint_K_percent(currentView As GridView, e As RowCellCustomDrawEventArgs)
        Dim bgBrush As Brush = Brushes.Red
        Dim rec As Rectangle = e.Bounds

        Try
            ' A DBNull or non-numeric cell makes this conversion throw, which leads to grey.
            ' Converting to Integer rounds, so 94.6 counts as 95.
            Dim intValue As Integer = e.CellValue
            Dim intYellow_limit As Integer = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("q_yellow_limit"))
            Dim intGreen_limit As Integer = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("q_green_limit"))
            If intValue = 0 Then
                bgBrush = Brushes.Gray
            Else
                bgBrush = Brushes.Red
                If intValue >= intYellow_limit Then bgBrush = Brushes.Yellow
                If intValue >= intGreen_limit Then bgBrush = Brushes.Green
            End If
        Catch ex As Exception
            bgBrush = Brushes.Gray
        End Try

        e.Appearance.DrawString(e.Cache, e.DisplayText, rec)

        rec.Width = rec.Height
        'colored indicator
        e.Graphics.FillRectangle(bgBrush, rec)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' A_percent colours the distance from 100 against the row's speed_deviation_yellow_limit. Zero
    ''' and conversion errors are grey.
    ''' </summary>
    Private Sub paint_A_percent(currentView As GridView, e As RowCellCustomDrawEventArgs)
        Dim rec As Rectangle = e.Bounds
        Dim bgBrush As Brush = Brushes.Gray
        Try
            Dim intValue As Integer = e.CellValue
            If intValue = 0 Then
                bgBrush = Brushes.Gray
            Else
                bgBrush = Brushes.Red
                ' The deviation is the absolute difference from 100. For example, 80 and 120 both
                ' give 20, which stays red with a limit of 10.
                Dim intValue2 As Integer = 100 - intValue
                intValue2 = Math.Abs(intValue2)
                Dim ival3 As Integer = Math.Abs(100 - intValue)
                If intValue2 <= currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_deviation_yellow_limit")) Then bgBrush = Brushes.Yellow
                If ival3 <= currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_deviation_yellow_limit")) Then bgBrush = Brushes.Green
                ' When speed_over_100 is true, any value above 100 is green, however far it is
                ' from 100.
                If currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_over_100")) = True AndAlso intValue > 100 Then bgBrush = Brushes.Green
            End If
        Catch ex As Exception
            bgBrush = Brushes.Gray
        End Try
        e.Appearance.DrawString(e.Cache, e.DisplayText, rec)

        rec.Width = rec.Height
        'colored indicator
        e.Graphics.FillRectangle(bgBrush, rec)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' T_percent uses the row's bar limits. A limit that is missing, zero or unreadable takes a
    ''' default of 90 for green and 50 for yellow.
    ''' </summary>
    Private Sub paint_T_percent(currentView As GridView, e As RowCellCustomDrawEventArgs)

        Dim rec As Rectangle = e.Bounds
        Dim intGreen_limit As Integer
        Try
            intGreen_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("bar_green_limit"))
        Catch ex As Exception
            intGreen_limit = 0
        End Try

        ' A zero limit counts as "not set", so a real limit of 0 cannot be used.
        If intGreen_limit = 0 Then intGreen_limit = 90

        Dim intYellow_limit As Integer
        Try
            intYellow_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("bar_yellow_limit"))
        Catch ex As Exception
            intYellow_limit = 0
        End Try

        If intYellow_limit = 0 Then intYellow_limit = 50

        Dim bgBrush As Brush = Brushes.Red
        ' With the default limits, 70 is yellow, 95 is green and 30 is red. A DBNull cell stays
        ' red.
        If Not IsDBNull(e.CellValue) AndAlso e.CellValue >= intYellow_limit Then bgBrush = Brushes.Yellow
        If Not IsDBNull(e.CellValue) AndAlso e.CellValue >= intGreen_limit Then bgBrush = Brushes.Green
        e.Appearance.DrawString(e.Cache, e.DisplayText, rec)

        rec.Width = rec.Height
        'colored indicator
        e.Graphics.FillRectangle(bgBrush, rec)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Maps a colour name to a brush. Nothing, "Automatic", "-" and "" all give red, as does any
    ''' exception.
    ''' </summary>
    Private Function get_desired_color(strStop_reason_color As String) As Brush
        Try
            If strStop_reason_color Is Nothing Then Return Brushes.Red
            If strStop_reason_color.Equals("Automatic") Then Return Brushes.Red

            If strStop_reason_color.Equals("-") Or strStop_reason_color.Equals("") Then
                Return Brushes.Red
            Else

                ' Color.FromName resolves the text as a known colour name. The brush is created
                ' once per name and reused from dictBrush_cache.
                If Not dictBrush_cache.ContainsKey(strStop_reason_color) Then dictBrush_cache(strStop_reason_color) = New System.Drawing.SolidBrush(System.Drawing.Color.FromName(strStop_reason_color))
                Return dictBrush_cache(strStop_reason_color)
            End If
        Catch ex As Exception


        End Try

        Return Brushes.Red
    End Function

    Private Sub tooltipController1_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        Try
            ' Tooltips are produced only for this grid, and only when the pointer is over a data
            ' cell.
            If e.SelectedControl IsNot Me.gcGrid_control Then Return
            Dim info As DevExpress.Utils.ToolTipControlInfo = Nothing

            ' Retrieve the view at the mouse pointer position 
            Dim view As GridView = CType(Me.gcGrid_control.GetViewAt(e.ControlMousePosition), GridView)
            ' GetViewAt can return Nothing outside a view, so the handler returns early and no
            ' tooltip is set.
            If view Is Nothing Then Return
            ' Get the information about the hovered element
            Dim hi As ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
            ' The tooltip object key joins the hit-test kind and the row handle, and is passed to
            ' the ToolTipControlInfo created below.
            If hi.HitTest = ViewInfo.GridHitTest.RowCell Then
                ' Specify the cell coordinates as the object under the pointer 
                Dim o As Object = hi.HitTest.ToString & hi.RowHandle.ToString

                ' The text depends on the column. Columns not listed below get an empty tooltip
                ' text.
                Dim strColumn As String = hi.Column.FieldName
                Dim intRow As Integer = hi.RowHandle
                Dim strTooltip_text As String = ""

                ' The warning tooltip appears under the same "drec" condition that shows the
                ' warning image.
                If strColumn.Equals("unbound_warning") Then
                    If gvGrid_view.GetRow(intRow).Item("last_id_key").Equals("drec") Then
                        strTooltip_text = tlFensavo.Tl(74) & "!"
                    End If
                ElseIf strColumn.Equals("A_percent") Then
                    ' Speed text is built from the period-dependent columns chosen by
                    ' load_column_names.
                    strTooltip_text = calculate_a_percent_tooltip(intRow)
                ElseIf strColumn.Equals("unbound_s") Then
                    ' A running machine, or a stopped one with a stop description, shows
                    ' last_update. A stop with "-" or no description shows previous_stop_time.
                    Dim strStatus As String = gvGrid_view.GetRow(intRow).Item("status")
                    Dim strStop_Reason As String = gvGrid_view.GetRow(intRow).Item("stop_description")
                    If strStatus.Equals("R") Then
                        strTooltip_text = gvGrid_view.GetRow(intRow).Item("last_update")
                    ElseIf strStatus.Equals("S") And (Not strStop_Reason.Equals("-") And Not strStop_Reason.Equals("")) Then
                        strTooltip_text =
                            gvGrid_view.GetRow(intRow).Item("last_update")
                    ElseIf strStatus.Equals("S") And (strStop_Reason.Equals("-") Or strStop_Reason.Equals("")) Then
                        strTooltip_text = gvGrid_view.GetRow(intRow).Item("previous_stop_time")
                    End If

                ElseIf strColumn.Equals("O") Then 'order column
                    ' DBNull remaining time counts as 0, which takes the branch that shows a dash
                    ' instead of order_finished.
                    Dim dblRemaining_order_time As Double
                    If Not IsDBNull(gvGrid_view.GetRow(intRow).Item("remaining_order_time")) Then
                        dblRemaining_order_time = gvGrid_view.GetRow(intRow).Item("remaining_order_time")
                    Else
                        dblRemaining_order_time = 0
                    End If
                    ' The remaining time is rounded to two decimals. For example, 3.456 is shown
                    ' as 3.46.
                    Dim strText As String = tlFensavo.Tl(397) & " " & Math.Round(dblRemaining_order_time, 2) & vbNewLine
                    If dblRemaining_order_time <= 0 Then
                        strText &= tlFensavo.Tl(593) & " - " & vbNewLine & tlFensavo.Tl(604) & " " & gvGrid_view.GetRow(intRow).Item("part_no")
                    Else
                        strText = strText & tlFensavo.Tl(593) & " " & gvGrid_view.GetRow(intRow).Item("order_finished") & vbNewLine & tlFensavo.Tl(604) & " " & gvGrid_view.GetRow(intRow).Item("part_no")
                    End If
                    strTooltip_text = strText
                ElseIf strColumn.Equals("unbound_mp") Then 'machine priority
                    ' A default text is kept unless the row's priority code matches an entry. The
                    ' match uses the same parallel arrays as the MP image, so the description
                    ' lines up with the image shown.
                    strTooltip_text = tlFensavo.Tl(752)
                    If gvGrid_view.GetRow(intRow).Item("machine_priority").Equals("") = False Then
                        For i As Integer = 0 To imgPriority_company.Length - 1
                            If strPriority_code(i) = gvGrid_view.GetRow(intRow).Item("machine_priority") Then
                                strTooltip_text = tlFensavo.Tl(702) & " " & strPriority_description(i)
                                Exit For
                            End If
                        Next
                    End If
                End If

                ' Create a ToolTipControlInfo object passing to it the cell coordinates and the tooltip text
                info = New DevExpress.Utils.ToolTipControlInfo(o, strTooltip_text)
            End If

            ' Set ToolTipControlInfo to the ToolTipControllerEventArgs.Info property 
            If Not (info Is Nothing) Then e.Info = info
        Catch ex As Exception
            logg("Error in ucOverview_table.GetActiveObjectInfo: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Real speed is (order run time / order cycles) / divide_cycle_factor, and the standard is
    ''' planned_cycle_time / divide_cycle_factor. Method "1" shows them as they are, "2" as 60 /
    ''' value and "3" as 3600 / value. For example, run time 3600, 120 cycles and factor 1 give 30,
    ''' shown as 2 under method 2 and 120 under method 3.
    ''' </summary>
    Private Function calculate_a_percent_tooltip(intRow As Integer) As String
        Dim dblSpeed As Double = 0
        Dim dblSpeed_std As Double = 0
        Dim strResp0_text As String
        Try
            ' overview_info must have been set first, because the column names read here are
            ' Nothing until then.
            dblSpeed = ((gvGrid_view.GetRow(intRow).Item(strRun_time_order) / gvGrid_view.GetRow(intRow).Item(strCycle_order)) / gvGrid_view.GetRow(intRow).Item("divide_cycle_factor"))
            dblSpeed_std = (gvGrid_view.GetRow(intRow).Item("planned_cycle_time") / gvGrid_view.GetRow(intRow).Item("divide_cycle_factor"))
            Dim strSpeed As String
            Dim strSpeed_std As String
            Select Case gvGrid_view.GetRow(intRow).Item("cycle_calculate_method")
                Case "1"
                    strSpeed = tlFensavo.Tl(636) & " " & Math.Round(dblSpeed, 2)
                    strSpeed_std = tlFensavo.Tl(1533) & " " & Math.Round(dblSpeed_std, 2)
                Case "2"
                    strSpeed = tlFensavo.Tl(636) & " " & Math.Round((60 / (dblSpeed)), 2)
                    strSpeed_std = tlFensavo.Tl(1533) & " " & Math.Round((60 / (dblSpeed_std)), 2)
                Case "3"
                    strSpeed = tlFensavo.Tl(636) & " " & Math.Round((3600 / (dblSpeed)), 2)
                    strSpeed_std = tlFensavo.Tl(1533) & " " & Math.Round((3600 / (dblSpeed_std)), 2)
            End Select

            strResp0_text = strSpeed & vbNewLine & strSpeed_std
        Catch ex As Exception
            ' Any failure, such as a missing column or DBNull, gives an empty tooltip.
            strResp0_text = ""
        End Try

        Return strResp0_text
    End Function

    ''' <summary>
    ''' Row select mode is set only when enabling multi-select.
    ''' </summary>
    Public Sub select_multiple_rows(p1 As Boolean)
        gvGrid_view.OptionsSelection.MultiSelect = p1
        If p1 = True Then
            gvGrid_view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
        End If
        ' The flag is stored so that data_source applies the same multi-select setting again after
        ' each rebind.
        bolMulti_select = p1
    End Sub

    ''' <summary>
    ''' Returns one Order per selected row handle. An exception stops the loop and returns the
    ''' orders collected so far.
    ''' </summary>
    Public Function get_selected_orders() As ArrayList
        Dim alSelected_orders As ArrayList = New ArrayList
        Try
            Dim arr As Integer() = gvGrid_view.GetSelectedRows()
            For Each element As Integer In arr
                Dim dr As DataRow = gvGrid_view.GetDataRow(element)
                ' Group rows have no DataRow, and GetDataRow returns Nothing for them, so they are
                ' skipped.
                If dr Is Nothing = False Then
                    Dim ordSelected_order As Order = get_order(dr)
                    alSelected_orders.Add(ordSelected_order)
                End If
            Next
        Catch ex As Exception

        End Try
        Return alSelected_orders
    End Function

    ''' <summary>
    ''' Builds an Order from any row of this table. Text fields come through get_safe_value, and
    ''' each numeric field is parsed from its string form, with 0 where the column is missing,
    ''' DBNull or not parsable.
    ''' </summary>
    Public Function get_order(drSelected_row As DataRow) As Order
        Dim dttStart As DateTime = Now
        Dim ordOrder As Order = New Order
        ordOrder.Card_no = get_safe_value(drSelected_row, "card_no")
        ordOrder.Machine_id = get_safe_value(drSelected_row, "machine_id")
        ordOrder.Part_description = get_safe_value(drSelected_row, "part_description")
        ordOrder.Part_no = get_safe_value(drSelected_row, "part_no")
        ' TryParse uses the current culture, so the decimal separator in the cell text must match
        ' it.
        If Not Double.TryParse(get_safe_value(drSelected_row, "run_time"), ordOrder.Run_time) Then ordOrder.Run_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "stop_time"), ordOrder.Stop_time) Then ordOrder.Stop_time = 0
        ordOrder.Starttime = get_safe_value(drSelected_row, "start_date")
        ordOrder.Endtime = get_safe_value(drSelected_row, "stop_date")
        ordOrder.Work_order_no = get_safe_value(drSelected_row, "work_order_no")
        If Not Double.TryParse(get_safe_value(drSelected_row, "planned_qty"), ordOrder.Planned_quantity) Then ordOrder.Planned_quantity = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "good_prod_qty"), ordOrder.Good_qty_order) Then ordOrder.Good_qty_order = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "erp_prod_qty"), ordOrder.Erp_prod_qty) Then ordOrder.Erp_prod_qty = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "scrap_qty"), ordOrder.Scrap_qty) Then ordOrder.Scrap_qty = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "erp_scrap_qty"), ordOrder.Erp_scrap_qty) Then ordOrder.Erp_scrap_qty = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "planned_total_time"), ordOrder.Plan_time) Then ordOrder.Plan_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "planned_setup_time"), ordOrder.Plan_setup_time) Then ordOrder.Plan_setup_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "setup_time"), ordOrder.Setup_time) Then ordOrder.Setup_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "planned_unit_time"), ordOrder.Plan_unit_time) Then ordOrder.Plan_unit_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "unit_time"), ordOrder.Unit_time) Then ordOrder.Unit_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "planned_cycle_time"), ordOrder.Plan_cycle_time) Then ordOrder.Plan_cycle_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "real_cycle_time"), ordOrder.Cycle_time) Then ordOrder.Cycle_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "cycles"), ordOrder.Cycles) Then ordOrder.Cycles = 0
        If Not Long.TryParse(get_safe_value(drSelected_row, "stop_time_during_prod_time"), ordOrder.stop_time_during_prod_time) Then ordOrder.stop_time_during_prod_time = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "total_time"), ordOrder.total_time) Then ordOrder.total_time = 0
        ' planned_qty and planned_total_time are each read twice, so Plan_qty matches
        ' Planned_quantity and planned_total_time_seconds matches Plan_time.
        If Not Double.TryParse(get_safe_value(drSelected_row, "planned_qty"), ordOrder.Plan_qty) Then ordOrder.Plan_qty = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "planned_total_time"), ordOrder.planned_total_time_seconds) Then ordOrder.planned_total_time_seconds = 0
        If Not Double.TryParse(get_safe_value(drSelected_row, "machine_prod_qty"), ordOrder.machine_prod_qty) Then ordOrder.machine_prod_qty = 0
        Dim dttEnd As DateTime = Now
        Dim tsEnd As TimeSpan = dttEnd - dttStart
        Return ordOrder
    End Function
End Class
