''' <summary>
''' Fetches table size data from a web service on a background worker and shows it in a grid.
''' Refresh starts the worker only when it is idle and disables the button. DoWork stores the
''' result, or Nothing, in dsData. The completed handler then binds the first table, restores the
''' grid position, stamps the time and re-enables Refresh.
''' </summary>
Public Class ucPerformance_monitor_table_sizes
    Private dsData As DataSet
    Private ttTranslate As New Translate_Tables
	Private lhLayout_handler As Layout_Handler
	Public Sub New()
		' This call is required by the designer.
		InitializeComponent()
		' Add any initialization after the InitializeComponent() call.

		ttTranslate.load_translation()

		translate_form()
		lhLayout_handler = New Layout_Handler(Me.gcGrid)
		lhLayout_handler.Show_Layout = False
	End Sub
	Private Sub translate_form()
		lblTimestamp_label.Text = tlFensavo.Tl(27)

		btnRefresh.Text = tlFensavo.Tl(1980)
	End Sub
	Private Sub bgwWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwWorker.DoWork
		Try
			dsData = objws.fensavo_get_all_table_sizes(StrCompany_id, StrCompany_key)
		Catch ex As Exception
			logg("Exception in ucPerformance_monitor_table_sizes - bgwWorker_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
			' Clearing the data makes the completed handler empty the grid instead of showing the
			' previous result.
			dsData = Nothing
		End Try
	End Sub
	Private Sub LoadTableSizes()
		Try
			' A second click during a load is ignored, because RunWorkerAsync throws while the
			' worker is busy.
			If Me.bgwWorker.IsBusy = False Then
				Me.btnRefresh.Enabled = False
				Me.bgwWorker.RunWorkerAsync()
			End If
		Catch ex As Exception
			logg("Exception in ucPerformance_monitor_table_sizes - LoadIndexUsage, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		End Try
	End Sub

	Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
		LoadTableSizes()
	End Sub
	Private Sub bgwWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwWorker.RunWorkerCompleted
		Try
			' Focus and scroll are saved before rebinding, so a focused row 5 with top row 2 stays
			' there after refresh.
			Dim _iFocusedRI As Integer = Me.gvGrid.FocusedRowHandle
			Dim _iTopRowIndex As Integer = Me.gvGrid.TopRowIndex
			If ds_is_valid(dsData) Then
				Me.gcGrid.DataSource = dsData.Tables(0)
			Else
				Me.gcGrid.DataSource = Nothing
			End If
			Me.gvGrid.FocusedRowHandle = _iFocusedRI
			Me.gvGrid.TopRowIndex = _iTopRowIndex
			Me.lblTimestamp.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
		Catch ex As Exception
			logg("Exception in ucPerformance_monitor_index - LoadIndexUsage, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		Finally
			' Refresh is re-enabled even if binding fails.
			Me.btnRefresh.Enabled = True
		End Try
	End Sub

End Class
