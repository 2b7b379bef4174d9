' Shows one numeric value from a data row as a needle on a circular gauge with green, yellow and
' red ranges, for use as a dashboard object. Its appearance is saved as two strings: the gauge's
' own XML layout, and a ":;:"-joined list of ten numbers holding the range bounds, tick counts and
' scale limits. initialize stores both strings, and apply_layout later restores the XML, applies
' the number list and rebuilds the ranges. load_data caches a row, and UpdateObject reads that row
' to move the needle, set the label and tint the spindle cap. Click and mouse events on the
' control or the gauge are raised again as this control's own events.
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Drawing


Public Class ucDashboard_gauge
    Implements IDashboardObject
    ''' <summary>
    ''' Scale limits, tick counts and range bounds that are pushed to scale 0. The order in which
    ''' get_xmlLayout2 writes them must match the order load_xmlLayout2 reads them.
    ''' </summary>
    Public min_value As Integer = 0
    Public max_value As Integer = 100
    ''' <summary>
    ''' Last needle value after clamping to min_value..max_value. Because it is an Integer, a value
    ''' such as 42.6 is stored as 43.
    ''' </summary>
    Public gauge_value As Integer = 0
    Public minor_tick_count As Integer = 5
    Public major_tick_count As Integer = 11
    Public green_range_start As Integer = 70
    Public green_range_end As Integer = 100
    Public yellow_range_start As Integer = 40
    Public yellow_range_end As Integer = 70
    Public red_range_start As Integer = 0
    Public red_range_end As Integer = 40
    Dim bolShow_machine_id As Boolean = False
    Dim fntText_font As Drawing.Font
    Dim strXmlLayout1 As String
    Dim strXmlLayout2 As String
    ''' <summary>
    ''' Separator between the ten numbers of the second layout string.
    ''' </summary>
    Dim path_separator As String = ":;:"
    ''' <summary>
    ''' Row cached by load_data and read by UpdateObject. Column 0 holds the value, and optional
    ''' "machine_id" and "color" columns drive the label and the spindle cap.
    ''' </summary>
    Dim drData As DataRow = Nothing
    Public bolUse_circle_color As Boolean = False

    Dim bolObjectVisibleInCurrentLayer As Boolean = True
    Dim bolUseDashboardDataSource As Boolean = False
    Public bolUseDashboardStatusViewClient As Boolean = False
    Dim lngTimestamp As Long
    ''' <summary>
    ''' Shader that replaces every source color with the single color in its field. Its data tag is
    ''' empty and Assign ignores its input, so the color is not carried through a saved layout.
    ''' </summary>
    Private Class CustomShader
        Inherits BaseColorShader

        Public color As Color

        Protected Overrides Sub ProcessCore(ByRef sourceColor As Color)
            sourceColor = color
        End Sub

        Protected Overrides Function CloneCore() As DevExpress.XtraGauges.Core.Base.BaseObject
            Return New CustomShader()
        End Function

        Protected Overrides Function GetShaderTypeTag() As String
            Return "Custom"
        End Function

        Protected Overrides Function GetShaderDataTag() As String
            Return ""
        End Function

        Protected Overrides Sub Assign(ByVal shaderData As String)
        End Sub
    End Class
    ''' <summary>
    ''' Setting this shows or hides the whole parent form, not only this control. It therefore needs
    ''' the control to be hosted on a form.
    ''' </summary>
    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            Me.ParentForm.Visible = ObjectVisibleInCurrentLayer
        End Set
    End Property
    Public Property show_machine_id As Boolean
        Get
            Return bolShow_machine_id
        End Get
        Set(ByVal value As Boolean)
            bolShow_machine_id = value
            UpdateObject()
        End Set
    End Property
    Public Property text_font As Drawing.Font
        Get
            Return fntText_font
        End Get
        Set(ByVal value As Drawing.Font)
            fntText_font = value
            ArcScaleComponent1.Labels.Item(0).AppearanceText.Font = fntText_font
        End Set
    End Property
    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get
        Set(value As Boolean)
            bolUseDashboardDataSource = value
        End Set
    End Property
    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property
    ''' <summary>
    ''' Stores both layout strings without applying them; apply_layout does that.
    ''' show_gauge_dashboard(0) pushes the field defaults to the scale and parks the needle at 0, or
    ''' at min_value if that is higher. A backcolor name is used only if Color.FromName knows it.
    ''' "Red" is applied, while an unknown name or Nothing leaves alpha at 0, so the control stays
    ''' white.
    ''' </summary>
    Public Sub initialize(xml_layout1 As String, xml_layout2 As String, backcolor As String, bolUse_circle_color As Boolean)
        Me.Padding = New Padding(0, 0, 0, 0)
        Me.Margin = New Padding(0, 0, 0, 0)
        Me.bolUse_circle_color = bolUse_circle_color
        Me.BackColor = Color.White
        strXmlLayout1 = xml_layout1
        strXmlLayout2 = xml_layout2
        show_gauge_dashboard(0)
        GaugeControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Dim backcolor_as_color As Color
        If backcolor IsNot Nothing Then
            Try
                backcolor_as_color = Color.FromName(backcolor)
            Catch ex As Exception

            End Try
        End If
        If Not backcolor_as_color.A = 0 Then
            Me.BackColor = backcolor_as_color
            GaugeControl1.BackColor = backcolor_as_color
        End If
    End Sub
    ''' <summary>
    ''' Applies the stored layouts in order: the gauge XML first, then the number list, which
    ''' rebuilds the ranges. The ranges, tick counts and limits are then read back from scale 0.
    ''' Tick counts and limits therefore come from the restored XML, because set_ranges does not
    ''' write them back. If either layout string is empty, only the back colour and the range
    ''' rebuild run.
    ''' </summary>
    Public Sub apply_layout()
        Try
            If strXmlLayout1 IsNot Nothing And strXmlLayout1 <> "" Then
                CType(Me.GaugeControl1, GaugeControlBase).RestoreLayoutFromStream(New System.IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes(Me.strXmlLayout1)))
                load_xmlLayout2(strXmlLayout2)
                Try
                    Me.green_range_start = Me.CircularGauge1.Scales(0).Ranges(0).StartValue
                    Me.green_range_end = Me.CircularGauge1.Scales(0).Ranges(0).EndValue
                    Me.yellow_range_start = Me.CircularGauge1.Scales(0).Ranges(1).StartValue
                    Me.yellow_range_end = Me.CircularGauge1.Scales(0).Ranges(1).EndValue
                    Me.red_range_start = Me.CircularGauge1.Scales(0).Ranges(2).StartValue
                    Me.red_range_end = Me.CircularGauge1.Scales(0).Ranges(2).EndValue
                    Me.major_tick_count = Me.CircularGauge1.Scales(0).MajorTickCount
                    Me.minor_tick_count = Me.CircularGauge1.Scales(0).MinorTickCount
                    Me.min_value = Me.CircularGauge1.Scales(0).MinValue
                    Me.max_value = Me.CircularGauge1.Scales(0).MaxValue
                Catch ex As Exception

                End Try
            End If
            Me.BackColor = GaugeControl1.BackColor
            ' Rebuilds the three ranges from the fields, keeping each range's existing brush.
            set_ranges()
        Catch ex As Exception
            logg("Exception in ucDashboard_gauge - apply_layout, Exception: " & ex.Message)
        End Try
    End Sub
    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub
    Public Sub apply_forced_layout()
    End Sub
    Public Function save_user_specific_settings() As String
        Return ""
    End Function

    ''' <summary>
    ''' Serializes the current gauge to XML and caches it in strXmlLayout1. Returns Nothing if
    ''' writing or reading the stream fails.
    ''' </summary>
    Public Function get_xmlLayout1() As Object
        Try
            Dim stream As New System.IO.MemoryStream
            CType(Me.GaugeControl1, GaugeControlBase).SaveLayoutToStream(stream)
            stream.Position = 0
            Dim reader As New IO.StreamReader(stream)
            strXmlLayout1 = reader.ReadToEnd
            reader.Close()
            stream.Close()
            reader.Dispose()
            stream.Dispose()
        Catch ex As Exception
            logg("Exception in ucDashboard_gauge - store_xml_in_layout, error when reading stream for gauge xml. Exception: " & ex.Message)
            strXmlLayout1 = Nothing
        End Try
        Return strXmlLayout1
    End Function

    ''' <summary>
    ''' With the defaults this gives "70:;:100:;:40:;:70:;:0:;:40:;:11:;:5:;:0:;:100".
    ''' </summary>
    Public Function get_xmlLayout2() As Object
        strXmlLayout2 = green_range_start & path_separator & green_range_end & path_separator & yellow_range_start & path_separator & yellow_range_end & path_separator & red_range_start & path_separator & red_range_end & path_separator & major_tick_count & path_separator & minor_tick_count & path_separator & min_value & path_separator & max_value
        Return strXmlLayout2
    End Function
    Public Function load_settings(settings() As String) As Integer
        '' do nothing
        Return 7
    End Function

    ''' <summary>
    ''' Passes Nothing, so the cached row is left as it was.
    ''' </summary>
    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data(Nothing)
    End Sub
    ''' <summary>
    ''' A DataSet is not a DataRow, so TryCast yields Nothing and the cached row does not change
    ''' here.
    ''' </summary>
    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub
    Public Sub load_data(Optional obj As Object = Nothing)
        Dim data_row As DataRow
        data_row = TryCast(obj, DataRow)
        If data_row IsNot Nothing Then
            drData = data_row
        End If
    End Sub
    ''' <summary>
    ''' Works only when column 0 of the cached row is numeric. The label shows machine_id only when
    ''' that column exists, is not null and show_machine_id is on; otherwise it is cleared. When
    ''' colouring is on and a "color" column exists, the cap gets the named colour at 50x50.
    ''' "automatic" maps to yellow. In every other case the cap is 25x25.
    ''' </summary>
    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject
        Try
            If drData IsNot Nothing Then
                If IsNumeric(drData(0)) Then
                    Dim value As Double = drData(0)
                    show_gauge_dashboard(value)
                    If drData.Table.Columns.Contains("machine_id") AndAlso Not drData.Item("machine_id") Is Nothing AndAlso Not IsDBNull(drData.Item("machine_id")) And show_machine_id Then
                        ArcScaleComponent1.Labels.Item(0).Text = drData.Item("machine_id")
                    Else
                        ArcScaleComponent1.Labels.Item(0).Text = ""
                    End If
                    If bolUse_circle_color AndAlso drData.Table.Columns.Contains("color") AndAlso Not drData.Item("color") Is Nothing Then
                        Try
                            Dim color As Drawing.Color = Drawing.Color.FromName(drData.Item("color"))
                            If drData.Item("color").ToString.ToLower = "automatic" Then
                                color = Drawing.Color.Yellow
                            Else
                                color = Drawing.Color.FromName(drData.Item("color"))
                            End If
                            Dim ColorShader1 As CustomShader = New CustomShader()
                            ColorShader1.color = color
                            ' Setting the shader recolours the spindle cap with the row's colour,
                            ' even when the name was not recognised.
                            CircularGauge1.SpindleCaps(0).Shader = ColorShader1
                            CircularGauge1.SpindleCaps(0).Size = New System.Drawing.SizeF(50.0!, 50.0!)
                        Catch ex As Exception
                            modShared.logg("Errors occurred in ucDashboard_gauge - update_control, applying color, message: " & ex.Message)
                        End Try
                    Else
                        CircularGauge1.SpindleCaps(0).Size = New System.Drawing.SizeF(25.0!, 25.0!)
                    End If
                End If
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in ucDashboard_gauge - update_control, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Pushes the fields to scale 0, then clamps the needle. scale0.Value gets the previous
    ''' gauge_value, because gauge_value is updated only afterwards. With min 0 and max 100, an
    ''' input of 130 sets the needle and gauge_value to 100, and -5 sets both to 0.
    ''' </summary>
    Private Sub show_gauge_dashboard(value As Double, Optional color As Color = Nothing)
        Try
            Dim scale0 As ArcScaleComponent = Me.CircularGauge1.Scales(0)
            scale0.MaxValue = Me.max_value
            scale0.MinValue = Me.min_value
            scale0.Value = Me.gauge_value
            scale0.MajorTickCount = Me.major_tick_count
            scale0.MinorTickCount = Me.minor_tick_count
            scale0.MajorTickmark.AllowTickOverlap = True
            scale0.MajorTickmark.ShapeType = TickmarkShapeType.Rectangular3
            scale0.MinorTickmark.ShapeType = TickmarkShapeType.Rectangular6
            If value > Me.max_value Then
                ArcScaleNeedleComponent1.Value = Me.max_value
                gauge_value = Me.max_value
            ElseIf value < Me.min_value Then
                ArcScaleNeedleComponent1.Value = Me.min_value
                gauge_value = Me.min_value
            Else
                ArcScaleNeedleComponent1.Value = value
                gauge_value = value
            End If
        Catch ex As Exception
            logg("Errors occurred in ucDashboard_gauge - show_gauge_dashboard, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the brushes of ranges 0 to 2 before clearing them, so scale 0 must already have three
    ''' ranges. Otherwise the exception is logged and the ranges stay untouched. Empty brushes fall
    ''' back to green, yellow and red. The arrays are used from index 1, and index 0 is left empty.
    ''' </summary>
    Public Sub set_ranges()
        Try
            Dim scale0 As ArcScaleComponent = Me.CircularGauge1.Scales(0)
            Dim ranges(3) As ArcScaleRange
            Dim range_color(3) As DevExpress.XtraGauges.Core.Drawing.BrushObject
            range_color(1) = IIf(Me.CircularGauge1.Scales(0).Ranges(0).AppearanceRange.ContentBrush.IsEmpty, New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.Green), Me.CircularGauge1.Scales(0).Ranges(0).AppearanceRange.ContentBrush)
            range_color(2) = IIf(Me.CircularGauge1.Scales(0).Ranges(1).AppearanceRange.ContentBrush.IsEmpty, New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.Yellow), Me.CircularGauge1.Scales(0).Ranges(1).AppearanceRange.ContentBrush)
            range_color(3) = IIf(Me.CircularGauge1.Scales(0).Ranges(2).AppearanceRange.ContentBrush.IsEmpty, New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.Red), Me.CircularGauge1.Scales(0).Ranges(2).AppearanceRange.ContentBrush)
            For i = 1 To 3
                ranges(i) = New ArcScaleRange
            Next
            ranges(1).AppearanceRange.ContentBrush = range_color(1)
            ranges(1).StartValue = Me.green_range_start
            ranges(1).EndValue = Me.green_range_end
            ranges(1).ShapeOffset = 0
            ranges(2).AppearanceRange.ContentBrush = range_color(2)
            ranges(2).StartValue = Me.yellow_range_start
            ranges(2).EndValue = Me.yellow_range_end
            ranges(2).ShapeOffset = 0

            ranges(3).AppearanceRange.ContentBrush = range_color(3)
            ranges(3).StartValue = Me.red_range_start
            ranges(3).EndValue = Me.red_range_end
            ranges(3).ShapeOffset = 0
            ' Re-adding the ranges in the order green, yellow, red keeps indexes 0, 1 and 2 in
            ' line with what apply_layout reads back.
            scale0.Ranges.Clear()
            scale0.Ranges.Add(ranges(1))
            scale0.Ranges.Add(ranges(2))
            scale0.Ranges.Add(ranges(3))
        Catch ex As Exception
            logg("Errors occurred in ucDashboard_gauge - set_ranges, message : " & ex.Message)
        End Try
        ' Runs outside the Try, so the control repaints even when rebuilding fails.
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Raised by the click and mouse handlers below, so a host can open settings or drag the
    ''' object.
    ''' </summary>
    Event open_settings()
    Event object_mouse_down(sender As Object, e As MouseEventArgs)
    Event object_mouse_move(sender As Object, e As MouseEventArgs)
    Event object_mouse_up(sender As Object, e As MouseEventArgs)
    Public Event ObjectClicked As IDashboardObject.ObjectClickedEventHandler Implements IDashboardObject.ObjectClicked
    ''' <summary>
    ''' A click on either the control or the gauge raises both the local settings event and the
    ''' interface's ObjectClicked, with an empty argument.
    ''' </summary>
    Private Sub open_settings_window() Handles Me.Click, GaugeControl1.Click
        RaiseEvent open_settings()
        RaiseEvent ObjectClicked("")
    End Sub

    Public Sub open_design_guide()
        ' Opens the gauge library's style designer on this gauge.
        DevExpress.XtraGauges.Core.StyleManager.Show(CType(Me.GaugeControl1, DevExpress.XtraGauges.Base.IGaugeContainer))
    End Sub
    ''' <summary>
    ''' Restores only the XML layout. It neither touches the number list nor rebuilds ranges, and an
    ''' empty or Nothing layout is ignored.
    ''' </summary>
    Public Sub load_layout(layout As String)
        If layout <> "" Then
            strXmlLayout1 = layout
            Try
                CType(Me.GaugeControl1, GaugeControlBase).RestoreLayoutFromStream(New System.IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes(Me.strXmlLayout1)))
            Catch ex As Exception
                logg("Errors occurred in ucDashboard_gauge - load_layout, message : " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Needs at least ten parts, and extra parts are ignored. With fewer parts the fields keep
    ''' their values, but the ranges are still rebuilt. A non-numeric part throws on conversion, and
    ''' the error is logged. Fields assigned before that part keep their new values, and set_ranges
    ''' is skipped.
    ''' </summary>
    Public Sub load_xmlLayout2(xmlLayout2 As String)
        If xmlLayout2 IsNot Nothing And xmlLayout2 <> "" Then
            Try
                Dim layouts As String()
                layouts = Split(xmlLayout2, path_separator)
                If layouts.Count >= 10 Then
                    Me.green_range_start = layouts(0)
                    Me.green_range_end = layouts(1)
                    Me.yellow_range_start = layouts(2)
                    Me.yellow_range_end = layouts(3)
                    Me.red_range_start = layouts(4)
                    Me.red_range_end = layouts(5)
                    Me.major_tick_count = layouts(6)
                    Me.minor_tick_count = layouts(7)
                    Me.min_value = layouts(8)
                    Me.max_value = layouts(9)
                End If
                set_ranges()
            Catch ex As Exception
                logg("Errors occurred in ucDashboard_gauge - load_xmlLayout2, message : " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Forwards mouse events from both the control and the inner gauge. The sender is passed on, so
    ''' coordinates stay relative to whichever one raised the event.
    ''' </summary>
    Private Sub lblValue_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown, GaugeControl1.MouseDown
        RaiseEvent object_mouse_down(sender, e)
    End Sub
    Private Sub lblValue_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, GaugeControl1.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub
    Private Sub lblValue_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp, GaugeControl1.MouseUp
        RaiseEvent object_mouse_up(sender, e)
    End Sub

    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        'method not implemented in this context

    End Sub

    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu
        'method not implemented in this context

    End Sub
End Class
