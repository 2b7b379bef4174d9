' Shows the measurement rows stored for one record link in a grid and lets the user approve or
' delete them through the server's measurement function. When the form is first displayed it
' translates its buttons and starts a background worker that fetches the rows. When the fetch
' completes, the first table is bound to the grid, a saved layout or a default column arrangement
' is applied, and captions are set. Approve first asks the server for a count and sends the
' approve command only when rows exist. Delete asks for confirmation, sends the delete command and
' reloads through the same worker.
Imports DevExpress.XtraSplashScreen


Public Class frmOgp_measurement

    ''' <summary>
    ''' Filled on the worker thread and read on the UI thread in the completion handler. It stays
    ''' Nothing if the request throws or returns invalid data, and completion then shows the warning
    ''' message.
    ''' </summary>
    Private dsData As DataSet
    Private record_link As Integer
    Private ttTranslate As New Translate_Tables
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Read by the caller after the form closes. It is True after a successful approve or when the
    ''' count is zero, and False after cancel or a failed approve.
    ''' </summary>
    Public Success As Boolean = False
    ''' <summary>
    ''' Optional approver name. When it is Nothing or empty, approve sends the logged-in username
    ''' instead.
    ''' </summary>
    Public employee As String
    ''' <summary>
    ''' Kept in a field so the Finally block in btnOk_Click can close the overlay. It stays Nothing
    ''' when no overlay was shown.
    ''' </summary>
    Private Handle As IOverlaySplashScreenHandle = Nothing

    Public Sub New(record_link As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.record_link = record_link
        ttTranslate.load_translation()

        ' The handler is keyed by owner and function name, so saved grid layouts are kept per user
        ' for this form.
        lhLayout_handler = New Layout_Handler(gcMain)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "ogp_measurement"
        lhLayout_handler.custom_overview_menu_name = "table"
        lhLayout_handler.Show_Layout = True

    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it only stores the result in dsData and leaves all grid work to
    ''' RunWorkerCompleted.
    ''' </summary>
    Private Sub bgwGet_measurements_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_measurements.DoWork
        Try

            Dim send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.ogp_measurement)
            send_data.AddValue("command", "get")
            send_data.AddValue("record_link", record_link)
            Dim server_data As FensavoReturnData = send_data.Execute
            If server_data.ValidReturnData Then
                dsData = server_data.GetLastAddedData
            End If

        Catch ex As Exception
            logg("Exception in frmOgp_measurement - bgwGet_measurements_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwGet_measurements_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_measurements.RunWorkerCompleted
        Try
            ' Binding needs at least one table with at least one column. Otherwise the user gets
            ' the warning message instead of an empty grid.
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 AndAlso dsData.Tables(0).Columns.Count > 0 Then
                gcMain.DataSource = dsData.Tables(0)
                ' When no saved layout loads, a default is built. All columns are hidden, time,
                ' part and point are shown first, and then every actual-value column is appended
                ' after them.
                If Not lhLayout_handler.load_settings_to_grid(False) Then
                    For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvMain.Columns
                        gcColumn.Visible = False
                    Next
                    ShowColumn(gvMain, "trans_time", 0)
                    ShowColumn(gvMain, "part_no", 1)
                    ShowColumn(gvMain, "measurement_point_number", 2)

                    For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvMain.Columns
                        gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                    Next

                    For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvMain.Columns
                        If gcColumn.FieldName.Contains("_actual_value") Then
                            gcColumn.Visible = True
                            ' Using the current visible count as the index appends each
                            ' actual-value column on the right. For example, with three visible
                            ' columns the first gets index 3 and the next gets 4.
                            gcColumn.VisibleIndex = gvMain.VisibleColumns.Count
                        End If
                    Next
                    gvMain.BestFitColumns()
                End If

                ' Captions are translated on both paths, so this also runs after a saved layout
                ' has been applied.
                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvMain.Columns
                    gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                Next

                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvMain.Columns
                    If gcColumn.FieldName.Contains("_actual_value") Then
                        Try
                            ' When the caption still equals the field name, the header is taken
                            ' from the first row's matching name column. For example,
                            ' p1_actual_value reads p1_measurement_value_name. This fails and is
                            ' logged when the table has no rows or no such column.
                            If gcColumn.Caption = gcColumn.FieldName Then
                                gcColumn.Caption = dsData.Tables(0).Rows(0).Item(gcColumn.FieldName.Replace("_actual_value", "_measurement_value_name"))
                            End If
                        Catch exx As Exception
                            logg("bgwGet_measurements_RunWorkerCompleted, Unable to get caption for column " & gcColumn.FieldName & ", message: " & exx.Message)
                        End Try

                    End If
                Next
            Else
                MsgBox(tlFensavo.Tl(6720), MsgBoxStyle.Exclamation, tlFensavo.Tl(6719))
            End If
        Catch ex As Exception
            logg("Exception in frmOgp_measurement - bgwGet_measurements_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A missing field name raises an exception that is only logged, so the remaining columns are
    ''' still arranged.
    ''' </summary>
    Private Sub ShowColumn(ByRef gvGrid As DevExpress.XtraGrid.Views.Grid.GridView, field_name As String, VisibleIndex As Integer)
        Try
            gvGrid.Columns(field_name).VisibleIndex = VisibleIndex
        Catch ex As Exception
            logg("Exception in frmDetail_planning - ShowColumn, column: " & field_name & " message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmOgp_measurement_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            translate_form()
            ' The IsBusy guard avoids calling RunWorkerAsync while a fetch is still running, since
            ' that call would throw.
            If Not bgwGet_measurements.IsBusy Then bgwGet_measurements.RunWorkerAsync()

        Catch ex As Exception
            logg("Exception in frmOgp_measurement_Shown, message: " & ex.Message)
        End Try
    End Sub

    Private Sub translate_form()
        btnCancel.Text = tlFensavo.Tl(484)
        btnOk.Text = tlFensavo.Tl(644)
        Me.Text = tlFensavo.Tl(6719)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Success = False
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try

            Dim send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.ogp_measurement)
            ' Five minutes, in milliseconds.
            send_data.Timeout = 5 * 60 * 1000
            send_data.AddValue("command", "count")
            send_data.AddValue("record_link", record_link)
            Dim server_return As FensavoReturnData = send_data.Execute
            If server_return.ValidReturnData Then
                Dim ldata = server_return.GetLastAddedData()

                ' Approval is sent only when the server reports rows. With a count of zero there
                ' is nothing to approve, and the form closes as successful.
                If ldata.Tables(0).Rows(0).Item("count") > 0 Then
                    ' The overlay covers the form during the approve call and is closed in Finally
                    ' whatever the outcome.
                    Handle = ShowProgressPanel()
                    send_data = New FensavoJsonSendData(FensavoJsonFunctions.Functions.ogp_measurement)
                    send_data.Timeout = 5 * 60 * 1000
                    send_data.AddValue("command", "approve")
                    send_data.AddValue("record_link", record_link)
                    If String.IsNullOrEmpty(employee) Then
                        send_data.AddValue("employee", usFensavo.Username)
                    Else
                        send_data.AddValue("employee", employee)
                    End If

                    server_return = send_data.Execute
                    If server_return.ValidReturnData Then
                        Success = True
                        Me.Close()
                    Else
                        Success = False
                        MsgBox("Misslyckades med att spara testdata")
                    End If

                Else
                    Success = True
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmOgp_measurement - btnOk_Click, message: " & ex.Message)
        Finally
            CloseProgressPanel(Handle)
        End Try
    End Sub


    Private Function ShowProgressPanel() As IOverlaySplashScreenHandle
        Return SplashScreenManager.ShowOverlayForm(Me)
    End Function

    Private Sub CloseProgressPanel(ByVal handle As IOverlaySplashScreenHandle)
        If handle IsNot Nothing Then
            SplashScreenManager.CloseOverlayForm(handle)
        End If
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If MsgBox("Är du säker på att du vill ta bort testet?", vbYesNo, "OGP-Mätning") = MsgBoxResult.Yes Then
                Dim send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.ogp_measurement) With {
                    .Timeout = 5 * 60 * 1000
                }
                send_data.AddValue("command", "delete")
                send_data.AddValue("record_link", record_link)
                Dim server_return As FensavoReturnData = send_data.Execute
                If Not server_return.ValidReturnData Then
                    MsgBox("Misslyckades med att ta bort testdata.", MsgBoxStyle.Exclamation, "OGP-Mätning")
                End If
                ' Reloads the grid after the delete attempt, whether or not the server accepted
                ' it.
                If Not bgwGet_measurements.IsBusy Then bgwGet_measurements.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmOgp_measurement - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
