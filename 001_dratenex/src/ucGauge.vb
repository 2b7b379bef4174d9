''' <summary>
''' Wraps a DevExpress circular gauge and a DevExpress digital gauge in one user control, under a
''' header label in a table layout, and shows one of them at a time according to is_digital. Callers
''' set the plain properties, such as range, ticks, header, colour and placement ids, and then call
''' one show method. show_gauge gets its value from a numbered query. show_gauge_dashboard and
''' show_string_dashboard take the value as an argument. Numeric values outside min_value..max_value
''' are clamped and written back to gauge_value. Clicking the header, or the gauge body after a
''' validation dialog, opens the style chooser, then save_gauge_settings and load_gauge_settings
''' round-trip the layout XML through a local file and the stored user settings. When
''' application_using_me is "DASHBOARD", clicks and mouse events are instead raised as events for
''' the host.
''' </summary>
Public Class ucGauge
    Private iMin_value As Integer
    Private iMax_value As Integer
    Private iMajor_tickcount As Integer
    Private iMinor_tickcount As Integer
    Dim gauge_scale As New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private iGreen_range_start As Integer
    Private iGreen_range_end As Integer
    Private iYellow_range_start As Integer
    Private iYellow_range_end As Integer
    Private iRed_range_start As Integer
    Private iRed_range_end As Integer
    Private dblValue As Double
    Private strHeader_text As String
    Private fntHeader_font As Font
    Private iSQL_query As Integer
    Private iHeader_size As Integer
    Private strApplication_using_me As String
    Private iAttention_slide_show_id As Integer
    Private iAttention_slide_id As Integer
    ''' <summary>
    ''' Read directly, not through gauge_pos, when save_gauge_settings and load_gauge_settings build
    ''' layout file names and setting keys, so both must keep using the same field.
    ''' </summary>
    Private iGauge_pos As Integer
    Private strEtouch_user As String
    Private intETouch_slide_id As Integer
    ''' <summary>
    ''' Zero means no sub-position, and nothing is added to the layout name. Any other value adds a
    ''' suffix, so it must be set before loading or saving a layout.
    ''' </summary>
    Private iFour_pack_position As Integer
    Public Event slide_wizard_shown()
    Public Event slide_wizard_closed()
    Public Event dashboard_gauge_clicked()
    Public Event dashboard_gauge_double_clicked(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event object_mouse_down(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_move(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_up(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Private colBackground_color As System.Drawing.Color
    ''' <summary>
    ''' Chooses the display: False means the circular container gauge and True means gcDigital. It
    ''' also decides which container's layout is saved and restored and which table column is
    ''' collapsed.
    ''' </summary>
    Private bolIs_digital As Boolean = False
    ''' <summary>
    ''' Used both as the "N" format precision and in the Math.Round call in show_gauge_dashboard,
    ''' and added to the digit count there. show_gauge uses it only for rounding.
    ''' </summary>
    Private iNumber_of_decimals_shown As Integer = 0
    Private strMachine_id As String = ""
    ''' <summary>
    ''' Created once with the control and reused for every click. Its res field is read after
    ''' ShowDialog returns.
    ''' </summary>
    Private WithEvents frmUserValidation As New frmUserlevel_validation("9")
    ''' <summary>
    ''' Colour last applied by show_string_dashboard, so the digital brush is only rebuilt when the
    ''' requested colour changes. It starts as an empty Color.
    ''' </summary>
    Private previous_color As System.Drawing.Color
    ''' <summary>
    ''' Left empty by default. The show methods only copy it to the control and the gauge when it is
    ''' not empty, so an empty value keeps the designer colours.
    ''' </summary>
    Public Property background_color As System.Drawing.Color
        Get
            Return colBackground_color
        End Get
        Set(value As System.Drawing.Color)
            colBackground_color = value
        End Set
    End Property
    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property number_of_decimals_shown As Integer
        Get
            Return iNumber_of_decimals_shown
        End Get
        Set(value As Integer)
            iNumber_of_decimals_shown = value
        End Set
    End Property
    Public Property is_digital As Boolean
        Get
            Return bolIs_digital
        End Get
        Set(value As Boolean)
            bolIs_digital = value
        End Set
    End Property
    ' Comment: Make GaugeContainer protected
    ' Reason: No reason to actually make this property public, since it does nothing in this project and it could even be confusing
    Protected ReadOnly Property GaugeContainer As DevExpress.XtraGauges.Base.IGaugeContainer
        Get
            ' Only the circular gauge container is returned. The digital container gcDigital is
            ' reached directly inside the class.
            Return gauge
        End Get
    End Property
    Public Property four_pack_position As Integer
        Get
            Return iFour_pack_position
        End Get
        Set(value As Integer)
            iFour_pack_position = value
        End Set
    End Property
    Public Property eTouch_slide_id As Integer
        Get
            Return intETouch_slide_id
        End Get
        Set(value As Integer)
            intETouch_slide_id = value
        End Set
    End Property
    Public Property etouch_user As String
        Get
            Return strEtouch_user
        End Get
        Set(value As String)
            strEtouch_user = value
        End Set
    End Property
    Public Property gauge_pos As Integer
        Get
            Return iGauge_pos
        End Get
        Set(value As Integer)
            iGauge_pos = value
        End Set
    End Property
    Public Property attention_slide_id As Integer
        Get
            Return iAttention_slide_id
        End Get
        Set(value As Integer)
            iAttention_slide_id = value
        End Set
    End Property
    Public Property attention_slide_show_id As Integer
        Get
            Return iAttention_slide_show_id
        End Get
        Set(value As Integer)
            iAttention_slide_show_id = value
        End Set
    End Property
    Public Property application_using_me As String
        Get
            Return strApplication_using_me
        End Get
        Set(value As String)
            strApplication_using_me = value
        End Set
    End Property
    ''' <summary>
    ''' Applied by every show method as the absolute pixel height of table row 0, which holds the
    ''' header label.
    ''' </summary>
    Public Property header_size As Integer
        Get
            Return iHeader_size
        End Get
        Set(value As Integer)
            iHeader_size = value
        End Set
    End Property
    ''' <summary>
    ''' Passed to the query call in show_gauge. Only the first column of the first row of the result
    ''' is used as the value.
    ''' </summary>
    Public Property sql_query_number As Integer
        Get
            Return iSQL_query
        End Get
        Set(value As Integer)
            iSQL_query = value
        End Set
    End Property
    Public Property header_font As Font
        Get
            Return fntHeader_font
        End Get
        Set(value As Font)
            fntHeader_font = value
        End Set
    End Property
    Public Property header_text As String
        Get
            Return strHeader_text
        End Get
        Set(value As String)
            strHeader_text = value
        End Set
    End Property
    ''' <summary>
    ''' Each show method first pushes this to the arc scale's Value. Afterwards it holds the value
    ''' actually displayed: clamped, and rounded in the digital case. A non-numeric query result
    ''' leaves it unchanged.
    ''' </summary>
    Public Property gauge_value As Double
        Get
            Return dblValue
        End Get
        Set(value As Double)
            dblValue = value
        End Set
    End Property
    Public Property green_range_start As Integer
        Get
            Return iGreen_range_start
        End Get
        Set(value As Integer)
            iGreen_range_start = value
        End Set
    End Property
    Public Property green_range_end As Integer
        Get
            Return iGreen_range_end
        End Get
        Set(value As Integer)
            iGreen_range_end = value
        End Set
    End Property
    Public Property yellow_range_start As Integer
        Get
            Return iYellow_range_start
        End Get
        Set(value As Integer)
            iYellow_range_start = value
        End Set
    End Property
    Public Property yellow_range_end As Integer
        Get
            Return iYellow_range_end
        End Get
        Set(value As Integer)
            iYellow_range_end = value
        End Set
    End Property
    Public Property red_range_start As Integer
        Get
            Return iRed_range_start
        End Get
        Set(value As Integer)
            iRed_range_start = value
        End Set
    End Property
    Public Property red_range_end As Integer
        Get
            Return iRed_range_end
        End Get
        Set(value As Integer)
            iRed_range_end = value
        End Set
    End Property
    ''' <summary>
    ''' Applied to the arc scale only by show_gauge and show_gauge_dashboard, not by
    ''' show_string_dashboard.
    ''' </summary>
    Public Property minor_tickcount As Integer
        Get
            Return iMinor_tickcount
        End Get
        Set(value As Integer)
            iMinor_tickcount = value
        End Set
    End Property
    Public Property major_tickcount As Integer
        Get
            Return iMajor_tickcount
        End Get
        Set(value As Integer)
            iMajor_tickcount = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the other properties, the setter writes straight to the first arc scale, so
    ''' CircularGauge1 must already have a scale. The value also sets the digital digit count: max
    ''' 1000 gives 4 digits.
    ''' </summary>
    Public Property max_value As Integer
        Get
            Return iMax_value
        End Get
        Set(value As Integer)
            iMax_value = value
            CType(CircularGauge1.Scales(0), DevExpress.XtraGauges.Core.Model.ArcScale).MaxValue = iMax_value
        End Set
    End Property
    ''' <summary>
    ''' Also written straight to the first arc scale, and used as the lower clamp bound in the show
    ''' methods.
    ''' </summary>
    Public Property min_value As Integer
        Get
            Return iMin_value
        End Get
        Set(value As Integer)
            iMin_value = value
            CType(CircularGauge1.Scales(0), DevExpress.XtraGauges.Core.Model.ArcScale).MinValue = iMin_value
        End Set
    End Property
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Anchoring on all four sides makes the control stretch with its parent. The dashboard
        ' resize handlers below rely on this size.
        Me.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right Or AnchorStyles.Bottom
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Lays out the header and scale, runs query sql_query_number through objws, clamps the first
    ''' cell of the result and shows it on the needle or the digital display. It then collapses the
    ''' unused column. Any exception is logged and the rest of the update is skipped.
    ''' </summary>
    Public Sub show_gauge()
        Dim ds As New DataSet
        Try
            ' Row 0 is the header at a fixed header_size height. Row 1 takes the gauge and sizes
            ' itself to fit.
            tlpGauge.RowStyles.Item(0).SizeType = SizeType.Absolute
            tlpGauge.RowStyles.Item(0).Height = Me.header_size
            tlpGauge.RowStyles.Item(1).SizeType = SizeType.AutoSize
            If Me.background_color.IsEmpty = False Then
                Me.BackColor = Me.background_color
                Me.gauge.BackColor = Me.background_color
            End If
            Me.lblGauge_header.Text = Me.header_text
            Me.lblGauge_header.Font = Me.header_font
            With Me.CircularGauge1.Scales(0)
                .MaxValue = Me.max_value
                .MinValue = Me.min_value
                ' This still holds the previous gauge_value, because the new value is only fetched
                ' below.
                .Value = Me.gauge_value
                .MajorTickCount = Me.major_tickcount
                .MinorTickCount = Me.minor_tickcount
                .MajorTickmark.AllowTickOverlap = True
                .MajorTickmark.ShapeType = CType(9, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
                .MinorTickmark.ShapeType = CType(12, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
            End With
            ds = objws.fensavo_execute_sql_with_tags_15_2_145(StrCompany_id, StrCompany_key, Me.sql_query_number, (dsSQL_tags))
            If Me.is_digital = False Then ' Standard gauge
                ' If the result set does not pass ds_is_valid, the display is left alone and no
                ' column is collapsed.
                If ds_is_valid(ds) Then
                    If IsNumeric(ds.Tables(0).Rows(0)(0)) Then
                        ' Clamping example with min 0 and max 100: 130 shows 100, -5 shows 0 and
                        ' 42.5 shows 42.5. In each case gauge_value receives the shown number.
                        If ds.Tables(0).Rows(0)(0) > Me.max_value Then
                            Me.ArcScaleNeedleComponent1.Value = Me.max_value
                            Me.gauge_value = Me.max_value
                        ElseIf ds.Tables(0).Rows(0)(0) < Me.min_value Then
                            Me.ArcScaleNeedleComponent1.Value = Me.min_value
                            Me.gauge_value = Me.min_value
                        Else
                            Me.ArcScaleNeedleComponent1.Value = CSng(ds.Tables(0).Rows(0)(0))
                            Me.gauge_value = CSng(ds.Tables(0).Rows(0)(0))
                        End If
                    Else
                        ' A non-numeric cell parks the needle at min_value but does not change
                        ' gauge_value.
                        Me.ArcScaleNeedleComponent1.Value = Me.min_value
                    End If
                    ' Column 1 is zeroed for the circular gauge, and column 0 in the digital
                    ' branches, so only the selected display takes width.
                    Me.tlpGauge.ColumnStyles.Item(1).SizeType = SizeType.Absolute
                    Me.tlpGauge.ColumnStyles.Item(1).Width = 0
                End If
            Else
                If ds_is_valid(ds) Then
                    ' Digit count comes from the width of max_value only: max 250 gives 3 digits,
                    ' with no room added for decimals.
                    Me.DigitalGauge1.DigitCount = Len(Me.max_value.ToString())
                    If IsNumeric(ds.Tables(0).Rows(0)(0)) Then
                        If ds.Tables(0).Rows(0)(0) > Me.max_value Then
                            Me.DigitalGauge1.Text = Me.max_value
                            Me.gauge_value = Me.max_value
                        ElseIf ds.Tables(0).Rows(0)(0) < Me.min_value Then
                            Me.DigitalGauge1.Text = Me.min_value
                            Me.gauge_value = Me.min_value
                        Else
                            Me.DigitalGauge1.Text = CSng(ds.Tables(0).Rows(0)(0))
                            Me.DigitalGauge1.Text = IIf(IsNumeric(ds.Tables(0).Rows(0)(0)), ds.Tables(0).Rows(0)(0), "0")
                            ' gauge_value keeps the displayed number rounded to
                            ' number_of_decimals_shown: 7.126 with 2 decimals becomes 7.13.
                            Me.gauge_value = Math.Round(CDbl(DigitalGauge1.Text), Me.number_of_decimals_shown)
                        End If
                    Else
                        ' A non-numeric result shows 0 on the digital display and leaves
                        ' gauge_value unchanged.
                        Me.DigitalGauge1.Text = 0
                    End If
                    Me.tlpGauge.ColumnStyles.Item(0).SizeType = SizeType.Absolute
                    Me.tlpGauge.ColumnStyles.Item(0).Width = 0
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in show_gauge, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Same layout steps as show_gauge, but the value comes from the caller instead of a query. The
    ''' optional color only recolours the digital display's content.
    ''' </summary>
    Public Sub show_gauge_dashboard(ByVal value As Double, Optional ByVal color As Color = Nothing)
        Try
            tlpGauge.RowStyles.Item(0).SizeType = SizeType.Absolute
            tlpGauge.RowStyles.Item(0).Height = Me.header_size
            tlpGauge.RowStyles.Item(1).SizeType = SizeType.AutoSize
            If Me.background_color.IsEmpty = False Then
                Me.BackColor = Me.background_color
                Me.gauge.BackColor = Me.background_color
            End If
            Me.lblGauge_header.Text = Me.header_text
            Me.lblGauge_header.Font = Me.header_font
            With Me.CircularGauge1.Scales(0)
                .MaxValue = Me.max_value
                .MinValue = Me.min_value
                .Value = Me.gauge_value
                .MajorTickCount = Me.major_tickcount
                .MinorTickCount = Me.minor_tickcount
                .MajorTickmark.AllowTickOverlap = True
                .MajorTickmark.ShapeType = CType(9, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
                .MinorTickmark.ShapeType = CType(12, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
            End With
            ' An omitted color arrives as an empty Color and keeps the current brush. A given one
            ' is applied even when the circular gauge is the one shown.
            If color <> Nothing Then
                DigitalGauge1.AppearanceOn.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(color)
            End If
            If Me.is_digital = False Then 'standard gauge
                If value > Me.max_value Then
                    Me.ArcScaleNeedleComponent1.Value = Me.max_value
                    Me.gauge_value = Me.max_value
                ElseIf value < Me.min_value Then
                    Me.ArcScaleNeedleComponent1.Value = Me.min_value
                    Me.gauge_value = Me.min_value
                Else
                    Me.ArcScaleNeedleComponent1.Value = value
                    Me.gauge_value = value
                End If
                Me.tlpGauge.ColumnStyles.Item(1).SizeType = SizeType.Absolute
                Me.tlpGauge.ColumnStyles.Item(1).Width = 0
            Else
                ' Digit count is the width of max_value plus the decimals: max 100 with 2 decimals
                ' gives 3 + 2 = 5.
                DigitalGauge1.DigitCount = Len(Me.max_value.ToString()) + Me.number_of_decimals_shown
                If value > Me.max_value Then
                    ' The "N" format uses the current culture. With 2 decimals, 99.5 shows as
                    ' "99.50", and under a culture with grouping, 1234.5 shows as "1,234.50".
                    DigitalGauge1.Text = Me.max_value.ToString("N" & Me.number_of_decimals_shown.ToString())
                    Me.gauge_value = Me.max_value
                ElseIf value < Me.min_value Then
                    DigitalGauge1.Text = Me.min_value.ToString("N" & Me.number_of_decimals_shown.ToString())
                    Me.gauge_value = Me.min_value
                Else
                    DigitalGauge1.Text = value.ToString("N" & Me.number_of_decimals_shown.ToString())
                    ' The text is formatted and gauge_value is rounded to the same precision, so
                    ' both agree: 3.14159 with 1 decimal gives "3.1" and 3.1.
                    Me.gauge_value = Math.Round(value, Me.number_of_decimals_shown)
                End If
                Me.tlpGauge.ColumnStyles.Item(0).SizeType = SizeType.Absolute
                Me.tlpGauge.ColumnStyles.Item(0).Width = 0
            End If

        Catch ex As Exception
            logg("Errors occurred in ucGauge - show_gauge_dashboard, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Shows free text on the digital display whatever is_digital says, and always collapses column
    ''' 0. Tick counts and shapes are not touched.
    ''' </summary>
    Public Sub show_string_dashboard(ByVal text As String, Optional ByVal color As Color = Nothing)
        'shown the used as a text gauge, used for states for example, color can change according to the values of a digital which it is showing
        Try
            tlpGauge.RowStyles.Item(0).SizeType = SizeType.Absolute
            tlpGauge.RowStyles.Item(0).Height = Me.header_size
            tlpGauge.RowStyles.Item(1).SizeType = SizeType.AutoSize
            If Me.background_color.IsEmpty = False Then
                Me.BackColor = Me.background_color
                Me.gauge.BackColor = Me.background_color
            End If
            Me.lblGauge_header.Text = Me.header_text
            Me.lblGauge_header.Font = Me.header_font
            With Me.CircularGauge1.Scales(0)
                .MaxValue = Me.max_value
                .MinValue = Me.min_value
                .Value = Me.gauge_value
            End With
            If color <> Nothing Then
                ' The brush is only rebuilt when the colour differs from the last one applied,
                ' which avoids replacing it on every refresh with the same state colour.
                If color <> previous_color Then
                    DigitalGauge1.AppearanceOn.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(color)
                    previous_color = color
                End If
            End If

            ' One digit per character, so "RUN" sets 3 digits and the display width follows the
            ' text length.
            DigitalGauge1.DigitCount = text.Length
            DigitalGauge1.Text = text
            Me.tlpGauge.ColumnStyles.Item(0).SizeType = SizeType.Absolute
            Me.tlpGauge.ColumnStyles.Item(0).Width = 0
        Catch ex As Exception
            logg("Errors occurred in ucGauge - show_string_dashboard, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Only named known colours are applied. A colour built from ARGB values, or an empty one,
    ''' leaves the header colour unchanged.
    ''' </summary>
    Public Sub set_header_foreground_color(ByVal colColor As System.Drawing.Color)
        If Not colColor.IsEmpty And colColor.IsKnownColor = True Then
            Me.lblGauge_header.ForeColor = colColor
            Me.lblGauge_header.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Changes only the arc scale, not iMin_value or iMax_value, so the next show call resets the
    ''' scale to the min_value and max_value properties. Exceptions are swallowed.
    ''' </summary>
    Public Sub set_min_max_value(ByVal min_value As Integer, ByVal max_value As Integer)
        Try
            With Me.CircularGauge1.Scales(0)
                .MinValue = min_value
                .MaxValue = max_value
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces the scale's ranges with three new ones, green, yellow and red in that order, each
    ''' keeping the brush of the range at the same index. Example: set_ranges(0, 60, 60, 85, 85,
    ''' 100).
    ''' </summary>
    Public Sub set_ranges(ByVal green_range_start As Double, ByVal green_range_end As Double, ByVal yellow_range_start As Double, ByVal yellow_range_end As Double, ByVal red_range_start As Double, ByVal red_range_end As Double)
        Try
            With Me.CircularGauge1.Scales(0)
                Dim gaugeRanges(3) As DevExpress.XtraGauges.Core.Model.ArcScaleRange
                Dim gaugeRangeColors(3) As DevExpress.XtraGauges.Core.Drawing.BrushObject
                ' Brushes are read from ranges 0 to 2 before anything is cleared. If the scale has
                ' fewer than three ranges, the index throws before Clear and the old ranges stay.
                gaugeRangeColors(1) = IIf(.Ranges(0).AppearanceRange.ContentBrush.IsEmpty = True, New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.Green), .Ranges(0).AppearanceRange.ContentBrush)
                gaugeRangeColors(2) = IIf(.Ranges(1).AppearanceRange.ContentBrush.IsEmpty = True, New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.Yellow), .Ranges(1).AppearanceRange.ContentBrush)
                gaugeRangeColors(3) = IIf(.Ranges(2).AppearanceRange.ContentBrush.IsEmpty = True, New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.Red), .Ranges(2).AppearanceRange.ContentBrush)
                gaugeRanges(1) = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
                gaugeRanges(2) = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
                gaugeRanges(3) = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
                gaugeRanges(1).AppearanceRange.ContentBrush = gaugeRangeColors(1)
                gaugeRanges(1).StartValue = green_range_start
                gaugeRanges(1).EndValue = green_range_end
                gaugeRanges(1).ShapeOffset = 0

                gaugeRanges(2).AppearanceRange.ContentBrush = gaugeRangeColors(2)
                gaugeRanges(2).StartValue = yellow_range_start
                gaugeRanges(2).EndValue = yellow_range_end
                gaugeRanges(2).ShapeOffset = 0

                gaugeRanges(3).AppearanceRange.ContentBrush = gaugeRangeColors(3)
                gaugeRanges(3).StartValue = red_range_start
                gaugeRanges(3).EndValue = red_range_end
                gaugeRanges(3).ShapeOffset = 0
                ' Clearing and then adding puts the new ranges at indexes 0 to 2, so a later call
                ' reads their brushes back and custom colours carry over between calls.
                .Ranges.Clear()
                .Ranges.Add(gaugeRanges(1))
                .Ranges.Add(gaugeRanges(2))
                .Ranges.Add(gaugeRanges(3))
            End With
        Catch ex As Exception

        End Try
        ' Outside the Try, so the control repaints even when building the ranges failed.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Opens the style chooser directly. Unlike a click on the gauge body, there is no validation
    ''' dialog and no dashboard check.
    ''' </summary>
    Private Sub lblGauge_header_Click(sender As Object, e As EventArgs) Handles lblGauge_header.Click
        Try
            show_style_chooser()
        Catch ex As Exception
            logg("Errors occurred in lblGauge_header_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' In "ATTENTION" mode, styling is only allowed while frmAttention is paused; otherwise a
    ''' message is shown and nothing changes. After the chooser, the layout is saved and then
    ''' reloaded.
    ''' </summary>
    Private Sub show_style_chooser()
        Try
            If UCase(Me.application_using_me) = "ATTENTION" Then
                If frmAttention.is_paused = False Then
                    MsgBox(tlFensavo.Tl(4868), MsgBoxStyle.Information, "Fensavo Attention")
                    Exit Sub
                End If
            End If
            If Me.is_digital = False Then
                ' The chooser edits the first gauge of whichever container is shown, so the saved
                ' layout matches is_digital.
                DevExpress.XtraGauges.Core.StyleChooser.Show(Me.gauge.Gauges(0))
            Else
                DevExpress.XtraGauges.Core.StyleChooser.Show(Me.gcDigital.Gauges(0))
            End If
            ' save deletes the local XML after uploading it, so the following load finds no file
            ' and restores from the stored user settings. The on-screen result is therefore what
            ' was stored.
            save_gauge_settings()
            load_gauge_settings()
        Catch ex As Exception
            logg("Errors occurred in ucGauge, show_style_chooser, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the shown container's layout to an XML file named from the mode and placement ids,
    ''' uploads it as a dataset under the file's bare name, then deletes the local file.
    ''' load_gauge_settings must build exactly the same names.
    ''' </summary>
    Private Sub save_gauge_settings()
        Dim strFile_name As String
        Dim strName As String
        Try
            Select Case UCase(Me.application_using_me)
                Case "ATTENTION"
                    ' Example: show 3, slide 7, position 2, no four-pack and circular gauge give
                    ' "<company id>_SHOW_ID_3_SLIDE_ID_7_POS_2_STANDARD.xml" under
                    ' user_files\Attention_XML. The folder is relative to the current directory.
                    strFile_name = System.IO.Directory.GetCurrentDirectory() & "\user_files\Attention_XML\" & StrCompany_id
                    strFile_name = strFile_name & "_SHOW_ID_" & Me.attention_slide_show_id
                    strFile_name = strFile_name & "_SLIDE_ID_" & Me.attention_slide_id
                    strFile_name = strFile_name & "_POS_" & iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strFile_name = strFile_name & "_" & Me.four_pack_position.ToString()
                    End If
                    If Me.is_digital = True Then
                        strFile_name = strFile_name & "_DIGITAL"
                    Else
                        strFile_name = strFile_name & "_STANDARD"
                    End If
                    strFile_name = strFile_name & ".xml"
                    strName = StrCompany_id & "_SHOW_ID_" & Me.attention_slide_show_id
                    strName = strName & "_SLIDE_ID_" & Me.attention_slide_id
                    strName = strName & "_POS_" & iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strName = strName & "_" & Me.four_pack_position.ToString()
                    End If
                    If Me.is_digital = True Then
                        strName = strName & "_DIGITAL"
                    Else
                        strName = strName & "_STANDARD"
                    End If
                    strName = strName & ".xml"
                    If Me.is_digital = False Then
                        Me.gauge.SaveLayoutToXml(strFile_name)
                    Else
                        Me.gcDigital.SaveLayoutToXml(strFile_name)
                    End If
                    ' Stored with "Attention" as both user and category. load_gauge_settings uses
                    ' the same pair when etouch_user is empty.
                    objws.fensavo_save_user_settings(StrCompany_id, StrCompany_key, "Attention", "Attention", strName, write_file_to_dataset(strFile_name))
                Case "ETOUCH"
                    ' Example: slide 5, position 1, four-pack 2, digital gives "<company
                    ' id>__SINGLE_SLIDE_ID_5_1_2__DIGITAL.xml", with the doubled underscores
                    ' coming from the pieces joined below.
                    strFile_name = System.IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\" & StrCompany_id & "_"
                    strFile_name = strFile_name & "_SINGLE_SLIDE_ID_"
                    strFile_name = strFile_name & Me.eTouch_slide_id & "_"
                    strFile_name = strFile_name & Me.iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strFile_name = strFile_name & "_" & Me.four_pack_position & "_"
                    End If
                    If Me.is_digital = True Then
                        strFile_name = strFile_name & "_DIGITAL"
                    Else
                        strFile_name = strFile_name & "_STANDARD"
                    End If
                    strFile_name = strFile_name & ".xml"
                    strName = StrCompany_id & "_"
                    strName = strName & "_SINGLE_SLIDE_ID_"
                    strName = strName & Me.eTouch_slide_id & "_"
                    strName = strName & Me.iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strName = strName & "_" & Me.four_pack_position & "_"
                    End If
                    If Me.is_digital = True Then
                        strName = strName & "_DIGITAL"
                    Else
                        strName = strName & "_STANDARD"
                    End If
                    strName = strName & ".xml"
                    If Me.is_digital = False Then
                        Me.gauge.SaveLayoutToXml(strFile_name)
                    Else
                        Me.gcDigital.SaveLayoutToXml(strFile_name)
                    End If
                    ' Stored under etouch_user with category "EAttention", which is the pair
                    ' load_gauge_settings asks for when etouch_user is set.
                    objws.fensavo_save_user_settings(StrCompany_id, StrCompany_key, etouch_user, "EAttention", strName, write_file_to_dataset(strFile_name))
                Case Else
                    strFile_name = Me.gauge.Name
            End Select
            Try
                ' Reached only when the save and upload steps did not throw; an earlier exception
                ' jumps to the outer Catch and leaves the file. A failed delete is only logged.
                System.IO.File.Delete(strFile_name)
            Catch
                logg("Failed deleting XML-file for gauge : " & strFile_name, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        Catch ex As Exception
            logg("Errors occurred in ucGauge, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Builds the same names as save_gauge_settings, restores from the local file if it exists, and
    ''' otherwise downloads the stored lines, writes them to that file and restores from it. If
    ''' neither source has the layout, the current look stays.
    ''' </summary>
    Public Sub load_gauge_settings()
        Dim strFile_name As String
        Dim strName As String
        Try
            Select Case UCase(Me.application_using_me)
                Case "ATTENTION"
                    strFile_name = System.IO.Directory.GetCurrentDirectory() & "\user_files\Attention_XML\" & StrCompany_id
                    strFile_name = strFile_name & "_SHOW_ID_" & Me.attention_slide_show_id
                    strFile_name = strFile_name & "_SLIDE_ID_" & Me.attention_slide_id
                    strFile_name = strFile_name & "_POS_" & iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strFile_name = strFile_name & "_" & Me.four_pack_position.ToString()
                    End If
                    If Me.is_digital = True Then
                        strFile_name = strFile_name & "_DIGITAL"
                    Else
                        strFile_name = strFile_name & "_STANDARD"
                    End If
                    strFile_name = strFile_name & ".xml"
                    strName = StrCompany_id & "_SHOW_ID_" & Me.attention_slide_show_id
                    strName = strName & "_SLIDE_ID_" & Me.attention_slide_id
                    strName = strName & "_POS_" & iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strName = strName & "_" & Me.four_pack_position.ToString()
                    End If
                    If Me.is_digital = True Then
                        strName = strName & "_DIGITAL"
                    Else
                        strName = strName & "_STANDARD"
                    End If
                    strName = strName & ".xml"
                Case "ETOUCH"
                    strFile_name = System.IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\" & StrCompany_id & "_"
                    strFile_name = strFile_name & "_SINGLE_SLIDE_ID_"
                    strFile_name = strFile_name & Me.eTouch_slide_id & "_"
                    strFile_name = strFile_name & Me.iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strFile_name = strFile_name & "_" & Me.four_pack_position & "_"
                    End If
                    If Me.is_digital = True Then
                        strFile_name = strFile_name & "_DIGITAL"
                    Else
                        strFile_name = strFile_name & "_STANDARD"
                    End If
                    strFile_name = strFile_name & ".xml"
                    strName = StrCompany_id & "_"
                    strName = strName & "_SINGLE_SLIDE_ID_"
                    strName = strName & Me.eTouch_slide_id & "_"
                    strName = strName & Me.iGauge_pos
                    If Me.four_pack_position <> 0 Then
                        strName = strName & "_" & Me.four_pack_position & "_"
                    End If
                    If Me.is_digital = True Then
                        strName = strName & "_DIGITAL"
                    Else
                        strName = strName & "_STANDARD"
                    End If
                    strName = strName & ".xml"
                Case Else
                    strFile_name = Me.gauge.Name
            End Select
            If IO.File.Exists(strFile_name) = True Then
                If Me.is_digital = False Then
                    Me.gauge.RestoreLayoutFromXml(strFile_name)
                Else
                    Me.gcDigital.RestoreLayoutFromXml(strFile_name)
                End If
                Me.gauge.Refresh()
                ' Lets pending window messages run so the restored layout is painted before the
                ' caller goes on.
                Application.DoEvents()
            Else
                Dim ds As New DataSet
                ' The settings source depends on whether etouch_user is set, not on the mode. A
                ' Nothing value compares equal to "" in VB, so it also selects the "Attention"
                ' pair.
                If Me.etouch_user <> "" Then
                    ds = fensavo_get_user_settings(StrCompany_id, StrCompany_key, Me.etouch_user, "EAttention", strName)
                Else
                    ds = fensavo_get_user_settings(StrCompany_id, StrCompany_key, "Attention", "Attention", strName)
                End If
                If ds_is_valid(ds) Then
                    ' The file does not exist at this point, so appending writes just the
                    ' downloaded lines.
                    write_datatable_to_file(ds.Tables(0), strFile_name)
                    If Me.is_digital = False Then
                        Me.gauge.RestoreLayoutFromXml(strFile_name)
                    Else
                        Me.gcDigital.RestoreLayoutFromXml(strFile_name)
                    End If
                    Me.gauge.Refresh()
                    Application.DoEvents()
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in ucGauge, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Reads the layout file line by line into a one-column "data" table, replacing any line that
    ''' contains the SizeEx property with a fixed line. Exceptions are not caught here, so a read
    ''' failure stops the upload in save_gauge_settings.
    ''' </summary>
    Private Function write_file_to_dataset(strFile_name As String) As DataSet
        Dim ds_file As New DataSet
        Dim dt_file As New DataTable
        Dim dr_file As DataRow
        Dim oSr_file As System.IO.StreamReader
        oSr_file = New System.IO.StreamReader(strFile_name)
        dt_file.Columns.Add("data", Type.GetType("System.String"))
        Do While oSr_file.Peek() <> -1
            dr_file = dt_file.NewRow()
            dr_file(0) = oSr_file.ReadLine()
            If dr_file(0).ToString().Contains("<property name=""SizeEx""") = True Then
                dr_file(0) = "<property name=""SizeEx"">@3,Width=10@3,Height=10</property>"
            End If

            dt_file.Rows.Add(dr_file)
        Loop
        ds_file.Tables.Add(dt_file)
        oSr_file.Close()
        Return ds_file
    End Function
    ''' <summary>
    ''' Joins column 0 of every row with a newline and appends the result to the file. It is the
    ''' reverse of write_file_to_dataset, apart from the replaced SizeEx line.
    ''' </summary>
    Private Sub write_datatable_to_file(dtData As DataTable, strFile_name As String)
        Dim strAll_lines As String
        Try
            For Each dRow As System.Data.DataRow In dtData.Rows
                strAll_lines = strAll_lines + dRow(0) + vbNewLine
            Next dRow
            My.Computer.FileSystem.WriteAllText(strFile_name, strAll_lines, True)
        Catch ex As Exception
            logg("ucGauge.write_datatable_to_file: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Handles clicks on both gauge containers. The "DASHBOARD" test is case-sensitive here, while
    ''' the layout methods use UCase.
    ''' </summary>
    Private Sub gcDigital_Click(sender As Object, e As EventArgs) Handles gcDigital.Click, gauge.Click
        If Me.application_using_me <> "DASHBOARD" Then
            Try
                ' Cleared while the dialog is open and set again afterwards, outside the Try, so
                ' it is restored even if the dialog or chooser throws.
                bolUpdate_smart_slide = False
                frmUserValidation.StartPosition = FormStartPosition.CenterScreen
                frmUserValidation.ShowDialog()
                ' "OK" opens the style chooser and "FAILED" shows a message. Any other result,
                ' such as a closed dialog, does nothing.
                Select Case UCase(frmUserValidation.res)
                    Case "OK"
                        show_style_chooser()
                    Case "FAILED"
                        MsgBox(tlFensavo.Tl(3660), MsgBoxStyle.Exclamation, "Fensavo")
                End Select
            Catch ex As Exception
                logg("Errors occurred in gcDigital_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            bolUpdate_smart_slide = True
        Else
            ' Dashboard was clicked, the click is passed on as an event
            RaiseEvent dashboard_gauge_clicked()
        End If

    End Sub
    ''' <summary>
    ''' Double clicks are only passed on in dashboard mode and are ignored otherwise.
    ''' </summary>
    Private Sub gcDigital_DoubleClick(sender As Object, e As EventArgs) Handles gcDigital.DoubleClick, gauge.DoubleClick
        If Me.application_using_me = "DASHBOARD" Then
            RaiseEvent dashboard_gauge_double_clicked(sender, e)
        End If

    End Sub
    ''' <summary>
    ''' In dashboard mode, the circular gauge is only shrunk to fit inside the control and is never
    ''' enlarged.
    ''' </summary>
    Private Sub gauge_Resize(sender As Object, e As EventArgs) Handles gauge.Resize

        If Me.application_using_me = "DASHBOARD" Then
            If gauge.Height > Me.Height Then
                gauge.Height = Me.Height
            End If
            If gauge.Width > Me.Width Then
                gauge.Width = Me.Width
            End If
        End If

    End Sub
    ''' <summary>
    ''' In dashboard mode, the digital gauge is forced to exactly the control's size. Setting the
    ''' size raises Resize again, but the inequality tests stop the repeat once the sizes match.
    ''' </summary>
    Private Sub gcDigital_Resize(sender As Object, e As EventArgs) Handles gcDigital.Resize

        If Me.application_using_me = "DASHBOARD" Then
            If gcDigital.Height <> Me.Height Then
                gcDigital.Height = Me.Height
            End If
            If gcDigital.Width <> Me.Width Then
                gcDigital.Width = Me.Width
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mouse events from either container or from the control itself are passed on with their
    ''' original sender, so the host can tell which surface was used.
    ''' </summary>
    Private Sub lblValue_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gauge.MouseDown, gcDigital.MouseDown, Me.MouseDown
        If Me.application_using_me = "DASHBOARD" Then
            RaiseEvent object_mouse_down(sender, e)
        End If
    End Sub

    Private Sub lblValue_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gauge.MouseMove, gcDigital.MouseMove, Me.MouseMove
        If Me.application_using_me = "DASHBOARD" Then
            RaiseEvent object_mouse_move(sender, e)
        End If
    End Sub

    Private Sub lblValue_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gauge.MouseUp, gcDigital.MouseUp, Me.MouseUp
        If Me.application_using_me = "DASHBOARD" Then
            RaiseEvent object_mouse_up(sender, e)
        End If
    End Sub

End Class
