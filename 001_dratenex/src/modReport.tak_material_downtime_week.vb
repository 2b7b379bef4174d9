' Builds report results from saved report settings. Each function reads values out of the settings
' dictionary dictXml (directly or through get_tag_from_dictionary), turns them into a date range
' and from/to ranges for department, category, zone and machine, and hands them to one report
' builder whose string result it returns. The dates, ranges, title and strRes are module-level
' fields rather than locals, so every call overwrites them. A field a function does not reassign,
' such as the tool range when its keys are missing, keeps whatever value the module last held.
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json

Partial Module modReport

	''' <summary>
	''' Gathers the pivot-graph settings and calls report_TAK_data_pivot_graph. The locals start at
	''' -1, "" or False and keep those values whenever a setting is missing or can't be converted,
	''' so the builder always receives a full argument list.
	''' </summary>
	Private Function generate_tak_material_pivot_graph() As String
		Dim intGrouping_term As Integer = -1
		Dim strDeviation_type As String = ""
		Dim dblNegative_deviation As Double = -1
		Dim dblPositive_deviation As Double = -1
		Dim intStarting_weekday As Integer = -1
		Dim intAvailability_level_from As Integer = -1
		Dim intAvailability_level_to As Integer = -1
		Dim strAvailability_level_from As String = ""
		Dim strAvailability_level_to As String = ""
		Dim blnA_max_100 As Boolean = False

        ' The first ten characters of the stored value are kept and midnight is appended, so the
        ' range starts at the beginning of the start day whatever time the stored value carried.
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        ' The string is converted to Date implicitly, which uses the current culture's date
        ' format.
        dteStart_date = strStart_date

        ' Appending 23:59:59 to the stop day keeps all of that day's records inside the range.
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = strStop_date

        ' Each combo setting is read twice from the same key: get_value_in_string supplies the
        ' bound passed as the range value, and get_value_in_string_end supplies the description
        ' passed beside it.
        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
		strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))

		strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
		strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))

        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

		strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
		strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))

		strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
		strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

		' The lower machine bound is stored under cmbMachine, not cmbMachine_from, unlike
		' category, zone and shift, so a renamed key would leave this bound unmatched.
		strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
		strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))

		strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
		strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

		' When a start time was saved, dteStart_date is rebuilt as that date plus that time,
		' replacing the midnight value from above. The Date is formatted to strings and converted
		' back, so formatting and parsing must use the same culture.
		If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        Else
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If

        ' With a saved stop time, the range ends at that exact time instead of the end of the stop
        ' day.
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        Else
            ' Without a saved stop time, the stop is 23:59:59 on the stop day, the same end as
            ' set above, so that day's own hours stay inside the graph's range.
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).Date.Add(New TimeSpan(23, 59, 59))
        End If

		' The shift range is passed on to the builder, but only its codes are used; the
		' descriptions are read without being passed.
		strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
		strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

		strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
		strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

		' The tool range is set only when both keys exist. Otherwise the fields keep their earlier
		' values.
		If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
			strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
			strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
		End If

		' The value is converted to Integer implicitly, outside any Try, so a value that can't
		' convert ends the method with an exception. Without the key the grouping stays -1.
		If dictXml.ContainsKey("cmbGrouping_term") Then
			intGrouping_term = dictXml("cmbGrouping_term")
		End If

		' No setting feeds the chart type, so the builder always receives an empty string here.
		Dim strChart_type As String = ""

		If dictXml.ContainsKey("cbxDeviation_type_tak") Then
			strDeviation_type = dictXml("cbxDeviation_type_tak")
		End If

		' The deviation limits are read only for the types T, A, K and TAK. For any other type
		' both limits stay at -1.
		If strDeviation_type = "T" Or strDeviation_type = "A" Or strDeviation_type = "K" Or strDeviation_type = "TAK" Then
			If dictXml.ContainsKey("txtAllowed_negative_deviation") Then
				Dim str As String = get_tag_from_dictionary("txtAllowed_negative_deviation", "")
				' IsNumeric guards the conversion: a text of 5 gives 5.0 through StringToDouble,
				' while a non-numeric text leaves the limit at -1.
				If IsNumeric(str) Then
					dblNegative_deviation = StringToDouble(str)
				End If
			End If
			If dictXml.ContainsKey("txtAllowed_positive_deviation") Then
				Dim str As String = get_tag_from_dictionary("txtAllowed_positive_deviation", "")
				If IsNumeric(str) Then
					dblPositive_deviation = StringToDouble(str)
				End If
			End If
		End If

		' If the value can't be converted to Integer, the starting weekday falls back to -1
		' instead of ending the report.
		Try
			intStarting_weekday = get_tag_from_dictionary("rvlcLayout_chooser", "")
		Catch ex As Exception
			intStarting_weekday = -1
		End Try

		' The two level bounds fall back to 0 and 6 separately. If neither combo can be read, the
		' range becomes 0 to 6.
		Try
			intAvailability_level_from = get_value_in_string(get_tag_from_dictionary("cmbFrom_availability_level", ""))
		Catch ex As Exception
			intAvailability_level_from = 0
		End Try
		Try
			intAvailability_level_to = get_value_in_string(get_tag_from_dictionary("cmbTo_availability_level", ""))
		Catch ex As Exception
			intAvailability_level_to = 6
		End Try

		' A description that can't be read becomes empty. Its numeric bound keeps its own value
		' from the block above.
		Try
			strAvailability_level_from = get_value_in_string_end(get_tag_from_dictionary("cmbFrom_availability_level", ""))
		Catch ex As Exception
			strAvailability_level_from = ""
		End Try
		Try
			strAvailability_level_to = get_value_in_string_end(get_tag_from_dictionary("cmbTo_availability_level", ""))
		Catch ex As Exception
			strAvailability_level_to = ""
		End Try

		' The setting converts implicitly to Boolean, so a text of True or False converts, and
		' anything that fails leaves the flag False.
		Try
			blnA_max_100 = get_tag_from_dictionary("ceA_max_100", "")
		Catch ex As Exception
			blnA_max_100 = False
		End Try

		' The list is cleared both before filling and on failure, so a partly built list never
		' reaches the builder. Empty pieces are skipped: a value made of A, separator, separator,
		' B yields only the two entries A and B.
		Dim strList_machines As New List(Of String)
        Try
            Dim Res() As String = Split(get_tag_from_dictionary("cmbMulti_select_machines", ""), strString_separator)
            strList_machines.Clear()
            For Each strMachine As String In Res
                If strMachine <> "" Then
                    strList_machines.Add(strMachine)
                End If
            Next
        Catch ex As Exception
            strList_machines.Clear()
		End Try

		' The title is read and passed, with the range bounds and the whole-day date strings, to
		' replace_title_placeholders_with_data. Those date strings start at midnight even when a
		' start time was saved. Any exception in either step leaves the title empty instead of
		' stopping the report.
		Try
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strReport_title = ""
        End Try

        ' The builder receives the time-adjusted Date values, not the whole-day strings used for
        ' the title, along with every setting gathered above in a fixed argument order.
        strRes = report_TAK_data_pivot_graph(strDepartment_from, strDepartment_description_from, _
                                    strDepartment_to, strDepartment_description_to, _
                                    strCategory_from, strCategory_description_from, _
                                    strCategory_to, strCategory_description_to, _
                                    strZone_from, strZone_description_from, strZone_to, strZone_description_to, _
                                    strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, _
                                    dteStart_date, dteStop_date, _
                                    strShift_from, strShift_to, _
                                    strTool_id_from, strTool_id_to, _
                                    strChart_type, _
                                    intGrouping_term, _
                                    strDeviation_type, dblNegative_deviation, dblPositive_deviation, _
                                    intStarting_weekday, _
                                    intAvailability_level_from, intAvailability_level_to, _
                                    strAvailability_level_from, strAvailability_level_to, _
                                    blnA_max_100, strList_machines)
		' strRes is a module field, so the value returned here also stays in the module after the
		' call.
		Return strRes
	End Function
	''' <summary>
	''' Reads the dates, the four ranges and one flag, then calls setup_follow_up_report. This is
	''' the only function here that leaves shift, tool and time settings untouched.
	''' </summary>
	Private Function generate_downtime_monitoring_week_report() As String

		Dim blnPlanned_setup_time_choice As Boolean

        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = strStart_date

        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = strStop_date

        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
		strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))

		strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
		strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))

        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

		strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
		strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))

		strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
		strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

		strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
		strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))

		strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
		strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

		' Boolean.Parse accepts only True or False, ignoring case and surrounding spaces. A
		' missing or other value throws, and no Try catches it here.
		blnPlanned_setup_time_choice = Boolean.Parse(get_tag_from_dictionary("cbxPlanned_setup_time_choice", ""))

		' The whole-day date strings are passed, so any saved start or stop times play no part in
		' this report.
		strRes = setup_follow_up_report(strDepartment_from, strDepartment_description_from, _
										strDepartment_to, strDepartment_description_to, _
										strCategory_from, strCategory_description_from, _
										strCategory_to, strCategory_description_to, _
										strZone_from, strZone_description_from, strZone_to, strZone_description_to, _
										strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, _
										strStart_date, strStop_date, _
										blnPlanned_setup_time_choice)
		Return strRes
	End Function
	''' <summary>
	''' Needs only the whole-day dates and the four from/to ranges, which it passes with their
	''' descriptions to OEE_week_department_report.
	''' </summary>
	Private Function generate_tak_analysis_department_report() As String

        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = strStart_date

        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = strStop_date

        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
		strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))

		strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
		strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))

        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

		strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
		strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))

		strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
		strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

		strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
		strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))

		strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
		strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

		strRes = OEE_week_department_report(strStart_date, strStop_date, _
											strDepartment_from, strDepartment_description_from, _
											strDepartment_to, strDepartment_description_to, _
											strCategory_from, strCategory_description_from, _
											strCategory_to, strCategory_description_to, _
											strZone_from, strZone_description_from, strZone_to, strZone_description_to, _
											strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to)
		Return strRes
	End Function
	''' <summary>
	''' Reads the same dates, times, ranges, shift and tool settings as the pivot graph, then calls
	''' OEE_to_excel with the range codes, the whole-day date strings, the shift codes and the
	''' current user's name.
	''' </summary>
	Private Function generate_tak_material_excel_report() As String

        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = strStart_date

        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = strStop_date

        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
		strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))

		strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
		strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))

        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

		strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
		strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))

		strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
		strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

		strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
		strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))

		strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
		strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

		If dictXml.ContainsKey("dtpStart_time") Then
			dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
		Else
			dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
		End If

		If dictXml.ContainsKey("dtpStop_time") Then
			dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
		Else
			' Without a saved stop time, this Date falls at midnight at the start of the stop day,
			' unlike the pivot graph, which uses 23:59:59.
			dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
		End If

		strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
		strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

		strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
		strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

		If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
			strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
			strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
		End If

		' Only the code bounds go to OEE_to_excel. The descriptions, the time-adjusted Dates and
		' the tool range are not passed.
		strRes = OEE_to_excel(strDepartment_from, strDepartment_to, _
							  strCategory_from, strCategory_to, _
							  strZone_from, strZone_to, _
							  strMachine_from, strMachine_to, _
							  strStart_date, strStop_date, _
							  strShift_from, strShift_to, _
							  usFensavo.Username)
		Return strRes
	End Function
	''' <summary>
	''' Unlike the other functions, the date strings here carry the saved times: the first ten
	''' characters of the date setting are joined with the last eight characters of the time
	''' setting.
	''' </summary>
	Private Function generate_tak_material_excel_2_report() As String
		' OEE_to_excel_2

        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & Right(get_tag_from_dictionary("dtpStart_time", ""), 8)
        dteStart_date = strStart_date

        ' A stop time setting ending in 14:30:00 yields the stop day at 14:30:00 instead of
        ' 23:59:59, so these strings, not the whole-day form, go to OEE_to_excel_2.
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & Right(get_tag_from_dictionary("dtpStop_time", ""), 8)
        dteStop_date = strStop_date

        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
		strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))

		strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
		strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))

        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

		strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
		strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))

		strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
		strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

		strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
		strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))

		strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
		strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

		' The Date fields are rebuilt from the date and time settings just as in the other Excel
		' export. The builder below receives the date strings built above.
		If dictXml.ContainsKey("dtpStart_time") Then
			dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
		Else
			dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
		End If

		If dictXml.ContainsKey("dtpStop_time") Then
			dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
		Else
			dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
		End If

		strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
		strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

		strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
		strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

		If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
			strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
			strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
		End If

		' Receives the same arguments, in the same order, as OEE_to_excel, except that the date
		' strings here include the saved start and stop times.
		strRes = OEE_to_excel_2(strDepartment_from, strDepartment_to, _
							  strCategory_from, strCategory_to, _
							  strZone_from, strZone_to, _
							  strMachine_from, strMachine_to, _
							  strStart_date, strStop_date, _
							  strShift_from, strShift_to, _
							  usFensavo.Username)
		Return strRes
	End Function
End Module
