''' <summary>
''' A touch-screen user control that shows and records trace data for a pallet flag: a current
''' operation and up to five following operations, each with a finished time and a signature. It can
''' also print pallet flags. The constructor stores the card, work order, machine and run mode, then
''' prepares the controls, labels and printer choice. It also hooks four events raised by
''' frmetouch.ucMain to the same routines that the print, reprint, save and UP flag buttons call.
''' Loading a flag ID fetches one row from the objws service and fills the rows up to the first
''' operation that matches this machine. Saving and printing send semicolon-delimited command
''' strings built from the visible fields, and the printing routines update the shared
''' strPallet_flag_printer value.
''' </summary>
Public Class ucSF247
    ''' <summary>
    ''' The card number and work order are set once by the constructor through pCard_no and pWo, and
    ''' are later put into every command string.
    ''' </summary>
    Private strCard_no As String = "", strWO As String = ""
    Private strMachine As String = "", ttTranslate As New Translate_Tables, strRun_mode As String = ""
    ''' <summary>
    ''' bolUP_flag is only written through bolUP_flag_enabled by the pWo setter; the constructor
    ''' reads it to decide whether btnUP_flag stays enabled.
    ''' </summary>
    Private bolUP_flag As Boolean = False, strPart_no As String = "", strPart_description As String = ""
    Private strERP_dep_desc_calling_machine As String, strERP_dep_ID_calling_machine As String, strERP_machine_ID As String
    ''' <summary>
    ''' Holds the flag ID handed to the constructor; ucSF247_Load loads that flag only when this
    ''' value is not zero.
    ''' </summary>
    Private intEntering_pallet_flag_ID As Integer
    ''' <summary>
    ''' _sf308_active and _sf367_active are only read by re_print_pallet_flag, which copies them
    ''' onto the history form.
    ''' </summary>
    Private _sf308_active As Boolean
    Private _sf367_active As Boolean
    Public Property sf308_active() As Boolean
        Get
            Return _sf308_active
        End Get
        Set(ByVal value As Boolean)
            _sf308_active = value
        End Set
    End Property

    Public Property sf367_active() As Boolean
        Get
            Return _sf367_active
        End Get
        Set(ByVal value As Boolean)
            _sf367_active = value
        End Set
    End Property
    Public Property Erp_machine_ID() As String
        Set(ByVal value As String)
            strERP_machine_ID = value
        End Set
        Get
            Erp_machine_ID = strERP_machine_ID
        End Get
    End Property
    Public Property pPart_no() As String
        Set(ByVal value As String)
            strPart_no = value
        End Set
        Get
            pPart_no = strPart_no
        End Get
    End Property
    ''' <summary>
    ''' The value is stored in a String field, so whatever is passed is converted by VB's implicit
    ''' conversion; the text is then concatenated into the PRINT_PALLET_FLAG2 command by
    ''' print_pallet_flag and up_flag_click.
    ''' </summary>
    Public Property pPart_description() As Object
        Get
            pPart_description = strPart_description
        End Get
        Set(ByVal value As Object)
            strPart_description = value
        End Set
    End Property
    Public Property pCard_no() As String
        Set(ByVal aValue As String)
            strCard_no = aValue
        End Set
        Get
            pCard_no = strCard_no
        End Get
    End Property
    Public Property pMachine() As String
        Set(ByVal value As String)
            strMachine = value
        End Set
        Get
            pMachine = strMachine
        End Get
    End Property
    ''' <summary>
    ''' The mode is trimmed and upper-cased on the way in, so " print " is stored as "PRINT" and
    ''' matches the exact comparisons in setup_controls, save_trace_info and ucSF247_Load.
    ''' </summary>
    Public Property pRun_mode() As String
        Set(ByVal value As String)
            strRun_mode = UCase(Trim(value))
        End Set
        Get
            pRun_mode = strRun_mode
        End Get
    End Property
    ''' <summary>
    ''' Setting the work order also decides the UP flag: a first character of "P" or "p" turns it on
    ''' and anything else turns it off. For example, "P4711" gives True and "W4711" gives False.
    ''' </summary>
    Public Property pWo() As String
        Set(ByVal value As String)
            strWO = value
            ' Substring(0, 1) needs at least one character, so an empty or Nothing work order
            ' throws here, and the exception leaves the constructor.
            If UCase(strWO.Substring(0, 1)) = "P" Then
                bolUP_flag_enabled = True
            Else bolUP_flag_enabled = False
            End If
        End Set
        Get
            pWo = strWO

        End Get
    End Property
    ''' <summary>
    ''' This property is private and only the pWo setter writes it, so the UP flag state always
    ''' follows the last work order assigned.
    ''' </summary>
    Private Property bolUP_flag_enabled() As Boolean
        Get
            bolUP_flag_enabled = bolUP_flag
        End Get
        Set(ByVal value As Boolean)
            bolUP_flag = value
        End Set
    End Property
    Public Property ERP_department_desc_calling_machine() As String
        Set(ByVal value As String)
            strERP_dep_desc_calling_machine = value
        End Set
        Get
            ERP_department_desc_calling_machine = strERP_dep_desc_calling_machine
        End Get
    End Property
    Public Property ERP_dep_ID_calling_machine() As String
        Set(ByVal value As String)
            strERP_dep_ID_calling_machine = value
        End Set
        Get
            ERP_dep_ID_calling_machine = strERP_dep_ID_calling_machine
        End Get
    End Property
    Public Property entering_pallet_flag_ID() As Integer
        Set(ByVal value As Integer)
            intEntering_pallet_flag_ID = value
        End Set
        Get
            Return intEntering_pallet_flag_ID
        End Get
    End Property
    ''' <summary>
    ''' The order of the steps matters. Properties are set first because setup_controls reads
    ''' pRun_mode and the UP flag check reads the state that pWo derives. The printer list is filled
    ''' before assign_default_printer_choice selects from it. The translation tables are loaded
    ''' before translate_form uses them.
    ''' </summary>
    Public Sub New(ByVal strMachine_id As String, ByVal strCard_no As String, ByVal wo As String,
                   ByVal run_mode As String, ByVal part_no As String, ByVal part_description As String,
                   ByVal erp_resource As String, ByVal entering_pallet_flag_id As Integer)
        InitializeComponent()
        pMachine = strMachine_id
        pCard_no = strCard_no
        pWo = wo
        pRun_mode = run_mode
        pPart_no = part_no
        pPart_description = part_description
        Erp_machine_ID = erp_resource
        ' Writes the field directly; the effect is the same as going through
        ' entering_pallet_flag_ID.
        Me.intEntering_pallet_flag_ID = entering_pallet_flag_id
        ' Fills cbxSF90_printer_choice, which assign_default_printer_choice later selects from and
        ' the print routines read.
        fill_printer_list(0, Nothing, cbxSF90_printer_choice, Nothing)
        ' Only a work order that starts with "P" keeps the UP flag button usable; in TRACE mode
        ' setup_controls disables it regardless.
        If bolUP_flag_enabled = False Then
            btnUP_flag.Enabled = False
        End If

        setup_controls()
        ttTranslate.load_translation()
        translate_form()
        assign_default_printer_choice()
        assign_erp_machine_department()
        ' All six time fields use the same minute-precision mask that the date prompt in
        ' teCurrent_op_time_MouseDown writes into.
        teNext_op_dep_1_time.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        teNext_op_dep_2_time.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        teNext_op_dep_3_time.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        teNext_op_dep_4_time.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        teNext_op_dep_5_time.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        teCurrent_op_time.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        ' These handlers let the main screen trigger printing, reprinting, saving and UP flag
        ' printing without the user touching this control's own buttons.
        AddHandler frmetouch.ucMain.evtucSF247_PALLET_FLAG, AddressOf print_pallet_flag
        AddHandler frmetouch.ucMain.evtucSF247_REPRINT, AddressOf re_print_pallet_flag
        AddHandler frmetouch.ucMain.evtucSF247_SAVE, AddressOf save_trace_info
        AddHandler frmetouch.ucMain.evtucSF247_UP_PALLET_FLAG, AddressOf up_flag_click
    End Sub
    Private Sub assign_erp_machine_department()
        Dim ds As New DataSet

        Try
            If StrCompany_id = "1001" Then
                If ds.Tables.Contains("tblData") = True Then
                    ERP_department_desc_calling_machine = ds.Tables("tblData").Rows(0)("avd_id")
                    ERP_dep_ID_calling_machine = ds.Tables("tblData").Rows(0)("avd_kod")
                Else
                    ERP_department_desc_calling_machine = ""
                    ERP_dep_ID_calling_machine = ""
                End If
            Else
                ERP_department_desc_calling_machine = "Bearb Gängmaskiner"
                ERP_dep_ID_calling_machine = "1180"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Preselects the printer held in strPallet_flag_printer, which the print routines set from the
    ''' last choice made. Any failure is swallowed and leaves the combobox empty, which makes
    ''' print_pallet_flag and up_flag_click stop with a message.
    ''' </summary>
    Private Sub assign_default_printer_choice()
        Try
            select_value_in_combobox(cbxSF90_printer_choice, strPallet_flag_printer)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Until a flag is loaded, lblCurrent_op_desc shows the machine passed to the constructor; any
    ''' failure here is only logged, so the control still opens with untranslated labels.
    ''' </summary>
    Private Sub translate_form()
        Try
            lblFlag_ID.Text = tlFensavo.Tl(5771)
            lblSign.Text = tlFensavo.Tl(120)
            lblPrinter.Text = tlFensavo.Tl(406)
            lblCurrent_op_desc.Text = pMachine
            btnReg_trace_info.Text = tlFensavo.Tl(5456)
        Catch ex As Exception
            logg("Errors occurred in ucSF247, translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub load_flag_id_data(ByVal flag_id As Integer)
        Dim ds As New DataSet, dr As DataRow
        Dim bolMessed_up As Boolean = False
        Try
            ds = objws.fensavo_get_SF247_data_by_flag_ID(StrCompany_id, StrCompany_key, flag_id)
            If ds_is_valid(ds) = True Then
                dr = ds.Tables(0).Rows(0)
                If Not IsDBNull(dr("machine_id")) Then
                    lblCurrent_op_desc.Text = dr("machine_id").ToString
                Else
                    lblCurrent_op_desc.Text = "<Maskin saknas>"
                End If
                If dr("machine_id").ToString <> strMachine_id And Not IsDBNull(dr("next_dep_desc_1")) AndAlso
                   Trim(dr("next_dep_desc_1")) <> "LAGER" Then
                    lblNext_op_dep_1.Text = dr("next_machine_id_1").ToString
                Else
                    bolMessed_up = True
                End If
                If dr("machine_id").ToString <> strMachine_id And
                   dr("next_machine_id_2").ToString <> strMachine_id And
                   Not IsDBNull(dr("next_dep_desc_2")) AndAlso
                   Trim(dr("next_dep_desc_2")) <> "LAGER" AndAlso bolMessed_up = False Then
                    lblNext_op_dep_2.Text = dr("next_dep_desc_2").ToString
                Else
                    bolMessed_up = True
                End If
                If dr("machine_id").ToString <> strMachine_id And
                    Not IsDBNull(dr("next_dep_desc_3")) AndAlso
                    Trim(dr("next_dep_desc_3")) <> "LAGER" AndAlso bolMessed_up = False Then
                    lblNext_op_dep_3.Text = dr("next_dep_desc_3").ToString
                Else
                    bolMessed_up = True
                End If
                If dr("machine_id").ToString <> strMachine_id And
                    Not IsDBNull(dr("next_dep_desc_4")) AndAlso
                    Trim(dr("next_dep_desc_4")) <> "LAGER" AndAlso bolMessed_up = False Then
                    lblNext_op_dep_4.Text = dr("next_dep_desc_4").ToString
                Else
                    bolMessed_up = True
                End If
                If dr("machine_id").ToString <> strMachine_id And
                    Not IsDBNull(dr("next_dep_desc_5")) AndAlso
                    Trim(dr("next_dep_desc_5")) <> "LAGER" AndAlso bolMessed_up = False Then
                    lblNext_op_dep_5.Text = dr("next_dep_desc_5").ToString
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Resets the layout before each flag is shown. It is called from the constructor, at the start
    ''' of every successful load and after a UP flag is printed, so rows from an earlier flag do not
    ''' stay visible. Signature boxes and the current time are cleared, but the five next-operation
    ''' time boxes are only hidden and keep their text. The run mode then decides the rest: TRACE
    ''' disables printing, and PRINT makes the trace inputs read-only.
    ''' </summary>
    Private Sub setup_controls()

        lblCurrent_op_desc.Visible = False
        teCurrent_op_time.Visible = False
        txtCurrent_op_sign.Visible = False
        lblNext_op_dep_1.Visible = False
        lblNext_op_dep_2.Visible = False
        lblNext_op_dep_3.Visible = False
        lblNext_op_dep_4.Visible = False
        lblNext_op_dep_5.Visible = False
        txtNext_op_dep_1_sign.Visible = False
        txtNext_op_dep_1_sign.Text = ""
        txtNext_op_dep_2_sign.Visible = False
        txtNext_op_dep_2_sign.Text = ""
        txtNext_op_dep_3_sign.Visible = False
        txtNext_op_dep_3_sign.Text = ""
        txtNext_op_dep_4_sign.Visible = False
        txtNext_op_dep_4_sign.Text = ""
        txtNext_op_dep_5_sign.Visible = False
        txtNext_op_dep_5_sign.Text = ""
        txtCurrent_op_sign.Text = ""
        teNext_op_dep_1_time.Visible = False
        teNext_op_dep_2_time.Visible = False
        teNext_op_dep_3_time.Visible = False
        teNext_op_dep_4_time.Visible = False
        teNext_op_dep_5_time.Visible = False
        teCurrent_op_time.Text = ""
        cbxSF90_printer_choice.Text = ""
        ' TRACE mode hides the printer choice, so the print routines, if reached through the
        ' main-screen events, find an empty printer text and stop.
        If pRun_mode = "TRACE" Then
            btnPallet_flag.Enabled = False
            btnUP_flag.Enabled = False
            cbxSF90_printer_choice.Visible = False
            lblPrinter.Visible = False
        End If

        ' In PRINT mode the trace fields are shown for reading only; the values that are displayed
        ' are still what save_trace_info sends.
        If pRun_mode = "PRINT" Then
            lblFlag_ID.Text = tlFensavo.Tl(5786)
            btnReg_trace_info.Enabled = False
            txtCurrent_op_sign.Enabled = False
            teCurrent_op_time.Enabled = False
            teNext_op_dep_1_time.Enabled = False
            teNext_op_dep_2_time.Enabled = False
            teNext_op_dep_3_time.Enabled = False
            teNext_op_dep_4_time.Enabled = False
            teNext_op_dep_5_time.Enabled = False
            txtNext_op_dep_1_sign.Enabled = False
            txtNext_op_dep_2_sign.Enabled = False
            txtNext_op_dep_3_sign.Enabled = False
            txtNext_op_dep_4_sign.Enabled = False
            txtNext_op_dep_5_sign.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Touching the ID field opens the numeric keyboard. A new flag is loaded only when the result
    ''' is numeric and is not "0", so an empty result or "0" leaves the current display as it is.
    ''' </summary>
    Private Sub tePallet_flag_ID_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles tePallet_flag_ID.MouseDown
        Try
            get_numerical_integer_value(tePallet_flag_ID, tlFensavo.Tl(5771))
            If IsNumeric(tePallet_flag_ID.Text) = True Then
                If tePallet_flag_ID.Text <> "0" Then
                    ' The text is converted implicitly to the Integer parameter, but the load
                    ' itself reads tePallet_flag_ID.Text again.
                    load_pallet_flag_ID_data(tePallet_flag_ID.Text)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The service call uses tePallet_flag_ID.Text rather than pallet_flag_id, so callers must put
    ''' the ID into the text box first, as ucSF247_Load and the MouseDown handler do. Nothing is
    ''' changed on screen unless ds_is_valid accepts the returned DataSet.
    ''' </summary>
    Private Sub load_pallet_flag_ID_data(ByVal pallet_flag_id As Integer)
        Dim ds As New DataSet, dr As DataRow
        Dim show_no_of_rows As Integer = 5, strTime As String = "", progress As String = ""
        Try
            If IsNumeric(tePallet_flag_ID.Text) = True Then
                ds = objws.fensavo_get_SF247_data_by_flag_ID(StrCompany_id, StrCompany_key, tePallet_flag_ID.Text)
                If ds_is_valid(ds) = True Then
                    setup_controls()
                    Refresh()
                    dr = ds.Tables(0).Rows(0)
                    Dim bolBreak As Boolean = False
                    ' show_no_of_rows becomes the position of the last non-null next machine
                    ' before the first one that equals Erp_machine_ID. For example, if next
                    ' machine 1 is another machine and next machine 2 is this machine, rows stop
                    ' at 1. A DBNull in between does not stop the scan, so a later non-null
                    ' machine also reveals the empty rows before it.
                    show_no_of_rows = 0
                    If Not IsDBNull(dr("next_machine_id_1")) Then
                        ' This check trims the column value, but the break checks below compare it
                        ' untrimmed. A value of "M1 " against Erp_machine_ID "M1" therefore
                        ' neither raises the count nor stops the scan. In the other direction, a
                        ' DBNull column reads as "", so it stops the scan when Erp_machine_ID is
                        ' empty.
                        If Trim(dr("next_machine_id_1").ToString) <> Erp_machine_ID Then
                            show_no_of_rows = 1
                        End If
                    End If
                    If Erp_machine_ID = dr("next_machine_id_1").ToString Then
                        bolBreak = True
                        logg("bolBreak = True 1", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    If bolBreak = False Then
                        If Not IsDBNull(dr("next_machine_id_2")) Then
                            If Trim(dr("next_machine_id_2").ToString) <> Erp_machine_ID Then
                                show_no_of_rows = 2
                            End If
                        End If
                    End If
                    If Erp_machine_ID = dr("next_machine_id_2").ToString Then
                        bolBreak = True
                        logg("bolBreak = True 2", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    If bolBreak = False Then
                        If Not IsDBNull(dr("next_machine_id_3")) Then
                            If Trim(dr("next_machine_id_3").ToString) <> Erp_machine_ID Then
                                show_no_of_rows = 3
                            End If
                        End If
                    End If
                    If Erp_machine_ID = dr("next_machine_id_3").ToString Then
                        bolBreak = True
                        logg("bolBreak = True 3", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    If bolBreak = False Then
                        If Not IsDBNull(dr("next_machine_id_4")) Then
                            If Trim(dr("next_machine_id_4").ToString) <> Erp_machine_ID Then
                                show_no_of_rows = 4
                            End If
                        End If
                    End If
                    If Erp_machine_ID = dr("next_machine_id_4").ToString Then
                        bolBreak = True
                        logg("bolBreak = True 4", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    If bolBreak = False Then
                        If Not IsDBNull(dr("next_machine_id_5")) Then
                            If Trim(dr("next_machine_id_5").ToString) <> Erp_machine_ID Then
                                show_no_of_rows = 5
                            End If
                        End If
                    End If
                    If Erp_machine_ID = dr("next_machine_id_5").ToString Then
                        bolBreak = True
                        logg("bolBreak = True 5", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    ' Diagnostic logging has its own Try so that a missing column cannot abort the
                    ' display; progress records the last step reached, which then appears in the
                    ' failure log.
                    Try
                        logg("Erp_machine_ID [" & Erp_machine_ID & "], show_no_of_rows [" & show_no_of_rows.ToString & "], Erp_machine_ID = next_machine_id_2.tostring [" & (Erp_machine_ID = dr("next_machine_id_2").ToString).ToString & "] ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        progress = "1"
                        logg("next_machine_id_1 [" & dr("next_machine_id_1").ToString & "], lblNext_op_dep_1.Visible [" & lblNext_op_dep_1.Visible.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        progress = "2"
                        logg("next_machine_id_2 [" & dr("next_machine_id_2").ToString & "], lblNext_op_dep_2.Visible [" & lblNext_op_dep_2.Visible.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        progress = "3"
                        logg("next_machine_id_3 [" & dr("next_machine_id_3").ToString & "], lblNext_op_dep_3.Visible [" & lblNext_op_dep_3.Visible.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        progress = "4"
                        logg("next_machine_id_4 [" & dr("next_machine_id_4").ToString & "], lblNext_op_dep_4.Visible [" & lblNext_op_dep_4.Visible.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        progress = "5"
                        logg("next_machine_id_5 [" & dr("next_machine_id_5").ToString & "], lblNext_op_dep_5.Visible [" & lblNext_op_dep_5.Visible.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Catch
                        logg("Failed logging debug-data ... Progress [" & progress & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try


                    ' Builds a print-date-plus-time string; DBNull in either column falls back to
                    ' Now. Hour, minute and second are not zero-padded, so 9 h 5 min 3 s gives
                    ' "9:5:3".
                    strTime = IIf(IsDBNull(dr("print_date")), Now, dr("print_date")) & " "
                    strTime = strTime & DatePart(DateInterval.Hour, IIf(IsDBNull(dr("print_time")), Now, dr("print_time"))) & ":"
                    strTime = strTime & DatePart(DateInterval.Minute, IIf(IsDBNull(dr("print_time")), Now, dr("print_time"))) & ":"
                    strTime = strTime & DatePart(DateInterval.Second, IIf(IsDBNull(dr("print_time")), Now, dr("print_time")))
                    teCurrent_op_time.Text = strTime
                    txtCurrent_op_sign.Text = IIf(IsDBNull(dr("op_signature")), "", dr("op_signature"))
                    ' The label joins the machine ID, the object description and a translated
                    ' suffix; this text and the five next-operation labels are built the same way.
                    lblCurrent_op_desc.Text = dr("machine_id") & " " & dr("object_description").ToString & "-" & tlFensavo.Tl(5944) & ":"
                    lblCurrent_op_desc.Visible = True
                    txtCurrent_op_sign.Text = IIf(IsDBNull(dr("op_signature")), "", dr("op_signature"))
                    ' This replaces the print-date text set above, so the time shown comes from
                    ' op_finished_date, or from Now when that column is DBNull.
                    teCurrent_op_time.Text = IIf(IsDBNull(dr("op_finished_date")), Now, dr("op_finished_date"))
                    teCurrent_op_time.Visible = True
                    txtCurrent_op_sign.Visible = True
                    ' Rows are revealed cumulatively: with show_no_of_rows = 3, rows 1, 2 and 3
                    ' are filled and shown, while rows 4 and 5 stay hidden from setup_controls.
                    If show_no_of_rows > 0 Then
                        lblNext_op_dep_1.Text = dr("next_machine_id_1") & " " & dr("next_machine_1_desc") & "-" & tlFensavo.Tl(5944) & ":"
                        lblNext_op_dep_1.Visible = True
                        txtNext_op_dep_1_sign.Text = IIf(IsDBNull(dr("op_signature_next_1")), "", dr("op_signature_next_1"))
                        ' A DBNull finished date shows the current time, and build_command_string
                        ' would send that time if the trace is saved without editing.
                        teNext_op_dep_1_time.Text = IIf(IsDBNull(dr("op_finished_date_next_1")), Now, dr("op_finished_date_next_1"))
                        teNext_op_dep_1_time.Visible = True
                        txtNext_op_dep_1_sign.Visible = True
                    End If
                    If show_no_of_rows > 1 Then
                        lblNext_op_dep_2.Text = dr("next_machine_id_2") & " " & dr("next_machine_2_desc") & "-" & tlFensavo.Tl(5944) & ":"
                        lblNext_op_dep_2.Visible = True
                        txtNext_op_dep_2_sign.Text = IIf(IsDBNull(dr("op_signature_next_2")), "", dr("op_signature_next_2"))
                        teNext_op_dep_2_time.Text = IIf(IsDBNull(dr("op_finished_date_next_2")), Now, dr("op_finished_date_next_2"))
                        teNext_op_dep_2_time.Visible = True
                        txtNext_op_dep_2_sign.Visible = True
                    End If
                    If show_no_of_rows > 2 Then
                        lblNext_op_dep_3.Text = dr("next_machine_id_3") & " " & dr("next_machine_3_desc") & "-" & tlFensavo.Tl(5944) & ":"
                        lblNext_op_dep_3.Visible = True
                        txtNext_op_dep_3_sign.Text = IIf(IsDBNull(dr("op_signature_next_3")), "", dr("op_signature_next_3"))
                        teNext_op_dep_3_time.Text = IIf(IsDBNull(dr("op_finished_date_next_3")), Now, dr("op_finished_date_next_3"))
                        teNext_op_dep_3_time.Visible = True
                        txtNext_op_dep_3_sign.Visible = True
                    End If
                    If show_no_of_rows > 3 Then
                        lblNext_op_dep_4.Text = dr("next_machine_id_4") & " " & dr("next_machine_4_desc") & "-" & tlFensavo.Tl(5944) & ":"
                        lblNext_op_dep_4.Visible = True
                        txtNext_op_dep_4_sign.Text = IIf(IsDBNull(dr("op_signature_next_4")), "", dr("op_signature_next_4"))
                        teNext_op_dep_4_time.Text = IIf(IsDBNull(dr("op_finished_date_next_4")), Now, dr("op_finished_date_next_4"))
                        teNext_op_dep_4_time.Visible = True
                        txtNext_op_dep_4_sign.Visible = True
                    End If
                    If show_no_of_rows > 4 Then
                        lblNext_op_dep_5.Text = dr("next_machine_id_5") & " " & dr("next_machine_5_desc") & "-" & tlFensavo.Tl(5944) & ":"
                        lblNext_op_dep_5.Visible = True
                        txtNext_op_dep_5_sign.Text = IIf(IsDBNull(dr("op_signature_next_5")), "", dr("op_signature_next_5"))
                        teNext_op_dep_5_time.Text = IIf(IsDBNull(dr("op_finished_date_next_5")), Now, dr("op_finished_date_next_5"))
                        teNext_op_dep_5_time.Visible = True
                        txtNext_op_dep_5_sign.Visible = True
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in ucSF247, load_pallet_flag_ID_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Repaints and pumps messages even after a failed load, so the cleared or filled rows
        ' appear at once.
        Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Opens the on-screen text keyboard prefilled with the control's text, then writes back
    ''' whatever strValue holds with no check. Errors are only logged and leave the text unchanged.
    ''' </summary>
    Private Sub get_string_value(ByRef ctrl As Control, header As String)
        Dim objKeyboard As New frmKeyboard, strValue As String = ""

        Try
            objKeyboard.show_input_form(strValue, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch",
                                        header, 0, 0, Nothing, "", Nothing, Nothing, ctrl.Text, False, False, Nothing, Nothing, False, False, False, 0, "", False)

            ctrl.Text = strValue
        Catch ex As Exception
            logg("Errors occurred in get_string_value, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Writes the keyboard result back only when IsNumeric accepts it and clears the control
    ''' otherwise. IsNumeric also accepts forms such as "1.5", so the result is not guaranteed to be
    ''' a whole number.
    ''' </summary>
    Private Sub get_numerical_integer_value(ByRef ctrl As Control, header As String)
        Dim objKeyboard As New frmKeyboard, strValue As String

        Try
            objKeyboard.show_input_form(strValue, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch",
                                        header, 0, 0, Nothing, "", Nothing, Nothing, ctrl.Text, False, False, Nothing, Nothing, False, False, True, 0, "", False)

            If IsNumeric(strValue) Then
                ctrl.Text = strValue.ToString
            Else
                ctrl.Text = ""
            End If

        Catch ex As Exception
            logg("Errors occurred in get_numerical_value, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub get_numerical_double_value(ByRef ctrl As Control, header As String)
        Dim objKeyboard As New frmKeyboard, strValue As String

        Try
            objKeyboard.show_input_form(strValue, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch",
                                        header, 0, 0, Nothing, "", Nothing, Nothing, ctrl.Text, False, False, Nothing, Nothing, False, False, True, 0, "", False)

            If IsNumeric(strValue) Then
                ctrl.Text = strValue
            Else
                ctrl.Text = ""
            End If

        Catch ex As Exception
            logg("Errors occurred in get_numerical_double_value, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnPrint_standard_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub tePallet_flag_ID_EditValueChanged(sender As Object, e As EventArgs) Handles tePallet_flag_ID.EditValueChanged
    End Sub

    Private Sub txtNext_op_dep_1_sign_EditValueChanged(sender As Object, e As EventArgs) Handles txtNext_op_dep_1_sign.EditValueChanged
    End Sub

    ''' <summary>
    ''' One handler serves all five next-operation signature boxes; sender is the box that was
    ''' touched, and it receives the typed text.
    ''' </summary>
    Private Sub txtNext_op_dep_1_sign_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtNext_op_dep_5_sign.MouseDown, txtNext_op_dep_4_sign.MouseDown, txtNext_op_dep_3_sign.MouseDown, txtNext_op_dep_2_sign.MouseDown, txtNext_op_dep_1_sign.MouseDown
        get_string_value(sender, tlFensavo.Tl(3480))
    End Sub

    Private Sub btnReg_trace_info_Click(sender As Object, e As EventArgs) Handles btnReg_trace_info.Click
        save_trace_info()
    End Sub
    ''' <summary>
    ''' Saves the displayed trace as a TRACE command. The first field of the reply must be "OK" in
    ''' any case; the second field is logged as the new ID. In PRINT mode it then builds and prints
    ''' a pallet flag for the pallet chosen on the main form. The Finally block clears the
    ''' running-order buffer on every path, including the early Exit Sub returns. The parent form is
    ''' disposed only when bolSuccess is still True at the end.
    ''' </summary>
    Private Sub save_trace_info()
        Dim strTrace_start_stop_data As String = "", strResp As String = "", bolStop As Boolean = False
        Dim intPallet_flag_no As Integer = -1,
            pallet_flag_command_string As String = "", op_signature_next_5 As String = "",
            op_signature_current As String = "",
            op_finished_date_current As String = "",
            op_finished_date_next_5 As String = ""
        Dim bolSuccess As Boolean = False
        Try
            If validate_values() = False Then
                Exit Sub
            End If

            strTrace_start_stop_data = build_command_string("TRACE")
            strResp = objws.fensavo_create_SF247_trace_record(StrCompany_id, StrCompany_key, strTrace_start_stop_data)
            ' A reply other than "OK" shows a message and exits before bolSuccess is set, so the
            ' form stays open for another try.
            If UCase(divide(strResp, ";")(0)) <> "OK" Then
                show_three_second_message(tlFensavo.Tl(5447), ParentForm, Nothing, 3)
                Exit Sub
            Else
                logg("btnPrint_OP_flag_Click : New palletflagID : [" & divide(strResp, ";")(1) & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                If pRun_mode = "TRACE" Then
                    show_three_second_message(tlFensavo.Tl(5457), ParentForm, Nothing, 3)
                End If
                bolSuccess = True
            End If
            If pRun_mode = "PRINT" Then
                intPallet_flag_no = frmetouch.get_selected_pallet_flag_no

                ' A result of -1 means no pallet flag is selected on the main form. Leaving here
                ' skips the dispose, even though the trace record was already created.
                If intPallet_flag_no = -1 Then
                    MsgBox(tlFensavo.Tl(2882), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Exit Sub
                End If

                ' The fields are picked from build_command_string's layout by position. Field 0 is
                ' the mode, 1 the flag ID, 2 the current time, 3–7 the next times, 8–12 the next
                ' signatures, 13 the work order, 14 the card and 15 the current signature. So 12
                ' is the fifth signature and 7 the fifth time.
                op_signature_next_5 = divide(strTrace_start_stop_data, ";")(12)
                op_finished_date_current = divide(strTrace_start_stop_data, ";")(2)
                op_signature_current = divide(strTrace_start_stop_data, ";")(15)
                op_finished_date_next_5 = divide(strTrace_start_stop_data, ";")(7)
                pallet_flag_command_string = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & strCard_no & ";" & op_finished_date_next_5 & ";" & _
                    "0;0;0;" & intPallet_flag_no.ToString & ";" & op_signature_next_5 & ";" & op_finished_date_current & ";" & _
                    op_signature_current & ";" & StrCompany_id & ";" & "*0/0*" & ";" & "" & ";" & _
                    "" & ";0;"
                objws.sf90_create_pallet_flag_record_16_1_59(StrCompany_id, StrCompany_key, pallet_flag_command_string, False)

                ' The service result is converted to a string and then, as an If condition, to
                ' Boolean; "True" keeps bolSuccess True and "False" clears it. The ID printed is
                ' the one returned by the trace call above.
                If CStr(objws.create_SF90_pallet_flag_file_16_1_116(StrCompany_id, StrCompany_key, divide(strResp, ";")(1), strPallet_flag_printer, False, bolStop)) Then
                    bolSuccess = True
                Else
                    bolSuccess = False
                End If
            End If

        Catch ex As Exception
            bolSuccess = False
            logg("Exception occurred in ucSF247, save_trace_info, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            If objws.fensavo_clear_running_order_buffer(StrCompany_id, StrCompany_key) = False Then
                logg("ucSF247 : Failed clearing runnning orders buffer when calling fensavo_clear_running_order_buffer .", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

        End Try
        If bolSuccess = True Then
            ParentForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the semicolon-terminated command: mode, flag ID, six times, five signatures, work
    ''' order, card, current signature and the raw current-time text. Each empty time becomes
    ''' "1900-01-01" before being reformatted to seconds precision. If CDate cannot parse a time,
    ''' the exception is logged and the part built so far is returned, and callers send it as it is.
    ''' </summary>
    Private Function build_command_string(strPrint_mode As String) As String
        Dim strtmp As String = ""
        Try
            strtmp = strPrint_mode & ";"
            strtmp = strtmp & tePallet_flag_ID.Text & ";"
            strtmp = strtmp & Format(CDate(IIf(String.IsNullOrEmpty(teCurrent_op_time.Text) = True, "1900-01-01", teCurrent_op_time.Text)), "yyyy-MM-dd HH:mm:ss") & ";" ' op_finished_date_current
            strtmp = strtmp & Format(CDate(IIf(String.IsNullOrEmpty(teNext_op_dep_1_time.Text) = True, "1900-01-01", teNext_op_dep_1_time.Text)), "yyyy-MM-dd HH:mm:ss") & ";"
            strtmp = strtmp & Format(CDate(IIf(String.IsNullOrEmpty(teNext_op_dep_2_time.Text) = True, "1900-01-01", teNext_op_dep_2_time.Text)), "yyyy-MM-dd HH:mm:ss") & ";"
            strtmp = strtmp & Format(CDate(IIf(String.IsNullOrEmpty(teNext_op_dep_3_time.Text) = True, "1900-01-01", teNext_op_dep_3_time.Text)), "yyyy-MM-dd HH:mm:ss") & ";"
            strtmp = strtmp & Format(CDate(IIf(String.IsNullOrEmpty(teNext_op_dep_4_time.Text) = True, "1900-01-01", teNext_op_dep_4_time.Text)), "yyyy-MM-dd HH:mm:ss") & ";"
            strtmp = strtmp & Format(CDate(IIf(String.IsNullOrEmpty(teNext_op_dep_5_time.Text) = True, "1900-01-01", teNext_op_dep_5_time.Text)), "yyyy-MM-dd HH:mm:ss") & ";"
            strtmp = strtmp & txtNext_op_dep_1_sign.Text & ";"
            strtmp = strtmp & txtNext_op_dep_2_sign.Text & ";"
            strtmp = strtmp & txtNext_op_dep_3_sign.Text & ";"
            strtmp = strtmp & txtNext_op_dep_4_sign.Text & ";"
            strtmp = strtmp & txtNext_op_dep_5_sign.Text & ";"
            strtmp = strtmp & pWo & ";"
            strtmp = strtmp & pCard_no & ";"
            strtmp = strtmp & txtCurrent_op_sign.Text & ";"
            ' This last field is the unformatted text of the current-time box, unlike field 2,
            ' which is the reformatted copy of the same value.
            strtmp = strtmp & teCurrent_op_time.Text & ";"
        Catch ex As Exception
            logg("Exception occurred in ucSF247, build_command_string, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return strtmp
    End Function
    Private Function validate_values() As Boolean
        Return True
    End Function

    Private Sub teNext_op_dep_1_time_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnPallet_flag_Click(sender As Object, e As EventArgs) Handles btnPallet_flag.Click
        print_pallet_flag()
    End Sub
    ''' <summary>
    ''' Prints a pallet flag for the ID typed in the field. It first requires a printer choice. It
    ''' then makes sure a trace record exists for the card, creating one from a TRACE command if the
    ''' service does not answer "OK". Finally it asks the service for a flag record and has
    ''' frmetouch write the print file.
    ''' </summary>
    Private Sub print_pallet_flag()
        Dim strtmp As String = "", intPallet_flag_no As Integer = -1, strSql As String = "",
            pallet_flag_ID As Integer = -1
        Try
            If cbxSF90_printer_choice.Text = "" Then
                show_three_second_message(tlFensavo.Tl(2718), ParentForm, Nothing, 3)
                Exit Sub
            End If
            If objws.fensavo_is_SF247_trace_record_created(StrCompany_id, StrCompany_key, pCard_no) <> "OK" Then
                strtmp = build_command_string("TRACE")
                If divide(objws.fensavo_create_SF247_trace_record(StrCompany_id, StrCompany_key, strtmp), ";")(0) <> "OK" Then
                    logg("print_pallet_flag : Failed creating tracerecord when printing palletflag from SF247", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    show_three_second_message(tlFensavo.Tl(5458), Parent, Nothing, 3)
                    Exit Sub
                End If
            End If
            ' CInt throws on an empty or non-numeric ID; the Catch logs it, and nothing is
            ' printed.
            pallet_flag_ID = CInt(Me.tePallet_flag_ID.Text)
            If pallet_flag_ID <> -1 Then
                ' Storing the choice in the shared strPallet_flag_printer makes it the printer
                ' that assign_default_printer_choice preselects in a later instance.
                strPallet_flag_printer = cbxSF90_printer_choice.Text
                strSql = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & pCard_no & ";" & strPallet_flag_printer & ";" & _
                    "0;0;0;" & pallet_flag_ID.ToString & ";" & pWo & ";" & pPart_no & ";" & _
                    pPart_description & ";" & StrCompany_id & ";" & "*0/0*" & ";" & "" & ";" & _
                    ";" & "0" & ";"
                ' The service returns the new flag number or -1. The last argument falls back to
                ' -1 for non-numeric text, although CInt above has already required a number.
                intPallet_flag_no = objws.sf90_create_pallet_flag_record_16_1_124(StrCompany_id, StrCompany_key, strSql, False, IIf(Not IsNumeric(Me.tePallet_flag_ID.Text), -1, Me.tePallet_flag_ID.Text))
                If intPallet_flag_no <> -1 Then
                    If frmetouch.create_SF90_pallet_flag_file(intPallet_flag_no, strPallet_flag_printer, False, False, True) = True Then
                        show_three_second_message(tlFensavo.Tl(5459), ParentForm, Nothing, 3)
                    End If
                Else
                    show_three_second_message(tlFensavo.Tl(5460), ParentForm, Nothing, 3)
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in print_pallet_flag, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Touching the current signature box opens the same text keyboard and prompt as the
    ''' next-operation signature boxes.
    ''' </summary>
    Private Sub txtCurrent_op_sign_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtCurrent_op_sign.MouseDown
        get_string_value(sender, tlFensavo.Tl(3480))
    End Sub

    Private Sub btnUP_flag_Click(sender As Object, e As EventArgs) Handles btnUP_flag.Click
        up_flag_click()

    End Sub

    ''' <summary>
    ''' Works like print_pallet_flag, with two differences. The pallet number comes from the
    ''' service's next pallet number for the card instead of the ID field. After a successful print
    ''' file, setup_controls clears the rows so that the next UP flag starts from an empty layout.
    ''' </summary>
    Private Sub up_flag_click()
        Dim strtmp As String = "", intPallet_flag_no As Integer = -1, strSql As String = "",
            pallet_flag_ID As Integer = -1
        Try
            If cbxSF90_printer_choice.Text = "" Then
                show_three_second_message(tlFensavo.Tl(2718), Parent, Nothing, 3)
                Exit Sub
            End If
            If objws.fensavo_is_SF247_trace_record_created(StrCompany_id, StrCompany_key, pCard_no) <> "OK" Then
                strtmp = build_command_string("TRACE")
                If divide(objws.fensavo_create_SF247_trace_record(StrCompany_id, StrCompany_key, strtmp), ";")(0) <> "OK" Then
                    logg("up_flag_click : Failed creating tracerecord when printing palletflag from SF247", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    show_three_second_message(tlFensavo.Tl(5458), ParentForm, Nothing, 3)
                    Exit Sub
                End If
            End If
            pallet_flag_ID = objws.fensavo_get_next_pallet_no_for_card(StrCompany_id, StrCompany_key, pCard_no)
            If pallet_flag_ID <> -1 Then
                strPallet_flag_printer = cbxSF90_printer_choice.Text
                strSql = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & pCard_no & ";" & strPallet_flag_printer & ";" & _
                    "0;0;0;" & pallet_flag_ID.ToString & ";" & pWo & ";" & pPart_no & ";" & _
                    pPart_description & ";" & StrCompany_id & ";" & "*0/0*" & ";" & "" & ";" & _
                  ";" & "0" & ";"
                ' The typed flag ID text is passed unchecked as the last argument; only
                ' pallet_flag_ID, returned by the service, is checked against -1.
                intPallet_flag_no = objws.sf90_create_pallet_flag_record_16_1_124(StrCompany_id, StrCompany_key, strSql, False, Me.tePallet_flag_ID.Text)
                If intPallet_flag_no <> -1 Then
                    If frmetouch.create_SF90_pallet_flag_file(intPallet_flag_no, strPallet_flag_printer, False, True, False) = True Then
                        show_three_second_message(tlFensavo.Tl(5459), ParentForm, Nothing, 3)
                        setup_controls()
                    End If
                Else
                    show_three_second_message(tlFensavo.Tl(5460), ParentForm, Nothing, 3)
                End If
            End If
        Catch ex As Exception
            logg("Exception occurred in up_flag_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnRe_print_pallet_flag_Click(sender As Object, e As EventArgs) Handles btnRe_print_pallet_flag.Click
        re_print_pallet_flag()

    End Sub
    ''' <summary>
    ''' Opens the pallet flag history dialog for this machine so that an earlier flag can be printed
    ''' again. It requires a selected item in the printer combobox, which is stricter than the text
    ''' check used by the other print routines. The dialog gets the same size as the host form and
    ''' is disposed in Finally, whatever happens.
    ''' </summary>
    Private Sub re_print_pallet_flag()
        Dim frmPallet_flag_history As frmPallet_flag_history
        If cbxSF90_printer_choice.SelectedItem IsNot Nothing Then
            strPallet_flag_printer = cbxSF90_printer_choice.SelectedItem.ToString
        Else
            show_three_second_message(tlFensavo.Tl(5322), ParentForm, Nothing, 3)
            Exit Sub
        End If
        frmPallet_flag_history = New frmPallet_flag_history(strMachine_id, False)
        Try

            ' The history form gets the SF308 and SF367 flags set by the host, while SF90 is
            ' always switched on from here.
            frmPallet_flag_history.sf367_active = sf367_active
            frmPallet_flag_history.sf308_active = sf308_active
            frmPallet_flag_history.SF90_active = True
            frmPallet_flag_history.pallet_flag_printer = strPallet_flag_printer
            frmPallet_flag_history.Size = ParentForm.Size
            frmPallet_flag_history.StartPosition = FormStartPosition.CenterScreen
            frmPallet_flag_history.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in btnRe_print_pallet_flag_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            frmPallet_flag_history.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Comparing an Integer with Nothing compares it with 0, so a preloaded flag ID of 0 means that
    ''' no flag is loaded. The text box is set before the load because load_pallet_flag_ID_data
    ''' reads it.
    ''' </summary>
    Private Sub ucSF247_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If entering_pallet_flag_ID <> Nothing Then
                tePallet_flag_ID.Text = entering_pallet_flag_ID
                load_pallet_flag_ID_data(entering_pallet_flag_ID)
            End If
            ' In PRINT mode the flag cannot be switched after opening, so the printed pallet flag
            ' matches the trace that was loaded.
            If strRun_mode = "PRINT" Then
                tePallet_flag_ID.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub teCurrent_op_time_EditValueChanged(sender As Object, e As EventArgs) Handles teCurrent_op_time.EditValueChanged

    End Sub

    ''' <summary>
    ''' One handler serves the current time and all five next times. It opens the touch date prompt
    ''' at hour precision, starting from the field's value.
    ''' </summary>
    Private Sub teCurrent_op_time_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles teCurrent_op_time.MouseDown, teNext_op_dep_5_time.MouseDown,
        teNext_op_dep_4_time.MouseDown, teNext_op_dep_3_time.MouseDown, teNext_op_dep_2_time.MouseDown, teNext_op_dep_1_time.MouseDown
        Dim resultDate As DateTime, emptyDate As DateTime = Nothing

        Try
            ' Prompt the user for the new date
            resultDate = TouchInput.PromptDate(CDate(sender.Text), TouchInput.DatePrecision.Hour)

            ' emptyDate is DateTime.MinValue, so a prompt result equal to MinValue leaves the
            ' field unchanged.
            If resultDate <> emptyDate Then
                sender.Text = resultDate.ToString
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
