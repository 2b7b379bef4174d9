''' <summary>
''' Shows one machine's scrap history for a chosen date-time range in a DevExpress grid, lets a user
''' cancel a selected scrap entry, and opens forms for manual reports and manual scrap. load_scraps
''' gets a DataSet from the objws web service, binds its first table, sets column captions and
''' restores the saved layout, and keeps the focused row and scroll position across the reload.
''' Cancelling sends a negated scrap quantity to the service and then reloads. Both child forms
''' raise ManualReportCreated, which reloads the grid through the search button. strMachine must be
''' set before any search, because every service call passes it.
''' </summary>
Public Class frmScrap
    Public strMachine As String
    Private dsScrap As DataSet
    Private bolFilter As Boolean = False
    Dim WithEvents lhLayout_handler As Layout_Handler
    Friend WithEvents frmManual_report As frmManual_report
    Friend WithEvents frmManual_scrap As frmManual_scrap
    Dim ttTranslate_tables As New Translate_Tables
    Dim bolLoad_layout As Boolean = True

    Public Sub New()
        InitializeComponent()
        ' The handler is tied to gcScrap and to the current user; load_scraps hands it to
        ' restore_xml_settings after each rebind.
        lhLayout_handler = New Layout_Handler(gcScrap)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "client_scrap_handler_table"
        lhLayout_handler.custom_overview_menu_name = "table"
        ttTranslate_tables.load_translation()
    End Sub

    Private Sub frmScrap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            translate_form()
            dtpScrap_search_from_time.Text = "00:00:00"
            dtpScrap_search_to_time.Text = "23:59:59"
            ' Only users of type 9 see the cancel button, so only they can reach
            ' btnCancel_scrap_Click.
            If usFensavo.Usertype = 9 Then btnCancel_scrap.Visible = True
            ' The default range covers the last seven days; both time pickers take the current
            ' time, so at 14:30 the range runs from 14:30 seven days ago to 14:30 now.
            dtpScrap_search_to_date.Value = Now
            dtpScrap_search_to_time.Value = Now
            dtpScrap_search_from_date.Value = Now.AddDays(-7)
            dtpScrap_search_from_time.Value = Now
        Catch ex As Exception
            logg("exception caught in frmscrap - frmscrap_Load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(4569)
        Me.lblScrap_search_startdate.Text = tlFensavo.Tl(457)
        Me.lblScrap_search_stopdate.Text = tlFensavo.Tl(458)
        Me.btnScrap_search_show.Text = tlFensavo.Tl(415)
        Me.btnCancel_scrap.Text = tlFensavo.Tl(4536)
        Me.btnCreate_manual_report.Text = tlFensavo.Tl(5965)
        Me.btnManual_scrap.Text = tlFensavo.Tl(5968)
    End Sub

    Public Sub load_scraps()
        Try
            ' The day comes from the date picker and the time of day from the time picker; a
            ' to-time of 23:59:59 makes the range end at the last second of the chosen day.
            Dim dtDateFrom As DateTime = dtpScrap_search_from_date.Value.Date + dtpScrap_search_from_time.Value.TimeOfDay
            Dim dtDateTo As DateTime = Me.dtpScrap_search_to_date.Value.Date + dtpScrap_search_to_time.Value.TimeOfDay
            dsScrap = objws.fensavo_get_scrap_history_from_client_16_1_80(StrCompany_id, StrCompany_key, Me.strMachine, dtDateFrom.ToString("yyyy-MM-dd HH:mm:ss"), dtDateTo.ToString("yyyy-MM-dd HH:mm:ss"))
            ' If the service returns nothing or no tables, the grid is cleared and message 555 is
            ' set instead.
            If Not dsScrap Is Nothing AndAlso dsScrap.Tables.Count > 0 Then
                ' Rebinding resets the focus and scroll position, so both are saved here and put
                ' back after the layout is restored.
                Dim NoselectRow As Integer = gvScrap.FocusedRowHandle
                Dim NoTopRowIndex = gvScrap.TopRowIndex
                gcScrap.DataSource = dsScrap.Tables(0)
                ' Captions are set by column name, so this must run after binding, when those
                ' columns exist.
                update_viewed_fields()
                'apply layout.
                restore_xml_settings(gcScrap, lhLayout_handler, "scrap_handler")

                gvScrap.FocusedRowHandle = NoselectRow
                gvScrap.TopRowIndex = NoTopRowIndex
            Else
                gcScrap.DataSource = Nothing
                StrMessage = tlFensavo.Tl(555)
            End If
        Catch ex As Exception
            gcScrap.DataSource = Nothing
            logg("Error load_scrap(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub update_viewed_fields()

        gvScrap.Columns("trans_time").Caption = tlFensavo.Tl(27)
        gvScrap.Columns("scrap_qty").Caption = tlFensavo.Tl(554)
        gvScrap.Columns("good_qty").Caption = tlFensavo.Tl(399)
        gvScrap.Columns("work_order_no").Caption = tlFensavo.Tl(67)
        gvScrap.Columns("part_no").Caption = tlFensavo.Tl(393)
        gvScrap.Columns("part_description").Caption = tlFensavo.Tl(394)
        gvScrap.Columns("scrap_reason").Caption = tlFensavo.Tl(2607)
        gvScrap.Columns("description").Caption = tlFensavo.Tl(861)
        gvScrap.Columns("employee").Caption = tlFensavo.Tl(578)
        gvScrap.Columns("note").Caption = tlFensavo.Tl(115)
        StrMessage = ""

        ' Every column, including those captioned above, then takes its caption from the
        ' translation table by field name, so these values are what the user sees.
        For Each Col As DevExpress.XtraGrid.Columns.GridColumn In gvScrap.Columns
            Col.Caption = ttTranslate_tables.translate(Col.FieldName)
        Next
    End Sub

    Private Sub btnCancel_scrap_Click(sender As Object, e As EventArgs) Handles btnCancel_scrap.Click
        Dim dr As DataRow
        Try
            ' Only an exact single-row selection proceeds; otherwise dr stays Nothing and the
            ' handler does nothing.
            If gvScrap.SelectedRowsCount = 1 Then
                dr = gvScrap.GetDataRow(gvScrap.GetSelectedRows(0))
            End If
            If Not dr Is Nothing Then
                Dim dbleQty As Double = CDbl(dr("scrap_qty"))
                ' A null reason becomes an empty string, so rows with a zero quantity or no reason
                ' fall to message 4545.
                Dim strScrap_reason As String = IIf(IsDBNull(dr("scrap_reason")), "", dr("scrap_reason"))
                If dbleQty <> 0 And strScrap_reason <> "" Then
                    Dim strCard_no As String = dr("card_no")
                    Dim dbleOK_qty As Double = CDbl(dr("good_qty"))
                    ' The quantity is sent negated: a row with scrap_qty 5 is posted as -5 under
                    ' the same trans_time, card and reason.
                    Dim dbleSCRAP_qty As Double = -dr("scrap_qty")

                    Dim dtTRANS_TIME As Date = CDate(dr("trans_time"))
                    Dim strUsername As String = tlFensavo.Tl(4538) & " " & usFensavo.Username
                    Dim strMSG As String = objws.fensavo_receive_scrap_16_1_76(StrCompany_id, StrCompany_key, Me.strMachine, dtTRANS_TIME.ToString("yyyy-MM-dd HH:mm:ss"), strCard_no, strScrap_reason, dbleSCRAP_qty, strUsername, StrEmployee, Nothing, False, 1)
                    ' Only the exact reply "OK" counts as success.
                    If strMSG <> "OK" Then
                        MsgBox(tlFensavo.Tl(4539))
                    Else
                        ' The card statistics are decremented by one and the grid reloaded only
                        ' after the service accepts the entry.
                        objws.fensavo_update_card_statistics_created(StrCompany_id, StrCompany_key, Me.strMachine, strCard_no, -1)
                        Me.load_scraps()
                    End If
                Else
                    MsgBox(tlFensavo.Tl(4545))
                End If
            End If
        Catch ex As Exception
            logg("Error in frmScrap,  btnCancel_scrap_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnScrap_search_show_Click(sender As Object, e As EventArgs) Handles btnScrap_search_show.Click
        Try
            Me.load_scraps()
        Catch ex As Exception
            logg("Error in frmScrap,  btnScrap_search_show_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCreate_manual_report_Click(sender As Object, e As EventArgs) Handles btnCreate_manual_report.Click
        Try
            ' The form is reused unless it was never created or has been closed, and it opens at
            ' the current search start date and time.
            If frmManual_report Is Nothing OrElse frmManual_report.IsDisposed Then frmManual_report = New frmManual_report(Me.strMachine)
            frmManual_report.deDate.DateTime = dtpScrap_search_from_date.Value
            frmManual_report.teTime.Time = dtpScrap_search_from_time.Value
            If Not frmManual_report.Visible Then
                frmManual_report.Show(Me)
            Else
                frmManual_report.BringToFront()
            End If
        Catch ex As Exception
            logg("Error in frmScrap,  btnCreate_manual_report_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The same handler serves both child forms; PerformClick sends the reload through the search
    ''' button's error handling.
    ''' </summary>
    Private Sub ManualReportCreated() Handles frmManual_report.ManualReportCreated, frmManual_scrap.ManualReportCreated
        btnScrap_search_show.PerformClick()
    End Sub

    Private Sub btnManual_scrap_Click(sender As Object, e As EventArgs) Handles btnManual_scrap.Click
        Try
            ' This follows the same reuse and seeding pattern as the manual report button, with
            ' the scrap form instead.
            If frmManual_scrap Is Nothing OrElse frmManual_scrap.IsDisposed Then frmManual_scrap = New frmManual_scrap(Me.strMachine)
            frmManual_scrap.deDate.DateTime = dtpScrap_search_from_date.Value
            frmManual_scrap.teTime.Time = dtpScrap_search_from_time.Value
            If Not frmManual_scrap.Visible Then
                frmManual_scrap.Show(Me)
            Else
                frmManual_scrap.BringToFront()
            End If
        Catch ex As Exception
            logg("Error in frmScrap,  btnCreate_manual_report_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
