' Shows rows from a DataTable in a read-only DevExpress grid in one of three modes, which the
' constructor fixes through intType, and adds computed unbound columns to fit that mode. Setting
' data_source does most of the work. It clears and rebinds the columns, appends the unbound
' columns, then runs init_columns to load settings, restore a layout or fall back to the standard
' column set, and set captions. After that it formats date columns and selects the first row. The
' grid fills unbound cells on demand through CustomUnboundColumnData, which reads the bound
' columns of the same row. The get_selected_* functions turn the focused row into strings or a
' Transaction. Several members share state: intType, strFunction_name, the two settings file names
' built from StrCompany_id and usFensavo.Username, and an image cache.
Imports System
Imports System.IO
Imports System.Collections.Generic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports System.Windows.Forms
''' <summary>
''' A user control that holds gcGrid_control and its view gvGrid_view. Every member works on that
''' one view, so one instance shows one table in one mode.
''' </summary>
Public Class ucTransactionTable
    ''' <summary>
    ''' Created in the constructor around gcGrid_control. The function_name setter writes to it, so
    ''' that setter can only run once construction has finished.
    ''' </summary>
    Dim lhLayout_handler As Layout_Handler
    Private strSettings_file_name As String
    Private strSettings_standard_file_name As String
    ''' <summary>
    ''' Read once, when the instance is created, from the current directory at that moment. It ends
    ''' with a separator, so calculate_file_name can append a file name directly.
    ''' </summary>
    Private strSettings_path As String = System.IO.Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "user_files" + Path.DirectorySeparatorChar
    ''' <summary>
    ''' Used as the ColumnEdit of the unbound_s column, so the Image objects that
    ''' CustomUnboundColumnData places in e.Value show as pictures instead of text.
    ''' </summary>
    Private imageRepository As New RepositoryItemPictureEdit
    ''' <summary>
    ''' Keyed by the full path passed to get_image. Each distinct file is loaded once per control
    ''' and then shared by every row that shows it; nothing here ever removes an entry.
    ''' </summary>
    Private dicImages As New Dictionary(Of String, Image)
    ''' <summary>
    ''' Returns the cached image for strPath, or loads it from disk and caches it. If Image.FromFile
    ''' throws, nothing is stored, so the next call for that path tries the file again and the
    ''' caller's Catch handles the error.
    ''' </summary>
    Private Function get_image(ByVal strPath As String) As Image
        Dim img As Image = Nothing
        If Not dicImages.TryGetValue(strPath, img) Then
            img = Image.FromFile(strPath)
            dicImages(strPath) = img
        End If
        Return img
    End Function
    ''' <summary>
    ''' Set only in the constructor and compared against the three shared constants below. A value
    ''' other than 1, 2 or 3 matches no branch, so no unbound columns, standard columns, file names
    ''' or captions are produced for it.
    ''' </summary>
    Dim intType As Integer
    ''' <summary>
    ''' Callers pass one of these values to New to choose the mode. They also decide which source
    ''' columns get_selected_date reads.
    ''' </summary>
    Public Shared TRANSACTIONS_TODAY As Integer = 1
    Public Shared HISTORICAL_TRANSACTIONS_DAY_AND_WEEK As Integer = 2
    Public Shared HISTORICAL_TRANSACTIONS_HOUR As Integer = 3
    Dim strFunction_name As String
    ''' <summary>
    ''' The initial font size in points. The constructor replaces it through the character_size
    ''' setter with usFensavo.character_size.
    ''' </summary>
    Dim sngCharacter_size As Single = 8.25F

    ''' <summary>
    ''' Raised from gvGrid_view_Selection_Changed on each change of the focused row. It passes on
    ''' the grid's own sender and FocusedRowChangedEventArgs.
    ''' </summary>
    Public Event RowSelected(ByVal sender As Object, ByVal e As EventArgs)
    Public Property character_size() As Single
        Get
            Return sngCharacter_size
        End Get
        Set(ByVal value As Single)
            ' Clamps the size to the range 5 to 30, so 40 is stored as 30 and 3 as 5.
            ' set_grid_font then applies it at once to the rows, headers and row heights.
            If value < 5 Then
                sngCharacter_size = 5
            ElseIf value > 30 Then
                sngCharacter_size = 30
            Else
                sngCharacter_size = value
            End If
            set_grid_font()
        End Set
    End Property
    Public WriteOnly Property select_row_by_handle() As Integer
        Set(ByVal value As Integer)
            Try
                ' If the grid rejects the handle with an exception, focus falls back to handle 0,
                ' the first row.
                gvGrid_view.FocusedRowHandle = value
            Catch
                gvGrid_view.FocusedRowHandle = 0
            End Try
        End Set
    End Property
    Public Property data_source() As DataTable
        Get
            ' Returns the same DataTable that was last assigned, or Nothing before any assignment.
            Return CType(gcGrid_control.DataSource, DataTable)
        End Get
        Set(ByVal value As DataTable)
            ' BeginUpdate holds back repainting while columns are rebuilt. EndUpdate sits in a
            ' separate Try below, so it still runs when the first block fails and its error is
            ' only logged.
            gcGrid_control.BeginUpdate()
            Try
                ' Removes every old column, including unbound ones from an earlier binding.
                ' Without this, add_unbound_column would append a second unbound_s or
                ' unbound_cycles column on each new table.
                gvGrid_view.Columns.Clear()
                gcGrid_control.DataSource = Nothing
                gcGrid_control.DataSource = value
                ' Unbound columns must exist before init_columns runs, so that the restored layout
                ' and the standard column rules can find them by field name.
                add_unbound_column()
                init_columns()

            Catch ex As Exception
                logg("Error in data_source Set property, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            Try
                gcGrid_control.EndUpdate()

                ' Selection and date formatting happen after EndUpdate, once the rows of the new
                ' table can be read through the view.
                gvGrid_view.ClearSelection()
                gvGrid_view.SelectRow(0)
                gvGrid_view.OptionsBehavior.AutoExpandAllGroups = True
                gvGrid_view.OptionsView.ColumnAutoWidth = False
                format_dates()
                gvGrid_view.OptionsMenu.ShowConditionalFormattingItem = True
            Catch ex As Exception
                logg("Exception in ucTransactionTable - data_source setting_persistent_settings, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The value set here lasts only until the next call to calculate_file_name. That call runs in
    ''' the constructor, in the function_name setter and on every data_source assignment, and it
    ''' overwrites this field for the three known modes.
    ''' </summary>
    Public Property standard_file_name() As String
        Get
            Return strSettings_standard_file_name
        End Get
        Set(ByVal value As String)
            strSettings_standard_file_name = value
        End Set
    End Property

    ''' <summary>
    ''' Subject to the same overwrite as standard_file_name: calculate_file_name replaces this value
    ''' whenever it runs for a known mode.
    ''' </summary>
    Public Property file_name() As String
        Get
            Return strSettings_file_name
        End Get
        Set(ByVal value As String)
            strSettings_file_name = value
        End Set
    End Property
    ''' <summary>
    ''' Changing the function name recomputes both settings file names and passes the new name to
    ''' the layout handler, so the next load_settings uses it.
    ''' </summary>
    Public Property function_name() As String
        Get
            Return strFunction_name
        End Get
        Set(ByVal value As String)
            strFunction_name = value
            calculate_file_name()
            lhLayout_handler.function_name = strFunction_name
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent must run first, because gcGrid_control has to exist before
    ''' Layout_Handler is built around it. Both fields are assigned before calculate_file_name,
    ''' which reads them.
    ''' </summary>
    Sub New(ByVal intType As Integer, ByVal strFunction_name As String)
        ' This call is required by the designer.
        InitializeComponent()

        Me.strFunction_name = strFunction_name
        Me.intType = intType

        lhLayout_handler = New Layout_Handler(gcGrid_control)
        lhLayout_handler.function_name = strFunction_name

        calculate_file_name()

        ' Goes through the property rather than the field, so the global size is clamped to 5 to
        ' 30 and the font is applied to the view straight away.
        character_size = usFensavo.character_size

    End Sub

    ''' <summary>
    ''' Applies one Tahoma font of sngCharacter_size to rows and headers. Row and header heights
    ''' become the font height plus 5 pixels, so a font 13 pixels high gives 18-pixel rows.
    ''' RowAutoHeight is turned off so that this fixed height is used.
    ''' </summary>
    Private Sub set_grid_font()
        gvGrid_view.BeginUpdate()

        Dim fntTemp As New Font("Tahoma", sngCharacter_size)
        gvGrid_view.Appearance.Row.Font = fntTemp
        gvGrid_view.Appearance.HeaderPanel.Font = fntTemp
        gvGrid_view.OptionsView.RowAutoHeight = False
        gvGrid_view.RowHeight = fntTemp.Height + 5
        gvGrid_view.ColumnPanelRowHeight = fntTemp.Height + 5
        gvGrid_view.EndUpdate()

    End Sub

    ''' <summary>
    ''' Builds each path from strSettings_path, then StrCompany_id, "_", the user name, "_" and the
    ''' function name, ending in ".xml". With company "C1", user "u1" and function "f", this gives
    ''' "C1_u1_f.xml" and "C1_u1_standard_f.xml" under user_files. An unknown intType leaves both
    ''' fields unchanged.
    ''' </summary>
    Private Sub calculate_file_name()
        If intType = TRANSACTIONS_TODAY Then
            strSettings_file_name = strSettings_path + StrCompany_id + "_" + usFensavo.Username + "_" + strFunction_name + ".xml"
            strSettings_standard_file_name = strSettings_path + StrCompany_id + "_" + usFensavo.Username + "_standard_" + strFunction_name + ".xml"
        End If
        If intType = HISTORICAL_TRANSACTIONS_DAY_AND_WEEK Then
            strSettings_file_name = strSettings_path + StrCompany_id + "_" + usFensavo.Username + "_" + strFunction_name + ".xml"
            strSettings_standard_file_name = strSettings_path + StrCompany_id + "_" + usFensavo.Username + "_standard_" + strFunction_name + ".xml"
        End If
        If intType = HISTORICAL_TRANSACTIONS_HOUR Then
            strSettings_file_name = strSettings_path + StrCompany_id + "_" + usFensavo.Username + "_" + strFunction_name + ".xml"
            strSettings_standard_file_name = strSettings_path + StrCompany_id + "_" + usFensavo.Username + "_standard_" + strFunction_name + ".xml"
        End If

    End Sub
    Private Sub transactionTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ForceInitialize makes the grid build its view now, so that init_grid's option changes
        ' apply before the control is shown.
        gcGrid_control.ForceInitialize()

        init_grid()

        Dim frm As New ToolTip
        frm.AutoPopDelay = 5000
        frm.InitialDelay = 1000
        frm.ReshowDelay = 500
        frm.ShowAlways = True

        ' Several rows can be selected through the row indicator, so get_selected_row_count can
        ' exceed 1. The get_selected_* functions still read only the focused row.
        gvGrid_view.OptionsSelection.MultiSelect = True
        gvGrid_view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
        gvGrid_view.OptionsSelection.UseIndicatorForSelection = True
    End Sub


    ''' <summary>
    ''' Four separate Try blocks run in order: file names, saved settings, layout restore, captions.
    ''' A failure in one step is logged and does not skip the steps after it.
    ''' </summary>
    Private Sub init_columns()
        Try
            ' Recomputed on every binding, so the names use the current StrCompany_id and
            ' usFensavo.Username.
            calculate_file_name()

        Catch ex As Exception
            logg("Exception in ucTransactionTable - init_columns running calculate_file_name, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try
            'Load the user defined columns
            lhLayout_handler.load_settings()

        Catch ex As Exception
            logg("Exception in ucTransactionTable - init_columns running layout_handler.load_settings, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
        Try
            ' The layout is read from usFensavo.Overview_xml_filename, not from file_name or
            ' standard_file_name. If the restore throws, the standard column set and a best fit
            ' are applied instead.
            gcGrid_control.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)

        Catch ex As Exception
            logg("No standard settings in ucOverviewTable.init_columns: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Fallback path: apply the column visibility rules for this mode, then size the
            ' columns to their content.
            use_standard_columns()
            gvGrid_view.BestFitColumns()
        End Try
        Try
            ' This runs over every column, including the unbound ones. Their captions then become
            ' tlTable.translate of their field names rather than the tlFensavo.Tl captions set
            ' when they were added.
            translate()
        Catch ex As Exception
            logg("Exception in ucTransactionTable - init_columns running translate, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    ''' <summary>
    ''' For each column, checks up to the first 30 rows. The format string becomes "G" as soon as
    ''' one non-null value parses as a DateTime. With 10 rows it checks rows 0 to 9, and with no
    ''' rows nothing changes. Reading an unbound field name from a DataRow throws, so such columns
    ''' fall into the empty Catch and are left as they are.
    ''' </summary>
    Private Sub format_dates()
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvGrid_view.Columns
            Try
                Dim i As Object = 30
                If i > gvGrid_view.RowCount Then i = gvGrid_view.RowCount
                For k As Integer = 0 To i - 1
                    If Not IsDBNull(gvGrid_view.GetDataRow(k)(column.FieldName)) Then
                        Dim string_value As String = gvGrid_view.GetDataRow(k)(column.FieldName)
                        Dim date_value As New DateTime
                        If DateTime.TryParse(string_value, date_value) Then
                            column.DisplayFormat.FormatString = "G"
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try
        Next
    End Sub


    ''' <summary>
    ''' Sets every column caption, bound or unbound, to tlTable.translate of its field name.
    ''' </summary>
    Private Sub translate_transactions_today()
        For icol As Integer = 0 To gvGrid_view.Columns.Count - 1
            gvGrid_view.Columns(icol).Caption = tlTable.translate(gvGrid_view.Columns(icol).FieldName)
        Next
    End Sub

    Private Sub translate_historical_transactions_day_and_week()
        For icol As Integer = 0 To gvGrid_view.Columns.Count - 1
            gvGrid_view.Columns(icol).Caption = tlTable.translate(gvGrid_view.Columns(icol).FieldName)
        Next
    End Sub

    Private Sub translate_historical_transactions_hour()
        For icol As Integer = 0 To gvGrid_view.Columns.Count - 1
            gvGrid_view.Columns(icol).Caption = tlTable.translate(gvGrid_view.Columns(icol).FieldName)
        Next
    End Sub

    ''' <summary>
    ''' Picks the caption routine for this mode. An unknown intType, or a missing view, leaves the
    ''' captions as they are.
    ''' </summary>
    Private Sub translate()
        If gvGrid_view IsNot Nothing Then
            If intType = TRANSACTIONS_TODAY Then
                translate_transactions_today()
            End If
            If intType = HISTORICAL_TRANSACTIONS_DAY_AND_WEEK Then
                translate_historical_transactions_day_and_week()
            End If
            If intType = HISTORICAL_TRANSACTIONS_HOUR Then
                translate_historical_transactions_hour()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Makes the grid read-only, shades odd rows light gray and hides the navigator's append and
    ''' remove buttons, so rows cannot be added or deleted from this control.
    ''' </summary>
    Private Sub init_grid()
        gvGrid_view.OptionsBehavior.Editable = False
        gvGrid_view.OptionsView.EnableAppearanceOddRow = True
        gcGrid_control.EmbeddedNavigator.Buttons.Append.Visible = False
        gcGrid_control.EmbeddedNavigator.Buttons.Remove.Visible = False
        gvGrid_view.Appearance.OddRow.BackColor = Color.LightGray

    End Sub

    ''' <summary>
    ''' Standard visibility for the today mode. An empty branch keeps a column's current visibility:
    ''' trans_time and the named fields stay as they are, status is hidden, and every other field is
    ''' hidden. Each caption is then set from tlTable.translate.
    ''' </summary>
    Private Sub standard_columns_transactions_today()
        Dim icol As Integer
        For icol = 0 To gvGrid_view.Columns.Count - 1

            'We want to show all listed transactions in transactiontable (because they are all closed)
            If gvGrid_view.Columns(icol).FieldName.Equals("trans_time") Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "status" Then
                gvGrid_view.Columns(icol).Visible = False
            Else
                If gvGrid_view.Columns(icol).FieldName = "io1" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "io2" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "io3" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "io4" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "io5" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "io6" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "io7" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "io8" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "id_key" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "cycles" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "counter2" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "run_time" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "stop_time" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "stop" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "stop_reason" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "ort" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "shift" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "record_type" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_s" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "stop_description" Then

                Else
                    gvGrid_view.Columns(icol).Visible = False
                End If
            End If
            gvGrid_view.Columns(icol).Caption = tlTable.translate(gvGrid_view.Columns(icol).FieldName)

        Next
    End Sub

    ''' <summary>
    ''' The computed columns are listed by their "unbound_" field names, so they stay visible.
    ''' </summary>
    Private Sub standard_columns_historical_transactions_day_and_week()
        ' trans_date gets a DateTime format type here. Its format string is left to format_dates.
        ' Columns whose field name equals the value of tlFensavo.Tl(61) or tlFensavo.Tl(62) are
        ' kept along with the literal names.
        Dim icol As Integer
        For icol = 0 To gvGrid_view.Columns.Count - 1

            'We want to show all listed transactions in transactiontable (because they are all closed)
            If gvGrid_view.Columns(icol).FieldName.Equals("trans_date") Then
                gvGrid_view.Columns(icol).DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

            Else
                If gvGrid_view.Columns(icol).FieldName = "total_stops" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_c2" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_cycles" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_c_tid" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_t_percent" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = tlFensavo.Tl(61) Then
                ElseIf gvGrid_view.Columns(icol).FieldName = tlFensavo.Tl(62) Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "trans_week" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_k_tid" Then
                ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_s_tid" Then

                Else
                    gvGrid_view.Columns(icol).Visible = False
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Standard visibility for the hour mode: trans_hour and the six computed fields keep their
    ''' visibility and every other column is hidden. Unlike the other two modes, this routine
    ''' changes no captions or formats.
    ''' </summary>
    Private Sub standard_columns_historical_transactions_hour()
        Dim icol As Integer
        For icol = 0 To gvGrid_view.Columns.Count - 1

            'We want to show all listed transactions in transactiontable (because they are all closed)
            If gvGrid_view.Columns(icol).FieldName.Equals("trans_hour") Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "total_stops" Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_c2" Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_cycles" Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_c_tid" Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_t_percent" Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_k_tid" Then
            ElseIf gvGrid_view.Columns(icol).FieldName = "unbound_s_tid" Then
            Else
                gvGrid_view.Columns(icol).Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs only when RestoreLayoutFromXml throws. It applies the visibility rules for this mode
    ''' and then reapplies the font and row heights to the view.
    ''' </summary>
    Private Sub use_standard_columns()
        If gvGrid_view IsNot Nothing Then
            If intType = TRANSACTIONS_TODAY Then
                standard_columns_transactions_today()
            End If
            If intType = HISTORICAL_TRANSACTIONS_DAY_AND_WEEK Then
                standard_columns_historical_transactions_day_and_week()
            End If
            If intType = HISTORICAL_TRANSACTIONS_HOUR Then
                standard_columns_historical_transactions_hour()
            End If

            set_grid_font()
        End If
    End Sub


    ''' <summary>
    ''' The grid calls this for each unbound cell it needs. The value comes from the mode and the
    ''' column's field name, read from the row's DataRowView. Each numeric formula has its own Try:
    ''' on failure it logs and shows 0. The image column instead stays empty on failure.
    ''' </summary>
    Private Sub GridView_CustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs) Handles gvGrid_view.CustomUnboundColumnData
        'In transaction table show the recalculated values in the columns cycle count, Total cycle time exc. stops and Average cycle time
        Try
            'Transactions today
            If intType = TRANSACTIONS_TODAY Then

                If String.Compare(e.Column.FieldName, "unbound_s") = 0 Then
                    Try
                        Dim view As DataRowView = CType(e.Row, DataRowView)
                        ' Any record_type containing "B" gets the white flag. Otherwise, status
                        ' "S" with a stop_reason of " ", "" or "-" gets yellow, status "S" with
                        ' any other reason gets red, and status "R" gets green. Every other status
                        ' leaves the cell empty.
                        If view("record_type").ToString().Contains("B") Then
                            ' The image is read from the images folder under the current
                            ' directory the first time it is needed and then reused. If the file
                            ' is missing, the exception is logged and the cell stays empty.
                            e.Value = get_image(System.IO.Directory.GetCurrentDirectory + "\images\signal_flag_white.png")
                        Else
                            If view("status").Equals("S") Then
                                If view("stop_reason").ToString().Equals(" ") Or view("stop_reason").ToString().Equals("") Or view("stop_reason").ToString().Equals("-") Then
                                    e.Value = get_image(System.IO.Directory.GetCurrentDirectory + "\images\priority_yellow.jpg")
                                Else
                                    e.Value = get_image(System.IO.Directory.GetCurrentDirectory + "\images\priority_red.jpg")
                                End If
                            ElseIf view("status").Equals("R") Then
                                e.Value = get_image(System.IO.Directory.GetCurrentDirectory + "\images\priority_green.jpg")
                            End If
                        End If
                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try
                End If
                'Historical transactions day and week
            ElseIf intType = HISTORICAL_TRANSACTIONS_DAY_AND_WEEK Then
                ' This cast runs outside the inner Try blocks. If it fails, only the outer Catch
                ' logs it, and no column of that row gets a value.
                Dim view As DataRowView = CType(e.Row, DataRowView)

                If String.Compare(e.Column.FieldName, "unbound_cycles") = 0 Then
                    Try
                        ' A factor of 0 means the count is shown unchanged. For example,
                        ' tot_cycles 120 with factor 0 shows 120, and with factor 0.5 it shows 60.
                        If view("cycle_recalc_factor") = 0 Then
                            e.Value = view("tot_cycles")
                        Else
                            e.Value = view("tot_cycles") * view("cycle_recalc_factor")
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                ' The same rule as unbound_cycles, applied to tot_c2 and cycle2_recalc_factor.
                If String.Compare(e.Column.FieldName, "unbound_c2") = 0 Then
                    Try
                        If view("cycle2_recalc_factor") = 0 Then
                            e.Value = view("tot_c2")
                        Else
                            e.Value = view("tot_c2") * view("cycle2_recalc_factor")
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_c_tid") = 0 Then
                    Try
                        ' A zero cycle count returns 0 before the division, so the formula never
                        ' divides by zero cycles.
                        If view("tot_cycles") = 0 Then
                            e.Value = 0
                        Else
                            If view("divide_cycle_factor") = 0 Then
                                ' The run time is divided by the adjusted cycle count, where a
                                ' recalc factor of 0 counts as 1. It is divided again by
                                ' divide_cycle_factor when that factor is not 0. For example, 3600
                                ' seconds over 120 cycles with factor 0 gives 30, and a divide
                                ' factor of 2 then makes it 15.
                                e.Value = view("run_time_seconds") / (view("tot_cycles") * IIf(view("cycle_recalc_factor") = 0, 1, view("cycle_recalc_factor")))
                            Else
                                e.Value = view("run_time_seconds") / (view("tot_cycles") * IIf(view("cycle_recalc_factor") = 0, 1, view("cycle_recalc_factor"))) / view("divide_cycle_factor")
                            End If
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_k_tid") = 0 Then
                    Try
                        ' Dividing seconds by 3600 gives hours: 5400 becomes 1.5, which the "n2"
                        ' format shows as 1.50.
                        e.Value = view("run_time_seconds") / 3600

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_s_tid") = 0 Then
                    Try
                        e.Value = view("stop_time_seconds") / 3600

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                ' The share of run time in run plus stop time, as a fraction between 0 and 1 that
                ' the "p" format shows as a percentage. For example, 3000 run and 1000 stop give
                ' 0.75. A total of 0 gives 0, which avoids dividing by zero.
                If String.Compare(e.Column.FieldName, "unbound_t_percent") = 0 Then
                    Try
                        If view("run_time_seconds") + view("stop_time_seconds") = 0 Then
                            e.Value = 0
                        Else
                            e.Value = view("run_time_seconds") / (view("run_time_seconds") + view("stop_time_seconds"))
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                'Historical transactions hour
            ElseIf intType = HISTORICAL_TRANSACTIONS_HOUR Then
                ' The hour mode uses the same formulas as day and week. The only difference is
                ' that times come from tot_run_time and tot_stop_time instead of run_time_seconds
                ' and stop_time_seconds.
                Dim view As DataRowView = CType(e.Row, DataRowView)

                If String.Compare(e.Column.FieldName, "unbound_cycles") = 0 Then
                    Try
                        If view("cycle_recalc_factor") = 0 Then
                            e.Value = view("tot_cycles")
                        Else
                            e.Value = view("tot_cycles") * view("cycle_recalc_factor")
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_c2") = 0 Then
                    Try
                        If view("cycle2_recalc_factor") = 0 Then
                            e.Value = view("tot_c2")
                        Else
                            e.Value = view("tot_c2") * view("cycle2_recalc_factor")
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_c_tid") = 0 Then
                    Try
                        If view("tot_cycles") = 0 Then
                            e.Value = 0
                        Else
                            If view("divide_cycle_factor") = 0 Then
                                ' Like the day and week version, but the dividend is tot_run_time.
                                ' The zero-cycle guard above still prevents dividing by zero
                                ' cycles.
                                e.Value = view("tot_run_time") / (view("tot_cycles") * IIf(view("cycle_recalc_factor") = 0, 1, view("cycle_recalc_factor")))
                            Else
                                e.Value = view("tot_run_time") / (view("tot_cycles") * IIf(view("cycle_recalc_factor") = 0, 1, view("cycle_recalc_factor"))) / view("divide_cycle_factor")
                            End If
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_k_tid") = 0 Then
                    Try
                        e.Value = view("tot_run_time") / 3600

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_s_tid") = 0 Then
                    Try
                        e.Value = view("tot_stop_time") / 3600

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
                If String.Compare(e.Column.FieldName, "unbound_t_percent") = 0 Then
                    Try
                        ' If both totals are 0, the cell shows 0 instead of dividing by zero.
                        If view("tot_run_time") + view("tot_stop_time") = 0 Then
                            e.Value = 0
                        Else
                            e.Value = view("tot_run_time") / (view("tot_run_time") + view("tot_stop_time"))
                        End If

                    Catch ex As Exception
                        logg("Exception in GridView_CustomUnboundColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        e.Value = 0
                    End Try
                End If
            End If
        Catch ex As Exception
            logg("Error in ucTransactionTable gridView_CustomUnbounColumnData, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Adds one Object-typed unbound column at the end, using the picture editor. Its field name,
    ''' unbound_s, is the key that CustomUnboundColumnData and standard_columns_transactions_today
    ''' match on.
    ''' </summary>
    Private Sub add_unbound_column_transactions_today()
        Dim gcCol As New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count
        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Object
        gcCol.ColumnEdit = imageRepository
        gcCol.Caption = tlFensavo.Tl(32)
        gcCol.FieldName = "unbound_s"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

    End Sub

    ''' <summary>
    ''' Adds six Decimal unbound columns, each placed after the current last column: two counts in
    ''' "n0", three time values in "n2" and a ratio in "p". The field names must match the ones
    ''' CustomUnboundColumnData and the standard column rules test for.
    ''' </summary>
    Private Sub add_unbound_column_historical_transactions_day_and_week()
        Dim gcCol As New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n0"
        gcCol.Caption = tlFensavo.Tl(80)
        gcCol.FieldName = "unbound_cycles"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n0"
        gcCol.Caption = tlFensavo.Tl(64)
        gcCol.FieldName = "unbound_c2"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n2"
        gcCol.Caption = tlFensavo.Tl(59)
        gcCol.FieldName = "unbound_c_tid"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n2"
        gcCol.Caption = tlFensavo.Tl(57)
        gcCol.FieldName = "unbound_k_tid"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n2"
        gcCol.Caption = tlFensavo.Tl(58)
        gcCol.FieldName = "unbound_s_tid"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "p"
        gcCol.Caption = tlFensavo.Tl(60)
        gcCol.FieldName = "unbound_t_percent"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)


    End Sub


    ''' <summary>
    ''' The same six columns, formats and field names as the day and week mode. Only the source
    ''' columns that CustomUnboundColumnData reads for them differ.
    ''' </summary>
    Private Sub add_unbound_column_historical_transactions_hour()
        Dim gcCol As New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n0"
        gcCol.Caption = tlFensavo.Tl(80)
        gcCol.FieldName = "unbound_cycles"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n0"
        gcCol.Caption = tlFensavo.Tl(64)
        gcCol.FieldName = "unbound_c2"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n2"
        gcCol.Caption = tlFensavo.Tl(59)
        gcCol.FieldName = "unbound_c_tid"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n2"
        gcCol.Caption = tlFensavo.Tl(57)
        gcCol.FieldName = "unbound_k_tid"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "n2"
        gcCol.Caption = tlFensavo.Tl(58)
        gcCol.FieldName = "unbound_s_tid"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)

        gcCol = New DevExpress.XtraGrid.Columns.GridColumn
        gcCol.VisibleIndex = gvGrid_view.Columns.Count

        gcCol.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        gcCol.DisplayFormat.FormatString = "p"
        gcCol.Caption = tlFensavo.Tl(60)
        gcCol.FieldName = "unbound_t_percent"
        gcCol.OptionsColumn.AllowEdit = False
        gcCol.Visible = True
        gvGrid_view.Columns.Add(gcCol)
    End Sub

    ''' <summary>
    ''' Adds the unbound columns for the current mode. An exception is logged here so that the
    ''' data_source setter still goes on to init_columns.
    ''' </summary>
    Private Sub add_unbound_column()
        Try
            If intType = TRANSACTIONS_TODAY Then
                add_unbound_column_transactions_today()
            End If
            If intType = HISTORICAL_TRANSACTIONS_DAY_AND_WEEK Then
                add_unbound_column_historical_transactions_day_and_week()
            End If
            If intType = HISTORICAL_TRANSACTIONS_HOUR Then
                add_unbound_column_historical_transactions_hour()
            End If
        Catch ex As Exception
            logg("Exception in ucTransactionTable add_unbound_column, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the focused row's trans_hour as text. It returns "" when no data row is focused or
    ''' when the read throws, for example when the table has no trans_hour column. A DBNull value
    ''' also converts to "".
    ''' </summary>
    Public Function get_selected_hour() As String
        Try
            If gvGrid_view.GetFocusedDataRow() IsNot Nothing Then
                If gvGrid_view.GetFocusedDataRow()("trans_hour") IsNot Nothing Then
                    Return gvGrid_view.GetFocusedDataRow()("trans_hour").ToString()
                End If
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The source column depends on the mode. In the hour mode, ":00:00" is appended to trans_time
    ''' before it is converted to Date, so a value that ends at the hour parses as that full hour.
    ''' The result is always formatted "yyyy-MM-dd HH:mm:ss". An unknown mode leaves column_name as
    ''' "", which makes the row lookup throw, so the error is logged and "" is returned.
    ''' </summary>
    Public Function get_selected_date() As String
        Try
            Dim column_name As String = ""
            Dim append As String = ""
            If intType = TRANSACTIONS_TODAY Then
                column_name = "trans_time"
            ElseIf intType = HISTORICAL_TRANSACTIONS_DAY_AND_WEEK Then
                column_name = "trans_date"
            ElseIf intType = HISTORICAL_TRANSACTIONS_HOUR Then
                column_name = "trans_time"
                append = ":00:00"
            End If
            If gvGrid_view.GetFocusedDataRow() IsNot Nothing Then
                If gvGrid_view.GetFocusedDataRow()(column_name) IsNot Nothing Then
                    Return (CType(gvGrid_view.GetFocusedDataRow()(column_name) + append, Date)).ToString("yyyy-MM-dd HH:mm:ss")

                End If
            End If
        Catch ex As Exception
            logg("Error in get_selected_date, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Works like get_selected_hour but reads week_number, and returns "" on any failure.
    ''' </summary>
    Public Function get_selected_week() As String
        Try
            If gvGrid_view.GetFocusedDataRow() IsNot Nothing Then
                If gvGrid_view.GetFocusedDataRow()("week_number") IsNot Nothing Then
                    Return gvGrid_view.GetFocusedDataRow()("week_number").ToString()
                End If
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Turns the grid's focused-row change into the control's RowSelected event. Subscribers
    ''' receive the view as sender.
    ''' </summary>
    Public Sub gvGrid_view_Selection_Changed(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvGrid_view.FocusedRowChanged
        RaiseEvent RowSelected(sender, e)
    End Sub
    ''' <summary>
    ''' Counts every selected row, including those selected with the row indicator.
    ''' </summary>
    Public Function get_selected_row_count() As Integer
        Return gvGrid_view.SelectedRowsCount()
    End Function
    ''' <summary>
    ''' Always returns a Transaction, filled from the focused row if there is one. Fields are copied
    ''' in order. If a read throws, for example a DBNull in record_no, machine_id, trans_time or
    ''' shift, or a missing column such as io9, the fields copied so far are kept. The rest,
    ''' including row_handle, keep their defaults, and nothing is logged.
    ''' </summary>
    Public Function get_selected_transaction() As Transaction
        Dim trTmp As New Transaction

        Try

            Dim row As DataRow = gvGrid_view.GetFocusedDataRow()
            If row IsNot Nothing Then

                trTmp.Record_nr = CType(row("record_no"), Long)
                trTmp.Machine_id = CType(row("machine_id"), String)
                trTmp.Trans_time = CType(row("trans_time"), DateTime)
                ' Null values in the io columns and the numeric counters become 0, a null ort
                ' becomes "0" and a null stop_reason becomes "".
                trTmp.io1 = IIf(IsDBNull(row("io1")), 0, row("io1"))
                trTmp.io2 = IIf(IsDBNull(row("io2")), 0, row("io2"))
                trTmp.io3 = IIf(IsDBNull(row("io3")), 0, row("io3"))
                trTmp.io4 = IIf(IsDBNull(row("io4")), 0, row("io4"))
                trTmp.io5 = IIf(IsDBNull(row("io5")), 0, row("io5"))
                trTmp.io6 = IIf(IsDBNull(row("io6")), 0, row("io6"))
                trTmp.io7 = IIf(IsDBNull(row("io7")), 0, row("io7"))
                trTmp.io8 = IIf(IsDBNull(row("io8")), 0, row("io8"))
                trTmp.io9 = IIf(IsDBNull(row("io9")), 0, row("io9"))
                ' A null status becomes the number 0 before CType, so Status ends up as the string
                ' "0".
                trTmp.Status = CType(IIf(IsDBNull(row("status")), 0, row("status")), String)
                trTmp.Cycle = IIf(IsDBNull(row("cycles")), 0, row("cycles"))
                trTmp.C2 = IIf(IsDBNull(row("counter2")), 0, row("counter2"))
                trTmp.Run_time = IIf(IsDBNull(row("run_time")), 0, row("run_time"))
                trTmp.Stop_time = IIf(IsDBNull(row("stop_time")), 0, row("stop_time"))
                trTmp.Stop_nr = IIf(IsDBNull(row("stop")), 0, row("stop"))
                trTmp.P_order = IIf(IsDBNull(row("p_order")), 0, row("p_order"))
                trTmp.ORT = IIf(IsDBNull(row("ort")), "0", row("ort"))
                trTmp.Shift_code = CType(row("shift"), Integer)
                trTmp.Stop_reason = CType(IIf(IsDBNull(row("stop_reason")), "", row("stop_reason")), String)
                ' Stores the focused handle, the same kind of value that select_row_by_handle
                ' accepts.
                trTmp.row_handle = gvGrid_view.FocusedRowHandle

            End If

        Catch ex As Exception

        End Try

        Return trTmp
    End Function

    ''' <summary>
    ''' Runs when the column customization form opens and sorts its list of hidden columns by name
    ''' in ascending order.
    ''' </summary>
    Private Sub gvGrid_view_ShowCustomization(ByVal sender As Object, ByVal e As EventArgs) Handles gvGrid_view.ShowCustomizationForm
        Try
            'Sort the columnnames in the columnlist
            gvGrid_view.CustomizationForm.ActiveListBox.SortOrder = Windows.Forms.SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in ucOverviewTable - gvGrid_view_ShowCustomization, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
