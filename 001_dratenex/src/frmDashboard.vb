' Shows a dashboard as an MDI parent form whose child windows, live-data windows and object
' viewers, are loaded through web-service calls on objws, placed from a saved layout string, and
' rescaled whenever the parent is resized. Loading runs in a fixed order: the constructor sets
' defaults for five layers, Load calls load_dashboard for the layer and layout settings,
' tmrPre_load then creates the children and applies their saved bounds, timLayer_counter rotates
' through the active layers, and tmrDelay_windowstate restores the window size and raises
' DashboardLoaded. The layout string, starting_size and each child's standard bounds are shared by
' the save, load and resize code, so a change to one format affects all three. In separate-window
' mode the form also reads start files from disk, sends a UDP heartbeat and may poll status data
' that drives a USB signal light.
Imports System.IO
Imports System.Math
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Reflection
Imports System.Threading
Imports Microsoft.Win32

''' <summary>
''' Implements IFensavoDashboard, so a host can push external data through UpdateDataSource and
''' listen for ChildClicked and DashboardLoaded.
''' </summary>
Public Class frmDashboard
    Implements IFensavoDashboard

    ''' <summary>
    ''' Raised with the message that a viewer child sends through its ObjectClicked event;
    ''' ChildClickInvoked relays it.
    ''' </summary>
    Public Event ChildClicked(message As String) Implements IFensavoDashboard.ChildClicked
    ''' <summary>
    ''' Raised once per load by delay_windowstate_Tick, after the delayed window size and state have
    ''' been applied.
    ''' </summary>
    Public Event DashboardLoaded() Implements IFensavoDashboard.DashboardLoaded

    Dim arlShown_livedata_machines As New ArrayList
    ''' <summary>
    ''' Record numbers of the objects open on this form. add_graph skips a row whose record_no is
    ''' already here, and the closing handlers remove an entry only when the user closes the window
    ''' in edit mode.
    ''' </summary>
    Dim arlShow_graphs As New ArrayList
    ''' <summary>
    ''' The value -1 means no dashboard, and load_dashboard then skips all layer and layout loading.
    ''' </summary>
    Dim dashboard_id As Integer 'A varibale used when you show a deppendingg on a certain database file
    Dim strUsername As String
    Dim bolEdit_mode As Boolean
    Dim intUsertype As Integer
    Dim strPath As String = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "user_files" & System.IO.Path.DirectorySeparatorChar & "Dashboard" & System.IO.Path.DirectorySeparatorChar
    Public strDashboard_name As String
    Dim bolSettings_exist As Boolean = False
    ''' <summary>
    ''' A layout string is split first on separator_window into one entry per window, then each
    ''' entry on separator_setting into fields: type, id, x, y, width, height, window state, then
    ''' any fields a viewer appends.
    ''' </summary>
    Dim separator_window As String = ":-:"
    Dim separator_setting As String = "-:-"
    Dim strMachine_id As String = ""
    ''' <summary>
    ''' Grid size in pixels that child_form_changed snaps child bounds to. At 1 every integer is
    ''' already a multiple, so nothing moves, and at 0 or below snapping is skipped.
    ''' </summary>
    Dim children_block_size As Integer = 1
    ''' <summary>
    ''' Starts at 6, outside the layer range 1 to 5. load_dashboard sets it to 0, so the first layer
    ''' tick picks the lowest active layer.
    ''' </summary>
    Dim intActive_layer As Integer = 6
    Dim intMax_number_of_layers As Integer = 5
    Dim panels(intMax_number_of_layers - 1) As Panel
    ''' <summary>
    ''' Keyed 1 to 5, with one settings object per layer. The constructor fills it with defaults,
    ''' and it is later replaced from the database or from the layer settings form.
    ''' </summary>
    Dim dictLayerSettings As Dictionary(Of Integer, DashboardLayerSettings)
    Dim bolSeparate_window As Boolean = False 'Showing dashboard in a separate window?
    Dim strCurrdir As String = System.IO.Directory.GetCurrentDirectory
    Dim strDashboard_dir As String = strCurrdir & System.IO.Path.DirectorySeparatorChar & "Dashboard"
    Dim strDashboard_images_dir As String = strCurrdir & System.IO.Path.DirectorySeparatorChar & "DashboardImages"
    ''' <summary>
    ''' Target folder for layer screenshots. It defaults to the Dashboard folder and is replaced by
    ''' layer_save_image_location when that column is present and not null.
    ''' </summary>
    Dim strSave_dashboard_image_dir As String = strDashboard_dir
    ''' <summary>
    ''' The company file is shared by every user on the machine. The user file has the Windows user
    ''' name as a prefix and is read first when it exists.
    ''' </summary>
    Dim strCompany_file As String = strDashboard_dir & System.IO.Path.DirectorySeparatorChar & "fensavo_dashboard_ini.txt"
    Dim strUser_file As String = strDashboard_dir & System.IO.Path.DirectorySeparatorChar & Environment.UserName & "_fensavo_dashboard_ini.txt"
    ''' <summary>
    ''' Field separator inside the one-line start files.
    ''' </summary>
    Dim strSplit_constant As String = "%"
    Dim company_id As String
    Dim company_key As String
    ''' <summary>
    ''' Maps dashboard names to their record numbers for the select-dashboard menu;
    ''' populate_dashboard_slide clears and refills it.
    ''' </summary>
    Dim dictDashboard_map As New Dictionary(Of String, Integer)
    Dim dsTypes As DataSet

    ''' <summary>
    ''' System-command window message; WndProc watches it for the custom system menu id 8191.
    ''' </summary>
    Dim WM_SYSCOMMAND As Long = &H112L

    'Update settings
    Dim bolPause_object_update As Boolean = False
    ''' <summary>
    ''' Like the object pause flag above, this is toggled from a menu, and each pause is lifted
    ''' again by a one-hour timer.
    ''' </summary>
    Dim bolPause_layer_update As Boolean = False
    ''' <summary>
    ''' Keeps a single layer settings form open at a time; settings_closed clears it.
    ''' </summary>
    Dim bolLayer_setting_active As Boolean = False
    Friend WithEvents frmLayer_settings As frmDashboard_layer_settings

    ''' <summary>
    ''' Background picture decoded in load_dashboard and drawn stretched over the MDI client by the
    ''' paint and resize handlers; it is disposed when the form closes.
    ''' </summary>
    Dim imgBackground_image As Image
    Dim bolBackground_image As Boolean

    Dim strOwner As String 'If the dashboard is loaded from excell report

    ''' <summary>
    ''' Object types already placed during this load. Only the keys are read, to decide whether a
    ''' new window copies the size of an existing one.
    ''' </summary>
    Dim dictDashboard_objects As Dictionary(Of String, Integer)

    ''' <summary>
    ''' Assigned only when a background image loads. Through WithEvents, that assignment is what
    ''' attaches frmDashboard_paint, so no painting happens without an image.
    ''' </summary>
    Friend WithEvents mdiClient As System.Windows.Forms.MdiClient
    ''' <summary>
    ''' Last parent size seen by the resize handler; while both values are 0 the handler does not
    ''' rescale children.
    ''' </summary>
    Dim old_width As Integer
    Dim old_height As Integer
    ''' <summary>
    ''' While this is False, each resize in edit mode records the new size as starting_size instead
    ''' of rescaling children; load_child_settings sets it False in edit mode or on a standard-size
    ''' reload.
    ''' </summary>
    Dim first_time As Boolean = False
    ''' <summary>
    ''' Parent size that the saved child bounds refer to; the current size divided by it gives the
    ''' scale factors for the children.
    ''' </summary>
    Dim starting_size As Point
    ''' <summary>
    ''' -5 marks that no saved state has been read; user_state uses the same marker for the
    ''' user-specific entry.
    ''' </summary>
    Dim starting_state As Integer = -5
    Dim user_size As Point
    Dim user_state As Integer = -5
    Dim user_location As Point
    ''' <summary>
    ''' Loading message shown by load_dashboard and closed by the first tick of the layer timer.
    ''' </summary>
    Dim tsmLoad_dashboard_message As frmThree_second_message

    ''' <summary>
    ''' Backing field for UseExternalDataSource; UpdateDataSource forwards data only while it is
    ''' True.
    ''' </summary>
    Dim bolUseExtrenalDataSource As Boolean = False
    Dim dsDataSource As DataSet

    ''' <summary>
    ''' True when the layout row held a dashboard entry, which lets the delayed tick apply
    ''' starting_size and starting_state.
    ''' </summary>
    Dim runDelayedWindowState As Boolean = False
    Private WithEvents syncFilesToApplication As clsSyncFilesToApplication
    ''' <summary>
    ''' Image map from the file synchronizer. It is handed to each open viewer and to viewers that
    ''' add_graph creates later.
    ''' </summary>
    Dim dictImageRecordNoToFileName As Dictionary(Of Integer, String)

    ''' <summary>
    ''' Latched to True by the DownloadStatusViewClient setter, which also starts the polling timer.
    ''' </summary>
    Private bolDownloadStatusViewClient As Boolean = False
    ''' <summary>
    ''' Latest overview result from the background worker. It is written on the worker thread and
    ''' read in RunWorkerCompleted on the UI thread.
    ''' </summary>
    Private dsStatusViewClient As DataSet

    ''' <summary>
    ''' Floating menu opened with ctrl+M or the system menu item; many of its events are handled by
    ''' the same subs as the strip menu items.
    ''' </summary>
    Private WithEvents frmDashboardMenu As frmDashboardMenu
    Friend WithEvents frmAdd_graph As frmDashboard_object_adder

    Public Property machine() As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    ''' <summary>
    ''' Raised when children are added, moved, resized or closed; updateMenuChildList handles it to
    ''' refresh the floating menu's window list.
    ''' </summary>
    Private Event childChanged()

    Public Property user As String
        Get
            Return strUsername
        End Get
        Set(ByVal value As String)
            strUsername = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the value also flags each viewer child open at that moment to take external data.
    ''' Viewers created later are not touched here.
    ''' </summary>
    Public Property UseExternalDataSource As Boolean Implements IFensavoDashboard.UseExternalDataSource
        Get
            Return bolUseExtrenalDataSource
        End Get
        Set(value As Boolean)
            bolUseExtrenalDataSource = value

            Try
                For Each child In MdiChildren
                    If TypeOf child Is frmDashboard_object_viewer Then
                        Dim doc_child As frmDashboard_object_viewer = DirectCast(child, frmDashboard_object_viewer)
                        doc_child.UseDashboardExternalDataSource = True
                    End If
                Next
            Catch ex As Exception
                logg("Exceprion occured in frmDashboard - UseExternalDataSource, message: " & ex.Message)
            End Try


        End Set
    End Property

    ''' <summary>
    ''' Only the first assignment of True takes effect. Once the backing field is True, later
    ''' assignments, including False, are ignored and the poll timer stays enabled.
    ''' </summary>
    Public Property DownloadStatusViewClient
        Get
            Return bolDownloadStatusViewClient
        End Get
        Set(value)
            If bolDownloadStatusViewClient = False Then
                bolDownloadStatusViewClient = value
                If bolDownloadStatusViewClient AndAlso tmrDownloadStatusViewClient.Enabled = False Then
                    tmrDownloadStatusViewClient.Enabled = True
                End If

            End If
        End Set
    End Property

    ''' <summary>
    ''' Builds the form for one dashboard id. In separate-window mode the start file, the company
    ''' login and the translations are read here, before Load runs; the start file may replace the
    ''' dashboard id and the machine id, and the address of the first network adapter replaces the
    ''' username.
    ''' </summary>
    Public Sub New(username As String, usertype As Integer, edit_mode As Boolean, dashboard_no As Integer, Optional separate_window As Boolean = False)

        InitializeComponent()

        strUsername = username
        intUsertype = usertype
        bolEdit_mode = edit_mode
        dashboard_id = dashboard_no
        ' May be replaced by the machine field of the start file when load_company_settings runs
        ' below.
        strMachine_id = usFensavo.Chosen_machine_id
        bolSeparate_window = separate_window

        ' load_company_settings sets the global company id and key, which the status-view check at
        ' the end of this constructor and every later web call read.
        If bolSeparate_window Then
            tmrHeartbeat.Enabled = True
            tmrHeartbeat.Start()
            load_company_settings()
            user = CStr(getMacAddress())
            Try
                ' A failure to set the skin is ignored, so the form still opens with its default
                ' look.
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("The Bezier")
            Catch ex As Exception

            End Try
        End If

        ' All five layers start inactive, with a 20 second timer, no screenshot and -1 as the
        ' query id; only layer 1 is active until load_dashboard reads the stored values.
        dictLayerSettings = New Dictionary(Of Integer, DashboardLayerSettings)
        For i As Integer = 1 To intMax_number_of_layers
            dictLayerSettings.Add(i, New DashboardLayerSettings)
            dictLayerSettings(i).layerActive = False
            dictLayerSettings(i).timer = 20
            dictLayerSettings(i).saveImage = False
            dictLayerSettings(i).sqlQuery = -1
        Next
        dictLayerSettings(1).layerActive = True

        ' Hides the strip menu; frmDashboardMenu offers the same actions, and its events are
        ' handled by the same subs.
        Archive.Visible = False

        ' Status-view polling starts from the beginning only for these two company ids; for other
        ' companies it starts when a viewer raises evtUseStatusViewClient.
        If StrCompany_id = "1001" Or StrCompany_id = "5004" Then
            DownloadStatusViewClient = True
        End If

    End Sub

    ''' <summary>
    ''' Shows the edit items only in edit mode, with window creation further limited to user type 9
    ''' or higher. It then removes the items that do not apply to the current mode before
    ''' translating and loading.
    ''' </summary>
    Private Sub frmDashboard_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.CenterToParent()

        Try

            'Checking if user is an admin user, then users can edit the dashboard
            If bolEdit_mode Then
                tsmiAdd_window.Visible = True
                If intUsertype >= 9 Then
                    tsmiCreate_window.Visible = True
                End If
            End If

            ' Separate-window mode drops the layout editing items, and embedded mode drops the
            ' start-file, version and dashboard-selection items.
            If bolSeparate_window Then
                tsmiArchive.DropDownItems.Remove(tsmiAdd_window)
                tsmiArchive.DropDownItems.Remove(tsmiCreate_window)
                tsmiArchive.DropDownItems.Remove(tsmiBox_size)
            Else
                tsmiArchive.DropDownItems.Remove(tsmiClear_startfile)
                tsmiArchive.DropDownItems.Remove(tsmiUpdate_version)
                tsmiArchive.DropDownItems.Remove(tsmiSelect_dashboard)
            End If

            ' The heartbeat stop item is kept only for company id 1001.
            If StrCompany_id <> "1001" Then
                Archive.Items.Remove(tsmiStop_heartbeat)
            End If

            translate_form()
            ' load_dashboard starts tmrPre_load, so the child windows are created on a later tick,
            ' after Load has returned.
            load_dashboard() 'Load the settings for the dashboard
            populate_dashboard_slide()
            add_layers_to_menu()
            Me.KeyPreview = True
            Me.BringToFront()
            Application.DoEvents()

        Catch ex As Exception
            logg("Errors occurred in frmDashboard - frmDashboard_Load, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reads the layer settings, title, skin and background for dashboard_id, then reads the layout
    ''' and starts tmrPre_load, whose tick creates the children. It is called from Load and again
    ''' each time another dashboard is chosen, after the old children have been disposed. With
    ''' dashboard_id -1 only the object-type map and the file synchronizer are reset.
    ''' </summary>
    Private Sub load_dashboard()

        Try
            ' Putting all graph objects in arraylist
            dictDashboard_objects = New Dictionary(Of String, Integer)


            If dashboard_id <> -1 Then
                Dim tblSettings As DataSet = New DataSet
                Try
                    ' Only the first row is read. A null column falls back to the constructor
                    ' defaults, except that layer 1 becomes active when its column is null.
                    tblSettings = objws.fensavo_get_dashboard_layer_settings(StrCompany_id, StrCompany_key, dashboard_id)

                    If ds_is_valid(tblSettings) Then
                        Dim row As DataRow = tblSettings.Tables(0).Rows(0)
                        dictLayerSettings(1).layerActive = IIf(IsDBNull(row.Item("layer_active_1")), True, row.Item("layer_active_1"))
                        dictLayerSettings(1).timer = IIf(IsDBNull(row.Item("layer_time_1")), 20, row.Item("layer_time_1"))
                        dictLayerSettings(2).layerActive = IIf(IsDBNull(row.Item("layer_active_2")), False, row.Item("layer_active_2"))
                        dictLayerSettings(2).timer = IIf(IsDBNull(row.Item("layer_time_2")), 20, row.Item("layer_time_2"))
                        dictLayerSettings(3).layerActive = IIf(IsDBNull(row.Item("layer_active_3")), False, row.Item("layer_active_3"))
                        dictLayerSettings(3).timer = IIf(IsDBNull(row.Item("layer_time_3")), 20, row.Item("layer_time_3"))
                        dictLayerSettings(4).layerActive = IIf(IsDBNull(row.Item("layer_active_4")), False, row.Item("layer_active_4"))
                        dictLayerSettings(4).timer = IIf(IsDBNull(row.Item("layer_time_4")), 20, row.Item("layer_time_4"))
                        dictLayerSettings(5).layerActive = IIf(IsDBNull(row.Item("layer_active_5")), False, row.Item("layer_active_5"))
                        dictLayerSettings(5).timer = IIf(IsDBNull(row.Item("layer_time_5")), 20, row.Item("layer_time_5"))
                        ' The screenshot columns have their own Try. A failure here stops only the
                        ' rest of this block; the query ids and title below are still read.
                        Try
                            dictLayerSettings(1).saveImage = IIf(IsDBNull(row.Item("layer_save_image_1")), False, row.Item("layer_save_image_1"))
                            dictLayerSettings(2).saveImage = IIf(IsDBNull(row.Item("layer_save_image_2")), False, row.Item("layer_save_image_2"))
                            dictLayerSettings(3).saveImage = IIf(IsDBNull(row.Item("layer_save_image_3")), False, row.Item("layer_save_image_3"))
                            dictLayerSettings(4).saveImage = IIf(IsDBNull(row.Item("layer_save_image_4")), False, row.Item("layer_save_image_4"))
                            dictLayerSettings(5).saveImage = IIf(IsDBNull(row.Item("layer_save_image_5")), False, row.Item("layer_save_image_5"))
                            strSave_dashboard_image_dir = IIf(IsDBNull(row.Item("layer_save_image_location")), strDashboard_dir, row.Item("layer_save_image_location"))
                        Catch

                        End Try

                        ' Query ids default to -1 when null; find_next_layer evaluates each
                        ' layer's query to decide whether that layer takes part in the rotation.
                        Try
                            dictLayerSettings(1).sqlQuery = IIf(IsDBNull(row.Item("layer_sql_1")), -1, row.Item("layer_sql_1"))
                            dictLayerSettings(2).sqlQuery = IIf(IsDBNull(row.Item("layer_sql_2")), -1, row.Item("layer_sql_2"))
                            dictLayerSettings(3).sqlQuery = IIf(IsDBNull(row.Item("layer_sql_3")), -1, row.Item("layer_sql_3"))
                            dictLayerSettings(4).sqlQuery = IIf(IsDBNull(row.Item("layer_sql_4")), -1, row.Item("layer_sql_4"))
                            dictLayerSettings(5).sqlQuery = IIf(IsDBNull(row.Item("layer_sql_5")), -1, row.Item("layer_sql_5"))
                        Catch

                        End Try

                        ' The title is rebuilt here because translate_form ran before
                        ' strDashboard_name was known; the version is added only in
                        ' separate-window mode.
                        strDashboard_name = IIf(IsDBNull(row.Item("dashboard_name")), "", row.Item("dashboard_name"))
                        Text = "Fensavo " & tlFensavo.Tl(3669) 'ViewPoint fensavo
                        If bolSeparate_window Then
                            Text &= ", " & StrVersion
                        End If
                        If strDashboard_name <> "" Then
                            Text &= " - " & strDashboard_name
                        End If

                        Dim background_color As String = IIf(IsDBNull(row.Item("background_color")), "automatic", row.Item("background_color"))
                        Dim background_image() As Byte = IIf(IsDBNull(row.Item("data")), Nothing, row.Item("data"))
                        Dim skin As String = IIf(IsDBNull(row.Item("skin")), "<Standard>", row.Item("skin"))

                        ' Skins are applied only in separate-window mode, and a skin name that
                        ' fails to apply falls back to The Bezier.
                        If skin <> "<Standard>" And bolSeparate_window Then
                            Try
                                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(skin)
                            Catch ex As Exception
                                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("The Bezier")
                            End Try

                        Else
                            If bolSeparate_window Then
                                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("The Bezier")
                            End If
                        End If

                        Try
                            ' Only the MdiClient control gets the color and the image, and the
                            ' loop stops once it reaches it.
                            For Each object1 As Control In Me.Controls
                                If TypeOf object1 Is MdiClient Then
                                    ' automatic gives a fixed mid gray with 171 in each channel;
                                    ' any other text is looked up as a known color name.
                                    If background_color.ToLower <> "automatic" Then
                                        object1.BackColor = System.Drawing.Color.FromName(background_color)
                                    Else
                                        object1.BackColor = Color.FromArgb(171, 171, 171)
                                    End If
                                    If background_image IsNot Nothing Then
                                        Try
                                            Dim ms As MemoryStream = New MemoryStream(background_image)
                                            ' The previous image is disposed before it is
                                            ' replaced, since load_dashboard runs again on every
                                            ' dashboard switch.
                                            If imgBackground_image IsNot Nothing Then
                                                imgBackground_image.Dispose()
                                            End If
                                            imgBackground_image = Image.FromStream(ms)
                                            ms.Dispose()
                                            ' Assigning this WithEvents field also attaches
                                            ' frmDashboard_paint to the client's Paint event.
                                            mdiClient = DirectCast(object1, System.Windows.Forms.MdiClient)
                                            ' SetStyle is protected on MdiClient, so it is reached
                                            ' through reflection. ResizeRedraw makes the client
                                            ' repaint fully on resize, so the stretched image is
                                            ' drawn again.
                                            Dim mdi_setstyle As MethodInfo = GetType(MdiClient).GetMethod("SetStyle", BindingFlags.Instance Or BindingFlags.NonPublic)
                                            mdi_setstyle.Invoke(mdiClient, New Object() {ControlStyles.ResizeRedraw, True})
                                            bolBackground_image = True
                                            Exit For
                                        Catch ex As Exception
                                            logg("Errors occurred in frmDashboard - frmDashboard_Load - load background image, message : " & ex.Message)
                                            bolBackground_image = False
                                            Exit For
                                        End Try
                                    Else
                                        bolBackground_image = False
                                        Exit For
                                    End If
                                End If
                            Next
                        Catch

                        End Try
                    End If

                Catch ex As Exception
                    logg("Errors occurred in frmDashboard - frmDashboard_Load - load layer setting, message : " & ex.Message)
                End Try

                ' 0 is below every layer key, so on the first tick find_next_layer returns the
                ' lowest active layer; for example, with layers 2 and 4 active it returns 2.
                intActive_layer = 0        'Set the active layer
                ' The first rotation tick comes 500 ms after load_dashboard_objects starts the
                ' timer; after that, each interval comes from the timer setting of the layer being
                ' shown.
                timLayer_counter.Stop()
                timLayer_counter.Interval = 500
                ' Fills the all_setting and height_scale fields that load_dashboard_objects later
                ' passes to load_child_settings; the parent form itself is moved and sized here
                ' already.
                load_dashboard_settings(all_setting, height_scale)
                tmrPre_load.Start()
                Try
                    tsmLoad_dashboard_message = New frmThree_second_message
                    tsmLoad_dashboard_message.message = tlFensavo.Tl(4452) 'loading dashboard...
                    tsmLoad_dashboard_message.Font = New Font("Microsoft Sans Serif", 14.25, System.Drawing.FontStyle.Bold)
                    tsmLoad_dashboard_message.text_align = "middlecenter"
                    tsmLoad_dashboard_message.Size = New Point(285, 100)
                    tsmLoad_dashboard_message.parent_control = Me
                    ' The long delay keeps the message up until reset_layer_timer closes it on the
                    ' first layer tick.
                    tsmLoad_dashboard_message.delay = 100000
                    tsmLoad_dashboard_message.Show()
                Catch ex As Exception
                    logg("Errors occurred in frmDashboard - load_dashboard, create three second message,  message : " & ex.Message)
                End Try
            End If

            ' A new synchronizer is created on each call, and its FilesSynchronized event reaches
            ' ImagesSyncronized through WithEvents.
            syncFilesToApplication = New clsSyncFilesToApplication
            syncFilesToApplication.syncAllImages = True

        Catch ex As Exception
            logg("Errors occurred in frmDashboard - load_dashboard, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' One-shot tick: the timer is stopped first, so the objects are created only once. Each
    ''' returned row becomes a non-editable child through add_graph, then the stored layout is
    ''' applied, and both the layer rotation and the 5 second delayed window-state tick are started.
    ''' </summary>
    Private Sub load_dashboard_objects() Handles tmrPre_load.Tick

        Try
            tmrPre_load.Stop()
            Dim tblObject As DataSet = objws.fensavo_load_selected_dashboard_objects_16_1_35(StrCompany_id, StrCompany_key, dashboard_id)
            If ds_is_valid(tblObject) AndAlso tblObject.Tables(0).Rows.Count > 0 Then
                For Each row As DataRow In tblObject.Tables(0).Rows
                    Dim owner As String = IIf(IsDBNull(row.Item("username")), "", row.Item("username"))
                    add_graph(row, False, owner)
                Next
            End If

            ' Runs after all children exist, since it can only position children that are already
            ' in MdiChildren.
            load_child_settings(all_setting, height_scale)

            timLayer_counter.Start()
            tmrDelay_windowstate.Interval = 5000
            tmrDelay_windowstate.Start()

        Catch ex As Exception
            logg("Exception in frmDashboard - load_dashboard_objects, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Layout entries from the last load, already split into fields. They are kept as fields so
    ''' load_dashboard_objects can apply them after the children are created.
    ''' </summary>
    Private all_setting()() As String
    ''' <summary>
    ''' load_dashboard_settings always resets this to 1, and it is passed to each viewer's
    ''' UpdateTextScaleFactor.
    ''' </summary>
    Private height_scale As Double = 1
    ''' <summary>
    ''' Reads the layout rows for this dashboard and user. When two rows come back, row 1 supplies
    ''' the child layout and the parent's start size and state, while row 0 supplies only the user's
    ''' own parent location, size and state; with one row, both come from row 0. The parent's
    ''' location and size are set at once, while its state waits for delay_windowstate_Tick.
    ''' </summary>
    Private Sub load_dashboard_settings(ByRef all_setting()() As String, ByRef height_scale As Double, Optional standard_size As Boolean = False)


        Dim tblSettings As DataSet = objws.fensavo_load_dashboard_settings_16_1_44(StrCompany_id, StrCompany_key, dashboard_id, strUsername)
        If ds_is_valid(tblSettings) Then

            If tblSettings.Tables(0).Rows.Count > 0 Then

                'Putting all the settigs in an arraylist
                Dim row As DataRow = tblSettings.Tables(0).Rows(0)
                If tblSettings.Tables(0).Rows.Count > 1 Then
                    row = tblSettings.Tables(0).Rows(1)
                End If
                ' sort_order 1 marks a saved layout. The flag is decided again from row 0 below,
                ' and that later value is the one passed to fensavo_save_dashboard_settings.
                If row.Item("sort_order") = 1 Then
                    bolSettings_exist = True
                Else
                    bolSettings_exist = False
                End If

                ' A saved string ends with separator_window, so its last split entry is empty, and
                ' ReDim with Length adds one more slot that stays Nothing. load_child_settings
                ' passes over the Nothing slot by its check and over the empty entry by its Try.
                Dim current_settings() As String = Split(row.Item("window_settings"), separator_window)
                ReDim all_setting(current_settings.Length)
                Dim i As Integer = 0 'Counter keeping track of what setting is getting analysed
                For Each setting As String In current_settings
                    all_setting(i) = Split(setting, separator_setting)
                    i = i + 1
                Next

                ' The load-layout item is offered when the row is not a saved layout, or when a
                ' separate user row also exists.
                If bolSettings_exist = False Or tblSettings.Tables(0).Rows.Count >= 2 Then 'Making the laod lyout menu visible
                    tsmiLoad_layout.Visible = True
                Else
                    tsmiLoad_layout.Visible = False
                End If

                'Setting the main dashboard window size, state ect
                If all_setting(0)(0) = "dashboard" Then
                    WindowState = FormWindowState.Normal
                    Location = New Point(CInt(all_setting(0)(2)), CInt(all_setting(0)(3)))
                    Size = New Point(CInt(all_setting(0)(4)), CInt(all_setting(0)(5)))
                    ' Field 6 is the saved FormWindowState as an integer; it is stored for the
                    ' delayed tick rather than applied now.
                    starting_state = CInt(all_setting(0)(6))

                    ' Recording the size just set lets the resize handler pass its zero check and
                    ' rescale from here on.
                    old_width = MyBase.Width
                    old_height = MyBase.Height
                    starting_size = New Point(CInt(all_setting(0)(4)), CInt(all_setting(0)(5)))
                End If

                'Putting the user specific settings
                row = tblSettings.Tables(0).Rows(0)
                ' Only the first entry of the user row is read; the other entries are split but
                ' not used.
                Dim user_setting() As String = Split(row.Item("window_settings"), separator_window)
                Dim all_user_setting()() As String
                ReDim all_user_setting(user_setting.Length)
                i = 0 'Counter keeping track of what setting is getting analysed
                For Each setting As String In user_setting
                    all_user_setting(i) = Split(setting, separator_setting)
                    i = i + 1
                Next

                If row.Item("sort_order") = 1 Then
                    bolSettings_exist = True
                Else
                    bolSettings_exist = False
                End If

                'Setting the main dashboard window size, state ect
                If all_user_setting(0)(0) = "dashboard" Then
                    user_location = New Point(CInt(all_user_setting(0)(2)), CInt(all_user_setting(0)(3)))
                    user_size = New Point(CInt(all_user_setting(0)(4)), CInt(all_user_setting(0)(5)))
                    user_state = CInt(all_user_setting(0)(6))
                End If

                ' Always 1 at this point, whatever the rows contain.
                height_scale = 1

                ' The saved start size and state are applied later only when the dashboard entry
                ' set them; otherwise they still hold their initial 0 by 0 and -5.
                runDelayedWindowState = (all_setting(0)(0) = "dashboard")


                logg("dashboard Starting size: " & starting_size.X & " - " & starting_size.Y)
                logg("dashboard Starting state: " & starting_state)
                logg("dashboard current size: " & Me.Width & " - " & Me.Height)

                logg("-------------------")

            Else
                ' With no rows or an invalid result the layout counts as unsaved, and all_setting
                ' keeps whatever it held before.
                bolSettings_exist = False
            End If
        Else
            bolSettings_exist = False
        End If

    End Sub
    ''' <summary>
    ''' Places each child from the layout entry whose id field matches the child's object_id, scaled
    ''' by the parent's current size over starting_size. It then records the result as the child's
    ''' standard bounds, from which later resizes scale. Example: a starting width of 800 and a
    ''' current width of 1200 give 1.5, so a saved x of 100 becomes 150.
    ''' </summary>
    Private Sub load_child_settings(all_setting()() As String, height_scale As Double, Optional standard_size As Boolean = False)

        Dim tmr_counter = 0

        Dim scale_factor_x, scale_factor_y As Double
        Try
            scale_factor_x = Size.Width / starting_size.X
            scale_factor_y = Size.Height / starting_size.Y

        Catch
            scale_factor_x = 1

            scale_factor_y = 1

        End Try

        ' Children are late bound through Object, so each one must expose object_id and the
        ' standard-bound members; otherwise the exception leaves this method and is logged by its
        ' caller.
        For Each child As Object In MdiChildren
            Dim child_id As Integer = child.object_id
            Dim value() As String = Nothing

            'Finding the correct setting
            If all_setting IsNot Nothing Then
                ' The loop does not stop at a match, so with repeated ids the last entry wins;
                ' entries whose id field is missing or not numeric are skipped by the Catch.
                For Each child_setting In all_setting
                    Try
                        If child_setting IsNot Nothing Then
                            If CDbl(child_setting(1)) = child_id Then
                                value = child_setting

                            End If
                        End If
                    Catch ex As Exception

                    End Try
                Next
            End If


            ' A child with no saved entry keeps the centered size that add_graph gave it.
            If value Is Nothing Then
                If TypeOf child Is frmDashboard_object_viewer Then
                    Dim temp As frmDashboard_object_viewer = DirectCast(child, frmDashboard_object_viewer)
                    temp.add_refresh_time(700 * tmr_counter)
                    temp.UpdateTextScaleFactor(height_scale)
                End If
            Else
                ' Fields 2 to 5 are x, y, width and height in the starting_size frame, multiplied
                ' here into the current frame.
                child.Location = New Point(CInt(value(2) * scale_factor_x), CInt(value(3) * scale_factor_y)) ' Location
                child.Size = New Point(CInt(value(4) * scale_factor_x), CInt(value(5) * scale_factor_y))  'Size
                ' Field 6 is converted to FormWindowState through late binding.
                child.WindowState = value(6) ' State
                child.Update()


                If TypeOf child Is frmDashboard_object_viewer Then
                    Dim temp As frmDashboard_object_viewer = DirectCast(child, frmDashboard_object_viewer)
                    temp.load_user_specific_dashboard_settings(value)
                    temp.UpdateTextScaleFactor(height_scale)
                    temp.add_refresh_time(700 * tmr_counter)

                End If
            End If

            ' Optional hook; the Catch passes over children that lack before_initial_scaling.
            Try
                child.before_initial_scaling()
            Catch ex As Exception

            End Try
            ' These standard bounds are the baseline for frmDashboard_ClientSizeChanged, which
            ' sets each bound to its standard value times the new scale factor.
            child.intStandard_height = child.height
            child.intStandard_width = child.width
            child.intStandard_posx = child.location.x
            child.intStandard_posy = child.location.y

            Try
                child.scaleFactorX = scale_factor_x
                child.scaleFactorY = scale_factor_y
            Catch ex As Exception

            End Try

            Try
                child.header_text_size = child.header_text_size
                child.header_text_scale_factor = scale_factor_y

            Catch ex As Exception

            End Try

            ' Children are left hidden here; the first layer tick calls show_layer on each of
            ' them.
            child.visible = False
        Next

        ' Loads in edit mode and manual layout reloads clear first_time, so later resizes in edit
        ' mode move starting_size instead of rescaling children.
        If bolEdit_mode Or standard_size Then
            first_time = False
        End If

    End Sub
    ''' <summary>
    ''' Snaps the location and size of a child in normal state to the nearest multiple of
    ''' children_block_size, rounding halves up. Example with a block of 10: x 23 has remainder 3,
    ''' below 5, and becomes 20, while x 27 has remainder 7 and becomes 30; for x -23, VB Mod gives
    ''' -3, so it becomes -20. Setting the bounds raises Move and Resize again, and those calls see
    ''' values that are already aligned.
    ''' </summary>
    Private Sub child_form_changed(sender As Object, e As EventArgs)
        force_redraw = True
        If sender.WindowState = FormWindowState.Normal AndAlso children_block_size > 0 Then
            'Position x--------------------------
            Dim value_x As Integer = CInt(sender.Location.X)
            If Abs(value_x) Mod children_block_size < (children_block_size / 2) Then
                value_x = value_x - (value_x Mod children_block_size)
            Else
                value_x = value_x + (children_block_size - value_x Mod children_block_size)
            End If

            '------------------------------------

            'Position y--------------------------
            Dim value_y As Integer = CInt(sender.Location.Y)
            If Abs(value_y) Mod children_block_size < (children_block_size / 2) Then
                value_y = value_y - (value_y Mod children_block_size)
            Else
                value_y = value_y + (children_block_size - value_y Mod children_block_size)
            End If

            sender.Location = New Point(value_x, value_y)
            '------------------------------------


            'Size x------------------------------
            Dim value_width As Integer = CInt(sender.Width)
            If Abs(value_width) Mod children_block_size < (children_block_size / 2) Then
                value_width = value_width - (value_width Mod children_block_size)
            Else
                value_width = value_width + (children_block_size - value_width Mod children_block_size)
            End If

            'Size y------------------------------------
            Dim value_height As Integer = CInt(sender.Height)
            If Abs(value_height) Mod children_block_size < (children_block_size / 2) Then
                value_height = value_height - (value_height Mod children_block_size)
            Else
                value_height = value_height + (children_block_size - value_height Mod children_block_size)
            End If

            sender.Width = value_width
            sender.Height = value_height

        End If

        ' Every call, whether it snapped or not, refreshes the floating menu's window list through
        ' childChanged.
        RaiseEvent childChanged()

    End Sub
    ''' <summary>
    ''' Only a close by the user counts as removal. In edit mode the link between this dashboard and
    ''' the object is deleted in the database and the record number is dropped, so a later add can
    ''' open the object again; closes for other reasons, such as the parent closing, keep the link.
    ''' </summary>
    Private Sub Child_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If e.CloseReason = CloseReason.UserClosing Then
            Dim record_no = CType(sender, frmLivedata).object_id
            If bolEdit_mode = True Then
                If arlShow_graphs.Contains(record_no) Then
                    Try
                        'Remove from database
                        objws.fensavo_delete_dashboard_links(StrCompany_id, StrCompany_key, dashboard_id, record_no)
                        'Renove from arraylist
                        arlShow_graphs.Remove(record_no)
                        logg("Removed dashboard link, dashboard_id = " & dashboard_id & ", object_id = " & record_no & ", " &
                                                                                        "close reason = " & e.CloseReason)
                    Catch ex As Exception
                        logg("Removed dashboard link, dashboard_id = " & dashboard_id & ", object_id = " & record_no)
                    End Try
                End If
            End If
            RaiseEvent childChanged()
        End If

    End Sub

    ''' <summary>
    ''' Same rule as Child_FormClosing, for viewer children, keyed by record_no instead of
    ''' object_id.
    ''' </summary>
    Private Sub child_object_closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If e.CloseReason = CloseReason.UserClosing Then
            Dim record_no = CType(sender, frmDashboard_object_viewer).record_no
            If bolEdit_mode = True Then
                If arlShow_graphs.Contains(record_no) Then
                    Try
                        'Remove from database
                        objws.fensavo_delete_dashboard_links(StrCompany_id, StrCompany_key, dashboard_id, record_no)
                        'Remove from list
                        arlShow_graphs.Remove(record_no)
                        logg("Removed dashboard link, dashboard_id = " & dashboard_id & ", object_id = " & record_no & ", " &
                                                                                        "close reason = " & e.CloseReason)
                    Catch ex As Exception
                        logg("Removed dashboard link, dashboard_id = " & dashboard_id & ", object_id = " & record_no)
                    End Try
                End If
            End If
            RaiseEvent childChanged()
        End If
    End Sub

    ''' <summary>
    ''' Raised after every close, whatever the reason, so the menu list is refreshed once the child
    ''' has closed.
    ''' </summary>
    Private Sub child_object_closed(sender As Object, e As FormClosedEventArgs)
        RaiseEvent childChanged()
    End Sub

    ''' <summary>
    ''' Sets the menu texts through tlFensavo.Tl; load_dashboard rebuilds the title later, once the
    ''' dashboard name is known.
    ''' </summary>
    Private Sub translate_form()
        Try
            Text = "Fensavo " & tlFensavo.Tl(3669) 'ViewPoint fensavo
            If strDashboard_name <> "" Then
                Text &= " - " & strDashboard_name
            End If

            tsmiArchive.Text = tlFensavo.Tl(45)
            tsmiSelect_dashboard.Text = tlFensavo.Tl(3945)
            tsmiUpdate_version.Text = tlFensavo.Tl(3946)
            tsmiAdd_window.Text = tlFensavo.Tl(3671)
            tsmiCreate_window.Text = tlFensavo.Tl(3672)
            tsmiClear_startfile.Text = tlFensavo.Tl(672)
            tsmiArchive_arrange_windows.Text = tlFensavo.Tl(3541)
            tsmiArchive_arrange_windows_cascade.Text = tlFensavo.Tl(3542)
            tsmiArchive_arrange_windows_tile.Text = tlFensavo.Tl(3543)
            tsmiArchive_arrange_windows_tile_horizontally.Text = tlFensavo.Tl(3544)
            tsmiArchive_arrange_windows_tile_vertically.Text = tlFensavo.Tl(3545)
            tsmiArchive_save_settings.Text = tlFensavo.Tl(1827)
            tsmiArchive_exit.Text = tlFensavo.Tl(428)
            tsmiBox_size.Text = tlFensavo.Tl(3717)
            tsmiPause_update.Text = tlFensavo.Tl(4077)
            tsmiLayers.Text = tlFensavo.Tl(4080)
            tsmiLoad_layout.Text = tlFensavo.Tl(4261)
        Catch ex As Exception
            logg("Errors occurred in frmDashboard - translate_form, message : " & ex.Message)
        End Try
    End Sub
    Private Sub tsmiArchive_save_settings_Click(sender As Object, e As EventArgs) Handles tsmiArchive_save_settings.Click
        save_dashboard_settings()
    End Sub

    ''' <summary>
    ''' Saves each dashboard object's own settings and layer flags, then builds one layout string
    ''' for the parent and every child and stores it for this user. Nothing is written when there
    ''' are no children, yet the saved flag is still set to True afterwards. The last entry records
    ''' starting_size, the frame in which the child coordinates were taken.
    ''' </summary>
    Private Sub save_dashboard_settings() Handles frmDashboardMenu.saveSettingsPressed
        Dim x, y As Integer
        Dim width As Integer
        Dim height As Integer

        Try

            'Saving the childerns setting. It is not necessary to save the location and size since that is saved as the start.
            Try
                For Each child As Object In MdiChildren
                    If TypeOf child Is IDashboardObject Then
                        Dim this_child As IDashboardObject = DirectCast(child, IDashboardObject)
                        this_child.SaveSettings()
                        objws.fensavo_update_dashboard_object_layer_settings(StrCompany_id, StrCompany_key, dashboard_id, child.record_no, child.bolVisibleInLayer1, child.bolVisibleInLayer2, child.bolVisibleInLayer3, child.bolVisibleInLayer4, child.bolVisibleInLayer5)
                    End If
                Next
            Catch ex As Exception
                logg("Exception occurent in frmDashboard - save_dashboard_settings, message: " & ex.Message)
            End Try

            'Saving the users setting for the dashboard screen
            Dim old_setting As String = ""
            ' And binds tighter than Or, so the live bounds are used when the form is normal, or
            ' maximized in edit mode; otherwise RestoreBounds gives the last normal bounds.
            If Me.WindowState = FormWindowState.Maximized And bolEdit_mode Or Me.WindowState = FormWindowState.Normal Then
                x = Me.Location.X
                y = Me.Location.Y
                width = Me.Size.Width
                height = Me.Size.Height
            Else
                x = Me.RestoreBounds.Location.X
                y = Me.RestoreBounds.Location.Y
                width = Me.RestoreBounds.Size.Width
                height = Me.RestoreBounds.Size.Height
            End If

            ' Example entry: dashboard-:--1-:-10-:-20-:-1024-:-768-:-0 followed by :-:, with -1 in
            ' the id slot and 0 for Normal.
            old_setting &= "dashboard" & separator_setting & "-1" & separator_setting & x & separator_setting & y & separator_setting & width & separator_setting & height & separator_setting & CInt(Me.WindowState) & separator_window
            If Me.MdiChildren.GetUpperBound(0) >= 0 Then
                For Each child In Me.MdiChildren
                    If TypeOf child Is frmLivedata Then
                        Dim temp_child As frmLivedata = DirectCast(child, frmLivedata)
                        ' 0 is FormWindowState.Normal; a minimized or maximized child stores its
                        ' restore bounds instead.
                        If temp_child.WindowState = 0 Then
                            x = temp_child.Location.X
                            y = temp_child.Location.Y
                            width = temp_child.Size.Width
                            height = temp_child.Size.Height
                        Else
                            x = temp_child.RestoreBounds.Location.X
                            y = temp_child.RestoreBounds.Location.Y
                            width = temp_child.RestoreBounds.Size.Width
                            height = temp_child.RestoreBounds.Size.Height
                        End If
                        old_setting &= "live_data" & separator_setting & temp_child.object_id & separator_setting & x & separator_setting & y & separator_setting & width & separator_setting & height & separator_setting & CInt(temp_child.WindowState) & separator_window
                    Else
                        ' Every child that is not a frmLivedata is cast to the viewer type, and
                        ' its type, record number and any viewer-specific fields form its entry.
                        Dim temp_child As frmDashboard_object_viewer = DirectCast(child, frmDashboard_object_viewer)
                        If temp_child.WindowState = 0 Then
                            x = temp_child.Location.X
                            y = temp_child.Location.Y
                            width = temp_child.Size.Width
                            height = temp_child.Size.Height
                        Else
                            x = temp_child.RestoreBounds.Location.X
                            y = temp_child.RestoreBounds.Location.Y
                            width = temp_child.RestoreBounds.Size.Width
                            height = temp_child.RestoreBounds.Size.Height
                        End If
                        old_setting &= temp_child.strType & separator_setting & temp_child.record_no & separator_setting & x & separator_setting & y & separator_setting & width & separator_setting & height & separator_setting & CInt(temp_child.WindowState) & temp_child.save_user_specific_dashboard_setting_string & separator_window
                    End If

                Next
                old_setting &= "standard width and height" & separator_setting & starting_size.X & separator_setting & starting_size.Y & separator_window

                ' bolSettings_exist tells the service whether a saved layout row already exists
                ' for this user.
                If objws.fensavo_save_dashboard_settings(StrCompany_id, StrCompany_key, dashboard_id, old_setting, strUsername, bolSettings_exist) Then
                    Try
                        Dim tsmMessage As frmThree_second_message = New frmThree_second_message
                        tsmMessage.message = tlFensavo.Tl(1992)
                        tsmMessage.Font = New Font("Microsoft Sans Serif", 14.25, System.Drawing.FontStyle.Bold)
                        tsmMessage.text_align = "middlecenter"
                        tsmMessage.Size = New Point(285, 100)
                        tsmMessage.parent_control = Me
                        tsmMessage.Show()
                    Catch ex As Exception
                        logg("Errors occurred in frmDashboard - tsmiArchive_save_settings_Click, create three second message,  message : " & ex.Message)
                    End Try
                Else
                    logg("Fensavo dashboard settings saved, Dashboard: " & strDashboard_name)
                    MsgBox(tlFensavo.Tl(2224) & vbNewLine & tlFensavo.Tl(3007), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(465))
                End If
            End If

            ' After any attempt that did not throw, later saves treat the layout as existing.
            bolSettings_exist = True

        Catch ex As Exception
            MsgBox(tlFensavo.Tl(2224) & vbNewLine & tlFensavo.Tl(3007), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(465))
            logg("Errors occurred in frmDashboard, tsmiArchive_save_settings_Click, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Applies a standard MDI arrangement to the children. Borderless viewers get a sizable border
    ''' for the layout and lose it again afterwards; their width and height are read before the
    ''' border is removed and set again after, so the outer size the layout chose is kept. The strip
    ''' menu is hidden during the layout and shown again only if it was visible before.
    ''' </summary>
    Private Sub arrange_windows(sender As Object, e As EventArgs) Handles tsmiArchive_arrange_windows_cascade.Click, tsmiArchive_arrange_windows_tile_horizontally.Click, tsmiArchive_arrange_windows_tile_vertically.Click

        Dim MenuWasVisible As Boolean = False
        Try

            'Removing the menu and do arragemen
            If Archive.Visible Then
                MenuWasVisible = True
                Archive.Hide()
            End If

            SuspendLayout()

            For Each child In MdiChildren
                Try
                    Dim doc_cast As frmDashboard_object_viewer = TryCast(child, frmDashboard_object_viewer)
                    Dim live_cast As frmLivedata = TryCast(child, frmLivedata)
                    If TypeOf child Is frmDashboard_object_viewer Then
                        If doc_cast.borderless Then
                            doc_cast.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                        End If
                    Else
                        Continue For
                    End If
                Catch ex As Exception

                End Try

            Next

            ' The sender's Name selects the layout.
            Select Case sender.name.ToString
                Case "tsmiArchive_arrange_windows_cascade"
                    LayoutMdi(MdiLayout.Cascade)

                Case "tsmiArchive_arrange_windows_tile"
                    LayoutMdi(MdiLayout.ArrangeIcons)

                Case "tsmiArchive_arrange_windows_tile_horizontally"
                    LayoutMdi(MdiLayout.TileHorizontal)

                Case "tsmiArchive_arrange_windows_tile_vertically"
                    LayoutMdi(MdiLayout.TileVertical)

            End Select

            For Each child In MdiChildren
                Try
                    Dim doc_cast As frmDashboard_object_viewer = TryCast(child, frmDashboard_object_viewer)
                    Dim live_cast As frmLivedata = TryCast(child, frmLivedata)
                    If TypeOf child Is frmDashboard_object_viewer Then
                        If doc_cast.borderless Then
                            Dim width As Integer = doc_cast.Width
                            Dim height As Integer = doc_cast.Height
                            doc_cast.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                            doc_cast.Width = width
                            doc_cast.Height = height
                        End If
                    Else
                        Continue For
                    End If
                Catch ex As Exception

                End Try

            Next

            If MenuWasVisible Then
                Archive.Show()
            End If

        Catch ex As Exception
            logg("Errors occurred in frmDashboard, arrange_windows, message : " & ex.Message)
        End Try

        ' ResumeLayout runs even after an exception, since it sits outside the Try.
        ResumeLayout()
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Handles the object adder dialog. The new window is the last MDI child and is shown at once,
    ''' because add_graph does not show it; if the record was already open, add_graph adds nothing
    ''' and this shows whichever child is last.
    ''' </summary>
    Private Sub add_new_graph(row As DataRow, editable As Boolean, owner As String, Optional new_object As Boolean = False) Handles frmAdd_graph.add_graph_to_dashboard
        add_graph(row, editable, owner, new_object)
        MdiChildren(MdiChildren.Length - 1).Visible = True
    End Sub
    ''' <summary>
    ''' Creates one child window for a dashboard object row unless its record number is already
    ''' open. The layer flags come from the active layer for a new object and from the row
    ''' otherwise. The window takes the size of an open window of the same type, or 500 by 500, and
    ''' is centered in the parent; an exception is logged and the row is skipped.
    ''' </summary>
    Private Sub add_graph(row As DataRow, editable As Boolean, owner As String, Optional new_object As Boolean = False)
        Try

            Dim record_no As Integer = CInt(row.Item("record_no"))
            Dim name As String = CStr(row.Item("name"))
            Dim object_type As String = CStr(row.Item("object_type"))
            Dim description As String = CStr(row.Item("description"))
            ' A null machine id becomes the text -1.
            Dim machine_id As String = CStr(IIf(IsDBNull(row.Item("machine_id")), "-1", row.Item("machine_id")))

            'Getting the layers in which the object should be visible
            Dim visible_layer1 As Boolean = False
            Dim visible_layer2 As Boolean = False
            Dim visible_layer3 As Boolean = False
            Dim visible_layer4 As Boolean = False
            Dim visible_layer5 As Boolean = False

            If Not arlShow_graphs.Contains(record_no) Then
                ' A new object is shown only in the current layer, and a link row is created for
                ' it; adding while layer 3 is shown, for example, sets only the third flag.
                If new_object Then
                    Select Case intActive_layer
                        Case 1
                            visible_layer1 = True
                        Case 2
                            visible_layer2 = True
                        Case 3
                            visible_layer3 = True
                        Case 4
                            visible_layer4 = True
                        Case 5
                            visible_layer5 = True
                    End Select
                    objws.fensavo_create_dashboard_links_20_0_2(StrCompany_id, StrCompany_key, dashboard_id, record_no, visible_layer1, visible_layer2, visible_layer3, visible_layer4, visible_layer5)

                Else
                    ' A single dashboard_panel number takes precedence over the five layer columns
                    ' and is written back as layer flags.
                    If Not IsDBNull(row.Item("dashboard_panel")) Then
                        Select Case IIf(IsDBNull(row.Item("dashboard_panel")), 1, row.Item("dashboard_panel"))
                            Case 1
                                visible_layer1 = True
                            Case 2
                                visible_layer2 = True
                            Case 3
                                visible_layer3 = True
                            Case 4
                                visible_layer4 = True
                            Case 5
                                visible_layer5 = True
                        End Select
                        objws.fensavo_update_dashboard_object_layer_settings(StrCompany_id, StrCompany_key, dashboard_id, record_no, visible_layer1, visible_layer2, visible_layer3, visible_layer4, visible_layer5)
                    ElseIf IsDBNull(row.Item("dashboard_panel")) And Not IsDBNull(row.Item("dashboard_layer_1")) Then
                        visible_layer1 = IIf(IsDBNull(row.Item("dashboard_layer_1")), False, row.Item("dashboard_layer_1"))
                        visible_layer2 = IIf(IsDBNull(row.Item("dashboard_layer_2")), False, row.Item("dashboard_layer_2"))
                        visible_layer3 = IIf(IsDBNull(row.Item("dashboard_layer_3")), False, row.Item("dashboard_layer_3"))
                        visible_layer4 = IIf(IsDBNull(row.Item("dashboard_layer_4")), False, row.Item("dashboard_layer_4"))
                        visible_layer5 = IIf(IsDBNull(row.Item("dashboard_layer_5")), False, row.Item("dashboard_layer_5"))
                    Else
                        visible_layer1 = True
                        objws.fensavo_update_dashboard_object_layer_settings(StrCompany_id, StrCompany_key, dashboard_id, record_no, visible_layer1, visible_layer2, visible_layer3, visible_layer4, visible_layer5)
                    End If

                End If


                'making sure we have a layout to display it in
                If Not (visible_layer1 Or visible_layer2 Or visible_layer3 Or visible_layer4 Or visible_layer5) Then visible_layer1 = True

                ' Default size when no open window of the same type is found.
                Dim height As Integer = 500
                Dim width As Integer = 500


                ' The size is copied from the first viewer of the same type that is neither
                ' maximized nor minimized; for live_data, it is copied from the first child that
                ' is not a viewer.
                If dictDashboard_objects.ContainsKey(object_type) Then 'Checking if any objects of this type  have already been loaded on the screen
                    For Each child In MdiChildren

                        Dim frmChild As frmDashboard_object_viewer = TryCast(child, frmDashboard_object_viewer)

                        If frmChild IsNot Nothing Then
                            If frmChild.strType = object_type And Not frmChild.WindowState = FormWindowState.Maximized And Not frmChild.WindowState = FormWindowState.Minimized Then
                                width = child.Width
                                height = child.Height
                                Exit For
                            End If
                        Else
                            If object_type = "live_data" Then
                                width = child.Width
                                height = child.Height
                                Exit For
                            End If
                        End If
                    Next
                Else
                    dictDashboard_objects.Add(object_type, 1)
                End If

                If object_type = "live_data" Then

                    ' Live-data windows are built from the row with the company credentials and
                    ' machine id; their layer flags and id are set before any layout is applied.
                    Dim graph As frmLivedata = New frmLivedata(StrCompany_id, StrCompany_key, machine_id, True, bolEdit_mode, row, strUsername, False)

                    graph.MdiParent = Me
                    graph.bolVisibleInLayer1 = visible_layer1
                    graph.bolVisibleInLayer2 = visible_layer2
                    graph.bolVisibleInLayer3 = visible_layer3
                    graph.bolVisibleInLayer4 = visible_layer4
                    graph.bolVisibleInLayer5 = visible_layer5
                    graph.Dock = DockStyle.None
                    graph.object_id = record_no
                    graph.Visible = False
                    graph.AutoSizeMode = AutoSizeMode.GrowOnly
                    graph.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                    graph.AutoSize = False

                    graph.machine_id = machine_id
                    graph.StartPosition = FormStartPosition.Manual
                    ' Centering example: a 1200 by 800 parent and a 500 by 500 window give the
                    ' location 350, 150.
                    graph.Location = New Point(Me.Width / 2 - width / 2, Me.Height / 2 - height / 2)
                    graph.Size = New Point(width, height)
                    graph.WindowState = FormWindowState.Normal

                    graph.ShowIcon = False
                    graph.SizeGripStyle = Windows.Forms.SizeGripStyle.Show
                    ' The close box is offered only in edit mode, which is also the only mode in
                    ' which closing a window deletes its link.
                    graph.ControlBox = bolEdit_mode

                    AddHandler graph.FormClosing, AddressOf Child_FormClosing
                    'Feels like this is calculated twice when this event is called. Should be fixed
                    AddHandler graph.ResizeBegin, AddressOf child_form_changed
                    AddHandler graph.Resize, AddressOf child_form_changed
                    AddHandler graph.Move, AddressOf child_form_changed
                    arlShow_graphs.Add(record_no)
                Else

                    ' The size and the evtUseStatusViewClient handler are set before initialize
                    ' runs, so the event is already handled if a viewer raises it inside
                    ' initialize.
                    Dim graph As frmDashboard_object_viewer = New frmDashboard_object_viewer()
                    graph.Size = New Point(width, height)
                    AddHandler graph.evtUseStatusViewClient, AddressOf evtUseStatusViewClient
                    graph.initialize(row, strUsername, bolEdit_mode, strDashboard_name, dashboard_id)

                    AddHandler graph.FormClosing, AddressOf child_object_closing
                    AddHandler graph.FormClosed, AddressOf child_object_closed
                    AddHandler graph.ResizeBegin, AddressOf child_form_changed
                    AddHandler graph.Resize, AddressOf child_form_changed
                    AddHandler graph.Move, AddressOf child_form_changed
                    AddHandler graph.ObjectClicked, AddressOf ChildClickInvoked
                    AddHandler graph.object_updated, AddressOf updateMenuChildList
                    graph.bolVisibleInLayer1 = visible_layer1
                    graph.bolVisibleInLayer2 = visible_layer2
                    graph.bolVisibleInLayer3 = visible_layer3
                    graph.bolVisibleInLayer4 = visible_layer4
                    graph.bolVisibleInLayer5 = visible_layer5

                    graph.MdiParent = Me
                    graph.AutoSizeMode = AutoSizeMode.GrowOnly
                    graph.AutoSize = False

                    ' Objects that are not editable, such as every object loaded with the
                    ' dashboard, have the second panel of their pivot grid split collapsed.
                    If Not editable Then
                        graph.scPivot_grid_split.Panel2Collapsed = True
                    End If

                    graph.StartPosition = FormStartPosition.Manual
                    graph.Location = New Point(Me.Width / 2 - width / 2, Me.Height / 2 - height / 2)
                    graph.WindowState = FormWindowState.Normal

                    graph.ShowIcon = False
                    graph.SizeGripStyle = Windows.Forms.SizeGripStyle.Show
                    graph.ControlBox = bolEdit_mode


                    graph.BringToFront()
                    arlShow_graphs.Add(record_no)
                    ' Passes the image map known so far; ImagesSyncronized hands out the new map
                    ' after each later sync.
                    graph.ImageRecordNoToFileName = dictImageRecordNoToFileName

                End If

                RaiseEvent childChanged()

            End If

        Catch ex As Exception
            logg("Errors occurred in frmDashboard, add_new_graph, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The dialog's add_graph_to_dashboard event reaches add_new_graph through WithEvents, so
    ''' objects are added while the dialog is still open.
    ''' </summary>
    Private Sub tsmiAdd_window_Click() Handles tsmiAdd_window.Click, frmDashboardMenu.addWindowsPressed
        frmAdd_graph = New frmDashboard_object_adder(False, strUsername)
        frmAdd_graph.ShowDialog()

    End Sub
    ''' <summary>
    ''' Opens the same dialog with True as its first argument.
    ''' </summary>
    Private Sub tsmiCreate_window_Click() Handles tsmiCreate_window.Click, frmDashboardMenu.createWindowsPressed
        Try
            frmAdd_graph = New frmDashboard_object_adder(True, strUsername)
            frmAdd_graph.ShowDialog()
        Catch ex As Exception
            logg("Exception occured in frmDashboard - tsmiCreate_window_click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Asks for an integer grid size, prefilled with the current one. A new value affects only
    ''' later moves and resizes, since child_form_changed applies it as those events arrive.
    ''' </summary>
    Private Sub BoxSizeToolStripMenuItem_Click() Handles tsmiBox_size.Click, frmDashboardMenu.gridSizePressed
        Dim boxsize_form As frmUser_input_text = New frmUser_input_text(tlFensavo.Tl(4888), "integer", tlFensavo.Tl(2897), children_block_size.ToString) 'Block size
        boxsize_form.Owner = Me
        boxsize_form.ShowDialog()

        If boxsize_form.result Then
            Dim size As Integer = CInt(boxsize_form.get_result())
            children_block_size = size
        End If
    End Sub

    ''' <summary>
    ''' Reads one line from the user start file, or from the company file when the user file is
    ''' missing, with fields separated by %: company id, company key, then an optional service URL,
    ''' machine id and dashboard id. Example: id%key%%M1%12 keeps the current URL and sets machine
    ''' M1 and dashboard 12. With no file at all, create_company_settings asks for the values.
    ''' </summary>
    Private Sub load_company_settings()
        Dim user_settings_exists As Boolean = False
        Dim company_settings_exists As Boolean = False
        Dim file As FileStream
        Dim sr As StreamReader
        Dim dashboard_id_from_fille As Integer = -1
        Dim tmp_index As Integer = 0

        company_settings_exists = System.IO.File.Exists(strCompany_file)
        user_settings_exists = System.IO.File.Exists(strUser_file)

        Try
            'We are loading the user settings if it exists. If NOT, give the user the ability to enter the company settings
            'and create the company settings file (not the user one) so that other users don't need to enter them and (more importantly) don't 
            'have the power to change them
            If user_settings_exists Then
                file = New FileStream(strUser_file, FileMode.Open, FileAccess.Read)
                sr = New StreamReader(file)
            ElseIf company_settings_exists Then 'If the user settings file doesn't exist, we are loading the company settings
                file = New FileStream(strCompany_file, FileMode.Open, FileAccess.Read)
                sr = New StreamReader(file)
            End If
            If user_settings_exists Or company_settings_exists Then 'we have a settings file to read!
                Dim settings As String = sr.ReadLine
                sr.Close()
                Dim company_settings As String() = settings.Split(strSplit_constant)
                Try
                    company_id = company_settings(tmp_index)
                    tmp_index += 1
                    company_key = company_settings(tmp_index)
                    tmp_index += 1
                    'URl
                    If company_settings.Length > tmp_index AndAlso
                        Not String.IsNullOrEmpty(company_settings(tmp_index)) Then
                        objws.Url = company_settings(tmp_index)
                    End If
                    tmp_index += 1
                    'Machine
                    If company_settings.Length > tmp_index Then
                        ' machine is the property that wraps strMachine_id.
                        machine = company_settings(tmp_index)
                    End If
                    tmp_index += 1
                    If company_settings.Length > tmp_index Then
                        ' A non-numeric dashboard field throws; the Catch below logs it and closes
                        ' the form.
                        dashboard_id_from_fille = Convert.ToInt32(company_settings(tmp_index))
                    End If
                    tmp_index += 1

                    ' Runs after the id and key are read, since it copies them into the globals
                    ' and loads the translations with them.
                    set_global_variable()

                Catch ex As Exception
                    logg("Exception in frmDashboard_edit - load_company_settings, somthing was wrong with the company file. creating a new one, message: : " & ex.Message)
                    Close()
                End Try
                sr.Close()
                ' -1 in the file, or a missing field, keeps the id passed to the constructor.
                If dashboard_id_from_fille <> -1 Then
                    dashboard_id = dashboard_id_from_fille
                End If

                sr.Close()
                file.Close()
                sr = Nothing
                file = Nothing

                ' When the line came from the company file, both files are rewritten, which
                ' creates this user's file for the next start.
                If Not user_settings_exists Then
                    create_standalone_file(company_id, company_key, dashboard_id)
                End If
            Else
                logg("load_company_settings, No company settings file exist, create a new one. ")
                create_company_settings()
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_edit - load_company_settings, message: " & ex.Message & vbNewLine & ex.Source)
        End Try
    End Sub
    ''' <summary>
    ''' Asks for the company id, key and an optional service address, writes both start files
    ''' without a dashboard id, and sets the globals; cancelling the dialog closes the form.
    ''' </summary>
    Private Sub create_company_settings()
        Try
            'Create the folder for the dashboard
            If Not System.IO.Directory.Exists(strDashboard_dir) Then
                System.IO.Directory.CreateDirectory(strDashboard_dir)
            End If

            'Ask the user for the company settings. These are always stored in the standard file (no user specific ones)
            Dim frm As frmCompany_settings = New frmCompany_settings
            frm.ShowDialog()
            If frm.ok Then
                company_key = frm.company_key
                company_id = frm.company_id
                If Not String.IsNullOrEmpty(frm.Address) Then
                    objws.Url = frm.Address
                End If
                create_standalone_file(company_id, company_key, -1)
                set_global_variable()
            Else
                Close()
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard - create_company_settings, message: " & ex.Message & vbNewLine & ex.Source)
        End Try

    End Sub
    ''' <summary>
    ''' Copies the company id and key into the globals used by every web call, fixes the language
    ''' code to SWE, loads the translations, and reads the company name when the service returns
    ''' one.
    ''' </summary>
    Private Sub set_global_variable()

        Try
            StrCompany_key = company_key
            StrCompany_id = company_id
            tlFensavo.Lang_code = "SWE"
            tlFensavo.translate_texts(company_id, company_key, False)

            Dim tblCheck As DataSet = New DataSet
            tblCheck = objws.fensavo_get_company_settings(StrCompany_id, StrCompany_key)
            If ds_is_valid(tblCheck) Then
                If Not IsDBNull(tblCheck.Tables(0).Rows(0).Item("company_name")) Then StrCompany_name = CStr(tblCheck.Tables(0).Rows(0).Item("company_name"))
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard - create_company_settings, message: " & ex.Message & vbNewLine & ex.Source)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites both the company file and the user file with the same single line. The dashboard
    ''' id is appended only when it is not -1, so a later load keeps the constructor's id; both
    ''' files get the current objws.Url and machine.
    ''' </summary>
    Private Sub create_standalone_file(company_id As String, company_key As String, dashboard_id As Integer)
        Try
            Dim standalone_file_stream As FileStream = System.IO.File.Create(strCompany_file)
            Dim sw As StreamWriter = New StreamWriter(standalone_file_stream)
            If Not dashboard_id = -1 Then
                sw.WriteLine(company_id & strSplit_constant & company_key & strSplit_constant & objws.Url & strSplit_constant & machine & strSplit_constant & dashboard_id.ToString)
            Else
                sw.WriteLine(company_id & strSplit_constant & company_key & strSplit_constant & objws.Url & strSplit_constant & machine)
            End If
            sw.Close()
            sw = Nothing
            standalone_file_stream = Nothing

            'Create the user specific file
            Dim user_file_stream As FileStream = System.IO.File.Create(strUser_file)
            Dim user_sw As StreamWriter = New StreamWriter(user_file_stream)
            If Not dashboard_id = -1 Then
                user_sw.WriteLine(company_id & strSplit_constant & company_key & strSplit_constant & objws.Url & strSplit_constant & machine & strSplit_constant & dashboard_id.ToString)
            Else
                user_sw.WriteLine(company_id & strSplit_constant & company_key & strSplit_constant & objws.Url & strSplit_constant & machine)
            End If
            user_sw.Close()
            user_sw = Nothing
            user_file_stream = Nothing
        Catch ex As Exception
            logg("Exception in frmDashboard_edit - create_standalone_file, message: " & ex.Message & vbNewLine & ex.Source)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the physical address of the first network interface, as the hex string that
    ''' PhysicalAddress gives; with no interfaces the index throws. No return type is declared, so
    ''' the result is an Object.
    ''' </summary>
    Public Function getMacAddress()
        getMacAddress = NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress.ToString
    End Function
    Private Sub tsmiSelect_dashboard_Click(sender As Object, e As EventArgs) Handles tsmiSelect_dashboard.Click
        populate_dashboard_slide()
    End Sub
    Private Sub tsmiUpdate_version_Click(sender As Object, e As EventArgs) Handles tsmiUpdate_version.Click
        'Starting the loader and tries the download new version
        Loader.get_new_version_loader()
    End Sub
    Private Sub tsmiClear_startfile_Click(sender As Object, e As EventArgs) Handles tsmiClear_startfile.Click
        clear_start_ini(Nothing)
    End Sub

    ''' <summary>
    ''' Rebuilds the select-dashboard submenu and the name-to-id map from the service list. A
    ''' duplicate name makes Dictionary.Add throw, which ends the loop in the Catch, so later
    ''' dashboards are not listed. Items are handled on MouseUp so that the mouse button can be
    ''' checked.
    ''' </summary>
    Private Sub populate_dashboard_slide()
        Try
            tsmiSelect_dashboard.DropDownItems.Clear()
            dictDashboard_map.Clear()
            Dim dsDashboards As DataSet
            dsDashboards = objws.fensavo_get_available_dashboard_list(StrCompany_id, StrCompany_key, "")
            convertFromLocalToDBTime(dsDashboards)

            If ds_is_valid(dsDashboards) Then
                For Each row As DataRow In dsDashboards.Tables(0).Rows
                    dictDashboard_map.Add(CStr(row.Item("dashboard_name")), CInt(row.Item("record_no")))
                    Dim newMenuItem = New ToolStripMenuItem(row.Item("dashboard_name").ToString)
                    AddHandler newMenuItem.MouseUp, AddressOf Dashboard_MouseUp
                    tsmiSelect_dashboard.DropDownItems.Add(newMenuItem)
                Next
                tsmiSelect_dashboard.DropDownItems.Add(New ToolStripSeparator())
            End If

        Catch ex As Exception
            logg("Exception in frmDashboard - Populate_attention_slide, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Switches to the clicked dashboard. Every current child is removed from arlShow_graphs and
    ''' disposed first; then, for a left click with a non-negative id, the new id is loaded and
    ''' written to both start files, so the next start opens it. A name missing from the map throws
    ''' and is logged.
    ''' </summary>
    Private Sub Dashboard_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try

            Dim menuitem As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
            Dim new_dashboard_id As Integer = dictDashboard_map.Item(menuitem.Text)
            Dim dashboard_name As String = menuitem.Text
            For Each child As Object In MdiChildren 'Close all previous shown dashboard objects
                arlShow_graphs.Remove(child.object_id)
                child.dispose()

            Next
            If e.Button = System.Windows.Forms.MouseButtons.Left AndAlso Not sender Is Nothing AndAlso new_dashboard_id >= 0 Then
                dashboard_id = new_dashboard_id
                load_dashboard()
                create_standalone_file(company_id, company_key, new_dashboard_id)
            End If
        Catch ex As Exception
            logg("Errors occurred in frmDashboard - Attention_slide_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs as a second Load handler and appends an item with id 8191 to the window's system menu;
    ''' WndProc matches the same id.
    ''' </summary>
    Private Sub add_system_menu_item() Handles Me.Load

        Try
            modSystem_menu_strip.AppendMenu(modSystem_menu_strip.GetSystemMenu(Me.Handle, False),
                                            modSystem_menu_strip.MenuFlags.MF_STRING, 8191, tlFensavo.Tl(855) & " (ctrl + M)") 'Archive

        Catch ex As Exception
            logg("Errors occurred in frmDashboard, add_system_menu_item, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the floating menu for WM_SYSCOMMAND with id 8191, then always passes the message on,
    ''' so the usual system commands keep working.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        If m.Msg = WM_SYSCOMMAND Then
            ' Intercept System Command 
            If m.WParam.ToInt32() = 8191 Then
                showDashboardMenu()
            End If

        End If
        MyBase.WndProc(m)
    End Sub
    ''' <summary>
    ''' Ctrl+M opens the same menu; KeyPreview, set in Load, lets the form see keys before the
    ''' focused child does.
    ''' </summary>
    Private Sub frmCustomerDetails_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True And e.KeyCode = Keys.M Then
            showDashboardMenu()
        End If
    End Sub
    ''' <summary>
    ''' Keeps a single floating menu. A new one is made if none exists or the last one was closed,
    ''' and its window list is filled before it is shown, owned by this form; otherwise the open one
    ''' gets focus.
    ''' </summary>
    Private Sub showDashboardMenu()
        Try
            If frmDashboardMenu Is Nothing OrElse frmDashboardMenu.IsDisposed Then
                frmDashboardMenu = New frmDashboardMenu
                frmDashboardMenu.editMode = bolEdit_mode
                frmDashboardMenu.SeparateWindow = bolSeparate_window
                updateMenuChildList()
                frmDashboardMenu.Show(Me)
            Else
                frmDashboardMenu.Focus()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmDashboard, showDashboardMenu, message : " & ex.Message)
        End Try

    End Sub
    Private Sub tsmiArchive_exit_Click() Handles tsmiArchive_exit.Click, frmDashboardMenu.exitDashboardPressed
        Me.Close()
    End Sub
    Private Sub tsmiPause_update_Click() Handles tsmiPause_update.Click, frmDashboardMenu.pauseUpdatePressed
        'Update the Variable and tooggle the pause state on all the childern forms
        bolPause_object_update = Not bolPause_object_update
        toogle_object_pause_state()

    End Sub
    ''' <summary>
    ''' Pushes the pause flag to each viewer and starts or stops the auto-unpause timer. Because the
    ''' timer calls sit inside the loop, with no children the timer is neither started nor stopped.
    ''' </summary>
    Private Sub toogle_object_pause_state()
        For Each child As Object In MdiChildren
            If TypeOf child Is frmDashboard_object_viewer Then
                child.update_paused = bolPause_object_update
            End If
            If bolPause_object_update Then
                'Starting a new timer that will un pause all the children automaticly
                timObject_update_paused.Interval = 60 * 60 * 1000 '60 minutes
                timObject_update_paused.Start()
            Else
                timObject_update_paused.Stop()
            End If
        Next
    End Sub
    Private Sub timUpdate_paused_Tick(sender As Object, e As EventArgs) Handles timObject_update_paused.Tick
        'Un-Pauses all the children windows every 60th minut

        bolPause_object_update = False
        toogle_object_pause_state()
    End Sub

    ''' <summary>
    ''' Switches to a layer from 1 to 5 other than the current one. Each child's show_layer gets the
    ''' new number inside its own layout suspension, and the layers menu is rebuilt so the check
    ''' mark moves. A number equal to the current layer returns at once, and one outside 1 to 5
    ''' changes no layer.
    ''' </summary>
    Private Sub change_active_layer(new_layer As Integer)
        Try
            If new_layer <> intActive_layer Then
                SuspendLayout()
                If new_layer >= 1 And new_layer <= 5 Then
                    intActive_layer = new_layer

                    'Setting all the children visability
                    For Each child As Object In MdiChildren
                        child.SuspendLayout()
                        child.show_layer(intActive_layer)
                        child.ResumeLayout()
                    Next

                    add_layers_to_menu()

                    ResumeLayout()

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard - Change_active_layer, message: " & ex.Message)
        End Try

    End Sub
    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        showLayerSettings()
    End Sub
    ''' <summary>
    ''' Opens one layer settings form with the image folder and the five current layer settings; a
    ''' second request focuses the open form until settings_closed clears the flag.
    ''' </summary>
    Private Sub showLayerSettings() Handles frmDashboardMenu.layerPressed
        Try
            If Not bolLayer_setting_active Then
                frmLayer_settings = New frmDashboard_layer_settings(strSave_dashboard_image_dir, dictLayerSettings(1), dictLayerSettings(2), dictLayerSettings(3), dictLayerSettings(4), dictLayerSettings(5))
                frmLayer_settings.Show()
                bolLayer_setting_active = True
            Else
                frmLayer_settings.Focus()
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard - showLayerSettings, message: " & ex.Message)
        End Try
    End Sub
    Private Sub settings_closed() Handles frmLayer_settings.FormClosed
        bolLayer_setting_active = False
    End Sub

    ''' <summary>
    ''' One of three FormClosing handlers, next to shut_of_timers_on_form_close and
    ''' dealocate_on_close; it closes the layer settings form together with the dashboard.
    ''' </summary>
    Private Sub form_closing() Handles Me.FormClosing
        'Closing the settings form if open
        If bolLayer_setting_active Then
            frmLayer_settings.Close()
        End If
    End Sub
    ''' <summary>
    ''' Takes the five edited settings from the form's event, saves them all with the image folder
    ''' in one service call, then rebuilds the layers menu so that newly activated or deactivated
    ''' layers appear. The copies held here are replaced even if the save throws.
    ''' </summary>
    Private Sub update_layer_settings(sender As Object, eventArgs As DashboardLayerSettingUpdateEventArgs) Handles frmLayer_settings.update_dashboard
        Try
            dictLayerSettings(1) = eventArgs.layerSetting1
            dictLayerSettings(2) = eventArgs.layerSetting2
            dictLayerSettings(3) = eventArgs.layerSetting3
            dictLayerSettings(4) = eventArgs.layerSetting4
            dictLayerSettings(5) = eventArgs.layerSetting5

            objws.fensavo_set_dashboard_layer_settings_20_0_2(
                StrCompany_id, StrCompany_key, dashboard_id, strSave_dashboard_image_dir,
                dictLayerSettings(1).layerActive, dictLayerSettings(1).timer, dictLayerSettings(1).saveImage, dictLayerSettings(1).sqlQuery,
                dictLayerSettings(2).layerActive, dictLayerSettings(2).timer, dictLayerSettings(2).saveImage, dictLayerSettings(2).sqlQuery,
                dictLayerSettings(3).layerActive, dictLayerSettings(3).timer, dictLayerSettings(3).saveImage, dictLayerSettings(3).sqlQuery,
                dictLayerSettings(4).layerActive, dictLayerSettings(4).timer, dictLayerSettings(4).saveImage, dictLayerSettings(4).sqlQuery,
                dictLayerSettings(5).layerActive, dictLayerSettings(5).timer, dictLayerSettings(5).saveImage, dictLayerSettings(5).sqlQuery)

            add_layers_to_menu()
        Catch ex As Exception
            logg("Errors occurred in frmDashboard - save_layer_settings, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the layers submenu: one item per active layer, checked for the one shown, then a
    ''' settings item in edit mode and a pause item at the end. Each lambda captures its own
    ''' pair.Key, since VB gives a For Each variable a fresh copy on each iteration.
    ''' </summary>
    Private Sub add_layers_to_menu()


        tsmiLayers.DropDownItems.Clear()
        'For each layer, add a menuItem to be able to change layer
        For Each pair As KeyValuePair(Of Integer, DashboardLayerSettings) In dictLayerSettings
            If pair.Value.layerActive Then
                Dim layerMenuItem As ToolStripMenuItem = New ToolStripMenuItem(tlFensavo.Tl(4080) & " " & pair.Key)
                If pair.Key = intActive_layer Then
                    layerMenuItem.CheckState = CheckState.Checked
                End If
                AddHandler layerMenuItem.Click, Sub() change_active_layer(CInt(pair.Key))
                tsmiLayers.DropDownItems.Add(layerMenuItem)
            End If
        Next
        If bolEdit_mode Then
            Dim layerSettingsMenuItem As ToolStripMenuItem = New ToolStripMenuItem(tlFensavo.Tl(45))
            AddHandler layerSettingsMenuItem.Click, AddressOf SettingsToolStripMenuItem_Click
            tsmiLayers.DropDownItems.Add(layerSettingsMenuItem)
        End If

        Dim pauseLayerMenuItem As ToolStripMenuItem = New ToolStripMenuItem(tlFensavo.Tl(2338))
        ' pause_layer_update toggles, so the same item both pauses and resumes the rotation.
        AddHandler pauseLayerMenuItem.Click, Sub() pause_layer_update()
        tsmiLayers.DropDownItems.Add(pauseLayerMenuItem)

    End Sub
    ''' <summary>
    ''' Drives the layer rotation: it stops the timer, moves to the layer that find_next_layer
    ''' chooses, and restarts the timer with that layer's time in seconds, so 20 gives 20000 ms.
    ''' When that layer has saveImage set, tmrScreenshot is started to capture it once. The first
    ''' tick also closes the loading message.
    ''' </summary>
    Private Sub reset_layer_timer(sender As Object, e As EventArgs) Handles timLayer_counter.Tick

        Try
            tsmLoad_dashboard_message.close_prematurley()

            'Sending the owner of the form to the back, to make this form shown on top.
            'In this way, only this form will be changed when switching layer
            If bolSeparate_window Then
                TopMost = True
                TopMost = False
            End If


            If Not Me Is Nothing Then
                timLayer_counter.Stop()
                Dim new_layer As Integer = find_next_layer()

                change_active_layer(new_layer)

                timLayer_counter.Interval = (dictLayerSettings(new_layer).timer * 1000)
                timLayer_counter.Start()
                If dictLayerSettings(new_layer).saveImage Then
                    tmrScreenshot.Start()
                End If
            End If
        Catch ex As Exception
            logg("exception in frmDashboard - reset_layer_timer, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Picks the next layer among those whose evaluateLayerActiveSqlQuery returns True: the
    ''' smallest key above the current layer, else the smallest key below it, else the current
    ''' layer, with 6 meaning none was found. Example with layers 1, 3 and 5 passing: current 3
    ''' gives 5, current 5 wraps to 1, and current 0 gives 1.
    ''' </summary>
    Public Function find_next_layer() As Integer
        'Finding the next active layer
        Dim pre_layer As Integer = 6
        Dim next_layer As Integer = 6

        For Each pair As KeyValuePair(Of Integer, DashboardLayerSettings) In dictLayerSettings
            If pair.Value.evaluateLayerActiveSqlQuery() Then
                If pair.Key < intActive_layer Then
                    If pair.Key < pre_layer Then
                        pre_layer = pair.Key
                    End If
                ElseIf pair.Key > intActive_layer Then
                    If pair.Key < next_layer Then
                        next_layer = pair.Key
                    End If
                End If
            End If
        Next
        Dim new_layer As Integer
        If pre_layer = 6 And next_layer = 6 Then
            new_layer = intActive_layer
        ElseIf next_layer <> 6 Then
            new_layer = next_layer
        Else
            new_layer = pre_layer
        End If
        Return new_layer

    End Function
    ''' <summary>
    ''' Toggles the rotation. Pausing stops the layer timer and starts a one-hour timer that
    ''' restarts it; resuming restarts the layer timer with its last interval and cancels the
    ''' one-hour timer.
    ''' </summary>
    Private Sub pause_layer_update()
        bolPause_layer_update = Not bolPause_layer_update
        If bolPause_layer_update Then
            timLayer_counter.Stop()

            'Start a new timer that will start the update automatically
            timLayer_update_paused.Interval = 60 * 60 * 1000
            timLayer_update_paused.Start()
        Else
            timLayer_counter.Start()
            timLayer_update_paused.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Ends a layer pause after one hour; the timer stops itself, so it fires once per pause.
    ''' </summary>
    Private Sub timLayer_update_paused_Tick(sender As Object, e As EventArgs) Handles timLayer_update_paused.Tick
        timLayer_update_paused.Stop()
        bolPause_layer_update = False
        If Not bolPause_layer_update Then
            timLayer_counter.Start()
        Else
            timLayer_counter.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Stops the layer, layer-pause and object-pause timers so that none of them ticks against a
    ''' closing form.
    ''' </summary>
    Private Sub shut_of_timers_on_form_close() Handles Me.FormClosing
        timLayer_counter.Stop()
        timLayer_update_paused.Stop()
        timObject_update_paused.Stop()
    End Sub

    ''' <summary>
    ''' Draws the background image stretched over the MDI client's client area on each paint; errors
    ''' while drawing are ignored.
    ''' </summary>
    Private Sub frmDashboard_paint(sender As Object, e As EventArgs) Handles mdiClient.Paint

        Try
            If bolBackground_image And imgBackground_image IsNot Nothing And mdiClient IsNot Nothing Then

                Dim height As Integer = mdiClient.ClientSize.Height
                Dim width As Integer = mdiClient.ClientSize.Width


                mdiClient.CreateGraphics().DrawImage(imgBackground_image, New Rectangle(New Point(0, 0), New Point(width, height)))
                force_redraw = False


            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Frees the background image when the form closes.
    ''' </summary>
    Private Sub dealocate_on_close() Handles Me.FormClosing
        If imgBackground_image IsNot Nothing Then
            imgBackground_image.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Set when children change and on resize, and cleared after a paint.
    ''' </summary>
    Private force_redraw As Boolean = False
    ''' <summary>
    ''' Redraws the background, then either moves the baseline or rescales children. In edit mode,
    ''' while first_time is False, the current size becomes starting_size, so saved coordinates are
    ''' taken in this frame. Otherwise, unless the form is minimized or no size has been recorded
    ''' yet, each child gets its standard bounds times the current size over starting_size. Example:
    ''' starting 1000 by 800 and now 1500 by 800, a standard x of 200 and width of 300 become 300
    ''' and 450.
    ''' </summary>
    Private Sub frmDashboard_ClientSizeChanged(sender As Object, e As EventArgs) Handles Me.ClientSizeChanged
        Try

            If bolBackground_image And imgBackground_image IsNot Nothing And mdiClient IsNot Nothing Then

                Dim height As Integer = mdiClient.Height
                Dim width As Integer = mdiClient.Width

                mdiClient.CreateGraphics().DrawImage(imgBackground_image, New Rectangle(New Point(0, 0), New Point(width, height)))
                force_redraw = True

            End If

            If bolEdit_mode And Not first_time Then
                starting_size.X = MyBase.Width
                starting_size.Y = MyBase.Height
            Else
                If WindowState = FormWindowState.Minimized Then
                Else
                    If Not old_height = 0 And Not old_width = 0 Then

                        Dim scale_factor_x As Double = MyBase.Width / starting_size.X
                        Dim scale_factor_y As Double = MyBase.Height / starting_size.Y

                        Dim temp_state As Boolean = False
                        For Each obj As Object In MyBase.MdiChildren
                            ' Maximized children are made normal for the move and maximized again
                            ' afterwards, so their normal bounds also follow the new scale.
                            If obj.windowstate = FormWindowState.Maximized Then
                                obj.windowstate = FormWindowState.Normal
                                temp_state = True
                            End If
                            obj.location = New Point(obj.intStandard_posx * scale_factor_x, obj.intStandard_posy * scale_factor_y)
                            obj.size = New Point(obj.intStandard_width * scale_factor_x, obj.intStandard_height * scale_factor_y)

                            Dim tempChild As frmDashboard_object_viewer = TryCast(obj, frmDashboard_object_viewer)
                            If tempChild IsNot Nothing Then
                                tempChild.UpdateTextScaleFactor(scale_factor_y)
                            End If

                            Try
                                obj.scaleFactorX = scale_factor_x
                                obj.scaleFactorY = scale_factor_y
                            Catch

                            End Try


                            obj.refresh()
                            If temp_state Then
                                obj.windowstate = FormWindowState.Maximized
                                temp_state = False
                            End If

                        Next


                    End If
                    ' Recorded on every resize that is not minimized, so the zero check passes
                    ' from then on.
                    old_height = MyBase.Height
                    old_width = MyBase.Width
                End If
            End If

            logg("frmDashboard_ClientSizeChanged, " & vbNewLine &
                 "starting_size_x: " & CStr(starting_size.X) & vbNewLine &
                 "starting_size_y: " & CStr(starting_size.Y) & vbNewLine &
                 "client_size_width: " & CStr(Me.ClientSize.Width) & vbNewLine &
                 "ClientSize_height: " & CStr(Me.ClientSize.Height))
        Catch ex As Exception
            logg("exception in frmDashboard - frmDashboard_ClientSizeChanged, message: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The local arrays shadow the fields, so the reloaded layout is applied once and not kept.
    ''' Passing True makes load_child_settings clear first_time, and the saved flag is forced to
    ''' True after the load has set it.
    ''' </summary>
    Private Sub tsmiLoad_layout_Click(sender As Object, e As EventArgs) Handles tsmiLoad_layout.Click
        'Reload the ini file in a manual way.
        Dim all_setting()() As String
        Dim height_scale As Double
        load_dashboard_settings(all_setting, height_scale, True)
        bolSettings_exist = True
        load_child_settings(all_setting, height_scale, True)
    End Sub
    ''' <summary>
    ''' On each tick, sends one UDP datagram with this executable's path as ASCII to port 1945 on
    ''' the loopback address, through a new socket that is closed after the send. Only
    ''' separate-window mode starts the timer, and tsmiStop_heartbeat stops it.
    ''' </summary>
    Private Sub heartbeat() Handles tmrHeartbeat.Tick
        Try
            Dim i_listening_port As Int32 = 1945
            Dim i_machine_name As String = System.Windows.Forms.Application.ExecutablePath
            Dim theSocket As New Net.Sockets.Socket(
                                             Net.Sockets.AddressFamily.InterNetwork,
                                             Net.Sockets.SocketType.Dgram,
                                             Net.Sockets.ProtocolType.Udp)
            Dim theIPAddress As IPAddress = IPAddress.Loopback
            Dim theIPEndPoint As New IPEndPoint(theIPAddress, i_listening_port)
            Dim theBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(i_machine_name)

            theSocket.SendTo(theBytes, theIPEndPoint)
            theSocket.Close()
            theSocket.Dispose()

        Catch ex As Exception
            logg("Exception in frmScheduler - bgwHeart_beat_DoWork, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads ForceQueue and DefaultConsent under the Windows Error Reporting keys in
    ''' HKEY_LOCAL_MACHINE, and if either is missing writes 1 to both. Opening these keys for
    ''' writing needs administrator rights, and any failure, including a missing key, is swallowed
    ''' by the empty Catch.
    ''' </summary>
    Private Sub check_registry_settings()
        Try
            Dim regceK_force_queue As Object = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\Windows Error Reporting", True).GetValue("ForceQueue")
            Dim regceK_consent As Object = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\Windows Error Reporting\Consent", True).GetValue("DefaultConsent")
            If regceK_force_queue Is Nothing Or regceK_consent Is Nothing Then
                Dim regceK_object_1 As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\Windows Error Reporting", True)
                regceK_object_1.CreateSubKey("ForceQueue")
                regceK_object_1.SetValue("ForceQueue", 1)
                regceK_object_1.Close()
                Dim regceK_object_2 As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\Windows Error Reporting\Consent", True)
                regceK_object_2.CreateSubKey("DefaultConsent")
                regceK_object_2.SetValue("DefaultConsent", 1)
                regceK_object_2.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Ends the process at once with a message naming the sender and the exception. FailFast does
    ''' not return, so the call in Finally runs only if building that message throws, for example
    ''' when sender is Nothing.
    ''' </summary>
    Public Shared Sub UIThread_exception(sender As Object, t As ThreadExceptionEventArgs)
        Try
            Environment.FailFast("UIThread_exception occurred, causing object : " & sender.ToString & ", of type : " & sender.GetType.ToString & "message : " & t.Exception.Message.ToString)
        Catch
        Finally
            ' Exit the program immediately
            Environment.FailFast("UIThread_exception : This piece of code should never be run under normal circumstances, we've already invoked FailFast once!")

        End Try
    End Sub

    ''' <summary>
    ''' Captures the form's client area from the screen, so anything covering the window is captured
    ''' too. It saves the capture as BMP, JPEG and PNG under fixed current names in the Dashboard
    ''' folder, then copies each file to the screenshot folder as name_layerN, for example
    ''' Hall_layer2.png for dashboard Hall on layer 2, overwriting older copies. Copy failures are
    ''' ignored, and other failures are logged.
    ''' </summary>
    Private Sub save_dashboard_screenshot()
        Try
            Dim current_path As String = strDashboard_dir & "\current.bmp"
            Dim current_jpeg_path As String = strDashboard_dir & "\current.jpeg"
            Dim current_png_path As String = strDashboard_dir & "\current.png"
            Dim target_path As String = strSave_dashboard_image_dir & "\" & strDashboard_name & "_layer" & intActive_layer & ".bmp"
            Dim target_jpeg_path As String = strSave_dashboard_image_dir & "\" & strDashboard_name & "_layer" & intActive_layer & ".jpeg"
            Dim target_png_path As String = strSave_dashboard_image_dir & "\" & strDashboard_name & "_layer" & intActive_layer & ".png"
            If Not System.IO.Directory.Exists(strSave_dashboard_image_dir) Then
                System.IO.Directory.CreateDirectory(strSave_dashboard_image_dir)
            End If

            If Not System.IO.Directory.Exists(strDashboard_dir) Then
                System.IO.Directory.CreateDirectory(strDashboard_dir)
            End If

            Try
                If File.Exists(current_path) Then File.Delete(current_path)
            Catch ex As Exception

            End Try


            Using bmp As Bitmap = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height)

                Using g As Graphics = Graphics.FromImage(bmp)
                    g.CopyFromScreen(Me.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
                End Using
                ' now save your bitmap in a file

                bmp.Save(current_jpeg_path, Imaging.ImageFormat.Jpeg)
                bmp.Save(current_png_path, Imaging.ImageFormat.Png)
                bmp.Save(current_path, Imaging.ImageFormat.Bmp)

            End Using

            Try

                If File.Exists(current_path) Then File.Copy(current_path, target_path, True)
                If File.Exists(current_jpeg_path) Then File.Copy(current_jpeg_path, target_jpeg_path, True)
                If File.Exists(current_png_path) Then File.Copy(current_png_path, target_png_path, True)


            Catch ex As Exception

            End Try


        Catch ex As Exception
            logg("exception in frmDashboard - save_dashboard_screenshot, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' One capture per layer switch: the tick stops the timer before capturing, and
    ''' reset_layer_timer starts it again only for layers with saveImage set.
    ''' </summary>
    Private Sub tmrScreenshot_Tick(sender As Object, e As EventArgs) Handles tmrScreenshot.Tick
        tmrScreenshot.Stop()
        save_dashboard_screenshot()
    End Sub

    ''' <summary>
    ''' Stops the heartbeat for the rest of this session.
    ''' </summary>
    Private Sub tsmiStop_heartbeat_Click(sender As Object, e As EventArgs) Handles tsmiStop_heartbeat.Click
        tmrHeartbeat.Stop()
    End Sub

    ''' <summary>
    ''' Fires once, 5 seconds after the objects load and after the children are placed. It applies
    ''' the user's saved location, size and state, or else the start size and state, raises
    ''' DashboardLoaded, then passes the final scale factors to each child and calls its
    ''' after_initial_scaling hook.
    ''' </summary>
    Private Sub delay_windowstate_Tick(sender As Object, e As EventArgs) Handles tmrDelay_windowstate.Tick
        Try
            tmrDelay_windowstate.Interval = 10000
            tmrDelay_windowstate.Stop()
            ' A saved user location of exactly 0, 0 is also IsEmpty and falls back to
            ' starting_size. Without a saved dashboard entry the form keeps its own size and state.
            If Not user_location.IsEmpty Then
                Me.Location = user_location
                Me.Size = user_size
                Me.WindowState = user_state

            ElseIf runDelayedWindowState Then
                Me.Size = starting_size
                Me.WindowState = starting_state
            End If

            runDelayedWindowState = False

            RaiseEvent DashboardLoaded()

            logg("dashboard Delayed Starting size: " & starting_size.X & " - " & starting_size.Y)
            logg("dashboard Delayed Starting state: " & starting_state)
            logg("dashboard Delayed current size: " & Me.Width & " - " & Me.Height)

            logg("-------------------")

            Try

                ' Same ratio as in the resize handler; the inner Catch skips children that lack
                ' these members.
                Dim scale_factor_x As Double = MyBase.Width / starting_size.X
                Dim scale_factor_y As Double = MyBase.Height / starting_size.Y

                For Each obj As Object In MyBase.MdiChildren
                    Try
                        obj.scaleFactorX = scale_factor_x
                        obj.scaleFactorY = scale_factor_y
                        obj.after_initial_scaling()
                    Catch ex1 As Exception

                    End Try

                Next
            Catch ex As Exception

            End Try

        Catch ex As Exception
            logg("exception in frmDashboard - delay_windowstate_Tick, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Stores the host's data set and forwards the same instance to each viewer that uses external
    ''' data; this happens only while UseExternalDataSource is True and the set passes ds_is_valid.
    ''' </summary>
    Public Sub UpdateDataSource(dataSource As DataSet) Implements IFensavoDashboard.UpdateDataSource
        Try
            dsDataSource = dataSource
            If ds_is_valid(dsDataSource) AndAlso UseExternalDataSource Then
                For Each child In MdiChildren
                    Dim doc_child As frmDashboard_object_viewer = TryCast(child, frmDashboard_object_viewer)
                    If doc_child IsNot Nothing AndAlso doc_child.UseDashboardExternalDataSource Then
                        doc_child.UpdateData(dsDataSource)
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exceprion occured in frmDashboard - UpdateDataSource, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Handler for each viewer's ObjectClicked; it relays the message to the host through
    ''' ChildClicked.
    ''' </summary>
    Public Sub ChildClickInvoked(message As String)
        RaiseEvent ChildClicked(message)
    End Sub

    ''' <summary>
    ''' Keeps the synchronizer's map from record number to file name, so add_graph can pass it to
    ''' later viewers, and hands it to every open child; children without the property are skipped.
    ''' </summary>
    Private Sub ImagesSyncronized() Handles syncFilesToApplication.FilesSynchronized

        Try
            dictImageRecordNoToFileName = syncFilesToApplication.RecordNoToFileName

            For Each child As Object In MdiChildren
                Try

                    child.ImageRecordNoToFileName = dictImageRecordNoToFileName

                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            logg("Exceprion occured in frmDashboard - ImagesSyncronized, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends the current MDI children to the floating menu when it is open; it handles childChanged
    ''' and each viewer's object_updated.
    ''' </summary>
    Private Sub updateMenuChildList() Handles Me.childChanged
        Try
            If frmDashboardMenu IsNot Nothing AndAlso Not frmDashboardMenu.IsDisposed Then
                frmDashboardMenu.updateMdiList(MdiChildren)
            End If
        Catch ex As Exception
            logg("Exceprion occured in frmDashboard - updateMenuChildList, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the fields edited in the menu to each child whose record_no matches; children are
    ''' late bound, so each one must expose record_no.
    ''' </summary>
    Private Sub updateChildFromMenu(record_no As Integer, name As String, description As String, type As String, location As Point,
                                    size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean,
                                    header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String,
                                    background_color As String, borderless As Boolean, splitter_position As Integer) Handles frmDashboardMenu.rowDataUpdated
        Try
            For Each child As Object In MdiChildren
                If child.record_no = record_no Then
                    child.updateObjectFromMenu(name, description, type, location, size, update_frequency, machine_id, header_text_active, header_text, header_text_font,
                                      header_text_size, header_text_color, background_color, borderless, splitter_position)
                End If
            Next
        Catch ex As Exception
            logg("Exceprion occured in frmDashboard - updateMenuChildList, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the five layer flags from the menu to each child with a matching record number.
    ''' </summary>
    Private Sub updateChildLayerFromMenu(record_no As Integer, layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Handles frmDashboardMenu.rowLayerDataUpdated
        Try
            For Each child As Object In MdiChildren
                If child.record_no = record_no Then
                    child.updateChildLayersFromMenu(layer1, layer2, layer3, layer4, layer5)
                End If
            Next
        Catch ex As Exception
            logg("Exceprion occured in frmDashboard - updateMenuChildList, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same switch as Dashboard_MouseUp, for a choice made in the floating menu: all children are
    ''' disposed first, and only a non-negative id is loaded and written to the start files.
    ''' </summary>
    Private Sub dashboardSelected(dashboardID As Integer) Handles frmDashboardMenu.DashboardSelectedPressed
        Try
            For Each child As Object In MdiChildren 'Close all previous shown dashboard objects
                arlShow_graphs.Remove(child.object_id)
                child.dispose()
            Next
            If dashboardID >= 0 Then
                dashboard_id = dashboardID
                load_dashboard()
                create_standalone_file(company_id, company_key, dashboardID)
            End If
        Catch ex As Exception
            logg("Errors occurred in frmDashboard - dashboardSelected, message : " & ex.Message)
        End Try
    End Sub

    Private Sub clearStartFile() Handles frmDashboardMenu.clearStartfilePressed
        clear_start_ini(Nothing)

    End Sub

    Private Sub DownloadNewVersion() Handles frmDashboardMenu.DownloadNewVersion
        Loader.get_new_version_loader()

    End Sub

    ''' <summary>
    ''' Polls the status-view overview on the background worker; a tick that arrives while a
    ''' download is running is skipped, so requests never overlap.
    ''' </summary>
    Private Sub tmrDataManager_Tick(sender As Object, e As EventArgs) Handles tmrDownloadStatusViewClient.Tick
        If Not bgwDownloadStatusViewClient.IsBusy Then
            bgwDownloadStatusViewClient.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only stores the result. A failed call leaves the previous result
    ''' in place, which RunWorkerCompleted then hands out again.
    ''' </summary>
    Private Sub bgwDownloadStatusViewClient_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDownloadStatusViewClient.DoWork
        Try
            dsStatusViewClient = objws.fensavo_get_overview_client_3_0_Q(StrCompany_id, StrCompany_key, "All", "dashboard", "Today", "all", "")
        Catch ex As Exception
            logg("Errors occurred in frmDashboard - dashboardSelected, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. Each viewer that asks for status data, and each one implementing
    ''' IDashboardStatusViewClient, gets its own Copy of the data set, so no two children share one
    ''' instance. For companies 5004 and 1001, the count of stopped machines then drives the signal
    ''' light.
    ''' </summary>
    Private Sub bgwDownloadStatusViewClient_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwDownloadStatusViewClient.RunWorkerCompleted
        If dsStatusViewClient IsNot Nothing Then
            For Each child In MdiChildren
                Dim doc_child As frmDashboard_object_viewer = TryCast(child, frmDashboard_object_viewer)
                If doc_child IsNot Nothing AndAlso doc_child.UseDashboardStatusViewClient Then
                    doc_child.UpdateData(dsStatusViewClient.Copy())
                End If
                If TypeOf doc_child Is IDashboardStatusViewClient Then
                    CType(doc_child, IDashboardStatusViewClient).StatusViewClient = dsStatusViewClient.Copy()
                End If
            Next
        End If

        If StrCompany_id = "5004" Or StrCompany_id = "1001" Then
            ReadMachineStatus()
        End If
    End Sub
    ''' <summary>
    ''' Viewer event handler; because the property latches, only a True value has any effect.
    ''' </summary>
    Public Sub evtUseStatusViewClient(status As Boolean)
        DownloadStatusViewClient = status
    End Sub


    ''' <summary>
    ''' Counts rows with status S whose machine id belongs to one of the open viewers, collecting
    ''' each viewer's machine id once. Example: viewers on machines A and B with rows A:S, B:R and
    ''' C:S give 1.
    ''' </summary>
    Private Sub ReadMachineStatus()
        Try
            Dim machineIds As New System.Collections.Generic.List(Of String)
            For Each child In MdiChildren
                Dim doc_child As frmDashboard_object_viewer = TryCast(child, frmDashboard_object_viewer)
                If doc_child IsNot Nothing Then
                    Dim machine_id As String = doc_child.machine_id
                    If Not machineIds.Contains(machine_id) Then
                        machineIds.Add(machine_id)
                    End If
                End If
            Next
            Dim StoppedMachines As Integer = 0
            For Each row As DataRow In dsStatusViewClient.Tables(0).Rows
                Dim machine_id As String = CStr(row.Item("machine_id"))
                If machineIds.Contains(machine_id) AndAlso CStr(row.Item("status")) = "S" Then
                    StoppedMachines += 1
                End If
            Next

            UpdateLights(StoppedMachines)

        Catch ex As Exception
            logg("Exception occured in frmDashboard - ReadMachineStatus, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Last count sent to the light; the -1 start value means the first count is always sent.
    ''' </summary>
    Dim OldStoppedMachines As Integer = -1
    ''' <summary>
    ''' Sends a new light setting only when the count changes: 0 maps to color value 0, 1 to 4, 2 to
    ''' 4 flashing, and 3 or more to 1.
    ''' </summary>
    Private Sub UpdateLights(StoppedMachines As Integer)
        Try
            If StoppedMachines = OldStoppedMachines Then Exit Sub
            Dim MachineStatuscolor As Integer
            Dim Flashing As Boolean = False

            If StoppedMachines = 0 Then
                MachineStatuscolor = 0
            ElseIf StoppedMachines = 1 Then
                MachineStatuscolor = 4
            ElseIf StoppedMachines = 2 Then
                MachineStatuscolor = 4
                Flashing = True
            Else
                MachineStatuscolor = 1
            End If

            SetLight(MachineStatuscolor, Flashing)
            OldStoppedMachines = StoppedMachines

        Catch ex As Exception
            logg("Exception occured in frmDashboard - UpdateLights, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates and initializes a new Tl50UsbDotNet object on each call and sets segment 0, with
    ''' animation value 7 when flashing and 1 otherwise, the given color, and fixed values for the
    ''' remaining arguments.
    ''' </summary>
    Private Sub SetLight(color As Integer, flashing As Boolean)
        Try
            Dim Flashingint As Integer

            If flashing = True Then
                Flashingint = 7
            Else
                Flashingint = 1
            End If

            Dim obj As New Tl50UsbDotNet.Tl50UsbDotNet()
            obj.Init()
            obj.SetSegment(0, CType(Flashingint, Tl50UsbDotNet.Tl50UsbDotNet.SegmentAnimation), CType(color, Tl50UsbDotNet.Tl50UsbDotNet.Color), CType(0, Tl50UsbDotNet.Tl50UsbDotNet.Intensity), CType(0, Tl50UsbDotNet.Tl50UsbDotNet.Speed), CType(2, Tl50UsbDotNet.Tl50UsbDotNet.FlashPattern), CType(4, Tl50UsbDotNet.Tl50UsbDotNet.Color), CType(0, Tl50UsbDotNet.Tl50UsbDotNet.Intensity), CType(1, Tl50UsbDotNet.Tl50UsbDotNet.RotationalDirection))


        Catch ex As Exception
            logg("Exception occured in frmDashboard - SetLight, message: " & ex.Message)
        End Try

    End Sub

End Class
