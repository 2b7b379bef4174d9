' Lets a user split one recorded machine stop into two back-to-back parts, each with its own stop
' reason, by choosing what percentage of the stop's duration goes to part 1. A caller sets
' company_id, and optionally card_no, and then calls show_input_form. That method lays out the
' dialog with init_version, loads the stop's times and current reason through fill_form_data and
' the group list through fill_stop_reason_categories, and shows the dialog modally. The trackbar
' and the four arrow picture boxes drive trbStop_reason_divide_ValueChanged, which writes both
' parts' time ranges into labels, and btnSplit_stop_reason_Click sends those label texts with the
' two chosen codes to the service. Reasons are picked either from combo boxes filled by
' load_stop_reason_by_group or through keyboard search forms, and both paths get their lists from
' split_stop_reason_get_stop_reason_list.
Imports System.Globalization
Public Class frmSplit_stop_reason

  Dim arlStop_reason_categories As New ArrayList   'stop reason categories (code, description, index)
  Dim arlStop_reasons_1 As New ArrayList           'stop reasons for category 1
  Dim arlStop_reasons_2 As New ArrayList           'stop reasons for category 2
  ''' <summary>
  ''' Length of the original stop in whole seconds, set by fill_form_data and read by
  ''' trbStop_reason_divide_ValueChanged; it stays 0 if loading fails, so both parts then show 0
  ''' hours and part 1 ends at its start.
  ''' </summary>
  Dim dblTotal_stop_time As Double = 0
  ''' <summary>
  ''' Stop number being split, exposed as stop_number; it is sent with the split and used for the
  ''' statistics recalculation.
  ''' </summary>
  Dim stop_no_splitted As Integer
  Dim machine_stop_category As String
  ''' <summary>
  ''' Group codes for part 1 and part 2, preset from the original stop in show_input_form and
  ''' replaced by the group search; the stop code search reads them to pick which reasons to list.
  ''' </summary>
  Dim strStop_reason_group_1 As String
  Dim strStop_reason_group_2 As String
  ''' <summary>
  ''' Stop codes for the two parts, kept in step with the search text boxes, although
  ''' btnSplit_stop_reason_Click rereads the text boxes itself.
  ''' </summary>
  Dim strStop_reason_code_1 As String
  Dim strStop_reason_code_2 As String
  ''' <summary>
  ''' Replaced by the caller's application name in init_version; the split button branches on it and
  ''' uses it as its message caption.
  ''' </summary>
  Dim strSelection_method As String = "fensavo_etouch"
  Dim dtStart_time_org_stop As DateTime
  Dim dtEnd_time_org_stop As DateTime
  ''' <summary>
  ''' Code of the original stop's preset group, or empty when the service returns none.
  ''' </summary>
  Dim strStop_reason_group_org_stop As String = ""
  ''' <summary>
  ''' Parallel arrays from the caller: the description for arrStop_code(i) is
  ''' arrStop_code_descripiton(i).
  ''' </summary>
  Dim arrStop_code() As String
  Dim arrStop_code_descripiton() As String
  Dim strMachine_id As String = ""
  Dim intStop_number As Integer
  Dim strStop_code As String
  Dim strCompany_id As String
  Dim strCard_no As String
  ''' <summary>
  ''' Set in the Load handler from settings: a non-empty setting value gives True, an empty one
  ''' False.
  ''' </summary>
  Dim bolLoad_searchable_groups As Boolean = False
  Dim bolLoad_searchable_stopreasons As Boolean = False

  ''' <summary>
  ''' The Load handler overwrites this flag from the divide_stop setting preload_stopreasons.
  ''' </summary>
  Public Property load_searchable_stopreasons As Boolean
    Get
      Return bolLoad_searchable_stopreasons
    End Get
    Set(value As Boolean)
      bolLoad_searchable_stopreasons = value
    End Set
  End Property

  ''' <summary>
  ''' The Load handler overwrites this flag from the divide_stop setting preload_stopreason_groups.
  ''' </summary>
  Public Property load_searchable_groups As Boolean
    Get
      Return bolLoad_searchable_groups
    End Get
    Set(value As Boolean)
      bolLoad_searchable_groups = value
    End Set
  End Property


  ''' <summary>
  ''' When non-empty after a successful split, statistics are recalculated by card number instead of
  ''' by machine and stop.
  ''' </summary>
  Public Property card_no As String
    Get
      Return strCard_no
    End Get
    Set(value As String)
      strCard_no = value
    End Set
  End Property

  ''' <summary>
  ''' Must be set before show_input_form, since every service call in this form passes
  ''' strCompany_id.
  ''' </summary>
  Public Property company_id As String
    Get
      Return Me.strCompany_id
    End Get
    Set(value As String)
      strCompany_id = value
    End Set
  End Property

  Public Property machine_id As String
    Get
      Return Me.strMachine_id
    End Get
    Set(value As String)
      strMachine_id = value
    End Set
  End Property

  ''' <summary>
  ''' Reads and writes stop_no_splitted, the same field show_input_form fills from its stop_no
  ''' argument.
  ''' </summary>
  Public Property stop_number As Integer
    Get
      Return stop_no_splitted
    End Get
    Set(value As Integer)
      stop_no_splitted = value
    End Set
  End Property

  Public Property stop_code As String
    Get
      Return strStop_code
    End Get
    Set(value As String)
      strStop_code = value
    End Set
  End Property

  ''' <summary>
  ''' Translates the captions and derives the two preload flags from the divide_stop settings; an
  ''' error is only logged, so the dialog still opens.
  ''' </summary>
  Private Sub frmSplit_stop_reason_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    Try

      'init
      translate_form()

      ' A setting counts as on when get_multitable_value returns any non-empty text.
      If get_multitable_value("divide_stop", "preload_stopreason_groups") = "" Then
        Me.bolLoad_searchable_groups = False
      Else
        Me.bolLoad_searchable_groups = True
      End If

      If get_multitable_value("divide_stop", "preload_stopreasons") = "" Then
        Me.bolLoad_searchable_stopreasons = False
      Else
        Me.bolLoad_searchable_stopreasons = True

      End If

    Catch ex As Exception
      logg("Errors occurred in frmSplit_stop_reason_Load, message : " & ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' Builds each caption from tlFensavo lookups and appends ' 1' or ' 2' so the two parts' controls
  ''' read alike; trbStop_reason_divide_ValueChanged later rewrites the total-time labels set here
  ''' with the same prefix plus hours.
  ''' </summary>
  Private Sub translate_form()

    Try

      lblStop_reason_divide_stop1.Text = tlFensavo.Tl(423) & " 1"
      lblStop_reason_divide_stop2.Text = tlFensavo.Tl(423) & " 2"

      lblStop_reason_divide.Text = tlFensavo.Tl(1563)
      lblChosen_stop_reason_header.Text = tlFensavo.Tl(1564) & ":"
      lblChosen_stop_reason_stop_code.Text = tlFensavo.Tl(15)
      lblChosen_stop_reason_start.Text = tlFensavo.Tl(92) & " " & tlFensavo.Tl(110)
      lblChosen_stop_reason_end.Text = tlFensavo.Tl(92) & " " & tlFensavo.Tl(1566)

      lblStop_reason_divide_total_time1.Text = tlFensavo.Tl(1567) & LCase(tlFensavo.Tl(168)) & " 1 :"
      lblStop_reason_divide_total_time2.Text = tlFensavo.Tl(1567) & LCase(tlFensavo.Tl(168)) & " 2 :"
      lblDivide_stop_reason_start_time1.Text = tlFensavo.Tl(51) & " " & tlFensavo.Tl(92) & " 1:"
      lblDivide_stop_reason_start_time2.Text = tlFensavo.Tl(51) & " " & tlFensavo.Tl(92) & " 2:"
      lblDivide_stop_reason_end_time1.Text = tlFensavo.Tl(53) & " " & tlFensavo.Tl(92) & " 1:"
      lblDivide_stop_reason_end_time2.Text = tlFensavo.Tl(53) & " " & tlFensavo.Tl(92) & " 2:"

      lblStop_reason_divide_group_1.Text = tlFensavo.Tl(1568)
      lblStop_reason_divide_group_2.Text = tlFensavo.Tl(1568)

      lblStop_reason_divide_stop_reason_1.Text = tlFensavo.Tl(168)
      lblStop_reason_divide_stop_reason_2.Text = tlFensavo.Tl(168)

      btnSplit_stop_reason.Text = tlFensavo.Tl(1563)

      btnCancel.Text = tlFensavo.Tl(484)

      Me.Text = tlFensavo.Tl(1563)

    Catch ex As Exception
      logg("Errors occurred in frmSplit_stop_reason, translate_form, message : " & ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' Lays the dialog out for the calling application. "fensavo_etouch" or an empty value uses
  ''' search buttons and read-only text boxes placed where the combo boxes were. "fensavo client"
  ''' (compared in any case) keeps the combos. Any other value keeps the designer layout.
  ''' </summary>
  Private Sub init_version(strApp_starting_me As String, bolStop_reason_group_used As Boolean)

    ' Stored so that btnSplit_stop_reason_Click can choose its input path and message caption
    ' later.
    strSelection_method = strApp_starting_me

    If strApp_starting_me = "fensavo_etouch" Or strApp_starting_me = "" Then
      If bolStop_reason_group_used = False Then
        Me.btnSplit_stop_reason_search_stop_group_1.Visible = False
        txtSplit_stop_reason_search_stop_group_1.Visible = False
        btnSplit_stop_reason_search_stop_group_2.Visible = False
        txtSplit_stop_reason_search_stop_group_2.Visible = False
        Me.lblStop_reason_divide_group_1.Visible = False
        Me.lblStop_reason_divide_group_2.Visible = False
      Else
        Me.btnSplit_stop_reason_search_stop_group_1.Visible = True
        txtSplit_stop_reason_search_stop_group_1.Visible = True
        btnSplit_stop_reason_search_stop_group_2.Visible = True
        txtSplit_stop_reason_search_stop_group_2.Visible = True
        Me.lblStop_reason_divide_group_1.Visible = True
        Me.lblStop_reason_divide_group_2.Visible = True
      End If

      ' Reparenting first means the combo locations copied below are read in the coordinate space
      ' of gpbStop_reason_divide_stop1 and gpbStop_reason_divide_stop2, since a control's Location
      ' is relative to its parent.
      btnSplit_stop_reason_search_stop_group_1.Parent = gpbStop_reason_divide_stop1
      txtSplit_stop_reason_search_stop_group_1.Parent = gpbStop_reason_divide_stop1
      btnSplit_stop_reason_search_stop_code_1.Parent = gpbStop_reason_divide_stop1
      txtSplit_stop_reason_search_stop_code_1.Parent = gpbStop_reason_divide_stop1

      btnSplit_stop_reason_search_stop_group_2.Parent = gpbStop_reason_divide_stop2
      txtSplit_stop_reason_search_stop_group_2.Parent = gpbStop_reason_divide_stop2
      btnSplit_stop_reason_search_stop_code_2.Parent = gpbStop_reason_divide_stop2
      txtSplit_stop_reason_search_stop_code_2.Parent = gpbStop_reason_divide_stop2

      Me.cmbStop_reason_divide_group_stop1.Visible = False
      cmbStop_reason_divide_group_stop2.Visible = False
      cmbStop_reason_divide_stopreason1.Visible = False
      cmbStop_reason_divide_stopreason2.Visible = False

      btnSplit_stop_reason_search_stop_group_1.Location = cmbStop_reason_divide_group_stop1.Location
      ' Each text box sits 10 pixels to the right of its button on the same row; for a button at X
      ' 20 with width 50, the box starts at X 80.
      txtSplit_stop_reason_search_stop_group_1.Location = New Point(btnSplit_stop_reason_search_stop_group_1.Location.X + 10 + btnSplit_stop_reason_search_stop_group_1.Width, btnSplit_stop_reason_search_stop_group_1.Location.Y)
      btnSplit_stop_reason_search_stop_code_1.Location = cmbStop_reason_divide_stopreason1.Location
      txtSplit_stop_reason_search_stop_code_1.Location = New Point(btnSplit_stop_reason_search_stop_code_1.Location.X + 10 + btnSplit_stop_reason_search_stop_code_1.Width, btnSplit_stop_reason_search_stop_code_1.Location.Y)

      btnSplit_stop_reason_search_stop_group_2.Location = cmbStop_reason_divide_group_stop2.Location
      txtSplit_stop_reason_search_stop_group_2.Location = New Point(btnSplit_stop_reason_search_stop_group_2.Location.X + 10 + btnSplit_stop_reason_search_stop_group_2.Width, btnSplit_stop_reason_search_stop_group_2.Location.Y)
      btnSplit_stop_reason_search_stop_code_2.Location = cmbStop_reason_divide_stopreason2.Location
      txtSplit_stop_reason_search_stop_code_2.Location = New Point(btnSplit_stop_reason_search_stop_code_2.Location.X + 10 + btnSplit_stop_reason_search_stop_code_2.Width, btnSplit_stop_reason_search_stop_code_2.Location.Y)

      ' Clearing the group boxes also fires their TextChanged handlers, which empty the stop code
      ' boxes.
      txtSplit_stop_reason_search_stop_group_1.Text = ""
      txtSplit_stop_reason_search_stop_code_1.Text = ""
      txtSplit_stop_reason_search_stop_group_2.Text = ""
      txtSplit_stop_reason_search_stop_code_2.Text = ""

      ' The touch layout uses larger fixed buttons, 259 by 55, at absolute form positions, against
      ' 134 by 33 in the client layout.
      With Me.btnCancel
        .Location = New Drawing.Point(507, 632)
        .Size = New Drawing.Size(259, 55)
        .Font = lblStop_reason_divide.Font
      End With

      With btnSplit_stop_reason
        .Location = New Drawing.Point(222, 632)
        .Size = New Drawing.Size(259, 55)
        .Font = lblStop_reason_divide.Font
      End With

    ElseIf LCase(strApp_starting_me) = "fensavo client" Then

      btnSplit_stop_reason_search_stop_group_1.Visible = False
      txtSplit_stop_reason_search_stop_group_1.Visible = False
      btnSplit_stop_reason_search_stop_code_1.Visible = False
      btnSplit_stop_reason_search_stop_code_2.Visible = False
      btnSplit_stop_reason_search_stop_group_1.Visible = False
      btnSplit_stop_reason_search_stop_group_2.Visible = False
      txtSplit_stop_reason_search_stop_group_1.Visible = False
      txtSplit_stop_reason_search_stop_group_2.Visible = False
      txtSplit_stop_reason_search_stop_code_2.Visible = False
      txtSplit_stop_reason_search_stop_code_1.Visible = False

      ' Halves each arrow image; the Double quotients are converted back to Integer, so an odd
      ' width such as 45 becomes 22.
      pbBig_left.Size = New Size(pbBig_left.Size.Width / 2, pbBig_left.Size.Height / 2)
      pbSmall_left.Size = New Size(pbSmall_left.Size.Width / 2, pbSmall_left.Size.Height / 2)
      pbBig_right.Size = New Size(pbBig_right.Size.Width / 2, pbBig_right.Size.Height / 2)
      pbSmall_right.Size = New Size(pbSmall_right.Size.Width / 2, pbSmall_right.Size.Height / 2)

      With Me.btnCancel
        .Location = New Drawing.Point(493, 632)
        .Size = New Drawing.Size(134, 33)
        .Font = lblStop_reason_divide_stop_reason_2.Font

      End With

      With btnSplit_stop_reason
        .Location = New Drawing.Point(341, 632)
        .Size = New Drawing.Size(134, 33)
        .Font = lblStop_reason_divide_stop_reason_2.Font

      End With

      cmbStop_reason_divide_group_stop1.Font = lblStop_reason_divide_stop2.Font
      cmbStop_reason_divide_group_stop2.Font = lblStop_reason_divide_stop2.Font
      cmbStop_reason_divide_stopreason1.Font = lblStop_reason_divide_stop2.Font
      cmbStop_reason_divide_stopreason2.Font = lblStop_reason_divide_stop2.Font

      ' DoEvents lets pending messages, such as repaints, be handled before show_input_form goes
      ' on.
      System.Windows.Forms.Application.DoEvents()

    End If

  End Sub

  ''' <summary>
  ''' Entry point for callers: prepares the dialog for one stop and then blocks in ShowDialog until
  ''' the dialog is closed. stop_code and stop_code_description are kept as parallel arrays for
  ''' find_stop_description_by_code, and strOrg_stop_code, the stop's current reason, presets both
  ''' parts' group and code. Errors while loading are logged and the dialog is still shown with
  ''' whatever fields were filled.
  ''' </summary>
  Public Sub show_input_form(stop_no As Integer, _
                             machine_id As String, _
                             strMachine_stop_category As String, _
                             strApp_starting_me As String, _
                             strOrg_stop_code As String, _
                             dtStart_time As DateTime, _
                             dtEnd_time As DateTime, _
                             stop_code() As String, _
                             stop_code_description() As String, _
                             bolStop_reason_group_used As Boolean)

    Me.Visible = False
    Dim ds As New DataSet

    'init 
    init_version(strApp_starting_me, bolStop_reason_group_used)
    ' init_version runs before the presets below because in the touch layout it clears the search
    ' text boxes, which would otherwise wipe them.
    dtStart_time_org_stop = dtStart_time
    dtEnd_time_org_stop = dtEnd_time
    strMachine_id = machine_id
    arrStop_code = stop_code
    arrStop_code_descripiton = stop_code_description

    ' With BolProxy set, objws is replaced by the local proxy before any service call.
    If BolProxy Then objws = webservicelocal_proxy()

    Try

      stop_no_splitted = stop_no
      machine_stop_category = strMachine_stop_category

      ds = objws.fensavo_get_preset_stop_reason_group_by_stop_code(strCompany_id,
                                                                    StrCompany_key,
                                                                    strOrg_stop_code)

      Try
        ' The first row of the preset group result fills both parts' group text and code, so by
        ' default both parts keep the original group; a missing table or column is swallowed by
        ' the empty catch and leaves them unset.
        If ds.Tables(0).Rows.Count <> 0 Then
          txtSplit_stop_reason_search_stop_group_1.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("description")), "", ds.Tables(0).Rows(0).Item("description"))
          txtSplit_stop_reason_search_stop_group_2.Text = txtSplit_stop_reason_search_stop_group_1.Text

          strStop_reason_group_org_stop = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("code")), "", ds.Tables(0).Rows(0).Item("code"))
          strStop_reason_group_1 = strStop_reason_group_org_stop
          strStop_reason_group_2 = strStop_reason_group_org_stop
        End If

      Catch ex As Exception
      End Try

      'on every init, the stop-code comes from the progam, so just set splitted stop..
      Me.txtSplit_stop_reason_search_stop_code_1.Text = strOrg_stop_code & ":" & find_stop_description_by_code(Trim(strOrg_stop_code))
      ' Both code boxes are written after the group boxes because each group TextChanged empties
      ' its code box. The text is 'code:description', for example '12:Jam', and element 0 of
      ' divide on ':' is kept as each part's code.
      Me.txtSplit_stop_reason_search_stop_code_2.Text = txtSplit_stop_reason_search_stop_code_1.Text
      strStop_reason_code_1 = divide(txtSplit_stop_reason_search_stop_code_1.Text, ":")(0)
      strStop_reason_code_2 = divide(txtSplit_stop_reason_search_stop_code_2.Text, ":")(0)

      ' Times go to the service as 'yyyy-MM-dd HH:mm:ss'; fill_form_data expects the result to
      ' carry start_time, end_time, p_order, stop_reason and stop_description.
      ds = objws.fensavo_get_partial_specific_stop_reason_info_15_2_37(strCompany_id, StrCompany_key, machine_id, stop_no, Trim(strOrg_stop_code), dtStart_time_org_stop.ToString("yyyy-MM-dd HH:mm:ss"), dtEnd_time_org_stop.ToString("yyyy-MM-dd HH:mm:ss"))
      convertFromLocalToDBTime(ds)
      export_ds(ds, 100, True)
      If Not IsNothing(ds) Then
        ' A False result becomes an exception so the group list below is skipped; the outer catch
        ' logs it.
        If Not fill_form_data(ds) Then
          Throw New Exception("Errors occurred in fill_form_data, check inner exception for further details ...")
        End If
      Else
        Throw New Exception("No stop-number supplied, aborting ...")
      End If

      'get all id and categorys of stop reasons
      ds = objws.fensavo_get_stop_reason_group_list(strCompany_id, StrCompany_key)

      ' An empty group list hides the group combos and labels; otherwise both combos get the same
      ' list, in the same order as arlStop_reason_categories.
      If ds.Tables(0).Rows.Count() = 0 Then
        Me.cmbStop_reason_divide_group_stop1.Visible = False
        Me.cmbStop_reason_divide_group_stop2.Visible = False
        Me.lblStop_reason_divide_group_1.Visible = False
        Me.lblStop_reason_divide_group_2.Visible = False
      Else
        If Not fill_stop_reason_categories(ds) Then
          Throw New Exception("Could not populate stop reason categories, cannot continue ...")
        End If
      End If

    Catch ex As Exception
      logg("Errors occurred in frmSplit_stop_reason.frm routine show_input_form, message : " & ex.Message)
    End Try

    ' Called directly with no sender so that the percentage, hour and split-time labels are
    ' computed from the loaded stop before the dialog appears.
    Me.trbStop_reason_divide_ValueChanged(Nothing, Nothing)

    Me.ShowDialog()

  End Sub

  ''' <summary>
  ''' Returns the description at the same index as the first arrStop_code entry equal to strCode, or
  ''' '' when nothing matches or the description array is shorter. Example: codes {'10','20'} with
  ''' descriptions {'Setup','Jam'} give 'Jam' for '20'. UBound throws on an array that is Nothing,
  ''' and the catch turns that into ''.
  ''' </summary>
  Private Function find_stop_description_by_code(strCode As String)

    Dim i As Integer = 0
    Try
      While i <= UBound(arrStop_code)
        If strCode = arrStop_code(i) Then
          If i <= UBound(arrStop_code_descripiton) Then
            Return arrStop_code_descripiton(i)
          Else
            Return ""
          End If
        End If
        i = i + 1
      End While
    Catch ex As Exception
      logg("errors occurred in find_stop_description, message : " & ex.Message)
    End Try
    Return ""

  End Function

  ''' <summary>
  ''' Reverse lookup of find_stop_description_by_code: the first matching description yields the
  ''' code at its index, otherwise ''.
  ''' </summary>
  Private Function find_stop_code_by_description(strDescription As String) As Object

    Dim i As Integer = 0
    Try
      While i <= UBound(arrStop_code_descripiton)
        If strDescription = arrStop_code_descripiton(i) Then
          If i <= UBound(arrStop_code) Then
            Return arrStop_code(i)
          Else
            Return ""
          End If
        End If
        i = i + 1
      End While
    Catch ex As Exception
      logg("errors occurred in find_stop_code_by_description, message : " & ex.Message)
    End Try
    Return ""

  End Function

  ''' <summary>
  ''' Reads row 0 of the stop info, derives dblTotal_stop_time and shows the stop's code, start and
  ''' end. Returns True only when every step succeeds; an empty table throws on Rows(0), which is
  ''' logged, and returns False.
  ''' </summary>
  Private Function fill_form_data(ds As DataSet) As Boolean

    Fill_form_data = False

    Dim strStart_date As String = ""
    Dim strEnd_date As String = ""
    Dim strStop_reason_and_desc As String = ""
    Dim dtStart As DateTime
    Dim dtEnd As DateTime

    Try
      logg("Fill_form_data, export_ds ")
      export_ds(ds, 100, True)

      ' Start and end must be text in exactly 'yyyy-MM-dd HH:mm:ss' form; a NULL becomes '' and
      ' fails the parse.
      strStart_date = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("start_time")), "", ds.Tables(0).Rows(0).Item("start_time"))
      If Not DateTime.TryParseExact(strStart_date, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, dtStart) Then
        Throw New Exception("Invalid start-date supplied in dataset, cannot continue...")
      End If

      strEnd_date = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("end_time")), "", ds.Tables(0).Rows(0).Item("end_time"))
      If Not DateTime.TryParseExact(strEnd_date, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, dtEnd) Then
        Throw New Exception("Invalid end-date supplied in dataset, cannot continue...")
      End If

      ' Whole seconds between the two times; 08:00:00 to 10:00:00 gives 7200. Math.Abs gives the
      ' same value if start and end are swapped.
      dblTotal_stop_time = Math.Abs(DateDiff(DateInterval.Second, dtStart, dtEnd))

      If dblTotal_stop_time < 0 Then
        Throw New Exception("Stop-time less than 0, that cannot be right ...")
      End If

      ' A NULL p_order maps to the marker '---' and is rejected.
      If CStr(IIf(IsDBNull(ds.Tables(0).Rows(0).Item("p_order")), "---", ds.Tables(0).Rows(0).Item("p_order"))) = "---" Then
        Throw New Exception("p_order was NULL, that cannot be right ...")
      End If

      ' Shown as 'code:description'; a NULL description leaves 'code:'.
      strStop_reason_and_desc = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("stop_reason")), "", ds.Tables(0).Rows(0).Item("stop_reason"))
      strStop_reason_and_desc = strStop_reason_and_desc & ":" & IIf(IsDBNull(ds.Tables(0).Rows(0).Item("stop_description")), "", ds.Tables(0).Rows(0).Item("stop_description"))
      lblChosen_stop_reason_stop_code_desc.Text = strStop_reason_and_desc
      ' These label texts feed the split times: trbStop_reason_divide_ValueChanged parses the
      ' start with CDate and copies the end as part 2's end.
      lblChosen_stop_reason_stop_code_start.Text = strStart_date
      lblChosen_stop_reason_stop_code_end.Text = strEnd_date

      Fill_form_data = True

    Catch ex As Exception
      logg("Errors occurred in fill_form_data, message : " & ex.Message & vbCrLf & ex.StackTrace & vbCrLf)
    End Try

  End Function

  ''' <summary>
  ''' Rebuilds arlStop_reason_categories and both group combos from the group list. Entry k of the
  ''' list matches item k of each combo, which is how load_stop_reason_by_group finds the group code
  ''' from SelectedIndex.
  ''' </summary>
  Private Function fill_stop_reason_categories(ds As DataSet) As Boolean

    Fill_stop_reason_categories = False

    Dim i As Integer = 0

    Try

      Me.arlStop_reason_categories.Clear()

      If IsNothing(ds) Then
        Throw New Exception("No stop reason categories in dataset, cannot populate dropdown-list ...")
      End If

      'flush comboboxes
      cmbStop_reason_divide_group_stop1.Items.Clear()
      cmbStop_reason_divide_group_stop2.Items.Clear()

      While i < ds.Tables(0).Rows.Count
        ' Each entry holds the code, the description and the row index as text.
        Dim arrStop_reasson_categories(2) As String

        arrStop_reasson_categories(0) = ds.Tables(0).Rows(i).Item("code")
        arrStop_reasson_categories(1) = ds.Tables(0).Rows(i).Item("description")
        arrStop_reasson_categories(2) = i

        arlStop_reason_categories.Add(arrStop_reasson_categories)

        cmbStop_reason_divide_group_stop1.Items.Add(ds.Tables(0).Rows(i).Item("description"))
        cmbStop_reason_divide_group_stop2.Items.Add(ds.Tables(0).Rows(i).Item("description"))

        i += 1
      End While

      Fill_stop_reason_categories = True
    Catch ex As Exception
      logg("Errors occurred in fill_stop_reason_categories, message : " & ex.Message)
    End Try
    Return Fill_stop_reason_categories

  End Function

  ''' <summary>
  ''' Lowers part 1's share by one percent; at 0 it shows a message instead.
  ''' </summary>
  Private Sub pbSmall_left_Click(sender As Object, e As EventArgs) Handles pbSmall_left.Click

    If ((Me.trbStop_reason_divide.Value) > 0) Then
      Me.trbStop_reason_divide.Value = Me.trbStop_reason_divide.Value - 1
    Else
      MsgBox(tlFensavo.Tl(1572) & " 0% " & tlFensavo.Tl(1571) & LCase(tlFensavo.Tl(168)) & ".", MsgBoxStyle.Information, "Fensavo - eTouch")
    End If

  End Sub

  ''' <summary>
  ''' Steps down by 5 while above 5, then by 1, so 7 goes to 2 but 5 goes to 4; at 0 it shows a
  ''' message.
  ''' </summary>
  Private Sub pbBig_left_Click(sender As Object, e As EventArgs) Handles pbBig_left.Click

    If ((Me.trbStop_reason_divide.Value) > 5) Then
      Me.trbStop_reason_divide.Value = Me.trbStop_reason_divide.Value - 5
    ElseIf ((Me.trbStop_reason_divide.Value) > 0) Then
      Me.trbStop_reason_divide.Value = Me.trbStop_reason_divide.Value - 1
    Else
      MsgBox(tlFensavo.Tl(1572) & " 0% " & tlFensavo.Tl(1571) & LCase(tlFensavo.Tl(168)) & ".", MsgBoxStyle.Information, "Fensavo - eTouch")
    End If

  End Sub

  ''' <summary>
  ''' Raises part 1's share by one percent, up to 100.
  ''' </summary>
  Private Sub pbSmall_right_Click(sender As Object, e As EventArgs) Handles pbSmall_right.Click

    If ((Me.trbStop_reason_divide.Value) < 100) Then
      Me.trbStop_reason_divide.Value = Me.trbStop_reason_divide.Value + 1
    Else
      MsgBox(tlFensavo.Tl(1570) & " 100% " & tlFensavo.Tl(1571) & LCase(tlFensavo.Tl(168)) & ".", MsgBoxStyle.Information, "Fensavo - eTouch")
    End If

  End Sub

  ''' <summary>
  ''' Steps up by 5 below 95, then by 1 up to 100: 94 goes to 99 and 95 goes to 96.
  ''' </summary>
  Private Sub pbBig_right_Click(sender As Object, e As EventArgs) Handles pbBig_right.Click

    If ((Me.trbStop_reason_divide.Value) < 95) Then
      Me.trbStop_reason_divide.Value = Me.trbStop_reason_divide.Value + 5
    ElseIf ((Me.trbStop_reason_divide.Value) < 100) Then
      Me.trbStop_reason_divide.Value = Me.trbStop_reason_divide.Value + 1
    Else
      MsgBox(tlFensavo.Tl(1570) & " 100% " & tlFensavo.Tl(1571) & LCase(tlFensavo.Tl(168)) & ".", MsgBoxStyle.Information, "Fensavo - eTouch")
    End If

  End Sub

  Private Sub trbStop_reason_divide_Scroll(sender As Object, e As EventArgs) Handles trbStop_reason_divide.Scroll
  End Sub

  ''' <summary>
  ''' Recomputes every derived label from the trackbar value v. Part 1 gets v percent and part 2
  ''' gets 100 − v, the larger share is bolded, and each part's hours and time range follow from
  ''' dblTotal_stop_time. The split button sends these label texts, so they must remain parseable
  ''' dates.
  ''' </summary>
  Private Sub trbStop_reason_divide_ValueChanged(sender As Object, e As EventArgs) Handles trbStop_reason_divide.ValueChanged

    Try

      Me.lblStop_reason_divide_stop1_percentage.Text = Me.trbStop_reason_divide.Value
      Me.lblStop_reason_divide_stop2_percentage.Text = 100 - Me.trbStop_reason_divide.Value

      If CInt(Me.lblStop_reason_divide_stop1_percentage.Text) > CInt(Me.lblStop_reason_divide_stop2_percentage.Text) Then
        Me.lblStop_reason_divide_stop1_percentage.Font = New System.Drawing.Font(Me.lblStop_reason_divide_stop1_percentage.Font, System.Drawing.FontStyle.Bold)
        Me.lblStop_reason_divide_stop2_percentage.Font = New System.Drawing.Font(Me.lblStop_reason_divide_stop2_percentage.Font, System.Drawing.FontStyle.Regular)

      ElseIf CInt(Me.lblStop_reason_divide_stop1_percentage.Text) < CInt(Me.lblStop_reason_divide_stop2_percentage.Text) Then
        Me.lblStop_reason_divide_stop1_percentage.Font = New System.Drawing.Font(Me.lblStop_reason_divide_stop1_percentage.Font, System.Drawing.FontStyle.Regular)
        Me.lblStop_reason_divide_stop2_percentage.Font = New System.Drawing.Font(Me.lblStop_reason_divide_stop2_percentage.Font, System.Drawing.FontStyle.Bold)

      Else
        Me.lblStop_reason_divide_stop1_percentage.Font = New System.Drawing.Font(Me.lblStop_reason_divide_stop1_percentage.Font, System.Drawing.FontStyle.Regular)
        Me.lblStop_reason_divide_stop2_percentage.Font = New System.Drawing.Font(Me.lblStop_reason_divide_stop2_percentage.Font, System.Drawing.FontStyle.Regular)
      End If

      ' Hours are share / 100 × total seconds / 3600, rounded to 2 places; with 7200 s, 25% shows
      ' 0.5 and 75% shows 1.5. The percentage label text is converted back to a number implicitly.
      Me.lblStop_reason_divide_total_time1.Text = tlFensavo.Tl(1567) & LCase(tlFensavo.Tl(168)) & " 1 : " & Math.Round((Me.lblStop_reason_divide_stop1_percentage.Text / 100 * dblTotal_stop_time / 3600), 2) & " timmar."
      Me.lblStop_reason_divide_total_time2.Text = tlFensavo.Tl(1567) & LCase(tlFensavo.Tl(168)) & " 2 : " & Math.Round((Me.lblStop_reason_divide_stop2_percentage.Text / 100 * dblTotal_stop_time / 3600), 2) & " timmar."

      Me.lblDivide_stop_reason_start_time1_date.Text = Me.lblChosen_stop_reason_stop_code_start.Text
      ' Part 1 ends at start + percent / 100 × total seconds, shown as "yyyy-MM-dd HH:mm:ss".
      ' Example: 25% of 7200 s from 13:19:00 shows 13:49:00.
      Me.lblDivide_stop_reason_end_time1_date.Text = Format(DateAdd(DateInterval.Second, Math.Round(Me.lblStop_reason_divide_stop1_percentage.Text / 100 * dblTotal_stop_time, 2), CDate(Me.lblChosen_stop_reason_stop_code_start.Text)), "yyyy-MM-dd HH:mm:ss")

      ' Part 2 starts exactly where part 1 ends and ends at the original end, so the two ranges
      ' cover the stop with no gap.
      Me.lblDivide_stop_reason_start_time2_date.Text = Me.lblDivide_stop_reason_end_time1_date.Text
      Me.lblDivide_stop_reason_end_time2_date.Text = Me.lblChosen_stop_reason_stop_code_end.Text

    Catch ex As Exception
      logg("Errors occurred in trbStop_reason_divide_ValueChanged, message : " & ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' Choosing a group fills the part 1 reason combo; SelectedIndex −1, meaning no selection, is
  ''' ignored.
  ''' </summary>
  Private Sub cmbStop_reason_divide_group_stop1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStop_reason_divide_group_stop1.SelectedIndexChanged

    Try


      If Me.cmbStop_reason_divide_group_stop1.SelectedIndex <> -1 Then

        load_stop_reason_by_group(Me.cmbStop_reason_divide_stopreason1, Me.cmbStop_reason_divide_group_stop1.SelectedIndex)
      End If
    Catch ex As Exception
      logg("Errors occurred in cmbStop_reason_divide_group_stop1_SelectedIndexChanged, message : " & ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' Fills one reason combo and its backing list with the reasons of the group at index_of_parent
  ''' in arlStop_reason_categories. The combo is identified by Name:
  ''' cmbStop_reason_divide_stopreason1 uses arlStop_reasons_1 and any other combo uses
  ''' arlStop_reasons_2. Because the list and the combo get their entries in the same step, combo
  ''' index k maps to list entry k, which btnSplit_stop_reason_Click relies on. If the list call
  ''' returns Nothing, Tables throws and the caller's catch logs it.
  ''' </summary>
  Private Sub load_stop_reason_by_group(ByRef control_to_load As ComboBox, index_of_parent As Integer)

    Dim ds As New DataSet
    Dim i As Integer

    ds = split_stop_reason_get_stop_reason_list(Me.arlStop_reason_categories(index_of_parent)(0))
    control_to_load.Items.Clear()

    If control_to_load.Name = "cmbStop_reason_divide_stopreason1" Then
      Me.arlStop_reasons_1.Clear()
    Else
      Me.arlStop_reasons_2.Clear()
    End If

    While i < ds.Tables(0).Rows.Count
      Dim arrStop_reasson_categories(2) As String

      ' Only rows of the chosen group are added; element 2 stores the dataset row index, not the
      ' combo index.
      If ds.Tables(0).Rows(i).Item("group_id") = Me.arlStop_reason_categories(index_of_parent)(0) Then
        arrStop_reasson_categories(0) = ds.Tables(0).Rows(i).Item("stop_code")
        arrStop_reasson_categories(1) = ds.Tables(0).Rows(i).Item("stop_description")
        arrStop_reasson_categories(2) = i

        If control_to_load.Name = "cmbStop_reason_divide_stopreason1" Then
          arlStop_reasons_1.Add(arrStop_reasson_categories)
        Else
          arlStop_reasons_2.Add(arrStop_reasson_categories)
        End If

        ' Items show 'code:description', for example '12:Jam'.
        control_to_load.Items.Add(arrStop_reasson_categories(0) & ":" & arrStop_reasson_categories(1))

      End If
      i += 1
    End While

    control_to_load.Refresh()

  End Sub

  Private Sub cmbStop_reason_divide_group_stop2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStop_reason_divide_group_stop2.SelectedIndexChanged

    Try


      If Me.cmbStop_reason_divide_group_stop2.SelectedIndex <> -1 Then

        load_stop_reason_by_group(Me.cmbStop_reason_divide_stopreason2, Me.cmbStop_reason_divide_group_stop2.SelectedIndex)
      End If
    Catch ex As Exception
      logg("Errors occurred in cmbStop_reason_divide_group_stop2_SelectedIndexChanged, message : " & ex.Message)
    End Try


  End Sub

  ''' <summary>
  ''' Dispose closes the modal dialog without calling the service.
  ''' </summary>
  Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
    Me.Dispose()
  End Sub

  ''' <summary>
  ''' Checks the two chosen reasons, sends both parts' codes and time ranges to the service, and on
  ''' 'OK' closes the dialog and requests a statistics recalculation. Every thrown error ends in the
  ''' catch, which only logs it, so after a failure the dialog stays open for another attempt.
  ''' </summary>
  Private Sub btnSplit_stop_reason_Click(sender As Object, e As EventArgs) Handles btnSplit_stop_reason.Click

    Dim strStatus As String = ""
    Dim new_val As String

    Try

      new_val = Me.lblStop_reason_divide_stop1_percentage.Text

      ' "fensavo_etouch" or an empty value takes the text-box path below. Every other value reads
      ' the combo boxes.
      If strSelection_method <> "fensavo_etouch" And strSelection_method <> "" Then
        ' SelectedIndex indexes arlStop_reasons_1 and arlStop_reasons_2, which are filled
        ' alongside the combos.
        If Me.cmbStop_reason_divide_stopreason1.SelectedIndex() = -1 Then
          MsgBox(tlFensavo.Tl(164) & " 1 " & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch")
          Throw New Exception("No stopreason selected as stopreason 1.")
        End If
        If Me.cmbStop_reason_divide_stopreason2.SelectedIndex() = -1 Then
          MsgBox(tlFensavo.Tl(164) & " 2 " & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch")
          Throw New Exception("No stopreason selected as stopreason 2.")
        End If

        ' These locals shadow the fields of the same names, so this path uses only the combo
        ' selections.
        Dim strStop_reason_code_1 As String = arlStop_reasons_1(Me.cmbStop_reason_divide_stopreason1.SelectedIndex())(0)
        Dim strStop_reason_code_2 As String = arlStop_reasons_2(Me.cmbStop_reason_divide_stopreason2.SelectedIndex())(0)

        ' The label texts are sent as they are, all carrying seconds.
        strStatus = objws.fensavo_split_stop_reason_by_dates_15_2_37(strCompany_id, StrCompany_key, Me.strMachine_id, strStop_reason_code_1, strStop_reason_code_2, Me.stop_no_splitted, Me.lblDivide_stop_reason_start_time1_date.Text, Me.lblDivide_stop_reason_end_time1_date.Text, Me.lblDivide_stop_reason_start_time2_date.Text, Me.lblDivide_stop_reason_end_time2_date.Text)

      Else

        ' Text-box path: each part's code is element 0 of divide on the 'code:description' text,
        ' and an empty code stops the split with a message.
        strStop_reason_code_1 = divide(txtSplit_stop_reason_search_stop_code_1.Text, ":")(0)
        If strStop_reason_code_1 = "" Then
          MsgBox(tlFensavo.Tl(168) & " 1" & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch")
          Throw New Exception("No stopreason selected as stopreason 1.")
        End If
        strStop_reason_code_2 = divide(txtSplit_stop_reason_search_stop_code_2.Text, ":")(0)

        If strStop_reason_code_2 = "" Then
          MsgBox(tlFensavo.Tl(168) & " 2" & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch")
          Throw New Exception("No stopreason selected as stopreason 2.")
        End If

        ' Each label date is parsed with CDate and reformatted to 'yyyy-MM-dd HH:mm:ss' before
        ' sending.
        strStatus = objws.fensavo_split_stop_reason_by_dates_15_2_37(strCompany_id, StrCompany_key, Me.strMachine_id, divide(txtSplit_stop_reason_search_stop_code_1.Text, ":")(0), divide(txtSplit_stop_reason_search_stop_code_2.Text, ":")(0), Me.stop_no_splitted, CDate(Me.lblDivide_stop_reason_start_time1_date.Text).ToString("yyyy-MM-dd HH:mm:ss"), CDate(Me.lblDivide_stop_reason_end_time1_date.Text).ToString("yyyy-MM-dd HH:mm:ss"), CDate(Me.lblDivide_stop_reason_start_time2_date.Text).ToString("yyyy-MM-dd HH:mm:ss"), CDate(Me.lblDivide_stop_reason_end_time2_date.Text).ToString("yyyy-MM-dd HH:mm:ss"))
      End If

      ' The eTouch history is reloaded right after the call and before the status is checked, so
      ' it refreshes whether or not the split succeeded.
      If strSelection_method = "fensavo_etouch" Or strSelection_method = "" Then
        frmetouch.reload_stop_reason_history(frmetouch.stop_reason_history_alternative_interval.none, False)
      End If

      ' Only the exact status 'OK' counts as success; the message caption is the application name
      ' stored by init_version.
      If strStatus <> "OK" Then
        MsgBox(tlFensavo.Tl(1560) & ", " & tlFensavo.Tl(1561) & ", " & tlFensavo.Tl(1354), MsgBoxStyle.Critical, strSelection_method)
        Throw New Exception("Could not split stop, check ws-log for further details.")
      Else
        MsgBox(tlFensavo.Tl(1562) & ".", MsgBoxStyle.Information, strSelection_method)
      End If

      ' The recalculation below runs after Dispose and reads only fields, through properties.
      Me.Dispose()

      ' card_no takes precedence. A card_no of Nothing compares equal to '' in VB, so the code
      ' then falls back to machine and stop, and both of those must be set for a recalculation.
      If Me.card_no <> "" Then
        strStatus = objws.fensavo_recalc_card_statistics(Me.company_id, StrCompany_key, "", 0, Me.card_no)
        logg("Trying to update card_no " & Me.card_no.ToString & " with card_statistics_created = NULL resulted in " & strStatus)
      ElseIf Me.strMachine_id <> "" And Me.stop_number <> 0 Then
        strStatus = objws.fensavo_recalc_card_statistics(Me.company_id, StrCompany_key, Me.strMachine_id, Me.stop_number, "")
        logg("Trying to update stop_no " & Me.stop_number.ToString & " at machine " & Me.strMachine_id & " with card_statistics_created = NULL resulted in " & strStatus)
      End If

    Catch ex As Exception
      logg("Errors occurred in btnSplit_stop_reason_Click, message : " & ex.Message)
    End Try


  End Sub

  ''' <summary>
  ''' Shared by both group search buttons. It lists the machine's searchable groups in frmKeyboard,
  ''' searched on description and shown as code and description, then stores the picked group for
  ''' the part whose button was pressed. Setting the group text fires TextChanged, which empties
  ''' that part's code box, so a code must then be chosen again.
  ''' </summary>
  Private Sub btnSplit_stop_reason_search_stop_group_1_Click(sender As Object, e As EventArgs) Handles btnSplit_stop_reason_search_stop_group_1.Click, btnSplit_stop_reason_search_stop_group_2.Click

    Dim frm As New frmKeyboard
    Dim strReturn As String = ""
    Dim arrReturn() As String
    Dim arlSearch_fields As New ArrayList
    Dim arlDisplay_fields As New ArrayList
    Dim ds As New DataSet

    If BolProxy Then objws = webservicelocal_proxy()

    Try

      ds = objws.fensavo_get_stop_reason_group_list_searchable(strCompany_id, StrCompany_key, machine_id)
      arlSearch_fields.Add("description")
      arlDisplay_fields.Add("code")
      arlDisplay_fields.Add("description")

      frm.show_input_form(strReturn, _
                          "tabpInput_search", _
                          tlFensavo, _
                          Nothing, _
                          Nothing, _
                          200, _
                          "Fensavo - eTouch", _
                          tlFensavo.Tl(415) & " " & LCase(tlFensavo.Tl(1568)), _
                          0, _
                          0, _
                          ds, _
                          "search_field", _
                          arlDisplay_fields, _
                          arlSearch_fields, _
                          "")

      ' Element 0 becomes the group code and element 1 the text shown.
      arrReturn = divide(strReturn, ":")

      ' sender.name is resolved at run time, so the button names must match these strings exactly.
      If sender.name = "btnSplit_stop_reason_search_stop_group_1" And Not IsNothing(strReturn) Then
        txtSplit_stop_reason_search_stop_group_1.Text = arrReturn(1)
        strStop_reason_group_1 = arrReturn(0)

      ElseIf sender.name = "btnSplit_stop_reason_search_stop_group_2" And Not IsNothing(strReturn) Then
        txtSplit_stop_reason_search_stop_group_2.Text = arrReturn(1)
        strStop_reason_group_2 = arrReturn(0)

      End If

    Catch ex As Exception
      logg("Errors occurred in btnSplit_stop_reason_search_stop_group_1_Click, message : " & ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' Shared by both stop code search buttons. It lists the active reasons of that part's group in
  ''' frmKeyboard and writes the pick both as 'code:description' and into the code field. A missing
  ''' group is refused only while the group text box is visible; with groups hidden, a Nothing group
  ''' reaches split_stop_reason_get_stop_reason_list, where Trim turns it into '' and no group
  ''' filter is applied.
  ''' </summary>
  Private Sub btnSplit_stop_reason_search_stop_code_1_Click(sender As Object, e As EventArgs) Handles btnSplit_stop_reason_search_stop_code_1.Click, btnSplit_stop_reason_search_stop_code_2.Click

    Dim ds As New DataSet
    Dim frm As New frmKeyboard
    Dim arlSeach_fields As New ArrayList
    Dim arlDisplay_fields As New ArrayList
    Dim strReturn As String = ""
    Dim arrReturn() As String
    Dim strStop_reason_group_id As String = ""

    If BolProxy Then objws = webservicelocal_proxy()

    Try

      arlDisplay_fields.Add("stop_description")
      arlSeach_fields.Add("stop_code")
      arlSeach_fields.Add("stop_description")

      If sender.name = "btnSplit_stop_reason_search_stop_code_1" Then
        If IsNothing(strStop_reason_group_1) And txtSplit_stop_reason_search_stop_group_1.Visible = True Then
          MsgBox("Stopporsaksgrupp 1 måste anges.", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
          Exit Sub
        Else
          ds = objws.fensavo_divide_stop_get_stop_reasons_by_group(Me.strCompany_id, StrCompany_key, strStop_reason_group_1, strMachine_id)
          strStop_reason_group_id = strStop_reason_group_1
        End If

      Else
        If IsNothing(strStop_reason_group_2) And txtSplit_stop_reason_search_stop_group_2.Visible = True Then
          MsgBox("Stopporsaksgrupp 2 måste anges.", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
          Exit Sub

        Else
          ds = objws.fensavo_divide_stop_get_stop_reasons_by_group(Me.strCompany_id, StrCompany_key, strStop_reason_group_2, strMachine_id)
          strStop_reason_group_id = strStop_reason_group_2
        End If
      End If

      convertFromLocalToDBTime(ds)

      ' The search list comes from split_stop_reason_get_stop_reason_list, which also adds the
      ' search_field column that frmKeyboard is told to use.
      ds = split_stop_reason_get_stop_reason_list(strStop_reason_group_id)

      ' Rows whose active value is not True are marked deleted, and AcceptChanges then removes
      ' them, so inactive reasons cannot be picked.
      For Each dr As DataRow In ds.Tables(0).Rows
        If dr.Item("active") <> True Then
          dr.Delete()
        End If
      Next

      ds.AcceptChanges()

      frm.show_input_form(strReturn, _
                            "tabpInput_search", _
                            tlFensavo, _
                            Nothing, _
                            Nothing, _
                            200, _
                            "Fensavo - eTouch", _
                            "Sök stoppkod", _
                            0, _
                            0, _
                            ds, _
                            "search_field", _
                            arlSeach_fields, _
                            arlDisplay_fields, _
                            "")

      arrReturn = divide(strReturn, ":")


      ' Element 0 is stored as the part's code, and the box text is rebuilt from elements 0 and 1.
      If sender.name = "btnSplit_stop_reason_search_stop_code_1" Then
        txtSplit_stop_reason_search_stop_code_1.Text = arrReturn(0) & ":" & arrReturn(1)
        strStop_reason_code_1 = arrReturn(0)
      Else
        txtSplit_stop_reason_search_stop_code_2.Text = arrReturn(0) & ":" & arrReturn(1)
        strStop_reason_code_2 = arrReturn(0)
      End If

    Catch ex As Exception
      logg("Errors occurred in btnSplit_stop_reason_search_stop_code_1_Click, message : " & ex.Message)
    End Try

  End Sub

  ''' <summary>
  ''' Returns the stop reason list for one group, or Nothing on any error. When special function 66
  ''' is active for the machine, the list is machine-bound for the group; otherwise it is the
  ''' generic list for the machine's stop_reason_category from its touch parameters. A non-blank
  ''' strGroup_id then drops the rows of other groups.
  ''' </summary>
  Private Function split_stop_reason_get_stop_reason_list(strGroup_id As String) As DataSet

    Dim ds As New DataSet
    Dim ds_local_settings_etouch As New DataSet
    Dim strStop_reason_category As String = ""
    Dim intMachine_stop_reason_category_type As Integer = 0
    Dim dv As New DataView

    Try

      Dim s As String = IIf(objws.fensavo_get_special_function_state(strCompany_id, StrCompany_key, machine_id, 66), "active", "")

      ds_local_settings_etouch = objws.fensavo_get_object_touch_parameters_3_0(strCompany_id, StrCompany_key, machine_id)
      If ds_is_valid(ds_local_settings_etouch) Then
        strStop_reason_category = IIf(IsDBNull(ds_local_settings_etouch.Tables(0).Rows(0).Item("stop_reason_category")), "", ds_local_settings_etouch.Tables(0).Rows(0).Item("stop_reason_category"))
      End If

      If s <> "active" Then

        ' 'All' or an empty category gives type 0 and any other category gives type 1; the
        ' category text is passed in both cases.
        If strStop_reason_category = "All" Or strStop_reason_category = "" Then
          intMachine_stop_reason_category_type = 0
        Else
          intMachine_stop_reason_category_type = 1
        End If

        ds = objws.fensavo_get_generic_stop_reasons_2_6(strCompany_id, StrCompany_key, strStop_reason_category, intMachine_stop_reason_category_type)

      Else

        ds = objws.fensavo_get_machine_bound_stop_reason_list_from_category(strCompany_id, StrCompany_key, strMachine_id, strGroup_id)

      End If

      ' Trim of Nothing is '', so a missing group skips this filter and the reasons of every group
      ' are returned.
      If Trim(strGroup_id) <> "" Then
        For Each dr As DataRow In ds.Tables(0).Rows
          If dr.Item("group_id") <> strGroup_id Then
            dr.Delete()
          End If
        Next
        ds.AcceptChanges()
      End If

      If ds_is_valid(ds) Then
        convertFromLocalToDBTime(ds)
        ' search_field is computed per row; stop_code '12' with stop_description 'Jam' gives
        ' '12:Jam'.
        ds.Tables(0).Columns.Add("search_field")

        ds.Tables(0).Columns("search_field").Expression = "stop_code+':'+stop_description"
      End If

    Catch ex As Exception
      ds = Nothing
      logg("Errors occurred in split_stop_reason_get_stop_reason_list, message : " & ex.Message)
    End Try

    Return ds

  End Function

  Private Sub gpbStop_reason_divide_Enter(sender As Object, e As EventArgs) Handles gpbStop_reason_divide.Enter

  End Sub

  ''' <summary>
  ''' Len is never negative, so any change to the group text, including clearing it, empties the
  ''' part 1 code box; this is why show_input_form writes the code boxes after the group boxes.
  ''' </summary>
  Private Sub txtSplit_stop_reason_search_stop_group_1_TextChanged(sender As Object, e As EventArgs) Handles txtSplit_stop_reason_search_stop_group_1.TextChanged

    Try

      If Len(txtSplit_stop_reason_search_stop_group_1.Text) > -1 Then
        txtSplit_stop_reason_search_stop_code_1.Text = ""
      End If

    Catch ex As Exception
      logg("Errors occurred in txtSplit_stop_reason_search_stop_group_1.TextChanged, message : " & ex.Message)
    End Try


  End Sub

  ''' <summary>
  ''' The same rule applies to part 2: any change to its group text empties its code box.
  ''' </summary>
  Private Sub txtSplit_stop_reason_search_stop_group_2_TextChanged(sender As Object, e As EventArgs) Handles txtSplit_stop_reason_search_stop_group_2.TextChanged

    Try

      If Len(txtSplit_stop_reason_search_stop_group_2.Text) > -1 Then
        txtSplit_stop_reason_search_stop_code_2.Text = ""
      End If

    Catch ex As Exception
      logg("Errors occurred in txtSplit_stop_reason_search_stop_group_1.TextChanged, message : " & ex.Message)
    End Try


  End Sub

  Private Sub lblDivide_stop_reason_end_time1_date_Click(sender As Object, e As EventArgs) Handles lblDivide_stop_reason_end_time1_date.Click

  End Sub
End Class
