' Shows shift handover header records in a read-only grid and opens a selected record in a modal
' dialog. The constructor registers the grid with the shared data manager and requests the header
' data. The manager's dataLoaded event then binds the first table to the grid. Each bind reapplies
' the saved or default layout, adds a status column and translates captions. The status column is
' painted as a colored square from the row's signature and creation time, using the same 90-minute
' window that decides whether the opened handover can be edited. The title area drags and
' maximizes the parent form.
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucAdmin_shift_handover_header

#Region "Declarations"
    ' attributes 
    Private drag As Boolean = False
    ''' <summary>
    ''' Cursor offset from the parent form's left edge, captured on mouse down so the form keeps the
    ''' same grab point while it is dragged; mouse_y_pos holds the matching top offset.
    ''' </summary>
    Private mouse_x_pos As Integer
    Private mouse_y_pos As Integer
    ''' <summary>
    ''' This is the shared manager from usFensavo. WithEvents lets dataLoaded reach this control.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Containers keyed by control name; DataManagerDataLoaded walks these to decide which controls
    ''' receive a loaded data set.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    Private WithEvents lhShift_handover_layout_handler As Layout_Handler
    Private ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Report number of the row last opened by openShiftHandover; it keeps that value after the
    ''' dialog closes.
    ''' </summary>
    Public report_number As Integer
#End Region

#Region "New contructor"
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' get translations from language tables
        ttTranslate.load_translation()

        Dim doContainer As clsDataObjectContainer
        ' The container is registered before loadData is called, so a dataLoaded event raised for
        ' the header data can find the grid to fill.
        If Not dictDataManagerObjects.ContainsKey(gcShift_handover_header.Name) Then
            doContainer = New clsDataObjectContainer(gcShift_handover_header.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.ShiftHandoverHeader)
            doContainer.setContainer(gcShift_handover_header)
            dictDataManagerObjects.Add(gcShift_handover_header.Name, doContainer)
        End If

        ' This only requests the header data; binding to the grid happens in DataManagerDataLoaded
        ' when the manager raises dataLoaded.
        DataManager.loadData(clsData.enmDataType.ShiftHandoverHeader, True)

        ' Add any initialization after the InitializeComponent() call.
        lhShift_handover_layout_handler = New Layout_Handler(gcShift_handover_header)
        lhShift_handover_layout_handler.Owner = usFensavo.Username
        lhShift_handover_layout_handler.function_name = "shift_handover_header"
        lhShift_handover_layout_handler.custom_overview_menu_name = "table"
        lhShift_handover_layout_handler.Layout_user_level_requirement = 9

        ' translate the form
        translateForm()
    End Sub
#End Region

#Region "Translate form"
    Private Sub translateForm()
        ' Errors are swallowed so that a missing button or translation does not stop the
        ' constructor.
        Try
            gcTitle.Text = tlFensavo.Tl(5843)

            wubpButtonPanel.Buttons("show").Properties.Caption = tlFensavo.Tl(516)

            bpButton_panel_close.Buttons("close").Properties.Caption = tlFensavo.Tl(792)
            bpButton_panel_close.Buttons("Maximize").Properties.Caption = tlFensavo.Tl(1673)
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Data handling"
    Private Sub DataManagerDataLoaded(ByVal data As clsData) Handles DataManager.dataLoaded
        ' load data and pass through the different containers

        Try
            For Each kvp As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                ' A container is refreshed only when its timestamp differs from the loaded data's,
                ' its data type matches and it is a grid; every other container ignores the event.
                ' For example, a grid container whose timestamp equals data.tmsLastUpdate is
                ' skipped.
                If kvp.Value.DataTimeStamp <> data.tmsLastUpdate Then ' data not the same so reload

                    If kvp.Value.dataType = data.getDataType() Then
                        Dim ContainerType As clsDataObjectContainer.enmContainerType = kvp.Value.getContainerType
                        If ContainerType = clsDataObjectContainer.enmContainerType.GridControl Then
                            LoadGridControl(data, kvp.Value)
                        End If

                    End If
                End If
            Next

        Catch ex As Exception
            logg("Exception in ucAdmin_shift_handover_header - DataManagerDataLoaded, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Binds only the first table of the data set; a null or table-less set clears the grid instead
    ''' of leaving old rows. The layout is reapplied after every bind so captions, editors and the
    ''' status column follow the current data source.
    ''' </summary>
    Private Sub LoadGridControl(data As clsData, ContainerObject As clsDataObjectContainer)
        Try
            Dim ds As DataSet = data.getData

            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                gcShift_handover_header.DataSource = ds.Tables(0)

                restore_xml_settings(gcShift_handover_header, lhShift_handover_layout_handler)
            Else
                gcShift_handover_header.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_handover_header - LoadGridControl, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Load XML settings"
    ''' <summary>
    ''' Runs in a fixed order: user settings through the layout handler, then either the saved XML
    ''' layout or a default layout, then captions and memo editors applied in both cases. Any
    ''' failure, including a Nothing grid reaching ViewCollection, is logged and leaves the grid as
    ''' far as it got.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing Then
                If Not lhLayout_handler Is Nothing Then
                    lhLayout_handler.load_settings()
                End If
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                Dim gvTable As GridView = gcTable.ViewCollection(0)
                ' The unbound column must exist before the XML layout is restored so that the
                ' layout can place and size it.
                create_unbound_columns(gvTable)
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else ' file not existing, create standard view
                Dim gvTable As GridView = gcTable.ViewCollection(0)
                create_unbound_columns(gvTable)
                ' Default layout: every column is read-only, the three internal fields are hidden
                ' and each caption comes from the translation tables.
                For Each gcColumn As GridColumn In gvTable.Columns
                    gcColumn.OptionsColumn.AllowEdit = False
                    If gcColumn.FieldName = "record_no" Then
                        gcColumn.Visible = False
                    End If
                    If gcColumn.FieldName = "company_id" Then
                        gcColumn.Visible = False
                    End If
                    If gcColumn.FieldName = "comment" Then
                        gcColumn.Visible = False
                    End If
                    gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                Next
                ' Columns are fitted to their content first, then auto width is turned off so
                ' those fitted widths are kept instead of being squeezed to the grid width.
                gvShift_handover_header.BestFitColumns()
                gvShift_handover_header.OptionsView.ColumnAutoWidth = False
            End If

            Dim gvShift_handover As GridView = gcTable.ViewCollection(0)
            For Each gcColumn As GridColumn In gvShift_handover.Columns
                gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                ' The three long-text fields get memo editors; with RowAutoHeight set below, rows
                ' grow to show their full multi-line text.
                If gcColumn.FieldName = "other_info" Or gcColumn.FieldName = "security" Or gcColumn.FieldName = "other_info2" Then
                    gcColumn.ColumnEdit = New RepositoryItemMemoEdit()

                End If

            Next
            gvShift_handover.OptionsView.RowAutoHeight = True
            gvShift_handover.OptionsMenu.ShowConditionalFormattingItem = True

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_shift_handover_header - load_xml_settings message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The lookup by field name stops repeated data loads from adding a second status column; the
    ''' column holds no data of its own and is drawn by paint_status.
    ''' </summary>
    Private Sub create_unbound_columns(ByRef gvTable As GridView)
        If gvTable.Columns("unbound_status") Is Nothing Then
            Dim unbound_column As New GridColumn With {
                .UnboundType = DevExpress.Data.UnboundColumnType.Object,
                .Caption = "unbound_status",
                .FieldName = "unbound_status",
                .Name = "unbound_status"
            }
            Dim gcColumn As GridColumn = unbound_column
            gcColumn.OptionsColumn.AllowEdit = False
            gcColumn.Visible = True
            gcColumn.DisplayFormat.FormatType = FormatType.None
            gcColumn.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            gcColumn.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True

            gvTable.Columns.Add(unbound_column)
        End If
    End Sub

#End Region

#Region "Handle buttons"
    Private Sub WindowsUIButtonPanel1_Click(ByVal sender As Object, ByVal e As ButtonEventArgs) Handles bpButton_panel_close.ButtonClick
        Try
            ' Tags are matched case-sensitively, so only a tag of exactly close or maximize acts;
            ' any other value, or a button without a string tag, does nothing.
            Select Case TryCast(e.Button.Properties.Tag, String)
                Case "close"
                    Me.ParentForm.Close()

                Case "maximize"
                    MaximizeWindow()

                Case Else
                    ' Do nothing
            End Select
        Catch ex As Exception
            logg("exception in ucAdmin_shift_handover_header - WindowsUIButtonPanel1_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub gcTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                drag = True
                ' Stores the cursor's offset inside the form. For example, a cursor at (500, 300)
                ' with the form at (400, 250) gives offsets of 100 and 50.
                mouse_x_pos = Windows.Forms.Cursor.Position.X - Me.ParentForm.Left
                mouse_y_pos = Windows.Forms.Cursor.Position.Y - Me.ParentForm.Top
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                drag = False
                ' Right-click toggles the window state: any state other than Normal, minimized
                ' included, returns to Normal, and Normal becomes Maximized. Unlike
                ' MaximizeWindow, this does not update the button caption.
                If Me.ParentForm.WindowState <> FormWindowState.Normal Then
                    Me.ParentForm.WindowState = FormWindowState.Normal
                Else
                    Me.ParentForm.WindowState = FormWindowState.Maximized
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gcTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseMove
        Try
            If drag Then
                ' Keeps the stored offset: with offsets of 100 and 50, a cursor at (600, 320) puts
                ' the form's top-left corner at (500, 270).
                Me.ParentForm.Top = Windows.Forms.Cursor.Position.Y - mouse_y_pos
                Me.ParentForm.Left = Windows.Forms.Cursor.Position.X - mouse_x_pos
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gcTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseUp
        ' Dragging ends on any mouse button release.
        drag = False
    End Sub
#End Region

#Region "Open shift handover"
    Private Sub openShiftHandover()
        Try
            Dim drCurrentDataRow As DataRow

            ' Only the first selected row is used; with no selection the row stays Nothing and the
            ' user gets a warning instead.
            If gvShift_handover_header.GetSelectedRows().Length > 0 Then drCurrentDataRow = gvShift_handover_header.GetDataRow(gvShift_handover_header.GetSelectedRows()(0))

            If Not drCurrentDataRow Is Nothing Then

                report_number = drCurrentDataRow("report_number")
                Dim signature As String = IIf(IsDBNull(drCurrentDataRow("signature")), "", drCurrentDataRow("signature"))
                ' A null report_number or create_date fails the conversion here; the error is
                ' logged and no dialog opens.
                Dim shift_date As Date = drCurrentDataRow("create_date")
                Dim shift_details As String = IIf(IsDBNull(drCurrentDataRow("other_info2")), "", drCurrentDataRow("other_info2"))

                ' replace lf to crlf
                shift_details = shift_details.Replace(Chr(10), Chr(13) & Chr(10))

                ' check
                '  - shift can be edited
                '  - shift is created within the last 90 minutes
                Dim check_edit As Boolean = IIf(signature = "", True, False)

                ' Editing is allowed only when the row is unsigned and was created less than 90
                ' minutes ago. For example, a row created at 10:00 and opened at 11:00 passes,
                ' because 10:00 is after 09:30; opened at 11:45, the bound is 10:15 and the check
                ' fails.
                Dim check_sign As Boolean = IIf(shift_date > Now.AddMinutes(-1 * 90), True, False)
                Dim valid_datetime As Boolean = True

                ' valid_datetime is fixed at True, so edit depends only on the two checks above.
                Dim edit As Boolean = check_edit And check_sign And valid_datetime
                Dim newHandover As New frmEmpty_user_control_form
                ' The child control receives the same DataManager instance, so both controls work
                ' through one data manager.
                Dim nsh As New ucAdmin_shift_handover(edit, report_number, shift_details, DataManager)
                newHandover.Text = ""

                newHandover.ControlBox = False
                newHandover.FormBorderStyle = FormBorderStyle.None
                newHandover.Size = New Point(1025, 701)
                ' MinimumSize equals the starting size, so the dialog can be enlarged but not
                ' shrunk below 1025 by 701.
                newHandover.MinimumSize = newHandover.Size
                nsh.Dock = System.Windows.Forms.DockStyle.Fill
                newHandover.Controls.Add(nsh)
                nsh.Visible = True
                ' ShowDialog blocks until the handover form closes. The form is disposed here
                ' because a form shown modally is not disposed automatically when it closes.
                newHandover.ShowDialog()
                newHandover.Dispose()

            Else
                MsgBox(tlFensavo.Tl(5584), MsgBoxStyle.Exclamation, tlFensavo.Tl(5832))
            End If
        Catch ex As Exception
            logg("Exceptions occurred in ucAdmin_shift_handover_header, openShiftHandover, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub wubpButtonPanel_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles wubpButtonPanel.ButtonClick
        Try
            ' Only the button tagged show opens a handover; other buttons on this panel are
            ' ignored.
            If e.Button.Properties.Tag = "show" Then ' show the shift handover
                openShiftHandover()
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_shift_overhand - wubpButtonPanel_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Unbound column data"
    ' Populate each unbound column with its unique data
    Private Sub load_unbound_column_data(sender As Object, e As CustomColumnDataEventArgs) Handles gvShift_handover_header.CustomUnboundColumnData
        Try
            If Not IsDBNull(e.Column.FieldName) Then
                Dim drv As DataRowView = DirectCast(e.Row, DataRowView)

                ' The status cell's value is left empty; what the user sees is the colored square
                ' drawn in paint_status.
                If e.Column.FieldName = "unbound_status" Then
                    e.Value = ""
                End If

            End If
        Catch ex As Exception
            logg("Error in ucStop_reason - load_unbound_column_data, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub draw_status_indicators_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvShift_handover_header.CustomDrawCell
        Dim currentView As Views.Grid.GridView = sender
        Dim r As Rectangle = e.Bounds
        ' Only status cells are custom-drawn; all other cells keep the grid's default drawing.
        If e.Column.FieldName = "unbound_status" Then
            paint_status(currentView, e)
        End If
    End Sub

    Private Sub paint_status(currentView As Views.Grid.GridView, e As RowCellCustomDrawEventArgs)
        ' Paint a small box in the color of the status of the document.
        Dim b As Brush = Brushes.Red
        If TryCast(e, RowCellCustomDrawEventArgs) IsNot Nothing Then
            Dim r As Rectangle = e.Bounds
            Try
                ' Status rules: a non-empty signature means ok (green); otherwise a create_date
                ' older than 90 minutes means canceled (red); otherwise the row is new (gray).
                ' These match openShiftHandover, so a gray row opens editable and green or red
                ' rows open read-only. A null create_date makes CDate fail on an empty string,
                ' which lands in the catch and paints red.
                Dim status = "new"
                If CStr(IIf(IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("signature"))), "", currentView.GetRowCellValue(e.RowHandle, currentView.Columns("signature")))) <> "" Then
                    status = "ok"
                ElseIf CDate(IIf(IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("create_date"))), "", currentView.GetRowCellValue(e.RowHandle, currentView.Columns("create_date")))) < Now.AddMinutes(-1 * 90) Then
                    status = "canceled"
                End If

                If status.Equals("ok") Then
                    b = Brushes.Green
                ElseIf status.Equals("new") Then
                    b = Brushes.Gray
                ElseIf status.Equals("canceled") Then
                    b = Brushes.Red
                End If
            Catch ex As Exception
                logg("Exception in ucOverviewTable paint_status, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                b = Brushes.Red
            End Try

            ' The text is drawn first, then a square as tall as the cell is filled over its left
            ' edge. Handled stops the grid from drawing the cell again on top of it.
            e.Appearance.DrawString(e.Cache, e.DisplayText, r)
            r.Width = r.Height
            e.Graphics.FillRectangle(b, r)
            e.Handled = True
        End If
    End Sub

#End Region

#Region "Maximize window"
    Private Sub MaximizeWindow()
        ' Toggles the parent form and swaps the maximize button's caption between two translation
        ' entries; the caption set in translateForm is the one shown while the form is Normal. The
        ' tag is compared upper-cased, so any casing of maximize matches here.
        If Me.ParentForm.WindowState <> FormWindowState.Normal Then
            Me.ParentForm.WindowState = FormWindowState.Normal
            For Each bttn As WindowsUIButton In bpButton_panel_close.Buttons
                If UCase(bttn.Tag) = "MAXIMIZE" Then
                    bttn.Caption = tlFensavo.Tl(1673)
                End If
            Next
        Else
            Me.ParentForm.WindowState = FormWindowState.Maximized
            For Each bttn As WindowsUIButton In bpButton_panel_close.Buttons
                If UCase(bttn.Tag) = "MAXIMIZE" Then
                    bttn.Caption = tlFensavo.Tl(1092)
                End If
            Next
        End If
    End Sub
#End Region


End Class
