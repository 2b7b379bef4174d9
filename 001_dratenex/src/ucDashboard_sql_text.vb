' Shows one value returned by an SQL query as a label on a dashboard tile, and lets the value's
' row recolour the tile. initialize stores the query and the look of the tile. load_data, reached
' through LoadData or UpdateData, keeps only the first row it gets. UpdateObject then turns that
' row into label text and colours, so a data call has to come before it. A quick click in edit
' mode opens a single settings window. Its WithEvents handlers keep the header fields in this
' control up to date and send the full header state to the host through header_setting_changed.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.Utils.Extensions
Public Class ucDashboard_sql_text
    Implements IDashboardObject
    Implements IDashboardObjectTextScaling

    Private strXmlLayout1 As String
    Private strXmlLayout2 As String
    Private setting_separator As String = "-:-"
    Private strSql As String
    Private strSql_datasource As String
    ''' <summary>
    ''' Holds the result of the query run by load_data itself; data passed in by the host is stored
    ''' only in drDatarow.
    ''' </summary>
    Private dsFetched_data As DataSet
    ''' <summary>
    ''' The one row that UpdateObject shows. It stays Nothing until a load succeeds and keeps its
    ''' last value when a later load fails.
    ''' </summary>
    Private drDatarow As DataRow

#Region "events external usage"
    Public Event open_settings()
    Public Event update_position_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer)
    Public Event save_settings()
    Public Event button_remove_object_pressed()
#End Region

#Region "form settings window"
    ''' <summary>
    ''' WithEvents means that assigning a new window in open_settings_window moves every frmSettings
    ''' handler below over to that window.
    ''' </summary>
    Friend WithEvents frmSettings As frmDashboard_object_settings2
    ''' <summary>
    ''' Makes sure only one settings window is open at a time. It is cleared when the window raises
    ''' FormClosed.
    ''' </summary>
    Private bolSettings_window_active As Boolean = False
#End Region

#Region "general matters"
    Private bolEdit As Boolean = False
    Private bolCreator As Boolean = False
    ''' <summary>
    ''' Stays Color.Empty unless initialize was given a known colour name. UpdateObject uses this
    ''' emptiness to pick its fallback colours.
    ''' </summary>
    Private colStandard_background_color As Color

    Private settings_separator As String = "-:-"
    Public Event object_mouse_down(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_move(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_up(sender As Object, e As MouseEventArgs)
    ''' <summary>
    ''' Milliseconds since 1970-01-01 in local time, taken at the last mouse down.
    ''' open_settings_window uses it to measure how long a click took.
    ''' </summary>
    Private lngTimestamp As Long

    Private bolShow_header As Boolean = False
    Private strHeader_text As String = ""
    Private colHeader_color As Color = Color.Black
    Private intSplitter_position As Integer = 0

    Private bolBorderless As Boolean = False
    Private colStandardTextColor As Color = Color.Black
    Private header_text_size As Double = 10
    Private header_text_font As String = "arial"
    ''' <summary>
    ''' Multiplies only the label's font size. Header fonts sent in events keep the unscaled
    ''' header_text_size.
    ''' </summary>
    Private dblTextScaleFactor As Double = 1.0
    Public Event header_setting_changed(show_header As Boolean, header_text As String, header_font As Font, header_color As Color, borderless As Boolean, splitter_position As Integer)
    Public Event ObjectClicked(ObjectName As String) Implements IDashboardObject.ObjectClicked

    Dim strTitle As String = ""
    Dim strType As String = ""
    Dim bolObjectVisibleInCurrentLayer As Boolean = True
    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property
    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ' Showing or hiding the layer toggles the whole parent form, so this setter needs the
            ' control to be hosted in a form.
            Me.ParentForm.Visible = ObjectVisibleInCurrentLayer
        End Set
    End Property
#End Region
    Public bolUseDashboardStatusViewClient As Boolean = False
    Dim bolUseDashboardDataSource As Boolean = False
    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get
        Set(value As Boolean)
            bolUseDashboardDataSource = value
        End Set
    End Property
    ''' <summary>
    ''' All arguments are strings, and text_size is converted to Double where it is assigned. A
    ''' non-numeric size therefore jumps to the outer Catch: the font is not applied, but the
    ''' colours set before it stay in place.
    ''' </summary>
    Sub initialize(admin As Boolean, creator As Boolean, xmlLayout1 As String, xmlLayout2 As String, title As String, type As String, sql As String, datasource As String, background_color As String, text_color As String, text_font As String, text_size As String)
        Try
            bolEdit = admin
            bolCreator = creator

            strXmlLayout1 = xmlLayout1
            strXmlLayout2 = xmlLayout2
            strTitle = title
            strType = type
            strSql = sql
            strSql_datasource = datasource

            ' An empty Color (A = 0) means "no colour given". Color.FromName returns such a colour
            ' for an unknown name as well, so the A <> 0 tests below skip both null and unknown
            ' names.
            Dim s_background As Color = Nothing
            Dim s_text As Color = Nothing
            s_background = New Color
            If background_color IsNot Nothing Then
                Try
                    s_background = System.Drawing.Color.FromName(background_color)
                Catch ex As Exception
                End Try
            End If
            If text_color IsNot Nothing Then
                Try
                    s_text = System.Drawing.Color.FromName(text_color)
                    ' Stored even when the name is unknown, in which case the fallback text colour
                    ' becomes an empty colour.
                    Me.colStandardTextColor = s_text
                Catch ex As Exception
                End Try
            End If

            ' The standard background is recorded only for a known name. This keeps
            ' colStandard_background_color empty otherwise, and UpdateObject checks exactly that.
            If s_background.A <> 0 Then
                colStandard_background_color = s_background
                Me.BackColor = s_background
            End If

            If s_text.A <> 0 Then
                Me.lblValue.ForeColor = s_text
            End If

            Try
                Dim bolFound As Boolean = False
                ' The name match is case-sensitive. For example, "arial" matches no family whose
                ' Name is "Arial", so the name falls back to "Arial".
                Using fonts As New System.Drawing.Text.InstalledFontCollection()
                For Each ff As FontFamily In fonts.Families
                    If text_font = ff.Name Then
                        bolFound = True
                        Exit For
                    End If
                Next
                End Using
                If bolFound = False Then
                    text_font = "Arial"
                End If
            Catch ex As Exception
                text_font = "Arial"
            End Try

            ' Example: text_size "12" with a scale factor of 1.5 from an earlier
            ' UpdateTextScaleFactor call gives a 18-point label font.
            header_text_size = text_size
            header_text_font = text_font
            Dim font As Font = New Font(header_text_font, header_text_size * dblTextScaleFactor)
            If font IsNot Nothing Then
                Me.lblValue.Font = font
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - initialize, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Sub apply_layout()

    End Sub
    Sub apply_forced_layout()

    End Sub
    Function save_user_specific_settings() As String
        Return ""
    End Function

    ''' <summary>
    ''' Returns 7 whatever the array holds.
    ''' </summary>
    Function load_settings(settings() As String) As Integer
        Dim number_of_settings As Integer = 7
        Dim intLength As Integer = settings.Length

        Return number_of_settings
    End Function

    Function get_xmlLayout1() As Object
        ' Clears the stored layout, so any later call also returns an empty string.
        strXmlLayout1 = ""
        Return strXmlLayout1
    End Function

    Function get_xmlLayout2() As Object
        Return ""
    End Function

    Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub

    ''' <summary>
    ''' Accepts Nothing (run the stored query), a DataRow (use it as it is) or a DataSet (take row 0
    ''' of table 0). Any other type is ignored. The display does not change until UpdateObject runs.
    ''' </summary>
    Sub load_data(Optional obj As Object = Nothing)
        Try
            If obj Is Nothing Then
                If strSql <> "" Then
                    ' The day tags must be replaced before the query is sent, so that the query
                    ' text holds plain quoted timestamps.
                    Dim strSql_final As String = replace_query_day_tags(strSql)
                    dsFetched_data = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, strSql_final, strSql_datasource)
                    ' Only the first row is kept. Further rows have no effect on the tile.
                    If ds_is_valid(dsFetched_data) Then
                        drDatarow = dsFetched_data.Tables(0).Rows(0)
                    End If
                End If
            ElseIf TypeOf obj Is DataRow Then
                Dim curRow As DataRow = TryCast(obj, DataRow)
                If curRow IsNot Nothing Then
                    drDatarow = curRow
                End If
            ElseIf TypeOf obj Is DataSet Then
                ' A DataSet with no table or no rows throws here. The exception is logged and the
                ' previous row stays on display.
                Dim curRow As DataRow = TryCast(obj, DataSet).Tables(0).Rows(0)
                If curRow IsNot Nothing Then
                    drDatarow = curRow
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - load_data, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces four tags with quoted local-time literals in yyyy-MM-dd HH:mm:ss form. Today and
    ''' yesterday each cover 00:00:00 to 23:59:59. Each tag is replaced wherever it appears, and
    ''' text without tags comes back unchanged.
    ''' </summary>
    Private Function replace_query_day_tags(sql_query As Object) As String
        Dim strQuery As String = sql_query
        Try
            ' Now is read separately for each tag, and yesterday is found by going back one
            ' calendar day from the current moment.
            strQuery = strQuery.Replace("<%today_start%>", "'" & Now.ToString("yyyy-MM-dd") & " 00:00:00'").Replace("<%today_end%>", "'" & Now.ToString("yyyy-MM-dd") + " 23:59:59" & "'").Replace("<%yesterday_start%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00'").Replace("<%yesterday_end%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 23:59:59'")
        Catch ex As Exception
        End Try
        Return strQuery
    End Function

    ''' <summary>
    ''' Column 0 of the stored row is the text. The optional columns background_color and text_color
    ''' hold colour names, or "automatic", or DBNull. Nothing happens before the first successful
    ''' load.
    ''' </summary>
    Sub UpdateObject() Implements IDashboardObject.UpdateObject
        Try
            If drDatarow IsNot Nothing Then
                ' A DBNull in column 0 cannot be converted to String. This throws, the exception
                ' is logged, and both label and colours stay as they were.
                Dim strValue As String = drDatarow(0)
                lblValue.Text = strValue
                If drDatarow.Table.Columns.Contains("background_color") Then
                    ' DBNull is treated the same as "automatic", which leaves the background
                    ' unchanged.
                    Dim str_background_color As String = IIf(IsDBNull(drDatarow("background_color")), "automatic", drDatarow("background_color"))
                    If str_background_color <> "automatic" Then
                        Dim col_background_color As Color
                        Try
                            col_background_color = System.Drawing.Color.FromName(str_background_color)
                            ' Unknown names come back from FromName with A = 0. They fall back to
                            ' the standard background from initialize, or else to the current
                            ' BackColor.
                            If col_background_color.A = 0 Then
                                If colStandard_background_color <> Nothing Then
                                    col_background_color = colStandard_background_color
                                Else
                                    col_background_color = Me.BackColor
                                End If
                            End If
                        Catch ex As Exception
                            If colStandard_background_color <> Nothing Then
                                col_background_color = colStandard_background_color
                            Else
                                col_background_color = Me.BackColor
                            End If
                        End Try
                        Me.BackColor = col_background_color
                    End If

                End If
                If drDatarow.Table.Columns.Contains("text_color") Then
                    ' Unlike the background, "automatic" here still resets the text colour. For
                    ' example, with a standard background recorded, a text_color of "automatic" or
                    ' "NotAColour" gives colStandardTextColor. Without a standard background, both
                    ' give Black.
                    Dim str_text_color As String = IIf(IsDBNull(drDatarow("text_color")), "automatic", drDatarow("text_color"))
                    Dim col_text_color As Color
                    If str_text_color <> "automatic" Then
                        Try
                            col_text_color = System.Drawing.Color.FromName(str_text_color)
                            If col_text_color.A = 0 Then
                                If colStandard_background_color <> Nothing Then
                                    col_text_color = colStandardTextColor
                                Else
                                    col_text_color = Color.Black
                                End If
                            End If
                        Catch ex As Exception
                            If colStandard_background_color <> Nothing Then
                                col_text_color = colStandardTextColor
                            Else
                                col_text_color = Color.Black
                            End If
                        End Try
                    Else
                        If colStandard_background_color <> Nothing Then
                            col_text_color = colStandardTextColor
                        Else
                            col_text_color = Color.Black
                        End If
                    End If
                    ' Setting ForeColor only when it differs avoids a repaint on every refresh
                    ' that does not change the colour.
                    If col_text_color <> Nothing Then
                        If Me.lblValue.ForeColor <> col_text_color Then
                            Me.lblValue.ForeColor = col_text_color
                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - update_control, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Runs on a label click. In edit mode it opens settings only when the click ended less than
    ''' 500 ms after its mouse down, measured from lngTimestamp. ObjectClicked is raised on every
    ''' click, whether or not the mode allows editing.
    ''' </summary>
    Private Sub open_settings_window() Handles lblValue.Click
        Try
            If bolEdit = True Then
                Dim lngTimeStampNow As Long = (DateTime.Now.Subtract(New DateTime(1970, 1, 1))).TotalMilliseconds
                If lngTimeStampNow - lngTimestamp < 500 Then
                    If bolSettings_window_active = False Then
                        frmSettings = New frmDashboard_object_settings2
                        ' The header settings are read from the parent only when it is a
                        ' frmDashboard_object_viewer. Otherwise font stays Nothing and the fields
                        ' keep their last values.
                        Dim ImV As frmDashboard_object_viewer = TryCast(Me.ParentForm, frmDashboard_object_viewer)
                        Dim font As System.Drawing.Font = Nothing
                        If ImV IsNot Nothing Then
                            bolShow_header = ImV.header_text_active
                            bolBorderless = ImV.borderless
                            strHeader_text = ImV.header_text
                            font = New Font(ImV.header_text_font, ImV.header_text_size)
                            colHeader_color = Drawing.Color.FromName(ImV.header_text_color)
                            frmSettings.load_standard_controls(Me.ParentForm.Location.X, Me.ParentForm.Location.Y, Me.ParentForm.Width, Me.ParentForm.Height, intSplitter_position)
                        End If

                        frmSettings.initiialize(strTitle, bolShow_header)
                        If bolEdit = True Then
                            frmSettings.edit_mode_enabled()
                            If bolCreator = True Then
                                frmSettings.load_form(strType)
                                frmSettings.load_header_text_data(bolShow_header, bolBorderless, strHeader_text, font, colHeader_color.Name, 0, 0)
                                ' Passes the unscaled label font, so the window edits the base
                                ' size, not the size currently on display.
                                frmSettings.load_text_data(New Font(header_text_font, header_text_size), 0, 0, True)
                            End If
                        End If
                        frmSettings.initialization_completed()
                        ' Passing the parent form as owner keeps the settings window in front of
                        ' the tile.
                        frmSettings.Show(Me.ParentForm)
                        bolSettings_window_active = True
                    Else
                        ' A second quick click brings the open window to the front instead of
                        ' opening another one.
                        frmSettings.Focus()
                    End If
                End If
            End If
            RaiseEvent ObjectClicked("")
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - lblValue_Click, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub settings_window_closed() Handles frmSettings.FormClosed
        bolSettings_window_active = False
    End Sub

    ''' <summary>
    ''' Passes the position and size edited in the window to the host unchanged.
    ''' </summary>
    Private Sub update_position(posx As Integer, posy As Integer, width As Integer, height As Integer) Handles frmSettings.update_position_and_size
        RaiseEvent update_position_and_size(posx, posy, width, height)
    End Sub
    Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub
    Private Sub save_layout_pressed() Handles frmSettings.save_layout
        RaiseEvent save_settings()
    End Sub

    Private Sub remove_object() Handles frmSettings.remove_object
        RaiseEvent button_remove_object_pressed()
    End Sub

    ''' <summary>
    ''' Example: a header_text_size of 10 and a scale of 2 give a 20-point label. Only the label is
    ''' rescaled; the header size is not changed.
    ''' </summary>
    Public Sub UpdateTextScaleFactor(scale As Double) Implements IDashboardObjectTextScaling.UpdateTextScaleFactor
        Try
            dblTextScaleFactor = scale

            Me.lblValue.Font = New Font(header_text_font, header_text_size * dblTextScaleFactor)
        Catch ex As Exception
            logg("exception in ucDashboard_sql_text update text size, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Mouse events from both the label and the control are passed on so the host can drag the
    ''' tile. Mouse down also sets the start time for the click length test.
    ''' </summary>
    Private Sub move_control_MouseDown(sender As Object, e As MouseEventArgs) Handles lblValue.MouseDown, MyBase.MouseDown
        lngTimestamp = (DateTime.Now.Subtract(New DateTime(1970, 1, 1))).TotalMilliseconds
        RaiseEvent object_mouse_down(sender, e)
    End Sub

    Private Sub move_control_MouseMove(sender As Object, e As MouseEventArgs) Handles lblValue.MouseMove, MyBase.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub

    Private Sub move_control_MouseUp(sender As Object, e As MouseEventArgs) Handles lblValue.MouseUp, MyBase.MouseUp
        RaiseEvent object_mouse_up(sender, e)
    End Sub
    ''' <summary>
    ''' Keeps the open settings window's editors in step when the host moves or resizes the tile.
    ''' Nothing happens when no window is open.
    ''' </summary>
    Sub update_parent_position_and_size(xpos As Integer, ypos As Integer, width As Integer, height As Integer, splitter_position As Integer)
        If bolSettings_window_active = True Then
            frmSettings.sePosx.Value = xpos
            frmSettings.sePosy.Value = ypos
            frmSettings.seWidth.Value = width
            frmSettings.seHeight.Value = height
            frmSettings.seSplitter_position.Value = splitter_position
        End If
    End Sub

    ''' <summary>
    ''' This handler and the five below each change one field and then raise header_setting_changed
    ''' with the full current header state. The header font in that event is always unscaled.
    ''' </summary>
    Public Sub show_header_changed(show_header As Boolean) Handles frmSettings.show_header_changed
        Try
            bolShow_header = show_header
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - show_header_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub borderless_changed(borderless As Boolean) Handles frmSettings.borderless_changed
        Try
            bolBorderless = borderless
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - borderless_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub header_text_changed(text As String) Handles frmSettings.header_text_changed
        Try
            strHeader_text = text
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub header_font_changed(font As Font) Handles frmSettings.header_font_changed
        Try
            ' The family and size also become the base of the label font, which is then scaled by
            ' dblTextScaleFactor.
            header_text_font = font.FontFamily.Name
            header_text_size = font.Size
            Me.lblValue.Font = New Font(header_text_font, header_text_size * dblTextScaleFactor)
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub header_text_color_changed(col As Color) Handles frmSettings.header_text_color_changed
        Try
            colHeader_color = col
            ' Also becomes the fallback text colour that UpdateObject uses for unknown names or
            ' "automatic".
            colStandardTextColor = col
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub splitter_position_changed(sp As Integer) Handles frmSettings.splitter_value_changed
        Try
            intSplitter_position = sp
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, New Font(header_text_font, header_text_size), colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Applies only the header, border and splitter arguments, by calling the settings handlers in
    ''' turn. This raises header_setting_changed six times. An exception stops the sequence, so
    ''' later settings are not applied.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        Try
            borderless_changed(borderless)
            show_header_changed(header_text_active)
            header_text_changed(header_text)
            ' The header_text_font parameter hides the field of the same name. header_font_changed
            ' then copies the family name into the field.
            header_font_changed(New System.Drawing.Font(header_text_font, header_text_size))
            header_text_color_changed(Drawing.Color.FromName(header_text_color))
            splitter_position_changed(splitter_position)
        Catch ex As Exception
            logg("ucDashboard_sql_text - updateObjectFromMenu, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu

    End Sub

End Class
