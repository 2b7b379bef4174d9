' Shows one of up to five image files on a dashboard tile, chosen by matching a single data value
' against five configured text values; Option Strict Off allows the implicit string, integer and
' Double conversions used below. Data arrives either from LoadData, which runs the stored SQL
' after filling in day tags, or from the host through UpdateData; UpdateObject then reads the
' first row and swaps the picture or hides the tile. The five value/record-number pairs round-trip
' through apply_layout and get_xmlLayout1 as one separator-joined string. In edit mode a quick
' click opens a settings form whose events update this control's fields, which are then re-raised
' to the host. Visibility of the parent form is always the AND of the layer flag and the
' showObject flag.
Option Strict Off

Public Class ucDashboard_image_from_sql
    Implements IDashboardObject

    ''' <summary>
    ''' Serialized image mapping as ten fields joined by setting_separator: record number 1, value
    ''' 1, record number 2, value 2 and so on up to pair 5.
    ''' </summary>
    Private strXmlLayout1 As String
    Private strXmlLayout2 As String


    Private intImage As Integer = 1

    Private imgImage As Image
    Private byteImage() As Byte

    Private dsDatasource As DataSet

    ''' <summary>
    ''' WithEvents lets the Handles frmSettings.* handlers below follow whichever form instance is
    ''' assigned here, so each newly created settings form is wired automatically.
    ''' </summary>
    Friend WithEvents frmSettings As frmDashboard_object_settings2
    ''' <summary>
    ''' Guards against opening a second settings form; set after Show in peImage_Click and cleared
    ''' in settings_window_closed.
    ''' </summary>
    Private bolSettings_window_active As Boolean = False

    Private strSql_query As String
    Private strDatasource As String

    Private bolShow_header As Boolean = False
    Private bolBorderless As Boolean = True
    Private intSplitter_position As Integer
    '--------------------------------------------------------


    Private strHeader_text As String = ""
    Private fntHeader_font As Font
    Private colHeader_color As Color

    'Events
    Public Event object_mouse_down(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_move(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_up(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event update_position_and_size(ByVal posx As Integer, ByVal posy As Integer, ByVal width As Integer, ByVal height As Integer)
    Public Event header_setting_changed(ByVal show_header As Boolean, ByVal header_text As String, ByVal header_font As Font, ByVal header_color As Color, ByVal borderless As Boolean, ByVal splitter_position As Integer)
    Public Event save_settings()
    Public Event button_remove_object_pressed()
    '-----------------------------------------------------

    Private bolEdit_mode As Boolean = False

    ''' <summary>
    ''' Delimiter shared by apply_layout and get_xmlLayout1; changing it breaks parsing of layouts
    ''' already saved with the old one.
    ''' </summary>
    Private setting_separator As String = "-:-"

    ''' <summary>
    ''' Nothing in this class assigns this flag, so UpdateObject always takes its hide-or-clear
    ''' branches when no slot matches.
    ''' </summary>
    Private bolHide_if_no_image As Boolean = True

    ''' <summary>
    ''' For each slot N, intImageN is the key into dictImageRecordNoToFileName and strImageN is the
    ''' data value that selects it; a record number of -1 turns the slot off.
    ''' </summary>
    Private intImage1 As Integer
    Private strImage1 As String
    Private intImage2 As Integer
    Private strImage2 As String
    Private intImage3 As Integer
    Private strImage3 As String
    Private intImage4 As Integer
    Private strImage4 As String
    Private intImage5 As Integer
    Private strImage5 As String

    ' Implement an interface for the dashboard object control.
    Public Event ObjectClicked(ByVal strClicked_object_value As String) Implements IDashboardObject.ObjectClicked
    Private dictImages As Dictionary(Of Integer, Image)
    Private dsLoaded_images As DataSet
    Private bolAllow_reload_images As Boolean = True
    Private lngTimestamp As Long
    Public bolUseDashboardDataSource As Boolean = False

    ''' <summary>
    ''' Record number to image file path, supplied by the host; a slot whose record number is
    ''' missing here throws on lookup, and the empty catch in UpdateObject leaves the current
    ''' picture in place.
    ''' </summary>
    Private dictImageRecordNoToFileName As Dictionary(Of Integer, String)

    Private strExternalSourceFieldName As String
    ''' <summary>
    ''' Record number of the picture currently loaded, or -1 for none; it lets repeated updates with
    ''' the same value skip reloading the file, and it is set before the load, so a failed load is
    ''' not retried until another slot or a no-match result changes it.
    ''' </summary>
    Private lastRecordNo As Integer = -1

    ''' <summary>
    ''' Setting this recomputes parent form visibility together with ObjectVisibleInCurrentLayer, so
    ''' hiding for "no image" and hiding by layer never override each other.
    ''' </summary>
    Private Property showObject As Boolean
        Set(value As Boolean)
            Me.bolShowObject = value
            ' Both flags must be True; for example layer True and showObject False keeps the
            ' parent form hidden.
            Me.ParentForm.Visible = Me.ObjectVisibleInCurrentLayer And Me.showObject
        End Set
        Get
            Return bolShowObject
        End Get
    End Property

    Private bolShowObject As Boolean = True
    Private bolObjectVisibleInCurrentLayer As Boolean = True

    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Set(value As Boolean)
            Me.bolObjectVisibleInCurrentLayer = value
            ' Same combined rule as showObject, applied when the layer changes.
            Me.ParentForm.Visible = Me.ObjectVisibleInCurrentLayer And Me.showObject
        End Set
        Get
            Return Me.bolObjectVisibleInCurrentLayer
        End Get
    End Property

    ''' <summary>
    ''' Write-only; the host must assign this before UpdateObject finds a matching slot.
    ''' </summary>
    Public WriteOnly Property ImageRecordNoToFileName As Dictionary(Of Integer, String)
        Set(value As Dictionary(Of Integer, String))
            dictImageRecordNoToFileName = value
        End Set
    End Property
    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return Me.bolUseDashboardDataSource
        End Get
        Set(value As Boolean)
            Me.bolUseDashboardDataSource = value
        End Set
    End Property

    Public bolUseDashboardStatusViewClient As Boolean = False

    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return Me.bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            Me.bolUseDashboardStatusViewClient = value
        End Set
    End Property

    ''' <summary>
    ''' Stores layout strings, edit mode, SQL text and datasource name, then starts the background
    ''' worker only if it is idle, because starting a busy BackgroundWorker throws.
    ''' </summary>
    Public Sub initialize(ByVal layout1 As String, ByVal layout2 As String, ByVal edit_mode As Boolean, ByVal sql As String, ByVal datasource As String, ByVal strExternalSourceFieldName As String)
        strXmlLayout1 = layout1
        strXmlLayout2 = layout2

        bolEdit_mode = edit_mode

        ' Transparent background lets the parent form show around an image that does not fill the
        ' control.
        Me.BackColor = Color.Transparent

        strSql_query = sql
        strDatasource = datasource


        If Not bgwLoad_images.IsBusy Then
            bgwLoad_images.RunWorkerAsync()
        End If

        ' Me is required because the parameter has the same name as the field.
        Me.strExternalSourceFieldName = strExternalSourceFieldName
    End Sub

    ''' <summary>
    ''' Parses strXmlLayout1 into the five slots and starts the bring-to-front timer; a Nothing or
    ''' empty string, or one with fewer than ten fields, leaves the current slot values unchanged.
    ''' </summary>
    Public Sub apply_layout()
        Try
            If strXmlLayout1 IsNot Nothing Then
                If strXmlLayout1 = "" Then
                Else
                    ' Example: "3-:-RUN-:-5-:-STOP-:--1-:--:--1-:--:--1-:-" gives slot 1 = record
                    ' 3 for "RUN", slot 2 = record 5 for "STOP" and turns off slots 3 to 5.
                    Dim values() As String = Split(strXmlLayout1, setting_separator)

                    If values.Length >= 10 Then
                        ' Text is converted to Integer implicitly; a non-numeric field throws, the
                        ' catch logs it, and slots assigned before that field keep their new
                        ' values.
                        intImage1 = values(0)
                        strImage1 = values(1)
                        intImage2 = values(2)
                        strImage2 = values(3)
                        intImage3 = values(4)
                        strImage3 = values(5)
                        intImage4 = values(6)
                        strImage4 = values(7)
                        intImage5 = values(8)
                        strImage5 = values(9)
                    End If
                End If
            End If

            ' The timer keeps raising the parent form whenever it is visible; see
            ' tmrBring_to_front_Tick.
            If Not tmrBring_to_front.Enabled Then
                tmrBring_to_front.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_image_viewer - apply_layout, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub apply_forced_layout()
    End Sub

    Public Function save_user_specific_settings() As String
        Return ""
    End Function

    ''' <summary>
    ''' Rebuilds strXmlLayout1 from the current slots in the same order apply_layout reads them; a
    ''' value left as Nothing is written as an empty field.
    ''' </summary>
    Public Function get_xmlLayout1() As Object
        strXmlLayout1 = ""
        strXmlLayout1 = intImage1 & setting_separator & strImage1 & setting_separator & intImage2 & setting_separator & strImage2 & setting_separator & intImage3 & setting_separator & strImage3 & setting_separator & intImage4 & setting_separator & strImage4 & setting_separator & intImage5 & setting_separator & strImage5

        Return strXmlLayout1
    End Function


    Public Function get_xmlLayout2() As Object
        Return ""
    End Function

    ''' <summary>
    ''' Returns 7 in both branches whatever the array length, and reads no entries from it.
    ''' </summary>
    Public Function load_settings(ByVal settings() As String) As Integer
        Dim intValues As Integer

        intValues = 7
        If settings.Length < intValues Then
            Return intValues
        End If

        Return intValues

    End Function


    ''' <summary>
    ''' Runs the stored SQL through the web service and replaces dsDatasource; on failure the
    ''' previous dataset stays and the error is logged, so UpdateObject keeps showing old data.
    ''' </summary>
    Public Sub LoadData() Implements IDashboardObject.LoadData
        Try

            Dim strFinishedSql As String = replace_query_day_tags(strSql_query)


            dsDatasource = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, strFinishedSql, strDatasource)
        Catch ex As Exception
            logg("Exceprtion in ucDashboard_machine_status_image - load_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the four day tags with quoted "yyyy-MM-dd HH:mm:ss" literals for today or
    ''' yesterday, either 00:00:00 or 23:59:59; for example "&lt;%yesterday_end%&gt;" becomes
    ''' yesterday's date followed by 23:59:59 in single quotes.
    ''' </summary>
    Private Function replace_query_day_tags(ByVal sql_query) As String
        Dim replaced_sql_query As String
        Try
            replaced_sql_query = CType(sql_query, String).Replace("<%today_start%>", "'" & Now.ToString("yyyy-MM-dd") & " 00:00:00'").
                Replace("<%today_end%>", "'" & Now.ToString("yyyy-MM-dd") & " 23:59:59'").
                Replace("<%yesterday_start%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00'").
                Replace("<%yesterday_end%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 23:59:59'")
        Catch ex As Exception
            ' Reached when sql_query is Nothing, so Nothing is returned unchanged.
            replaced_sql_query = CType(sql_query, String)
        End Try
        Return replaced_sql_query
    End Function

    ''' <summary>
    ''' Only stores the dataset; the picture changes on the next UpdateObject call.
    ''' </summary>
    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        dsDatasource = data

    End Sub

    ''' <summary>
    ''' Takes the first row of the first table, reads the value, and checks slots 1 to 5 in order;
    ''' the first slot with an equal value and a record number other than -1 wins. Example: value
    ''' "STOP" with slot 1 = "RUN" and slot 2 = "STOP"/5 selects slot 2 and loads the file mapped to
    ''' record 5.
    ''' </summary>
    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject
        Try
            ' A row is read only when ds_is_valid accepts the dataset; otherwise the outer Else
            ' below handles it like missing data.
            If ds_is_valid(dsDatasource) Then
                Dim dr As DataRow = dsDatasource.Tables(0).Rows(0)
                Dim strData_value As String

                If bolUseDashboardDataSource = True Then

                    ' With the dashboard data source the value comes from the named column; a
                    ' DBNull there fails the cast and lands in the outer catch, which resets
                    ' lastRecordNo.
                    strData_value = CType(dr(strExternalSourceFieldName), String)

                Else
                    strData_value = dr(0)
                End If

                ' VB string equality treats Nothing and "" as equal, so an unset slot value
                ' matches an empty data value.
                If strData_value = strImage1 And intImage1 <> -1 Then
                    '   <-- image 1 -->

                    Me.showObject = True

                    Try
                        If lastRecordNo <> intImage1 Then
                            lastRecordNo = intImage1

                            ' The new image is assigned before the old one is disposed so the
                            ' picture box never paints a disposed image; Image.FromFile keeps the
                            ' file open until that image is disposed.
                            Dim strImageFile As String = dictImageRecordNoToFileName(intImage1)
                            Dim imgPrevious As Image = Me.peImage.Image
                            Me.peImage.Image = Image.FromFile(strImageFile)
                            If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
                        End If
                    Catch ex As Exception

                    End Try

                    ' Returning here skips the no-match handling below, which would otherwise hide
                    ' or clear the image just loaded.
                    Exit Sub
                End If

                If strData_value = strImage2 And intImage2 <> -1 Then
                    '   <-- image 2 -->
                    Me.showObject = True


                    Try
                        If lastRecordNo <> intImage2 Then
                            lastRecordNo = intImage2

                            Dim strImageFile As String = dictImageRecordNoToFileName(intImage2)
                            Dim imgPrevious As Image = Me.peImage.Image
                            Me.peImage.Image = Image.FromFile(strImageFile)
                            If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
                        End If
                    Catch ex As Exception

                    End Try
                    Exit Sub
                End If

                If strData_value = strImage3 And intImage3 <> -1 Then
                    '   <-- image 3 -->
                    Me.showObject = True

                    Try
                        If lastRecordNo <> intImage3 Then
                            lastRecordNo = intImage3

                            Dim strImageFile As String = dictImageRecordNoToFileName(intImage3)
                            Dim imgPrevious As Image = Me.peImage.Image
                            Me.peImage.Image = Image.FromFile(strImageFile)
                            If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
                        End If
                    Catch ex As Exception

                    End Try

                    Exit Sub
                End If

                If strData_value = strImage4 And intImage4 <> -1 Then
                    '   <-- image 4 -->
                    Me.showObject = True

                    Try
                        If lastRecordNo <> intImage4 Then
                            lastRecordNo = intImage4

                            Dim strImageFile As String = dictImageRecordNoToFileName(intImage4)
                            Dim imgPrevious As Image = Me.peImage.Image
                            Me.peImage.Image = Image.FromFile(strImageFile)
                            If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
                        End If
                    Catch ex As Exception

                    End Try

                    Exit Sub
                End If

                If strData_value = strImage5 And intImage5 <> -1 Then
                    '   <-- image 5 -->
                    Me.showObject = True


                    Try
                        If lastRecordNo <> intImage5 Then
                            lastRecordNo = intImage5

                            Dim strImageFile As String = dictImageRecordNoToFileName(intImage5)
                            Dim imgPrevious As Image = Me.peImage.Image
                            Me.peImage.Image = Image.FromFile(strImageFile)
                            If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
                        End If
                    Catch ex As Exception

                    End Try
                    Exit Sub
                End If

                'Not added, notice no update
                lastRecordNo = -1
                ' --- Not added, set empty or hide ------------
                If bolHide_if_no_image Then
                    ' Outside edit mode the tile is hidden; in edit mode it stays visible with an
                    ' empty picture so it can still be clicked and configured.
                    If Not Me.bolEdit_mode Then
                        Me.showObject = Not Me.bolHide_if_no_image
                    Else
                        Dim imgPrevious As Image = Me.peImage.Image
                        Me.peImage.Image = Nothing
                        If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
                    End If
                End If
            Else
                ' Invalid or empty data: outside edit mode the tile hides, while in edit mode the
                ' last picture is kept.
                lastRecordNo = -1
                ' --- Not added, set empty or hide ------------
                If bolHide_if_no_image Then
                    If Not Me.bolEdit_mode Then
                        Me.showObject = Not Me.bolHide_if_no_image
                    End If
                Else
                    Dim imgPrevious As Image = Me.peImage.Image
                    Me.peImage.Image = Nothing
                    If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
                End If
            End If


        Catch ex As Exception
            ' Forces a reload on the next successful match after any failure.
            lastRecordNo = -1
            logg("Failed to load image in ucDashboard_machine_status_image - update_control, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' A click counts only if it comes within 500 ms of the last mouse down, so a longer press used
    ''' to drag the tile does not open settings; for example down then click after 300 ms opens it,
    ''' after 800 ms it does not.
    ''' </summary>
    Private Sub peImage_Click(sender As Object, e As EventArgs) Handles peImage.Click
        Try
            If CLng((DateTime.Now.Subtract(New DateTime(1970, 1, 1))).TotalMilliseconds) - lngTimestamp < 500 Then
                Dim strDashboard_name As String = ""
                Dim strParent_object_Type As String = ""
                Dim bolCreator As Boolean = False

                ' Settings open only when the parent is a frmDashboard_object_viewer in edit mode;
                ' the header state shown in the form is copied from that parent each time.
                Dim f_parent As frmDashboard_object_viewer = TryCast(Me.ParentForm, frmDashboard_object_viewer)
                If f_parent IsNot Nothing Then
                    bolShow_header = f_parent.header_text_active
                    strHeader_text = f_parent.header_text
                    bolBorderless = f_parent.borderless
                    intSplitter_position = f_parent.splitter_position

                    strDashboard_name = f_parent.strDashboard_name & " - " & f_parent.strName
                    strParent_object_Type = f_parent.strType

                    strHeader_text = f_parent.header_text
                    fntHeader_font = New Font(f_parent.header_text_font, CSng(f_parent.header_text_size))
                    colHeader_color = Color.FromName(f_parent.header_text_color)

                    bolCreator = f_parent.bolCreator

                    If bolEdit_mode Then
                        ' An already open settings form is focused instead of creating a second
                        ' one.
                        If bolSettings_window_active = False Then
                            frmSettings = New dratenex.frmDashboard_object_settings2
                            frmSettings.load_standard_controls(Me.ParentForm.Location.X, Me.ParentForm.Location.Y, Me.ParentForm.Width, Me.ParentForm.Height, intSplitter_position)
                            frmSettings.initiialize(strDashboard_name, bolShow_header)

                            If bolEdit_mode Then
                                frmSettings.edit_mode_enabled()

                                If bolCreator Then
                                    frmSettings.load_form(strParent_object_Type)

                                    frmSettings.load_header_text_data(bolShow_header, bolBorderless, strHeader_text, fntHeader_font, colHeader_color.Name, 0, 0)
                                    ' Loads the current five slots into the form; edits return
                                    ' through ifsValues_changed to
                                    ' image_from_sql_settings_updated.
                                    frmSettings.load_sql_image_data(strImage1, intImage1, strImage2, intImage2, strImage3, intImage3, strImage4, intImage4, strImage5, intImage5)
                                End If
                            End If


                            frmSettings.initialization_completed()

                            ' Showing it owned by the parent form keeps it above the tile.
                            frmSettings.Show(Me.ParentForm)
                            bolSettings_window_active = True
                        Else
                            frmSettings.Focus()
                        End If
                    End If
                End If
            End If

            ' Raised on every click, quick or not, and carries the field name rather than the
            ' current data value.
            RaiseEvent ObjectClicked(strExternalSourceFieldName)

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - open_settings_window, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub lblValue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, peImage.MouseDown
        ' Milliseconds since 1970 by local time, the same clock peImage_Click compares against;
        ' the Double is converted to Long implicitly.
        lngTimestamp = (DateTime.Now.Subtract(New DateTime(1970, 1, 1))).TotalMilliseconds
        RaiseEvent object_mouse_down(sender, e)
    End Sub

    Private Sub lblValue_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, peImage.MouseMove
        RaiseEvent object_mouse_move(sender, e)
    End Sub

    Private Sub lblValue_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, peImage.MouseUp

        RaiseEvent object_mouse_up(sender, e)
    End Sub

    ''' <summary>
    ''' Mirrors the host's move or resize into the open settings form's editors; errors are ignored
    ''' because the form may be closing.
    ''' </summary>
    Public Sub update_parent_position_and_size(ByVal xpos As Integer, ByVal ypos As Integer, ByVal width As Integer, ByVal height As Integer, ByVal splitter_position As Integer)
        If bolSettings_window_active = True Then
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
    ''' Relays position and size typed in the settings form to the host.
    ''' </summary>
    Private Sub update_location_and_size(ByVal posx As Integer, ByVal posy As Integer, ByVal width As Integer, ByVal height As Integer) Handles frmSettings.update_position_and_size
        RaiseEvent update_position_and_size(posx, posy, width, height)
    End Sub


    ''' <summary>
    ''' Each header handler updates one field and raises header_setting_changed with the full set,
    ''' so the host always receives complete header state.
    ''' </summary>
    Public Sub show_header_changed(ByVal show_header As Boolean) Handles frmSettings.show_header_changed
        Try
            bolShow_header = show_header
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - show_header_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Sub borderless_changed(ByVal borderless As Boolean) Handles frmSettings.borderless_changed
        Try
            bolBorderless = borderless
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - borderless_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Sub header_text_changed(ByVal text As String) Handles frmSettings.header_text_changed
        Try
            strHeader_text = text
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Sub header_font_changed(ByVal font As Font) Handles frmSettings.header_font_changed
        Try
            fntHeader_font = font
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Sub header_text_color_changed(ByVal col As Color) Handles frmSettings.header_text_color_changed
        Try
            colHeader_color = col
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub splitter_position_changed(ByVal sp As Integer) Handles frmSettings.splitter_value_changed
        Try
            intSplitter_position = sp
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)

        Catch ex As Exception
            logg("Exception in ucDashboard_sql_text - header_text_changed, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the flag makes the next quick click build a new settings form.
    ''' </summary>
    Private Sub settings_window_closed() Handles frmSettings.FormClosed
        bolSettings_window_active = False
    End Sub

    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub

    ''' <summary>
    ''' Saving is left to the host; this control only signals it.
    ''' </summary>
    Private Sub save_layout() Handles frmSettings.save_layout
        RaiseEvent save_settings()
    End Sub

    Private Sub remove_object() Handles frmSettings.remove_object
        RaiseEvent button_remove_object_pressed()
    End Sub

    ''' <summary>
    ''' Re-raises the parent form on each tick while it is visible in the current layer and not
    ''' hidden for lack of an image.
    ''' </summary>
    Private Sub tmrBring_to_front_Tick(sender As Object, e As EventArgs) Handles tmrBring_to_front.Tick

        If Me.ObjectVisibleInCurrentLayer And Me.showObject Then Me.ParentForm.BringToFront()

    End Sub


    ''' <summary>
    ''' All five pairs are replaced together; the picture follows on the next UpdateObject, and if
    ''' the matching slot keeps the same record number no file is reloaded.
    ''' </summary>
    Private Sub image_from_sql_settings_updated(ByVal image1_value As String, ByVal image1_image As Integer, ByVal image2_value As String, ByVal image2_image As Integer, ByVal image3_value As String, ByVal image3_image As Integer, ByVal image4_value As String, ByVal image4_image As Integer, ByVal image5_value As String, ByVal image5_image As Integer) Handles frmSettings.ifsValues_changed
        strImage1 = image1_value
        intImage1 = image1_image

        strImage2 = image2_value
        intImage2 = image2_image

        strImage3 = image3_value
        intImage3 = image3_image

        strImage4 = image4_value
        intImage4 = image4_image

        strImage5 = image5_value
        intImage5 = image5_image

    End Sub

    '-------------------------------------------------------------------------------------------------------------------------------
    Public Sub updateChildFromMenu(ByVal name As String, ByVal description As String, ByVal type As String, ByVal location As Point, ByVal size As Point, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal header_text_active As Boolean, ByVal header_text As String, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text_color As String, ByVal background_color As String, ByVal borderless As Boolean, ByVal splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu

        ' Routes the header values through the same handlers the settings form uses, so the host
        ' receives one header_setting_changed per call.
        Try
            show_header_changed(header_text_active)
            header_text_changed(header_text)
            ' If the font cannot be created the exception skips the colour and splitter updates
            ' that follow.
            header_font_changed(New Font(header_text_font, CSng(header_text_size)))
            header_text_color_changed(Color.FromName(header_text_color))
            splitter_position_changed(splitter_position)
        Catch ex As Exception
            logg("frmDashboard_image_from_sql - updateChildFromMenu, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub updateChildLayersFromMenu(ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu


    End Sub
End Class
