' Hosts an overview grid (ucOverviewTable) as a dashboard tile and passes its data, layout, header
' settings and mouse input on to the dashboard that owns it. The owner calls initialize first,
' which stores the saved layout and header values and builds the grid. load_data or UpdateData
' then fills dsDataset, and UpdateObject binds its first table. It applies the saved layout once,
' on the first valid dataset, and translates the column captions on every call. Header, border and
' splitter edits from frmSettings each update one private field and then raise
' header_setting_changed with all six values. Grid mouse presses are hit-tested: some go to the
' control's own MouseDown handling and the rest are raised as object_mouse_down.
Imports System.IO
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

''' <summary>
''' Implements IDashboardObject, so the dashboard drives it through LoadData, UpdateData,
''' UpdateObject and updateChildFromMenu instead of calling load_data directly.
''' </summary>
Public Class ucDashboard_overview
    Implements IDashboardObject

    ''' <summary>
    ''' These three events are raised both for this control's own mouse events and for the grid's,
    ''' so sender may be this control or the grid control.
    ''' </summary>
    Event object_mouse_down(sender As Object, e As MouseEventArgs)
    Event object_mouse_move(sender As Object, e As MouseEventArgs)
    Event object_mouse_up(sender As Object, e As MouseEventArgs)
    Public Event ObjectClicked As IDashboardObject.ObjectClickedEventHandler Implements IDashboardObject.ObjectClicked

    ''' <summary>
    ''' Header state kept between settings edits; every header_setting_changed event carries all of
    ''' these fields at once, not only the one that changed.
    ''' </summary>
    Private bolShow_header As Boolean = False
    Private strHeader_text As String = ""
    Private fntHeader_font As New Font("arial", 10)
    Private colHeader_color As Color = Color.Black
    Private intSplitter_position As Integer = 0
    Private bolBorderless As Boolean = False

    ''' <summary>
    ''' Declared WithEvents, so its events drive save_layout and the *_changed handlers, and
    ''' update_parent_position_and_size writes into its spin editors.
    ''' </summary>
    Friend WithEvents frmSettings As frmDashboard_object_settings2

    ''' <summary>
    ''' Tested as a condition in update_parent_position_and_size; while it is False, position and
    ''' size updates are not copied into frmSettings.
    ''' </summary>
    Dim bolSettings_window_active As Object = False

    ''' <summary>
    ''' Grid layout XML; an empty string (or Nothing, which VB compares equal to "") makes
    ''' apply_layout build the default layout.
    ''' </summary>
    Dim strXmlLayout1 As String
    ''' <summary>
    ''' Column-header flag stored as text, "True" or "False", as produced by get_xmlLayout2.
    ''' </summary>
    Dim strXmlLayout2 As String

    Public Event open_settings()
    Public Event update_position_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer)
    Public Event save_settings()
    Public Event splitter_setting_updated(position As Integer)
    Public Event button_remove_object_pressed()
    Public Event header_setting_changed(show_header As Boolean, header_text As String, header_font As Font, header_color As Color, borderless As Boolean, splitter_position As Integer)

    Friend WithEvents ucOverview As ucOverviewTable

    Dim lngTimestamp As Long

    Dim bolEdit_mode As Boolean

    Dim strTitle As String
    Dim strType As String
    Dim strSql_query As String = ""
    Dim strSql_datasource As String = ""
    Dim ttTranslate_table As New Translate_Tables

    ''' <summary>
    ''' Cleared on the first UpdateObject call that has a valid dataset, so the saved layout and
    ''' forced layout are applied once, after the grid has first received a data source.
    ''' </summary>
    Dim first_time As Boolean = True

    Dim bolUseDashboardDataSource As Boolean = False

    Dim dsDataset As DataSet

    Public Event showGridColumnHeadersUpdated(showColumnHeaders As Boolean)

    Dim bolShowGridColumnHeaders As Boolean = True

    ''' <summary>
    ''' Setting this before initialize has created ucOverview throws inside the Try and is ignored,
    ''' but the field is still stored and the event is still raised.
    ''' </summary>
    Public Property showGridColumnHeaders As Boolean
        Get
            Return bolShowGridColumnHeaders
        End Get
        Set(value As Boolean)
            bolShowGridColumnHeaders = value

            Try
                Me.ucOverview.gvGrid_view.OptionsView.ShowColumnHeaders = bolShowGridColumnHeaders
            Catch ex As Exception

            End Try

            RaiseEvent showGridColumnHeadersUpdated(bolShowGridColumnHeaders)
        End Set
    End Property

    Public bolUseDashboardStatusViewClient As Boolean = False
    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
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

    Dim bolObjectVisibleInCurrentLayer As Boolean = True
    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ' Layer visibility shows or hides the whole parent form, not only this control, so the
            ' control must already be placed on a form when this is set.
            Me.ParentForm.Visible = ObjectVisibleInCurrentLayer
        End Set
    End Property

    ''' <summary>
    ''' Must run before apply_layout, UpdateObject or the mouse handlers, because it creates
    ''' ucOverview; a font name or size that Font rejects throws here without being caught.
    ''' </summary>
    Public Sub initialize(ByVal edit_mode As Boolean, ByVal xmllayout1 As String, ByVal xmllayout2 As String, ByVal title As String, ByVal type As String, ByVal sql_query As String, ByVal sql_datasource As String, ByVal background_color As String, ByVal show_header As Boolean, ByVal header_text_color As String, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal splitter_position As Integer, ByVal borderless As Boolean)

        bolEdit_mode = edit_mode
        strXmlLayout1 = xmllayout1
        strXmlLayout2 = xmllayout2
        strTitle = title
        strType = type
        strSql_query = sql_query
        strSql_datasource = sql_datasource

        bolShow_header = show_header
        strHeader_text = header_text
        fntHeader_font = New Font(header_text_font, header_text_size)
        colHeader_color = Color.FromName(header_text_color)
        intSplitter_position = splitter_position
        bolBorderless = borderless

        ' Loaded before any UpdateObject call, which uses this table for every column caption.
        ttTranslate_table.load_translation()


        ucOverview = New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "overview")
        ucOverview.custom_overview_menu_name = "machine_overview"
        ucOverview.Dock = DockStyle.Fill
        Me.Controls.Add(ucOverview)
        ucOverview.is_dashboard_object = True
        ' Passes the edit mode on to the grid; apply_forced_layout later passes the same flag
        ' again.
        ucOverview.update_dashboard_rights(bolEdit_mode)

        ' Turns off highlighting of the focused cell and row; UpdateObject sets these again after
        ' each binding, following ClearSelection.
        ucOverview.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
        ucOverview.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = False
        ucOverview.gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False


    End Sub

    Public Sub apply_layout()

        Try
            ' With no saved layout, every column is hidden except machine_id. If the grid has no
            ' machine_id column, the exception is logged and the header flag below is not applied.
            If strXmlLayout1 = "" Then
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.ucOverview.gvGrid_view.Columns
                    col.Visible = False
                Next

                Me.ucOverview.gvGrid_view.Columns("machine_id").Visible = True

            Else
                ' The XML text is encoded as UTF-8 bytes into a memory stream, because
                ' RestoreLayoutFromStream reads a stream rather than a string.
                Me.ucOverview.gvGrid_view.RestoreLayoutFromStream(New MemoryStream(Encoding.UTF8.GetBytes(strXmlLayout1)))
                Me.ucOverview.gvGrid_view.HideCustomization()
            End If

            ' The text is implicitly converted to Boolean, so "True" or "False" works; any other
            ' text throws, and the exception is logged.
            If strXmlLayout2 <> "" Then
                showGridColumnHeaders = strXmlLayout2
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - apply_layout, Exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Called right after apply_layout in UpdateObject, so the grid's forced dashboard settings win
    ''' over the restored layout.
    ''' </summary>
    Public Sub apply_forced_layout()
        Me.ucOverview.forced_dashboard_update(bolEdit_mode)
    End Sub

    Public Function save_user_specific_settings() As String

        Dim strSettings As String = ""

        Return strSettings

    End Function

    Public Function load_settings(ByVal settings() As String) As Integer

        Const setting_length As Integer = 7

        Dim max_length As Integer = settings.Length

        load_settings = setting_length

    End Function

    ''' <summary>
    ''' Refreshes the cached layout from the grid before returning it. On failure the cache becomes
    ''' Nothing, so a later apply_layout falls back to the default layout, with only machine_id
    ''' visible.
    ''' </summary>
    Public Function get_xmlLayout1() As Object

        Try
            strXmlLayout1 = ucOverview.getXmlLayout
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - get_xmlLayout1, error when reading stream for grid xml. Exception: " & ex.Message)
            strXmlLayout1 = Nothing
        End Try

        Return strXmlLayout1

    End Function

    ''' <summary>
    ''' Returns Boolean.ToString, "True" or "False", which apply_layout converts back through
    ''' strXmlLayout2.
    ''' </summary>
    Public Function get_xmlLayout2() As Object
        Return showGridColumnHeaders.ToString
    End Function


    ''' <summary>
    ''' Fetches fresh data itself; the grid shows it only after UpdateObject runs.
    ''' </summary>
    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    ''' <summary>
    ''' Used when the dashboard supplies the data (external data source); as with LoadData, nothing
    ''' is shown until UpdateObject binds it.
    ''' </summary>
    Public Sub UpdateData(ByVal data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub

    ''' <summary>
    ''' Only fills dsDataset; it never touches the grid, so binding and layout work stay in
    ''' UpdateObject.
    ''' </summary>
    Public Sub load_data(Optional ByVal obj As Object = Nothing)

        Try
            ' A supplied object must be a DataSet. If the cast or the web call throws, the
            ' exception is logged and dsDataset keeps its previous value.
            If Not obj Is Nothing Then
                dsDataset = CType(obj, DataSet)
            Else
                dsDataset = objws.fensavo_get_overview_client_3_0_Q(strCompany_id, strCompany_key, "All", "dashboard", "Today", "all", "")
            End If

        Catch ex1 As Exception
            logg("exception in ucDashboard_overview - load_data, message: " & ex1.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Binds only when ds_is_valid accepts dsDataset; otherwise the grid keeps its previous source,
    ''' but the filter panel and selection settings below are still applied.
    ''' </summary>
    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject

        Try
            If modShared.ds_is_valid(dsDataset) Then
                ucOverview.data_source = dsDataset.Tables(0)

                If first_time Then
                    ' Cleared before apply_layout runs, so a layout that fails (apply_layout logs
                    ' and swallows its own errors) is not tried again on later updates.
                    first_time = False
                    apply_layout()
                    apply_forced_layout()
                End If

                ' Runs on every update after the layout, so captions always come from the
                ' translation table keyed by FieldName, whatever captions the restored layout
                ' held.
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.ucOverview.gvGrid_view.Columns
                    col.Caption = ttTranslate_table.translate(col.FieldName)
                Next
            End If

            ' Forced on every update, so a filter panel turned on in the grid does not survive the
            ' next refresh.
            ucOverview.gvGrid_view.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never

            'First clear the selection, then set options for not showing focusedcell or row
            Me.ucOverview.gvGrid_view.ClearSelection()
            Me.ucOverview.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
            Me.ucOverview.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = False
            Me.ucOverview.gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False
        Catch ex As Exception
            logg("exception in ucDashboard_overview - update_control, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The grid's change_location_and_size request is passed on as open_settings; the owner handles
    ''' it.
    ''' </summary>
    Public Sub open_settings_window() Handles ucOverview.change_location_and_size
        RaiseEvent open_settings()
    End Sub

    Private Sub move_control_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        Try
            ' A press that mouse_down leaves to the grid arrives here from MyBase.OnMouseDown with
            ' this control as sender; it starts no drag. For a grid control sender, its first view
            ' is used for the hit test.
            If Not TypeOf sender Is DevExpress.XtraGrid.GridControl Then
                Return
            End If
            Dim info As GridHitInfo = DirectCast(DirectCast(sender, DevExpress.XtraGrid.GridControl).Views(0), DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(New Point(e.X, e.Y))
            ' A press on a column header does nothing here: it is neither passed on nor raised.
            If info.InColumn Then

            Else
                ' Presses on the eight listed hit-test codes go to MyBase.OnMouseDown, and every
                ' other hit raises object_mouse_down with the grid as sender.
                If info.HitTest = CType(20, GridHitTest) Or info.HitTest = CType(1, GridHitTest) Or info.HitTest = CType(2, GridHitTest) Or info.HitTest = CType(3, GridHitTest) Or info.HitTest = CType(5, GridHitTest) Or info.HitTest = CType(23, GridHitTest) Or info.HitTest = CType(31, GridHitTest) Or info.HitTest = CType(24, GridHitTest) Then
                    MyBase.OnMouseDown(e)
                Else
                    RaiseEvent object_mouse_down(sender, e)
                End If
            End If
        Catch ex1 As Exception
            logg("exception in ucDashboard_overview - move_control_MouseDown, message: " & ex1.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Moves and releases are passed on without any hit test, unlike presses.
    ''' </summary>
    Private Sub move_control_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try
            RaiseEvent object_mouse_move(sender, e)
        Catch ex As Exception
            logg("exception in ucDashboard_overview - move_control_MouseMove, message: " & ex.Message)
        End Try

    End Sub
    Private Sub move_control_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        Try
            RaiseEvent object_mouse_up(sender, e)
        Catch ex As Exception
            logg("exception in ucDashboard_overview - move_control_MouseUp, message: " & ex.Message)
        End Try

    End Sub

    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub

    ''' <summary>
    ''' Both the grid's dashboard save request and the settings form's save request end up as the
    ''' one save_settings event.
    ''' </summary>
    Public Sub save_layout() Handles ucOverview.save_settings_dashboard, frmSettings.save_layout
        Try
            RaiseEvent save_settings()
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - save_layout, Exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This and the five handlers below share one pattern: store the single changed value, then
    ''' raise header_setting_changed with all current header fields, so listeners can replace their
    ''' whole header state from each event.
    ''' </summary>
    Public Sub show_header_changed(show_header As Boolean) Handles frmSettings.show_header_changed
        Try
            bolShow_header = show_header
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - show_header_changed, Exception: " & ex.Message)
        End Try

    End Sub

    Public Sub borderless_changed(borderless As Boolean) Handles frmSettings.borderless_changed
        Try
            bolBorderless = borderless
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - borderless_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_text_changed(text As String) Handles frmSettings.header_text_changed
        Try
            strHeader_text = text
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - header_text_changed, Exception: " & ex.Message)
        End Try

    End Sub

    Public Sub header_font_changed(font As Font) Handles frmSettings.header_font_changed
        Try
            fntHeader_font = font
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub header_text_color_changed(col As Color) Handles frmSettings.header_text_color_changed
        Try
            colHeader_color = col
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    Public Sub splitter_position_changed(sp As Integer) Handles frmSettings.splitter_value_changed
        Try
            intSplitter_position = sp
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - header_text_changed, Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the settings form's spin editors are updated here; the splitter_position argument is
    ''' not stored in intSplitter_position.
    ''' </summary>
    Public Sub update_parent_position_and_size(xpos As Integer,
                                               ypos As Integer,
                                               width As Integer,
                                               height As Integer,
                                               splitter_position As Integer)

        If bolSettings_window_active Then
            frmSettings.sePosx.Value = xpos
            frmSettings.sePosy.Value = ypos
            frmSettings.seWidth.Value = width
            frmSettings.seHeight.Value = height
            frmSettings.seSplitter_position.Value = splitter_position
        End If

    End Sub

    ''' <summary>
    ''' Expects sender to be a GridControl and hit-tests against its first view; any other sender
    ''' fails the DirectCast, and the exception is logged. The hit-test rules match
    ''' move_control_MouseDown.
    ''' </summary>
    Public Sub mouse_down(sender As Object, e As MouseEventArgs) Handles ucOverview.mouse_down
        Try
            Dim info As GridHitInfo = DirectCast(DirectCast(sender, DevExpress.XtraGrid.GridControl).Views(0), DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(New Point(e.X, e.Y))
            If info.InColumn Then

            Else
                If info.HitTest = CType(20, GridHitTest) Or info.HitTest = CType(1, GridHitTest) Or info.HitTest = CType(2, GridHitTest) Or info.HitTest = CType(3, GridHitTest) Or info.HitTest = CType(5, GridHitTest) Or info.HitTest = CType(23, GridHitTest) Or info.HitTest = CType(31, GridHitTest) Or info.HitTest = CType(24, GridHitTest) Then
                    ' Raises this control's MouseDown, which move_control_MouseDown receives with
                    ' this control as sender.
                    MyBase.OnMouseDown(e)
                Else
                    RaiseEvent object_mouse_down(sender, e)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_overview - mouse_down, Exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Releases and moves from the grid are raised unchanged, so the owner sees the grid control as
    ''' sender.
    ''' </summary>
    Public Sub mouse_up(sender As Object, e As MouseEventArgs) Handles ucOverview.mouse_up
        RaiseEvent object_mouse_up(sender, e)
    End Sub

    Public Sub mouse_move(sender As Object, e As MouseEventArgs) Handles ucOverview.mouse_move
        RaiseEvent object_mouse_move(sender, e)
    End Sub

    ''' <summary>
    ''' Applies the menu values through the same handlers the settings form uses, so
    ''' header_setting_changed fires six times. Only the last event carries every new value; for
    ''' example, the first, from borderless_changed, has the new border flag but still the old
    ''' header text.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String,
                                  description As String,
                                  type As String,
                                  location As Point,
                                  size As Point,
                                  update_frequency As Integer,
                                  machine_id As String,
                                  header_text_active As Boolean,
                                  header_text As String,
                                  header_text_font As String,
                                  header_text_size As Double,
                                  header_text_color As String,
                                  background_color As String,
                                  borderless As Boolean,
                                  splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        Try
            borderless_changed(borderless)
            show_header_changed(header_text_active)
            header_text_changed(header_text)
            ' If this Font cannot be built, the exception skips the color and splitter updates
            ' below; the border, header and text changes already made stay in place.
            header_font_changed(New Font(header_text_font, header_text_size))
            header_text_color_changed(Color.FromName(header_text_color))
            splitter_position_changed(splitter_position)
        Catch ex As Exception
            logg("ucDashboard_overview - updateObjectFromMenu, message: " & ex.Message)
        End Try

    End Sub

    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu
    End Sub

End Class
