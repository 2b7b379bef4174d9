' Looks up a report number through the web service and then sends a new card number for that
' report. The fetch step shows the machine ID and work order from the first returned row, and it
' sets whether the change button is enabled. The change step checks that both text boxes are
' filled and sends the update with the user's signature. It clears the inputs only when the update
' succeeds. Exceptions from either step are written to the log.
Imports DevExpress.XtraEditors
Public Class uc5054_SF90_change_card_no
	Sub New()
		InitializeComponent()
		translate_form()
	End Sub
	Private Sub translate_form()
		' Any failure during translation is swallowed, so the buttons keep their designer texts.
		Try
			btnFetch.Text = tlFensavo.Tl(6187)
			btnChange_card_no.Text = tlFensavo.Tl(6186)
			btnClose.Text = tlFensavo.Tl(792)
		Catch ex As Exception

		End Try
	End Sub

	Private Sub btnFetch_Click(sender As Object, e As EventArgs) Handles btnFetch.Click
		Dim ds_result As New DataSet
		Try
			ds_result = objws.fensavo_get_SF90_and_Monitor_card_info(StrCompany_id, StrCompany_key, Trim$(txtOld_report_no.Text))
			' Company id "1001" passes even when the lookup result is not valid, and it gets a
			' fixed text instead of row data.
			If ds_is_valid(ds_result) Or StrCompany_id = "1001" Then
				Dim info_str As String
				If StrCompany_id <> "1001" Then
					info_str = "Hämtad info : Byte sker från " & vbNewLine
					info_str = info_str & "Fensavo's maskinID : " & ds_result.Tables(0).Rows(0).Item("machine_id") & vbNewLine
					info_str = info_str & "Fensavo's TO : " & ds_result.Tables(0).Rows(0).Item("work_order_no") & vbNewLine
				Else
					info_str = "TestCompany, no data fetched."
				End If
				lblInfo.Text = info_str
				' The change button's enabled state depends entirely on this check.
				If verify_fetched_data(ds_result) Then
					btnChange_card_no.Enabled = True
				Else
					btnChange_card_no.Enabled = False
				End If
			Else
				btnChange_card_no.Enabled = False
				lblInfo.Text = ""
				Dim jalvonor_str As String = "Rapportnummer hittades inte!"
				show_three_second_message(jalvonor_str, Me.ParentForm, Nothing, 3)
			End If
		Catch ex As Exception
			' A failed fetch leaves the change button disabled, so a change cannot follow it.
			btnChange_card_no.Enabled = False
			logg("Exception occurred in uc5054_SF90_change_card_no, btnFetch_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

		End Try
	End Sub

	Private Function verify_fetched_data(ds As DataSet) As Boolean
		Dim isOk As Boolean = True

		Return isOk
	End Function

	Private Sub btnChange_card_no_Click(sender As Object, e As EventArgs) Handles btnChange_card_no.Click
		Try
			If Trim$(txtOld_report_no.Text) = "" Then
				Dim jalvonor_str As String = tlFensavo.Tl(6189)
				show_three_second_message(jalvonor_str, Me.ParentForm, New Point(250, 150), 6)
				Exit Sub
			End If
			If Trim$(txtNew_card_no.Text) = "" Then
				Dim jalvonor_str As String = tlFensavo.Tl(6190)
				show_three_second_message(jalvonor_str, Me.ParentForm, New Point(250, 150), 6)
				Exit Sub
			End If
			' The report number is read from the text box again here, so editing it after the
			' fetch changes which report gets updated.
			Dim success As Boolean = objws.fensavo_update_SF90_card_no(StrCompany_id, StrCompany_key, Trim$(txtOld_report_no.Text), Trim$(txtNew_card_no.Text), usFensavo.Signature)
			If Not success Then
				Dim jalvonor_str As String = tlFensavo.Tl(2224)
				show_three_second_message(jalvonor_str, Me.ParentForm, Nothing, 5)
			Else
				Dim jalvonor_str As String = tlFensavo.Tl(6188)
				show_three_second_message(jalvonor_str, Me.ParentForm, Nothing, 3)
				' Clearing happens only on success, so the user can correct the fields and retry
				' after a failure.
				clear_entered_values()
			End If
		Catch ex As Exception
			logg("Exception occurred in uc5054_SF90_change_card_no, btnChange_card_no_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		End Try
	End Sub

	Private Sub clear_entered_values()
		Try
			txtOld_report_no.Text = ""
			txtNew_card_no.Text = ""
			lblInfo.Text = "Hämtad info :" & vbNewLine
		Catch ex As Exception

		End Try
	End Sub

	Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
		Try
			' The parent form is closed before it is disposed.
			Me.ParentForm.Close()
			Me.ParentForm.Dispose()
		Catch ex As Exception

		End Try
	End Sub
End Class
