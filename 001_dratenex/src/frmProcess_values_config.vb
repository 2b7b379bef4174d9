''' <summary>
''' Lets the user pick, for one machine, which process value each of four graphs shows, together
''' with a measured-values setting and a minimum and maximum per graph, and saves the choices
''' through the shared web service object objws. The caller must set machine_id before the form
''' loads, because loading and saving both pass it to objws. On Load the labels are translated, the
''' four combo boxes are filled from the machine's process headings, and then any saved settings are
''' applied on top. Save packs everything into sixteen slots of three parallel arrays, sends them in
''' one call, sets update_needed and closes. The GotFocus handlers record the last focused text box,
''' so the on-screen keyboard button knows which box to fill.
''' </summary>
Public Class frmProcess_values_config
    Private strMachine_id As String = ""
    ''' <summary>
    ''' Holds the name of the text box that last got focus, as a plain string that must match a Case
    ''' label in the keyboard handler; it stays empty until a text box is focused.
    ''' </summary>
    Private strInput_control As String = ""
    ''' <summary>
    ''' Starts False, and only the save button sets it to True.
    ''' </summary>
    Private bolUpdate_needed As Boolean = False

    ''' <summary>
    ''' Read by the caller after the form closes: it is True only when the save call returned
    ''' without throwing, so Cancel or a failed save leaves it False.
    ''' </summary>
    Public Property update_needed() As Boolean '  Indicate if the caller has to do any updates
        Get
            Return bolUpdate_needed
        End Get
        Set(ByVal value As Boolean)
            bolUpdate_needed = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the form loads; every objws call on this form uses it, and an unset value
    ''' stays as an empty string.
    ''' </summary>
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property

    ''' <summary>
    ''' The order matters: load_process_values fills the combo boxes before load_saved_values tries
    ''' to select a saved entry in them. Each helper logs its own errors; anything that still
    ''' escapes here is swallowed without logging.
    ''' </summary>
    Private Sub frmProcess_values_config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            translate_form()

            load_process_values()
            load_saved_values()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the stored settings for this machine and copies each row's value into the matching
    ''' combo box or text box, keyed by the row's tablename.
    ''' </summary>
    Private Sub load_saved_values()
        Dim ds_saved_values As New DataSet
        Dim i As Integer = 0
        Try
            ds_saved_values = objws.fensavo_get_multitable_process_values(StrCompany_id, StrCompany_key, strMachine_id)
            ' If ds_is_valid rejects the result, the controls keep what load_process_values gave
            ' them; every combo box stays on "-".
            If Not ds_is_valid(ds_saved_values) Then Exit Sub
            For i = 0 To ds_saved_values.Tables(0).Rows.Count - 1
                ' A row matches only when its tablename is a setting key followed by "_" and the
                ' machine id, for example "Graph2_min_" plus the machine id. Rows with any other
                ' tablename are ignored. If two rows share a key, the later row wins because rows
                ' are applied in order.
                Select Case ds_saved_values.Tables(0).Rows(i)("tablename")
                    Case "Graph1_" & strMachine_id
                        ' The saved combo value is handed to the helper with "|", the same
                        ' separator that load_process_values puts between the two parts of each
                        ' item.
                        choose_value_in_combobox_dual_data(cmbGraph_1, CStr(ds_saved_values.Tables(0).Rows(i)("value")), "|")
                    Case "Graph1_measured_values_" & strMachine_id
                        txtGraph_1_measured_values.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph1_min_" & strMachine_id
                        txtGraph_1_min.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph1_max_" & strMachine_id
                        txtGraph_1_max.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph2_" & strMachine_id
                        choose_value_in_combobox_dual_data(cmbGraph_2, CStr(ds_saved_values.Tables(0).Rows(i)("value")), "|")
                    Case "Graph2_measured_values_" & strMachine_id
                        txtGraph_2_measured_values.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph2_min_" & strMachine_id
                        txtGraph_2_min.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph2_max_" & strMachine_id
                        txtGraph_2_max.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph3_" & strMachine_id
                        choose_value_in_combobox_dual_data(cmbGraph_3, CStr(ds_saved_values.Tables(0).Rows(i)("value")), "|")
                    Case "Graph3_measured_values_" & strMachine_id
                        txtGraph_3_measured_values.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph3_min_" & strMachine_id
                        txtGraph_3_min.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph3_max_" & strMachine_id
                        txtGraph_3_max.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph4_" & strMachine_id
                        choose_value_in_combobox_dual_data(cmbGraph_4, CStr(ds_saved_values.Tables(0).Rows(i)("value")), "|")
                    Case "Graph4_measured_values_" & strMachine_id
                        txtGraph_4_measured_values.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph4_min_" & strMachine_id
                        txtGraph_4_min.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                    Case "Graph4_max_" & strMachine_id
                        txtGraph_4_max.Text = CStr(ds_saved_values.Tables(0).Rows(i)("value"))
                End Select
            Next
        Catch ex As Exception
            logg("Errors occurred in load_saved_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets every caption from the tlFensavo translation table by index; the graph headings add the
    ''' digits 1 to 4 after the same translated word.
    ''' </summary>
    Private Sub translate_form()
        Try
            lblProcess_values_config.Text = tlFensavo.Tl(461) & tlFensavo.Tl(1768) & ", " & tlFensavo.Tl(1661)

            lblGraph_1_heading.Text = tlFensavo.Tl(461) & " 1"
            lblGraph_2_heading.Text = tlFensavo.Tl(461) & " 2"
            lblGraph_3_heading.Text = tlFensavo.Tl(461) & " 3"
            lblGraph_4_heading.Text = tlFensavo.Tl(461) & " 4"
            lblMeasured_values.Text = tlFensavo.Tl(574) & " " & tlFensavo.Tl(1672)
            lblMin_header.Text = tlFensavo.Tl(1769)
            lblMaximum.Text = tlFensavo.Tl(1770)
            btnProcess_values_config_keyboard.Text = tlFensavo.Tl(1459)
            btnProcess_values_config_save.Text = tlFensavo.Tl(43) ' save
            btnProcess_values_config_cancel.Text = tlFensavo.Tl(484) ' cancel

            ' These assignments run last, so lblMeasured_values ends up showing Tl(1774) rather
            ' than the text built a few lines above.
            lblMeasured_values.Text = tlFensavo.Tl(1774)
            lblMin_header.Text = tlFensavo.Tl(1769)
            lblMaximum.Text = tlFensavo.Tl(1770)

        Catch ex As Exception
            logg("Errors occurred in frmProcess_values_config, translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills all four combo boxes with the same list built from the machine's process headings,
    ''' each headed by a "-" entry.
    ''' </summary>
    Private Sub load_process_values()
        Dim ds_process_headings As New DataSet
        Dim i As Integer = 0

        Try
            ds_process_headings = objws.fensavo_get_process_headings_3_0(StrCompany_id, StrCompany_key, strMachine_id)
            ' The thrown exception is caught below and only logged, so the combo boxes stay
            ' completely empty, without even the "-" entry.
            If Not ds_is_valid(ds_process_headings) Then
                ' No values obviously found
                Throw New Exception("No processvalues found, cannot load dropdown-lists.")
            End If

            ' "-" sits at index 0 and means no process value for that graph; the save handler
            ' tests for this exact text.
            cmbGraph_1.Items.Add("-")
            cmbGraph_2.Items.Add("-")
            cmbGraph_3.Items.Add("-")
            cmbGraph_4.Items.Add("-")

            For i = 0 To ds_process_headings.Tables(0).Rows.Count - 1
                ' Each item is the parameter name, 200 spaces, a pipe and the process field name.
                ' For a parameter "Temp" with field "temp_1", the item is "Temp", then 200 spaces,
                ' then "|temp_1". Saving splits the item on that pipe.
                cmbGraph_1.Items.Add(ds_process_headings.Tables(0).Rows(i)("parameter_name") & Space(200) & "|" & ds_process_headings.Tables(0).Rows(i)("process_field_name"))
                cmbGraph_2.Items.Add(ds_process_headings.Tables(0).Rows(i)("parameter_name") & Space(200) & "|" & ds_process_headings.Tables(0).Rows(i)("process_field_name"))
                cmbGraph_3.Items.Add(ds_process_headings.Tables(0).Rows(i)("parameter_name") & Space(200) & "|" & ds_process_headings.Tables(0).Rows(i)("process_field_name"))
                cmbGraph_4.Items.Add(ds_process_headings.Tables(0).Rows(i)("parameter_name") & Space(200) & "|" & ds_process_headings.Tables(0).Rows(i)("process_field_name"))
            Next
            ' Every graph starts on "-" until load_saved_values picks a stored entry.
            cmbGraph_1.SelectedIndex = 0
            cmbGraph_2.SelectedIndex = 0
            cmbGraph_3.SelectedIndex = 0
            cmbGraph_4.SelectedIndex = 0
        Catch ex As Exception
            logg("Errors occurred in load_process_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    ''' <summary>
    ''' Closes without touching update_needed, so the caller sees False and does no update.
    ''' </summary>
    Private Sub btnProcess_values_config_cancel_Click(sender As Object, e As EventArgs) Handles btnProcess_values_config_cancel.Click
        Try

            Close()
            Dispose()

        Catch ex As Exception
            logg("Errors occurred in btnProcess_values_config_cancel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnProcess_values_config_save_Click(sender As Object, e As EventArgs) Handles btnProcess_values_config_save.Click
        ' Upper bound 15 gives sixteen slots: 0-3 hold the graph choices, 4-7 the measured values,
        ' 8-11 the minimums and 12-15 the maximums, for graphs 1 to 4 in that order within each
        ' group.
        Dim astrTable_name(15) As String
        Dim astrTable_description(15) As String
        Dim astrTable_value(15) As String
        Dim astrWorkarr() As String

        Try

            ' Graphs 1-4
            astrTable_name(0) = "Graph1"

            ' When a graph is set to "-", its slot is still sent, with an empty value and an empty
            ' description.
            If cmbGraph_1.Text <> "-" Then
                ' The item is split on "|": piece 0, the padded parameter name, becomes the value,
                ' and piece 1, the process field name, becomes the description.
                astrWorkarr = (divide(cmbGraph_1.Text, "|"))
                astrTable_value(0) = astrWorkarr(0)
                astrTable_description(0) = astrWorkarr(1)
            Else
                astrTable_value(0) = ""
                astrTable_description(0) = ""
            End If

            astrTable_name(1) = "Graph2"
            If cmbGraph_2.Text <> "-" Then
                astrWorkarr = (divide(cmbGraph_2.Text, "|"))
                astrTable_value(1) = astrWorkarr(0)
                astrTable_description(1) = astrWorkarr(1)
            Else
                astrTable_value(1) = ""
                astrTable_description(1) = ""
            End If

            astrTable_name(2) = "Graph3"
            If cmbGraph_3.Text <> "-" Then
                astrWorkarr = (divide(cmbGraph_3.Text, "|"))
                astrTable_value(2) = astrWorkarr(0)
                astrTable_description(2) = astrWorkarr(1)
            Else
                astrTable_value(2) = ""
                astrTable_description(2) = ""
            End If

            astrTable_name(3) = "Graph4"
            If cmbGraph_4.Text <> "-" Then
                astrWorkarr = (divide(cmbGraph_4.Text, "|"))
                astrTable_value(3) = astrWorkarr(0)
                astrTable_description(3) = astrWorkarr(1)
            Else
                astrTable_value(3) = ""
                astrTable_description(3) = ""
            End If
            ' Checks if measured values is a number, this check is only for visual thing and will cause the graph
            ' not to appear at all if wrong value is inserted, most other config values are NOT checked, but instead
            ' checked in the graph and replaced with default values if necessary.
            If IsNumeric(txtGraph_1_measured_values.Text) And cmbGraph_1.Text <> "-" Then
                ' Filled only when the text passes IsNumeric and graph 1 has a process value.
                ' Otherwise all three arrays keep Nothing in slot 4, the default for a String
                ' array element. For example, "12.5" fills the slot, while "abc" or a graph left
                ' on "-" leaves it Nothing.
                astrTable_name(4) = "Graph1_measured_values"
                astrTable_description(4) = "Graph1_measured_values"
                astrTable_value(4) = txtGraph_1_measured_values.Text
            End If
            If IsNumeric(txtGraph_2_measured_values.Text) And cmbGraph_2.Text <> "-" Then
                astrTable_name(5) = "Graph2_measured_values"
                astrTable_description(5) = "Graph2_measured_values"
                astrTable_value(5) = txtGraph_2_measured_values.Text
            End If
            If IsNumeric(txtGraph_3_measured_values.Text) And cmbGraph_3.Text <> "-" Then
                astrTable_name(6) = "Graph3_measured_values"
                astrTable_description(6) = "Graph3_measured_values"
                astrTable_value(6) = txtGraph_3_measured_values.Text
            End If
            If IsNumeric(txtGraph_4_measured_values.Text) And cmbGraph_4.Text <> "-" Then
                astrTable_name(7) = "Graph4_measured_values"
                astrTable_description(7) = "Graph4_measured_values"
                astrTable_value(7) = txtGraph_4_measured_values.Text
            End If

            ' The minimum slots 8-11 follow the same rule as the measured values: the text must be
            ' numeric and the graph must not be "-".
            If IsNumeric(txtGraph_1_min.Text) And cmbGraph_1.Text <> "-" Then
                astrTable_name(8) = "Graph1_min"
                astrTable_description(8) = "Graph1_min"
                astrTable_value(8) = txtGraph_1_min.Text
            End If
            If IsNumeric(txtGraph_2_min.Text) And cmbGraph_2.Text <> "-" Then
                astrTable_name(9) = "Graph2_min"
                astrTable_description(9) = "Graph2_min"
                astrTable_value(9) = txtGraph_2_min.Text
            End If
            If IsNumeric(txtGraph_3_min.Text) And cmbGraph_3.Text <> "-" Then
                astrTable_name(10) = "Graph3_min"
                astrTable_description(10) = "Graph3_min"
                astrTable_value(10) = txtGraph_3_min.Text
            End If
            If IsNumeric(txtGraph_4_min.Text) And cmbGraph_4.Text <> "-" Then
                astrTable_name(11) = "Graph4_min"
                astrTable_description(11) = "Graph4_min"
                astrTable_value(11) = txtGraph_4_min.Text
            End If
            ' The maximum slots 12-15 follow the same rule. No check compares a minimum with its
            ' maximum.
            If IsNumeric(txtGraph_1_max.Text) And cmbGraph_1.Text <> "-" Then
                astrTable_name(12) = "Graph1_max"
                astrTable_description(12) = "Graph1_max"
                astrTable_value(12) = txtGraph_1_max.Text
            End If
            If IsNumeric(txtGraph_2_max.Text) And cmbGraph_2.Text <> "-" Then
                astrTable_name(13) = "Graph2_max"
                astrTable_description(13) = "Graph2_max"
                astrTable_value(13) = txtGraph_2_max.Text
            End If
            If IsNumeric(txtGraph_3_max.Text) And cmbGraph_3.Text <> "-" Then
                astrTable_name(14) = "Graph3_max"
                astrTable_description(14) = "Graph3_max"
                astrTable_value(14) = txtGraph_3_max.Text
            End If
            If IsNumeric(txtGraph_4_max.Text) And cmbGraph_4.Text <> "-" Then
                astrTable_name(15) = "Graph4_max"
                astrTable_description(15) = "Graph4_max"
                astrTable_value(15) = txtGraph_4_max.Text
            End If

            ' All sixteen slots go to the web service in one call, together with the machine id;
            ' slots left as Nothing are passed as they are.
            objws.fensavo_save_multitable_value(StrCompany_id, StrCompany_key, strMachine_id, astrTable_name, astrTable_description, astrTable_value)
            ' This runs only if the save call returned. If it throws, the catch logs the error,
            ' update_needed stays False and the form stays open.
            update_needed = True
            Close()
        Catch ex As Exception
            logg("Errors occurred in btnProcess_values_config_save_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Each GotFocus handler stores its text box's name as a literal string. A new input box needs
    ''' both a handler like this one and a matching Case in the keyboard handler.
    ''' </summary>
    Private Sub txtGraph_1_measured_values_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_1_measured_values.GotFocus
        strInput_control = "txtGraph_1_measured_values"
    End Sub
    Private Sub txtGraph_2_measured_values_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_2_measured_values.GotFocus
        strInput_control = "txtGraph_2_measured_values"
    End Sub

    Private Sub txtGraph_3_measured_values_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_3_measured_values.GotFocus
        strInput_control = "txtGraph_3_measured_values"
    End Sub

    Private Sub txtGraph_4_measured_values_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_4_measured_values.GotFocus
        strInput_control = "txtGraph_4_measured_values"
    End Sub
    Private Sub txtGraph_1_min_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_1_min.GotFocus
        strInput_control = "txtGraph_1_min"
    End Sub
    Private Sub txtGraph_2_min_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_2_min.GotFocus
        strInput_control = "txtGraph_2_min"
    End Sub

    Private Sub txtGraph_3_min_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_3_min.GotFocus
        strInput_control = "txtGraph_3_min"
    End Sub

    Private Sub txtGraph_4_min_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_4_min.GotFocus
        strInput_control = "txtGraph_4_min"
    End Sub
    Private Sub txtGraph_1_max_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_1_max.GotFocus
        strInput_control = "txtGraph_1_max"
    End Sub
    Private Sub txtGraph_2_max_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_2_max.GotFocus
        strInput_control = "txtGraph_2_max"
    End Sub

    Private Sub txtGraph_3_max_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_3_max.GotFocus
        strInput_control = "txtGraph_3_max"
    End Sub

    Private Sub txtGraph_4_max_GotFocus(sender As Object, e As EventArgs) Handles txtGraph_4_max.GotFocus
        strInput_control = "txtGraph_4_max"
    End Sub

    ''' <summary>
    ''' Opens the on-screen numeric keyboard and writes its result into the text box that last had
    ''' focus.
    ''' </summary>
    Private Sub btnProcess_values_config_keyboard_Click(sender As Object, e As EventArgs) Handles btnProcess_values_config_keyboard.Click
        Dim strReturn_value As String = ""

        Try
            ' If no text box has been focused yet, an information message is shown and no keyboard
            ' opens.
            If strInput_control = "" Then
                MsgBox("Välj inmatningsfält först.", MsgBoxStyle.Information, "Fensavo - eTouch")
                Exit Sub
            End If
            Dim frmInput As New frmKeyboard
            ' Opens the keyboard on its numeric-only tab; the result is read from strReturn_value
            ' after show_input_form returns.
            frmInput.show_input_form(strReturn_value, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Ange värde", "Ange värde", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' An empty or all-blank result leaves the target text box unchanged, which also covers
            ' the keyboard being dismissed without input.
            If Trim(strReturn_value) = "" Then Exit Sub
            ' Routes the result by the stored control name; a name without a matching Case would
            ' be ignored.
            Select Case strInput_control
                Case "txtGraph_1_measured_values"
                    txtGraph_1_measured_values.Text = strReturn_value
                Case "txtGraph_2_measured_values"
                    txtGraph_2_measured_values.Text = strReturn_value
                Case "txtGraph_3_measured_values"
                    txtGraph_3_measured_values.Text = strReturn_value
                Case "txtGraph_4_measured_values"
                    txtGraph_4_measured_values.Text = strReturn_value
                Case "txtGraph_1_min"
                    txtGraph_1_min.Text = strReturn_value
                Case "txtGraph_2_min"
                    txtGraph_2_min.Text = strReturn_value
                Case "txtGraph_3_min"
                    txtGraph_3_min.Text = strReturn_value
                Case "txtGraph_4_min"
                    txtGraph_4_min.Text = strReturn_value
                Case "txtGraph_1_max"
                    txtGraph_1_max.Text = strReturn_value
                Case "txtGraph_2_max"
                    txtGraph_2_max.Text = strReturn_value
                Case "txtGraph_3_max"
                    txtGraph_3_max.Text = strReturn_value
                Case "txtGraph_4_max"
                    txtGraph_4_max.Text = strReturn_value
            End Select
        Catch ex As Exception

        End Try
    End Sub
End Class
