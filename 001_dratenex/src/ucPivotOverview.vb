' Shows the result of a stored SQL query in a DevExpress pivot grid and lets the user save
' layouts, change fonts and column formats, and export to Excel or PDF. Initialize reads the query
' record, fills in the user and company tags, and keeps the saved layout. StartDownload then runs
' DownloadData on a background worker, which fills dsResult1. When the worker finishes, UpdateData
' binds that result. On the first bind, LoadGridLayout builds and translates the fields and
' restores the layout, so Initialize must come before the first download.
Imports DevExpress.Pdf
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting

Imports System
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO

Public Class ucPivotOverview
    Implements IOverview
    ''' <summary>
    ''' Filled by DownloadData on the worker thread and read by UpdateData once the worker
    ''' completes; stays Nothing if the download throws.
    ''' </summary>
    Dim dsResult1 As DataSet
    ''' <summary>
    ''' Record number from Initialize; the direct layout saves send it back to the web service to
    ''' pick which overview row to update.
    ''' </summary>
    Dim intRecordNo As Integer
    Dim intSelectedDays As Integer
    Dim sqlQuery As String = ""
    ''' <summary>
    ''' The query text DownloadData actually sends, built from sqlQuery by replaceInput_tags.
    ''' </summary>
    Dim sqlQueryReplacedTags As String = ""
    Dim strDatasource As String = ""
    ''' <summary>
    ''' Serialized layout string shared by Initialize, LoadGridLayout and the save handlers; an
    ''' empty value means no layout is restored.
    ''' </summary>
    Dim strLayout1 As String = ""
    ''' <summary>
    ''' Guards LoadGridLayout so fields and layout are built only on the first successful bind, and
    ''' later refreshes keep what the user changed.
    ''' </summary>
    Dim bolInitialized As Boolean = False
    Private ttTranslate As Translate_Tables
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Chooses how the save handlers persist a layout: when True they raise events for the hosting
    ''' code, otherwise they call the web service themselves.
    ''' </summary>
    Public bolPivotPlusPivotGraph As Boolean = False
    ''' <summary>
    ''' Used for downloading data and saving layouts, while the one-argument Initialize fetches the
    ''' query record through objwsAdmin instead.
    ''' </summary>
    Public Property objectWs As Service1 Implements IOverview.objectWs

    Public Event evtSettingsLoaded() Implements IOverview.evtSettingsLoaded
    Public Property updateFrequency As Integer Implements IOverview.updateFrequency

    ''' <summary>
    ''' Fetches the record for recordNo and passes it on with query identifier 1 and an empty
    ''' layout, so this path never raises evtSettingsLoaded. The days argument is ignored. If the
    ''' fetch throws, the function returns the Boolean default, False.
    ''' </summary>
    Public Function Initialize(ByVal recordNo As Integer, ByVal name As String, ByVal days As Integer) As Boolean Implements IOverview.Initialize
        Try
            Return Initialize(recordNo, name, objwsAdmin.fensavo_get_pivot_graph_overview_record_no(StrCompany_id, StrCompany_key, usFensavo.Username, recordNo), 1, "")
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - Initialize, message: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the record has a non-null query column. The fields and format rules
    ''' are cleared here, so the grid stays empty until the next UpdateData rebuilds it.
    ''' </summary>
    Public Function Initialize(ByVal recordNo As Integer, ByVal name As String, ByVal dsSql As DataSet, ByVal query_identifier As Integer, ByVal layout As String) As Boolean
        Dim bolReturn As Boolean = False
        Try
            If ds_is_valid(dsSql) Then
                intRecordNo = recordNo
                Dim strSql As String
                Dim strQueryIdentifier As String = ""
                ' Only 2 selects the second column set ("sql_query2", "query_type2"); 1 or any
                ' other value uses the unsuffixed columns.
                If query_identifier = 2 Then
                    strQueryIdentifier = query_identifier.ToString()
                End If
                If Not IsDBNull(dsSql.Tables(0).Rows(0)("sql_query" & strQueryIdentifier)) Then
                    strSql = CStr(dsSql.Tables(0).Rows(0)("sql_query" & strQueryIdentifier))
                    Try
                        ' A missing or null query_type column makes CStr throw, so the data source
                        ' falls back to "Fensavo".
                        strDatasource = CStr(dsSql.Tables(0).Rows(0)("query_type" & strQueryIdentifier))
                    Catch ex As Exception
                        strDatasource = "Fensavo"
                    End Try
                    ' Single quotes in the username are doubled but no quotes are added around it,
                    ' while the company id below is also wrapped in quotes. For example, O'Brien
                    ' becomes O''Brien, and a Nothing username becomes an empty string.
                    strSql = strSql.Replace("<%username%>", If(usFensavo.Username, "").Replace("'", "''"))
                    strSql = strSql.Replace("<%company_id%>", "'" & If(StrCompany_id, "").Replace("'", "''") & "'")
                    ' A missing, null or non-numeric update_frequency column makes CInt throw, and
                    ' the frequency then falls back to 0.
                    Try
                        Me.updateFrequency = CInt(dsSql.Tables(0).Rows(0)("update_frequency"))
                    Catch ex As Exception
                        Me.updateFrequency = 0
                    End Try
                    sqlQuery = strSql
                    OverviewName = CStr(dsSql.Tables(0).Rows(0)("overview_name"))
                    Me.Text = name
                    sqlQueryReplacedTags = replaceInput_tags(sqlQuery)
                    pgcOverview.Fields.Clear()
                    pgcOverview.FormatRules.Clear()
                    If strQueryIdentifier = "" Then strQueryIdentifier = "1"
                    strLayout1 = layout
                    ' Raised only when a layout string was supplied, so listeners are told that a
                    ' layout is waiting to be applied on the first bind.
                    If strLayout1 <> "" Then RaiseEvent evtSettingsLoaded()
                    bolReturn = True
                End If
            Else
                logg("Sql is not valid.")
            End If
            ' The translation table is loaded even when the record is invalid, but an earlier
            ' exception skips it, and LoadGridLayout then fails on a Nothing ttTranslate and logs
            ' it.
            ttTranslate = New Translate_Tables
            ttTranslate.load_translation()
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - Initialize2, message: " & ex.Message)
        End Try
        Return bolReturn

    End Function

    Public Sub DownloadData() Implements IOverview.DownloadData
        Try
            dsResult1 = objectWs.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, sqlQueryReplacedTags, strDatasource)
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - DownloadData, message: " & ex.Message)
        End Try
    End Sub
    Public Sub UpdateData() Implements IOverview.UpdateData
        Try
            ' Only the first table of the result is bound. A missing or empty result leaves the
            ' previous binding in place.
            If dsResult1 IsNot Nothing AndAlso dsResult1.Tables.Count > 0 Then
                pgcOverview.DataSource = dsResult1.Tables(0)
                If bolInitialized = False Then
                    LoadGridLayout()
                    bolInitialized = True
                    ' Assigning the property to itself runs its setter again after the layout
                    ' restore, so header visibility follows bolShowSettings rather than the
                    ' restored layout.
                    ShowSettings = ShowSettings
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - UpdateData, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadGridLayout()
        Try
            ' Creates one field per column of the bound table. A field with no FieldName takes its
            ' Caption, so the translated caption can be looked up by that name.
            pgcOverview.RetrieveFields()
            For Each fld As PivotGridField In pgcOverview.Fields
                If fld.FieldName = "" Then fld.FieldName = fld.Caption
                fld.Caption = ttTranslate.translate(fld.FieldName)
                ' Every field gets the "N1" format, one decimal place (1234.56 shows as 1,234.6 in
                ' an English culture). The restored layout applied next can override this.
                fld.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                fld.CellFormat.FormatString = "N1"
            Next
            If strLayout1 <> "" Then
                ' Decodes the layout as UTF-8 bytes, which matches how getLayout reads the saved
                ' stream back with a StreamReader.
                Dim as_memorystream As New MemoryStream(System.Text.UTF8Encoding.UTF8.GetBytes(strLayout1))
                pgcOverview.RestoreLayoutFromStream(as_memorystream)
            End If

        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - LoadGridLayout, message: " & ex.Message)
        End Try
    End Sub

    Private Sub pgcOverview_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles pgcOverview.PopupMenuShowing
        Try
            Dim s As DXSubMenuItem = e.Menu

            ' Remembers the field under the mouse so the column settings window opened from this
            ' menu edits that field.
            colSelected_field = e.Field

            Dim layoutMenu As DXMenuItem = GetLayoutMenu()

            layoutMenu.BeginGroup = True
            ' The layout, font, export and column items are appended to the grid's own context
            ' menu rather than replacing it.
            s.Items.Add(layoutMenu)

            s.Items.Add(GetFontMenu())

            s.Items.Add(GetExportMenu())
            s.Items.Add(GetColumnMenu())


        Catch ex As Exception
            logg("Errors occurred in ucPivotOverview - pgcOverview_PopupMenuShowing, message : " & ex.Message)
        End Try
    End Sub
    Public Function GetFontMenu() As DXMenuItem
        Dim s As String = tlFensavo.Tl(2243)
        Return New DXMenuItem(s, New EventHandler(AddressOf edit_font_Click)) With {
                .BeginGroup = True
                }
    End Function
    Public Function GetLayoutMenu() As DXMenuItem
        Dim menu As New DXSubMenuItem(tlFensavo.Tl(2062))
        Try
            Dim s1 As DXMenuItem = New DXMenuItem(tlFensavo.Tl(2063), New EventHandler(AddressOf btnSaveSettingsClicked))
            menu.Items.Add(s1)

            s1 = New DXMenuItem(tlFensavo.Tl(2064), New EventHandler(AddressOf btnRemoveSettingsClicked))
            menu.Items.Add(s1)

            ' The two standard-layout items are added only for user type "9". A Nothing user type
            ' is treated as "0" and so never gets them.
            If IIf(IsNothing(usFensavo.Usertype), "0", usFensavo.Usertype) = "9" Then
                s1 = New DXMenuItem(tlFensavo.Tl(2066), New EventHandler(AddressOf btnSaveStandardSettingsClicked))
                menu.Items.Add(s1)

                s1 = New DXMenuItem(tlFensavo.Tl(2067), New EventHandler(AddressOf btnRemoveStandardSettingsClicked))
                menu.Items.Add(s1)
            End If

        Catch ex As Exception
            logg("Errors occurred in Layout_Handler - GetLayoutMenu, message : " & ex.Message)
        End Try
        Return menu
    End Function

    Public Function GetColumnMenu() As DXMenuItem
        Try
            Dim s As String = tlFensavo.Tl(2721)
            ' On an exception this returns Nothing, which then becomes the item added to the popup
            ' menu.
            Return New DXMenuItem(s, Sub() edit_column_format_Click()) With {
                    .BeginGroup = True
                    }
        Catch ex As Exception
            logg("Errors occurred in Layout_Handler - GetColumnMenu, message : " & ex.Message)

        End Try
        Return Nothing
    End Function

    Private WithEvents frmColumn_settings As Form
    Private WithEvents csColumn_settings As ucColumn_settings
    Private colSelected_field As PivotGridField
    Private Sub edit_column_format_Click()
        Try
            ' Keeps a single settings window: it is created when none exists or the last one was
            ' disposed, and otherwise brought to the front.
            If frmColumn_settings Is Nothing OrElse frmColumn_settings.IsDisposed Then
                frmColumn_settings = New Form
                frmColumn_settings.Text = tlFensavo.Tl(2721)
                frmColumn_settings.Icon = frmClient.Icon
                frmColumn_settings.AutoScaleMode = AutoScaleMode.Dpi
                csColumn_settings = New ucColumn_settings
                csColumn_settings.bolPivotgrid = True
                csColumn_settings.selected_pivot_column = colSelected_field
                csColumn_settings.selected_pivot = pgcOverview
                csColumn_settings.Dock = DockStyle.Fill
                frmColumn_settings.Controls.Add(csColumn_settings)
                frmColumn_settings.Show()
                ' The size is set after Show and then written to both MinimumSize and MaximumSize,
                ' which stops the user from resizing the window.
                frmColumn_settings.Height = 175
                frmColumn_settings.Width = 300

                frmColumn_settings.MaximumSize = frmColumn_settings.Size
                frmColumn_settings.MinimumSize = frmColumn_settings.Size
            Else
                frmColumn_settings.BringToFront()
            End If
        Catch ex As Exception
            logg("Exception in edit_column_format_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSaveSettingsClicked()
        Try
            ' getLayout also updates strLayout1, so a later first bind would restore this saved
            ' layout.
            strLayout1 = getLayout()
            If bolPivotPlusPivotGraph Then
                RaiseEvent evtSaveSettings(strLayout1)
            Else
                ' The last argument is -1 in both direct-save paths, so standard and personal
                ' saves send the same call.
                objectWs.fensavo_update_pivot_plus_pivot_graph_overview_layout(StrCompany_id, StrCompany_key, intRecordNo, strLayout1, -1)
            End If
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - btnSave_settings_Click, message: " & ex.Message)
        End Try

    End Sub
    Public Function getLayout() As String
        Try
            Dim as_memorystream As New MemoryStream()
            pgcOverview.SaveLayoutToStream(as_memorystream, DevExpress.Utils.OptionsLayoutBase.FullLayout)
            ' The stream must be rewound after writing, or ReadToEnd would start at the end and
            ' return an empty string.
            as_memorystream.Position = 0
            Dim sr As StreamReader = New StreamReader(as_memorystream)
            strLayout1 = sr.ReadToEnd()
        Catch
            ' A failed serialization returns an empty string, and the callers persist that empty
            ' layout as is.
            strLayout1 = ""
        End Try
        Return strLayout1
    End Function
    Private Sub btnRemoveSettingsClicked()
        ' Only raises the event; nothing is removed unless the host handles it, and the same holds
        ' for the standard-layout removal below.
        RaiseEvent evtRemoveSettings()
    End Sub
    Private Sub btnSaveStandardSettingsClicked()
        Try
            Try
                ' The same serialization as getLayout, written out in place; it likewise leaves
                ' the result in strLayout1.
                Dim as_memorystream As New MemoryStream()
                pgcOverview.SaveLayoutToStream(as_memorystream, DevExpress.Utils.OptionsLayoutBase.FullLayout)
                as_memorystream.Position = 0
                Dim sr As StreamReader = New StreamReader(as_memorystream)
                strLayout1 = sr.ReadToEnd()

            Catch
                strLayout1 = ""
            End Try

            If bolPivotPlusPivotGraph Then
                RaiseEvent evtSaveStandardSettings(strLayout1)
            Else
                objectWs.fensavo_update_pivot_plus_pivot_graph_overview_layout(StrCompany_id, StrCompany_key, intRecordNo, strLayout1, -1)

            End If
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - btnSave_settings_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub btnRemoveStandardSettingsClicked()
        RaiseEvent evtRemoveStandardSettings()
    End Sub

    Private WithEvents fcFont_controller As ucFont_controller
    Private WithEvents frmFont_controller As Form

    Private Sub edit_font_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If frmFont_controller Is Nothing OrElse frmFont_controller.IsDisposed Then

                frmFont_controller = New Form
                frmFont_controller.Text = tlFensavo.Tl(2243)
                frmFont_controller.Icon = frmClient.Icon
                frmFont_controller.AutoScaleMode = AutoScaleMode.Dpi
                ' Starts from the grid's current font so the dialog opens showing what is in use.
                fcFont_controller = New ucFont_controller(False)
                fcFont_controller.ActiveFont = pgcOverview.Font
                fcFont_controller.Dock = DockStyle.Fill
                frmFont_controller.Controls.Add(fcFont_controller)
                frmFont_controller.Show()
                frmFont_controller.Height = 200
                frmFont_controller.Width = 300


                frmFont_controller.MaximumSize = frmFont_controller.Size
                frmFont_controller.MinimumSize = frmFont_controller.Size
            Else

                frmFont_controller.BringToFront()
            End If
        Catch ex As Exception

            logg("Exception in edit_font_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Function GetExportMenu() As DXMenuItem
        Dim s As DXSubMenuItem

        s = New DXSubMenuItem(tlFensavo.Tl(2072))

        Dim itemExportToPDF As New DXMenuItem("PDF " & tlFensavo.Tl(3485), New EventHandler(AddressOf btnSave_to_pdf_overhead_Click))
        s.Items.Add(itemExportToPDF)
        itemExportToPDF = New DXMenuItem("PDF " & tlFensavo.Tl(3486), New EventHandler(AddressOf btnSave_to_pdf_standing_Click))
        s.Items.Add(itemExportToPDF)

        Dim itemExportToXLS As New DXMenuItem("Excel", New EventHandler(AddressOf btnSave_to_file_Click))
        s.Items.Add(itemExportToXLS)



        Return s
    End Function

    Private Sub btnSave_to_file_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim sfd As New SaveFileDialog
            sfd.AddExtension = True
            sfd.DefaultExt = "xlsx"
            sfd.Filter = "Excel 2007 (*.xlsx) | *.xlsx|Excel (*.xls)| *.xls"
            sfd.Title = tlFensavo.Tl(2077)

            sfd.InitialDirectory = "C:"
            If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                ' ".xlsx" does not end with ".xls", so the check order is safe to keep and each
                ' name picks exactly one export format.
                If sfd.FileName.EndsWith(".xls") Then
                    pgcOverview.ExportToXls(sfd.FileName.ToString)
                ElseIf sfd.FileName.EndsWith(".xlsx") Then
                    pgcOverview.ExportToXlsx(sfd.FileName.ToString)

                End If
            End If

        Catch ex As Exception
            logg("Exception in btnSave_to_file_Click, message: " & ex.Message)
        End Try

    End Sub
    Private Sub btnSave_to_pdf_overhead_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim sfd As New SaveFileDialog
            sfd.AddExtension = True
            sfd.DefaultExt = "pdf"
            sfd.Filter = "PDF(*.pdf) | *.pdf"
            sfd.Title = tlFensavo.Tl(2077)

            sfd.InitialDirectory = "C:"
            If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                If sfd.FileName.EndsWith(".pdf") Then
                    ' The component link renders the pivot grid into the printing system as an A4
                    ' landscape document, which is then written to the chosen PDF path. Both
                    ' objects are disposed only when the export succeeds.
                    Dim ps As PrintingSystem = New PrintingSystem()
                    Dim pl As PrintableComponentLink = New PrintableComponentLink()
                    Dim options As New PdfExportOptions
                    pl.Component = pgcOverview
                    pl.PaperKind = PaperKind.A4
                    pl.Landscape = True

                    pl.CreateDocument(ps)
                    ps.ShowPrintStatusDialog = True
                    ps.PageSettings.Landscape = True
                    ps.ExportToPdf(sfd.FileName.ToString)
                    pl.Dispose()
                    ps.Dispose()
                End If
            End If

        Catch ex As Exception
            logg("Exception in btnSave_to_file_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub btnSave_to_pdf_standing_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim sfd As New SaveFileDialog
            sfd.AddExtension = True
            sfd.DefaultExt = "pdf"
            sfd.Filter = "PDF(*.pdf) | *.pdf"
            sfd.Title = tlFensavo.Tl(2077)

            sfd.InitialDirectory = "C:"
            If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                If sfd.FileName.EndsWith(".pdf") Then
                    Dim ps As PrintingSystem = New PrintingSystem()
                    Dim pl As PrintableComponentLink = New PrintableComponentLink()
                    Dim options As New PdfExportOptions
                    pl.Component = pgcOverview
                    pl.PaperKind = PaperKind.A4
                    ' The portrait version of the PDF export above; only the orientation differs.
                    pl.Landscape = False

                    pl.CreateDocument(ps)
                    ps.ShowPrintStatusDialog = True
                    ps.PageSettings.Landscape = False
                    ps.ExportToPdf(sfd.FileName.ToString)
                    pl.Dispose()
                    ps.Dispose()
                End If
            End If

        Catch ex As Exception
            logg("Exception in btnSave_to_file_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub Font_controller_ActiveFontChanged(ByVal sender As Object, ByVal f As System.Drawing.Font) Handles fcFont_controller.ActiveFontChanged
        Try
            ' A Nothing font is ignored. Otherwise the font is set on the control and on the
            ' header, value and cell appearances, so all visible text changes together.
            If f IsNot Nothing Then
                pgcOverview.Font = f
                pgcOverview.Appearance.FieldHeader.Font = f
                pgcOverview.Appearance.FieldValue.Font = f
                pgcOverview.Appearance.Cell.Font = f
            End If

        Catch ex As Exception
            logg("Exception in Layout_Handler - Font_Controller_ActiveFontChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The font control asks to close, and this closes the form that hosts it; the column settings
    ''' handler below works the same way.
    ''' </summary>
    Private Sub Font_controller_Close(ByVal sender As Object) Handles fcFont_controller.Close
        If frmFont_controller IsNot Nothing Then
            frmFont_controller.Close()
        End If
    End Sub

    Private Sub csColumn_settings_Close(ByVal sender As Object) Handles csColumn_settings.Close
        If frmColumn_settings IsNot Nothing Then
            frmColumn_settings.Close()
        End If
    End Sub

    Public Event evtSaveSettings(ByVal strLayout As String)
    Public Event evtRemoveSettings()
    Public Event evtSaveStandardSettings(ByVal strLayout As String)
    Public Event evtRemoveStandardSettings()

    ''' <summary>
    ''' Runs only the web-service fetch on the worker thread; grid binding waits for
    ''' RunWorkerCompleted, which BackgroundWorker raises on the thread that started it.
    ''' </summary>
    Private Sub bgwLoadData_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadData.DoWork
        DownloadData()
    End Sub

    Private Sub bgwLoadData_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadData.RunWorkerCompleted
        UpdateData()
    End Sub

    Public Sub StartDownload() Implements IOverview.StartDownload
        ' A request made while a download is still running is dropped, not queued, so overlapping
        ' refreshes give just one update.
        If (bgwLoadData.IsBusy <> True) Then
            bgwLoadData.RunWorkerAsync()
        End If
    End Sub

    Private Property OverviewName As String Implements IOverview.OverviewName

    Public Property ShowSettings As Boolean Implements IOverview.ShowSettings
        Set(value As Boolean)
            ' The value is stored before the grid is touched, so the getter reports it even if
            ' setting the grid options throws, because that exception is swallowed.
            bolShowSettings = value
            Try

                pgcOverview.OptionsView.ShowFilterHeaders = bolShowSettings
                pgcOverview.OptionsView.ShowColumnHeaders = bolShowSettings
                pgcOverview.OptionsView.ShowDataHeaders = bolShowSettings
                pgcOverview.OptionsView.ShowRowHeaders = bolShowSettings
            Catch ex As Exception

            End Try
        End Set
        Get
            Return bolShowSettings
        End Get
    End Property
    ''' <summary>
    ''' Defaults to True, so the filter, column, data and row header areas are visible until a
    ''' caller hides them.
    ''' </summary>
    Private bolShowSettings As Boolean = True
End Class
