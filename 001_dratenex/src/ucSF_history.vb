' Shows a history grid whose rows are fetched on a background worker, with only the "text" column
' editable. A load is requested when the control's handle is created, when the show-all box
' changes, or on reload. load_records shows an overlay and starts the worker, or sets a pending
' flag if the worker is already busy. DoWork fills the shared dsRecords, and RunWorkerCompleted
' binds it on the UI thread, translates the captions, restores the saved layout, closes the
' overlay and runs one more load if a request came in meanwhile.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraSplashScreen

Public Class ucSF_history
    ''' <summary>
    ''' Written by DoWork and read by RunWorkerCompleted; the two never overlap because a new run is
    ''' not started while the worker is busy.
    ''' </summary>
    Dim dsRecords As New DataSet
    ''' <summary>
    ''' Mirrors chkShow_all and is passed to the service call to choose between all records and the
    ''' default set.
    ''' </summary>
    Dim bolAll As Boolean = False
    Dim lhLayout_handler As Layout_Handler
    Dim owner As String
    Dim ttTranslate_tables As New Translate_Tables
    Dim memoEdit As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Dim splashHandle As IOverlaySplashScreenHandle
    ''' <summary>
    ''' Requests made during a running load collapse into this single flag, so several clicks give
    ''' just one follow-up load.
    ''' </summary>
    Dim bolReload_pending As Boolean = False

    ''' <summary>
    ''' Runs on the worker thread, so it only fills dsRecords and never touches controls. On an
    ''' exception it logs and leaves dsRecords empty, so the grid is cleared.
    ''' </summary>
    Private Sub bgwLoad_records_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_records.DoWork
        Try
            dsRecords = objwsAdmin.fensavo_get_sf_history(StrCompany_id, StrCompany_key, bolAll)
            convertFromLocalToDBTime(dsRecords)
            ' The guard lets an empty result or a table without old_sf pass untouched; removing
            ' the column keeps it out of the grid.
            If dsRecords.Tables.Count > 0 AndAlso dsRecords.Tables(0).Columns.Contains("old_sf") Then
                dsRecords.Tables(0).Columns.Remove("old_sf")
            End If
        Catch ex As Exception
            logg("Exception in bgwLoad_records_DoWork, message : " & ex.Message)
            dsRecords = New DataSet
        End Try
    End Sub

    Public Sub New(username As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        owner = username
        ttTranslate_tables.load_translation()
        init_layouthandler()
        Try
            translate_form()
        Catch ex As Exception
            logg("Exception in ucSF_history_Load, message : " & ex.Message)
        End Try
    End Sub

    Private Function ShowProgressPanel() As IOverlaySplashScreenHandle
        Return SplashScreenManager.ShowOverlayForm(Me)
    End Function

    Private Sub CloseProgressPanel(handle As IOverlaySplashScreenHandle)
        If handle IsNot Nothing Then
            SplashScreenManager.CloseOverlayForm(handle)
        End If
    End Sub

    Private Sub load_records()
        ' A busy worker would throw on RunWorkerAsync, so the request is deferred to the
        ' completion handler instead.
        If bgwLoad_records.IsBusy Then
            bolReload_pending = True
            Exit Sub
        End If
        Try

            ' A failure to show the overlay is swallowed so the load still runs.
            splashHandle = ShowProgressPanel()
        Catch ex As Exception

        End Try
        bgwLoad_records.RunWorkerAsync()
    End Sub

    Private Sub ucSF_history_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub init_layouthandler()
        Try
            lhLayout_handler = New Layout_Handler(gcSF_history)
            ' An empty username maps to "default", so layouts without an owner share one stored
            ' key.
            lhLayout_handler.Owner = IIf(owner = "", "default", owner)
            lhLayout_handler.function_name = "admin_SF_history"
            lhLayout_handler.custom_overview_menu_name = "admin_SF_history"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub translate_form()
        Try
            btnOk.Text = tlFensavo.Tl(3272)
            btnReload.Text = tlFensavo.Tl(6671)
            chkShow_all.Text = tlFensavo.Tl(414)
        Catch ex As Exception
            logg("Exception in translate_form, message : " & ex.Message)
        End Try

    End Sub

    Private Sub chkShow_all_CheckedChanged(sender As Object, e As EventArgs) Handles chkShow_all.CheckedChanged
        bolAll = chkShow_all.Checked
        If bolAll Then
            ' The window title switches between two translated texts to show which record set is
            ' displayed.
            ParentForm.Text = tlFensavo.Tl(7089)
        Else
            ParentForm.Text = tlFensavo.Tl(7090)

        End If
        load_records()
    End Sub

    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        Try
            load_records()
        Catch ex As Exception
            logg("Exception in btnReload_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_records_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_records.RunWorkerCompleted
        Try

            ' An empty DataSet, as left by a failed fetch, clears the grid instead of keeping
            ' stale rows.
            If dsRecords.Tables.Count > 0 Then
                gcSF_history.DataSource = dsRecords.Tables(0)
                ' Captions come from the translation table keyed by field name.
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvSF_history.Columns
                    col.Caption = ttTranslate_tables.translate(col.FieldName)
                    If col.FieldName = "text" Then
                        col.OptionsColumn.AllowEdit = True
                    Else
                        col.OptionsColumn.AllowEdit = False
                    End If
                Next
            Else
                gcSF_history.DataSource = Nothing
            End If

            ' The saved layout is applied after each rebind, once the captions and edit flags are
            ' set.
            restore_xml_settings(gcSF_history, lhLayout_handler, "admin_SF_history")
            Dim txtMemo As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            ' A memo editor lets the one editable column show and edit multi-line text.
            gvSF_history.Columns("text").ColumnEdit = txtMemo
        Catch ex As Exception
            logg("Exception in bgwLoad_records_RunWorkerCompleted, message : " & ex.Message)
        Finally
            ' Runs even if binding throws, so the overlay is always closed when a handle exists.
            CloseProgressPanel(splashHandle)
            If bolReload_pending Then
                ' Cleared before calling load_records so a request arriving during the follow-up
                ' run can set it again.
                bolReload_pending = False
                load_records()
            End If
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Disposing the parent form closes the whole window hosting this control.
        ParentForm.Dispose()
    End Sub

    Private Sub gvSF_history_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles gvSF_history.CustomRowCellEdit
    End Sub

    Private Sub ucSF_history_Validated(sender As Object, e As EventArgs) Handles MyBase.Validated

    End Sub

    Private Sub ucSF_history_HandleCreated(sender As Object, e As EventArgs) Handles MyBase.HandleCreated
        ' Every creation of the handle, including a recreation, requests a fresh load.
        load_records()
    End Sub

    Private Sub gvSF_history_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvSF_history.RowClick
    End Sub

    Private Sub gvSF_history_Click(sender As Object, e As EventArgs) Handles gvSF_history.Click

    End Sub

    Private Sub gcSF_history_Click(sender As Object, e As EventArgs) Handles gcSF_history.Click

    End Sub
End Class
