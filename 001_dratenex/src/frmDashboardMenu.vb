' Holds a toolbar and grid for managing the dashboard's child windows. Toolbar clicks are turned
' into events for the owning form. The grid lists one row per child form, and edits to a row are
' raised back as rowDataUpdated or rowLayerDataUpdated events. The owner must call updateMdiList
' to fill the grid. editMode controls both which toolbar buttons are visible and whether cells can
' be edited. Setting SeparateWindow to True shows the dashboard-selection menu and fills it from
' the web service.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports dorvario

Public Class frmDashboardMenu

#Region "Events"
    ''' <summary>
    ''' The form does not change windows or settings itself; each action is passed to the owning
    ''' form through these events.
    ''' </summary>
    Public Event addWindowsPressed()
    Public Event createWindowsPressed()
    Public Event layerPressed()
    Public Event gridSizePressed()
    Public Event saveSettingsPressed()
    Public Event pauseUpdatePressed()
    Public Event exitDashboardPressed()
    Public Event clearStartfilePressed()
    Public Event DashboardSelectedPressed(ByVal dashboardID As Integer)
    Public Event DownloadNewVersion()


    ''' <summary>
    ''' Sends the full row, including the value just changed. Location is (location_x, location_y).
    ''' Size is also a Point, holding (width, height) in X and Y.
    ''' </summary>
    Public Event rowDataUpdated(ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal type As String, ByVal location As Point, ByVal size As Point, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal header_text_active As Boolean, ByVal header_text As String, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text_color As String, ByVal background_color As String, ByVal borderless As Boolean, ByVal splitter_position As Integer)
    ''' <summary>
    ''' Sends all five layer flags for one record, with the toggled flag already set to its new
    ''' value.
    ''' </summary>
    Public Event rowLayerDataUpdated(ByVal record_no As Integer, ByVal layer1 As Boolean, ByVal layer2 As Boolean, ByVal layer3 As Boolean, ByVal layer4 As Boolean, ByVal layer5 As Boolean)

#End Region

    ''' <summary>
    ''' WithEvents is needed so cmbBackground_color_DrawItem attaches once the field is assigned.
    ''' gvControls_CustomRowCellEdit creates this item lazily, and it is shared by both color
    ''' columns.
    ''' </summary>
    Private WithEvents repRepositoryItemColors As RepositoryItemComboBox
    ''' <summary>
    ''' Created lazily and reused for every header_text_font cell, so the grid holds only one font
    ''' editor.
    ''' </summary>
    Private WithEvents repRepositoryItemFonts As RepositoryItemFontEdit

    Private ttTranslate As Translate_Tables
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Stores the same array passed to updateMdiList, not a copy.
    ''' </summary>
    Private arrMdiChildren() As Form
    ''' <summary>
    ''' Set by restore_xml_settings so that the saved or default layout is applied only once, not
    ''' every time the list is refreshed.
    ''' </summary>
    Private isLayoutLoaded = False

    Private dsDashboardTypes As DataSet 'Contains the available dashboard types
    Private dictDashboardTypes As Dictionary(Of String, String) 'contains the record_no, name of the available dashboard types

    ''' <summary>
    ''' Also read by gvControls_ShowingEditor, so while this is False no cell editor can open.
    ''' </summary>
    Private bolEditMode As Boolean
    Public Property editMode() As Boolean
        Get
            Return bolEditMode
        End Get
        Set(ByVal value As Boolean)
            bolEditMode = value
            ' Outside edit mode, the buttons that change window layout are hidden. Save, pause and
            ' exit stay as they are.
            If bolEditMode = False Then
                Me.bbiCreateWindows.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.bbiGridSize.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.bbiLayer.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Else
                Me.bbiCreateWindows.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.bbiGridSize.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.bbiLayer.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End If
        End Set
    End Property

    Private bolSeparateWindow As Boolean
    Public Property SeparateWindow() As Boolean
        Set(ByVal value As Boolean)
            bolSeparateWindow = value
            ' These three items only apply when the menu runs as its own window. Turning the mode
            ' on also reloads the dashboard list.
            If bolSeparateWindow Then
                Me.bbiClearStartfile.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.bsiSelectDashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Me.bbiDownloadNewVersion.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                'Populate the dashboard slide since we only have one form
                Call populate_dashboard_slide()
            Else
                Me.bbiDownloadNewVersion.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.bbiClearStartfile.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Me.bsiSelectDashboard.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        End Set
        Get
            Return bolSeparateWindow
        End Get
    End Property

    Private Sub bbiCreateWindows_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiCreateWindows.ItemClick
        RaiseEvent createWindowsPressed()
    End Sub

    Private Sub bbiOrderWindows_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiOrderWindows.ItemClick

    End Sub

    Private Sub bbiLayer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiLayer.ItemClick
        RaiseEvent layerPressed()
    End Sub

    Private Sub bbiGridSize_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiGridSize.ItemClick
        RaiseEvent gridSizePressed()
    End Sub

    Private Sub bbiSaveSettings_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiSaveSettings.ItemClick
        RaiseEvent saveSettingsPressed()
    End Sub

    Private Sub bbiPauseUpdate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiPauseUpdate.ItemClick
        RaiseEvent pauseUpdatePressed()
    End Sub

    Private Sub bbiExitDashboard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiExitDashboard.ItemClick
        ' Closes the menu directly; no event is raised to the owner.
        Me.Close()
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call translateForm()
        'Load translation
        ttTranslate = New Translate_Tables()
        Call ttTranslate.load_translation()

        ' Ties the layout handler to gcControls. The owner and both name fields set here are what
        ' the handler has when restore_xml_settings asks it to load a grid layout.
        Me.lhLayout_handler = New Layout_Handler(Me.gcControls)
        Me.lhLayout_handler.Owner = usFensavo.Username 'set the owner so we know the user settings
        Me.lhLayout_handler.function_name = "dashboard_menu"
        Me.lhLayout_handler.custom_overview_menu_name = "table"

    End Sub

    Private Sub translateForm()
        Try
            Me.Text = tlFensavo.Tl(855)
            Me.bbiCreateWindows.Caption = tlFensavo.Tl(5258)
            Me.bbiOrderWindows.Caption = tlFensavo.Tl(3541)
            Me.bbiLayer.Caption = tlFensavo.Tl(4080)
            Me.bbiGridSize.Caption = tlFensavo.Tl(3717)
            Me.bbiSaveSettings.Caption = tlFensavo.Tl(1827)
            Me.bbiPauseUpdate.Caption = tlFensavo.Tl(4077)
            Me.bbiExitDashboard.Caption = tlFensavo.Tl(792)
            Me.bbiDownloadNewVersion.Caption = tlFensavo.Tl(5774)
            Me.bbiClearStartfile.Caption = tlFensavo.Tl(672)
            Me.bsiSelectDashboard.Caption = tlFensavo.Tl(3945)

        Catch ex As Exception
            logg("Exception in frmDashboardMenu - translateForm(), message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the given child forms, binds it, applies the layout (first call only)
    ''' and translates the column headers.
    ''' </summary>
    Public Sub updateMdiList(ByRef mdiChildren() As Form)

        Try
            arrMdiChildren = mdiChildren
            Dim tblTable = New DataTable
            ' record_no identifies the child in every raised event, and type decides whether the
            ' header can be edited. Both are read-only so grid edits cannot change them.
            tblTable.Columns.Add("record_no", GetType(Integer)).ReadOnly = True
            tblTable.Columns.Add("name", GetType(String))
            tblTable.Columns.Add("description", GetType(String))
            tblTable.Columns.Add("type", GetType(String)).ReadOnly = True
            tblTable.Columns.Add("location_x", GetType(Integer))
            tblTable.Columns.Add("location_y", GetType(Integer))
            tblTable.Columns.Add("width", GetType(Integer))
            tblTable.Columns.Add("height", GetType(Integer))
            tblTable.Columns.Add("update_frequency", GetType(Integer))
            tblTable.Columns.Add("machine_id", GetType(String))
            tblTable.Columns.Add("header_text_active", GetType(Boolean))
            tblTable.Columns.Add("header_text", GetType(String))
            tblTable.Columns.Add("header_text_font", GetType(String))
            tblTable.Columns.Add("header_text_size", GetType(Double))
            tblTable.Columns.Add("header_text_color", GetType(String))
            tblTable.Columns.Add("background_color", GetType(String))
            tblTable.Columns.Add("borderless", GetType(Boolean))
            tblTable.Columns.Add("splitter_position", GetType(Integer))
            tblTable.Columns.Add("layer1", GetType(Boolean))
            tblTable.Columns.Add("layer2", GetType(Boolean))
            tblTable.Columns.Add("layer3", GetType(Boolean))
            tblTable.Columns.Add("layer4", GetType(Boolean))
            tblTable.Columns.Add("layer5", GetType(Boolean))


            ' Each child is read late-bound as Object, so any form that exposes these members can
            ' be listed. If a member is missing or throws, that child is skipped and the others
            ' are still added.
            For Each child As Object In arrMdiChildren
                Try
                    Dim drRow As DataRow = tblTable.NewRow()
                    drRow("record_no") = child.record_no
                    drRow("name") = child.strName
                    drRow("description") = child.description
                    drRow("type") = child.strType
                    ' Stored as four separate integer columns so each can be edited on its own.
                    ' The event handlers put them back together as two Points.
                    drRow("location_x") = child.location.x
                    drRow("location_y") = child.location.y
                    drRow("width") = child.width
                    drRow("height") = child.height
                    drRow("update_frequency") = child.update_frequency
                    drRow("machine_id") = child.machine_id
                    drRow("header_text_active") = child.header_text_active
                    drRow("header_text") = child.header_text
                    drRow("header_text_font") = child.header_text_font
                    drRow("header_text_size") = child.header_text_size
                    drRow("header_text_color") = child.header_text_color
                    drRow("background_color") = child.background_color
                    drRow("borderless") = child.borderless
                    drRow("splitter_position") = child.splitter_position
                    drRow("layer1") = child.bolVisibleInLayer1
                    drRow("layer2") = child.bolVisibleInLayer2
                    drRow("layer3") = child.bolVisibleInLayer3
                    drRow("layer4") = child.bolVisibleInLayer4
                    drRow("layer5") = child.bolVisibleInLayer5
                    tblTable.Rows.Add(drRow)
                Catch ex As Exception

                End Try
            Next

            gcControls.DataSource = tblTable
            ' Must run after DataSource is set so the columns exist. Once isLayoutLoaded is True
            ' this does nothing, and later refreshes keep the user's current layout.
            restore_xml_settings(gcControls, Me.lhLayout_handler)

            ' Runs on every call because rebinding can recreate the columns with their raw field
            ' names as captions.
            For Each c As GridColumn In gvControls.Columns
                c.Caption = ttTranslate.translate(c.FieldName)
            Next


        Catch ex As Exception
            logg("Exception in frmDashboardMenu - updateMdiList(), message: " & ex.Message)
        End Try
    End Sub

    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If (Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing AndAlso Not isLayoutLoaded) Then
                ' When no saved layout can be loaded, the defaults are applied: record_no is
                ' hidden, and columns are best-fitted instead of squeezed to the grid width.
                If lhLayout_handler.load_settings_to_grid(False) = False Then
                    'Load defaults
                    Dim gvData = DirectCast(gcTable.ViewCollection(0), GridView)
                    gvData.Columns("record_no").Visible = False
                    gvData.OptionsView.ColumnAutoWidth = False
                    gvData.BestFitColumns()

                End If
                ' Set whether a saved layout or the defaults were used. If an exception is thrown
                ' before this line, the flag stays False and the next updateMdiList tries again.
                isLayoutLoaded = True
            End If
        Catch ex As Exception
            logg("Errors occurred in frmDashboardMenu - restore_xml_settings message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fires after an edit is committed to the row. Layer columns are skipped here because
    ''' gvControls_CellValueChanging already reports them. All other columns, including ones edited
    ''' as free text such as name or width, raise rowDataUpdated from the committed row values.
    ''' </summary>
    Private Sub childUpdatedInGrid(sender As Object, e As CellValueChangedEventArgs) Handles gvControls.CellValueChanged
        Try

            Dim row = gvControls.GetDataRow(e.RowHandle)

            If Not (e.Column.FieldName = "layer1" Or e.Column.FieldName = "layer2" Or e.Column.FieldName = "layer3" Or e.Column.FieldName = "layer4" Or e.Column.FieldName = "layer5") Then
                Dim record_no As Integer = row("record_no")
                Dim name As String = row("name")
                Dim description As String = row("description")
                Dim type As String = row("type")
                Dim location As New Point(row("location_x"), row("location_y"))
                Dim size As New Point(row("width"), row("height"))
                Dim update_frequency As Integer = row("update_frequency")
                Dim machine_id As String = row("machine_id")
                Dim header_text_active As Boolean = row("header_text_active")
                Dim header_text As String = row("header_text")
                Dim header_text_font As String = row("header_text_font")
                Dim header_text_size As String = row("header_text_size")
                ' Both color columns are passed through translate_KPI_color before being raised.
                ' gvControls_CellValueChanging instead sends the TextToValue.value of the selected
                ' item.
                Dim header_text_color As String = translate_KPI_color(row("header_text_color"))
                Dim background_color As String = translate_KPI_color(row("background_color"))
                Dim borderless As Boolean = row("borderless")
                Dim splitter_position As Integer = row("splitter_position")
                RaiseEvent rowDataUpdated(record_no, name, description, type, location, size, update_frequency, machine_id, header_text_active, header_text, header_text_font, header_text_size, header_text_color, background_color, borderless, splitter_position)

            End If
        Catch ex As Exception
            logg("Exception in frmDashboardMenu - childUpdatedInGrid(), message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fires while a value is still being edited, before it reaches the DataRow. Because of this,
    ''' the row still holds the old value and e.Value holds the new one, so the changed field is
    ''' replaced by e.Value before raising. This gives instant feedback for checkboxes and list
    ''' pickers.
    ''' </summary>
    Private Sub gvControls_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles gvControls.CellValueChanging
        Try
            Dim bolSaveChanges As Boolean = False

            Dim row = gvControls.GetDataRow(e.RowHandle)

            ' Example: a row with layers True, False, False, False, False where layer3 is ticked
            ' raises (record_no, True, False, True, False, False).
            If (e.Column.FieldName = "layer1" Or e.Column.FieldName = "layer2" Or e.Column.FieldName = "layer3" Or e.Column.FieldName = "layer4" Or e.Column.FieldName = "layer5") Then
                Dim record_no As Integer = row("record_no")
                Dim layer1 As Boolean = row("layer1")
                Dim layer2 As Boolean = row("layer2")
                Dim layer3 As Boolean = row("layer3")
                Dim layer4 As Boolean = row("layer4")
                Dim layer5 As Boolean = row("layer5")

                If (e.Column.FieldName = "layer1") Then
                    layer1 = e.Value
                End If

                If (e.Column.FieldName = "layer2") Then
                    layer2 = e.Value
                End If

                If (e.Column.FieldName = "layer3") Then
                    layer3 = e.Value
                End If

                If (e.Column.FieldName = "layer4") Then
                    layer4 = e.Value
                End If

                If (e.Column.FieldName = "layer5") Then
                    layer5 = e.Value
                End If

                RaiseEvent rowLayerDataUpdated(record_no, layer1, layer2, layer3, layer4, layer5)
            Else
                Dim record_no As Integer = row("record_no")
                Dim name As String = row("name")
                Dim description As String = row("description")
                Dim type As String = row("type")
                Dim location As New Point(row("location_x"), row("location_y"))
                Dim size As New Point(row("width"), row("height"))
                Dim update_frequency As Integer = row("update_frequency")
                Dim machine_id As String = row("machine_id")
                Dim header_text_active As Boolean = row("header_text_active")
                Dim header_text As String = row("header_text")
                Dim header_text_font As String = row("header_text_font")
                Dim header_text_size As String = row("header_text_size")
                Dim header_text_color As String = row("header_text_color")
                Dim background_color As String = row("background_color")
                Dim borderless As Boolean = row("borderless")
                Dim splitter_position As Integer = row("splitter_position")

                ' Only checkbox, color and font columns are reported while the value is changing.
                ' Typed text such as name or width waits for childUpdatedInGrid after the edit is
                ' committed.
                Select Case e.Column.FieldName
                    Case "header_text_active"
                        header_text_active = e.Value
                        bolSaveChanges = True
                    Case "borderless"
                        borderless = e.Value
                        bolSaveChanges = True
                    Case "background_color"
                        ' Color combo items are TextToValue objects. The event carries their
                        ' value, not the displayed text.
                        background_color = CType(e.Value, TextToValue).value
                        bolSaveChanges = True
                    Case "header_text_color"
                        header_text_color = CType(e.Value, TextToValue).value
                        bolSaveChanges = True
                    Case "header_text_font"
                        header_text_font = CType(e.Value, String)
                        bolSaveChanges = True
                    Case Else
                        'Don't save changes
                        bolSaveChanges = False
                End Select

                If (bolSaveChanges) Then
                    'save changes
                    RaiseEvent rowDataUpdated(record_no, name, description, type, location, size, update_frequency, machine_id, header_text_active, header_text, header_text_font, header_text_size, header_text_color, background_color, borderless, splitter_position)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboardMenu - childUpdatedInGrid(), message: " & ex.Message)
        End Try
    End Sub

    'In this sub we are checking if the column that is allowed for editing.
    Private Sub gvControls_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvControls.ShowingEditor
        ' No return here, so the header check below still runs. Either condition alone is enough
        ' to cancel the editor.
        If Not bolEditMode Then
            e.Cancel = True 'prevent editor from showing when in view-mode
        End If

        ' Header visibility cannot be toggled for rows whose type is split_text or text.
        If (gvControls.FocusedColumn.FieldName = "header_text_active" AndAlso Not allowHeaderChange(gvControls.FocusedRowHandle)) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Returns False only for types "split_text" and "text". Any other type, or an error reading
    ''' the cell, allows the change.
    ''' </summary>
    Private Function allowHeaderChange(rowHandle As Integer)
        Try
            Dim type As String = Convert.ToString(gvControls.GetRowCellValue(rowHandle, "type"))
            Select Case type
                Case "split_text"
                    Return False
                Case "text"
                    Return False
                Case Else
                    Return True
            End Select
        Catch ex As Exception
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Called for each cell as it is drawn or edited. The Contains checks stop the shared items
    ''' from being added to the grid's RepositoryItems again on every call.
    ''' </summary>
    Private Sub gvControls_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles gvControls.CustomRowCellEdit
        Try
            If (TypeOf (sender) Is GridView) Then
                Dim gv As GridView = CType(sender, GridView)
                Select Case e.Column.FieldName
                    Case "background_color", "header_text_color"
                        If (repRepositoryItemColors Is Nothing) Then
                            repRepositoryItemColors = New RepositoryItemComboBox
                            ' Turning off the text editor means a color can only be picked from
                            ' the list, so e.Value is always a TextToValue item.
                            repRepositoryItemColors.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor

                            ' The color list is filled only once, when the item is first created.
                            Call load_KPI_color(repRepositoryItemColors)
                        End If

                        If Not gv.GridControl.RepositoryItems.Contains(repRepositoryItemColors) Then
                            gv.GridControl.RepositoryItems.Add(repRepositoryItemColors)
                        End If
                        e.RepositoryItem = repRepositoryItemColors

                    Case "header_text_font"
                        If (repRepositoryItemFonts Is Nothing) Then
                            repRepositoryItemFonts = New RepositoryItemFontEdit
                            repRepositoryItemFonts.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                        End If

                        If Not gv.GridControl.RepositoryItems.Contains(repRepositoryItemFonts) Then
                            gv.GridControl.RepositoryItems.Add(repRepositoryItemFonts)
                        End If
                        e.RepositoryItem = repRepositoryItemFonts
                End Select

            End If
        Catch ex As Exception
            logg("Exception in frmDashboardMeny - gvControls_CustomRowCellEdit, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Owner-draws each color list entry: a color bar, then the item's display text.
    ''' </summary>
    Private Sub cmbBackground_color_DrawItem(sender As Object, e As ListBoxDrawItemEventArgs) Handles repRepositoryItemColors.DrawItem
        Try
            Dim fontSize As Single = 10
            Dim value As String = ""
            Dim vertical_bar_width As Integer = 18
            Dim fontFamily As FontFamily = FontFamily.GenericSansSerif

            'Fill the square next to the text
            Dim color_field As ComboBoxEdit = sender
            ' An index of -1 means there is no item to draw. Nothing is painted, but e.Handled is
            ' still set below.
            If (e.Index <> -1) AndAlso (color_field.Properties.Items(e.Index) IsNot Nothing) Then

                value = CType(e.Item, TextToValue).value 'key value in back
                Using font As Font = New Font(fontFamily, fontSize, FontStyle.Regular)

                ' The "Automatic" entry has no color bar. Its text is still drawn after the bar's
                ' width, so it lines up with the other entries.
                If (value <> "Automatic") Then
                    'Draw color bar next to text
                    Dim rectVericalBar As Rectangle = New Rectangle
                    ' Example: bounds at X=0, Y=40, height 20 give a bar from (2,42) that is 18
                    ' wide and 15 tall. The text then starts at X=20.
                    rectVericalBar.X = e.Bounds.X + 2
                    rectVericalBar.Y = e.Bounds.Y + 2
                    rectVericalBar.Width = vertical_bar_width
                    rectVericalBar.Height = e.Bounds.Height - 5

                    ' Draw vertical bar to represent the selected color.
                    Using brush As New SolidBrush(Color.FromName(value))
                        e.Graphics.FillRectangle(brush, rectVericalBar)
                    End Using
                End If

                Dim text As String = CType(color_field.Properties.Items(e.Index), TextToValue).text 'visible value
                e.Graphics.DrawString(text, font, Brushes.Black, e.Bounds.X + vertical_bar_width + 2, e.Bounds.Y)
                End Using

            End If

            ' Stops the combo box from drawing its default text over the custom drawing.
            e.Handled = True
        Catch ex As Exception
            logg("Exception in frmDashboardMeny - cmbBackground_color_DrawItem, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bbiClearStartfile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiClearStartfile.ItemClick
        RaiseEvent clearStartfilePressed()
    End Sub

    Private Sub populate_dashboard_slide()

        Try
            ' Existing links are cleared first, so setting SeparateWindow more than once does not
            ' duplicate the dashboard entries.
            Me.bsiSelectDashboard.ClearLinks()

            ' Asks the web service for the dashboards available to the current company. If
            ' ds_is_valid rejects the result, the submenu stays empty.
            Dim ds = objws.fensavo_get_available_dashboard_list(modShared.StrCompany_id, modShared.StrCompany_key, "")
            convertFromLocalToDBTime(ds)
            If ds_is_valid(ds) Then
                'Create a new dashboard slide
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim newDashboard As New DevExpress.XtraBars.BarButtonItem
                    newDashboard.Caption = dr("dashboard_name")
                    ' The dashboard's record_no is kept in Tag so that dashboardSelected can
                    ' report which entry was clicked.
                    newDashboard.Tag = dr("record_no")
                    ' Every generated button shares one handler, which tells them apart by Tag.
                    AddHandler newDashboard.ItemClick, AddressOf dashboardSelected
                    Me.bsiSelectDashboard.AddItem(newDashboard)
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmDashboardMenu - Populate_attention_slide, message: " & ex.Message)
        End Try
    End Sub

    Private Sub dashboardSelected(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ' Tag holds the record_no from the service row, converted to Integer for the owner. If
            ' the conversion fails, it is logged and no event is raised.
            RaiseEvent DashboardSelectedPressed(CType(e.Item.Tag, Integer))
        Catch ex As Exception
            logg("Exception in frmDashboardMenu - dashboardSelected, message: " & ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiDownloadNewVersion.ItemClick
        ' The menu only reports the request; the owner does the download.
        RaiseEvent DownloadNewVersion()
    End Sub
End Class
