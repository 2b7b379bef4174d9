' Shows one value as a dashboard tile with an optional header, colouring the tile by which of four
' numeric ranges the value falls in. initialize stores the header look and the query, and
' apply_layout then parses the serialized layout string, or falls back to defaults, and applies
' fonts, colours and the splitter. A value reaches drDatarow either from LoadData, which runs its
' own query, or from UpdateData, which takes one column of a shared dataset; UpdateObject then
' renders that first row. In edit mode a quick click opens a settings form whose events change
' these same fields, and most of them are passed on as this control's events. get_xmlLayout1
' writes the fields back in the order apply_layout reads them, and the Paint handler draws the
' optional gradient.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Drawing.Text

Public Class ucDashboard_own_value : Implements IDashboardObject, IDashboardObjectTextScaling, IDashboardColorWhenNoProduction, IDashboardStatusViewClient


    '----------------------------------------------------------
    '      user control events

    Public Event open_settings()
    Public Event update_position_and_size(ByVal posx As Integer, ByVal posy As Integer, ByVal width As Integer, ByVal height As Integer)
    Public Event save_settings()
    Public Event evtUpdate_color_when_no_production(ByVal color As String)
    Public Event button_remove_object_pressed()
    ''' <summary>
    ''' Carries the whole header state at once, so a listener can rebuild the header from any single
    ''' change without asking for the rest.
    ''' </summary>
    Public Event header_setting_changed(ByVal show_header As Boolean, ByVal header_text As String, ByVal header_font As Font, ByVal header_color As Color, ByVal borderless As Boolean, ByVal splitter_position As Integer)
    Public Event object_mouse_down(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_move(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_up(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    '----------------------------------------------------------
    '      variables xml layout1

    Dim strXmlLayout1 As String                             ' string for holding layout information
    Dim strXmlLayout2 As String                             ' string for holding layout information
    ''' <summary>
    ''' Delimiter between fields of the layout string; get_xmlLayout1 joins with it and apply_layout
    ''' splits on it, so both must agree.
    ''' </summary>
    Dim setting_separator As String = "-:-"                 ' holds the separator string for settings
    Dim header_text_size As Double = 10                     ' size of the header text
    Dim header_text_font As String = "arial"                ' font of the header text
    Dim header_text_color As String                         ' color of the header text

    Dim value_text_size As Double                           ' size of the value text
    Dim value_text_font As String                           ' font of the value text
    Dim value_text_color As String                          ' color of the value text

    ''' <summary>
    ''' Multiplier applied only when fonts are built; header_text_size and value_text_size always
    ''' hold the unscaled point sizes.
    ''' </summary>
    Dim dblTextScaleFactor As Double = 1

    ''' <summary>
    ''' The four ranges are inclusive at both ends and are tested in order 1 to 4 by UpdateObject,
    ''' so where ranges overlap the lower-numbered range wins.
    ''' </summary>
    Dim range1_start As Double                              ' holds the range start
    Dim range1_end As Double                                ' holds the range end
    Dim range1_color As String                              ' holds the range color as string

    Dim range2_start As Double                              ' holds the range start
    Dim range2_end As Double                                ' holds the range end
    Dim range2_color As String                              ' holds the range color as string

    Dim range3_start As Double                              ' holds the range start
    Dim range3_end As Double                                ' holds the range end
    Dim range3_color As String                              ' holds the range color as string

    Dim range4_start As Double                              ' holds the range start
    Dim range4_end As Double                                ' holds the range end
    Dim range4_color As String                              ' holds the range color as string

    Dim default_color As String                             ' holds the color if no condition has been  met

    Dim intDecimals_shown As Integer                        ' define how many numerals after the decimal point are shown

    ' transparency gradient
    Dim bolGradient As Boolean = True
    ''' <summary>
    ''' Chooses the sign of intCurrent_gradient_rate: True adds the rate to each RGB channel
    ''' (lighter end colour), False subtracts it (darker).
    ''' </summary>
    Dim bolGradient_to_light As Boolean
    Dim intGradient_rate As Integer = 200
    ''' <summary>
    ''' Signed offset actually added to R, G and B when painting; it is kept in step by the to_light
    ''' setter.
    ''' </summary>
    Dim intCurrent_gradient_rate As Integer = 200
    Dim strGradient_direction As String = "down"           ' holds the gradient effect direction, down, up, right, left

    Dim bolShow_border As Boolean = True
    Dim bolHide_value As Boolean = False                      ' whether to show value text
    Dim strText_alignment As String = "bottom_right"        ' can be mid_left, mid_mid and mid_right

    '----------------------------------------------------------
    '      variables sql

    Dim strSql As String                                    ' holds the sql query to run
    Dim strSql_datasource As String                         ' holds the datasource to execute the sql on
    Dim dsFetched_data As DataSet                           ' holds the dataset fetched
    Dim drDatarow As DataRow                                ' datarow of the dataset

    '----------------------------------------------------------
    '      variables general

    Dim lngTimestamp As Long

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below receive the settings form's change events
    ''' while it is open.
    ''' </summary>
    Friend WithEvents frmSettings As frmDashboard_object_settings2
    ''' <summary>
    ''' Limits the tile to one settings window; it is set when the form is shown and cleared by the
    ''' FormClosed handler.
    ''' </summary>
    Dim bolSettings_window_active As Boolean = False

    ''' <summary>
    ''' Set from the admin flag; without it clicks never open the settings window, but ObjectClicked
    ''' is still raised.
    ''' </summary>
    Dim bolEdit As Boolean = False
    Dim bolCreator As Boolean = False
    ''' <summary>
    ''' Makes UpdateObject reapply the stored splitter distance once, on the first update that has a
    ''' row.
    ''' </summary>
    Dim bolFirst_time As Boolean = True
    Dim settings_separator As String = "-:-"
    Dim bolShow_header As Boolean = False
    Dim strHeader_text As String = ""
    Dim colHeader_color As Color = Color.Black
    ''' <summary>
    ''' Height of the header panel in pixels; 0 means the header panel is collapsed when the
    ''' splitter position is changed through splitter_position_changed.
    ''' </summary>
    Dim intSplitter_position As Integer = 0

    Dim bolBorderless As Boolean = False
    Dim strTitle As String = ""
    Dim strType As String = "own_value"
    Dim bolUseDashboardDataSource As Boolean = False
    ''' <summary>
    ''' Column taken from the shared dataset in UpdateData, and the name passed with ObjectClicked.
    ''' </summary>
    Dim strExternalSourceFieldName As String

    '----------------------------------------------------------
    '      IDashboardObject event, properties and methods

    Public Event ObjectClicked(ByVal internal_field_name As String) Implements IDashboardObject.ObjectClicked

    ''' <summary>
    ''' Colour name that overrides the tile colour while the status view reports no production; an
    ''' empty string turns the override off.
    ''' </summary>
    Dim strColorWhenNoProduction As String = ""
    ''' <summary>
    ''' Status row supplied from outside; UpdateObject reads current_shift_code, status and
    ''' prod_time from the first row of its first table.
    ''' </summary>
    Dim dsStatusViewClient As DataSet = Nothing
    Dim bolObjectVisibleInCurrentLayer As Boolean = True
    Dim intSqlID As Integer = -1
    Dim strMachineID As String = ""
    Public bolUseDashboardStatusViewClient As Boolean = False

    Public Property ObjectVisibleInCurrentLayer() As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(ByVal value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ' Layer visibility is applied to the hosting form, not to this control, so the whole
            ' tile window is shown or hidden.
            Me.ParentForm.Visible = ObjectVisibleInCurrentLayer
        End Set
    End Property

    Public Property UseDashboardStatusViewClient() As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(ByVal value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property gradient() As Boolean
        Get
            Return bolGradient
        End Get
        Set(value As Boolean)
            ' if needed, refresh object
            bolGradient = value
            ' Growing and then shrinking Height by one pixel leaves the size unchanged but runs
            ' the resize handling twice, which is how the new gradient setting gets redrawn.
            Me.Height += 1
            Me.Height -= 1
        End Set
    End Property

    Public Property gradient_rate() As Integer
        Get
            Return intGradient_rate
        End Get
        Set(value As Integer)
            ' if needed, refresh object
            intGradient_rate = value
            Me.Height += 1
            Me.Height -= 1
        End Set
    End Property

    Public Property gradient_direction() As String
        Get
            Return strGradient_direction
        End Get
        Set(value As String)
            ' if needed, refresh object
            strGradient_direction = value
            Me.Height += 1
            Me.Height -= 1
        End Set
    End Property

    ''' <summary>
    ''' Also sets the sign of intCurrent_gradient_rate. For example, with intGradient_rate 200, True
    ''' gives +200 and False gives -200. Unlike the other gradient setters it does not nudge Height.
    ''' </summary>
    Public Property to_light() As Boolean
        Get
            Return bolGradient_to_light
        End Get
        Set(value As Boolean)
            ' if needed, refresh object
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

    Public Property StatusViewClient() As DataSet Implements IDashboardStatusViewClient.StatusViewClient
        Get
            Return dsStatusViewClient
        End Get
        Set(value As DataSet)
            dsStatusViewClient = value
        End Set
    End Property

    Public Property ColorWhenNoProduction() As String Implements IDashboardColorWhenNoProduction.ColorWhenNoProduction
        Get
            Return strColorWhenNoProduction
        End Get
        Set(ByVal value As String)
            strColorWhenNoProduction = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the connection, query and header values and applies the header colour and font right
    ''' away, before apply_layout runs. Any exception is logged and the rest of the setup is
    ''' skipped.
    ''' </summary>
    Public Sub initialize(ByVal admin As Boolean, ByVal creator As Boolean, ByVal xmlLayout1 As String, ByVal xmlLayout2 As String, ByVal title As String, ByVal sql As String, ByVal datasource As String, ByVal header_text_color As String, ByVal header_text_font As String, ByVal header_text_size As String, ByVal header_text As String, ByVal strExternalSourceFieldName As String, ByVal strColorWhenNoProduction As String, ByVal intSqlID As Integer, ByVal strMachine_id As String)

        ' Stays Color.Empty (alpha 0) when no colour name is given or the lookup fails, which the
        ' alpha test below treats as no colour.
        Dim headerColor As Color
        Try
            bolEdit = admin
            bolCreator = creator
            strXmlLayout1 = xmlLayout1
            strXmlLayout2 = xmlLayout2
            strTitle = title
            strSql = sql
            strSql_datasource = datasource



            If header_text_color IsNot Nothing Then
                Try
                    headerColor = Color.FromName(header_text_color)
                Catch ex As Exception
                End Try
            End If
            ' Color.FromName gives a colour with alpha 0 for a name it does not know, so only a
            ' real colour reaches the labels. It also becomes the control's own BackColor, which
            ' shows as a frame where update_border insets the split container by 5 pixels.
            If headerColor.A <> 0 Then

                lblHeader.ForeColor = headerColor
                lblValue.ForeColor = headerColor
                Me.BackColor = headerColor
                colHeader_color = headerColor
            End If

            ' test if the given font is available
            Try

                ' The font name must match an installed family name exactly; on no match, or on
                ' any failure while enumerating fonts, Arial is used instead.
                Dim fontFound As Boolean = False
                Using installedFontCollection = New System.Drawing.Text.InstalledFontCollection()
                ' Get the array of FontFamily objects.
                Dim fontFamilies = installedFontCollection.Families

                Dim count As Integer = fontFamilies.Length
                For j As Integer = 0 To count - 1
                    Dim fontFamily As FontFamily = fontFamilies(j)
                    If header_text_font = fontFamily.Name Then
                        fontFound = True
                        Exit For
                    End If
                Next
                End Using
                If Not fontFound Then
                    header_text_font = "Arial"
                End If

            Catch ex As Exception
                header_text_font = "Arial"

            End Try
            ' This font is deliberately not multiplied by dblTextScaleFactor; apply_layout and
            ' UpdateTextScaleFactor build the scaled fonts later.
            Dim HeaderFont As New Font(header_text_font, header_text_size)

            Me.header_text_size = header_text_size
            Me.header_text_color = header_text_color
            Me.header_text_font = header_text_font


            If HeaderFont IsNot Nothing Then
                lblValue.Font = HeaderFont
                lblHeader.Font = HeaderFont
            End If

            lblHeader.Text = header_text

            strHeader_text = header_text


            ' Lets BackColor values with alpha below 255 be assigned to this control.
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)

            Me.strExternalSourceFieldName = strExternalSourceFieldName
            Me.strColorWhenNoProduction = strColorWhenNoProduction


            Me.intSqlID = intSqlID
            Me.strMachineID = strMachine_id

        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - initialize, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Splits strXmlLayout1 into fields by position and applies them. Indexes 0 to 19 are required,
    ''' and a string with fewer fields falls back to defaults entirely. Indexes 20 to 27 each have
    ''' their own Try, so a layout written before those fields existed still loads, with per-field
    ''' defaults.
    ''' </summary>
    Public Sub apply_layout()
        Try

            Dim standard_layout_failed As Boolean = False
            If Not strXmlLayout1 Is Nothing AndAlso strXmlLayout1 <> "" Then
                Dim settingsArray() As String = Split(strXmlLayout1, setting_separator)
                ' For example, a string from get_xmlLayout1 has 28 values plus a trailing
                ' separator, so Split returns 29 elements and the last one is empty and ignored.
                If settingsArray.Length >= 20 Then
                    header_text_size = CDbl(settingsArray(0))
                    header_text_font = CStr(settingsArray(1))
                    header_text_color = CStr(settingsArray(2))
                    value_text_size = CDbl(settingsArray(3))
                    value_text_font = CStr(settingsArray(4))
                    value_text_color = CStr(settingsArray(5))
                    range1_start = CDbl(settingsArray(6))
                    range1_end = CDbl(settingsArray(7))
                    range1_color = CStr(settingsArray(8))
                    range2_start = CDbl(settingsArray(9))
                    range2_end = CDbl(settingsArray(10))
                    range2_color = CStr(settingsArray(11))
                    range3_start = CDbl(settingsArray(12))
                    range3_end = CDbl(settingsArray(13))
                    range3_color = CStr(settingsArray(14))
                    range4_start = CDbl(settingsArray(15))
                    range4_end = CDbl(settingsArray(16))
                    range4_color = CStr(settingsArray(17))
                    default_color = CStr(settingsArray(18))
                    intDecimals_shown = CInt(settingsArray(19))

                    Try 'issue with hieghts above certain value, fixing the height is a security against unwanted workplace overview tiles
                        ' A stored 0 is kept as 0. A missing or non-numeric field falls back to a
                        ' tenth of the current height; for example, Height 150 gives 15.
                        If CDbl(settingsArray(20)) = 0 Then
                            intSplitter_position = 0
                        Else
                            intSplitter_position = CInt(settingsArray(20))
                        End If
                    Catch ex As Exception
                        intSplitter_position = Me.Height / 10
                    End Try

                    Try
                        bolShow_border = CType(settingsArray(21), Boolean)
                    Catch ex As Exception
                        bolShow_border = True
                    End Try

                    Try
                        bolHide_value = CType(settingsArray(22), Boolean)
                    Catch ex As Exception
                        bolHide_value = False
                    End Try

                    Try
                        strText_alignment = settingsArray(23)
                    Catch ex As Exception
                        strText_alignment = "bottom_right"
                    End Try

                    Try
                        bolGradient = CType(settingsArray(24), Boolean)
                        ' The to_light assignment two lines below recomputes
                        ' intCurrent_gradient_rate from intGradient_rate, so it replaces the value
                        ' read here with plus or minus that rate.
                        intCurrent_gradient_rate = settingsArray(25)
                        gradient_direction = settingsArray(26)
                        to_light = CType(settingsArray(27), Boolean)
                    Catch ex As Exception
                        bolGradient = False
                        intCurrent_gradient_rate = 200
                        gradient_direction = "down"
                        to_light = True
                    End Try
                Else
                    standard_layout_failed = True
                End If
            Else
                standard_layout_failed = True
            End If


            ' The header values are only filled when empty or zero, so values already set by
            ' initialize survive. The ranges are all reset to 0..0, so a value of exactly 0 shows
            ' Green and every other number shows LightGray.
            If standard_layout_failed Then
                If header_text_size = 0 Then header_text_size = 10
                If header_text_font = "" Then header_text_font = "Tahoma"
                If header_text_color = "" Then header_text_color = "Black"

                If value_text_size = 0 Then value_text_size = 20
                If value_text_font = "" Then value_text_font = "Tahoma"
                If value_text_color = "" Then value_text_color = "Black"

                range1_start = 0
                range1_end = 0
                range1_color = "Green"

                range2_start = 0
                range2_end = 0
                range2_color = "Yellow"

                range3_start = 0
                range3_end = 0
                range3_color = "Red"

                range4_start = 0
                range4_end = 0
                range4_color = "DarkRed"

                default_color = "LightGray"

                intDecimals_shown = 1

                ' Assigning a Double to an Integer rounds to the nearest even number on a tie; for
                ' example, Height 155 gives 15.5, which becomes 16.
                intSplitter_position = Me.Height / 10
                bolShow_border = True

            End If

            ' Also calls UpdateObject, so a row that is already loaded is recoloured with the
            ' ranges just parsed.
            update_border(bolShow_border, intDecimals_shown)


            ' The value size is multiplied by the current scale factor; for example, size 20 at
            ' scale 1.5 gives a 30 point font.
            Dim ValueFont As New Font(value_text_font, CSng(value_text_size * dblTextScaleFactor))
            lblValue.Font = ValueFont

            Try
                ' The word automatic is mapped to black. The Try absorbs the case where
                ' value_text_color was never set and is Nothing.
                If value_text_color.ToLower = "automatic" Then
                    value_text_color = "black"
                End If
            Catch ex As Exception
            End Try


            ' test if the given font is available
            Try

                Dim fontFound As Boolean = False
                Using installedFontCollection = New System.Drawing.Text.InstalledFontCollection()
                ' Get the array of FontFamily objects.
                Dim fontFamilies = installedFontCollection.Families

                Dim count As Integer = fontFamilies.Length
                For j As Integer = 0 To count - 1
                    Dim fontFamily As FontFamily = fontFamilies(j)
                    If header_text_font = fontFamily.Name Then
                        fontFound = True
                        Exit For
                    End If
                Next
                End Using
                If Not fontFound Then
                    header_text_font = "Arial"
                End If

            Catch ex As Exception
                header_text_font = "Arial"

            End Try
            ' The header font is rebuilt here with the scale factor, replacing the unscaled font
            ' that initialize set.
            Dim HeaderFont As New Font(header_text_font, CSng(header_text_size * dblTextScaleFactor))
            lblHeader.Font = HeaderFont

            ' A header colour that cannot be read falls back to Black; the same colour is used for
            ' the header text and for the control's frame BackColor.
            Try
                If header_text_color.ToLower = "automatic" Then
                    header_text_color = "black"
                End If
                colHeader_color = Color.FromName(header_text_color)
            Catch ex As Exception
                colHeader_color = Color.Black
            End Try

            lblHeader.ForeColor = colHeader_color
            Me.BackColor = colHeader_color

            scSplit_container.SplitterDistance = intSplitter_position

            ' Applies the visibility and alignment that were just read from the layout string.
            update_text_parameters()

        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - apply_layout, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the control loads and reapplies the stored splitter distance.
    ''' </summary>
    Private Sub show_form() Handles MyBase.Load
        scSplit_container.SplitterDistance = intSplitter_position
    End Sub

    Public Sub apply_forced_layout()

    End Sub

    ''' <summary>
    ''' Writes one leading separator plus the current splitter distance; load_settings reads the
    ''' same distance back from index 7 of the caller's split array.
    ''' </summary>
    Public Function save_user_specific_settings() As String
        Return settings_separator & scSplit_container.SplitterDistance
    End Function

    ''' <summary>
    ''' Returns the index of the next unread field: 8 when the splitter distance at index 7 was
    ''' applied, and 7 when the array is too short or the value is invalid, so the caller can go on
    ''' parsing from there.
    ''' </summary>
    Public Function load_settings(ByVal settings() As String) As Integer
        Dim counter As Integer = 7

        If settings.Length >= 8 Then
            Try
                Dim intTemp_split As Integer = CInt(settings(counter))
                scSplit_container.SplitterDistance = intTemp_split
                intSplitter_position = intTemp_split
                counter += 1
            Catch ex As Exception

            End Try
        End If

        Return counter

    End Function

    ''' <summary>
    ''' Rebuilds strXmlLayout1 in the exact field order apply_layout expects; a change in one of the
    ''' two methods must be made in the other too.
    ''' </summary>
    Public Function get_xmlLayout1()

        strXmlLayout1 = ""

        Try


            ' The header colour is stored by its Name, so apply_layout can turn it back into a
            ' colour with Color.FromName.
            strXmlLayout1 &= header_text_size & setting_separator & header_text_font & setting_separator & colHeader_color.Name & setting_separator
            strXmlLayout1 &= value_text_size & setting_separator & value_text_font & setting_separator & value_text_color & setting_separator
            strXmlLayout1 &= range1_start & setting_separator & range1_end & setting_separator & range1_color & setting_separator
            strXmlLayout1 &= range2_start & setting_separator & range2_end & setting_separator & range2_color & setting_separator
            strXmlLayout1 &= range3_start & setting_separator & range3_end & setting_separator & range3_color & setting_separator
            strXmlLayout1 &= range4_start & setting_separator & range4_end & setting_separator & range4_color & setting_separator
            strXmlLayout1 &= default_color & setting_separator
            strXmlLayout1 &= intDecimals_shown & setting_separator

            ' A collapsed header panel is saved as 0 instead of the remembered position.
            If scSplit_container.Panel1Collapsed Then
                strXmlLayout1 &= "0" & setting_separator
            Else
                strXmlLayout1 &= intSplitter_position.ToString & setting_separator
            End If

            strXmlLayout1 &= bolShow_border.ToString & setting_separator
            strXmlLayout1 &= bolHide_value.ToString & setting_separator

            strXmlLayout1 &= strText_alignment & setting_separator

            strXmlLayout1 &= bolGradient.ToString & setting_separator
            ' The signed rate is stored, but on reload the to_light flag written two fields later
            ' determines the sign again.
            strXmlLayout1 &= intCurrent_gradient_rate & setting_separator
            strXmlLayout1 &= gradient_direction & setting_separator
            ' The last field ends with settings_separator, which has the same value as
            ' setting_separator, so the string always ends with a separator.
            strXmlLayout1 &= to_light.ToString & settings_separator


        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - apply_layout, Exception: " & ex.Message)
        End Try

        Return strXmlLayout1

    End Function

    Public Function get_xmlLayout2()
        Return ""

    End Function

    ''' <summary>
    ''' Runs strSql after replacing the day tags, and keeps only the first row of the first table.
    ''' When the query is empty or the result fails ds_is_valid, drDatarow keeps the previous row.
    ''' </summary>
    Public Sub LoadData() Implements IDashboardObject.LoadData

        Try
            If strSql <> "" Then

                Dim strTempSql As String = replace_query_day_tags(strSql)

                dsFetched_data = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, strTempSql, strSql_datasource)
                If ds_is_valid(dsFetched_data) Then


                    drDatarow = dsFetched_data.Tables(0).Rows(0)

                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - load_data, Exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the four day tags with quoted timestamps built from the local clock: a start tag
    ''' becomes that day followed by 00:00:00, and an end tag becomes that day followed by 23:59:59.
    ''' The yesterday tags use Now minus one day.
    ''' </summary>
    Private Function replace_query_day_tags(ByVal sql_query As Object) As String


        Dim QueryString As String
        Try
            Dim QueryString_base As String = CType(sql_query, String)

            Dim QueryString1 As String = QueryString_base.Replace("<%today_start%>", "'" & Now.ToString("yyyy-MM-dd") & " 00:00:00'")
            Dim QueryString2 As String = QueryString1.Replace("<%today_end%>", "'" & Now.ToString("yyyy-MM-dd") & " 23:59:59'")

            Dim QueryString3 As String = QueryString2.Replace("<%yesterday_start%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00'")
            QueryString = QueryString3.Replace("<%yesterday_end%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 23:59:59'")

        Catch ex As Exception
            ' On any failure, such as a Nothing query whose Replace throws, the input is returned
            ' unchanged.
            QueryString = sql_query
        End Try
        Return QueryString

    End Function


    ''' <summary>
    ''' Takes the shared dataset and keeps only the column named by strExternalSourceFieldName, so
    ''' drDatarow(0) is that column's value. If the projection fails, for example when the column is
    ''' missing, the whole dataset is used and drDatarow(0) is its first column.
    ''' </summary>
    Public Sub UpdateData(ByVal data As DataSet) Implements IDashboardObject.UpdateData
        Try

            Try

                Dim Filter As String = ""                               ' filter for dataview
                Dim Sort As String = ""                                 ' sort value for dataview
                Dim field_name As String = strExternalSourceFieldName   ' holds the internal field name value

                ' filter data
                Dim DTView As New DataView(data.Tables(0))
                ' Both strings are empty, so every row is kept in its original order.
                DTView.RowFilter = Filter
                DTView.Sort = Sort

                ' set temp dataset to be filtered dataset
                Dim DSTemp As DataSet = New DataSet
                ' distinct is False, so rows are copied as they are, with duplicates kept.
                DSTemp.Tables.Add(DTView.ToTable("FilteredData", False, field_name))
                dsFetched_data = DSTemp

            Catch ex As Exception
                dsFetched_data = data
            End Try

            ' An empty first table makes Rows(0) throw; the exception is logged and drDatarow
            ' keeps the previous row.
            drDatarow = dsFetched_data.Tables(0).Rows(0)


        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - updateData, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Renders drDatarow. The tile colour comes from the row's color column or the no-production
    ''' override, else from the range table for numbers or default_color for text. The text colour
    ''' comes from the text_color column, else the header colour. With no row it shows a dash.
    ''' </summary>
    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject

        Dim textColor As Color

        Try

            '  test if we have a valid row
            If Not drDatarow Is Nothing Then

                If bolFirst_time Then
                    scSplit_container.SplitterDistance = intSplitter_position
                    bolFirst_time = False
                End If

                ' get the header color
                Dim headerColor, headerTextColor, tileColor As Color

                If drDatarow.Table.Columns.Contains("color") Then
                    ' DBNull is mapped to an empty name, which Color.FromName turns into an
                    ' alpha-0 colour, so it counts as no colour.
                    headerColor = Color.FromName(IIf(IsDBNull(drDatarow("color")), "", drDatarow("color")))
                End If
                If drDatarow.Table.Columns.Contains("text_color") Then
                    headerTextColor = Color.FromName(IIf(IsDBNull(drDatarow("text_color")), "", drDatarow("text_color")))
                End If
                If Not dsStatusViewClient Is Nothing Then
                    If dsStatusViewClient.Tables.Count > 0 Then
                        If dsStatusViewClient.Tables(0).Rows.Count > 0 Then
                            If Not String.IsNullOrEmpty(strColorWhenNoProduction) Then
                                ' The override needs a non-empty colour name and a status row. It
                                ' applies either when current_shift_code is 0, or when status is S
                                ' and prod_time is no; in both cases it replaces any colour that
                                ' came from the color column.
                                If dsStatusViewClient.Tables(0).Rows(0).Item("current_shift_code") = 0 Then

                                    headerColor = Color.FromName(strColorWhenNoProduction)
                                Else
                                    If dsStatusViewClient.Tables(0).Rows(0).Item("status") = "S" AndAlso dsStatusViewClient.Tables(0).Rows(0).Item("prod_time") = "no" Then
                                        headerColor = Color.FromName(strColorWhenNoProduction)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' get the value, check if numeric, display
                If IsNumeric(drDatarow(0)) Then

                    ' The range table is only used when neither the color column nor the
                    ' no-production override produced a colour.
                    Dim dblValue As Double = CDbl(drDatarow(0))


                    If headerColor.A <> 0 Then
                        tileColor = headerColor
                    Else

                        Dim woj_color As String = "" ' holds the color of when in value is

                        ' Checked in order with inclusive bounds. For example, with range1 0..50
                        ' Green and range2 40..80 Yellow, a value of 45 is Green and 90 falls
                        ' through to default_color.
                        If dblValue >= range1_start And dblValue <= range1_end Then
                            woj_color = range1_color
                        ElseIf dblValue >= range2_start And dblValue <= range2_end Then
                            woj_color = range2_color
                        ElseIf dblValue >= range3_start And dblValue <= range3_end Then
                            woj_color = range3_color
                        ElseIf dblValue >= range4_start And dblValue <= range4_end Then
                            woj_color = range4_color
                        Else
                            woj_color = default_color
                        End If

                        If woj_color <> "" Then
                            tileColor = Color.FromName(woj_color)
                        End If

                        ' if no woj-color is given, we use our default color

                    End If

                    ' The N format adds group separators and exactly intDecimals_shown decimals;
                    ' for example, 1234.56 with 1 decimal shows as 1,234.6 in a culture that
                    ' groups with commas.
                    lblValue.Text = dblValue.ToString("N" & intDecimals_shown)

                Else

                    ' Non-numeric values are shown as trimmed text and never go through the range
                    ' table.
                    lblValue.Text = Trim(drDatarow(0).ToString)
                    If headerColor.A <> 0 Then
                        tileColor = headerColor
                    Else
                        tileColor = Color.FromName(default_color)
                    End If

                End If
                ' the color primarily comes from the database, if not, the default color
                If headerTextColor.A <> 0 Then
                    textColor = headerTextColor
                End If

                ' Panel1, Panel2 and the container all get the colour, so header and value share
                ' one tile colour, and the gradient painter starts from it.
                If tileColor.A <> 0 Then

                    scSplit_container.Panel1.BackColor = tileColor
                    scSplit_container.Panel2.BackColor = tileColor
                    scSplit_container.BackColor = tileColor

                End If

                ' Compared before assigning, so the label's ForeColor is only set when the colour
                ' actually changes.
                If textColor.A <> 0 Then
                    If lblValue.ForeColor <> textColor Then
                        lblValue.ForeColor = textColor
                    End If
                Else
                    If lblValue.ForeColor <> colHeader_color Then
                        lblValue.ForeColor = colHeader_color
                    End If
                End If

            Else
                ' With no row yet (before the first successful load or update), the tile shows a
                ' dash and keeps its colours.
                lblValue.Text = "  -  "
            End If

            update_text_parameters()

        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - update_control, Exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Applies bolHide_value and maps strText_alignment to the label's alignment: left, mid and
    ''' right become Near, Center and Far, and top, mid and bottom become Top, Center and Bottom.
    ''' </summary>
    Private Sub update_text_parameters()

        If bolHide_value Then
            lblValue.Visible = False
        Else
            lblValue.Visible = True
        End If


        Select Case strText_alignment

            Case "top_left"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top

            Case "top_mid"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top

            Case "top_right"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top

            Case "mid_left"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

            Case "mid_mid"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

            Case "mid_right"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

            Case "bottom_left"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom

            Case "bottom_mid"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom

            Case "bottom_right"
                lblValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                lblValue.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom

            Case Else
                ' An unknown value only replaces the stored string, and the label keeps its
                ' current alignment until the next call applies bottom_right.
                strText_alignment = "bottom_right"

        End Select
    End Sub

    ''' <summary>
    ''' Treats a click as a request for settings only when it comes within 500 ms of the last
    ''' mouse-down, so a press held longer, as when dragging the tile, does not open the form. For
    ''' example, a press at 0 ms and a click at 120 ms opens it, and a click at 800 ms does not.
    ''' </summary>
    Private Sub open_settings_window() Handles lblHeader.Click, lblValue.Click, scSplit_container.Click, scSplit_container.Panel1.Click, scSplit_container.Panel2.Click
        Try


            If bolEdit Then

                ' Milliseconds since 1970, on the same scale as lngTimestamp set in the MouseDown
                ' handler.
                Dim ts As TimeSpan = DateTime.Now.Subtract(New DateTime(1970, 1, 1))
                If CLng(ts.TotalMilliseconds) - lngTimestamp < 500 Then
                    ' A second quick click while the form is open only brings the existing form to
                    ' the front.
                    If Not bolSettings_window_active Then

                        frmSettings = New frmDashboard_object_settings2

                        ' attempt to figure out which parent type
                        Dim objParent As frmDashboard_object_viewer = TryCast(Me.ParentForm, frmDashboard_object_viewer)


                        ' Only a frmDashboard_object_viewer parent supplies the header and
                        ' borderless flags and the window geometry; any other parent leaves them
                        ' unchanged and skips the geometry.
                        If Not objParent Is Nothing Then
                            bolShow_header = objParent.header_text_active
                            bolBorderless = objParent.borderless

                            frmSettings.load_standard_controls(Me.ParentForm.Location.X, Me.ParentForm.Location.Y, Me.ParentForm.Width, Me.ParentForm.Height, intSplitter_position)
                        End If

                        frmSettings.initiialize(strTitle, bolShow_header)

                        If bolEdit Then
                            frmSettings.edit_mode_enabled()
                            ' Only the creator gets the tile-specific pages: header, own-value
                            ' options, value font, ranges, and the SQL, machine and no-production
                            ' colour. An admin who is not the creator only gets edit mode.
                            If bolCreator Then
                                ' loading the shared part
                                frmSettings.load_form(strType)
                                frmSettings.load_header_text_data(bolShow_header, bolBorderless, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color.Name, 0, 0)

                                ' The gradient darkening flag is passed as the inverse of
                                ' to_light, and to_light is passed as the lightening flag.
                                frmSettings.load_own_value_setting(bolShow_border, intDecimals_shown, bolHide_value, strText_alignment, gradient, Not to_light, to_light, gradient_direction)

                                ' loading the own object properties:
                                frmSettings.load_text_data(New Font(value_text_font, value_text_size), 0, 0, True)

                                ' ranges data
                                frmSettings.load_limits_data(range1_start, range1_end, range1_color, range2_start, range2_end, range2_color, range3_start, range3_end, range3_color, range4_start, range4_end, range4_color, default_color)
                                frmSettings.load_sql_and_machine(intSqlID, strMachineID, strColorWhenNoProduction)

                            End If

                        End If

                        ' Signals the form that loading is finished; it is called after every load
                        ' call above.
                        frmSettings.initialization_completed()

                        frmSettings.Show(Me.ParentForm)
                        bolSettings_window_active = True
                    Else

                        frmSettings.Focus()

                    End If
                End If
            End If

            ' Raised on every click, whether or not the settings window opened.
            RaiseEvent ObjectClicked(strExternalSourceFieldName)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - open_settings_window, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the flag so that the next quick click creates a fresh settings form.
    ''' </summary>
    Private Sub settings_window_closed() Handles frmSettings.FormClosed
        ' notify child form
        bolSettings_window_active = False
    End Sub

    ''' <summary>
    ''' Passes geometry edits made in the settings form on to the host.
    ''' </summary>
    Private Sub update_position(posx As Integer, posy As Integer, width As Integer, height As Integer) Handles frmSettings.update_position_and_size
        RaiseEvent update_position_and_size(posx, posy, width, height)
    End Sub

    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub

    Private Sub save_layout() Handles frmSettings.save_layout
        RaiseEvent save_settings()

    End Sub

    Private Sub remove_object() Handles frmSettings.remove_object
        RaiseEvent button_remove_object_pressed()
    End Sub

    ''' <summary>
    ''' Rebuilds both fonts from the stored unscaled sizes times the new scale, so applying the same
    ''' scale twice does not compound.
    ''' </summary>
    Public Sub UpdateTextScaleFactor(scale As Double) Implements IDashboardObjectTextScaling.UpdateTextScaleFactor
        Try
            dblTextScaleFactor = scale
            lblHeader.Font = New Font(header_text_font, CSng(header_text_size * dblTextScaleFactor))
            lblValue.Font = New Font(value_text_font, CSng(value_text_size * dblTextScaleFactor))
        Catch ex As Exception
            logg("exception in ucDashboard_own_value update text size, message: " & ex.Message)
        End Try

    End Sub

    Private Sub lblValue_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown, lblValue.MouseDown, lblHeader.MouseDown, scSplit_container.Panel1.MouseDown, scSplit_container.Panel2.MouseDown
        ' Stores the press time for the 500 ms click check in open_settings_window, then passes
        ' the event on so the host can drag the tile.
        Dim ts As TimeSpan = DateTime.Now.Subtract(New DateTime(1970, 1, 1))
        lngTimestamp = ts.TotalMilliseconds

        RaiseEvent object_mouse_down(sender, e)
    End Sub

    Private Sub lblValue_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove, lblValue.MouseMove, lblHeader.MouseMove, scSplit_container.Panel1.MouseMove, scSplit_container.Panel2.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub

    Private Sub lblValue_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp, lblValue.MouseUp, lblHeader.MouseUp, scSplit_container.Panel1.MouseUp, scSplit_container.Panel2.MouseUp
        RaiseEvent object_mouse_up(sender, e)
    End Sub


    ''' <summary>
    ''' Stores the chosen font's family and size as the unscaled value font and shows it with the
    ''' current scale factor applied.
    ''' </summary>
    Private Sub update_font(font As Font) Handles frmSettings.text_font_changed
        Try
            value_text_font = font.FontFamily.Name
            value_text_size = font.Size
            lblValue.Font = New Font(value_text_font, CSng(value_text_size * dblTextScaleFactor))
        Catch ex As Exception
            logg("Error occured in frmDashboard_own_value - update_font, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' With the border on, the split container is inset 5 pixels on every side, so the control's
    ''' BackColor shows as a 5-pixel frame. For example, a 200 by 100 control gets a 190 by 90
    ''' container at (5, 5). It also sets the decimal count and re-renders.
    ''' </summary>
    Private Sub update_border(show_border As Boolean, decimals_shown As Integer) Handles frmSettings.own_value_values
        bolShow_border = show_border
        If bolShow_border Then
            scSplit_container.Location = New Point(5, 5)
            scSplit_container.Size = New Point(Me.Width - 10, Me.Height - 10)
        Else
            scSplit_container.Location = New Point(0, 0)
            scSplit_container.Size = New Point(Me.Width, Me.Height)
        End If

        intDecimals_shown = decimals_shown

        UpdateObject()


    End Sub

    ''' <summary>
    ''' Hiding the header always collapses Panel1. Showing it only expands Panel1 when a non-zero
    ''' position is stored, so with position 0 the panel stays as it was.
    ''' </summary>
    Public Sub show_header_changed(show_header As Boolean) Handles frmSettings.show_header_changed
        Try
            bolShow_header = show_header

            If Not bolShow_header Then
                scSplit_container.Panel1Collapsed = True
            Else
                If intSplitter_position <> 0 Then
                    scSplit_container.Panel1Collapsed = False
                End If
            End If
            scSplit_container.SplitterDistance = intSplitter_position

            ' The font in the event is built from the unscaled size, not the font on screen.
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - show_header_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub borderless_changed(borderless As Boolean) Handles frmSettings.borderless_changed
        Try
            bolBorderless = borderless
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - borderless_changed, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the stored header text and the label together, then tells the host.
    ''' </summary>
    Public Sub header_text_changed(text As String) Handles frmSettings.header_text_changed
        Try
            strHeader_text = text
            lblHeader.Text = strHeader_text

            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_font_changed(font As Font) Handles frmSettings.header_font_changed
        Try
            ' Stored unscaled, and shown with the scale factor applied.
            header_text_size = font.Size
            header_text_font = font.FontFamily.Name

            lblHeader.Font = New Font(header_text_font, CSng(header_text_size * dblTextScaleFactor))

            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_text_color_changed(col As Color) Handles frmSettings.header_text_color_changed
        Try
            colHeader_color = col

            lblHeader.ForeColor = colHeader_color
            lblValue.ForeColor = colHeader_color
            ' An alpha-0 colour still changes the label colours, but it leaves the frame BackColor
            ' as it was.
            If colHeader_color.A <> 0 Then
                Me.BackColor = colHeader_color
            End If

            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub splitter_position_changed(sp As Integer) Handles frmSettings.splitter_value_changed
        Try
            intSplitter_position = sp

            ' A zero position or a hidden header collapses Panel1. Any other case expands Panel1
            ' and applies the distance.
            If intSplitter_position = 0 Or Not bolShow_header Then
                scSplit_container.Panel1Collapsed = True
            Else
                scSplit_container.Panel1Collapsed = False
                scSplit_container.SplitterDistance = intSplitter_position
            End If

            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors geometry changes made elsewhere, such as dragging the tile, into the open settings
    ''' form's spin editors; with no form open it does nothing.
    ''' </summary>
    Public Sub update_parent_position_and_size(xpos As Integer, ypos As Integer, width As Integer, height As Integer, splitter_position As Integer)
        If bolSettings_window_active Then
            frmSettings.sePosx.Value = xpos
            frmSettings.sePosy.Value = ypos
            frmSettings.seWidth.Value = width
            frmSettings.seHeight.Value = height
            frmSettings.seSplitter_position.Value = splitter_position
        End If
    End Sub

    ''' <summary>
    ''' L1 to L4 select the range to replace; any other key leaves the ranges untouched but still
    ''' re-renders. Colours are stored by Name, which is what get_xmlLayout1 later saves.
    ''' </summary>
    Private Sub limit_changed(limit As String, low As Double, high As Double, col As Color) Handles frmSettings.limit_changed
        Try
            Select Case limit
                Case "L1"
                    range1_start = low
                    range1_end = high
                    range1_color = col.Name
                Case "L2"
                    range2_start = low
                    range2_end = high
                    range2_color = col.Name
                Case "L3"
                    range3_start = low
                    range3_end = high
                    range3_color = col.Name
                Case "L4"
                    range4_start = low
                    range4_end = high
                    range4_color = col.Name
            End Select

            UpdateObject()
        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - limit_changed, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the fallback colour by Name and re-renders, so a value outside every range shows it
    ''' at once.
    ''' </summary>
    Private Sub default_color_changed(col As Color) Handles frmSettings.default_color_changed
        Try
            default_color = col.Name
            UpdateObject()
        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - default_color_changed, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changes only the label's visibility and alignment, without reloading the value.
    ''' </summary>
    Private Sub show_text_changed(hide_text As Boolean) Handles frmSettings.ovHide_text_changed
        bolHide_value = hide_text
        update_text_parameters()
    End Sub

    Private Sub text_alignment_changed(text_alignment As String) Handles frmSettings.ovText_alignment_changed
        strText_alignment = text_alignment
        update_text_parameters()
    End Sub


    ''' <summary>
    ''' Goes through the properties so that each change gets its Height nudge and the rate sign, not
    ''' just a field update.
    ''' </summary>
    Public Sub update_gradient(gradient As Boolean, gradient_to_light As Boolean, direction As String) Handles frmSettings.gradient_updated
        Try
            Me.gradient = gradient
            Me.to_light = gradient_to_light
            Me.gradient_direction = direction
        Catch ex As Exception
            logg("exception in ucDashboard_own_value - update_gradient, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Handles Paint for the container and both panels, each time filling with a linear gradient
    ''' that runs from the container's BackColor to that colour shifted by intCurrent_gradient_rate.
    ''' </summary>
    Private Sub scSplit_container_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles scSplit_container.Paint, scSplit_container.Panel1.Paint, scSplit_container.Panel2.Paint
        Try
            If gradient Then
                ' get the standard background color
                Dim col As Color = scSplit_container.BackColor

                ' get the current r, g, b values
                Dim a As Integer = col.A
                Dim r As Integer = col.R
                Dim g As Integer = col.G
                Dim b As Integer = col.B

                ' calculate the required values
                r += intCurrent_gradient_rate
                ' For example, a base colour (200, 100, 50) with rate +200 gives (400, 300, 250),
                ' which is clamped below to (255, 255, 250); with -200 every channel clamps to 0.
                g += intCurrent_gradient_rate
                b += intCurrent_gradient_rate

                If r > 255 Then r = 255
                If g > 255 Then g = 255
                If b > 255 Then b = 255

                If r < 0 Then r = 0
                If g < 0 Then g = 0
                If b < 0 Then b = 0

                ' The gradient runs across the full control size in the chosen direction; an
                ' unknown direction keeps this top-to-bottom default.
                Dim g1 As Point = New Point(0, 0)
                Dim g2 As Point = New Point(0, Me.Height)

                Select Case strGradient_direction
                    Case "up"
                        g1 = New Point(0, Me.Height)
                        g2 = New Point(0, 0)
                    Case "down"
                        g1 = New Point(0, 0)
                        g2 = New Point(0, Me.Height)
                    Case "right"
                        g1 = New Point(0, 0)
                        g2 = New Point(Me.Width, 0)
                    Case "left"
                        g1 = New Point(Me.Width, 0)
                        g2 = New Point(0, 0)
                End Select

                ' Alpha is copied from the base colour so that both ends of the gradient have the
                ' same transparency.
                Using brush As New LinearGradientBrush(g1, g2, col, Color.FromArgb(a, r, g, b))
                Using pen As New Pen(brush)

                Dim x As Integer = 0
                Dim y As Integer = Me.Width
                Dim z As Integer = 0
                Dim w As Integer = Me.Height

                e.Graphics.FillRectangle(brush, New Rectangle(New Point(x, z), New Point(y, w)))
                End Using
                End Using

            End If

        Catch ex As Exception
            logg("Exception in ucDashboard_own_value - ucDashboard_own_value_Paint, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the header-related menu values through the same handlers the settings form uses.
    ''' Each of the six calls raises header_setting_changed, so one menu update raises that event
    ''' six times when nothing fails.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As System.Drawing.Point, size As System.Drawing.Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        Try
            borderless_changed(borderless)
            show_header_changed(header_text_active)
            header_text_changed(header_text)
            header_font_changed(New Font(header_text_font, header_text_size))
            header_text_color_changed(Color.FromName(header_text_color))

            ' Runs after show_header_changed so that it sees the new header flag when deciding
            ' whether to collapse Panel1.
            splitter_position_changed(splitter_position)

        Catch ex As Exception
            logg("ucDashboard_own_value - updateObjectFromMenu, message: " & ex.Message)
        End Try
    End Sub

    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu
    End Sub

    ''' <summary>
    ''' Stores the new override colour, which takes effect on the next UpdateObject, and passes it
    ''' on to the host.
    ''' </summary>
    Private Sub update_color_when_no_production(color As String) Handles frmSettings.color_when_no_production_changed
        strColorWhenNoProduction = color
        RaiseEvent evtUpdate_color_when_no_production(color)
    End Sub


End Class
