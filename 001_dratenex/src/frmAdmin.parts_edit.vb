' Loads one part from the gvParts grid into the part editing controls of frmAdmin when
' btnParts_edit is clicked. The handler takes the first selected grid row as a DataRow, calls
' empty_parts to reset the form, then copies the row column by column into text boxes, comboboxes
' and numeric editors, each with its own default for DBNull. Along the way it stores the row's
' record_no in intRecord_no, which is not declared in the handler and so stays set after it
' returns. All reads run in a fixed order under one outer Try, and only the unit, info 11 to 100
' and scrap reads have local Try blocks that absorb their own errors. Any other failure is logged,
' shown with texts from tlFensavo.Tl, left as a breadcrumb and sent to bugsnagClient.
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Win
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPdfViewer.Bars


Imports System.Net.Mail
Imports System.Xml.XPath

Imports dratenex.WebReference
Imports Newtonsoft.Json
Imports dratenex.WebReferenceOrg
Imports System.Web.Services.Protocols
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraCharts
Imports NCalc
Imports DevExpress.XtraScheduler.Xml
Imports Bugsnag
Imports DevExpress.XtraGrid.Export

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the part edit fields from the first selected row of gvParts. Text fields get an empty
    ''' string for DBNull, while some numeric and choice fields get fixed defaults. Any uncaught
    ''' error stops the fill partway, and the fields set before it keep their values.
    ''' </summary>
    Private Sub btnParts_edit_Click(sender As Object, e As EventArgs) Handles btnParts_edit.Click
        ' The early Exit Sub for a missing row also happens inside this Try, but it is not an
        ' exception, so that path writes no log entry and sends no report.
        Try


            ' With several rows selected, only the first selected row is loaded and the rest are
            ' ignored.
            Dim selectedRows = gvParts.GetSelectedRows()
            ' Starting from Nothing lets an empty selection fall through to the IsNothing check
            ' below instead of needing a separate branch.
            Dim row As DataRow = Nothing
            ' GetSelectedRows gives an empty array when nothing is selected. Without this length
            ' check, selectedRows(0) would throw and the user would get the error message and a
            ' Bugsnag report instead of the plain notice below.
            If selectedRows.Length > 0 Then
                row = gvParts.GetDataRow(selectedRows(0))
            End If

            ' row is also Nothing when the selected handle has no data row behind it. In both
            ' cases the user gets a message and no field is touched.
            If IsNothing(row) Then
                ' Tl(441) is the message text and Tl(473) the title. The same title text is reused
                ' by the error message in the outer Catch.
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(473))
                ' Leaving here before empty_parts means the form keeps whatever part was shown
                ' before, and intRecord_no also keeps its previous value.
                Exit Sub
            End If

            ' Runs before any field is assigned, so the row's values below always win over
            ' whatever this call sets.
            empty_parts()


            ' Pack quantity falls back to "1", not an empty string like the other text fields.
            If Not IsDBNull(row("work_order_pack_qty")) Then
                ' The cell value is converted to String implicitly on assignment.
                txtQuantity_per_package.Text = row("work_order_pack_qty")
            Else
                ' Only DBNull gets the "1". A stored 0 or an empty string in the column is shown
                ' as it is.
                txtQuantity_per_package.Text = "1"
            End If

            If Not IsDBNull(row("part_no")) Then
                txtParts_part_no.Text = row("part_no")
            Else
                ' The empty string is set explicitly even though empty_parts already ran, so a
                ' DBNull cell gives a blank field whatever empty_parts leaves in it.
                txtParts_part_no.Text = ""
            End If

            If Not IsDBNull(row("part_description")) Then
                txtParts_part_description.Text = row("part_description")
            Else
                txtParts_part_description.Text = ""
            End If


            ' op_no is copied as text with no conversion through DoubleToString, unlike the
            ' planned time fields below.
            If Not IsDBNull(row("op_no")) Then
                txtParts_op_no.Text = row("op_no")
            Else
                txtParts_op_no.Text = ""
            End If

            If Not IsDBNull(row("op_name")) Then
                txtParts_op_name.Text = row("op_name")
            Else
                txtParts_op_name.Text = ""
            End If


            ' Numeric columns go through DoubleToString. DBNull leaves the field empty rather than
            ' showing 0.
            If Not IsDBNull(row("planned_setup_time")) Then
                ' The cell is passed to DoubleToString as an Object, so any conversion or
                ' formatting of the number happens inside that function, not here.
                txtParts_planned_setup_time.Text = DoubleToString(row("planned_setup_time"))
            Else
                txtParts_planned_setup_time.Text = ""
            End If

            If Not IsDBNull(row("planned_speed")) Then
                txtParts_planned_speed.Text = DoubleToString(row("planned_speed"))
            Else
                txtParts_planned_speed.Text = ""
            End If

            If Not IsDBNull(row("planned_unit_time")) Then
                txtParts_planned_unit_time.Text = DoubleToString(row("planned_unit_time"))
            Else
                txtParts_planned_unit_time.Text = ""
            End If

            If Not IsDBNull(row("quantity_per_cycle")) Then
                txtParts_quantity_per_cycle.Text = DoubleToString(row("quantity_per_cycle"))
            Else
                txtParts_quantity_per_cycle.Text = ""
            End If

            ' A stored 0 still goes through DoubleToString and is shown. Only DBNull produces the
            ' blank field.
            If Not IsDBNull(row("capacity_factor")) Then
                txtParts_capacity_factor.Text = DoubleToString(row("capacity_factor"))
            Else
                txtParts_capacity_factor.Text = ""
            End If

            ' value1 is reused for the department below.
            Dim value1 As String
            ' The cell is converted implicitly to String when assigned to value1, so a numeric
            ' machine id is compared and looked up as text.
            If Not IsDBNull(row("machine_id")) Then
                value1 = row("machine_id")
                ' The stored marker "All" is looked up by the translated text Tl(570), not by the
                ' stored word. The combobox must hold that translated entry for the match to
                ' succeed.
                If value1 = "All" Then
                    ' Only a value equal to All is swapped. Any other id is passed to
                    ' choose_value_in_combobox unchanged.
                    value1 = tlFensavo.Tl(570)
                End If
                ' If machine_id is DBNull, the selection is cleared with index -1 instead.
                choose_value_in_combobox(cmbParts_machine_id, value1)
            Else
                cmbParts_machine_id.SelectedIndex = -1
            End If

            If Not IsDBNull(row("setup_info")) Then
                txtParts_setup_info.Text = row("setup_info")
            Else
                txtParts_setup_info.Text = ""
            End If

            If Not IsDBNull(row("department_id")) Then
                ' value1 is overwritten here, so the machine value from above has no effect on the
                ' department lookup.
                value1 = row("department_id")

                ' Same "All" handling as the machine, using the same translated text.
                If value1 = "All" Then
                    value1 = tlFensavo.Tl(570)
                End If
                ' The department uses cbxParts_department_value, a different control from the
                ' machine combobox, but the lookup goes through the same choose_value_in_combobox
                ' helper.
                choose_value_in_combobox(cbxParts_department_value, value1)
            Else
                cbxParts_department_value.SelectedIndex = -1
            End If



            ' Info fields 1 to 10 have no local Try. A missing column here aborts the whole fill
            ' through the outer handler, unlike fields 11 to 100.
            If Not IsDBNull(row("part_info1")) Then
                txtDefine_parts_partinfo_1.Text = row("part_info1")
            Else
                txtDefine_parts_partinfo_1.Text = ""
            End If

            If Not IsDBNull(row("part_info2")) Then
                txtDefine_parts_partinfo_2.Text = row("part_info2")
            Else
                txtDefine_parts_partinfo_2.Text = ""
            End If

            If Not IsDBNull(row("part_info3")) Then
                txtDefine_parts_partinfo_3.Text = row("part_info3")
            Else
                txtDefine_parts_partinfo_3.Text = ""
            End If

            If Not IsDBNull(row("part_info4")) Then
                txtDefine_parts_partinfo_4.Text = row("part_info4")
            Else
                txtDefine_parts_partinfo_4.Text = ""
            End If

            If Not IsDBNull(row("part_info5")) Then
                txtDefine_parts_partinfo_5.Text = row("part_info5")
            Else
                txtDefine_parts_partinfo_5.Text = ""
            End If

            If Not IsDBNull(row("part_info6")) Then
                txtDefine_parts_partinfo_6.Text = row("part_info6")
            Else
                txtDefine_parts_partinfo_6.Text = ""
            End If

            If Not IsDBNull(row("part_info7")) Then
                txtDefine_parts_partinfo_7.Text = row("part_info7")
            Else
                txtDefine_parts_partinfo_7.Text = ""
            End If

            If Not IsDBNull(row("part_info8")) Then
                txtDefine_parts_partinfo_8.Text = row("part_info8")
            Else
                txtDefine_parts_partinfo_8.Text = ""
            End If

            If Not IsDBNull(row("part_info9")) Then
                txtDefine_parts_partinfo_9.Text = row("part_info9")
            Else
                txtDefine_parts_partinfo_9.Text = ""
            End If

            ' part_info10 is the last info field read without a local Try. From here on, a failing
            ' read in the info fields no longer aborts the rest of the handler.
            If Not IsDBNull(row("part_info10")) Then
                txtDefine_parts_partinfo_10.Text = row("part_info10")
            Else
                txtDefine_parts_partinfo_10.Text = ""
            End If

            ' DBNull selects the first part type when the list has items, and no selection when it
            ' is empty.
            If Not IsDBNull(row("part_type_id")) Then
                ' The cell Object is assigned with no String conversion, so the selection depends
                ' on the value being equal to an item in the list. For example, an Integer 5 does
                ' not equal a String item "5".
                cmbPart_type.SelectedItem = row("part_type_id")
            ElseIf cmbPart_type.Items.Count > 0 Then
                ' The index is set again after empty_parts, so DBNull always means the first part
                ' type whatever empty_parts selected.
                cmbPart_type.SelectedIndex = 0
            Else
                cmbPart_type.SelectedIndex = -1
            End If


            ' Man factors default to 0 for DBNull, while the unit recalc factors below default to
            ' 1.
            If Not IsDBNull(row("man_factor_run")) Then
                ' The cell Object is converted implicitly to the type of Value. A cell that cannot
                ' be converted throws, ends the fill in the outer handler, and leaves every later
                ' field in its empty_parts state.
                seParts_man_factor_run.Value = row("man_factor_run")
            Else
                seParts_man_factor_run.Value = 0
            End If

            If Not IsDBNull(row("man_factor_setup")) Then
                ' Setup and run factors are read separately, so a DBNull in one gives 0 there
                ' while the other still shows its stored value.
                seParts_man_factor_setup.Value = row("man_factor_setup")
            Else
                seParts_man_factor_setup.Value = 0
            End If


            ' yearly_quantity goes straight to text without DoubleToString, so it shows in
            ' whatever form the implicit String conversion gives.
            If Not IsDBNull(row("yearly_quantity")) Then
                txtYearly_quantity.Text = row("yearly_quantity")
            Else
                txtYearly_quantity.Text = ""
            End If


            ' This is read without a DBNull check. A null record_no fails the conversion and jumps
            ' to the outer handler. Fields above are then already filled, and the tool, units,
            ' factors and info 11 to 100 are left as empty_parts() set them.
            intRecord_no = row("record_no")


            If Not IsDBNull(row("tool_id")) Then
                ' A tool_id that is not in the list is still shown as typed text, so the stored
                ' value is not lost from view.
                If cmbParts_tool_id.Properties.Items.Contains(row("tool_id")) Then
                    ' Setting SelectedItem for a known id keeps the list position in step with the
                    ' stored value. The Text branch below covers ids missing from the list.
                    cmbParts_tool_id.SelectedItem = row("tool_id")
                Else
                    cmbParts_tool_id.Text = row("tool_id")
                End If


            Else
                ' DBNull selects the first tool entry rather than clearing the choice.
                cmbParts_tool_id.SelectedIndex = 0
            End If

            ' The recalc factors default to 1, not to 0.
            If Not IsDBNull(row("alternative_unit_recalc_factor")) Then
                ' As with the man factors, the cell is converted implicitly to the type of Value,
                ' and a failed conversion aborts the fill. At this point record_no has already
                ' been stored.
                seParts_alternative_unit_recalc_factor.Value = row("alternative_unit_recalc_factor")
            Else
                seParts_alternative_unit_recalc_factor.Value = 1
            End If


            If Not IsDBNull(row("alternative_unit2_recalc_factor")) Then
                ' The second alternative unit factor follows the same rule, so a part with no
                ' second unit still shows the factor 1.
                seParts_alternative_unit2_recalc_factor.Value = row("alternative_unit2_recalc_factor")
            Else
                seParts_alternative_unit2_recalc_factor.Value = 1
            End If

            ' IIf evaluates both of its arguments, so row("default_unit") is read even when it is
            ' DBNull. The local Catch therefore also covers a missing column and falls back to ""
            ' instead of aborting the rest.
            Try
                ' DBNull selects the item "" only if the list holds such an item. Otherwise the
                ' effect is whatever SelectedItem does with a value that is not in the list.
                cmbPart_default_unit.SelectedItem = IIf(IsDBNull(row("default_unit")), "", row("default_unit"))

            Catch ex As Exception
                ' The Catch assigns the same "" as the DBNull case, so a missing column and a null
                ' cell end in the same state.
                cmbPart_default_unit.SelectedItem = ""

            End Try

            ' Same local fallback as the default unit, so a failure here does not affect the other
            ' unit fields.
            Try
                cmbPart_alternative_unit1.SelectedItem = IIf(IsDBNull(row("alternative_unit")), "", row("alternative_unit"))

            Catch ex As Exception
                ' A failure here is swallowed the same way as for the default unit, with no log
                ' entry and no report.
                cmbPart_alternative_unit1.SelectedItem = ""
            End Try


            ' alternative_unit2 has its own Try, so it still loads when the default unit or the
            ' first alternative unit failed above.
            Try
                cmbParts_alternative_unit2.SelectedItem = IIf(IsDBNull(row("alternative_unit2")), "", row("alternative_unit2"))
            Catch ex As Exception
                cmbParts_alternative_unit2.SelectedItem = ""
            End Try


            ' Info fields 11 to 100 are filled in blocks of ten, each with its own Try. One bad
            ' column blanks its whole block, including fields already set in it. For example, a
            ' missing part_info25 column empties 21 to 30, while 11 to 20 and 31 to 100 still
            ' load.
            Try
                ' IIf returns Object, and the assignment converts it to String implicitly.
                txtDefine_parts_partinfo_11.Text = IIf(IsDBNull(row("part_info11")), "", row("part_info11"))
                txtDefine_parts_partinfo_12.Text = IIf(IsDBNull(row("part_info12")), "", row("part_info12"))
                txtDefine_parts_partinfo_13.Text = IIf(IsDBNull(row("part_info13")), "", row("part_info13"))
                txtDefine_parts_partinfo_14.Text = IIf(IsDBNull(row("part_info14")), "", row("part_info14"))
                txtDefine_parts_partinfo_15.Text = IIf(IsDBNull(row("part_info15")), "", row("part_info15"))
                txtDefine_parts_partinfo_16.Text = IIf(IsDBNull(row("part_info16")), "", row("part_info16"))
                txtDefine_parts_partinfo_17.Text = IIf(IsDBNull(row("part_info17")), "", row("part_info17"))
                txtDefine_parts_partinfo_18.Text = IIf(IsDBNull(row("part_info18")), "", row("part_info18"))
                txtDefine_parts_partinfo_19.Text = IIf(IsDBNull(row("part_info19")), "", row("part_info19"))
                txtDefine_parts_partinfo_20.Text = IIf(IsDBNull(row("part_info20")), "", row("part_info20"))
            Catch ex As Exception
                ' This Catch does not log or report, so a blanked block leaves no trace in logg or
                ' Bugsnag, and the handler carries on with the next block.
                txtDefine_parts_partinfo_11.Text = ""
                txtDefine_parts_partinfo_12.Text = ""
                txtDefine_parts_partinfo_13.Text = ""
                txtDefine_parts_partinfo_14.Text = ""
                txtDefine_parts_partinfo_15.Text = ""
                txtDefine_parts_partinfo_16.Text = ""
                txtDefine_parts_partinfo_17.Text = ""
                txtDefine_parts_partinfo_18.Text = ""
                txtDefine_parts_partinfo_19.Text = ""
                txtDefine_parts_partinfo_20.Text = ""
            End Try

            ' Each block starts fresh whatever happened to the one before it. Besides a missing
            ' column, a value that the implicit String conversion rejects also sends the block to
            ' its Catch.
            Try
                txtDefine_parts_partinfo_21.Text = IIf(IsDBNull(row("part_info21")), "", row("part_info21"))
                txtDefine_parts_partinfo_22.Text = IIf(IsDBNull(row("part_info22")), "", row("part_info22"))
                txtDefine_parts_partinfo_23.Text = IIf(IsDBNull(row("part_info23")), "", row("part_info23"))
                txtDefine_parts_partinfo_24.Text = IIf(IsDBNull(row("part_info24")), "", row("part_info24"))
                txtDefine_parts_partinfo_25.Text = IIf(IsDBNull(row("part_info25")), "", row("part_info25"))
                txtDefine_parts_partinfo_26.Text = IIf(IsDBNull(row("part_info26")), "", row("part_info26"))
                txtDefine_parts_partinfo_27.Text = IIf(IsDBNull(row("part_info27")), "", row("part_info27"))
                txtDefine_parts_partinfo_28.Text = IIf(IsDBNull(row("part_info28")), "", row("part_info28"))
                txtDefine_parts_partinfo_29.Text = IIf(IsDBNull(row("part_info29")), "", row("part_info29"))
                txtDefine_parts_partinfo_30.Text = IIf(IsDBNull(row("part_info30")), "", row("part_info30"))
            Catch ex As Exception
                txtDefine_parts_partinfo_21.Text = ""
                txtDefine_parts_partinfo_22.Text = ""
                txtDefine_parts_partinfo_23.Text = ""
                txtDefine_parts_partinfo_24.Text = ""
                txtDefine_parts_partinfo_25.Text = ""
                txtDefine_parts_partinfo_26.Text = ""
                txtDefine_parts_partinfo_27.Text = ""
                txtDefine_parts_partinfo_28.Text = ""
                txtDefine_parts_partinfo_29.Text = ""
                txtDefine_parts_partinfo_30.Text = ""

            End Try

            ' Columns part_info31 to part_info40 are read in order. A failure on any of them skips
            ' the remaining reads of this block and goes straight to the clearing below.
            Try
                txtDefine_parts_partinfo_31.Text = IIf(IsDBNull(row("part_info31")), "", row("part_info31"))
                txtDefine_parts_partinfo_32.Text = IIf(IsDBNull(row("part_info32")), "", row("part_info32"))
                txtDefine_parts_partinfo_33.Text = IIf(IsDBNull(row("part_info33")), "", row("part_info33"))
                txtDefine_parts_partinfo_34.Text = IIf(IsDBNull(row("part_info34")), "", row("part_info34"))
                txtDefine_parts_partinfo_35.Text = IIf(IsDBNull(row("part_info35")), "", row("part_info35"))
                txtDefine_parts_partinfo_36.Text = IIf(IsDBNull(row("part_info36")), "", row("part_info36"))
                txtDefine_parts_partinfo_37.Text = IIf(IsDBNull(row("part_info37")), "", row("part_info37"))
                txtDefine_parts_partinfo_38.Text = IIf(IsDBNull(row("part_info38")), "", row("part_info38"))
                txtDefine_parts_partinfo_39.Text = IIf(IsDBNull(row("part_info39")), "", row("part_info39"))
                txtDefine_parts_partinfo_40.Text = IIf(IsDBNull(row("part_info40")), "", row("part_info40"))
            Catch ex As Exception
                txtDefine_parts_partinfo_31.Text = ""
                txtDefine_parts_partinfo_32.Text = ""
                txtDefine_parts_partinfo_33.Text = ""
                txtDefine_parts_partinfo_34.Text = ""
                txtDefine_parts_partinfo_35.Text = ""
                txtDefine_parts_partinfo_36.Text = ""
                txtDefine_parts_partinfo_37.Text = ""
                txtDefine_parts_partinfo_38.Text = ""
                txtDefine_parts_partinfo_39.Text = ""
                txtDefine_parts_partinfo_40.Text = ""
            End Try

            Try
                txtDefine_parts_partinfo_41.Text = IIf(IsDBNull(row("part_info41")), "", row("part_info41"))
                txtDefine_parts_partinfo_42.Text = IIf(IsDBNull(row("part_info42")), "", row("part_info42"))
                txtDefine_parts_partinfo_43.Text = IIf(IsDBNull(row("part_info43")), "", row("part_info43"))
                txtDefine_parts_partinfo_44.Text = IIf(IsDBNull(row("part_info44")), "", row("part_info44"))
                txtDefine_parts_partinfo_45.Text = IIf(IsDBNull(row("part_info45")), "", row("part_info45"))
                txtDefine_parts_partinfo_46.Text = IIf(IsDBNull(row("part_info46")), "", row("part_info46"))
                txtDefine_parts_partinfo_47.Text = IIf(IsDBNull(row("part_info47")), "", row("part_info47"))
                txtDefine_parts_partinfo_48.Text = IIf(IsDBNull(row("part_info48")), "", row("part_info48"))
                txtDefine_parts_partinfo_49.Text = IIf(IsDBNull(row("part_info49")), "", row("part_info49"))
                txtDefine_parts_partinfo_50.Text = IIf(IsDBNull(row("part_info50")), "", row("part_info50"))
            Catch ex As Exception
                txtDefine_parts_partinfo_41.Text = ""
                txtDefine_parts_partinfo_42.Text = ""
                txtDefine_parts_partinfo_43.Text = ""
                txtDefine_parts_partinfo_44.Text = ""
                txtDefine_parts_partinfo_45.Text = ""
                txtDefine_parts_partinfo_46.Text = ""
                txtDefine_parts_partinfo_47.Text = ""
                txtDefine_parts_partinfo_48.Text = ""
                txtDefine_parts_partinfo_49.Text = ""
                txtDefine_parts_partinfo_50.Text = ""
            End Try

            ' The fields are filled in the same order as they are cleared. When the Catch runs, it
            ' overwrites the fields that were already set as well as the ones not yet read.
            Try
                txtDefine_parts_partinfo_51.Text = IIf(IsDBNull(row("part_info51")), "", row("part_info51"))
                txtDefine_parts_partinfo_52.Text = IIf(IsDBNull(row("part_info52")), "", row("part_info52"))
                txtDefine_parts_partinfo_53.Text = IIf(IsDBNull(row("part_info53")), "", row("part_info53"))
                txtDefine_parts_partinfo_54.Text = IIf(IsDBNull(row("part_info54")), "", row("part_info54"))
                txtDefine_parts_partinfo_55.Text = IIf(IsDBNull(row("part_info55")), "", row("part_info55"))
                txtDefine_parts_partinfo_56.Text = IIf(IsDBNull(row("part_info56")), "", row("part_info56"))
                txtDefine_parts_partinfo_57.Text = IIf(IsDBNull(row("part_info57")), "", row("part_info57"))
                txtDefine_parts_partinfo_58.Text = IIf(IsDBNull(row("part_info58")), "", row("part_info58"))
                txtDefine_parts_partinfo_59.Text = IIf(IsDBNull(row("part_info59")), "", row("part_info59"))
                txtDefine_parts_partinfo_60.Text = IIf(IsDBNull(row("part_info60")), "", row("part_info60"))
            Catch ex As Exception
                txtDefine_parts_partinfo_51.Text = ""
                txtDefine_parts_partinfo_52.Text = ""
                txtDefine_parts_partinfo_53.Text = ""
                txtDefine_parts_partinfo_54.Text = ""
                txtDefine_parts_partinfo_55.Text = ""
                txtDefine_parts_partinfo_56.Text = ""
                txtDefine_parts_partinfo_57.Text = ""
                txtDefine_parts_partinfo_58.Text = ""
                txtDefine_parts_partinfo_59.Text = ""
                txtDefine_parts_partinfo_60.Text = ""
            End Try

            Try
                txtDefine_parts_partinfo_61.Text = IIf(IsDBNull(row("part_info61")), "", row("part_info61"))
                txtDefine_parts_partinfo_62.Text = IIf(IsDBNull(row("part_info62")), "", row("part_info62"))
                txtDefine_parts_partinfo_63.Text = IIf(IsDBNull(row("part_info63")), "", row("part_info63"))
                txtDefine_parts_partinfo_64.Text = IIf(IsDBNull(row("part_info64")), "", row("part_info64"))
                txtDefine_parts_partinfo_65.Text = IIf(IsDBNull(row("part_info65")), "", row("part_info65"))
                txtDefine_parts_partinfo_66.Text = IIf(IsDBNull(row("part_info66")), "", row("part_info66"))
                txtDefine_parts_partinfo_67.Text = IIf(IsDBNull(row("part_info67")), "", row("part_info67"))
                txtDefine_parts_partinfo_68.Text = IIf(IsDBNull(row("part_info68")), "", row("part_info68"))
                txtDefine_parts_partinfo_69.Text = IIf(IsDBNull(row("part_info69")), "", row("part_info69"))
                txtDefine_parts_partinfo_70.Text = IIf(IsDBNull(row("part_info70")), "", row("part_info70"))
            Catch ex As Exception
                txtDefine_parts_partinfo_61.Text = ""
                txtDefine_parts_partinfo_62.Text = ""
                txtDefine_parts_partinfo_63.Text = ""
                txtDefine_parts_partinfo_64.Text = ""
                txtDefine_parts_partinfo_65.Text = ""
                txtDefine_parts_partinfo_66.Text = ""
                txtDefine_parts_partinfo_67.Text = ""
                txtDefine_parts_partinfo_68.Text = ""
                txtDefine_parts_partinfo_69.Text = ""
                txtDefine_parts_partinfo_70.Text = ""
            End Try

            ' A gap in the column numbering above 10 blanks only the block of ten that contains
            ' it. A gap from 1 to 10 ends the whole fill.
            Try
                txtDefine_parts_partinfo_71.Text = IIf(IsDBNull(row("part_info71")), "", row("part_info71"))
                txtDefine_parts_partinfo_72.Text = IIf(IsDBNull(row("part_info72")), "", row("part_info72"))
                txtDefine_parts_partinfo_73.Text = IIf(IsDBNull(row("part_info73")), "", row("part_info73"))
                txtDefine_parts_partinfo_74.Text = IIf(IsDBNull(row("part_info74")), "", row("part_info74"))
                txtDefine_parts_partinfo_75.Text = IIf(IsDBNull(row("part_info75")), "", row("part_info75"))
                txtDefine_parts_partinfo_76.Text = IIf(IsDBNull(row("part_info76")), "", row("part_info76"))
                txtDefine_parts_partinfo_77.Text = IIf(IsDBNull(row("part_info77")), "", row("part_info77"))
                txtDefine_parts_partinfo_78.Text = IIf(IsDBNull(row("part_info78")), "", row("part_info78"))
                txtDefine_parts_partinfo_79.Text = IIf(IsDBNull(row("part_info79")), "", row("part_info79"))
                txtDefine_parts_partinfo_80.Text = IIf(IsDBNull(row("part_info80")), "", row("part_info80"))
            Catch ex As Exception
                txtDefine_parts_partinfo_71.Text = ""
                txtDefine_parts_partinfo_72.Text = ""
                txtDefine_parts_partinfo_73.Text = ""
                txtDefine_parts_partinfo_74.Text = ""
                txtDefine_parts_partinfo_75.Text = ""
                txtDefine_parts_partinfo_76.Text = ""
                txtDefine_parts_partinfo_77.Text = ""
                txtDefine_parts_partinfo_78.Text = ""
                txtDefine_parts_partinfo_79.Text = ""
                txtDefine_parts_partinfo_80.Text = ""
            End Try

            Try
                txtDefine_parts_partinfo_81.Text = IIf(IsDBNull(row("part_info81")), "", row("part_info81"))
                txtDefine_parts_partinfo_82.Text = IIf(IsDBNull(row("part_info82")), "", row("part_info82"))
                txtDefine_parts_partinfo_83.Text = IIf(IsDBNull(row("part_info83")), "", row("part_info83"))
                txtDefine_parts_partinfo_84.Text = IIf(IsDBNull(row("part_info84")), "", row("part_info84"))
                txtDefine_parts_partinfo_85.Text = IIf(IsDBNull(row("part_info85")), "", row("part_info85"))
                txtDefine_parts_partinfo_86.Text = IIf(IsDBNull(row("part_info86")), "", row("part_info86"))
                txtDefine_parts_partinfo_87.Text = IIf(IsDBNull(row("part_info87")), "", row("part_info87"))
                txtDefine_parts_partinfo_88.Text = IIf(IsDBNull(row("part_info88")), "", row("part_info88"))
                txtDefine_parts_partinfo_89.Text = IIf(IsDBNull(row("part_info89")), "", row("part_info89"))
                txtDefine_parts_partinfo_90.Text = IIf(IsDBNull(row("part_info90")), "", row("part_info90"))
            Catch ex As Exception
                txtDefine_parts_partinfo_81.Text = ""
                txtDefine_parts_partinfo_82.Text = ""
                txtDefine_parts_partinfo_83.Text = ""
                txtDefine_parts_partinfo_84.Text = ""
                txtDefine_parts_partinfo_85.Text = ""
                txtDefine_parts_partinfo_86.Text = ""
                txtDefine_parts_partinfo_87.Text = ""
                txtDefine_parts_partinfo_88.Text = ""
                txtDefine_parts_partinfo_89.Text = ""
                txtDefine_parts_partinfo_90.Text = ""
            End Try

            Try
                txtDefine_parts_partinfo_91.Text = IIf(IsDBNull(row("part_info91")), "", row("part_info91"))
                txtDefine_parts_partinfo_92.Text = IIf(IsDBNull(row("part_info92")), "", row("part_info92"))
                txtDefine_parts_partinfo_93.Text = IIf(IsDBNull(row("part_info93")), "", row("part_info93"))
                txtDefine_parts_partinfo_94.Text = IIf(IsDBNull(row("part_info94")), "", row("part_info94"))
                txtDefine_parts_partinfo_95.Text = IIf(IsDBNull(row("part_info95")), "", row("part_info95"))
                txtDefine_parts_partinfo_96.Text = IIf(IsDBNull(row("part_info96")), "", row("part_info96"))
                txtDefine_parts_partinfo_97.Text = IIf(IsDBNull(row("part_info97")), "", row("part_info97"))
                txtDefine_parts_partinfo_98.Text = IIf(IsDBNull(row("part_info98")), "", row("part_info98"))
                txtDefine_parts_partinfo_99.Text = IIf(IsDBNull(row("part_info99")), "", row("part_info99"))
                ' part_info100 is the last info column read, so columns beyond it in the row are
                ' never loaded into the form.
                txtDefine_parts_partinfo_100.Text = IIf(IsDBNull(row("part_info100")), "", row("part_info100"))
            Catch ex As Exception
                txtDefine_parts_partinfo_91.Text = ""
                txtDefine_parts_partinfo_92.Text = ""
                txtDefine_parts_partinfo_93.Text = ""
                txtDefine_parts_partinfo_94.Text = ""
                txtDefine_parts_partinfo_95.Text = ""
                txtDefine_parts_partinfo_96.Text = ""
                txtDefine_parts_partinfo_97.Text = ""
                txtDefine_parts_partinfo_98.Text = ""
                txtDefine_parts_partinfo_99.Text = ""
                txtDefine_parts_partinfo_100.Text = ""
            End Try


            ' DBNull or any read error sets the scrap quantity to 0. EditValue receives the cell
            ' value as is, without conversion.
            Try
                ' A DBNull cell gives the Integer 0, while a real cell passes its own numeric type
                ' to EditValue.
                seParts_full_scrap_qty.EditValue = IIf(IsDBNull(row("full_scrap_qty")), 0, row("full_scrap_qty"))
            Catch ex As Exception
                ' The Catch also sets 0, so a missing scrap column and a null cell look the same
                ' in the editor.
                seParts_full_scrap_qty.EditValue = 0
            End Try

        Catch ex As Exception
            ' Errors are logged, shown to the user, recorded as a breadcrumb and then sent to
            ' Bugsnag. Fields filled before the error are not reset.
            logg("Error btnParts_edit_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The message joins Tl(1110) and Tl(1111) with a comma and ends it with an exclamation
            ' mark. It does not include ex.Message, which goes only to the log line above and to
            ' the report below.
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", , tlFensavo.Tl(473))
            ' The breadcrumb is left before Notify, so it is recorded ahead of this error report.
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_edit_Click", BreadcrumbType.Log, Nothing)
            ' MsgBox is modal, so Notify runs only after the user has closed the error message.
            bugsnagClient.Notify(ex)
        End Try


    End Sub

End Class
