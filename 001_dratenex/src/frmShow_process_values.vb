''' <summary>
''' Fetches process values for one machine and card number from the web service, writes a work-order
''' summary into the header label, and binds the result's second table to either the eTouch grid or
''' the client grid, depending on which application opened the form. Load hides the form, translates
''' captions, sizes the tab control and then loads the data. The form becomes visible only when a
''' valid dataset comes back; otherwise it shows a message and closes itself. The scroll buttons
''' move the eTouch grid. Holding up or down repeats the click through the timer and background
''' worker, and each repeat shortens the timer interval.
''' </summary>
Public Class frmShow_process_values
    Dim strCard_no As String
    ''' <summary>
    ''' Only the exact, case-sensitive value "eTouch" selects the eTouch grid; any other value
    ''' selects the client grid.
    ''' </summary>
    Dim strApp_starting_me As String = "eTouch" 'Default to show etouch grid
    Dim strMachine_id As String
    ''' <summary>
    ''' These two flags stay True while a scroll button is held down, and RunWorkerCompleted reads
    ''' them to repeat the scroll.
    ''' </summary>
    Dim bolMouseDownScrollup As Boolean = False
    Dim bolMouseDownScrolldown As Boolean = False
    ''' <summary>
    ''' Holds the designer interval of the timer, captured at load, so that a mouse-up can undo the
    ''' speed-up that happened while a button was held.
    ''' </summary>
    Dim intScroll_start_interval As Integer

    ''' <summary>
    ''' load_data reads machine_id and card_no while the form loads, so the caller must set them
    ''' before showing the form.
    ''' </summary>
    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property app_starting_me As String
        Get
            Return strApp_starting_me
        End Get
        Set(ByVal value As String)
            strApp_starting_me = value
        End Set
    End Property
    Public Property card_no As String
        Get
            Return strCard_no
        End Get
        Set(value As String)
            strCard_no = value
        End Set
    End Property


    Private Sub frmShow_process_values_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The form stays hidden until load_data confirms the data, so an empty result never
            ' appears briefly on screen.
            Me.Visible = False

            ' The interval is read here, before any held button has shortened it.
            intScroll_start_interval = tmrScroll_process_values.Interval

            translate_form()

            tabpProcess_values.Size = New Point(991, 670)
            tabpProcess_values.Location = New Point(11, 31)

            ' load_data appends to the label text that translate_form has just set, so
            ' translate_form must run first.
            load_data()
        Catch ex As Exception
            logg("Errors occurred in frmShow_process_values_Load, message : " & ex.Message)
        End Try
    End Sub

    Private Sub translate_form()
        ' An error here is swallowed, and the untranslated designer captions stay in place.
        Try
            'Translate fields
            lblProcess_values_details.Text = tlFensavo.Tl(1766)
            btnProcess_details_etouch_cancel.Text = tlFensavo.Tl(484)
            btnProcess_details_client_cancel.Text = tlFensavo.Tl(484)
            Me.Text = tlFensavo.Tl(1766)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub load_data()
        Dim ds As New DataSet
        Try
            ' The card number is passed straight from the field, while the machine id goes through
            ' its property; both hold the same values the caller set.
            ds = objws.fensavo_get_process_values_for_display_3_0_T(StrCompany_id, StrCompany_key, machine_id, strCard_no, usFensavo.Username)

            ' This check only writes to the log; the same test below is what decides whether to
            ' continue.
            If ds_is_valid(ds) Then
                logg("ds_count : " & CStr(ds.Tables(0).Rows.Count))
            Else
                logg("ds_is_valid = False")
            End If

            If Not ds_is_valid(ds) Then
                MsgBox(tlFensavo.Tl(555), MsgBoxStyle.Information, "Fensavo Client")

                ' BeginInvoke queues Close so that it runs after the Load handler has returned,
                ' instead of closing the form while it is still loading.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))

                Exit Sub
            End If

            Me.Visible = True

            ' Statistics_order_values
            lblProcess_values_details.Text = lblProcess_values_details.Text & ": " & tlFensavo.Tl(67) & " " & ds.Tables("header_info").Rows(0).Item("work_order_no") & ", " & LCase(tlFensavo.Tl(107)) & ": " & ds.Tables("header_info").Rows(0).Item("part_no") & " " & ds.Tables("header_info").Rows(0).Item("part_description") & " " & LCase(tlFensavo.Tl(574)) & " " & LCase(tlFensavo.Tl(1672)) & ": " & ds.Tables(0).Rows.Count

            If strApp_starting_me = "eTouch" Then
                ' Both grids show Tables(1) and Tables(0) is only counted. If the trans_time
                ' column is missing, the exception jumps to the Catch and the tab is not selected.
                dgvProcess_values_eTouch.DataSource = ds.Tables(1)
                dgvProcess_values_eTouch.Columns("trans_time").HeaderText = tlFensavo.Tl(180)

                tabpProcess_values.SelectTab(tabpEtouch)
            Else
                dgvProcess_values_client.DataSource = ds.Tables(1)

                tabpProcess_values.SelectTab(tabpClient)
            End If
        Catch ex As Exception
            logg("Errors occurred in load_data, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Merges every table from index 2 onward into Tables(1), stopping at the table named
    ''' "header_info". With tables [0, 1, 2, 3, header_info], tables 2 and 3 are merged into table
    ''' 1.
    ''' </summary>
    Private Sub merge_ds_tables(ByRef ds As DataSet)
        Dim intCount As Integer = 2
        Try
            Do While intCount < ds.Tables.Count And ds.Tables(intCount).TableName <> "header_info"
                ds.Tables(1).Merge(ds.Tables(intCount))
                intCount += 1
            Loop
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The button name picks the action, and all four buttons scroll only the eTouch grid. Setting
    ''' an index past either end, for example -1 at the top row, throws, and the empty Catch ignores
    ''' it.
    ''' </summary>
    Private Sub btnStatistics_order_scroll_row(sender As Object, e As EventArgs) Handles btnProcess_value_scroll_first_row.Click, btnProcess_value_scroll_up.Click, btnProcess_value_scroll_down.Click, btnProcess_value_scroll_last_row.Click
        Try
            Select Case sender.name.ToString
                Case "btnProcess_value_scroll_first_row"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingRowIndex = 0
                Case "btnProcess_value_scroll_up"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingRowIndex = Me.dgvProcess_values_eTouch.FirstDisplayedScrollingRowIndex - 1
                Case "btnProcess_value_scroll_down"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingRowIndex = Me.dgvProcess_values_eTouch.FirstDisplayedScrollingRowIndex + 1
                Case "btnProcess_value_scroll_last_row"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingRowIndex = Me.dgvProcess_values_eTouch.Rows.Count - 1
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnProcess_value_scroll_first_row_Click(sender As Object, e As EventArgs) Handles btnProcess_value_scroll_first_row.Click

    End Sub

    ''' <summary>
    ''' The method returns early on an empty grid. Column scrolling works like row scrolling, and an
    ''' out-of-range column index is ignored the same way.
    ''' </summary>
    Private Sub btnStatistics_order_scroll_first_cell_Click(sender As Object, e As EventArgs) Handles btnProcess_value_scroll_left.Click, btnProcess_value_scroll_right.Click, btnProcess_value_scroll_first_cell.Click, btnProcess_value_scroll_last_cell.Click
        Try
            ' Default 0 if no row is selected
            Dim row As Object
            Dim intColumn As Integer = 0

            If Me.dgvProcess_values_eTouch.Rows.Count = 0 Then Exit Sub

            If dgvProcess_values_eTouch.SelectedRows.Count > 0 Then
                row = dgvProcess_values_eTouch.SelectedRows(0)
            Else
                row = dgvProcess_values_eTouch.Rows(0)
            End If

            Select Case sender.name.ToString
                Case "btnProcess_value_scroll_first_cell"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingColumnIndex = 0
                Case "btnProcess_value_scroll_left"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingColumnIndex = Me.dgvProcess_values_eTouch.FirstDisplayedScrollingColumnIndex - 1
                Case "btnProcess_value_scroll_right"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingColumnIndex = Me.dgvProcess_values_eTouch.FirstDisplayedScrollingColumnIndex + 1
                Case "btnProcess_value_scroll_last_cell"
                    Me.dgvProcess_values_eTouch.FirstDisplayedScrollingColumnIndex = Me.dgvProcess_values_eTouch.Columns.Count - 1
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both cancel buttons, one on each tab, close and dispose the form.
    ''' </summary>
    Private Sub btnProcess_details_etouch_cancel_Click(sender As Object, e As EventArgs) Handles btnProcess_details_etouch_cancel.Click, btnProcess_details_client_cancel.Click
        Try
            Me.Close()

            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in btnProcess_details_etouch_cancel_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub tmrScroll_process_values_Tick(sender As Object, e As EventArgs) Handles tmrScroll_process_values.Tick
        ' The timer is switched off during the tick, and a new worker run starts only when the
        ' previous one has finished, so repeats never overlap.
        tmrScroll_process_values.Enabled = False

        If bgwScroll_process_values.IsBusy <> True Then
            bgwScroll_process_values.RunWorkerAsync()
        End If

        tmrScroll_process_values.Enabled = True
    End Sub

    ''' <summary>
    ''' The body is empty, so each run completes at once; the run only serves to reach
    ''' RunWorkerCompleted, where the repeated click happens.
    ''' </summary>
    Private Sub bgwScroll_process_values_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwScroll_process_values.DoWork
    End Sub

    Private Sub btnProcess_value_scroll_down_MouseDown(sender As Object, e As MouseEventArgs) Handles btnProcess_value_scroll_down.MouseDown
        bolMouseDownScrolldown = True
    End Sub

    Private Sub btnProcess_value_scroll_down_MouseUp(sender As Object, e As MouseEventArgs) Handles btnProcess_value_scroll_down.MouseUp
        bolMouseDownScrolldown = False
        ' Restoring the captured interval means the next hold starts repeating at the slow speed
        ' again.
        tmrScroll_process_values.Interval = intScroll_start_interval
    End Sub

    Private Sub btnProcess_value_scroll_up_MouseDown(sender As Object, e As MouseEventArgs) Handles btnProcess_value_scroll_up.MouseDown
        bolMouseDownScrollup = True
    End Sub

    Private Sub btnProcess_value_scroll_up_MouseUp(sender As Object, e As MouseEventArgs) Handles btnProcess_value_scroll_up.MouseUp
        bolMouseDownScrollup = False
        tmrScroll_process_values.Interval = intScroll_start_interval
    End Sub

    ''' <summary>
    ''' Each completed run while a button is held clicks that button once more and cuts the interval
    ''' by 20 while it is above 20. Starting from 200, nine runs bring it to 20, where it stays.
    ''' </summary>
    Private Sub bgwScroll_process_values_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwScroll_process_values.RunWorkerCompleted
        If bolMouseDownScrolldown Then
            btnProcess_value_scroll_down.PerformClick()
            If tmrScroll_process_values.Interval > 20 Then tmrScroll_process_values.Interval = tmrScroll_process_values.Interval - 20
        End If

        If bolMouseDownScrollup Then
            btnProcess_value_scroll_up.PerformClick()
            If tmrScroll_process_values.Interval > 20 Then tmrScroll_process_values.Interval = tmrScroll_process_values.Interval - 20
        End If
    End Sub

    Private Sub btnProcess_details_etouch_maximize_Click(sender As Object, e As EventArgs) Handles btnProcess_details_etouch_maximize.Click
        ' This toggles only between Normal and Maximized; a minimized window is left unchanged,
        ' and the button caption shows the action that is now available.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            btnProcess_details_etouch_maximize.Text = tlFensavo.Tl(1673)
        ElseIf Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
            btnProcess_details_etouch_maximize.Text = tlFensavo.Tl(1092)
        End If
    End Sub

    Private Sub dgvProcess_values_client_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvProcess_values_client.CellFormatting
        Try
            ' Square brackets are stripped from the displayed text only, so "[12.5]" appears as
            ' "12.5" while the bound data stays unchanged. A Nothing value throws here, and the
            ' cell keeps its default formatting.
            e.Value = e.Value.ToString.Replace("[", "")
            e.Value = e.Value.ToString.Replace("]", "")

            ' Setting FormattingApplied tells the grid that the value is final and needs no
            ' further conversion.
            e.FormattingApplied = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvProcess_values_client_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles dgvProcess_values_client.CellPainting

    End Sub

    Private Sub dgvProcess_values_client_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dgvProcess_values_client.CellValidating

    End Sub
End Class
