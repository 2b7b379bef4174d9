Imports System.Net.Sockets

Public Class frmFile_fetcher_analyzer
	Private fileFetcherManager As FileFetcherManager
	Private strFile_server_buffer As String
	Dim server As TcpListener = Nothing
	Private client As TcpClient = Nothing
	
	''' <summary>
	''' Keeps a reference to the manager and starts the refresh timer at once, so the status labels
	''' begin updating as soon as the form exists.
	''' </summary>
	Public Sub New(ByRef fileFetcherManager As FileFetcherManager)

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		Me.fileFetcherManager = fileFetcherManager
		
		tmrRefresh.Enabled = True
	End Sub
	
	Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
		Try
			If fileFetcherManager IsNot Nothing Then
				Try
					' The status turns red once the latest run is older than ten times Search_Rate
					' in milliseconds. For example, with a Search_Rate of 500 the limit is 5000
					' ms, so a run 6 seconds ago shows red and one 3 seconds ago shows green. Any
					' exception while reading these values also shows red.
					If fileFetcherManager.Latest_run.AddMilliseconds(10 * fileFetcherManager.Search_Rate) < Now Then
						lblStatus.BackColor = Color.Red
					Else
						lblStatus.BackColor = Color.Green
					End If
				Catch ex As Exception
					lblStatus.BackColor = Color.Red
				End Try

				Try
					' If the latest run cannot be read or formatted, the label shows "-" instead.
					lblLatest_run.Text = fileFetcherManager.Latest_run.ToString("yyyy-MM-dd HH:mm:ss")
				Catch ex As Exception
					lblLatest_run.Text = "-"
				End Try

				' The outer Try swallows any exception from here, so a failing tick leaves the
				' labels as they were and the next tick tries again.
				lblSubscriptions.Text = fileFetcherManager.SubscriptionCount
			End If
		Catch ex As Exception

		End Try
	End Sub
	
	Private Sub cbxActivate_control_panel_CheckedChanged(sender As Object, e As EventArgs) Handles cbxActivate_control_panel.CheckedChanged
		' Declining the confirmation unchecks the box, which raises this handler again and takes
		' the Else branch, so every control ends up disabled.
		If cbxActivate_control_panel.Checked Then
			Select Case MessageBox.Show("When using the control panel you can break things. Are you sure you want to activate it?", "Control panel", MessageBoxButtons.YesNo)
				Case DialogResult.Yes
					btnStart.Enabled = True
					btnStop.Enabled = True
					btnAdd_subscription.Enabled = True
					btnRemove_subscription.Enabled = True
					
					tbxAdd_subscription_ip_address.Enabled = True
					tbxAdd_subscription_port.Enabled = True
					tbxAdd_subscription_record_no.Enabled = True
					tbxRemove_subscription_record_no.Enabled = True
					tbxDestination_folder.Enabled = True
					tbxBackup_folder.Enabled = True
				Case Else
					cbxActivate_control_panel.Checked = False
			End Select
		Else
			btnStart.Enabled = False
			btnStop.Enabled = False
			btnAdd_subscription.Enabled = False
			btnRemove_subscription.Enabled = False

			tbxAdd_subscription_ip_address.Enabled = False
			tbxAdd_subscription_port.Enabled = False
			tbxAdd_subscription_record_no.Enabled = False
			tbxRemove_subscription_record_no.Enabled = False
			tbxDestination_folder.Enabled = False
			tbxBackup_folder.Enabled = False
		End If
	End Sub
	
	Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
		If fileFetcherManager IsNot Nothing Then fileFetcherManager.StartManager()
	End Sub
	
	Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
		If fileFetcherManager IsNot Nothing Then fileFetcherManager.StopManager()
	End Sub
	
	Private Sub btnRemove_subscription_Click(sender As Object, e As EventArgs) Handles btnRemove_subscription.Click
		If fileFetcherManager IsNot Nothing Then
			Try
				' If the record number is not a whole number, Integer.Parse throws and the click
				' shows an error message.
				fileFetcherManager.RemoveSubscription(Integer.Parse(tbxRemove_subscription_record_no.Text))
			Catch ex As Exception
				MessageBox.Show(ex.Message, "Remove subscription", MessageBoxButtons.OK, MessageBoxIcon.Error)

			End Try
		End If
	End Sub
	
	Private Sub btnAdd_subscription_Click(sender As Object, e As EventArgs) Handles btnAdd_subscription.Click
		If fileFetcherManager IsNot Nothing Then
			Try
				' If the record number or port does not parse, nothing is subscribed and an
				' error message is shown.
				fileFetcherManager.SubscribeValue(Integer.Parse(tbxAdd_subscription_record_no.Text), tbxAdd_subscription_ip_address.Text, Integer.Parse(tbxAdd_subscription_port.Text), tbxDestination_folder.Text, tbxBackup_folder.Text, "", 5000, FileFetcherManager.EncodingType.ASCII)
			Catch ex As Exception
				MessageBox.Show(ex.Message, "Add subscription", MessageBoxButtons.OK, MessageBoxIcon.Error)

			End Try
		End If
	End Sub
End Class
