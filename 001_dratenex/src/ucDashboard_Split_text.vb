' Displays one machine's current status as a two-panel split view: the left group shows a header
' or machine name on the shift colour, and the right group shows the stop reason and stop duration
' on the stop colour. initialize sets up fonts, colours and the priority picture, then load_data
' or UpdateData caches a status DataSet, and UpdateObject draws the first row of that DataSet.
' get_xmlLayout1 and apply_layout save and restore the settings as a delimited string, and
' before_initial_scaling and after_initial_scaling adjust the splitter for the host's scale. A
' timer can flash a warning colour through strForcedColor, and the status view client data can
' force a no-production colour over both panels.
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class ucDashboard_Split_text
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IDashboardObject, IDashboardColorWhenNoProduction, IDashboardStatusViewClient

    ''' <summary>
    ''' Text last shown in the left label and in the two right labels. calculate_text_position reads
    ''' strText_right_2 to choose between one centred line and two stacked lines.
    ''' </summary>
    Private strText_left As String, strText_right_1 As String, strText_right_2 As String
    ''' <summary>
    ''' strColor_left holds the shift colour name taken from the data. strColor_right keeps its
    ''' empty initial value in this class, and UpdateObject uses it as the left colour when
    ''' prod_time is "no".
    ''' </summary>
    Private strColor_left As String = "", strColor_right As String = ""
    Private colStandard_text_color As System.Drawing.Color
    Private dsFetched_data As DataSet
    Private strData_type As String
    Private strMachine_id As String
    ''' <summary>
    ''' Gives each stop text the colour it received the first time an "automatic" colour was needed.
    ''' UpdateObject and get_stop_colors share this dictionary, so the same stop text keeps one
    ''' colour for the lifetime of the control.
    ''' </summary>
    Private dictStop_reason_color As New Dictionary(Of String, Color)
    ''' <summary>
    ''' Next index into arrColor for a stop text not yet in the dictionary. It is reset to 0 on
    ''' reaching 30, so it cycles through indices 0 to 29.
    ''' </summary>
    Private intColor_counter As Integer

    Private bolAdmin As Boolean = False
    Private bolSettings_open As Boolean = False
    Private settings_separator As String = "-:-"
    ''' <summary>
    ''' Separator placed after each field in the string built by get_xmlLayout1 and used again by
    ''' apply_layout to split it.
    ''' </summary>
    Private layout_separator As String = "-:-"
    ''' <summary>
    ''' Base colours last applied to gcLeft and gcRight. The paint handler reads them as the start
    ''' colour of each gradient.
    ''' </summary>
    Private colLeft As Color
    Private colRight As Color

    Public bolShow_only_stop_color As Boolean = False
    Public bolMachine_description As Boolean = False
    Public bolStop_group As Boolean = False
    Private strHeader_text As String
    Private bolGradient As Boolean = True
    ''' <summary>
    ''' bolGradient_to_light only chooses the sign of intCurrent_gradient_rate.
    ''' intCurrent_gradient_rate is the amount added to each RGB channel to get the end colour of
    ''' the gradient: positive lightens and negative darkens.
    ''' </summary>
    Private bolGradient_to_light As Boolean
    Private intGradient_rate As Integer = 200
    Private intCurrent_gradient_rate As Integer = 200
    ''' <summary>
    ''' Expected to be "up", "down", "left" or "right". Any other value leaves the paint handler's
    ''' default top-to-bottom gradient.
    ''' </summary>
    Private strGradient_direction As String = "down"
    ''' <summary>
    ''' Splitter distance at the unscaled layout size. It stays -1 until a layout or the settings
    ''' supply one, and after_initial_scaling only acts when it is above 0.
    ''' </summary>
    Private intStandard_splitter_distance As Integer = -1
    Public bolHorizontal_split As Boolean = False
    Private bolUseDashboardDataSource As Boolean = False

    Public Event object_mouse_down(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_move(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_up(sender As Object, e As MouseEventArgs)
    Public Event open_settings()
    Public Event splitter_updated(splitter_position As Integer)
    ''' <summary>
    ''' Set by apply_layout. While it is true, load_settings leaves the stored distance alone and
    ''' after_initial_scaling rescales that distance.
    ''' </summary>
    Private bolShouldUpdateSplitterAfterScaling As Boolean = False

    '06/11/2024, denna click app hanteras i frmdashboard_object_viewer och bakåt, det är mycket annan funktionalitet som hela tiden ligger och kolla 
    Public Event ObjectClicked(ObjectName As String) Implements IDashboardObject.ObjectClicked

    Public bolShowMachinePriority As Boolean = False
    ''' <summary>
    ''' The priority picture is created with the control and is moved between the Controls
    ''' collections of gcLeft and gcRight by calculateMachinePriorityLocation.
    ''' </summary>
    Public peMachineStatusPriority As New PictureEdit
    Public strMachineStatusPriorityLocation As String = "TopLeft" 'alternativen är TopRight, BottomLeft og BottomRight
    Public intMachinePriorityWidth As Integer = 50
    Public intMachinePriorityHeight As Integer = 50
    Public bolMachinePriorityLeftBox As Boolean = True
    Public bolMachinePriorityRightBox As Boolean = False
    ''' <summary>
    ''' Settings for the stop warning. The delay is compared with the row's stop_time_seconds, and
    ''' the colour is a colour name that the timer switches on and off.
    ''' </summary>
    Public bolWarnIfNoStopReason As Boolean = False
    Public intWarnIfNoStopReasonTimeBeforeWarning As Integer = 0
    Public strWarnIfNoStopReasonColor As String = "LightYellow"
    ''' <summary>
    ''' Colour name set by the warning timer. When it is not empty, get_stop_colors uses it in place
    ''' of the stop reason or stop group colour.
    ''' </summary>
    Private strForcedColor As String = ""

    ''' <summary>
    ''' Status data passed in by the host through StatusViewClient. Only getForcedColor reads it,
    ''' and only its first row.
    ''' </summary>
    Private dsStatusViewClient As DataSet = Nothing
    Private strColorWhenNoProduction As String = ""
    Public bolUseDashboardStatusViewClient As Boolean = False
    Private bolObjectVisibleInCurrentLayer As Boolean = True


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property

    Public Property MachinePriorityWidth() As Integer
        Get
            Return intMachinePriorityWidth
        End Get

        Set(ByVal value As Integer)
            intMachinePriorityWidth = value
            ' Applies the unscaled size at once. updateMachinePrioritySize later replaces it with
            ' a scaled size.
            peMachineStatusPriority.Width = intMachinePriorityWidth
        End Set
    End Property

    Public Property MachinePriorityHeight() As Integer
        Get
            Return intMachinePriorityHeight
        End Get

        Set(ByVal value As Integer)
            intMachinePriorityHeight = value
            peMachineStatusPriority.Height = intMachinePriorityHeight
        End Set
    End Property


    Public Sub updateMachinePrioritySize(scaleFactorX As Double, scaleFactorY As Double)
        ' Example: 50 by 50 with factors 1.5 and 2 gives 75 by 100, since CInt rounds to the
        ' nearest integer. The location is then worked out again because the corner offsets depend
        ' on the picture size.
        peMachineStatusPriority.Size = New Point(CInt(intMachinePriorityWidth * scaleFactorX), CInt(intMachinePriorityHeight * scaleFactorY))
        calculateMachinePriorityLocation()
    End Sub

    Public Property ShowMachinePriority() As Boolean
        Get
            Return bolShowMachinePriority
        End Get
        Set(ByVal value As Boolean)
            bolShowMachinePriority = value
            ' UpdateObject also sets this visibility on every refresh, so any change made here
            ' lasts only until the next update.
            peMachineStatusPriority.Visible = value

        End Set
    End Property

    Public Property warnIfNoStopReason() As Boolean
        Get
            Return bolWarnIfNoStopReason
        End Get
        Set(ByVal value As Boolean)
            bolWarnIfNoStopReason = value
            ' Starting the timer here is what drives the warning flash. The tick handler also
            ' stops the timer itself once the flag is false.
            tmrWarnIfNoStopReason.Enabled = value
        End Set
    End Property

    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings
    End Sub

    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ' Shows or hides the whole parent form, not just this control, so ParentForm must be
            ' set before this property is assigned.
            Me.ParentForm.Visible = Me.ObjectVisibleInCurrentLayer
        End Set
    End Property

    Public Property gradient() As Boolean
        Get
            Return (bolGradient)
        End Get

        Set(ByVal value As Boolean)
            bolGradient = value
            ' Raising and lowering the height by one pixel forces a resize pass, which redraws the
            ' groups with the new gradient setting while the final size stays the same.
            Me.Height += 1
            Me.Height -= 1
        End Set
    End Property

    Public Property gradient_rate() As Integer
        Get
            Return intCurrent_gradient_rate
        End Get

        Set(ByVal value As Integer)
            intCurrent_gradient_rate = value
            Me.Height += 1
            Me.Height -= 1
        End Set
    End Property

    Public Property gradient_direction() As String
        Get
            Return strGradient_direction
        End Get

        Set(ByVal value As String)
            strGradient_direction = value
            Me.Height += 1
            Me.Height -= 1
        End Set
    End Property

    Public Property to_light() As Boolean
        Get
            Return bolGradient_to_light
        End Get

        Set(ByVal value As Boolean)
            ' Only the sign changes, taken from the fixed magnitude of 200: true gives +200 and
            ' false gives -200. Nothing is redrawn here; update_gradient nudges the height after
            ' setting this property.
            bolGradient_to_light = value
            If bolGradient_to_light Then
                intCurrent_gradient_rate = intGradient_rate
            Else
                intCurrent_gradient_rate = -intGradient_rate
            End If
        End Set
    End Property

    Public Property UseDashboardExternalDataSource() As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get
        Set(ByVal value As Boolean)
            bolUseDashboardDataSource = value
        End Set
    End Property
    Public Property StatusViewClient As DataSet Implements IDashboardStatusViewClient.StatusViewClient
        Get
            Return dsStatusViewClient
        End Get
        Set(value As DataSet)
            dsStatusViewClient = value
        End Set
    End Property

    Public Property ColorWhenNoProduction As String Implements IDashboardColorWhenNoProduction.ColorWhenNoProduction
        Get
            Return strColorWhenNoProduction
        End Get
        Set(value As String)
            strColorWhenNoProduction = value
        End Set
    End Property

    ''' <summary>
    ''' Must run before the first UpdateObject call. Each step has its own fallback, so one bad
    ''' setting does not stop the steps after it. For example, an uninstalled font name ends up as
    ''' Arial on all three labels, and an unknown background name keeps the current BackColor.
    ''' </summary>
    Public Sub initialize(data_type As String, machine_id As String, admin As Boolean, header_text As String, font As String, font_size As Double, text_color As String, background_color As String, strColorWhenNoProduction As String)

        Try

            strData_type = data_type
            bolAdmin = admin
            strMachine_id = machine_id
            Dim colBack As Color

            'kolla så att fonten är installerad
            Try
                ' Looks for the requested family among the installed fonts. If it is missing, or
                ' if the lookup fails, Arial is used before any Font is built.
                Dim bolFont_found As Boolean = False
                Using installedFontCollection = New System.Drawing.Text.InstalledFontCollection()

                For Each f In installedFontCollection.Families
                    If font = f.Name Then
                        bolFont_found = True
                        Exit For
                    End If
                Next
                End Using
                'fonten är inte installerad tvinga Arial
                If Not bolFont_found Then
                    font = "Arial"
                End If
            Catch ex As Exception
                font = "Arial"
            End Try


            Try
                lblText_left.Font = New Font(font, font_size)
            Catch ex As Exception
                lblText_left.Font = New Font("Arial", font_size)
            End Try

            Try
                ' The same standard text colour is used for all three labels. get_stop_colors
                ' later falls back to it for "automatic" text colours.
                colStandard_text_color = System.Drawing.Color.FromName(text_color)
            Catch ex As Exception
                colStandard_text_color = Color.Black
            End Try

            Try
                lblText_right_1.Font = New Font(font, font_size)
            Catch ex As Exception
                lblText_right_1.Font = New Font("Arial", font_size)
            End Try

            Try
                lblText_right_2.Font = New Font(font, font_size)
            Catch ex As Exception
                lblText_right_2.Font = New Font("Arial", font_size)
            End Try
            'färgsätter texterna
            lblText_left.ForeColor = colStandard_text_color
            lblText_right_1.ForeColor = colStandard_text_color
            lblText_right_2.ForeColor = colStandard_text_color

            'jobbar rätt i designern med gcleft men den jobbar alldeles åt helvete här i uscontrollen.
            'därför försöker vi visual-manipulera these buggers
            Try
                ' "automatic" in any letter case keeps the control's current BackColor as the
                ' background.
                If background_color.ToLower = "automatic" Then
                    colBack = Me.BackColor
                Else
                    colBack = System.Drawing.Color.FromName(background_color)
                End If

            Catch ex As Exception
                colBack = Me.BackColor
            End Try

            ' Clearing and hiding the captions makes the two group controls act as plain coloured
            ' panels, and the paint handler fills them from their top-left corner.
            gcLeft.Text = ""
            gcRight.Text = ""
            gcLeft.ShowCaption = False
            gcRight.ShowCaption = False
            Me.BackColor = colBack

            strHeader_text = header_text

            'ladda in machine Priority om den aktiveras
            Try
                ' load_machine_priority_image_company fills the image and code arrays that
                ' updateMachinePriority searches. A failure here is only logged, so initialisation
                ' still goes on.
                load_machine_priority_image_company()
            Catch ex As Exception
                logg("Exception occured in ucSplit_text - Initialize, failed to load machine_priority, message: " & ex.Message)
            End Try

            'Välj placering av machine_status_priority.
            'DETTA SKER I UPDATEOBJECT

            Try
                ' The picture starts visible at the top-left with its unscaled size. UpdateObject
                ' and calculateMachinePriorityLocation later hide it or move it.
                peMachineStatusPriority.Visible = True
                peMachineStatusPriority.Location = New Point(0, 0)
                peMachineStatusPriority.Size = New Point(MachinePriorityWidth, MachinePriorityHeight)
                peMachineStatusPriority.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
                peMachineStatusPriority.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
                peMachineStatusPriority.BackColor = Color.Transparent
            Catch ex As Exception
            End Try

            ' Me. is needed because the parameter has the same name as the field.
            Me.strColorWhenNoProduction = strColorWhenNoProduction

        Catch ex As Exception
            logg("Problem exist in ucSplit_text - Initialize, message: " & ex.Message)
        End Try
    End Sub

    Public Sub before_initial_scaling()
        ' Reports the stored distance to the host before scaling. The value is -1 if no layout or
        ' settings supplied one.
        RaiseEvent splitter_updated(intStandard_splitter_distance)
    End Sub
    Public Sub after_initial_scaling()
        Try
            If bolShouldUpdateSplitterAfterScaling Then
                If intStandard_splitter_distance > 0 Then
                    ' CType throws when the parent form is not the object viewer. The exception is
                    ' caught and logged, and the splitter is left unchanged.
                    Dim frm As frmDashboard_object_viewer = CType(Me.ParentForm, frmDashboard_object_viewer)
                    ' The scale factor must match the axis the splitter moves on. A horizontal
                    ' split moves vertically, so it uses the y factor. Example: a stored 200 with
                    ' a factor of 1.5 gives a distance of 300.
                    If bolHorizontal_split Then
                        scSplitter.SplitterDistance = intStandard_splitter_distance * frm.dblScale_factor_y
                    Else
                        scSplitter.SplitterDistance = intStandard_splitter_distance * frm.dblScale_factor_x
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Problem exist in ucSplit_text - after_initial_scaling, message: " & ex.Message)
        End Try
    End Sub


    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub
    ''' <summary>
    ''' Only the "machine_stop_reason" data type loads anything; for other types the cached DataSet
    ''' stays as it is. A passed object is stored directly, and otherwise the current status is
    ''' fetched from the web service. Nothing is redrawn here, so UpdateObject must be called
    ''' afterwards.
    ''' </summary>
    Public Sub load_data(Optional obj As Object = Nothing)

        Try
            If strData_type = "machine_stop_reason" Then

                If obj IsNot Nothing Then
                    dsFetched_data = obj
                Else
                    dsFetched_data = objws.fensavo_get_current_machine_status(StrCompany_id, StrCompany_key, strMachine_id)
                End If

            End If

        Catch ex As Exception
            logg("Problem exist in ucSplit_text - load_data, message: " & ex.Message)
        End Try

    End Sub

#Region "layout"

    Public Function save_user_specific_settings() As String
        Return ""
    End Function

    Public Function load_settings(settings As String()) As Integer
        ' Index 7 of the settings array holds the splitter distance. The return value is the next
        ' index for the caller to read.
        Dim counter As Integer = 7
        ' Example: with 10 entries and no layout applied, settings(7) becomes the distance and 8
        ' is returned. After apply_layout, 7 is returned and nothing is read.
        If settings.Length >= 8 Then
            Try
                If Not bolShouldUpdateSplitterAfterScaling Then
                    intStandard_splitter_distance = settings(counter)
                    RaiseEvent splitter_updated(settings(counter))
                    counter += 1
                End If
            Catch ex As Exception

            End Try
        End If
        Return counter
    End Function

    Public Function get_xmlLayout1() As Object

        Try
            Dim strReturn As String = ""
            ' The field order here must match the indices 0 to 16 read by apply_layout. A
            ' separator follows every field, so the 17 fields split into 18 parts, the last one
            ' empty. Booleans are written as "True" or "False".
            strReturn &= bolGradient.ToString & layout_separator
            ' The signed current rate is stored, so both the light or dark choice and its amount
            ' come back on load.
            strReturn &= intCurrent_gradient_rate & layout_separator
            strReturn &= gradient_direction() & layout_separator
            strReturn &= bolShow_only_stop_color.ToString() & layout_separator
            strReturn &= bolMachine_description.ToString() & layout_separator
            strReturn &= bolStop_group.ToString() & layout_separator
            strReturn &= bolHorizontal_split.ToString() & layout_separator
            ' Stores the splitter distance as it currently is on screen.
            strReturn &= scSplitter.SplitterDistance & layout_separator
            strReturn &= warnIfNoStopReason() & layout_separator
            strReturn &= intWarnIfNoStopReasonTimeBeforeWarning & layout_separator
            strReturn &= strWarnIfNoStopReasonColor & layout_separator
            strReturn &= ShowMachinePriority & layout_separator
            strReturn &= strMachineStatusPriorityLocation & layout_separator
            strReturn &= MachinePriorityWidth & layout_separator
            strReturn &= MachinePriorityHeight & layout_separator
            strReturn &= bolMachinePriorityLeftBox & layout_separator
            strReturn &= bolMachinePriorityRightBox & layout_separator
            Return strReturn
        Catch ex As Exception

        End Try
        Return ""
    End Function
    Public Function get_xmlLayout2() As Object
        Return ""
    End Function

    Public Sub apply_layout(layout As String)

        Try

            If Not (layout = "") Then
                Dim strArr As String() = Split(layout, layout_separator)
                If strArr.Length >= 3 Then
                    ' Each string is converted implicitly to a Boolean or Integer. If a conversion
                    ' fails, the empty Catch leaves the fields already assigned and skips the
                    ' rest.
                    bolGradient = strArr(0)
                    intCurrent_gradient_rate = strArr(1)
                    strGradient_direction = strArr(2)
                    bolShow_only_stop_color = strArr(3)
                    bolMachine_description = strArr(4)
                    bolStop_group = strArr(5)
                    bolHorizontal_split = strArr(6)
                    intStandard_splitter_distance = strArr(7)
                    ' These assignments go through the properties instead of the fields, so the
                    ' timer, the picture visibility and the picture size change along with the
                    ' values.
                    warnIfNoStopReason = strArr(8)
                    intWarnIfNoStopReasonTimeBeforeWarning = strArr(9)
                    strWarnIfNoStopReasonColor = strArr(10)
                    ShowMachinePriority = strArr(11)
                    strMachineStatusPriorityLocation = strArr(12)
                    MachinePriorityWidth = strArr(13)
                    MachinePriorityHeight = strArr(14)
                    bolMachinePriorityLeftBox = strArr(15)
                    bolMachinePriorityRightBox = strArr(16)

                    ' Marks the splitter distance as coming from the layout, so
                    ' after_initial_scaling will scale it and load_settings will not overwrite it.
                    bolShouldUpdateSplitterAfterScaling = True
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

    Public Sub apply_forced_layout()
    End Sub

    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject

        Dim dr As DataRow
        Try

            ' The orientation is checked again on every update, so a change to bolHorizontal_split
            ' takes effect on the next refresh.
            If bolHorizontal_split And scSplitter.Orientation <> Windows.Forms.Orientation.Horizontal Then
                scSplitter.Orientation = Windows.Forms.Orientation.Horizontal
            ElseIf Not bolHorizontal_split And scSplitter.Orientation <> Windows.Forms.Orientation.Vertical Then
                scSplitter.Orientation = Windows.Forms.Orientation.Vertical
            End If

            ' Without valid cached data, the labels show "NO" and "DATA" and the colours stay as
            ' they were.
            If ds_is_valid(dsFetched_data) Then
                ' Transparent, with alpha 0, means no forced colour, which is why every check
                ' below tests alpha.
                Dim colForced_color As Color = getForcedColor()
                If strData_type = "machine_stop_reason" Then

                    ' Only the first row of the first table is used.
                    dr = dsFetched_data.Tables(0).Rows(0)

                    ' CStr throws on a DBNull priority. The outer Catch then logs it and the rest
                    ' of this update is skipped.
                    Dim machinePriority As String = CStr(dr("machine_priority"))

                    Dim colStop_color As Color, colText_color As Color
                    ' Fills both colours through ByRef. The locals start as the default Color, and
                    ' the "automatic" text colour rule compares against that starting value.
                    get_stop_colors(dr, colStop_color, colText_color)
                    'skall vi enbart visa stop_reason?
                    If bolShow_only_stop_color Then
                        'ta bort extra info om StopReason
                        If Not scSplitter.Panel2Collapsed Then
                            ' In stop-colour-only mode the right panel is collapsed, and the left
                            ' group takes the stop colour instead of the shift colour.
                            scSplitter.Panel2Collapsed = True
                        End If

                        Try
                            ' A header text always wins. Without one, the flag picks either the
                            ' machine description or the machine id. A failed lookup keeps the
                            ' previous strText_left.
                            If String.IsNullOrEmpty(strHeader_text) Then
                                If bolMachine_description Then
                                    strText_left = dr("object_description")
                                Else
                                    strText_left = dr("machine_id")
                                End If
                            Else
                                strText_left = strHeader_text
                            End If
                        Catch ex As Exception

                        End Try

                        lblText_left.Text = strText_left
                        colLeft = colStop_color
                        ' The forced colour from the status view client replaces the stop colour.
                        If colForced_color.A <> 0 Then
                            colLeft = colForced_color
                        End If

                        gcLeft.BackColor = colLeft
                        scSplitter.BackColor = colLeft
                        lblText_left.ForeColor = colText_color
                        calculate_text_position()

                    Else
                        'Visa StopReason
                        If scSplitter.Panel2Collapsed Then
                            scSplitter.Panel2Collapsed = False
                        End If


                        Try
                            If String.IsNullOrEmpty(strHeader_text) Then
                                If bolMachine_description Then
                                    strText_left = dr("object_description")
                                Else
                                    strText_left = dr("machine_id")
                                End If
                            Else
                                strText_left = strHeader_text
                            End If

                            ' prod_time is an optional column; when it is missing, the row counts
                            ' as production time.
                            Dim prodTime As String = "yes"
                            If dr.Table.Columns.Contains("prod_time") Then prodTime = dr("prod_time")

                            strColor_left = dr("TAK_shift_color")
                            ' Outside production time the left colour becomes strColor_right.
                            ' Because that field stays empty here, the left colour then only
                            ' changes when a forced colour is present.
                            If prodTime.ToLower = "no" Then strColor_left = strColor_right

                            ' Status "S" is a stop: line two shows the stop duration. Otherwise
                            ' the translated text Tl(4235) is shown with an empty second line,
                            ' which calculate_text_position displays as one centred line.
                            If dr("status") = "S" Then
                                If bolStop_group Then
                                    strText_right_1 = RTrim(dr("stop_group_description"))
                                    strText_right_2 = dr("calendar_stop_time_duration_hh_mm")
                                Else
                                    strText_right_1 = RTrim(dr("stop_description"))
                                    strText_right_2 = dr("calendar_stop_time_duration_hh_mm")
                                End If
                            Else
                                strText_right_1 = tlFensavo.Tl(4235)
                                strText_right_2 = ""
                            End If


                        Catch ex As Exception

                        End Try

                        lblText_left.Text = strText_left
                        lblText_right_1.Text = strText_right_1
                        lblText_right_2.Text = strText_right_2

                        ' An "automatic" shift colour is looked up by the right-hand stop text.
                        ' get_stop_colors uses the same key in the same dictionary, so the left
                        ' panel gets the same colour as the right panel's automatic colour for
                        ' that stop.
                        If Not strColor_left = "" Then
                            'If it should be color automatic
                            Dim col As Color
                            If strColor_left = "automatic" Or strColor_left = "Automatic" Then
                                If dictStop_reason_color.ContainsKey(strText_right_1) Then
                                    col = dictStop_reason_color(strText_right_1)
                                Else
                                    col = arrColor(intColor_counter)
                                    dictStop_reason_color.Add(strText_right_1, col)
                                    intColor_counter += 1
                                    ' The counter wraps after 30 colours. Later new stop texts
                                    ' reuse colours that earlier texts already received.
                                    If intColor_counter = 30 Then intColor_counter = 0
                                End If
                            Else
                                col = Color.FromName(strColor_left)
                            End If
                            'set left color if is not forced color
                            colLeft = col
                            If colForced_color.A <> 0 Then
                                colLeft = colForced_color
                            End If

                            ' The colour goes onto the group, the splitter, both splitter panels
                            ' and the control itself, so every surface behind the left side shows
                            ' it.
                            gcLeft.BackColor = colLeft
                            scSplitter.BackColor = colLeft
                            scSplitter.Panel1.BackColor = colLeft
                            scSplitter.Panel2.BackColor = colLeft
                            BackColor = colLeft
                        ElseIf colForced_color.A <> 0 Then
                            'set left color if is not forced color
                            colLeft = colForced_color
                            ' With no shift colour, only a forced colour changes the left side;
                            ' otherwise the previous colours stay.
                            gcLeft.BackColor = colLeft
                            scSplitter.BackColor = colLeft
                            scSplitter.Panel1.BackColor = colLeft
                            scSplitter.Panel2.BackColor = colLeft
                            BackColor = colLeft
                        End If

                        'set right color if is not forced color
                        colRight = colStop_color
                        ' The right panel always takes the stop colour unless a forced colour is
                        ' present.
                        If colForced_color.A <> 0 Then
                            colRight = colForced_color
                        End If

                        gcRight.BackColor = colRight
                        lblText_right_1.ForeColor = colText_color
                        lblText_right_2.ForeColor = colText_color
                        calculate_text_position()
                    End If

                    ' The picture is shown or hidden on every update, after the panels are
                    ' collapsed or expanded, so its host group and corner follow the current mode.
                    If bolShowMachinePriority Then
                        updateMachinePriority(machinePriority)
                    ElseIf peMachineStatusPriority.Visible Then
                        peMachineStatusPriority.Visible = False
                    End If
                End If 'type machine stop reason
            Else
                ' Only the left and first right labels are set here. The second right label keeps
                ' its text and visibility.
                lblText_left.Text = "NO"
                lblText_right_1.Text = "DATA"
            End If

        Catch ex As Exception
            logg("Problem exist in ucSplit_text - update_control, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns Transparent unless status data is present and a no-production colour name is set.
    ''' Even then, the colour is returned only for a shift code of 0 or a stop outside production
    ''' time.
    ''' </summary>
    Private Function getForcedColor() As System.Drawing.Color
        Dim color As Color = Color.Transparent
        If Not dsStatusViewClient Is Nothing AndAlso dsStatusViewClient.Tables.Count > 0 AndAlso dsStatusViewClient.Tables(0).Rows.Count > 0 Then
            If String.IsNullOrEmpty(strColorWhenNoProduction) Then
                'unable to determine the correct color
            Else
                ' Without a no-production colour name, the status data is not checked at all and
                ' no colour is forced.
                If dsStatusViewClient.Tables(0).Rows(0)("current_shift_code") = 0 Then 'No production
                    color = Color.FromName(strColorWhenNoProduction)
                ElseIf dsStatusViewClient.Tables(0).Rows(0)("status") = "S" AndAlso dsStatusViewClient.Tables(0).Rows(0)("prod_time") = "no" Then 'A stop occured in a production time that should not occur (break or overtime overridden)
                    color = Color.FromName(strColorWhenNoProduction)
                End If
            End If
        End If
        Return color
    End Function
    ''' <summary>
    ''' Any resize of the two splitter panels or the two groups centres the labels again.
    ''' </summary>
    Private Sub scObject_viewer_Panel1_Paint(sender As Object, e As EventArgs) Handles scSplitter.Panel1.Resize, scSplitter.Panel2.Resize, gcLeft.Resize, gcRight.Resize
        calculate_text_position()
    End Sub

    Private Sub calculate_text_position()
        Try


            'nedan flyttas texten vänster och höger label till sin rätta position

            Dim left_center_height As Integer = gcLeft.Height / 2
            ' Each label is centred in its group and moved down by a tenth of its preferred
            ' height. Example: a group 100 high with a label 30 high and a preferred height of 30
            ' gives y = 50 - 15 + 3 = 38.
            Dim left_center_width As Integer = gcLeft.Width / 2
            Dim right_center_height As Integer = gcRight.Height / 2
            Dim right_center_width As Integer = gcRight.Width / 2

            lblText_left.Location = New Point(left_center_width - lblText_left.Width / 2, left_center_height - lblText_left.Height / 2 + lblText_left.PreferredHeight / 10)
            ' An empty second line means a single centred line. Otherwise line one sits just above
            ' the vertical centre and line two just below it.
            If strText_right_2 = "" Then
                lblText_right_1.Location = New Point(right_center_width - lblText_right_1.Width / 2, right_center_height - lblText_right_1.Height / 2 + lblText_right_1.PreferredHeight / 10)
                lblText_right_2.Visible = False
                lblText_right_1.TextAlign = ContentAlignment.MiddleLeft
                ' The label backgrounds are fully transparent, so the gradient painted on the
                ' group shows through.
                lblText_left.BackColor = Color.FromArgb(0, 0, 0, 0)
                lblText_right_1.BackColor = Color.FromArgb(0, 0, 0, 0)
                lblText_right_2.BackColor = Color.FromArgb(0, 0, 0, 0)
            Else
                ' Example with two lines: a centre of 50, a label height of 30 and a preferred
                ' height of 30 put line one at y = 50 - 30 + 3 = 23 and line two at y = 50 - 3 =
                ' 47.
                lblText_right_1.Location = New Point(right_center_width - lblText_right_1.Width / 2, right_center_height - lblText_right_1.Height + lblText_right_1.PreferredHeight / 10)
                lblText_right_2.Location = New Point(right_center_width - lblText_right_2.Width / 2, right_center_height - lblText_right_1.PreferredHeight / 10)
                lblText_right_2.Visible = True
                lblText_left.BackColor = Color.FromArgb(0, 0, 0, 0)
                lblText_right_1.BackColor = Color.FromArgb(0, 0, 0, 0)
                lblText_right_2.BackColor = Color.FromArgb(0, 0, 0, 0)
                lblText_right_1.TextAlign = ContentAlignment.BottomLeft
                lblText_right_2.TextAlign = ContentAlignment.TopLeft
            End If

        Catch ex As Exception
            logg("Problem exist in ucSplit_text - calculate_text_position, message: " & ex.Message)
        End Try

    End Sub

    Private Sub scSplitter_MouseClick(sender As Object, e As MouseEventArgs) Handles scSplitter.MouseClick, scSplitter.Panel1.Click, scSplitter.Panel2.Click, gcLeft.Click, gcRight.Click, lblText_left.Click, lblText_right_1.Click
        ' If the parent is not the object viewer form, no settings are opened, but ObjectClicked
        ' is still raised.
        Dim frm As frmDashboard_object_viewer = TryCast(Me.ParentForm, frmDashboard_object_viewer)
        If frm IsNot Nothing Then

            frm.open_timed_settings()

            If Not frm.frmSettings Is Nothing Then
                frm.frmSettings.ceCheckbox_1.Checked = bolGradient
                ' Checkbox 2 is ticked for a positive rate, which lightens. Checkbox 3 is ticked
                ' for a zero or negative rate, which darkens.
                frm.frmSettings.ceCheckbox_2.Checked = (0 < intCurrent_gradient_rate)
                frm.frmSettings.ceCheckbox_3.Checked = (0 >= intCurrent_gradient_rate)
                frm.frmSettings.cmbDefault_color.SelectedItem = strGradient_direction
            End If

        End If
        ' Raised with an empty object name on every click, whatever the parent form is.
        RaiseEvent ObjectClicked("")


    End Sub
    ''' <summary>
    ''' Draws the gradient for each group. The control's Name tells gcLeft apart from gcRight, and
    ''' without gradient the normal painting is left as it is.
    ''' </summary>
    Private Sub GroupControl1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles gcLeft.Paint, gcRight.Paint

        Try
            Dim grpControl As GroupControl = CType(sender, GroupControl)

            Dim col As Color = New Color
            If grpControl.Name = "gcLeft" Then
                col = colLeft
            Else
                col = colRight
            End If


            If gradient() Then
                ' Each channel is shifted by the signed rate and clamped to 0 to 255. Example: red
                ' (255, 0, 0) with +200 ends at (255, 200, 200), and with -200 ends at (55, 0, 0).
                Dim alpha As Integer = col.A
                Dim red As Integer = col.R + intCurrent_gradient_rate
                Dim green As Integer = col.G + intCurrent_gradient_rate
                Dim blue As Integer = col.B + intCurrent_gradient_rate

                If red > 255 Then red = 255
                If green > 255 Then green = 255
                If blue > 255 Then blue = 255
                If red < 0 Then red = 0
                If green < 0 Then green = 0
                If blue < 0 Then blue = 0

                Dim startPoint As New Point(0, 0)
                Dim EndPoint As New Point(0, grpControl.Height)
                ' "up" runs from bottom to top and "left" from right to left. Any unlisted value
                ' keeps the default top to bottom.
                Select Case strGradient_direction
                    Case "up"
                        startPoint = New Point(0, grpControl.Height)
                        EndPoint = New Point(0, 0)

                    Case "down"
                        startPoint = New Point(0, 0)
                        EndPoint = New Point(0, grpControl.Height)

                    Case "right"
                        startPoint = New Point(0, 0)
                        EndPoint = New Point(grpControl.Width, 0)

                    Case "left"
                        startPoint = New Point(grpControl.Width, 0)
                        EndPoint = New Point(0, 0)
                End Select

                ' The Using blocks dispose the brush and the pen after the fill.
                Using gradB As New LinearGradientBrush(startPoint, EndPoint, col, Color.FromArgb(alpha, red, green, blue))
                Using pn As New Pen(gradB)

                Dim pt_x As Int32 = 0
                Dim width_x As Int32 = grpControl.Width
                Dim pt_y As Int32 = 0
                Dim height_y As Int32 = grpControl.Height

                ' Every caption location case leaves the rectangle as it is, so the whole group is
                ' filled from its origin.
                Select Case grpControl.CaptionLocation
                    Case Locations.Bottom

                    Case Locations.Default
                        'using Point and size if Location is Default
                    Case Locations.Left

                    Case Locations.Right

                    Case Locations.Top


                End Select
                e.Graphics.FillRectangle(gradB, New Rectangle(New Point(pt_x, pt_y), New Point(width_x, height_y)))
                End Using
                End Using

            End If
        Catch ex As Exception
            logg("Problem exist in ucSplit_text - paint, message: " & ex.Message)
        End Try

    End Sub

    Private Sub lblValue_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, gcLeft.MouseDown, gcRight.MouseDown, lblText_left.MouseDown, lblText_right_1.MouseDown, lblText_right_2.MouseDown
        ' Mouse events from every surface are forwarded under the same three events, so the host
        ' sees the control as one object.
        RaiseEvent object_mouse_down(sender, e)
    End Sub
    Private Sub lblValue_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, gcLeft.MouseMove, gcRight.MouseMove, lblText_left.MouseMove, lblText_right_1.MouseMove, lblText_right_2.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub
    Private Sub lblValue_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp, gcLeft.MouseUp, gcRight.MouseUp, lblText_left.MouseUp, lblText_right_1.MouseUp, lblText_right_2.MouseUp
        RaiseEvent object_mouse_up(sender, e)
    End Sub
    ''' <summary>
    ''' Goes through the to_light property so that the sign of the rate is set, then nudges the
    ''' height to repaint.
    ''' </summary>
    Public Sub update_gradient(gradient As Boolean, gradient_to_light As Boolean, direction As String)
        Try
            bolGradient = gradient
            to_light = gradient_to_light
            strGradient_direction = direction
            Me.Height += 1
            Me.Height -= 1
        Catch ex As Exception
            logg("exception in ucDashboard_own_value - update_gradient, message: " & ex.Message)
        End Try
    End Sub
    Public Sub update_machine_stop_color(machine_stop_color As Boolean)
        Try
            bolShow_only_stop_color = machine_stop_color
            ' Redraws at once from the cached data without fetching anything.
            UpdateObject()
        Catch ex As Exception
            logg("exception in ucDashboard_own_value - update_gradient, message: " & ex.Message)
        End Try
    End Sub
    Public Sub update_show_machine_description(show_machine_description As Boolean)
        Try
            bolMachine_description = show_machine_description
            UpdateObject()
        Catch ex As Exception

        End Try
    End Sub
    Public Sub update_show_stop_group(show_stop_group As Boolean)
        Try
            bolStop_group = show_stop_group
            UpdateObject()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The same Font instance is shared by all three labels. The labels are centred again because
    ''' their sizes change with the font.
    ''' </summary>
    Public Sub update_font(fnt As Font)
        lblText_left.Font = fnt
        lblText_right_1.Font = fnt
        lblText_right_2.Font = fnt
        calculate_text_position()
    End Sub
    ''' <summary>
    ''' Works out the stop colour and the text colour for a status row and returns them through
    ''' ByRef. If a colour string is empty, the matching output keeps the value the caller passed
    ''' in.
    ''' </summary>
    Private Sub get_stop_colors(row As DataRow, ByRef colStop_color As Color, ByRef colStop_text_color As Color)
        Dim strColor As String = ""
        Dim strStop_text As String, strText_color As String
        Try

            'färg på stop_boxen
            If row("status") = "S" Then
                ' A forced colour from the warning timer replaces the stop group or stop reason
                ' colour, but only while the machine is stopped.
                If strForcedColor = "" Then
                    If bolStop_group Then
                        strStop_text = RTrim(row("stop_group_description"))
                        Dim strStop_time_text As String = row("calendar_stop_time_duration_hh_mm")
                        ' "-" means no group or reason is registered, and such stops are shown in
                        ' Yellow.
                        If row("stop_group_id") <> "-" Then
                            strColor = row("stop_group_color")
                        Else
                            strColor = "Yellow"
                        End If
                    Else
                        strStop_text = RTrim(row("stop_description"))
                        Dim strStop_time_text As String = row("calendar_stop_time_duration_hh_mm")

                        If row("current_stop_reason") <> "-" Then
                            strColor = row("stop_reason_color")
                        Else
                            strColor = "Yellow"
                        End If
                    End If
                Else
                    strColor = strForcedColor
                End If
            Else
                ' A running machine is shown in Green, and its text is the same translated text
                ' that UpdateObject puts on the right.
                strStop_text = tlFensavo.Tl(4235)
                strColor = "Green"
            End If

            If Not strColor = "" Then
                ' "automatic" is matched only in all lowercase or with a capital first letter.
                ' Other spellings go to Color.FromName.
                If strColor = "automatic" Or strColor = "Automatic" Then
                    If dictStop_reason_color.ContainsKey(strStop_text) Then
                        colStop_color = dictStop_reason_color(strStop_text)
                    Else
                        colStop_color = arrColor(intColor_counter)
                        dictStop_reason_color.Add(strStop_text, colStop_color)
                        intColor_counter += 1
                        If intColor_counter = 30 Then intColor_counter = 0
                    End If
                Else
                    colStop_color = Color.FromName(strColor)
                End If
            End If

            'textfärg på stop_boxen
            If row("status") = "S" Then
                ' The text colour comes from the data only for a stop with a registered reason
                ' outside group mode, and DBNull gives Black. All other cases use the automatic
                ' rule.
                If bolStop_group Then
                    strText_color = "Automatic"
                Else
                    If row("current_stop_reason") <> "-" Then
                        strText_color = IIf(IsDBNull(row("stop_text_color")), "Black", row("stop_text_color"))
                    Else
                        strText_color = "Automatic"
                    End If
                End If
            Else
                strText_color = "Automatic"
            End If

            If Not strText_color = "" Then
                If strText_color = "automatic" Or strText_color = "Automatic" Then
                    ' The automatic rule gives White when the passed-in colour already equals the
                    ' standard text colour, and the standard colour otherwise.
                    If colStop_text_color = colStandard_text_color Then
                        colStop_text_color = Color.White
                    Else
                        colStop_text_color = colStandard_text_color
                    End If
                Else
                    colStop_text_color = Color.FromName(strText_color)
                End If
            Else
                colStop_text_color = colStandard_text_color
            End If

        Catch ex As Exception
            logg("Problem exist in ucSplit_text - get_stop_colors, update color, message: " & ex.Message)
        End Try

    End Sub
    Public Sub settings_header_text_changed(header_text As String)
        ' Only stored; the new header appears at the next UpdateObject.
        strHeader_text = header_text
    End Sub
    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        'keeping interface, annars funkar inget
    End Sub
    ''' <summary>
    ''' The distance is reported both while dragging and after the drag ends, so the host can keep
    ''' track of the current splitter position.
    ''' </summary>
    Private Sub scSplitter_SplitterMoving(sender As Object, e As SplitterCancelEventArgs) Handles scSplitter.SplitterMoving
        Try
            RaiseEvent splitter_updated(scSplitter.SplitterDistance)
        Catch ex As Exception
            logg("ucDashboard_split_text - scSplitter_SplitterMoving, message: " & ex.Message)
        End Try

    End Sub
    Private Sub scSplitter_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles scSplitter.SplitterMoved
        Try
            RaiseEvent splitter_updated(scSplitter.SplitterDistance)

        Catch ex As Exception
            logg("ucDashboard_split_text - scSplitter_SplitterMoved, message: " & ex.Message)
        End Try

    End Sub
    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu
        'skall inte implementeras
    End Sub
    ''' <summary>
    ''' On each tick during a stop with no registered reason, once the stop has lasted long enough,
    ''' the forced colour is switched on or off and the control redrawn, so the panel flashes.
    ''' </summary>
    Private Sub tmrWarnIfNoStopReason_Tick(sender As Object, e As EventArgs) Handles tmrWarnIfNoStopReason.Tick
        Try
            If bolWarnIfNoStopReason Then
                If ds_is_valid(dsFetched_data) Then
                    Dim dr As DataRow = dsFetched_data.Tables(0).Rows(0)
                    ' Only a stop with no registered reason ("-") can trigger the warning.
                    If dr("status") = "S" AndAlso dr("current_stop_reason") = "-" Then 'When status is stop and there is no stop reason

                        Dim calculatedStopTime As Integer = dr("stop_time_seconds")
                        ' Example with a delay of 60: at 45 seconds nothing happens. From 60
                        ' seconds on, one tick sets the warning colour and the next clears it.
                        If calculatedStopTime >= intWarnIfNoStopReasonTimeBeforeWarning Then
                            If strForcedColor = strWarnIfNoStopReasonColor Then
                                strForcedColor = ""
                            Else
                                strForcedColor = strWarnIfNoStopReasonColor
                            End If
                            UpdateObject()
                        End If
                    Else
                        ' Clears the forced colour without redrawing, so the normal colour returns
                        ' at the next UpdateObject.
                        strForcedColor = ""
                    End If
                Else
                    strForcedColor = ""
                End If
            Else
                strForcedColor = ""
                ' The timer stops itself once the warning is turned off; the warnIfNoStopReason
                ' property starts it again.
                tmrWarnIfNoStopReason.Enabled = False
            End If

        Catch ex As Exception
            logg("ucDashboard_split_text - tmrWarnIfNoStopReason_Tick, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the image whose code matches the row's priority, placed by
    ''' calculateMachinePriorityLocation. An empty priority hides the picture, and an exception also
    ''' hides it.
    ''' </summary>
    Private Sub updateMachinePriority(machinePriority As String)
        Try

            If bolShowMachinePriority Then

                'Set the machine priority to visible
                If Not peMachineStatusPriority.Visible Then peMachineStatusPriority.Visible = True

                'Set the location of the machine priority image
                calculateMachinePriorityLocation()

                'Find the corresponding image
                If Not machinePriority = "" Then
                    ' strPriority_code and imgPriority_company are searched as parallel arrays,
                    ' and the first match wins. With no match, the previous image stays.
                    For i As Integer = 0 To imgPriority_company.Length - 1
                        If strPriority_code(i) = machinePriority Then
                            peMachineStatusPriority.Image = imgPriority_company(i)
                            Exit For
                        End If
                    Next
                Else
                    peMachineStatusPriority.Visible = False 'There is no priority and nothing should be displayed
                End If


                ' Kept in front of the labels inside its host group.
                peMachineStatusPriority.BringToFront()

            Else
                'hide machine priority
                peMachineStatusPriority.Visible = False
            End If

        Catch ex As Exception
            peMachineStatusPriority.Visible = False
        End Try

    End Sub
    ''' <summary>
    ''' Chooses the group that hosts the picture and places it in the chosen corner of that group. A
    ''' collapsed panel rules out its group. With both panels open, bolMachinePriorityLeftBox
    ''' decides, and false puts the picture on the right.
    ''' </summary>
    Private Sub calculateMachinePriorityLocation()
        Try

            ' With both panels collapsed there is nowhere to show the picture.
            If scSplitter.Panel1Collapsed AndAlso scSplitter.Panel2Collapsed Then
                peMachineStatusPriority.Visible = False
            ElseIf scSplitter.Panel1Collapsed Then
                If gcLeft.Contains(peMachineStatusPriority) Then gcLeft.Controls.Remove(peMachineStatusPriority)
                If Not gcRight.Contains(peMachineStatusPriority) Then gcRight.Controls.Add(peMachineStatusPriority)
                Select Case strMachineStatusPriorityLocation
                    Case "TopLeft"
                        peMachineStatusPriority.Location = New Point(0, 0)
                    Case "BottomLeft"
                        peMachineStatusPriority.Location = New Point(0, gcRight.Height - peMachineStatusPriority.Height)
                    Case "TopRight"
                        peMachineStatusPriority.Location = New Point(gcRight.Width - peMachineStatusPriority.Width, 0)
                    Case "BottomRight"
                        peMachineStatusPriority.Location = New Point(gcRight.Width - peMachineStatusPriority.Width, gcRight.Height - peMachineStatusPriority.Height)
                    Case Else
                        peMachineStatusPriority.Visible = False 'This location is not valid, don't display the image
                End Select
            ElseIf scSplitter.Panel2Collapsed Then
                If Not gcLeft.Contains(peMachineStatusPriority) Then gcLeft.Controls.Add(peMachineStatusPriority)
                If gcRight.Contains(peMachineStatusPriority) Then gcRight.Controls.Remove(peMachineStatusPriority)
                Select Case strMachineStatusPriorityLocation
                    Case "TopLeft"
                        peMachineStatusPriority.Location = New Point(0, 0)
                    Case "BottomLeft"
                        peMachineStatusPriority.Location = New Point(0, gcLeft.Height - peMachineStatusPriority.Height)
                    Case "TopRight"
                        peMachineStatusPriority.Location = New Point(gcLeft.Width - peMachineStatusPriority.Width, 0)
                    Case "BottomRight"
                        peMachineStatusPriority.Location = New Point(gcLeft.Width - peMachineStatusPriority.Width, gcLeft.Height - peMachineStatusPriority.Height)
                    Case Else
                        peMachineStatusPriority.Visible = False 'This location is not valid, don't display the image
                End Select
            Else
                If bolMachinePriorityLeftBox Then

                    'if the peMachineStatusPriority is currently in gcRight remove it
                    If Not gcLeft.Contains(peMachineStatusPriority) Then gcLeft.Controls.Add(peMachineStatusPriority)
                    If gcRight.Contains(peMachineStatusPriority) Then gcRight.Controls.Remove(peMachineStatusPriority)

                    Select Case strMachineStatusPriorityLocation
                        Case "TopLeft"
                            peMachineStatusPriority.Location = New Point(0, 0)
                        Case "BottomLeft"
                            peMachineStatusPriority.Location = New Point(0, gcLeft.Height - peMachineStatusPriority.Height)
                        Case "TopRight"
                            peMachineStatusPriority.Location = New Point(gcLeft.Width - peMachineStatusPriority.Width, 0)
                        Case "BottomRight"
                            ' Example: in a 300 by 120 group, a 50 by 50 picture in BottomRight
                            ' goes to (250, 70).
                            peMachineStatusPriority.Location = New Point(gcLeft.Width - peMachineStatusPriority.Width, gcLeft.Height - peMachineStatusPriority.Height)
                        Case Else
                            peMachineStatusPriority.Visible = False 'This location is not valid, don't display the image
                    End Select
                Else
                    'if the peMachineStatusPriority is currently in gcLeft remove it
                    If gcLeft.Contains(peMachineStatusPriority) Then gcLeft.Controls.Remove(peMachineStatusPriority)
                    If Not gcRight.Contains(peMachineStatusPriority) Then gcRight.Controls.Add(peMachineStatusPriority)

                    Select Case strMachineStatusPriorityLocation
                        Case "TopLeft"
                            peMachineStatusPriority.Location = New Point(0, 0)
                        Case "BottomLeft"
                            peMachineStatusPriority.Location = New Point(0, gcRight.Height - peMachineStatusPriority.Height)
                        Case "TopRight"
                            peMachineStatusPriority.Location = New Point(gcRight.Width - peMachineStatusPriority.Width, 0)
                        Case "BottomRight"
                            peMachineStatusPriority.Location = New Point(gcRight.Width - peMachineStatusPriority.Width, gcRight.Height - peMachineStatusPriority.Height)
                        Case Else
                            peMachineStatusPriority.Visible = False 'This location is not valid, don't display the image
                    End Select
                End If
            End If
            peMachineStatusPriority.BackColor = Color.Transparent


        Catch ex As Exception
            logg("ucDashboard_split_text - calculateMachinePriorityLocation, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Replaces the same colour name that the ColorWhenNoProduction property and getForcedColor
    ''' use.
    ''' </summary>
    Public Sub ColorWhenNoStopReaonsUpdated(color As String)
        strColorWhenNoProduction = color
    End Sub
End Class
