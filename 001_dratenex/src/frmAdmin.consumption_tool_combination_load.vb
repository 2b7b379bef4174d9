' Loads, shows and clears the consumption tool combination editor on the admin form.
' load_consumption_tool_combination reads the machine id, part number and op number from the form
' and asks the web service for the combination rows, which it binds to the grid with translated
' headers. It then fetches the machine-part record for the same keys and fills the dimension,
' ejector, setup and magazine fields. The three empty routines reset controls: one clears
' everything, including the search keys and the machine-part state, and the other two clear only
' the machine-part block or only the combination detail block. The loader can only set
' bolConsumption_tool_machine_part to True, so empty_consumption_tool_combination_all is what sets
' it back to False and sets the record number to -1.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraBars

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' record_no of the machine-part row read by the last successful load. It stays 0 until the
    ''' first load and is -1 after empty_consumption_tool_combination_all.
    ''' </summary>
    Dim intConsumption_tool_machine_part_record_no As Integer

    ''' <summary>
    ''' Runs two web service queries for the same machine, part and op number and pushes their
    ''' results into the grid and the machine-part controls. Any exception is logged and reported,
    ''' so the form stays open with whatever was filled in before the failure.
    ''' </summary>
    Private Sub load_consumption_tool_combination()
        Try
            Dim strMachine_id As String
            Dim strOp_number As String


            Dim strPart_no As String
            ' Receives the parsed op number, not the part number, and is passed as the last
            ' argument to both web service calls.
            Dim intPart_no As Integer


            strMachine_id = get_value_in_combobox(cmbConsumption_tool_combination_machine_id)
            strPart_no = txtConsumption_tool_combination_part_no.Text
            strOp_number = txtConsumption_tool_combination_op_number.Text

            ' All three inputs are needed, or nothing is queried and only the focus moves.
            ' IsNumeric accepts decimals, and CInt rounds them to even: "2.5" becomes 2 and "3.5"
            ' becomes 4. A value too large for Integer makes CInt throw, and the Catch below
            ' handles that.
            If strMachine_id <> "" And strPart_no <> "" And IsNumeric(strOp_number) Then

                intPart_no = CInt(strOp_number)

                ' With BolProxy set, objws is rebuilt through webservicelocal_proxy before each
                ' load. Otherwise the existing objws instance is reused.
                If BolProxy = True Then objws = webservicelocal_proxy()

                Dim ds As DataSet
                ds = objws.fensavo_get_consumption_tool_combination_2_6_G(StrCompany_id, StrCompany_key, strMachine_id, strPart_no, intPart_no)

                ' If the service returns Nothing, the grid keeps its previous rows. The setup
                ' combos are still rebuilt, and the machine-part query still runs.
                If Not ds Is Nothing Then
                    ' The column lookups below rely on the grid creating one column per table
                    ' column. If a name is missing, Columns returns Nothing, the next property
                    ' access throws, and the remaining headers stay unset.
                    dgvConsumption_tool_combination.DataSource = ds.Tables(0)

                    ' record_no and company_id stay in the bound data but are hidden.
                    dgvConsumption_tool_combination.Columns("record_no").Visible = False
                    dgvConsumption_tool_combination.Columns("company_id").Visible = False

                    dgvConsumption_tool_combination.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
                    dgvConsumption_tool_combination.Columns("part_no").HeaderText = tlFensavo.Tl(393)
                    dgvConsumption_tool_combination.Columns("position").HeaderText = tlFensavo.Tl(846)
                    ' Each header text comes from tlFensavo.Tl with a fixed index. The five
                    ' comp_no slots share one text and get a digit suffix: comp_no shows the bare
                    ' text, and comp_no3 shows the same text followed by "3".
                    dgvConsumption_tool_combination.Columns("comp_no").HeaderText = tlFensavo.Tl(1341)
                    dgvConsumption_tool_combination.Columns("comp_no2").HeaderText = tlFensavo.Tl(1341) & "2"
                    dgvConsumption_tool_combination.Columns("comp_no3").HeaderText = tlFensavo.Tl(1341) & "3"
                    dgvConsumption_tool_combination.Columns("comp_no4").HeaderText = tlFensavo.Tl(1341) & "4"
                    dgvConsumption_tool_combination.Columns("comp_no5").HeaderText = tlFensavo.Tl(1341) & "5"
                    dgvConsumption_tool_combination.Columns("base_holder").HeaderText = tlFensavo.Tl(1337)
                    dgvConsumption_tool_combination.Columns("steel_holder").HeaderText = tlFensavo.Tl(1339)
                    dgvConsumption_tool_combination.Columns("notes").HeaderText = tlFensavo.Tl(19)
                    dgvConsumption_tool_combination.Columns("tool_1").HeaderText = tlFensavo.Tl(704) & " 1"

                    ' The unnumbered column names tool_x, tool_y and tool_z get the suffix 1, so
                    ' tool_x shows Tl(704) followed by " x1", and tool_x2 shows " x2".
                    dgvConsumption_tool_combination.Columns("tool_x").HeaderText = tlFensavo.Tl(704) & " x1"
                    dgvConsumption_tool_combination.Columns("tool_x2").HeaderText = tlFensavo.Tl(704) & " x2"
                    dgvConsumption_tool_combination.Columns("tool_x3").HeaderText = tlFensavo.Tl(704) & " x3"
                    dgvConsumption_tool_combination.Columns("tool_x4").HeaderText = tlFensavo.Tl(704) & " x4"
                    dgvConsumption_tool_combination.Columns("tool_x5").HeaderText = tlFensavo.Tl(704) & " x5"

                    dgvConsumption_tool_combination.Columns("tool_y").HeaderText = tlFensavo.Tl(704) & " y1"
                    dgvConsumption_tool_combination.Columns("tool_y2").HeaderText = tlFensavo.Tl(704) & " y2"
                    dgvConsumption_tool_combination.Columns("tool_y3").HeaderText = tlFensavo.Tl(704) & " y3"
                    dgvConsumption_tool_combination.Columns("tool_y4").HeaderText = tlFensavo.Tl(704) & " y4"
                    dgvConsumption_tool_combination.Columns("tool_y5").HeaderText = tlFensavo.Tl(704) & " y5"

                    dgvConsumption_tool_combination.Columns("tool_z").HeaderText = tlFensavo.Tl(704) & " z1"
                    dgvConsumption_tool_combination.Columns("tool_z2").HeaderText = tlFensavo.Tl(704) & " z2"
                    dgvConsumption_tool_combination.Columns("tool_z3").HeaderText = tlFensavo.Tl(704) & " z3"
                    dgvConsumption_tool_combination.Columns("tool_z4").HeaderText = tlFensavo.Tl(704) & " z4"
                    dgvConsumption_tool_combination.Columns("tool_z5").HeaderText = tlFensavo.Tl(704) & " z5"

                    dgvConsumption_tool_combination.Columns("interval").HeaderText = tlFensavo.Tl(1338)
                    dgvConsumption_tool_combination.Columns("op_number").HeaderText = tlFensavo.Tl(603)

                    ' The type, comp_note, cut_position and radie groups use a space before the
                    ' digit, unlike the comp_no group.
                    dgvConsumption_tool_combination.Columns("type1").HeaderText = tlFensavo.Tl(361) & " 1"
                    dgvConsumption_tool_combination.Columns("type2").HeaderText = tlFensavo.Tl(361) & " 2"
                    dgvConsumption_tool_combination.Columns("type3").HeaderText = tlFensavo.Tl(361) & " 3"
                    dgvConsumption_tool_combination.Columns("type4").HeaderText = tlFensavo.Tl(361) & " 4"
                    dgvConsumption_tool_combination.Columns("type5").HeaderText = tlFensavo.Tl(361) & " 5"

                    dgvConsumption_tool_combination.Columns("comp_note1").HeaderText = tlFensavo.Tl(115) & " 1"
                    dgvConsumption_tool_combination.Columns("comp_note2").HeaderText = tlFensavo.Tl(115) & " 2"
                    dgvConsumption_tool_combination.Columns("comp_note3").HeaderText = tlFensavo.Tl(115) & " 3"
                    dgvConsumption_tool_combination.Columns("comp_note4").HeaderText = tlFensavo.Tl(115) & " 4"
                    dgvConsumption_tool_combination.Columns("comp_note5").HeaderText = tlFensavo.Tl(115) & " 5"

                    dgvConsumption_tool_combination.Columns("cut_position1").HeaderText = tlFensavo.Tl(1295) & " 1"
                    dgvConsumption_tool_combination.Columns("cut_position2").HeaderText = tlFensavo.Tl(1295) & " 2"
                    dgvConsumption_tool_combination.Columns("cut_position3").HeaderText = tlFensavo.Tl(1295) & " 3"
                    dgvConsumption_tool_combination.Columns("cut_position4").HeaderText = tlFensavo.Tl(1295) & " 4"
                    dgvConsumption_tool_combination.Columns("cut_position5").HeaderText = tlFensavo.Tl(1295) & " 5"

                    dgvConsumption_tool_combination.Columns("radie1").HeaderText = tlFensavo.Tl(1379) & " 1"
                    dgvConsumption_tool_combination.Columns("radie2").HeaderText = tlFensavo.Tl(1379) & " 2"
                    dgvConsumption_tool_combination.Columns("radie3").HeaderText = tlFensavo.Tl(1379) & " 3"
                    dgvConsumption_tool_combination.Columns("radie4").HeaderText = tlFensavo.Tl(1379) & " 4"
                    dgvConsumption_tool_combination.Columns("radie5").HeaderText = tlFensavo.Tl(1379) & " 5"

                    ' Cleared so positions from a previously loaded machine do not remain before
                    ' get_consumption_position is called for this machine.
                    cmbConsumption_tool_combination_position.Items.Clear()
                    get_consumption_position(strMachine_id)

                    ' Removes the current cell so no row looks selected. intRecord_no is set to -1
                    ' to match, marking that no combination row is chosen.
                    dgvConsumption_tool_combination.CurrentCell = Nothing
                    intRecord_no = -1
                End If

                ' All four setup combos are rebuilt on every load, even when the grid query
                ' returned Nothing. Each gets the same three entries with prefixes 0, 1 and 2, and
                ' index 0 is the default that stays if the machine-part record has no setup value.
                cmbConsumption_tool_combination_machine_part_setup1.Items.Clear()
                cmbConsumption_tool_combination_machine_part_setup1.Items.Add("0 : " & tlFensavo.Tl(580))
                cmbConsumption_tool_combination_machine_part_setup1.Items.Add("1 : " & tlFensavo.Tl(1387))
                cmbConsumption_tool_combination_machine_part_setup1.Items.Add("2 : " & tlFensavo.Tl(1388))
                cmbConsumption_tool_combination_machine_part_setup1.SelectedIndex = 0

                cmbConsumption_tool_combination_machine_part_setup2.Items.Clear()
                cmbConsumption_tool_combination_machine_part_setup2.Items.Add("0 : " & tlFensavo.Tl(580))
                cmbConsumption_tool_combination_machine_part_setup2.Items.Add("1 : " & tlFensavo.Tl(1387))
                cmbConsumption_tool_combination_machine_part_setup2.Items.Add("2 : " & tlFensavo.Tl(1388))
                cmbConsumption_tool_combination_machine_part_setup2.SelectedIndex = 0

                cmbConsumption_tool_combination_machine_part_setup3.Items.Clear()
                cmbConsumption_tool_combination_machine_part_setup3.Items.Add("0 : " & tlFensavo.Tl(580))
                cmbConsumption_tool_combination_machine_part_setup3.Items.Add("1 : " & tlFensavo.Tl(1387))
                cmbConsumption_tool_combination_machine_part_setup3.Items.Add("2 : " & tlFensavo.Tl(1388))
                cmbConsumption_tool_combination_machine_part_setup3.SelectedIndex = 0

                cmbConsumption_tool_combination_machine_part_setup4.Items.Clear()
                cmbConsumption_tool_combination_machine_part_setup4.Items.Add("0 : " & tlFensavo.Tl(580))
                cmbConsumption_tool_combination_machine_part_setup4.Items.Add("1 : " & tlFensavo.Tl(1387))
                cmbConsumption_tool_combination_machine_part_setup4.Items.Add("2 : " & tlFensavo.Tl(1388))
                cmbConsumption_tool_combination_machine_part_setup4.SelectedIndex = 0

                Dim dsSub As DataSet
                ' Uses the same company credentials and keys as the grid query. The record is read
                ' from the table named object_consumption_tool_machine_part.
                dsSub = objws.fensavo_get_consumption_tool_machine_part_3_0_A(StrCompany_id, StrCompany_key, strMachine_id, strPart_no, intPart_no)

                If Not dsSub Is Nothing Then

                    ' Only the first row is used. With zero rows, the flag and record number keep
                    ' their earlier values, the text fields keep their old contents, and the setup
                    ' combos stay at index 0.
                    If dsSub.Tables("object_consumption_tool_machine_part").Rows.Count > 0 Then
                        bolConsumption_tool_machine_part = True

                        ' The fields are converted implicitly from the row's object values. A
                        ' DBNull in any of these columns throws a cast exception, which the Catch
                        ' logs. The flag is already True at that point, and the later fields are
                        ' left unfilled.
                        intConsumption_tool_machine_part_record_no = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("record_no")
                        txtConsumption_tool_combination_machine_part_dimension1.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("dimension1")
                        txtConsumption_tool_combination_machine_part_dimension2.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("dimension2")
                        txtConsumption_tool_combination_machine_part_dimension3.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("dimension3")
                        txtConsumption_tool_combination_machine_part_dimension4.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("dimension4")
                        txtConsumption_tool_combination_machine_part_ejectors1.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("ejectors1")
                        txtConsumption_tool_combination_machine_part_ejectors2.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("ejectors2")
                        txtConsumption_tool_combination_machine_part_ejectors3.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("ejectors3")
                        txtConsumption_tool_combination_machine_part_ejectors4.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("ejectors4")
                        ' strOp_number is reused here as a scratch variable for each setup value,
                        ' since the op number is already kept in intPart_no. An empty value leaves
                        ' that combo at its default index 0.
                        strOp_number = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("setup1")
                        If strOp_number <> "" Then choose_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup1, strOp_number)
                        strOp_number = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("setup2")
                        If strOp_number <> "" Then choose_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup2, strOp_number)
                        strOp_number = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("setup3")
                        If strOp_number <> "" Then choose_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup3, strOp_number)
                        strOp_number = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("setup4")
                        If strOp_number <> "" Then choose_value_in_combobox(cmbConsumption_tool_combination_machine_part_setup4, strOp_number)

                        ' The two magazine lengths are filled last, so any earlier exception in
                        ' this block leaves them unchanged.
                        txtConsumption_tool_combination_machine_part_magasin_part_length.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("magasin_part_length")
                        txtConsumption_tool_combination_machine_part_magasin_facing_length.Text = dsSub.Tables("object_consumption_tool_machine_part").Rows(0)("magasin_facing_length")
                    End If
                End If
            End If

            ' Runs whether or not the inputs were valid, so the cancel button gets focus after
            ' every call that does not throw.
            btnConsumption_tool_combination_cancel.Focus()

        Catch ex As Exception
            ' The exception is not rethrown. It is logged locally, recorded as a breadcrumb and
            ' sent to Bugsnag, and the form keeps any partly loaded state.
            logg("Error load_consumption_tool_combination(), " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_consumption_tool_combination", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Full reset: clears the machine-part state, the three search keys, the machine-part block and
    ''' the combination detail block. The last two match the lists in
    ''' empty_consumption_tool_combination_machine_part and empty_consumption_tool_combination, so a
    ''' field added to either block has to be added here too. The grid and intRecord_no are not
    ''' touched.
    ''' </summary>
    Private Sub empty_consumption_tool_combination_all()
        ' Resetting the flag here is needed because load_consumption_tool_combination only ever
        ' sets it to True.
        bolConsumption_tool_machine_part = False
        intConsumption_tool_machine_part_record_no = -1

        ' SelectedIndex -1 clears the visible selection but keeps the combo's items.
        cmbConsumption_tool_combination_machine_id.SelectedIndex = -1
        txtConsumption_tool_combination_part_no.Text = ""
        txtConsumption_tool_combination_op_number.Text = ""

        txtConsumption_tool_combination_machine_part_dimension1.Text = ""
        txtConsumption_tool_combination_machine_part_dimension2.Text = ""
        txtConsumption_tool_combination_machine_part_dimension3.Text = ""
        txtConsumption_tool_combination_machine_part_dimension4.Text = ""

        txtConsumption_tool_combination_machine_part_ejectors1.Text = ""
        txtConsumption_tool_combination_machine_part_ejectors2.Text = ""
        txtConsumption_tool_combination_machine_part_ejectors3.Text = ""
        txtConsumption_tool_combination_machine_part_ejectors4.Text = ""

        ' The setup combos keep their three entries. The next load clears and rebuilds them, then
        ' selects index 0.
        cmbConsumption_tool_combination_machine_part_setup1.SelectedIndex = -1
        cmbConsumption_tool_combination_machine_part_setup2.SelectedIndex = -1
        cmbConsumption_tool_combination_machine_part_setup3.SelectedIndex = -1
        cmbConsumption_tool_combination_machine_part_setup4.SelectedIndex = -1

        txtConsumption_tool_combination_machine_part_magasin_part_length.Text = ""
        txtConsumption_tool_combination_machine_part_magasin_facing_length.Text = ""


        ' Same clearing as in empty_consumption_tool_combination, starting with the position combo
        ' and the single-value fields.
        cmbConsumption_tool_combination_position.SelectedIndex = -1
        txtConsumption_tool_combination_tool_1.Text = ""
        txtConsumption_tool_combination_base_holder.Text = ""
        txtConsumption_tool_combination_steel_holder.Text = ""
        txtConsumption_tool_combination_intervall.Text = ""
        txtConsumption_tool_combination_note.Text = ""

        txtConsumption_tool_combination_comp_no1.Text = ""
        txtConsumption_tool_combination_comp_no2.Text = ""
        txtConsumption_tool_combination_comp_no3.Text = ""
        txtConsumption_tool_combination_comp_no4.Text = ""
        txtConsumption_tool_combination_comp_no5.Text = ""

        txtConsumption_tool_combination_comp_note1.Text = ""
        txtConsumption_tool_combination_comp_note2.Text = ""
        txtConsumption_tool_combination_comp_note3.Text = ""
        txtConsumption_tool_combination_comp_note4.Text = ""
        txtConsumption_tool_combination_comp_note5.Text = ""

        ' The l1, l2 and l3 fields are cleared here, but the loader never fills them. They do not
        ' appear among the grid headers set above.
        txtConsumption_tool_combination_l1_1.Text = ""
        txtConsumption_tool_combination_L1_2.Text = ""
        txtConsumption_tool_combination_l1_3.Text = ""
        txtConsumption_tool_combination_l1_4.Text = ""
        txtConsumption_tool_combination_l1_5.Text = ""

        txtConsumption_tool_combination_l2_1.Text = ""
        txtConsumption_tool_combination_l2_2.Text = ""
        txtConsumption_tool_combination_l2_3.Text = ""
        txtConsumption_tool_combination_l2_4.Text = ""
        txtConsumption_tool_combination_l2_5.Text = ""

        txtConsumption_tool_combination_l3_1.Text = ""
        txtConsumption_tool_combination_l3_2.Text = ""
        txtConsumption_tool_combination_l3_3.Text = ""
        txtConsumption_tool_combination_l3_4.Text = ""
        txtConsumption_tool_combination_l3_5.Text = ""

        txtConsumption_tool_combination_type1.Text = ""
        txtConsumption_tool_combination_type2.Text = ""
        txtConsumption_tool_combination_type3.Text = ""
        txtConsumption_tool_combination_type4.Text = ""
        txtConsumption_tool_combination_type5.Text = ""

        txtConsumption_tool_combination_cut_position1.Text = ""
        txtConsumption_tool_combination_cut_position2.Text = ""
        txtConsumption_tool_combination_cut_position3.Text = ""
        txtConsumption_tool_combination_cut_position4.Text = ""
        txtConsumption_tool_combination_cut_position5.Text = ""

        txtConsumption_tool_combination_radie1.Text = ""
        txtConsumption_tool_combination_radie2.Text = ""
        txtConsumption_tool_combination_radie3.Text = ""
        txtConsumption_tool_combination_radie4.Text = ""
        txtConsumption_tool_combination_radie5.Text = ""

    End Sub

    ''' <summary>
    ''' Clears only the machine-part controls. bolConsumption_tool_machine_part and
    ''' intConsumption_tool_machine_part_record_no keep their values, so the record loaded last is
    ''' still identified after this call.
    ''' </summary>
    Private Sub empty_consumption_tool_combination_machine_part()
        txtConsumption_tool_combination_machine_part_dimension1.Text = ""
        txtConsumption_tool_combination_machine_part_dimension2.Text = ""
        txtConsumption_tool_combination_machine_part_dimension3.Text = ""
        txtConsumption_tool_combination_machine_part_dimension4.Text = ""

        txtConsumption_tool_combination_machine_part_ejectors1.Text = ""
        txtConsumption_tool_combination_machine_part_ejectors2.Text = ""
        txtConsumption_tool_combination_machine_part_ejectors3.Text = ""
        txtConsumption_tool_combination_machine_part_ejectors4.Text = ""

        ' The setup combos keep their items and show no selection, unlike after a load, where
        ' index 0 is selected.
        cmbConsumption_tool_combination_machine_part_setup1.SelectedIndex = -1
        cmbConsumption_tool_combination_machine_part_setup2.SelectedIndex = -1
        cmbConsumption_tool_combination_machine_part_setup3.SelectedIndex = -1
        cmbConsumption_tool_combination_machine_part_setup4.SelectedIndex = -1

        txtConsumption_tool_combination_machine_part_magasin_part_length.Text = ""
        txtConsumption_tool_combination_machine_part_magasin_facing_length.Text = ""
    End Sub

    ''' <summary>
    ''' Clears only the detail fields for one combination entry: position, tool, holders, interval,
    ''' note and the five-slot groups. It leaves the search keys, the machine-part block, the grid
    ''' and intRecord_no unchanged.
    ''' </summary>
    Private Sub empty_consumption_tool_combination()
        cmbConsumption_tool_combination_position.SelectedIndex = -1
        txtConsumption_tool_combination_tool_1.Text = ""
        txtConsumption_tool_combination_base_holder.Text = ""
        txtConsumption_tool_combination_steel_holder.Text = ""
        txtConsumption_tool_combination_intervall.Text = ""
        txtConsumption_tool_combination_note.Text = ""

        txtConsumption_tool_combination_comp_no1.Text = ""
        txtConsumption_tool_combination_comp_no2.Text = ""
        txtConsumption_tool_combination_comp_no3.Text = ""
        txtConsumption_tool_combination_comp_no4.Text = ""
        txtConsumption_tool_combination_comp_no5.Text = ""

        txtConsumption_tool_combination_comp_note1.Text = ""
        txtConsumption_tool_combination_comp_note2.Text = ""
        txtConsumption_tool_combination_comp_note3.Text = ""
        txtConsumption_tool_combination_comp_note4.Text = ""
        txtConsumption_tool_combination_comp_note5.Text = ""

        ' The L1_2 control is written with a capital L, which refers to the same control, since
        ' Visual Basic names are case-insensitive.
        txtConsumption_tool_combination_l1_1.Text = ""
        txtConsumption_tool_combination_L1_2.Text = ""
        txtConsumption_tool_combination_l1_3.Text = ""
        txtConsumption_tool_combination_l1_4.Text = ""
        txtConsumption_tool_combination_l1_5.Text = ""

        txtConsumption_tool_combination_l2_1.Text = ""
        txtConsumption_tool_combination_l2_2.Text = ""
        txtConsumption_tool_combination_l2_3.Text = ""
        txtConsumption_tool_combination_l2_4.Text = ""
        txtConsumption_tool_combination_l2_5.Text = ""

        txtConsumption_tool_combination_l3_1.Text = ""
        txtConsumption_tool_combination_l3_2.Text = ""
        txtConsumption_tool_combination_l3_3.Text = ""
        txtConsumption_tool_combination_l3_4.Text = ""
        txtConsumption_tool_combination_l3_5.Text = ""

        txtConsumption_tool_combination_type1.Text = ""
        txtConsumption_tool_combination_type2.Text = ""
        txtConsumption_tool_combination_type3.Text = ""
        txtConsumption_tool_combination_type4.Text = ""
        txtConsumption_tool_combination_type5.Text = ""

        txtConsumption_tool_combination_cut_position1.Text = ""
        txtConsumption_tool_combination_cut_position2.Text = ""
        txtConsumption_tool_combination_cut_position3.Text = ""
        txtConsumption_tool_combination_cut_position4.Text = ""
        txtConsumption_tool_combination_cut_position5.Text = ""

        ' The radie fields are the last group cleared, matching the last header group in the
        ' loader.
        txtConsumption_tool_combination_radie1.Text = ""
        txtConsumption_tool_combination_radie2.Text = ""
        txtConsumption_tool_combination_radie3.Text = ""
        txtConsumption_tool_combination_radie4.Text = ""
        txtConsumption_tool_combination_radie5.Text = ""
    End Sub

End Class
