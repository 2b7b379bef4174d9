' Shows the internal activity history for the value and type given to the constructor as a
' three-level drill-down with a summary panel. Once the form is shown, refresh_form starts the
' first background worker, which fetches a dataset from the web service. Its completion handler
' fills the summary labels and binds grid 1. A click in grid 1 stores action_id and loads grid 2
' through the second worker. A single click in grid 2 stores record_no and loads grid 3 through
' the third worker, while a double click opens the checklist form instead. Every load checks
' Background_Worker_Is_running first, then pumps messages with Application.DoEvents until all
' three workers are idle, so only one load runs at a time.
Imports System.ComponentModel
Imports DevExpress
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Customization

Public Class frmInternal_activity_viewer

    ''' <summary>
    ''' Passed unchanged to the first query and again to the grid 2 query, so it must stay the same
    ''' for the life of the form.
    ''' </summary>
    Private strValue As String
    ''' <summary>
    ''' -1 means no row has been clicked in grid 1 yet; get_table_2_data does nothing while it holds
    ''' -1.
    ''' </summary>
    Private intAction_id As Integer = -1
    ''' <summary>
    ''' Holds record_no from the last clicked grid 2 row; get_table_3_data does nothing while it is
    ''' -1.
    ''' </summary>
    Private intRecord_link As Integer = -1
    Private strType As String
    ''' <summary>
    ''' Each dataset is written by its worker's DoWork on a background thread and read only in the
    ''' matching RunWorkerCompleted handler on the UI thread.
    ''' </summary>
    Private dsData_1 As DataSet
    Private dsData_2 As DataSet
    Private dsData_3 As DataSet
    ''' <summary>
    ''' Optional row supplied by the caller. When it is set, the summary labels come from it
    ''' (start_time/end_time) instead of the first card_history row (start_date/stop_date).
    ''' </summary>
    Private dtCurrent_order_row As DataRow
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' One handler per grid, each built around its own grid control in the constructor.
    ''' </summary>
    Private WithEvents lhLayout_handler_1 As Layout_Handler
    Private WithEvents lhLayout_handler_2 As Layout_Handler
    Private WithEvents lhLayout_handler_3 As Layout_Handler
    Private strUser As String


    ''' <summary>
    ''' True while any of the three workers is busy. It is the single gate that keeps refresh_form,
    ''' get_table_2_data and get_table_3_data from starting a second load.
    ''' </summary>
    ReadOnly Property Background_Worker_Is_running As Boolean
        Get
            Return bgwData_loader_1.IsBusy Or bgwData_loader_2.IsBusy Or bgwData_loader_3.IsBusy
        End Get
    End Property

    Public Property Current_order_row As DataRow
        Get
            Return dtCurrent_order_row
        End Get
        Set(ByVal value As DataRow)
            dtCurrent_order_row = value
        End Set
    End Property

    ''' <summary>
    ''' The layout handlers copy Owner from this value once, in the constructor, so setting User
    ''' afterwards does not change their Owner.
    ''' </summary>
    Property User As String
        Get
            Return strUser
        End Get
        Set(value As String)
            strUser = value
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent must run first, because the layout handlers are built around grid
    ''' controls it creates.
    ''' </summary>
    Public Sub New(ByVal strValue As String, ByVal strType As String, Optional ByVal strUser As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.strValue = strValue
        Me.strType = strType
        Me.strUser = strUser
        ' An empty or missing user falls back to the logged-in username before User is copied into
        ' the handlers below.
        If String.IsNullOrEmpty(strUser) Then
            Me.strUser = usFensavo.Username
        End If

        ' The translations are loaded once here and reused each time column captions are rebuilt
        ' after a load.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        Me.lhLayout_handler_1 = New Layout_Handler(Me.gcTable_1)
        Me.lhLayout_handler_2 = New Layout_Handler(Me.gcTable_2)
        Me.lhLayout_handler_3 = New Layout_Handler(Me.gcTable_3)

        lhLayout_handler_1.Owner = User
        lhLayout_handler_2.Owner = User
        lhLayout_handler_3.Owner = User

        ' Each grid gets its own distinct function_name and menu name, so the three handlers never
        ' use the same keys.
        lhLayout_handler_1.function_name = "internal_activity_viewer_table_1"
        lhLayout_handler_2.function_name = "internal_activity_viewer_table_2"
        lhLayout_handler_3.function_name = "internal_activity_viewer_table_3"

        lhLayout_handler_1.custom_overview_menu_name = "table_1"
        lhLayout_handler_2.custom_overview_menu_name = "table_2"
        lhLayout_handler_3.custom_overview_menu_name = "table_3"

    End Sub

    ''' <summary>
    ''' Called from the Load handler. Every caption comes from a numeric text code through
    ''' tlFensavo.Tl, and field labels get a colon appended.
    ''' </summary>
    Private Sub translate_form()

        Me.Text = tlFensavo.Tl(898)
        gbxTable_1.Text = tlFensavo.Tl(3124)
        gbxTable_2.Text = tlFensavo.Tl(3125)
        gbxTable_3.Text = tlFensavo.Tl(3126)

        gbxInternal_activity_summary.Text = tlFensavo.Tl(726)
        btnClose.Text = tlFensavo.Tl(792)
        btnOpen_checklist.Text = tlFensavo.Tl(4453)
        lblCard_no_text.Text = tlFensavo.Tl(502) & ":"
        lblOp_no_text.Text = tlFensavo.Tl(4897) & ":"
        lblPart_description_text.Text = tlFensavo.Tl(394) & ":"
        lblPart_no_text.Text = tlFensavo.Tl(393) & ":"
        lblProportion_cancelled_text.Text = tlFensavo.Tl(3115) & ":"
        lblProportion_new_text.Text = tlFensavo.Tl(3116) & ":"
        lblProportion_ok_text.Text = tlFensavo.Tl(3117) & ":"
        lblProportion_ok_with_deviation_text.Text = tlFensavo.Tl(3118) & ":"
        lblStart_date_text.Text = tlFensavo.Tl(51) & ":"
        lblStop_date_text.Text = tlFensavo.Tl(217) & ":"
        lblTot_activities_text.Text = tlFensavo.Tl(3119) & ":"
        lblWork_order_no_text.Text = tlFensavo.Tl(2832) & ":"
        ppLoading_data.Caption = tlFensavo.Tl(1817)

    End Sub

    Private Sub enable_selection(ByVal enable As Boolean)
        gcTable_1.Enabled = enable
        gcTable_2.Enabled = enable
        gcTable_3.Enabled = enable
    End Sub

    ''' <summary>
    ''' Unbinds all three grids so no rows from a previous load remain visible while new data is
    ''' fetched.
    ''' </summary>
    Private Sub empty_form()
        gcTable_1.DataSource = Nothing
        gcTable_2.DataSource = Nothing
        gcTable_3.DataSource = Nothing

    End Sub

    ''' <summary>
    ''' Does nothing when a load is already running. Otherwise it shows the loading popup, starts
    ''' worker 1 and waits for it by pumping messages, so the completion handler runs before this
    ''' method returns.
    ''' </summary>
    Private Sub refresh_form()

        If Not Background_Worker_Is_running Then
            empty_form()

            ' Hides the summary panel and shows the other panel while loading; the worker 1
            ' completion handler swaps them back.
            scSummary.Panel1Collapsed = True
            scSummary.Panel2Collapsed = False
            gcTable_1.Enabled = False
            gcTable_2.Enabled = False
            gcTable_3.Enabled = False
            ppLoading_data.Visible = True

            ' The query itself runs in bgwData_loader_DoWork, off the UI thread.
            bgwData_loader_1.RunWorkerAsync()

            ' Application.DoEvents keeps the UI thread processing messages, which is how
            ' RunWorkerCompleted gets to run while this loop is waiting.
            While Background_Worker_Is_running
                Application.DoEvents()
            End While

        End If

    End Sub

    ''' <summary>
    ''' The skin is applied only when the user has one set. The summary panel stays collapsed until
    ''' the first load completes.
    ''' </summary>
    Private Sub frmInternal_activity_viewer_Load(sender As Object, e As EventArgs) Handles Me.Load

        If Not String.IsNullOrEmpty(usFensavo.skin) Then
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        End If

        CenterForm(Me, Me.Owner)

        'translate form
        translate_form()

        scSummary.Panel1Collapsed = True

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. If the call throws, the exception is only logged and dsData_1
    ''' keeps what it held before, so ds_is_valid in the completion handler decides what is shown.
    ''' </summary>
    Private Sub bgwData_loader_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwData_loader_1.DoWork

        Try
            dsData_1 = objws.fensavo_get_internal_activity_history(StrCompany_id, StrCompany_key, strType, strValue)
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - bgwData_loader_DoWork, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after worker 1 finishes. It restores the summary panel and enables
    ''' grid 1 before checking whether the data is valid.
    ''' </summary>
    Private Sub bgwData_loader_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwData_loader_1.RunWorkerCompleted

        Try
            scSummary.Panel1Collapsed = False
            scSummary.Panel2Collapsed = True

            gcTable_1.Enabled = True

            If ds_is_valid(dsData_1) Then
                ' The caller's order row takes precedence over the fetched card_history row for
                ' the header labels.
                If Not dtCurrent_order_row Is Nothing Then
                    ' Any DBNull field is shown as "-". IIf evaluates both branches, so the item
                    ' is read either way, and the chosen object is then turned into text.
                    lblCard_no.Text = IIf(IsDBNull(dtCurrent_order_row.Item("card_no")), "-", dtCurrent_order_row.Item("card_no")).ToString
                    lblOp_no.Text = IIf(IsDBNull(dtCurrent_order_row.Item("op_number")), "-", dtCurrent_order_row.Item("op_number")).ToString
                    lblPart_description.Text = IIf(IsDBNull(dtCurrent_order_row.Item("part_description")), "-", dtCurrent_order_row.Item("part_description")).ToString
                    lblPart_no.Text = IIf(IsDBNull(dtCurrent_order_row.Item("part_no")), "-", dtCurrent_order_row.Item("part_no")).ToString
                    If Not IsDBNull(dtCurrent_order_row.Item("start_time")) Then
                        ' The field is converted implicitly to Date and shown in the current
                        ' culture's default date and time format.
                        Dim starttime As Date = dtCurrent_order_row.Item("start_time")
                        lblStart_date.Text = starttime.ToString()
                    Else
                        lblStart_date.Text = "-"
                    End If
                    If Not IsDBNull(dtCurrent_order_row.Item("end_time")) Then
                        Dim stoptime As Date = dtCurrent_order_row.Item("end_time")
                        lblStop_date.Text = stoptime.ToString()
                    Else
                        lblStop_date.Text = "-"
                    End If
                    lblWork_order_no.Text = IIf(IsDBNull(dtCurrent_order_row.Item("work_order_no")), "-", dtCurrent_order_row.Item("work_order_no")).ToString
                Else
                    ' The fallback reads only row 0 of card_history and uses its
                    ' start_date/stop_date column names rather than start_time/end_time.
                    If dsData_1.Tables.Contains("card_history") Then
                        lblCard_no.Text = IIf(IsDBNull(dsData_1.Tables("card_history").Rows(0).Item("card_no")), "-", dsData_1.Tables("card_history").Rows(0).Item("card_no")).ToString
                        lblOp_no.Text = IIf(IsDBNull(dsData_1.Tables("card_history").Rows(0).Item("op_number")), "-", dsData_1.Tables("card_history").Rows(0).Item("op_number")).ToString
                        lblPart_description.Text = IIf(IsDBNull(dsData_1.Tables("card_history").Rows(0).Item("part_description")), "-", dsData_1.Tables("card_history").Rows(0).Item("part_description")).ToString
                        lblPart_no.Text = IIf(IsDBNull(dsData_1.Tables("card_history").Rows(0).Item("part_no")), "-", dsData_1.Tables("card_history").Rows(0).Item("part_no")).ToString
                        If Not IsDBNull(dsData_1.Tables("card_history").Rows(0).Item("start_date")) Then
                            Dim starttime As Date = dsData_1.Tables("card_history").Rows(0).Item("start_date")
                            lblStart_date.Text = starttime.ToString()
                        Else
                            lblStart_date.Text = "-"
                        End If
                        If Not IsDBNull(dsData_1.Tables("card_history").Rows(0).Item("stop_date")) Then
                            Dim stoptime As Date = dsData_1.Tables("card_history").Rows(0).Item("stop_date")
                            lblStop_date.Text = stoptime.ToString()
                        Else
                            lblStop_date.Text = "-"
                        End If

                        lblWork_order_no.Text = IIf(IsDBNull(dsData_1.Tables("card_history").Rows(0).Item("work_order_no")), "-", dsData_1.Tables("card_history").Rows(0).Item("work_order_no")).ToString
                    End If
                End If

                ' Only row 0 of the summary table is read. FormatPercent with 0 decimals
                ' multiplies by 100 and rounds, so 0.256 is shown as 26%.
                If dsData_1.Tables.Contains("internal_activity_summary") Then
                    If Not IsDBNull(dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_new")) Then
                        Dim dblValue As Double = dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_new")
                        lblProportion_new.Text = FormatPercent(dblValue, 0)
                    Else
                        lblProportion_new.Text = "-"
                    End If
                    If Not IsDBNull(dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_ok")) Then
                        Dim dblValue As Double = dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_ok")
                        lblProportion_ok.Text = FormatPercent(dblValue, 0)
                    Else
                        lblProportion_ok.Text = "-"
                    End If

                    If Not IsDBNull(dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_cancelled")) Then
                        Dim dblValue As Double = dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_cancelled")
                        lblProportion_cancelled.Text = FormatPercent(dblValue, 0)
                    Else
                        lblProportion_cancelled.Text = "-"
                    End If

                    If Not IsDBNull(dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_ok_with_deviation")) Then
                        Dim dblValue As Double = dsData_1.Tables("internal_activity_summary").Rows(0).Item("proportion_status_ok_with_deviation")
                        lblProportion_ok_with_deviation.Text = FormatPercent(dblValue, 0)
                    Else
                        lblProportion_ok_with_deviation.Text = "-"
                    End If

                    ' total_activities is formatted with no decimals, so 12 is shown as "12".
                    If Not IsDBNull(dsData_1.Tables("internal_activity_summary").Rows(0).Item("total_activities")) Then
                        Dim dblValue As Double = dsData_1.Tables("internal_activity_summary").Rows(0).Item("total_activities")
                        lblTot_activities.Text = FormatNumber(dblValue, 0)
                    Else
                        lblTot_activities.Text = "-"
                    End If
                End If
                ' Columns are auto-created from table_1 on binding. The saved layout is applied
                ' next, and captions and formats are set afterwards, so the translated captions
                ' replace any restored ones.
                If dsData_1.Tables.Contains("table_1") Then
                    gcTable_1.DataSource = dsData_1.Tables("table_1")

                    Me.restore_xml_settings(gcTable_1, Me.lhLayout_handler_1)

                    Dim gcColumn As DevExpress.XtraGrid.Columns.GridColumn
                    For Each gcColumn In gvTable_1.Columns
                        gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                        If gcColumn.FieldName = "proportion_status_new" Then
                            ' The "p" format shows a stored fraction as a percentage, so 0.5 is
                            ' displayed as 50 percent.
                            gcColumn.DisplayFormat.FormatType = Utils.FormatType.Numeric
                            gcColumn.DisplayFormat.FormatString = "p"
                        End If
                        If gcColumn.FieldName = "proportion_status_ok" Then
                            gcColumn.DisplayFormat.FormatType = Utils.FormatType.Numeric
                            gcColumn.DisplayFormat.FormatString = "p"
                        End If
                        If gcColumn.FieldName = "proportion_status_cancelled" Then
                            gcColumn.DisplayFormat.FormatType = Utils.FormatType.Numeric
                            gcColumn.DisplayFormat.FormatString = "p"
                        End If
                        If gcColumn.FieldName = "proportion_status_ok_with_deviation" Then
                            gcColumn.DisplayFormat.FormatType = Utils.FormatType.Numeric
                            gcColumn.DisplayFormat.FormatString = "p"
                        End If
                    Next
                    ' Runs after binding because it reads the first rows of the view to decide
                    ' which columns hold dates.
                    format_dates(gvTable_1)

                End If

            End If
            ' Döljer 'popupen'
            ppLoading_data.Visible = False
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - bgwData_loader_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The first load starts only after the form is visible, so the loading popup can be seen while
    ''' the query runs.
    ''' </summary>
    Private Sub frmInternal_activity_viewer_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        refresh_form()
    End Sub

    ''' <summary>
    ''' Shared by all three grids after their data is bound. Any exception is logged and the grid
    ''' keeps its default auto-created layout.
    ''' </summary>
    Sub restore_xml_settings(ByRef gcTable As XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)

        Try
            ' The handler loads its settings first. The layout file named by
            ' usFensavo.Overview_xml_filename is then applied to this grid's main view.
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' When no layout file exists, every column of the first view is hidden and the
                ' column customization form is opened, so the user chooses the columns.
                Dim gvTemp As GridView = gcTable.ViewCollection(0)
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvTemp.Columns
                    column.Visible = False
                Next
                gvTemp.ShowCustomization()
            End If
        Catch ex As Exception
            logg("Errors occurred in frminternal_activity_viewer - load_xml_settings message : " & ex.Message)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Sorts the field list in the customization form alphabetically in ascending order. Grids 2
    ''' and 3 have identical handlers.
    ''' </summary>
    Private Sub gvTable_1_ShowCustomization(sender As Object, e As EventArgs) Handles gvTable_1.ShowCustomizationForm

        Try
            CType(gvTable_1.CustomizationForm, CustomizationFormBase).ActiveListBox.SortOrder = SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - gvTable_1_ShowCustomization, message: " & ex.Message)
        End Try

    End Sub

    Private Sub gvTable_2_ShowCustomization(sender As Object, e As EventArgs) Handles gvTable_2.ShowCustomizationForm
        Try
            CType(gvTable_2.CustomizationForm, CustomizationFormBase).ActiveListBox.SortOrder = SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - gvTable_2_ShowCustomization, message: " & ex.Message)
        End Try


    End Sub
    Private Sub gvTable_3_ShowCustomization(sender As Object, e As EventArgs) Handles gvTable_3.ShowCustomizationForm

        Try
            CType(gvTable_3.CustomizationForm, CustomizationFormBase).ActiveListBox.SortOrder = SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - gvTable_3_ShowCustomization, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' For each column it scans at most the first 30 rows. With 12 rows, iMax_rows drops to 12 and
    ''' rows 0 to 11 are checked. If any non-null value parses as a date, the column gets the
    ''' general date/time format "G".
    ''' </summary>
    Private Sub format_dates(ByRef gvGrid_view As GridView)

        Dim gcColumn As DevExpress.XtraGrid.Columns.GridColumn
        For Each gcColumn In gvGrid_view.Columns
            Try
                Dim iMax_rows = 30
                If iMax_rows > gvGrid_view.RowCount Then iMax_rows = gvGrid_view.RowCount
                For intIndex_rows As Integer = 0 To iMax_rows - 1
                    ' DBNull cells are skipped, so a column made up only of nulls in the scanned
                    ' rows keeps its format.
                    If Not IsDBNull(gvGrid_view.GetDataRow(intIndex_rows).Item(gcColumn.FieldName)) Then

                        ' The cell is converted implicitly to String. A failed conversion throws,
                        ' and the empty catch then leaves the rest of that column unscanned.
                        Dim strValue As String = gvGrid_view.GetDataRow(intIndex_rows).Item(gcColumn.FieldName)
                        Dim dtDate As DateTime
                        dtDate = Nothing
                        If DateTime.TryParse(strValue, dtDate) Then
                            gcColumn.DisplayFormat.FormatType = Utils.FormatType.DateTime
                            gcColumn.DisplayFormat.FormatString = "G"
                        End If
                    End If

                Next
            Catch ex As Exception

            End Try

        Next

    End Sub

    ''' <summary>
    ''' Grid 3 depends on the grid 2 selection, so both grids and both datasets are cleared before
    ''' the grid 2 reload.
    ''' </summary>
    Private Sub get_table_2_data()

        If Not Background_Worker_Is_running Then
            If intAction_id <> -1 Then

                gcTable_2.DataSource = Nothing
                ' Clearing the columns drops the ones from the previous table, including the added
                ' status column, so the next binding regenerates them from the new table.
                gvTable_2.Columns.Clear()
                gcTable_2.Enabled = False

                gcTable_3.DataSource = Nothing
                gvTable_3.Columns.Clear()
                gcTable_3.Enabled = False

                dsData_2 = Nothing
                dsData_3 = Nothing

                ppLoading_data.Visible = True

                bgwData_loader_2.RunWorkerAsync()

                While Background_Worker_Is_running
                    Application.DoEvents()
                End While

            End If
        End If

    End Sub

    ''' <summary>
    ''' Reloads only grid 3 for the current intRecord_link and leaves grid 2 and its selection
    ''' untouched.
    ''' </summary>
    Private Sub get_table_3_data()

        If Not Background_Worker_Is_running Then
            If intRecord_link <> -1 Then

                gcTable_3.DataSource = Nothing
                gvTable_3.Columns.Clear()
                gcTable_3.Enabled = False

                dsData_3 = Nothing

                ppLoading_data.Visible = True

                bgwData_loader_3.RunWorkerAsync()

                While Background_Worker_Is_running
                    Application.DoEvents()
                End While

            End If
        End If

    End Sub

    ''' <summary>
    ''' If action_id cannot be converted to Integer, the exception is logged and intAction_id keeps
    ''' its previous value, so no reload starts with a stale value.
    ''' </summary>
    Private Sub gvTable_1_RowClick(sender As Object, e As RowClickEventArgs) Handles gvTable_1.RowClick

        Try
            intAction_id = gvTable_1.GetRowCellValue(e.RowHandle, "action_id")
            get_table_2_data()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - gvTable_1_RowClick, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs off the UI thread using intAction_id, which the row click set just before the worker
    ''' was started.
    ''' </summary>
    Private Sub bgwData_loader_2_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwData_loader_2.DoWork

        Try
            dsData_2 = objws.fensavo_get_internal_activity_action_id_card_no(StrCompany_id, StrCompany_key, intAction_id, strValue)
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - bgwData_loader_2_DoWork, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Fetches the performed checklist for the record_no stored from grid 2.
    ''' </summary>
    Private Sub bgwData_loader_3_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwData_loader_3.DoWork

        Try
            dsData_3 = objws.fensavo_get_internal_activity_performed_checklist(StrCompany_id, StrCompany_key, intRecord_link)
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - bgwData_loader_3_DoWork, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The popup is hidden first, so it also disappears when the data is invalid. Only Tables(0) is
    ''' bound.
    ''' </summary>
    Private Sub bgwData_loader_2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwData_loader_2.RunWorkerCompleted

        Try
            ' Döljer 'popupen'
            ppLoading_data.Visible = False

            If ds_is_valid(dsData_2) Then
                gcTable_2.Enabled = True
                gcTable_2.DataSource = dsData_2.Tables(0)
                ' The status column is added after binding, before the layout restore and the
                ' caption loop, so it is also restored and translated with the other columns.
                add_unbound_status_column(gvTable_2)
                restore_xml_settings(gcTable_2, Me.lhLayout_handler_2)

                Dim gcColumn As DevExpress.XtraGrid.Columns.GridColumn
                For Each gcColumn In gvTable_2.Columns
                    gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                Next
                format_dates(gvTable_2)

            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - bgwData_loader_2_RunWorkerCompleted, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Creates a read-only column named status_description with a String unbound type, placed at
    ''' the end by using the current column count. The grid asks gvTable_2_3_CustomUnboundColumnData
    ''' for its values.
    ''' </summary>
    Private Sub add_unbound_status_column(ByRef gvGrid_view As GridView)
        Try
            Dim status_column As DevExpress.XtraGrid.Columns.GridColumn = gvGrid_view.Columns.AddField("status_description")
            status_column.VisibleIndex = gvGrid_view.Columns.Count
            status_column.UnboundType = DevExpress.Data.UnboundColumnType.String
            status_column.OptionsColumn.AllowEdit = False
            status_column.DisplayFormat.FormatType = Utils.FormatType.None
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - add_unbound_status_column, message: " & ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Mirrors the grid 2 completion handler for grid 3, binding only the first table of dsData_3.
    ''' </summary>
    Private Sub bgwData_loader_3_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwData_loader_3.RunWorkerCompleted

        Try
            ' Döljer 'popupen'
            ppLoading_data.Visible = False

            If ds_is_valid(dsData_3) Then
                gcTable_3.Enabled = True
                gcTable_3.DataSource = dsData_3.Tables(0)
                add_unbound_status_column(gvTable_3)
                restore_xml_settings(gcTable_3, Me.lhLayout_handler_3)

                Dim gcColumn As DevExpress.XtraGrid.Columns.GridColumn
                For Each gcColumn In gvTable_3.Columns
                    gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                Next
                format_dates(gvTable_3)


            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - bgwData_loader_3_RunWorkerCompleted, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' record_no is stored before the click count is checked, so both paths use the clicked row.
    ''' </summary>
    Private Sub gvTable_2_RowClick(sender As Object, e As RowClickEventArgs) Handles gvTable_2.RowClick
        Try
            intRecord_link = gvTable_2.GetRowCellValue(e.RowHandle, "record_no")
            ' A double click opens the checklist form instead of loading grid 3. A single click
            ' reloads grid 3.
            If e.Clicks >= 2 Then
                btnOpen_IA_Click()
            Else

                get_table_3_data()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - gvTable_2_RowClick, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Handles both grid 2 and grid 3, so both tables are expected to carry translation_code. A
    ''' DBNull code becomes -1 and shows "-", and any other code is shown as the text tlFensavo.Tl
    ''' returns for it.
    ''' </summary>
    Private Sub gvTable_2_3_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvTable_2.CustomUnboundColumnData, gvTable_3.CustomUnboundColumnData

        If e.Column.FieldName = "status_description" AndAlso e.IsGetData Then
            Dim intTranslation As Integer = IIf(IsDBNull(e.Row("translation_code")), -1, e.Row("translation_code"))
            If intTranslation <> -1 Then
                e.Value = tlFensavo.Tl(intTranslation)
            Else
                e.Value = "-"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Called by the button and by a double click in grid 2. It reads the first selected row of
    ''' grid 2, which is not necessarily the row that was clicked.
    ''' </summary>
    Private Sub btnOpen_IA_Click() Handles btnOpen_checklist.Click
        Try


            If Me.gvTable_2.GetSelectedRows.Length > 0 Then
                Dim intSelected_row As Integer = Me.gvTable_2.GetSelectedRows(0)
                Dim intData_record_id As Integer = gvTable_2.GetRowCellValue(intSelected_row, "record_no")
                Dim strText As String = gvTable_2.GetRowCellValue(intSelected_row, "action_description")
                Dim strAction_id As String = gvTable_2.GetRowCellValue(intSelected_row, "action_id")
                Dim blnHas_checklist As Boolean = gvTable_2.GetRowCellValue(intSelected_row, "use_checklist")

                If blnHas_checklist Then
                    ' A record_no of -1 opens nothing. Otherwise the checklist form opens
                    ' non-modally and read-only (Editable False), for the user's chosen machine.
                    If intData_record_id <> -1 Then
                        Dim frmChecklist As frmInternal_activities_new = New frmInternal_activities_new(False, usFensavo.Employee, intData_record_id, strText, CInt(strAction_id))
                        frmChecklist.Machine_id = usFensavo.Chosen_machine_id
                        frmChecklist.Editable = False
                        frmChecklist.Show()
                    End If
                Else
                    ' Activities whose use_checklist is False get only an informational message
                    ' box.
                    MsgBox("Den valda aktiviteten saknar checklista.", MsgBoxStyle.OkOnly)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_viewer - btnOpen_IA_Click, message: " & ex.Message)
        End Try

    End Sub

End Class
