' Shows one picture for a machine's current run or stop state inside a dashboard parent form.
' Status comes either from this control's own service query in load_data or from a data set pushed
' in through UpdateData. UpdateObject reads the first row's status and record_no, looks that
' number up in a record-to-file-name map supplied by the host, and loads the file into peImage, or
' else hides or clears the tile. initialize must run before apply_layout, which parses the stored
' layout string into six flags; settings_updated turns those flags into the image numbers the
' query sends. A quick click in edit mode opens a settings form whose events write back into the
' same flags and header fields.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting.Native

Public Class ucDashboard_machine_status_image
    Implements IDashboardObject

    Dim strXmlLayout1 As String
    Dim strMachine_id As String
    ''' <summary>
    ''' The stop and run image numbers sent to the service; settings_updated keeps each at 1 or 2,
    ''' and load_data skips the query for any other value.
    ''' </summary>
    Dim intStop_image As Integer = 1
    Dim intRun_image As Integer = 1
    Dim imgImage As Image
    Dim byteImage() As Byte
    Dim ds As DataSet
    Friend WithEvents frmSettings As frmDashboard_object_settings2
    Dim bolSettings_window_active As Boolean = False
    Dim bolShow_header As Boolean = False
    Dim bolBorderless As Boolean = True
    Dim intSplitter_position As Integer
    Dim strHeader_text As String = ""
    Dim fntHeader_font As Font
    Dim colHeader_color As Color
    Dim bolEdit_mode As Boolean = False
    ''' <summary>
    ''' Delimiter between the six flags in the layout string, e.g.
    ''' "True-:-False-:-True-:-False-:-True-:-False".
    ''' </summary>
    Dim setting_separator As String = "-:-"
    Dim bolStop_image1 As Boolean = True
    Dim bolStop_image2 As Boolean = False
    Dim bolShow_run_image As Boolean = True
    Dim bolHide_if_no_image As Boolean = False
    Dim bolRun_image1 As Boolean = True
    Dim bolRun_image2 As Boolean = False
    Dim dblTextScaleFactor As Double = 1
    Dim bolAllow_reload_images As Boolean = True
    Dim dictImages As Dictionary(Of Integer, Image)
    Dim dsLoaded_images As DataSet
    ''' <summary>
    ''' Time of the last mouse press, in milliseconds since 1970, compared in peImage_Click to tell
    ''' a quick click from a press-and-drag.
    ''' </summary>
    Dim lngTimestamp As Long
    ''' <summary>
    ''' Record number of the picture now loaded, with -1 meaning none, so the file is read only when
    ''' the record changes.
    ''' </summary>
    Dim lastRecordNo As Integer = -1

    Private bolUseDashboardDataSource As Boolean = False

    Private dictImageRecordNoToFileName As Dictionary(Of Integer, String)
    Public Event button_remove_object_pressed()
    Public Event header_setting_changed(show_header As Boolean, header_text As String, header_font As Font, header_color As Color, borderless As Boolean, splitter_position As Integer)
    Public Event object_mouse_down(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_move(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_up(sender As Object, e As MouseEventArgs)
    Public Event save_settings()
    Public Event update_position_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer)

    Public Event ObjectClicked(message As String) Implements IDashboardObject.ObjectClicked

    ''' <summary>
    ''' Setting this shows or hides the whole parent form, combined with layer visibility, so hiding
    ''' the tile hides its host window.
    ''' </summary>
    Private Property showObject() As Boolean
        Set(ByVal value As Boolean)
            bolShowObject = value
            Me.ParentForm.Visible = ObjectVisibleInCurrentLayer And showObject
        End Set
        Get
            Return bolShowObject
        End Get
    End Property

    Private bolShowObject As Boolean = True
    Private bolObjectVisibleInCurrentLayer As Boolean = True
    ''' <summary>
    ''' Visible only when both this flag and showObject are true; either setter recomputes the
    ''' parent form's visibility.
    ''' </summary>
    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            Me.ParentForm.Visible = ObjectVisibleInCurrentLayer And showObject
        End Set
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
    End Property


    ''' <summary>
    ''' Host-supplied map from record_no to an image file path; UpdateObject reads it without a null
    ''' check, so it must be set before the first update.
    ''' </summary>
    Public WriteOnly Property ImageRecordNoToFileName As Dictionary(Of Integer, String)
        Set(value As Dictionary(Of Integer, String))
            dictImageRecordNoToFileName = value
        End Set
    End Property

    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Set(value As Boolean)
            bolUseDashboardDataSource = value
        End Set
        Get
            Return bolUseDashboardDataSource
        End Get
    End Property

    Public bolUseDashboardStatusViewClient As Boolean = False
    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
        Get
            Return bolUseDashboardStatusViewClient
        End Get
    End Property

    ''' <summary>
    ''' Stores the identity and layout for later calls and starts the background image loader unless
    ''' it is already running.
    ''' </summary>
    Public Sub initialize(machine_id As String, layout1 As String, edit_mode As Boolean)
        strMachine_id = machine_id
        strXmlLayout1 = layout1
        bolEdit_mode = edit_mode
        Me.BackColor = Color.Transparent

        If Not bgwLoad_images.IsBusy Then
            bgwLoad_images.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Parses the layout string into the display flags and applies them; missing, empty or short
    ''' strings fall back to defaults.
    ''' </summary>
    Public Sub apply_layout()
        Try
            Dim error_on_layout As Boolean = False
            If strXmlLayout1 IsNot Nothing AndAlso strXmlLayout1 <> "" Then
                Dim arrSettings() As String = Split(strXmlLayout1, setting_separator)
                ' Four fields is the shorter form without run image choices; those then default to
                ' image 1, as in the branch below.
                If arrSettings.Length >= 4 Then
                    bolStop_image1 = CBool(arrSettings(0))
                    bolStop_image2 = CBool(arrSettings(1))
                    bolShow_run_image = CBool(arrSettings(2))
                    bolHide_if_no_image = CBool(arrSettings(3))
                    If arrSettings.Length > 4 Then
                        bolRun_image1 = CBool(arrSettings(4))
                        bolRun_image2 = CBool(arrSettings(5))
                    Else
                        bolRun_image1 = True
                        bolRun_image2 = False
                    End If
                Else
                    error_on_layout = True
                End If
            Else
                error_on_layout = True
            End If
            ' Defaults: stop image 1, run image 1, run image shown, tile kept visible when no
            ' picture applies.
            If error_on_layout Then
                bolStop_image1 = True
                bolStop_image2 = False
                bolShow_run_image = True
                bolHide_if_no_image = False

                bolRun_image1 = True
                bolRun_image2 = False

            End If
            ' Called directly so the image numbers used by load_data follow the parsed flags, not
            ' only the settings form.
            settings_updated(bolStop_image1, bolStop_image2, bolShow_run_image, bolHide_if_no_image, bolRun_image1, bolRun_image2)

            ' Starts the timer that keeps the parent form on top; it is turned on only once a
            ' layout has been applied.
            If Not tmrBring_to_front.Enabled Then tmrBring_to_front.Enabled = True

        Catch ex As Exception
            logg("Exception in ucDashboard_image_viewer - apply_layout, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub apply_forced_layout()

    End Sub

    Public Function save_user_specific_settings() As String
        Return ""
    End Function

    ''' <summary>
    ''' Writes all six flags in the order apply_layout reads them; Boolean.ToString gives "True" or
    ''' "False", which CBool reads back.
    ''' </summary>
    Public Function get_xmlLayout1()
        strXmlLayout1 = ""
        strXmlLayout1 = bolStop_image1.ToString & setting_separator & bolStop_image2.ToString & setting_separator & bolShow_run_image.ToString & setting_separator & bolHide_if_no_image.ToString & setting_separator & bolRun_image1.ToString & setting_separator & bolRun_image2.ToString
        Return strXmlLayout1
    End Function

    Public Function get_xmlLayout2()
        Return ""
    End Function

    Function load_settings(settings() As String) As Integer
        Dim intSetting_to_load_from As Integer = 7
        Dim intLength As Integer = settings.Length
        Return intSetting_to_load_from
    End Function

    ''' <summary>
    ''' Used when this control fetches its own status.
    ''' </summary>
    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    ''' <summary>
    ''' Used when the dashboard supplies status data; the set is stored as given.
    ''' </summary>
    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub


    ''' <summary>
    ''' Only fills ds; the picture changes only when UpdateObject runs afterwards.
    ''' </summary>
    Public Sub load_data(Optional ByVal obj As Object = Nothing)
        Try
            ' Only a call with no argument queries the service; a passed data set becomes ds.
            If obj Is Nothing Then
                If intStop_image >= 1 And intStop_image <= 2 And intRun_image >= 1 And intRun_image <= 2 Then
                    ds = objws.fensavo_get_stop_image_link_16_1_118(StrCompany_id, StrCompany_key, strMachine_id, intStop_image, intRun_image)
                End If
            Else
                ' A non-DataSet argument leaves ds as Nothing, which UpdateObject treats as no
                ' data.
                ds = TryCast(obj, DataSet)
            End If
        Catch ex As Exception
            logg("Exceprtion in ucDashboard_machine_status_image - load_data, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first row of the first table counts; status "S" always shows its picture, "R" only
    ''' when bolShow_run_image is set.
    ''' </summary>
    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject
        Try
            If ds_is_valid(ds) Then
                Dim dr As DataRow = ds.Tables(0).Rows(0)
                Dim status As String = dr("status")
                Dim record_no As Integer = dr("record_no")
                If dictImageRecordNoToFileName.ContainsKey(record_no) Then
                    If (status = "R" And bolShow_run_image) Or status = "S" Then
                        showObject = True

                        ' Same record as last time keeps the current picture. If reading or
                        ' decoding the file throws, lastRecordNo stays unchanged, so the next
                        ' update tries the same file again.
                        If record_no <> lastRecordNo Then
                            Dim imgOld As Image = imgImage
                            ' Reading the bytes into a memory stream first keeps the Image from
                            ' holding the file open.
                            imgImage = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(dictImageRecordNoToFileName.Item(record_no))))
                            lastRecordNo = record_no
                            If imgImage IsNot Nothing Then

                                peImage.Image = imgImage
                            End If
                            ' The old picture is disposed only after peImage has the new one, so
                            ' the control never shows a disposed image.
                            If imgOld IsNot Nothing Then imgOld.Dispose()
                        End If
                    Else
                        ' Resetting to -1 makes the next valid status reload the file even for the
                        ' same record, needed because the picture may have been cleared below.
                        lastRecordNo = -1
                        If bolHide_if_no_image Then
                            If Not bolEdit_mode Then
                                ' Always sets False here; in edit mode the tile stays visible so
                                ' it can still be selected and configured.
                                showObject = Not bolHide_if_no_image
                            End If
                        Else
                            peImage.Image = Nothing
                        End If
                    End If
                    ' A known record re-arms the reload of the image list for the next time an
                    ' unknown record appears.
                    bolAllow_reload_images = True
                Else
                    lastRecordNo = -1
                    If bolHide_if_no_image Then
                        If Not bolEdit_mode Then
                            showObject = Not bolHide_if_no_image
                        End If
                    Else
                        peImage.Image = Nothing
                    End If

                    ' An unknown record starts the background loader once; the flag stays False
                    ' until a known record is seen, so repeated misses do not restart it every
                    ' update.
                    If Not bgwLoad_images.IsBusy And bolAllow_reload_images Then
                        bolAllow_reload_images = False
                        bgwLoad_images.RunWorkerAsync()
                    End If
                End If
            Else
                ' No valid data is handled like no matching picture: hide outside edit mode, or
                ' clear the picture.
                lastRecordNo = -1
                If bolHide_if_no_image Then
                    If Not bolEdit_mode Then
                        showObject = Not bolHide_if_no_image
                    End If
                Else
                    peImage.Image = Nothing
                End If
            End If
        Catch ex As Exception
            logg("Failed to load image in ucDashboard_machine_status_image - update_control, message: " & ex.Message)
        End Try
    End Sub


    Private Sub peImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles peImage.Click
        Try
            ' Elapsed time since the last mouse press; e.g. press at 1000 ms and click handled at
            ' 1300 ms gives 300, under the 500 ms limit, so it counts as a click, while a longer
            ' press used for dragging does not.
            Dim sdif As Long = CLng((DateTime.Now.Subtract(New DateTime(1970, 1, 1))).TotalMilliseconds) - lngTimestamp
            If sdif < 500 Then
                Dim strName As String = ""
                Dim strType As String = ""
                Dim bolCreator As Boolean = False

                Dim frmViewer = TryCast(Me.ParentForm, frmDashboard_object_viewer)

                ' Header and layout values are re-read from the parent viewer on each click so the
                ' settings form starts from the current state.
                If frmViewer IsNot Nothing Then

                    bolShow_header = frmViewer.header_text_active
                    strHeader_text = frmViewer.header_text
                    bolBorderless = frmViewer.borderless
                    intSplitter_position = frmViewer.splitter_position

                    strName = frmViewer.strDashboard_name & " - " & frmViewer.strName
                    strType = frmViewer.strType
                    strHeader_text = frmViewer.header_text
                    fntHeader_font = New Font(frmViewer.header_text_font, frmViewer.header_text_size)
                    colHeader_color = Color.FromName(frmViewer.header_text_color)
                    bolCreator = frmViewer.bolCreator

                    If bolEdit_mode Then

                        ' Only one settings form at a time; a further click focuses the open one.
                        ' settings_window_closed clears the flag.
                        If Not bolSettings_window_active Then
                            frmSettings = New frmDashboard_object_settings2
                            frmSettings.load_standard_controls(Me.ParentForm.Location.X, Me.ParentForm.Location.Y, Me.ParentForm.Width, Me.ParentForm.Height, intSplitter_position)
                            frmSettings.initiialize(strName, bolShow_header)

                            If bolEdit_mode Then
                                frmSettings.edit_mode_enabled()

                                ' Header and image options are loaded into the form only for the
                                ' creator; others get only the standard controls.
                                If bolCreator Then
                                    frmSettings.load_form(strType)
                                    frmSettings.load_header_text_data(bolShow_header, bolBorderless, strHeader_text, fntHeader_font, colHeader_color.Name, 0, 0)
                                    frmSettings.load_other3_data(10, "", bolStop_image1, bolStop_image2, bolShow_run_image, bolHide_if_no_image, bolRun_image1, bolRun_image2, True)
                                End If
                            End If
                            frmSettings.initialization_completed()
                            frmSettings.Show(Me.ParentForm)
                            bolSettings_window_active = True
                        Else
                            frmSettings.Focus()
                        End If
                    End If 'edit mode
                End If

            End If

            ' Raised on every click, whether or not the settings form opened.
            RaiseEvent ObjectClicked("")
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - open_settings_window, Exception: " & ex.Message)
        End Try
    End Sub

    Private Sub lblValue_MouseDown(sender As Object, e As MouseEventArgs) Handles peImage.MouseDown, Me.MouseDown
        ' Records the press time before forwarding, so peImage_Click can measure how long ago the
        ' press was.
        lngTimestamp = CLng((DateTime.Now.Subtract(New DateTime(1970, 1, 1))).TotalMilliseconds)
        RaiseEvent object_mouse_down(sender, e)
    End Sub

    Private Sub lblValue_MouseMove(sender As Object, e As MouseEventArgs) Handles peImage.MouseMove, Me.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub

    Private Sub lblValue_MouseUp(sender As Object, e As MouseEventArgs) Handles peImage.MouseUp, Me.MouseUp
        RaiseEvent object_mouse_up(sender, e)
    End Sub

    ''' <summary>
    ''' Handles edits from the settings form and layout loads from apply_layout. An image number is
    ''' 1 when its first flag is set and otherwise 2, whatever the second flag says; e.g.
    ''' stop_image1 False gives intStop_image 2.
    ''' </summary>
    Private Sub settings_updated(stop_image1 As Boolean, stop_image2 As Boolean, show_rum_image As Boolean, hide_if_no_image As Boolean, run_image1 As Boolean, run_image2 As Boolean) Handles frmSettings.update_machine_status_image
        bolStop_image1 = stop_image1
        bolStop_image2 = stop_image2
        bolShow_run_image = show_rum_image
        bolHide_if_no_image = hide_if_no_image
        bolRun_image1 = run_image1
        bolRun_image2 = run_image2

        If stop_image1 Then
            intStop_image = 1
        Else
            intStop_image = 2
        End If

        If run_image1 Then
            intRun_image = 1
        Else
            intRun_image = 2
        End If
    End Sub

    ''' <summary>
    ''' Mirrors moves of the parent window into the open settings form's fields; errors are ignored
    ''' and nothing happens while the form is closed.
    ''' </summary>
    Public Sub update_parent_position_and_size(xpos As Integer, ypos As Integer, width As Integer, height As Integer, splitter_position As Integer)
        If bolSettings_window_active Then
            Try
                frmSettings.sePosx.Value = xpos
                frmSettings.sePosy.Value = ypos
                frmSettings.seWidth.Value = width
                frmSettings.seHeight.Value = height
                frmSettings.seSplitter_position.Value = splitter_position
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Passes size and position edits from the settings form on to the host.
    ''' </summary>
    Private Sub update_location_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer) Handles frmSettings.update_position_and_size
        RaiseEvent update_position_and_size(posx, posy, width, height)
    End Sub


    ''' <summary>
    ''' Each header handler changes one value but raises every current header value, so the listener
    ''' always gets a full set.
    ''' </summary>
    Public Sub show_header_changed(show_header As Boolean) Handles frmSettings.show_header_changed
        Try
            bolShow_header = show_header
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - show_header_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub borderless_changed(borderless As Boolean) Handles frmSettings.borderless_changed
        Try
            bolBorderless = borderless
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - borderless_changed, Exception: " & ex.Message)
        End Try
    End Sub
    Public Sub header_text_changed(text As String) Handles frmSettings.header_text_changed
        Try
            strHeader_text = text
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_font_changed(font As Font) Handles frmSettings.header_font_changed
        Try
            fntHeader_font = font
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_text_color_changed(col As System.Drawing.Color) Handles frmSettings.header_text_color_changed
        Try
            colHeader_color = col
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub
    Public Sub splitter_position_changed(sp As Integer) Handles frmSettings.splitter_value_changed
        Try
            intSplitter_position = sp
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the next quick click create a new settings form.
    ''' </summary>
    Private Sub settings_window_closed() Handles frmSettings.FormClosed
        bolSettings_window_active = False
    End Sub

    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub

    ''' <summary>
    ''' Saving is left to the host listening for save_settings.
    ''' </summary>
    Private Sub save_layout() Handles frmSettings.save_layout
        RaiseEvent save_settings()
    End Sub

    Private Sub remove_object() Handles frmSettings.remove_object
        RaiseEvent button_remove_object_pressed()
    End Sub


    ''' <summary>
    ''' Keeps the parent form in front while it is visible in its layer.
    ''' </summary>
    Private Sub tmrBring_to_front_Tick(sender As Object, e As EventArgs) Handles tmrBring_to_front.Tick
        If bolObjectVisibleInCurrentLayer And showObject Then
            Me.ParentForm.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Only the header, border and splitter arguments are used; calling the handlers in turn raises
    ''' header_setting_changed six times, and a failure stops the remaining updates.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        Try
            borderless_changed(borderless)
            show_header_changed(header_text_active)
            header_text_changed(header_text)
            header_font_changed(New Font(header_text_font, header_text_size))
            header_text_color_changed(Color.FromName(header_text_color))
            splitter_position_changed(splitter_position)
        Catch ex As Exception
            logg("ucDashboard_machine_status_image - updateObject, message: " & ex.Message)
        End Try
    End Sub

    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu

    End Sub
End Class
