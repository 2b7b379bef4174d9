''' <summary>
''' An MDI parent that hosts one frmLivedata child per machine and remembers where the windows were.
''' Load asks objws for a dataset with an optional "settings" table, holding the parent's location
''' and size, and a "machines" table, holding each child's geometry. It creates every child first
''' and then applies that geometry in a second pass. arlShown_machines tracks the open machine ids
''' and is kept in step by the menu picker, Child_FormClosing and show_machine_if_not_already_shown.
''' Save settings stores each child's bounds, and closing the form stores the parent's own bounds,
''' both as SQL batches built with sql_text.
''' </summary>
Public Class frmFensavo_Process_data_live_MDI

#Region "variable declarations"

    ''' <summary>
    ''' Machine ids of open children; checked before opening a child, handed to the picker, added in
    ''' Load and show_machine_if_not_already_shown, removed when a child closes or is deselected.
    ''' </summary>
    Private arlShown_machines As New ArrayList


    ''' <summary>
    ''' Backing field for user, which keys every settings row and service call.
    ''' </summary>
    Private strUser As String

#End Region

    Public Property user As String
        Get
            Return strUser
        End Get
        Set(value As String)
            strUser = value
        End Set
    End Property

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function sql_text(strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function


    ''' <summary>
    ''' Stores the parent's bounds as two rows keyed by company and the table name
    ''' MDI_form_startup_settings_ plus user: 'location' as "x;y" and 'size' as "w;h", e.g. '100;50'
    ''' and '800;600'. When minimized or maximized, RestoreBounds supplies the normal-state
    ''' rectangle instead of the current one.
    ''' </summary>
    Private Sub frmFensavo_Process_data_live_MDI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim strSql As String
            Dim x As Int32
            Dim y As Int32
            Dim width As Int32
            Dim height As Int32

            If Me.WindowState.Equals(FormWindowState.Normal) Then
                x = Me.Location.X
                y = Me.Location.Y
                width = Me.Size.Width
                height = Me.Size.Height
            Else
                x = Me.RestoreBounds.Location.X
                y = Me.RestoreBounds.Location.Y
                width = Me.RestoreBounds.Size.Width
                height = Me.RestoreBounds.Size.Height
            End If

            ' Delete and inserts share one transaction so the pair is replaced rather than
            ' duplicated.
            strSql = "begin transaction" & vbCrLf
            strSql += "delete from fensavo_ex_multitable where companyid = '" & sql_text(StrCompany_id) & "' and tablename = 'MDI_form_startup_settings_" & sql_text(user) & "'" & vbCrLf
            strSql += "insert into fensavo_ex_multitable (companyid, fieldname, value, tablename,description)" & vbCrLf
            strSql += "select '" & sql_text(StrCompany_id) & "', 'location', '" & x & ";" & y & "', 'MDI_form_startup_settings_" & sql_text(user) & "', ''" & vbCrLf
            strSql += "insert into fensavo_ex_multitable (companyid, fieldname, value, tablename,description)" & vbCrLf
            strSql += "select '" & sql_text(StrCompany_id) & "', 'size', '" & width & ";" & height & "', 'MDI_form_startup_settings_" & sql_text(user) & "', ''" & vbCrLf
            strSql += "commit transaction" & vbCrLf

            ' The async call's result is not read here; the form goes on closing.
            objws.dratenex_sysadm_3_0Async(StrCompany_id, StrCompany_key, user, strSql)
        Catch ex As Exception
            logg("Errors occurred in frmFensavo_Process_data_live_MDI_FormClosing, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets captions, restores the parent's bounds, creates a child per machine row, then applies
    ''' each child's saved geometry.
    ''' </summary>
    Private Sub frmFensavo_Process_data_live_MDI_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim ds As New DataSet
        Dim ptLocation As Point
        Dim pntSize As Point

        Try
            Call translate_form_Fensavo_process_data_live()

            ' Paired with ResumeLayout in Finally so layout resumes even after an error.
            Me.SuspendLayout()

            ds = objws.fensavo_get_machine_list_for_process_data_live_display(StrCompany_id, StrCompany_key, user)

            ' Settings rows are read by position: row 0 must be the location and row 1 the size,
            ' each split on ';', e.g. "100;50" gives Point(100, 50).
            If ds_is_valid(ds) Then
                'check if there are values for location and size
                If ds.Tables.Contains("settings") Then ptLocation = New Point(divide(ds.Tables("settings").Rows(0)("value"), ";")(0), divide(ds.Tables("settings").Rows(0)("value"), ";")(1))
                If ds.Tables.Contains("settings") Then pntSize = New Point(divide(ds.Tables("settings").Rows(1)("value"), ";")(0), divide(ds.Tables("settings").Rows(1)("value"), ";")(1))
            End If

            ' Point is a structure, so IsEmpty is the real test; a missing setting or a stored 0;0
            ' leaves the default position.
            If Not IsNothing(ptLocation) And Not ptLocation.IsEmpty Then Me.Location = ptLocation
            If Not IsNothing(pntSize) And Not pntSize.IsEmpty Then Me.Size = pntSize

            ' A missing "machines" table makes Tables("machines") Nothing, so this throws, the
            ' error is logged and no children open.
            For Each r As DataRow In ds.Tables("machines").Rows
                Dim frm As New frmLivedata(StrCompany_id, StrCompany_key, r("machine_id"), True, True, Nothing, "", False)

                frm.MdiParent = Me
                frm.Dock = DockStyle.None
                frm.Visible = False

                frm.AutoSizeMode = AutoSizeMode.GrowOnly
                frm.FormBorderStyle = FormBorderStyle.Sizable

                frm.AutoSize = False
                frm.ShowIcon = True
                frm.SizeGripStyle = SizeGripStyle.Show
                frm.ControlBox = True
                frm.machine_id = r("machine_id")
                frm.Show()

                ' Keeps arlShown_machines in step when the user closes a child.
                AddHandler frm.FormClosing, AddressOf Child_FormClosing

                arlShown_machines.Add(r("machine_id"))

            Next

            ' Matches each child to its row by machine_id; DBNull values fall back to 500 wide,
            ' 500 high, position 0,0 and Normal, e.g. width DBNull with height 300 gives 500x300.
            For Each child In Me.MdiChildren
                Dim frm As frmLivedata = CType(child, frmLivedata)
                For Each r As DataRow In ds.Tables("machines").Rows
                    If frm.machine_id = r("machine_id") Then
                        frm.Width = IIf(IsDBNull(r("size_width")), 500, r("size_width"))
                        frm.Height = IIf(IsDBNull(r("size_height")), 500, r("size_height"))
                        frm.Location = New Point(IIf(IsDBNull(r("location_x")), 0, r("location_x")), IIf(IsDBNull(r("location_y")), 0, r("location_y")))
                        If r.Table.Columns.Contains("window_state") Then
                            ' window_state holds the numeric enum value written by save settings,
                            ' e.g. 2 for Maximized; without the column, children open Normal.
                            frm.WindowState = IIf(IsDBNull(r("window_state")), FormWindowState.Normal, r("window_state"))
                        Else
                            frm.WindowState = FormWindowState.Normal
                        End If

                    End If
                Next
            Next

        Catch ex As Exception
            logg("Errors occurred in frmFensavo_Process_data_live_MDI_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            Me.ResumeLayout()
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' ArrayList.Remove does nothing when the id is not in the list.
    ''' </summary>
    Private Sub Child_FormClosing(sender As Object, e As FormClosingEventArgs)
        arlShown_machines.Remove(CType(sender, frmLivedata).machine_id)
    End Sub

    ''' <summary>
    ''' Captions come from tlFensavo.Tl by numeric key; on failure the error is only logged and the
    ''' remaining captions keep their designer text.
    ''' </summary>
    Private Sub translate_form_Fensavo_process_data_live()
        Try
            Me.Text = tlFensavo.Tl(3539)

            tsmiArchive.Text = tlFensavo.Tl(45)
            tsmiArchive_add_new_machine.Text = tlFensavo.Tl(3540)

            tsmiArchive_arrange_windows.Text = tlFensavo.Tl(3541)
            tsmiArchive_arrange_windows_cascade.Text = tlFensavo.Tl(3542)
            tsmiArchive_arrange_windows_tile.Text = tlFensavo.Tl(3543)
            tsmiArchive_arrange_windows_tile_horizontally.Text = tlFensavo.Tl(3544)
            tsmiArchive_arrange_windows_tile_vertically.Text = tlFensavo.Tl(3545)

            tsmiArchive_save_settings.Text = tlFensavo.Tl(1827)
            tsmiArchive_exit.Text = tlFensavo.Tl(428)

        Catch ex As Exception
            logg("Errors occurred in translate_form_fensavo_process_data_live, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the full machine list, lets the user pick machines, opens the newly picked ones and
    ''' disposes open children that were not picked.
    ''' </summary>
    Private Sub tsmiArchive_add_new_machine_Click(sender As Object, e As EventArgs) Handles tsmiArchive_add_new_machine.Click
        Dim frmKeyBoard As New frmKeyboard
        Dim strInput As String
        Dim arlColumn_display_header_display As New ArrayList
        Dim arlColumn_display_header_value As New ArrayList
        Dim dsMachine_list As New DataSet
        Dim dsDummy As New DataSet
        Dim retval As FensavoReturnData

        Try

            Dim jsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_machine_list)
            jsd.AddValue("machine_id", "")
            retval = jsd.Execute
            ' On an error code dsMachine_list stays a new empty DataSet and goes through the same
            ' ds_is_valid check below.
            If retval.call_code = FensavoReturnData.Errors.NoError Then
                dsMachine_list = retval.GetReturnValue

            End If


            arlColumn_display_header_display.Clear()
            arlColumn_display_header_value.Clear()

            If ds_is_valid(dsMachine_list) Then
                arlColumn_display_header_display.Add("object_no")
                arlColumn_display_header_value.Add("object_no")
                arlColumn_display_header_value.Add("object_description")
            Else
                MsgBox(tlFensavo.Tl(3546), MsgBoxStyle.Critical, tlFensavo.Tl(3546))
                Exit Sub
            End If

            ' Columns are removed from a copy because removing them from the table being
            ' enumerated would break the loop; only object_no and object_description remain.
            dsDummy = dsMachine_list.Copy

            For Each c As DataColumn In dsMachine_list.Tables(0).Columns
                If c.ColumnName <> "object_no" And c.ColumnName <> "object_description" Then
                    dsDummy.Tables(0).Columns.Remove(c.ColumnName)
                End If
            Next

            dsMachine_list = dsDummy.Copy

            ' Picked ids come back in strInput and are split on ';', the same separator passed in
            ' here.
            frmKeyBoard.show_input_form(strInput, "tabpInput_choose_multiple_by_grid", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(2318), 0, 0, dsMachine_list, "", arlColumn_display_header_display, arlColumn_display_header_value, "", False, False, arlShown_machines, ";", False, False, False, 0, "", False)

            ' Empty input leaves the open windows untouched.
            If strInput <> "" Then
                Dim arlInput() As String = divide(strInput, ";")
                For Each ma In arlInput
                    show_machine_if_not_already_shown(ma)
                Next
                'remove windows that are open but not picked in current picklist
                For Each c As frmLivedata In Me.MdiChildren
                    ' Ids are compared as strings; e.g. with M1 and M2 open and "M1;M3" picked, M3
                    ' opens and M2 is disposed. Dispose does not go through Close, so the id is
                    ' removed from the list here.
                    If Array.IndexOf(arlInput, c.machine_id.ToString) = -1 Then
                        c.Dispose()
                        arlShown_machines.Remove(c.machine_id)
                    End If
                Next

            End If
        Catch ex As Exception
            logg("Errors occurred in tsmiArchive_add_new_machine, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Opens a child only when the id is not yet tracked, adding the id before the form is built,
    ''' and gives it 500x500 at 0,0 in Normal state.
    ''' </summary>
    Private Sub show_machine_if_not_already_shown(strMachine_id As String)
        Try
            If Not arlShown_machines.Contains(strMachine_id) Then
                arlShown_machines.Add(strMachine_id)
                Dim frm As New frmLivedata(StrCompany_id, StrCompany_key, strMachine_id, False, True, Nothing, "", False)
                AddHandler frm.FormClosing, AddressOf Child_FormClosing

                frm.MdiParent = Me
                frm.AutoSizeMode = AutoSizeMode.GrowOnly
                frm.FormBorderStyle = FormBorderStyle.Sizable

                frm.AutoSize = False
                frm.Visible = True
                frm.Show()
                frm.Size = New System.Drawing.Point(500, 500)
                frm.Location = New Point(0, 0)
                frm.WindowState = FormWindowState.Normal
                frm.ShowIcon = True
                frm.SizeGripStyle = SizeGripStyle.Show
                frm.ControlBox = True

                frm.machine_id = strMachine_id

            End If
        Catch ex As Exception
            logg("Errors occurred in show_machine_if_not_already_shown, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' When at least one child exists (GetUpperBound is -1 for none), replaces all of this
    ''' company's and user's rows with one insert per child inside one transaction, then sends the
    ''' batch synchronously.
    ''' </summary>
    Private Sub tsmiArchive_save_settings_Click(sender As Object, e As EventArgs) Handles tsmiArchive_save_settings.Click
        Dim strSql As String = ""
        Try
            If Me.MdiChildren.GetUpperBound(0) >= 0 Then
                strSql = "begin transaction" & vbCrLf
                strSql += "delete from object_process_data_live_MDI_settings where company_id = '" & sql_text(StrCompany_id) & "' and user_name = '" & sql_text(user) & "'" & vbCrLf
                For Each child In Me.MdiChildren
                    Dim frm As frmLivedata = CType(child, frmLivedata)
                    Dim x As Integer = 0
                    Dim y As Integer = 0
                    Dim height As Integer = 0
                    Dim width As Integer = 0
                    ' Non-normal children store RestoreBounds while WindowState is saved
                    ' separately, so Load can restore the normal bounds and then apply the state.
                    If frm.WindowState.Equals(FormWindowState.Normal) Then
                        x = frm.Location.X
                        y = frm.Location.Y
                        width = frm.Size.Width
                        height = frm.Size.Height
                    Else
                        x = frm.RestoreBounds.Location.X
                        y = frm.RestoreBounds.Location.Y
                        width = frm.RestoreBounds.Size.Width
                        height = frm.RestoreBounds.Size.Height
                    End If

                    strSql += "insert into object_process_data_live_MDI_settings (company_id, user_name, machine_id, location_x, location_y, size_height, size_width, window_state) " & vbCrLf
                    ' WindowState is concatenated as its numeric value, the form Load reads back.
                    strSql += "select '" & sql_text(StrCompany_id) & "', '" & sql_text(user) & "', '" & sql_text(frm.machine_id) & "', " & x & ", " & y & ", " & height & ", " & width & ", " & frm.WindowState & " " & vbCrLf

                Next
                strSql += "commit transaction"

                ' The reply counts as success only when it equals "OK", case-insensitively;
                ' success shows a short message window, anything else a warning box.
                If UCase(objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, user, strSql)) = "OK" Then
                    Dim tmp As New frmThree_second_message With {.message = tlFensavo.Tl(1992),
                            .Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Bold),
                              .text_align = "middlecenter", .Size = New Point(285, 100), .parent_control = Me
                        }
                    tmp.Show()
                Else
                    MsgBox(tlFensavo.Tl(2224) & vbCrLf & tlFensavo.Tl(3007), MsgBoxStyle.Exclamation, tlFensavo.Tl(465))
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Exceptions both warn the user and are logged.
            MsgBox(tlFensavo.Tl(2224) & vbCrLf & tlFensavo.Tl(3007), MsgBoxStyle.Exclamation, tlFensavo.Tl(465))
            logg("Errors occurred in frmFensavo_process_data_live_MDI, tsmiArchive_save_settings_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Shared handler for four menu items; the sender's Name picks the MdiLayout value, and an
    ''' unmatched name changes nothing.
    ''' </summary>
    Private Sub arrange_windows(sender As Object, e As EventArgs) Handles tsmiArchive_arrange_windows_cascade.Click, tsmiArchive_arrange_windows_tile.Click, tsmiArchive_arrange_windows_tile_horizontally.Click, tsmiArchive_arrange_windows_tile_vertically.Click
        Try
            Me.SuspendLayout()
            Select Case sender.name.ToString
                Case "tsmiArchive_arrange_windows_cascade"
                    Me.LayoutMdi(MdiLayout.Cascade)
                Case "tsmiArchive_arrange_windows_tile"
                    Me.LayoutMdi(MdiLayout.ArrangeIcons)
                Case "tsmiArchive_arrange_windows_tile_horizontally"
                    Me.LayoutMdi(MdiLayout.TileHorizontal)
                Case "tsmiArchive_arrange_windows_tile_vertically"
                    Me.LayoutMdi(MdiLayout.TileVertical)
            End Select

        Catch ex As Exception
            logg("Errors occurred in frmFensavo_process_data_live_MDI, arrange_windows, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Sits outside the Try so layout resumes after a caught error too.
        Me.ResumeLayout()
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which saves the parent's bounds.
    ''' </summary>
    Private Sub tsmiArchive_exit_Click(sender As Object, e As EventArgs) Handles tsmiArchive_exit.Click
        Me.Close()
    End Sub


End Class
