' Saves a dashboard object's display settings as layout strings and writes them back through the
' web service. SaveDashboardObject picks, by the object type, how strXmlLayout2 is built: from the
' gauge, counter or moving-text fields; from a hosted child object's own layouts; or not at all
' for grids, graphs and Excel objects. The three handlers for frmSettings events first apply new
' values to ucGauge or to the fields, then rebuild strXmlLayout2 in the same field order and call
' store_layout_in_xml. Every save path ends in the same fensavo_update_dashboard_objects_20_0_24
' call, which sends the form's whole set of object fields.
Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject, IDashboardObjectTextScaling, IDashboardStatusViewClient

#Region "Moving texts"
#End Region

#Region "Gauge/counter variables"

#Region "Range 1"
#End Region

#Region "Range 2"
#End Region

#Region "Range 3"
#End Region

#Region "Range 4"
#End Region

#Region "Range red"
#End Region


#Region "Range yellow"
#End Region


#Region "Range green"
#End Region

#End Region

    ''' <summary>
    ''' Builds the layout strings for the current strType and, in edit mode for a creator, sends
    ''' them with the rest of the object's fields. Any exception is logged and not rethrown.
    ''' </summary>
    Private Sub SaveDashboardObject()
        Try
            If strType = "graph" Then
                If pgGrid.DataSource IsNot Nothing Then
                    store_layout_in_xml()
                Else
                    ' With no data source the layout is not stored, but execution still reaches
                    ' the update below, which then sends the layout strings the form already held.
                    MsgBox("Could not save layout", MsgBoxStyle.Exclamation, "Dashboard object")
                End If

            ElseIf strType = "grid" Or strType = "grid_multiline" Then
                If gcGrid.DataSource IsNot Nothing Then
                    store_layout_in_xml()
                Else
                    MsgBox(tlFensavo.Tl(3216), MsgBoxStyle.Exclamation, "Dashboard object")
                End If
            ElseIf strType = "excel" Then
            ElseIf strType = "gauge" Or strType = "opc_gauge" Then
                ' Eleven values joined by path_separator, in this order: green, yellow and red
                ' start/end, major and minor ticks, min, max, decimals. For example, with a
                ' separator S, green 0–50, yellow 50–80, red 80–100, 5 and 4 ticks, range 0–100
                ' and 1 decimal, the result is "0S50S50S80S80S100S5S4S0S100S1".
                strXmlLayout2 = dblRange_Green_start & path_separator & dblRange_Green_end & path_separator _
                         & dblRange_Yellow_start & path_separator & dblRange_yellow_end & path_separator _
                         & dblRange_Red_start & path_separator & dblRange_Red_end & path_separator & intMajor_tick_count _
                         & path_separator & intMinor_tick_count & path_separator & intMin_value & path_separator & intMax_value & path_separator & _
                         intDecimals_shown

                store_layout_in_xml()

            ElseIf strType = "counter" Or strType = "opc_counter" Then
                ' Sixteen fields: four start/end pairs, then min, max and decimals, then the four
                ' range color names and the default color name. The order must match
                ' save_gauge_counter_layout, which writes the same fields.
                strXmlLayout2 = dblRange_1_start & path_separator & dblRange_1_end & path_separator _
                        & dblRange_2_start & path_separator & dblRange_2_end & path_separator _
                        & dblRange_3_start & path_separator & dblRange_3_end & path_separator _
                        & dblRange_4_start & path_separator & dblRange_4_end & path_separator & _
                        intMin_value & path_separator & intMax_value & path_separator & _
               intDecimals_shown & path_separator & colRange_1.Name & path_separator & colRange_2.Name & path_separator & _
                colRange_3.Name & path_separator & colRange_4.Name & path_separator & colDefault_color.Name

                store_layout_in_xml()

            ElseIf strType = "moving_text" Then
                ' Two fields: the number of visible letters, then the text color string.
                strXmlLayout2 = number_of_visible_letters & path_separator & strText_color

                store_layout_in_xml()

            ElseIf ucObject IsNot Nothing Then

                ' For any other type, a hosted user control supplies both layout strings itself.
                ' They are read before the child's own SaveSettings runs below.
                strXmlLayout1 = ucObject.get_xmlLayout1()
                strXmlLayout2 = ucObject.get_xmlLayout2()

                ' A failure in the child's save is swallowed, so the layouts read above are still
                ' sent to the update.
                Try
                    Dim Dashboard_obj = TryCast(ucObject, IDashboardObject)
                    If Dashboard_obj IsNot Nothing Then

                        Dashboard_obj.SaveSettings()

                    End If
                Catch ex As Exception
                End Try


            End If

            ' Layouts are only written back to the service when the form is in edit mode and the
            ' user is the creator. Otherwise the work above only updates the form's own fields.
            If bolEdit_mode And bolCreator Then
                objws.fensavo_update_dashboard_objects_20_0_24(
                    StrCompany_id, StrCompany_key, strUsername, intRecord_no, strName, strDescription,
                    strType, intSql_id, intUpdate_frequency, strObject_machine, strXmlLayout1, strXmlLayout2, intQuick_report,
                    bolHeader_text_active, header_text_font, header_text_size, strHeader_text,
                    bolBorderless, background_color, header_text_color, intProcess_link, intImage_record_link, strExternalSourceFieldName,
                    strStartFeature, UseDashboardStatusViewClient, strColorWhenNoProduction)

            End If
        Catch ex As Exception

            ' Once an exception is caught here, the update call is skipped if it had not yet run.
            logg("Exception in frmDashboard_object_viewer - save_layout, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub SaveSettings() Implements IDashboardObject.SaveSettings
        SaveDashboardObject()
    End Sub

    ''' <summary>
    ''' Runs when the settings form raises save_gauge_layout. It applies the new ranges to ucGauge,
    ''' redraws it, then stores the same 11-field layout that SaveDashboardObject builds for gauges.
    ''' </summary>
    Private Sub save_gauge_layout(green_start As Double, green_end As Double, yellow_start As Double, yellow_end As Double, red_start As Double, red_end As Double, major_tick As Double, minor_tick As Double, min_value As Double, max_value As Double, number_of_decimals As Double) Handles frmSettings.save_gauge_layout

        Try
            ' The counter and moving-text types also pass this check, so this event updates
            ' ucGauge for them as well.
            If strType = "gauge" Or strType = "counter" Or strType = "moving_text" Or strType = "opc_gauge" Or strType = "opc_counter" Then

                With ucGauge

                    .green_range_start = green_start
                    .green_range_end = green_end

                    .yellow_range_start = yellow_start
                    .yellow_range_end = yellow_end

                    .red_range_start = red_start
                    .red_range_end = red_end

                    .major_tickcount = major_tick
                    .minor_tickcount = minor_tick

                    .min_value = min_value
                    .max_value = max_value

                    .number_of_decimals_shown = number_of_decimals

                End With

                ' The range setters alone are not relied on here; set_ranges is passed the values
                ' just assigned.
                ucGauge.set_ranges(ucGauge.green_range_start, ucGauge.green_range_end, ucGauge.yellow_range_start, ucGauge.yellow_range_end, ucGauge.red_range_start, ucGauge.red_range_end)

                ' Redraws only when the first cell of the first table holds a numeric value. That
                ' cell is the value shown on the gauge.
                If ds_is_valid(dsDatasource) AndAlso IsNumeric(dsDatasource.Tables(0).Rows(0).Item(0)) Then

                    Dim dblValue As Double = dsDatasource.Tables(0).Rows(0).Item(0)

                    ucGauge.show_gauge_dashboard(dblValue, Nothing)

                End If

                ' Built from the parameters rather than from the dblRange_* fields, in the same
                ' order as the gauge branch of SaveDashboardObject.
                strXmlLayout2 = green_start & path_separator & green_end & path_separator _
                             & yellow_start & path_separator & yellow_end & path_separator _
                             & red_start & path_separator & red_end & path_separator & major_tick _
                        & path_separator & minor_tick & path_separator & min_value & path_separator & max_value & path_separator & number_of_decimals

                store_layout_in_xml()


                ' The record is updated whenever the type check above passes, with no edit-mode or
                ' creator check.
                objws.fensavo_update_dashboard_objects_20_0_24(StrCompany_id, StrCompany_key, strUsername, intRecord_no, strName, strDescription,
                    strType, intSql_id, intUpdate_frequency, strObject_machine, strXmlLayout1, strXmlLayout2, intQuick_report,
                    bolHeader_text_active, header_text_font, header_text_size, strHeader_text,
                    bolBorderless, background_color, header_text_color, intProcess_link, intImage_record_link, strExternalSourceFieldName,
                    strStartFeature, UseDashboardStatusViewClient, strColorWhenNoProduction)

            End If

        Catch ex As Exception

            logg("Exception in frmDashboard_object_viewer - save_gauge_layout, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ''' <summary>
    ''' Runs when the settings form raises save_gauge_counter_layout. It stores the four ranges and
    ''' colors in fields and pushes only min, max and decimals to ucGauge. This handler has no Try
    ''' block, so its exceptions reach the event's raiser.
    ''' </summary>
    Private Sub save_gauge_counter_layout(range_1_start As Double, range_1_end As Double, range_1_color As String, _
             range_2_start As Double, range_2_end As Double, range_2_color As String, range_3_start As Double, _
              range_3_end As Double, range_3_color As String, range_4_start As Double, range_4_end As Double, _
              range_4_color As String, default_color As String, min_value As Double, max_value As Double, _
              number_of_decimals As Double) Handles frmSettings.save_gauge_counter_layout

        If strType = "counter" Or strType = "opc_counter" Then
            dblRange_1_start = range_1_start
            dblRange_1_end = range_1_end
            ' Color.FromName keeps the given string as the color's Name, even for unknown names.
            ' That lets colRange_1.Name in SaveDashboardObject write back the same text.
            colRange_1 = Color.FromName(range_1_color)

            dblRange_2_start = range_2_start
            dblRange_2_end = range_2_end
            colRange_2 = Color.FromName(range_2_color)


            dblRange_3_start = range_3_start
            dblRange_3_end = range_3_end
            colRange_3 = Color.FromName(range_3_color)


            dblRange_4_start = range_4_start
            dblRange_4_end = range_4_end
            colRange_4 = Color.FromName(range_4_color)

            colDefault_color = Color.FromName(default_color)

            With ucGauge

                .min_value = min_value
                .max_value = max_value

                .number_of_decimals_shown = number_of_decimals

            End With

            ' Same 16-field order as the counter branch of SaveDashboardObject, but taken from the
            ' parameters, so the color strings are written exactly as received.
            strXmlLayout2 = range_1_start & path_separator & range_1_end & path_separator _
                             & range_2_start & path_separator & range_2_end & path_separator _
                             & range_3_start & path_separator & range_3_end & path_separator _
                             & range_4_start & path_separator & range_4_end & path_separator _
                             & min_value & path_separator & max_value & path_separator _
                             & number_of_decimals & path_separator & range_1_color & path_separator & range_2_color & path_separator _
                             & range_3_color & path_separator & range_4_color & path_separator & default_color

            store_layout_in_xml()

            objws.fensavo_update_dashboard_objects_20_0_24(StrCompany_id, StrCompany_key, strUsername, intRecord_no, strName, strDescription,
                    strType, intSql_id, intUpdate_frequency, strObject_machine, strXmlLayout1, strXmlLayout2, intQuick_report,
                    bolHeader_text_active, header_text_font, header_text_size, strHeader_text,
                    bolBorderless, background_color, header_text_color, intProcess_link, intImage_record_link, strExternalSourceFieldName,
                    strStartFeature, UseDashboardStatusViewClient, strColorWhenNoProduction)

        End If
    End Sub

    ''' <summary>
    ''' Runs when the settings form raises save_moving_text_layout. The new values are always kept
    ''' in the fields, so a later SaveDashboardObject uses them too.
    ''' </summary>
    Private Sub save_moving_text_layout(nr_of_characters As Integer, text_color As String) Handles frmSettings.save_moving_text_layout

        Try
            number_of_visible_letters = nr_of_characters
            strText_color = text_color

            ' Persisting needs both edit mode and creator, matching the check in
            ' SaveDashboardObject.
            If bolEdit_mode And bolCreator Then
                strXmlLayout2 = nr_of_characters & path_separator & strText_color

                store_layout_in_xml()

                objws.fensavo_update_dashboard_objects_20_0_24(StrCompany_id, StrCompany_key, strUsername, intRecord_no, strName, strDescription,
                        strType, intSql_id, intUpdate_frequency, strObject_machine, strXmlLayout1, strXmlLayout2, intQuick_report,
                        bolHeader_text_active, header_text_font, header_text_size, strHeader_text,
                        bolBorderless, background_color, header_text_color, intProcess_link, intImage_record_link, strExternalSourceFieldName,
                        strStartFeature, UseDashboardStatusViewClient, strColorWhenNoProduction)
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - save_moving_text_layout, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

End Class
