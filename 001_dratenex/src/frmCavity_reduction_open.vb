' Lets an operator pick a free tool insert for a tool location, then opens it through the Fensavo
' service and restarts the work order. Load scales the layout when started from eTouch, translates
' captions, reads special function 209 for the machine, and fills the insert combo box and
' arrTool_id from the same free-insert query. Save checks the choice again against arrTool_id,
' sends an "open" tool_inserts request, fills missing order and user fields, then calls
' restart_order. The public fields are read during Load and Save, so they must be set before the
' form is shown. bolNew_cavity can be read after closing.
Imports Fensavo_service

Public Class frmCavity_reduction_open
    'Property , define needed data
    Private strMachine_id As String
    ''' <summary>
    ''' Insert ids from the last load_tools call, in the same row order as the combo items;
    ''' check_tool_inserts_id searches only this array.
    ''' </summary>
    Private arrTool_id() As String

    Public intLocation As Integer
    Public strTool_id As String
    Public strInsert_id As String
    Public strOld_insert_id As String
    ''' <summary>
    ''' Reset to False on Load and set to True only after the open request returns call_code 0.
    ''' </summary>
    Public bolNew_cavity As Boolean
    Public strDescription As String
    Public intP_order As Integer
    ''' <summary>
    ''' A value of 2 hides the insert choice and the Use button. Save then reuses strOld_insert_id
    ''' and skips the free-list check.
    ''' </summary>
    Public intStatus As Integer

    Public strApp_starting_me As String = ""
    ''' <summary>
    ''' Scale factor used only in the eTouch layout. For example, a label at (20, 40) moves to (30,
    ''' 60), and a 10 pt font becomes 15 pt.
    ''' </summary>
    Public dblEtouch_size_multiplier As Double = 1.5
    Public bolSF209_active As Boolean = False

    ''' <summary>
    ''' Backing field for Detail_order. Save creates an Order here if it is still Nothing, because
    ''' restart_order reads Card_no from it.
    ''' </summary>
    Public ordDetail_order As Order
    Public work_order_no As String
    Public card_no As String

    Property Detail_order As Order
        Get
            Return ordDetail_order
        End Get
        Set(ByVal value As Order)
            ordDetail_order = value
        End Set
    End Property

    Property sf209_active As Boolean
        Get
            Return bolSF209_active
        End Get
        Set(ByVal value As Boolean)
            bolSF209_active = value
        End Set
    End Property

    'Get machine selection form
    Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal Value As String)
            strMachine_id = Value
        End Set
    End Property

    ''' <summary>
    ''' initialize_form runs first so sf209_active is known before the keyboard buttons can be used.
    ''' load_tools fills the combo before the old insert can be selected with Use.
    ''' </summary>
    Private Sub frmLog_book_small_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Initialize form
        initialize_form()

        'Translate form
        translate_form()

        bolNew_cavity = False ' reset variable to be able to know if_new_cavity has been opend

        load_tools()

        ' An old id of "" or "0" counts as missing. VB string comparison treats Nothing like "",
        ' so Nothing disables Use as well.
        If strOld_insert_id <> "" And strOld_insert_id <> "0" Then
            lblOld_insert_id.Text = TlFensavo.Tl(823) & " " & TlFensavo.Tl(68) & " : " & strOld_insert_id
            btnUse.Enabled = True
        Else
            lblOld_insert_id.Text = ""
            btnUse.Enabled = False

        End If

        ' In status 2 the old insert is used as is, so the combo and its label are hidden. btnUse
        ' is only hidden here and never made visible again in the other branch.
        If intStatus = 2 Then
            cmbInsert_id.Visible = False
            lblInsert_id.Visible = False
            btnUse.Visible = False
        Else
            cmbInsert_id.Visible = True
            lblInsert_id.Visible = True

        End If
    End Sub


    Private Sub initialize_form()
        'Initialize form
        'It is necessary to check the parent if someone else opens form on port to show the correct items
        Try

            ' Fonts, positions and sizes are scaled only for eTouch; every other value of
            ' strApp_starting_me keeps the designer layout.
            If strApp_starting_me = "eTouch" Then
                Me.Size = New Size(716, 394)
                Me.lblHead.Font = New Font(lblHead.Font.FontFamily, lblHead.Font.Size * dblEtouch_size_multiplier)
                Me.lblOld_insert_id.Font = Me.lblHead.Font
                Me.lblInsert_id.Font = Me.lblHead.Font
                Me.cmbInsert_id.Font = Me.lblHead.Font
                Me.lblEmployee.Font = Me.lblHead.Font
                Me.txtEmployee.Font = Me.lblHead.Font
                Me.lblReason.Font = Me.lblHead.Font
                Me.txtReason.Font = Me.lblHead.Font


                ' Each coordinate is multiplied as a Double and converted back to Integer with VB
                ' rounding to even. For example, X = 15 gives 22.5, which becomes 22.
                Me.lblHead.Location = New Point(Me.lblHead.Location.X * dblEtouch_size_multiplier, Me.lblHead.Location.Y * dblEtouch_size_multiplier)
                Me.lblOld_insert_id.Location = New Point(Me.lblOld_insert_id.Location.X * dblEtouch_size_multiplier, Me.lblOld_insert_id.Location.Y * dblEtouch_size_multiplier)
                Me.lblInsert_id.Location = New Point(Me.lblInsert_id.Location.X * dblEtouch_size_multiplier, Me.lblInsert_id.Location.Y * dblEtouch_size_multiplier)
                Me.lblEmployee.Location = New Point(Me.lblEmployee.Location.X * dblEtouch_size_multiplier, Me.lblEmployee.Location.Y * dblEtouch_size_multiplier)
                Me.txtEmployee.Location = New Point(Me.txtEmployee.Location.X * dblEtouch_size_multiplier, Me.txtEmployee.Location.Y * dblEtouch_size_multiplier)
                Me.cmbInsert_id.Location = New Point(Me.cmbInsert_id.Location.X * dblEtouch_size_multiplier, Me.cmbInsert_id.Location.Y * dblEtouch_size_multiplier)
                Me.lblReason.Location = New Point(Me.lblReason.Location.X * dblEtouch_size_multiplier, Me.lblReason.Location.Y * dblEtouch_size_multiplier)
                Me.txtReason.Location = New Point(Me.txtReason.Location.X * dblEtouch_size_multiplier, Me.txtReason.Location.Y * dblEtouch_size_multiplier)

                ' The two keyboard buttons sit 10 pixels right of their text boxes. These lines
                ' therefore have to come after the text boxes are moved and their fonts enlarged.
                Me.btnOpen_cavity_employee.Location = New Point(Me.txtEmployee.Location.X + txtEmployee.Size.Width + 10, Me.txtEmployee.Location.Y)
                Me.btnOpen_cavity_reason.Location = New Point(Me.txtReason.Location.X + txtReason.Size.Width + 10, Me.txtReason.Location.Y)

                Me.btnUse.Size = New Size(btnUse.Size.Width * dblEtouch_size_multiplier, btnUse.Size.Height * dblEtouch_size_multiplier)
                Me.btnUse.Font = New Font(btnUse.Font.FontFamily, btnUse.Font.Size * dblEtouch_size_multiplier)

                Me.btnCancel.Size = New Size(btnCancel.Width * dblEtouch_size_multiplier, btnCancel.Size.Height * dblEtouch_size_multiplier)
                Me.btnCancel.Font = Me.btnUse.Font
                Me.btnSave.Size = Me.btnCancel.Size
                Me.btnSave.Font = Me.btnCancel.Font

                ' Label heights follow the enlarged input controls so text lines up on the same
                ' row.
                Me.lblEmployee.Size = New Size(Me.lblEmployee.Size.Width, txtEmployee.Size.Height)
                Me.lblReason.Size = New Size(Me.lblReason.Size.Width, txtReason.Size.Height)
                Me.lblInsert_id.Size = New Size(Me.lblInsert_id.Size.Width, cmbInsert_id.Height)
                Me.lblOld_insert_id.Size = New Size(Me.lblOld_insert_id.Width, lblReason.Size.Height)

            End If

            ' Without a machine id, sf209_active keeps its default of False. Any exception in this
            ' method is swallowed with no log, so the flag may stay False.
            If Not machine_id = "" Then
                sf209_active = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 209)

            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Sub translate_form()
        Try

            ' All captions come from TlFensavo.Tl lookups. The employee and insert labels get a
            ' trailing asterisk.
            Me.Text = TlFensavo.Tl(691) & " " & TlFensavo.Tl(646)

            Me.lblEmployee.Text = TlFensavo.Tl(763) & " *"
            Me.lblInsert_id.Text = TlFensavo.Tl(68) & " *"
            Me.lblReason.Text = TlFensavo.Tl(631)

            Me.btnSave.Text = TlFensavo.Tl(707)
            Me.btnCancel.Text = TlFensavo.Tl(484)
            Me.btnUse.Text = TlFensavo.Tl(822)

        Catch ex As Exception
            logg("error translate_form(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' The order is: resolve the insert id, confirm it against the loaded free list, send the open
    ''' request, and on success restart the order and close. Every failure path leaves the form
    ''' open.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Dim str_employee As String
        Dim str_reason As String
        Dim bol_check_data As Boolean = True
        Try

            str_employee = txtEmployee.Text

            Dim int_reason As Integer = 1
            'Check if reason selected

            str_reason = txtReason.Text

            ' Status 2 takes the old insert id unchanged and never reads the combo box.
            If intStatus = 2 Then ' intStatus = 2 not ended jet
                strInsert_id = strOld_insert_id

            Else
                ' With nothing selected, a message asks for the insert and the form stays open.
                If cmbInsert_id.SelectedItem Is Nothing Then
                    MsgBox(TlFensavo.Tl(68) & " " & TlFensavo.Tl(1350), MsgBoxStyle.Exclamation, TlFensavo.Tl(388))
                    Exit Sub
                End If
                strInsert_id = CType(cmbInsert_id.SelectedItem, TextToValue).value
                strDescription = CType(cmbInsert_id.SelectedItem, TextToValue).ToString

            End If

            If int_reason Then

                'Check for editable form data
                'It is necassary because machine throwing 'refresh counter' in the middle of editing could change the old properties

                If intStatus <> 2 Then  'check if the tool is changed , for end only original tools
                    ' The id is checked against arrTool_id, the list loaded at Load time. An id
                    ' not found there shows the data-changed message instead of sending the
                    ' request.
                    bol_check_data = check_tool_inserts_id(strInsert_id)

                End If

                If bol_check_data Then
                    'do the action

                    If BolProxy Then
                        objws = webservicelocal_proxy()

                    End If


                    ' One tool_inserts request with action "open" carries the tool, insert,
                    ' location, reason, production order and the employee text.
                    Dim req As New FensavoJsonSendData(FensavoJsonFunctions.Functions.tool_inserts)
                    Dim rtn As New FensavoReturnData
                    req.AddValue("tool_id", strTool_id)
                    req.AddValue("action", "open")
                    req.AddValue("insert_id", strInsert_id)
                    req.AddValue("insert_location", intLocation)
                    req.AddValue("reason", str_reason)
                    req.AddValue("p_order", intP_order)
                    req.AddValue("who", str_employee)
                    rtn = req.Execute

                    ' A nonzero call_code shows the service's translation number if one is given,
                    ' otherwise a generic text. The form stays open for another try.
                    If Not rtn.call_code = 0 Then
                        If rtn.call_message_translation <> 0 Then
                            MsgBox(TlFensavo.Tl(rtn.call_message_translation), MsgBoxStyle.Critical, StrApp)

                        Else
                            MsgBox(TlFensavo.Tl(6990), MsgBoxStyle.Critical, StrApp) 'Das Werkzeug konnte nicht geladen werden.

                        End If
                    Else

                        'Check if Detail_order is allready set, if not set minimum possible [P_order, Card_no, workorder_no]
                        If IsNothing(Detail_order) Then Detail_order = New Order
                        Detail_order.P_order = IIf(Detail_order.P_order = 0, intP_order, Detail_order.P_order)
                        Detail_order.Work_order_no = IIf(Detail_order.Work_order_no = "", work_order_no, Detail_order.Work_order_no)
                        Detail_order.Card_no = IIf(Detail_order.Card_no = "", card_no, Detail_order.Card_no)

                        ' usFensavo is created if missing. The machine id stands in for an empty
                        ' username and an empty chosen machine.
                        If IsNothing(usFensavo) Then usFensavo = New User
                        usFensavo.Username = IIf(usFensavo.Username = "", strMachine_id, usFensavo.Username)
                        usFensavo.Chosen_machine_id = IIf(usFensavo.Chosen_machine_id = "", strMachine_id, usFensavo.Chosen_machine_id)

                        restart_order()

                        ' Set after restart_order returns, whether or not the restart succeeded,
                        ' because only the open call decides success here.
                        bolNew_cavity = True ' to check if new open cavity was added
                        Me.Close()

                    End If
                Else
                    'SHow Disposal data changed on form
                    MsgBox(TlFensavo.Tl(535), MsgBoxStyle.Exclamation, TlFensavo.Tl(388))
                    Exit Sub

                End If

            Else
                'Reason missed!

                MsgBox(TlFensavo.Tl(730), MsgBoxStyle.Exclamation, TlFensavo.Tl(388))
                Exit Sub

            End If

        Catch ex As Exception
            ' Exceptions are only logged, with no message box, and the form stays open.
            logg("error btnSave_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    ''' <summary>
    ''' Sends the restart request for feature cavity_reduction, using Detail_order.Card_no, so Save
    ''' must fill Detail_order before calling this. A failure shows a message, with [X] in the text
    ''' replaced by a line break, and logs the service message.
    ''' </summary>
    Private Sub restart_order()
        Dim start_time As String = convert_date(Now)

        Dim req As New FensavoJsonSendData(FensavoJsonFunctions.Functions.restart_work_order_with_new_data)
        Dim rtn As New FensavoReturnData
        req.AddValue("feature", "cavity_reduction")
        req.AddValue("card_no", Detail_order.Card_no)
        req.AddValue("machine_id", machine_id)

        rtn = req.Execute

        If rtn.call_code <> 0 Then
            MsgBox(TlFensavo.Tl(6130).Replace("[X]", vbNewLine), MsgBoxStyle.Exclamation, TlFensavo.Tl(6129))
            logg("frmCavity_reduction_open - restart_order, failed to restart order, return message: " & rtn.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Else
            MsgBox(TlFensavo.Tl(796), MsgBoxStyle.Information, TlFensavo.Tl(388))

        End If
    End Sub

    ''' <summary>
    ''' Fills the combo box and arrTool_id from table object_tool_inserts_view_free, filtered by
    ''' strMachine_id and strTool_id.
    ''' </summary>
    Private Sub load_tools()
        Dim counter As Integer = 0
        Dim reccount As Integer
        Try

            If BolProxy Then
                objws = webservicelocal_proxy()

            End If

            Dim dep_no As String = frmClient.usClient.Chosen_department

            Dim req As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_get_free_tool_inserts)
            Dim rtn As New FensavoReturnData
            req.AddValue("machine_id", strMachine_id)
            req.AddValue("tool_id", strTool_id)
            Dim objDs As DataSet = req.Execute.GetReturnValue()

            ' If no DataSet comes back, the combo keeps its items and arrTool_id is not resized.
            If Not IsNothing(objDs) Then
                'Load Inserts
                cmbInsert_id.Items.Clear()

                reccount = objDs.Tables("object_tool_inserts_view_free").Rows.Count
                ' Sized to the row count. Zero rows give ReDim arrTool_id(-1), an empty array, so
                ' every later check returns False.
                ReDim arrTool_id(reccount - 1)

                ' counter follows the loop row by row. For example, row 2 becomes combo item 2 and
                ' arrTool_id(2), both holding that row's tool_id. The display text is "tool_id :
                ' tool_description".
                For Each rsRecord As DataRow In objDs.Tables("object_tool_inserts_view_free").Rows
                    cmbInsert_id.Items.Add(New TextToValue(CType(objDs.Tables("object_tool_inserts_view_free").Rows(counter)("tool_id"), String),
                                                           CType(objDs.Tables("object_tool_inserts_view_free").Rows(counter)("tool_id") & " : " & objDs.Tables("object_tool_inserts_view_free").Rows.Item(counter)("tool_description"), String)
                                                           ))
                    arrTool_id(counter) = CType(objDs.Tables("object_tool_inserts_view_free").Rows.Item(counter)("tool_id"), String)

                    counter = counter + 1
                Next

            End If
        Catch ex As Exception
            logg("Error load_tools, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    ''' <summary>
    ''' A linear search for an exact match. It returns False unless the id appears in arrTool_id.
    ''' </summary>
    Private Function check_tool_inserts_id(tool_id As String) As Boolean
        check_tool_inserts_id = False
        For iCount As Integer = 0 To arrTool_id.Length - 1
            If tool_id = arrTool_id(iCount) Then
                check_tool_inserts_id = True
                Exit For

            End If
        Next

    End Function

    ''' <summary>
    ''' Selects the combo entry for strOld_insert_id through the shared helper. Save still checks
    ''' that entry against the free list.
    ''' </summary>
    Private Sub btnUse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUse.Click
        choose_value_in_combobox(cmbInsert_id, strOld_insert_id)
    End Sub

    ''' <summary>
    ''' Reopens the on-screen keyboard until a non-blank name is returned. The blank check trims the
    ''' text, but the untrimmed text goes into txtEmployee. sf209_active is passed to the keyboard.
    ''' </summary>
    Private Sub btnOpen_cavity_employee_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpen_cavity_employee.Click
        Dim strReturn_value As String = ""

        Dim bol_ok As Boolean = False
        Try
            While bol_ok = False
                Dim frm_input As New frmKeyboard
                frm_input.show_input_form(strReturn_value, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", TlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, sf209_active, 0, "", False) 'Mitarbeiter Name

                If Trim(strReturn_value) <> "" Then
                    bol_ok = True
                    txtEmployee.Text = strReturn_value

                End If

            End While

        Catch ex As Exception
            logg("Errors occurred in btnOpen_cavity_employee_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    ''' <summary>
    ''' Same loop as for the employee, but for the reason text, with False passed where the employee
    ''' call passes sf209_active.
    ''' </summary>
    Private Sub btnOpen_cavity_reason_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOpen_cavity_reason.Click
        Dim strReturn_value As String = ""

        Dim bol_ok As Boolean = False
        Try
            While bol_ok = False
                Dim frm_input As New frmKeyboard
                frm_input.show_input_form(strReturn_value, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", TlFensavo.Tl(1618), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False) 'reason

                If Trim(strReturn_value) <> "" Then
                    bol_ok = True
                    txtReason.Text = strReturn_value

                End If

            End While

        Catch ex As Exception
            logg("Errors occurred in btnOpen_cavity_reason_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    Private Sub gpbCavity_reduction_Enter(sender As Object, e As EventArgs) Handles gpbCavity_reduction.Enter

    End Sub
End Class
