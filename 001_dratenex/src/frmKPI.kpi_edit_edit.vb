' Loads one KPI row from the edit grid into the shared NewKPI object and shows it in the edit
' panel. The handler copies every cell of the grid's current row into NewKPI, putting a default in
' place of DBNull for most fields. It then fills the panel only when the current user matches one
' of the KPI's two owners. Formula_type (0–4) decides how many of the w/x/y/z inputs are read and
' shown. Target_type "1" or "2" rebuilds an owner-drawn symbol combo. Any exception is logged
' through logg and is not rethrown.
Partial Public Class frmKPI
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The whole row is copied into NewKPI before ownership is checked. So NewKPI and intRecord_no
    ''' hold the chosen row even when the user is refused and the panel is left mostly blank.
    ''' </summary>
    Private Sub btnKPI_edit_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_edit_edit.Click
        Dim row As DataGridViewRow


        ' CurrentRow is Nothing when the grid has no current cell, for example when it is empty.
        ' The check below handles that case.
        row = Me.dgvKPI_edit.CurrentRow

        Dim newdate As String

        Try
            If IsNothing(row) Then
                ' The handler returns before any clearing happens, so the panel keeps whatever it
                ' showed before.
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(761))
                Exit Sub
            End If

            ' Called before any cell is read, so whatever it resets is done before NewKPI and the
            ' controls are refilled from this row.
            empty_KPI_edit()

            Me.cmbKPI_edit_type.SelectedIndex = -1
            Me.cmbKPI_edit_date.SelectedIndex = -1

            ' -1 marks a row with no record number. Delete is only possible when the row carries a
            ' real number. The same -1 convention is repeated for NewKPI.Record_no further down.
            If Not IsDBNull(row.Cells("record_no").Value) Then
                intRecord_no = CInt(row.Cells("record_no").Value)
                Me.btnKPI_edit_delete.Enabled = True
            Else
                intRecord_no = -1
                Me.btnKPI_edit_delete.Enabled = False
            End If

            ' Code, Description, KPI_date and Target have no Else branch. On DBNull they keep the
            ' value NewKPI already held, which may come from a row loaded earlier.
            If Not IsDBNull(row.Cells("code").Value) Then
                NewKPI.Code = CStr(row.Cells("code").Value)
            End If

            If Not IsDBNull(row.Cells("KPI_description").Value) Then
                NewKPI.Description = CStr(row.Cells("KPI_description").Value)
            End If

            If Not IsDBNull(row.Cells("KPI_date").Value) Then
                newdate = CStr(row.Cells("KPI_date").Value)
                ' The whole cell text is read, and only its date part is kept at midnight. This
                ' drops the time of day. The text must be in the current culture's format, or
                ' CDate throws and the Catch logs it.
                NewKPI.KPI_date = CDate(newdate).Date
            End If

            If Not IsDBNull(row.Cells("target").Value) Then
                NewKPI.Target = CDbl(row.Cells("target").Value)
            End If

            ' A missing has_target defaults to True, unlike the other boolean cells further down,
            ' which default to False.
            If Not IsDBNull(row.Cells("has_target").Value) Then
                NewKPI.Has_target = CBool(row.Cells("has_target").Value)
            Else
                NewKPI.Has_target = True
            End If

            ' Fallback chain: if transactions_target is DBNull but target is set, the transactions
            ' target copies Target. For example, target 50 with transactions_target null gives 50.
            ' If both are null, the previous value stays.
            If Not IsDBNull(row.Cells("transactions_target").Value) Then
                NewKPI.Transactions_target = CDbl(row.Cells("transactions_target").Value)
            ElseIf Not IsDBNull(row.Cells("target").Value) Then
                NewKPI.Transactions_target = NewKPI.Target
            End If

            If Not IsDBNull(row.Cells("record_no").Value) Then
                NewKPI.Record_no = CInt(row.Cells("record_no").Value)
            Else
                NewKPI.Record_no = -1
            End If

            ' A DBNull value becomes 0. When the panel is filled, 0 is shown as an empty box, so a
            ' stored zero and a missing value look the same to the user.
            If Not IsDBNull(row.Cells("value").Value) Then
                NewKPI.Value = CDbl(row.Cells("value").Value)
            Else
                NewKPI.Value = 0
            End If

            If Not IsDBNull(row.Cells("symbol").Value) Then
                NewKPI.Symbol = CStr(row.Cells("symbol").Value)
            Else
                NewKPI.Symbol = ""
            End If

            If Not IsDBNull(row.Cells("unit").Value) Then
                NewKPI.Unit = CStr(row.Cells("unit").Value)
            Else
                NewKPI.Unit = ""
            End If

            If Not IsDBNull(row.Cells("group_id").Value) Then
                NewKPI.Group = CStr(row.Cells("group_id").Value)
            Else
                NewKPI.Group = ""
            End If

            If Not IsDBNull(row.Cells("owner").Value) Then
                NewKPI.Owner = CStr(row.Cells("owner").Value)
            Else
                NewKPI.Owner = ""
            End If

            If Not IsDBNull(row.Cells("owner2").Value) Then
                NewKPI.Owner2 = CStr(row.Cells("owner2").Value)
            Else
                NewKPI.Owner2 = ""
            End If

            ' A missing formula_type becomes 0, the single-input formula layout. A value outside
            ' 0–4 matches no Case in either Select below, so the formula fields and their controls
            ' are left as they were.
            If Not IsDBNull(row.Cells("formula_type").Value) Then
                NewKPI.Formula_type = CInt(row.Cells("formula_type").Value)
            Else
                NewKPI.Formula_type = 0
            End If

            If Not IsDBNull(row.Cells("formula_decimals").Value) Then
                NewKPI.Decimals_in_formula = CInt(row.Cells("formula_decimals").Value)
            Else
                NewKPI.Decimals_in_formula = 0
            End If

            If Not IsDBNull(row.Cells("symbol_type").Value) Then
                NewKPI.Symbol_type = CStr(row.Cells("symbol_type").Value)
            Else
                NewKPI.Symbol_type = ""
            End If

            If Not IsDBNull(row.Cells("document_instruction").Value) Then
                NewKPI.Instruction_documents = CStr(row.Cells("document_instruction").Value)
            Else
                NewKPI.Instruction_documents = ""
            End If

            ' The document button is enabled only when the row has non-empty instruction text.
            If NewKPI.Instruction_documents <> "" Then
                Me.btnKPI_edit_document.Enabled = True
            Else
                Me.btnKPI_edit_document.Enabled = False
            End If

            If Not IsDBNull(row.Cells("note").Value) Then
                NewKPI.Comment = CStr(row.Cells("note").Value)
            Else
                NewKPI.Comment = ""
            End If

            If Not IsDBNull(row.Cells("target_type").Value) Then
                NewKPI.Target_type = CStr(row.Cells("target_type").Value)
            Else
                ' Target_type is kept as text. The default "0" is neither "1" nor "2", so a row
                ' without a target type never gets the symbol combo.
                NewKPI.Target_type = "0"
            End If

            If Not IsDBNull(row.Cells("value_should_be").Value) Then
                NewKPI.Value_should_be = CBool(row.Cells("value_should_be").Value)
            Else
                NewKPI.Value_should_be = False
            End If


            If Not IsDBNull(row.Cells("target_limit").Value) Then
                NewKPI.Target_limit = CDbl(row.Cells("target_limit").Value)
            Else
                NewKPI.Target_limit = 0
            End If

            If Not IsDBNull(row.Cells("aggregate_from_daughter").Value) Then
                NewKPI.Aggregate_from_daughter = CBool(row.Cells("aggregate_from_daughter").Value)
            Else
                NewKPI.Aggregate_from_daughter = False
            End If

            If Not IsDBNull(row.Cells("get_average_from_mother").Value) Then
                NewKPI.Get_average_from_mother = CBool(row.Cells("get_average_from_mother").Value)
            Else
                NewKPI.Get_average_from_mother = False
            End If

            ' The cells formula_value_1..4 map to w, x, y, z, and the value_heading_* cells map to
            ' the matching headings. Type 0 reads only w, type 2 reads w and x, type 3 reads w to
            ' y, and type 4 reads all four. Type 1 reads none. Every slot a type does not use is
            ' set to "" or 0, so no stale value from an earlier row survives in NewKPI.
            Select Case NewKPI.Formula_type
                Case 0
                    If Not IsDBNull(row.Cells("formula").Value) Then
                        NewKPI.Formula = CStr(row.Cells("formula").Value)
                    Else
                        NewKPI.Formula = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_w").Value) Then
                        NewKPI.Value_heading_w = CStr(row.Cells("value_heading_w").Value)
                    Else
                        NewKPI.Value_heading_w = ""
                    End If

                    NewKPI.Value_heading_x = ""
                    NewKPI.Value_heading_y = ""
                    NewKPI.Value_heading_z = ""

                    If Not IsDBNull(row.Cells("formula_value_1").Value) Then
                        NewKPI.Value_w = CDbl(row.Cells("formula_value_1").Value)
                    Else
                        NewKPI.Value_w = 0
                    End If

                    NewKPI.Value_x = 0
                    NewKPI.Value_y = 0
                    NewKPI.Value_z = 0

                ' Type 1 has no formula at all. Everything is cleared, and the value itself
                ' becomes editable when the panel is filled.
                Case 1

                    NewKPI.Formula = ""
                    NewKPI.Value_w = 0
                    NewKPI.Value_x = 0
                    NewKPI.Value_y = 0
                    NewKPI.Value_z = 0
                    NewKPI.Value_heading_w = ""
                    NewKPI.Value_heading_x = ""
                    NewKPI.Value_heading_y = ""
                    NewKPI.Value_heading_z = ""

                Case 2
                    If Not IsDBNull(row.Cells("formula").Value) Then
                        NewKPI.Formula = CStr(row.Cells("formula").Value)
                    Else
                        NewKPI.Formula = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_w").Value) Then
                        NewKPI.Value_heading_w = CStr(row.Cells("value_heading_w").Value)
                    Else
                        NewKPI.Value_heading_w = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_x").Value) Then
                        NewKPI.Value_heading_x = CStr(row.Cells("value_heading_x").Value)
                    Else
                        NewKPI.Value_heading_x = ""
                    End If

                    NewKPI.Value_heading_y = ""
                    NewKPI.Value_heading_z = ""

                    If Not IsDBNull(row.Cells("formula_value_1").Value) Then
                        NewKPI.Value_w = CDbl(row.Cells("formula_value_1").Value)
                    Else
                        NewKPI.Value_w = 0
                    End If

                    If Not IsDBNull(row.Cells("formula_value_2").Value) Then
                        NewKPI.Value_x = CDbl(row.Cells("formula_value_2").Value)
                    Else
                        NewKPI.Value_x = 0
                    End If

                    NewKPI.Value_y = 0
                    NewKPI.Value_z = 0

                Case 3
                    If Not IsDBNull(row.Cells("formula").Value) Then
                        NewKPI.Formula = CStr(row.Cells("formula").Value)
                    Else
                        NewKPI.Formula = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_w").Value) Then
                        NewKPI.Value_heading_w = CStr(row.Cells("value_heading_w").Value)
                    Else
                        NewKPI.Value_heading_w = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_x").Value) Then
                        NewKPI.Value_heading_x = CStr(row.Cells("value_heading_x").Value)
                    Else
                        NewKPI.Value_heading_x = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_y").Value) Then
                        NewKPI.Value_heading_y = CStr(row.Cells("value_heading_y").Value)
                    Else
                        NewKPI.Value_heading_y = ""
                    End If

                    NewKPI.Value_heading_z = ""

                    If Not IsDBNull(row.Cells("formula_value_1").Value) Then
                        NewKPI.Value_w = CDbl(row.Cells("formula_value_1").Value)
                    Else
                        NewKPI.Value_w = 0
                    End If

                    If Not IsDBNull(row.Cells("formula_value_2").Value) Then
                        NewKPI.Value_x = CDbl(row.Cells("formula_value_2").Value)
                    Else
                        NewKPI.Value_x = 0
                    End If

                    If Not IsDBNull(row.Cells("formula_value_3").Value) Then
                        NewKPI.Value_y = CDbl(row.Cells("formula_value_3").Value)
                    Else
                        NewKPI.Value_y = 0
                    End If

                    NewKPI.Value_z = 0

                Case 4
                    If Not IsDBNull(row.Cells("formula").Value) Then
                        NewKPI.Formula = CStr(row.Cells("formula").Value)
                    Else
                        NewKPI.Formula = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_w").Value) Then
                        NewKPI.Value_heading_w = CStr(row.Cells("value_heading_w").Value)
                    Else
                        NewKPI.Value_heading_w = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_x").Value) Then
                        NewKPI.Value_heading_x = CStr(row.Cells("value_heading_x").Value)
                    Else
                        NewKPI.Value_heading_x = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_y").Value) Then
                        NewKPI.Value_heading_y = CStr(row.Cells("value_heading_y").Value)
                    Else
                        NewKPI.Value_heading_y = ""
                    End If

                    If Not IsDBNull(row.Cells("value_heading_z").Value) Then
                        NewKPI.Value_heading_z = CStr(row.Cells("value_heading_z").Value)
                    Else
                        NewKPI.Value_heading_z = ""
                    End If

                    If Not IsDBNull(row.Cells("formula_value_1").Value) Then
                        NewKPI.Value_w = CDbl(row.Cells("formula_value_1").Value)
                    Else
                        NewKPI.Value_w = 0
                    End If

                    If Not IsDBNull(row.Cells("formula_value_2").Value) Then
                        NewKPI.Value_x = CDbl(row.Cells("formula_value_2").Value)
                    Else
                        NewKPI.Value_x = 0
                    End If

                    If Not IsDBNull(row.Cells("formula_value_3").Value) Then
                        NewKPI.Value_y = CDbl(row.Cells("formula_value_3").Value)
                    Else
                        NewKPI.Value_y = 0
                    End If

                    If Not IsDBNull(row.Cells("formula_value_4").Value) Then
                        NewKPI.Value_z = CDbl(row.Cells("formula_value_4").Value)
                    Else
                        NewKPI.Value_z = 0
                    End If

            End Select


            ' Only the first or second owner gets the filled panel. Or evaluates both comparisons;
            ' each is a plain string equality against usKPI.Username.
            If NewKPI.Owner = usKPI.Username Or NewKPI.Owner2 = usKPI.Username Then

                ' Takes the first ten characters of the date's text in the current culture. That
                ' is exactly the date part only when the culture's short date is ten characters
                ' long. A shorter format lets the start of the time text in, and a longer one is
                ' cut.
                newdate = Strings.Left(NewKPI.KPI_date.ToString, 10)
                Me.lblKPI_edit_chosen_KPI.Text = tlFensavo.Tl(761) & " " & NewKPI.Code & " " & NewKPI.Description & ", " & newdate
                ' Shown as empty for zero, matching the DBNull default above.
                If NewKPI.Value <> 0 Then
                    Me.txtKPI_edit_value.Text = CStr(NewKPI.Value)
                Else
                    Me.txtKPI_edit_value.Text = ""
                End If
                Me.lblKPI_edit_unit.Text = NewKPI.Unit
                Me.txtKPI_edit_note.Text = NewKPI.Comment
                ' The target box shows Transactions_target, not Target. When Has_target is False,
                ' the box is left empty whatever the stored targets are.
                If NewKPI.Has_target = True Then
                    Me.txtKPI_edit_target.Text = CStr(NewKPI.Transactions_target)
                Else
                    Me.txtKPI_edit_target.Text = ""
                End If

                ' Only a user type of exactly 9 may edit the target. CDbl throws on non-numeric
                ' text, which ends the handler in the Catch with the panel half filled.
                If CDbl(usKPI.Usertype) = 9 Then
                    Me.txtKPI_edit_target.ReadOnly = False
                Else
                    Me.txtKPI_edit_target.ReadOnly = True
                End If

                ' Mirrors the data Select above on the screen. The value box is editable only for
                ' type 1, because the other types show formula inputs instead. Each heading label
                ' is the stored heading plus its letter, so a heading "Sales" in slot w reads
                ' "Sales(w)".
                Select Case NewKPI.Formula_type
                    Case 0
                        Me.txtKPI_edit_value.ReadOnly = True

                        Me.txtKPI_edit_value_w.Text = CStr(NewKPI.Value_w)
                        Me.lblKPI_edit_value_heading_w.Text = NewKPI.Value_heading_w & "(w)"
                        Me.txtKPI_edit_value_w.Visible = True
                        Me.lblKPI_edit_value_heading_w.Visible = True

                        ' Every unused input is emptied and hidden, and its label is reset to the
                        ' bare letter. This keeps no text from a previous KPI when the type
                        ' changes.
                        Me.txtKPI_edit_value_x.Text = ""
                        Me.lblKPI_edit_value_heading_x.Text = "(x)"
                        Me.txtKPI_edit_value_x.Visible = False
                        Me.lblKPI_edit_value_heading_x.Visible = False


                        Me.txtKPI_edit_value_y.Text = ""
                        Me.lblKPI_edit_value_heading_y.Text = "(y)"
                        Me.txtKPI_edit_value_y.Visible = False
                        Me.lblKPI_edit_value_heading_y.Visible = False

                        Me.txtKPI_edit_value_z.Text = ""
                        Me.lblKPI_edit_value_heading_z.Text = "(z)"
                        Me.txtKPI_edit_value_z.Visible = False
                        Me.lblKPI_edit_value_heading_z.Visible = False


                        Me.lblKPI_edit_formula.Text = NewKPI.Formula
                        Me.lblKPI_edit_formula.Visible = True

                    Case 1
                        Me.txtKPI_edit_value.ReadOnly = False

                        Me.txtKPI_edit_value_w.Text = ""
                        Me.lblKPI_edit_value_heading_w.Text = "(w)"
                        Me.txtKPI_edit_value_w.Visible = False
                        Me.lblKPI_edit_value_heading_w.Visible = False

                        Me.txtKPI_edit_value_x.Text = ""
                        Me.lblKPI_edit_value_heading_x.Text = "(x)"
                        Me.txtKPI_edit_value_x.Visible = False
                        Me.lblKPI_edit_value_heading_x.Visible = False

                        Me.txtKPI_edit_value_y.Text = ""
                        Me.lblKPI_edit_value_heading_y.Text = "(y)"
                        Me.txtKPI_edit_value_y.Visible = False
                        Me.lblKPI_edit_value_heading_y.Visible = False

                        Me.txtKPI_edit_value_z.Text = ""
                        Me.lblKPI_edit_value_heading_z.Text = "(z)"
                        Me.txtKPI_edit_value_z.Visible = False
                        Me.lblKPI_edit_value_heading_z.Visible = False

                        Me.lblKPI_edit_formula.Text = ""
                        Me.lblKPI_edit_formula.Visible = False

                    Case 2
                        Me.txtKPI_edit_value.ReadOnly = True

                        Me.txtKPI_edit_value_w.Text = CStr(NewKPI.Value_w)
                        Me.lblKPI_edit_value_heading_w.Text = NewKPI.Value_heading_w & "(w)"
                        Me.txtKPI_edit_value_w.Visible = True
                        Me.lblKPI_edit_value_heading_w.Visible = True

                        Me.txtKPI_edit_value_x.Text = CStr(NewKPI.Value_x)
                        Me.lblKPI_edit_value_heading_x.Text = NewKPI.Value_heading_x & "(x)"
                        Me.txtKPI_edit_value_x.Visible = True
                        Me.lblKPI_edit_value_heading_x.Visible = True


                        Me.txtKPI_edit_value_y.Text = ""
                        Me.lblKPI_edit_value_heading_y.Text = "(y)"
                        Me.txtKPI_edit_value_y.Visible = False
                        Me.lblKPI_edit_value_heading_y.Visible = False

                        Me.txtKPI_edit_value_z.Text = ""
                        Me.lblKPI_edit_value_heading_z.Text = "(z)"
                        Me.txtKPI_edit_value_z.Visible = False
                        Me.lblKPI_edit_value_heading_z.Visible = False


                        Me.lblKPI_edit_formula.Text = NewKPI.Formula
                        Me.lblKPI_edit_formula.Visible = True

                    Case 3

                        Me.txtKPI_edit_value.ReadOnly = True

                        Me.txtKPI_edit_value_w.Text = CStr(NewKPI.Value_w)
                        Me.lblKPI_edit_value_heading_w.Text = NewKPI.Value_heading_w & "(w)"
                        Me.txtKPI_edit_value_w.Visible = True
                        Me.lblKPI_edit_value_heading_w.Visible = True

                        Me.txtKPI_edit_value_x.Text = CStr(NewKPI.Value_x)
                        Me.lblKPI_edit_value_heading_x.Text = NewKPI.Value_heading_x & "(x)"
                        Me.txtKPI_edit_value_x.Visible = True
                        Me.lblKPI_edit_value_heading_x.Visible = True

                        Me.txtKPI_edit_value_y.Text = CStr(NewKPI.Value_y)
                        Me.lblKPI_edit_value_heading_y.Text = NewKPI.Value_heading_y & "(y)"
                        Me.txtKPI_edit_value_y.Visible = True
                        Me.lblKPI_edit_value_heading_y.Visible = True

                        Me.txtKPI_edit_value_z.Text = ""
                        Me.lblKPI_edit_value_heading_z.Text = "(z)"
                        Me.txtKPI_edit_value_z.Visible = False
                        Me.lblKPI_edit_value_heading_z.Visible = False


                        Me.lblKPI_edit_formula.Text = NewKPI.Formula
                        Me.lblKPI_edit_formula.Visible = True

                    Case 4

                        Me.txtKPI_edit_value.ReadOnly = True

                        Me.txtKPI_edit_value_w.Text = CStr(NewKPI.Value_w)
                        Me.lblKPI_edit_value_heading_w.Text = NewKPI.Value_heading_w & "(w)"
                        Me.txtKPI_edit_value_w.Visible = True
                        Me.lblKPI_edit_value_heading_w.Visible = True

                        Me.txtKPI_edit_value_x.Text = CStr(NewKPI.Value_x)
                        Me.lblKPI_edit_value_heading_x.Text = NewKPI.Value_heading_x & "(x)"
                        Me.txtKPI_edit_value_x.Visible = True
                        Me.lblKPI_edit_value_heading_x.Visible = True

                        Me.txtKPI_edit_value_y.Text = CStr(NewKPI.Value_y)
                        Me.lblKPI_edit_value_heading_y.Text = NewKPI.Value_heading_y & "(y)"
                        Me.txtKPI_edit_value_y.Visible = True
                        Me.lblKPI_edit_value_heading_y.Visible = True

                        Me.txtKPI_edit_value_z.Text = CStr(NewKPI.Value_z)
                        Me.lblKPI_edit_value_heading_z.Text = NewKPI.Value_heading_z & "(z)"
                        Me.txtKPI_edit_value_z.Visible = True
                        Me.lblKPI_edit_value_heading_z.Visible = True

                        Me.lblKPI_edit_formula.Text = NewKPI.Formula
                        Me.lblKPI_edit_formula.Visible = True

                End Select


                ' The symbol picker exists only for target types "1" and "2". Any earlier combo is
                ' disposed before a new one is made, so repeated clicks do not pile up combos in
                ' gpbKPI_edit_save.
                If NewKPI.Target_type = "1" Or NewKPI.Target_type = "2" Then
                    ' Called before the new combo is bound to strImage_KPI below, so the binding
                    ' sees whatever this call leaves in that list.
                    load_KPI_image_16(NewKPI.Symbol_type)
                    If Not IsNothing(cmbKPI) Then
                        cmbKPI.Dispose()
                    End If
                    cmbKPI = New ComboBox
                    cmbKPI.Name = "cmbKPI"

                    ' Uses a fixed pixel position inside the save group box, so moving other
                    ' controls in the designer does not move this combo.
                    cmbKPI.Location = New System.Drawing.Point(125, 558)
                    cmbKPI.DropDownStyle = ComboBoxStyle.DropDownList
                    cmbKPI.DrawMode = DrawMode.OwnerDrawVariable
                    cmbKPI.DataSource = strImage_KPI
                    cmbKPI.Size = New Size(50, 20)
                    cmbKPI.ItemHeight = 25
                    Me.gpbKPI_edit_save.Controls.Add(cmbKPI)

                    ' Within each symbol type, index 0, 1 and 2 stand for green, yellow and red.
                    ' This relies on strImage_KPI listing at least three entries in that order; an
                    ' index past its count throws and is caught below. An unrecognised symbol or
                    ' symbol type leaves whatever selection the data binding gave.
                    If NewKPI.Symbol_type = "trafficlight" Then
                        If NewKPI.Symbol = "trafficlight_green" Then
                            cmbKPI.SelectedIndex = 0
                        ElseIf NewKPI.Symbol = "trafficlight_yellow" Then
                            cmbKPI.SelectedIndex = 1
                        ElseIf NewKPI.Symbol = "trafficlight_red" Then
                            cmbKPI.SelectedIndex = 2
                        End If

                    ElseIf NewKPI.Symbol_type = "shape" Then
                        If NewKPI.Symbol = "shape_green" Then
                            cmbKPI.SelectedIndex = 0
                        ElseIf NewKPI.Symbol = "shape_yellow" Then
                            cmbKPI.SelectedIndex = 1
                        ElseIf NewKPI.Symbol = "shape_red" Then
                            cmbKPI.SelectedIndex = 2
                        End If
                    End If
                    Me.lblKPI_edit_symbol.Visible = True
                Else
                    ' On this path the field still refers to the disposed combo after Dispose.
                    ' That is why the check above can meet an already disposed control; calling
                    ' Dispose on it again is allowed.
                    Me.lblKPI_edit_symbol.Visible = False

                    If Not IsNothing(cmbKPI) Then
                        cmbKPI.Dispose()
                    End If

                End If

                ' Update is enabled only on the owner path. The refused path below disables it
                ' again.
                Me.btnKPI_edit_update.Enabled = True

            Else


                ' For a refused user only the caption, unit and value are cleared. Delete is
                ' disabled here even if the row had a record number, which overrides the earlier
                ' enable.
                MsgBox(tlFensavo.Tl(925), vbOKOnly, tlFensavo.Tl(761))

                lblKPI_edit_chosen_KPI.Text = ""
                lblKPI_edit_unit.Text = ""
                txtKPI_edit_value.Text = ""

                Me.btnKPI_edit_update.Enabled = False
                Me.btnKPI_edit_delete.Enabled = False
            End If

        Catch ex As Exception
            ' Any failure stops the handler at that step: CDate on a bad date, CInt, CDbl or CBool
            ' on a malformed cell, or a symbol index out of range. Controls filled so far stay as
            ' they are, the rest are not updated, and the user sees no message.
            logg("Error btnKPI_edit_edit_Click(), " & ex.Message)
        End Try
    End Sub

End Class
