' A user control that lists reports in a DevExpress grid, loads them from a server call keyed on
' the logged-in username, and exposes the focused row's identity, record number and name. Loading
' runs update_report_list, then the data_source setter, then init_grid. After that,
' update_selected_info copies the focused row into three fields that the read-only properties
' return. A row click and a focus change both refresh that copy and raise RowSelected for data
' rows. While lock_selection is set, BeforeLeaveRow keeps focus on the current row.
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucReport_list

    Public Event RowSelected(ByVal sender As System.Object, ByVal e As System.EventArgs)

    ' ***********************************************************************************************************************************
    ' ***********************************************************************************************************************************
    ' Private properties and methods
    ' ***********************************************************************************************************************************
    ' ***********************************************************************************************************************************

    Private bolLock_selection As Boolean = False

    Private strSelected_report_identity As String
    ''' <summary>
    ''' Holds -1 when no data row is focused or the value cannot be read.
    ''' </summary>
    Private strSelected_report_record_no As Integer
    Private strSelected_report_name As String

    ' *************************************************************************************
    ' *************************************************************************************

    Private Sub update_selected_info()


        Try
            ' Each field is read in its own Try, so a missing column or a failed conversion resets
            ' only that field to Nothing or -1 while the others still load. When GetDataRow
            ' returns Nothing, as for an empty grid or a non-data row, all three fields are reset.
            If gvGrid_view.GetDataRow(gvGrid_view.FocusedRowHandle) IsNot Nothing Then
                strSelected_report_identity = gvGrid_view.GetDataRow(gvGrid_view.FocusedRowHandle).Item("report_identity").ToString
            Else
                strSelected_report_identity = Nothing
            End If
        Catch ex As Exception
            strSelected_report_identity = Nothing
        End Try

        Try
            If gvGrid_view.GetDataRow(gvGrid_view.FocusedRowHandle) IsNot Nothing Then
                ' CInt throws on a DBNull value, and the Catch then turns it into -1.
                strSelected_report_record_no = CInt(gvGrid_view.GetDataRow(gvGrid_view.FocusedRowHandle).Item("record_no"))
            Else
                strSelected_report_record_no = -1
            End If
        Catch ex As Exception
            strSelected_report_record_no = -1
        End Try

        Try
            If gvGrid_view.GetDataRow(gvGrid_view.FocusedRowHandle) IsNot Nothing Then
                strSelected_report_name = gvGrid_view.GetDataRow(gvGrid_view.FocusedRowHandle).Item("report_name").ToString
            Else
                strSelected_report_name = Nothing
            End If
        Catch ex As Exception
            strSelected_report_name = Nothing
        End Try

    End Sub

    Public Sub gvGrid_view_Selection_Changed(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvGrid_view.RowClick

        ' Clicks on rows that are not data rows are ignored, so the cached values and listeners
        ' are left unchanged.
        If gvGrid_view.IsDataRow(e.RowHandle) Then
            update_selected_info()
            RaiseEvent RowSelected(sender, e)
        End If

    End Sub


    Private Sub gvGrid_view_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvGrid_view.FocusedRowChanged

        ' Focus can move by keyboard or from code as well as by a click, so the selection is
        ' reread here and RowSelected is raised when the new focused row is a data row.
        update_selected_info()
        ' For a non-data row the cache has already been reset to Nothing and -1 above, yet no
        ' event is raised, so listeners must reread the properties themselves.
        If gvGrid_view.IsDataRow(e.FocusedRowHandle) Then
            RaiseEvent RowSelected(sender, e)
        End If

    End Sub


    Private Sub init_grid()


        ' Hides every column except report_name, which gets its caption from tlFensavo.Tl(34).
        ' This runs on every new data source.
        For Each cl As DevExpress.XtraGrid.Columns.GridColumn In gvGrid_view.Columns
            If cl.FieldName.Equals("report_name") Then
                cl.Caption = tlFensavo.Tl(34)
                cl.Visible = True
            Else
                cl.Visible = False
            End If
        Next

    End Sub


    '*************************************************************************************************************
    '*************************************************************************************************************
    ' Public properties, enumerations and methods
    '*************************************************************************************************************
    '*************************************************************************************************************

    Public Property lock_selection As Boolean
        Get
            Return bolLock_selection
        End Get
        Set(ByVal value As Boolean)
            bolLock_selection = value
        End Set
    End Property

    Public ReadOnly Property Selected_report_identity As String
        Get
            Return strSelected_report_identity
        End Get
    End Property
    Public ReadOnly Property Selected_report_record_no As Integer
        Get
            Return strSelected_report_record_no
        End Get
    End Property
    Public ReadOnly Property Selected_report_name As String
        Get
            Return strSelected_report_name
        End Get
    End Property
    Public Property data_source As DataTable
        Get
            Return CType(gcGrid_control.DataSource, DataTable)
        End Get
        Set(value As DataTable)
            ' BeginUpdate and EndUpdate bracket the swap so the grid redraws once. The Catch logs
            ' any error, so EndUpdate is still reached.
            gcGrid_control.BeginUpdate()
            Try
                gcGrid_control.DataSource = value
                init_grid()
            Catch ex As Exception
                logg("Error in data_source Set property, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            gcGrid_control.EndUpdate()
        End Set
    End Property

    Public Sub update_report_list()

        Try

            ' Sends a get_report_list request carrying the username. The first table replaces the
            ' list only when ds_is_valid accepts the returned DataSet; otherwise the old rows
            ' stay.
            Dim ob_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_list)
            Dim ob_recv_data As FensavoReturnData = New FensavoReturnData

            ob_send_data.AddValue("username", modLogin.usFensavo.Username)

            ob_recv_data = ob_send_data.Execute

            Dim ds_data As DataSet = ob_recv_data.GetReturnValue

            If ds_is_valid(ds_data) Then
                Me.data_source = ds_data.Tables(0)
            End If

            ' Runs even when the list was not replaced, so the cached selection matches whatever
            ' row now has focus.
            update_selected_info()

        Catch ex As Exception
            ' Errors are logged and not rethrown, so callers get no sign that the refresh failed.
            logg("Exception in ucReport_list - update_report_list, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        update_report_list()
    End Sub

    Private Sub gvGrid_view_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles gvGrid_view.BeforeLeaveRow
        ' Setting Allow to False cancels the move, so while locked the focus stays put no matter
        ' what tries to change it.
        e.Allow = Not bolLock_selection
    End Sub

    Private Sub btnShow_report_creator_Click(sender As System.Object, e As System.EventArgs)

        ' ShowDialog opens the creator modally and blocks until it is closed.
        Dim fr As New frmReport_creator

        fr.ShowDialog()

    End Sub
End Class
