''' <summary>
''' A user control that fetches the current company's untransferred transactions from a JSON
''' service, shows them in a grid with a per-user saved layout, and passes one chosen row on through
''' a shared event. The constructor must run init_settings before load_records, because loading
''' applies saved settings through the layout handler. A row click only remembers the row. The Show
''' button raises the event with it, or shows a three-second message if none is held. Refresh drops
''' the choice and reloads.
''' </summary>
Public Class ucFensavo_untransferred_transactions

    ''' <summary>
    ''' Shared, so handlers receive rows from any instance of this control.
    ''' </summary>
    Public Shared Event evtUntransferred_row_selected(ByVal row As DataRowView)

    Private lhLayout_handler As Layout_Handler

    Private Property username As String
    Private Property dsData_source As DataSet = New DataSet()

    ''' <summary>
    ''' Stays Nothing until a row is clicked, and again after each refresh.
    ''' </summary>
    Private row_selected As DataRowView

    Public Sub New(ByVal user As String)
        Me.InitializeComponent
        Me.username = user
        init_settings()
        load_records()
        translate_control()
    End Sub

    Private Sub translate_control()
        Try
            btnRefresh.Text = tlFensavo.Tl(169)
            btnShow.Text = tlFensavo.Tl(516)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub init_settings()
        Try
            lhLayout_handler = New Layout_Handler(gcUntransferred)
            lhLayout_handler.Owner = username
            lhLayout_handler.function_name = "untransferred_transactions"
            lhLayout_handler.custom_overview_menu_name = "untransferred_transactions"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub load_records()
        Try
            Dim json_send_data As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_untransferred_transactions)

            With json_send_data
                .company_id = StrCompany_id
                .company_key = StrCompany_key
            End With

            Dim ret_data As FensavoReturnData : ret_data = json_send_data.Execute
            ' Only the first returned table is bound. Any failure here or below is logged, and the
            ' grid is left empty.
            gcUntransferred.DataSource = ret_data.GetReturnValue.Tables(0)
            ' Default widths are set first, then the saved layout is applied after them.
            load_default_settings()
            lhLayout_handler.load_settings_to_grid(False)

        Catch ex As Exception
            logg("Exception occurred in ucFensavo_get_untransferred_transactions.load_records, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            GoTo no_data
        End Try
        Exit Sub
no_data:
        gcUntransferred.DataSource = Nothing
    End Sub

    Private Sub load_default_settings()
        Try
            ' Assumes at least three columns. If there are fewer, the error is swallowed and the
            ' remaining widths are skipped.
            gvUntransferred_rows.Columns(0).Width = 60
            gvUntransferred_rows.Columns(1).Width = 60
            gvUntransferred_rows.Columns(2).Width = 120
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gvUntransferred_rows_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvUntransferred_rows.RowClick
        Try
            ' TryCast yields Nothing for rows that are not DataRowView, so Show then treats the
            ' click as no selection.
            row_selected = TryCast(gvUntransferred_rows.GetRow(e.RowHandle), DataRowView)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        Try
            If Not IsNothing(row_selected) Then
                RaiseEvent evtUntransferred_row_selected(row_selected)
            Else
                show_three_second_message(tlFensavo.Tl(6958), ParentForm, New Point(), 3)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Cleared first so a row from the old data is never raised after the reload.
        row_selected = Nothing
        load_records()
    End Sub
End Class
