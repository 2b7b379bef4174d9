' A user control that lists planned orders from a backend call in a grid and deletes the rows the
' user selects. Reload shows a wait form and starts a background worker, which fetches the orders
' into dsRecords and removes duplicate record numbers. The completion handler then binds the first
' table to the grid on the UI thread, applies the saved or default layout, closes the wait form
' and enables the buttons again. Delete sends each selected record number to a web service, shows
' a short result message and always reloads afterwards.
Imports System.ComponentModel
Imports System.Data.DataTableExtensions
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports System.Math
Imports System.Threading

Public Class ucERP_delete_planned_order
    ''' <summary>
    ''' Replaced by the worker on each load and read by the completion handler, so it must not be
    ''' touched while a load is running.
    ''' </summary>
    Private dsRecords As New DataSet
    Private lhLayout_handler As Layout_Handler

    Private ttTranslate_tables As New Translate_Tables
    Private WithEvents bgwLoad_records As New System.ComponentModel.BackgroundWorker

    Private waitHandle As IOverlaySplashScreenHandle
    Private bolWait_form_is_visible As Boolean = False
    ''' <summary>
    ''' When true, show_default_wait_form closes a visible wait form instead of opening one.
    ''' </summary>
    Public Property prevent_waitform_to_show As Boolean
        Set(value As Boolean)
            bolWait_form_is_visible = value
        End Set
        Get
            Return bolWait_form_is_visible
        End Get
    End Property

    Public Sub New()
        ' Dit aanroep is vereist door de ontwerper.
        InitializeComponent()

        ' Voeg eventuele initialisaties na de InitializeComponent() aanroep toe.
        ttTranslate_tables.load_translation()

        ' Set up before any load, because the completion handler uses it to restore grid settings
        ' for this user and function.
        Me.lhLayout_handler = New Layout_Handler(Me.gcERP_delete_planned_orders)
        Me.lhLayout_handler.Owner = usFensavo.Username
        Me.lhLayout_handler.function_name = "erp_delete_planned_orders"
        Me.lhLayout_handler.custom_overview_menu_name = "table"

        translate_form()

        Me.tmrWait_form.Enabled = True
    End Sub

    ''' <summary>
    ''' If a translation lookup throws, the buttons keep their designer captions.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.btnDelete.Text = tlFensavo.Tl(281)

            Me.btnReload.Text = tlFensavo.Tl(3725)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub hide_splash_screen()
    End Sub

    ''' <summary>
    ''' Calls made while a load is running are ignored. The delete button stays disabled until the
    ''' completion handler enables it again.
    ''' </summary>
    Public Sub load_records()
        Try
            If bgwLoad_records.IsBusy <> True Then
                bgwLoad_records.RunWorkerAsync()
                Me.btnDelete.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub bgwLoad_records_DoWork(ByVal sender As Object, ByVal e As ComponentModel.DoWorkEventArgs) Handles bgwLoad_records.DoWork
        Try
            Dim jshData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_planned_orders_machine)

            jshData.Timeout = 180000
            jshData.AddValue("return_all", True)
            jshData.AddValue("extended_logging", False)

            If StrCompany_id = "1001" Then
                jshData.AddValue("debug", True)
            End If

            Dim blrReturn As FensavoReturnData = jshData.Execute

            ' If anything here throws, the exception is passed to the completion handler, which
            ' clears the grid instead of binding the previous result again.
            dsRecords = blrReturn.GetReturnValue

            ' Duplicates are removed on the worker thread, before binding, so the grid never shows
            ' them.
            filterDuplicateRecordNo(dsRecords)
        Catch ex As Exception
            ' Rethrowing lets RunWorkerCompleted see the exception in e.Error.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Walks the rows from last to first so that RemoveAt never shifts a row not yet visited, and
    ''' it keeps the last occurrence of each record number. For record numbers 5, 7, 5: i=2 keeps 5,
    ''' i=1 keeps 7, and i=0 removes the first 5.
    ''' </summary>
    Private Sub filterDuplicateRecordNo(ByRef dsRecords As DataSet)
        If ds_is_valid(dsRecords) = True Then
            Dim allRecordNo As New List(Of Integer)
            For i As Integer = dsRecords.Tables(0).Rows.Count - 1 To 0 Step -1
                ' A null record_no becomes -1, so all null rows collapse into one row, and that
                ' row also matches a real -1.
                Dim record_no As Integer = IIf(IsDBNull(dsRecords.Tables(0).Rows(i)("record_no")), -1, dsRecords.Tables(0).Rows(i)("record_no"))

                If allRecordNo.Contains(record_no) Then
                    dsRecords.Tables(0).Rows.RemoveAt(i)
                Else
                    allRecordNo.Add(record_no)
                End If
            Next
        End If
    End Sub

    Private Sub bgwLoad_records_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_records.RunWorkerCompleted
        Try
            ' On error the grid is cleared rather than left bound to the previous result.
            If e.Error IsNot Nothing Then
                Me.gcERP_delete_planned_orders.DataSource = Nothing
                logg("Exception occurred in bgwLoad_records_DoWork, message : " & e.Error.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ElseIf ds_is_valid(dsRecords) Then

                ' The Boolean column is added only when the returned table lacks it, so each
                ' freshly loaded dataset gets it once.
                If Not dsRecords.Tables(0).Columns.Contains("selected") Then
                    Dim objColumn As DataColumn = dsRecords.Tables(0).Columns.Add("selected", GetType(Boolean))
                End If

                Me.gcERP_delete_planned_orders.DataSource = dsRecords.Tables(0)

                ' Falls back to the fixed column set when no saved layout could be applied.
                If Not lhLayout_handler.load_settings_to_grid(False) Then
                    Me.load_default_layout()
                End If
            End If
        Catch ex As Exception
            logg("Exception occurred in bgwLoad_records_RunWorkerCompleted, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs on every outcome, including an error or an invalid dataset, so the wait form
            ' never stays open and both buttons always come back.
            close_default_wait_form()

            Me.btnReload.Enabled = True
            Me.btnDelete.Enabled = True
        End Try
    End Sub

    Private Sub show_default_wait_form()
        Try
            If Not IsNothing(ssMgr) Then
                If Me.prevent_waitform_to_show = True Then
                    If ssMgr.IsSplashFormVisible = True Then
                        ssMgr.CloseWaitForm()
                    End If
                Else
                    If ssMgr.IsSplashFormVisible = False Then
                        ssMgr.ShowWaitForm()
                        ssMgr.SetWaitFormCaption("")
                        ssMgr.SetWaitFormDescription(tlFensavo.Tl(1817))
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ssMgr is not checked here; any exception, including one from a missing manager, is
    ''' swallowed.
    ''' </summary>
    Private Sub close_default_wait_form()
        Try
            ssMgr.CloseWaitForm()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows at most one overlay, and only after the control has a window handle. A handle is
    ''' returned only when the overlay is newly shown, so Nothing is also returned while one is
    ''' already open.
    ''' </summary>
    Private Function show_loading_form() As IOverlaySplashScreenHandle
        Try
            If waitHandle Is Nothing AndAlso Me.IsHandleCreated Then
                waitHandle = SplashScreenManager.ShowOverlayForm(Me)

                Return waitHandle
            End If
        Catch ex As Exception
        End Try

        Return Nothing
    End Function
    Private Sub hide_loading_form()
        Try
            If Not waitHandle Is Nothing Then
                SplashScreenManager.CloseOverlayForm(Me.waitHandle)

                ' Clearing the handle allows a later call to show_loading_form to open a new
                ' overlay.
                waitHandle = Nothing
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub load_default_layout()
        Try
            ' Only the listed fields stay visible; every other column, including the added
            ' "selected" column, is hidden.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvDelete_OPWO.Columns
                Select Case column.FieldName
                    Case "work_order_no", "op_number", "op_no", "card_no", "part_no", "part_description", "planned_start_time"
                        column.Visible = True
                    Case Else
                        column.Visible = False
                End Select
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tlpERP_delete_planned_orders_Paint(sender As Object, e As PaintEventArgs) Handles tlpERP_delete_planned_orders.Paint

    End Sub

    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        Try
            show_default_wait_form()

            load_records()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim bolProcessed As Boolean = True
        Try
            ' With no selection nothing is sent, but the Finally block still reloads.
            If Me.gvDelete_OPWO.SelectedRowsCount > 0 Then
                Dim selectedRows() As Integer = Me.gvDelete_OPWO.GetSelectedRows
                Dim dtSelected As New DataTable With {.TableName = "selected_rows"}
                Dim fld_record_no As New DataColumn("record_no", System.Type.GetType("System.String"))
                Dim fld_card_no As New DataColumn("card_no", System.Type.GetType("System.String"))
                dtSelected.Columns.Add(fld_record_no)
                dtSelected.Columns.Add(fld_card_no)

                For r As Integer = 0 To selectedRows.Length - 1
                    ' A failed call sets bolProcessed to False but the loop goes on, so every
                    ' remaining selected row is still attempted.
                    If Not objws.fensavo_manual_delete_OPWO(StrCompany_id, StrCompany_key, CStr(Me.gvDelete_OPWO.GetRowCellValue(selectedRows(r), "record_no"))) Then
                        bolProcessed = False
                    End If
                Next

                If bolProcessed = False Then
                    ' The failure text has its [X] placeholder replaced by a line break.
                    show_three_second_message(tlFensavo.Tl(6657).Replace("[X]", vbNewLine), Me.Parent, Nothing, 3)
                Else
                    show_three_second_message(tlFensavo.Tl(6658), Me.ParentForm, Nothing, 3)

                End If
            End If
        Catch ex As Exception
            logg("Exception in ucERP_delete_planned_order - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Pending UI messages are processed before the reload starts, which always runs, even
            ' after an exception.
            Application.DoEvents()

            Me.load_records()
        End Try
    End Sub

    Private Sub tmrWait_form_Tick(sender As Object, e As EventArgs) Handles tmrWait_form.Tick
        Try
            If Me.bgwLoad_records.IsBusy Then
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ucERP_delete_planned_order_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

    End Sub
End Class
