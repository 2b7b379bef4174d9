''' <summary>
''' Lists bundle headers in a grid and lets the user start or cancel the selected bundle. When the
''' form is shown, a background worker fetches the headers into dsBundles. The completion handler
''' then binds them to the grid, applies a layout and translates the column captions. Start refuses
''' while running orders exist, gathers the bundle's work order lines that have a machine and opens
''' an SF302 dialog on them; if that dialog starts orders, bolStartOrder is set and the parent form
''' closes. Cancel appears only when bolSF354 is set; it sends a cancel request for the bundle and
''' reloads the headers on success.
''' </summary>
Public Class ucStartBundle : Implements IFensavoUserControl
    ''' <summary>
    ''' Machine sent to the line and header services; the header load sends an empty string instead
    ''' when bolSF309 is set.
    ''' </summary>
    Private strMachineID As String
    ''' <summary>
    ''' Written on the worker thread in DoWork and read in RunWorkerCompleted; if the fetch throws,
    ''' it keeps its previous value, so the grid can be rebound to older data.
    ''' </summary>
    Private dsBundles As DataSet
    Private dsPlannedOrders As DataSet
    ''' <summary>
    ''' Any row in its first table blocks StartBundle.
    ''' </summary>
    Private dsRunningOrders As DataSet
    Private lhBundlesLayoutHandler As Layout_Handler
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' Set True only when the SF302 dialog reports started orders, right before the parent form is
    ''' closed.
    ''' </summary>
    Public bolStartOrder As Boolean = False
    Private bolSF307 As Boolean
    ''' <summary>
    ''' When set, headers load without a machine filter value and bundle lines are fetched for
    ''' strMachineID only.
    ''' </summary>
    Private bolSF309 As Boolean
    ''' <summary>
    ''' Controls whether MainButtons includes the cancel button.
    ''' </summary>
    Private bolSF354 As Boolean

    ''' <summary>
    ''' Only stores state and prepares helpers; no data is fetched until FormShown starts the
    ''' background worker.
    ''' </summary>
    Public Sub New(ByVal machine_id As String, ByVal dsPlanned_orders As DataSet, ByVal bolSF307 As Boolean, ByVal bolSF309 As Boolean, ByVal dsRunningOrders As DataSet, ByVal bolSF354 As Boolean)
        InitializeComponent()
        Me.strMachineID = machine_id
        Me.dsPlannedOrders = dsPlanned_orders

        ' Binds grid layouts to the current user and the function name "bundle_start_orders";
        ' load_settings runs only after data is bound in RunWorkerCompleted.
        lhBundlesLayoutHandler = New Layout_Handler(gcBundles)
        lhBundlesLayoutHandler.Owner = usFensavo.Username
        lhBundlesLayoutHandler.function_name = "bundle_start_orders"
        lhBundlesLayoutHandler.custom_overview_menu_name = "table"
        lhBundlesLayoutHandler.forced_admin_rights = True

        ' Translations are loaded once here and reused to caption the grid columns on every
        ' reload.
        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()
        Me.bolSF307 = bolSF307
        Me.bolSF309 = bolSF309
        Me.bolSF354 = bolSF354
        Me.dsRunningOrders = dsRunningOrders
    End Sub

#Region "'    FENSAVO CUSTOM CONTROLS NOT DESIGNER GENERATED'"
    Public ReadOnly Property Control As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property

    Public Property Header As String Implements IFensavoUserControlHeader.Header
        Get
            Return tlFensavo.Tl(6216)
        End Get
        Set(value As String)

        End Set
    End Property

    Public Property Title As String Implements IFensavoUserControlHeader.Title
        Get
            Return tlFensavo.Tl(6215)
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' A new collection is built on each read: Start always, Cancel only when bolSF354 is True.
    ''' Their tags are matched again in ButtonClick.
    ''' </summary>
    Public ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            Dim btcReturnCollection As New FensavoButtonCollection
            btcReturnCollection.Type = FensavoButtonCollection.ButtonType.CustomButtons

            Dim btnStartButton As FensavoButton = New FensavoButtonStart
            btnStartButton.Caption = tlFensavo.Tl(6216)
            btcReturnCollection.Add(btnStartButton)

            If bolSF354 = True Then
                Dim btnCancelButton As FensavoButton = New FensavoButtonCancel
                btnCancelButton.Caption = tlFensavo.Tl(6662)
                btcReturnCollection.Add(btnCancelButton)
            End If

            Return btcReturnCollection
        End Get
    End Property

    Public ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            Return New FensavoButtonCollection
        End Get
    End Property

    Public ReadOnly Property FensavoFormSize As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize

        Get
            Return New FensavoFormSize()
        End Get
    End Property

    Public ReadOnly Property ButtonMenuLocation As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            Return IFensavoUserControlLayout.ButtonLocation.Right
        End Get
    End Property

    Public Event MainButtonChanged As IFensavoUserControlButtons.MainButtonChangedEventHandler Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged As IFensavoUserControlButtons.BottomButtonsChangedEventHandler Implements IFensavoUserControlButtons.BottomButtonsChanged
    Public Event CloseForm As IFensavoUserControlFormEvents.CloseFormEventHandler Implements IFensavoUserControlFormEvents.CloseForm
    Public Event HeaderChanged As IFensavoUserControlHeader.HeaderChangedEventHandler Implements IFensavoUserControlHeader.HeaderChanged
    Public Event TitleChanged As IFensavoUserControlHeader.TitleChangedEventHandler Implements IFensavoUserControlHeader.TitleChanged

    ''' <summary>
    ''' Unknown tags are ignored, and exceptions from either action are logged and not rethrown, so
    ''' the user sees no error.
    ''' </summary>
    Public Sub ButtonClick(tag As String) Implements IFensavoUserControlButtons.ButtonClick
        Try
            Select Case tag
                Case FensavoButton.Start
                    StartBundle()
                Case FensavoButton.Cancel
                    CancelBundle()
            End Select
        Catch ex As Exception
            logg("Exception occured in ucStartBundle - ButtonClick, message: " & ex.Message)
        End Try
    End Sub

    Private Sub StartBundle()
        Try
            ' Acts only with exactly one row selected; zero or several selected rows do nothing,
            ' with no message.
            If gvBundles.SelectedRowsCount = 1 Then
                If dsRunningOrders IsNot Nothing AndAlso dsRunningOrders.Tables.Count > 0 AndAlso dsRunningOrders.Tables(0).Rows.Count > 0 Then
                    MsgBox(tlFensavo.Tl(6227) & vbNewLine & tlFensavo.Tl(6228))
                    Return
                End If
                ' Bundle number comes from record_no of the first selected row; a DBNull value
                ' makes CInt throw, which is caught and logged.
                Dim bundle_no As Integer = CInt(gvBundles.GetDataRow(gvBundles.GetSelectedRows.First)("record_no"))
                Dim dsBundleLines As DataSet
                If bolSF309 Then
                    dsBundleLines = objws.fensavo_get_bundle_line_work_orders_on_specific_machine(StrCompany_id, StrCompany_key, bundle_no, strMachineID)
                Else
                    dsBundleLines = objws.fensavo_get_bundle_line_work_orders(StrCompany_id, StrCompany_key, bundle_no)
                End If
                ' Clone copies the schema without rows, so only the lines that pass the filter
                ' below reach the dialog.
                Dim dsForStartBundle As DataSet = If(dsBundleLines IsNot Nothing, dsBundleLines.Clone, Nothing)
                If dsBundleLines IsNot Nothing AndAlso dsBundleLines.Tables.Count > 0 Then
                    Dim bundle_lines_without_machine As Integer = 0
                    For Each drBundleRow As DataRow In dsBundleLines.Tables(0).Rows
                        ' Lines without a machine are skipped and counted. Example: 5 lines, 2
                        ' with DBNull machine_id, gives 3 imported rows and a message starting
                        ' with "2 ".
                        If IsDBNull(drBundleRow("machine_id")) Then
                            bundle_lines_without_machine += 1
                            Continue For
                        End If
                        ' The source row is changed before ImportRow, so the imported copy carries
                        ' planned_qty as its planned_op_qty.
                        drBundleRow("planned_op_qty") = drBundleRow("planned_qty")
                        dsForStartBundle.Tables(0).ImportRow(drBundleRow)
                    Next
                    If bundle_lines_without_machine > 0 Then
                        MsgBox(bundle_lines_without_machine & " " & tlFensavo.Tl(6221))
                    End If
                End If

                ' If the service returned nothing or every line lacked a machine, a message is
                ' shown instead of the dialog.
                If dsForStartBundle IsNot Nothing AndAlso dsForStartBundle.Tables.Count > 0 AndAlso dsForStartBundle.Tables(0).Rows.Count > 0 Then
                    Dim fmpStartBundle As Form = FormFactory.Create(New FensavoFactorySF302Creator(dsForStartBundle, True, True, True, True, False))
                    Dim ucStart As ucSF302
                    'SIZE CHANGE
                    fmpStartBundle.Size = New Size(Me.ParentForm.Size.Width, Me.ParentForm.Size.Height)
                    ' The user control is taken before ShowDialog so its start_orders flag can be
                    ' read after the modal dialog closes.
                    ucStart = CType(fmpStartBundle, frmFactory_form).FensavoUserControl
                    ' Modal, owned by the parent form's owner and sized to match the parent form.
                    fmpStartBundle.ShowDialog(Me.ParentForm.Owner)
                    If ucStart.start_orders = True Then
                        bolStartOrder = True
                        Me.ParentForm.Close()
                    End If
                    ' Disposed on both outcomes, after start_orders has been read.
                    fmpStartBundle.Dispose()
                Else
                    MsgBox(tlFensavo.Tl(6222))
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucStartBundle - StartBundle, message: " & ex.Message)
        End Try
    End Sub

    Private Sub CancelBundle()
        Try
            ' Same single-selection rule as StartBundle; No on the confirmation leaves everything
            ' unchanged.
            If gvBundles.SelectedRowsCount = 1 Then
                Dim bundle_no As Integer = CInt(gvBundles.GetDataRow(gvBundles.GetSelectedRows.First)("record_no"))
                If MsgBox(tlFensavo.Tl(6302), vbYesNo + vbQuestion, tlFensavo.Tl(6210)) = vbYes Then

                    Dim cjsdCancelBundle As FensavoJsonSendData
                    ' The request goes to the bundles JSON function with feature "cancel" and the
                    ' bundle number, plus company credentials.
                    cjsdCancelBundle = New FensavoJsonSendData(FensavoJsonFunctions.Functions.bundles)
                    cjsdCancelBundle.company_id = StrCompany_id
                    cjsdCancelBundle.company_key = StrCompany_key
                    cjsdCancelBundle.Timeout = 600000

                    cjsdCancelBundle.AddValue("feature", "cancel")
                    cjsdCancelBundle.AddValue("bundle_no", bundle_no)

                    Dim rdCancelBundleResult As FensavoReturnData = cjsdCancelBundle.Execute
                    ' call_code 0 counts as success. The headers are then reloaded, unless the
                    ' worker is still running, in which case no reload is queued.
                    If rdCancelBundleResult.call_code = 0 Then
                        ' Success
                        logg("frmScheduler - bgwCalculateTarget_DoWork, target calculated, message: " & rdCancelBundleResult.call_message)


                        If Not bgwLoadBundles.IsBusy Then bgwLoadBundles.RunWorkerAsync()

                    Else
                        ' On failure only a log entry is written; the grid is not refreshed and
                        ' the user gets no message.
                        logg("frmScheduler - bgwCalculateTarget_DoWork, failed to calulated, call code: " & rdCancelBundleResult.call_code & "message: " & rdCancelBundleResult.call_message)
                        Return                              ' Return - finished
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucStartBundle - StartBundle, message: " & ex.Message)
        End Try
    End Sub


    Public Sub ButtonChecked(tag As String) Implements IFensavoUserControlButtons.ButtonChecked

    End Sub

    Public Sub ButtonUnchecked(tag As String) Implements IFensavoUserControlButtons.ButtonUnchecked

    End Sub

    Public Sub FormClosing(sender As Object, e As FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing

    End Sub

    ''' <summary>
    ''' Starts the first header load; the IsBusy check avoids an exception from RunWorkerAsync when
    ''' a load is already running.
    ''' </summary>
    Public Sub FormShown(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormShown
        Try
            If Not bgwLoadBundles.IsBusy Then bgwLoadBundles.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception occured in ucStartBundle - FormShown, message: " & ex.Message)
        End Try
    End Sub

    Public Sub FormLoad(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormLoad

    End Sub

    Public Sub Translate() Implements IFensavoUserControlTranslate.Translate

    End Sub

    Public Sub SetSmallFont(font As Font) Implements IFensavoUserControlFont.SetSmallFont

    End Sub

    Public Sub SetMediumFont(font As Font) Implements IFensavoUserControlFont.SetMediumFont

    End Sub

    Public Sub SetLargeFont(font As Font) Implements IFensavoUserControlFont.SetLargeFont

    End Sub

#End Region

#Region "BACKGROUND WORKER ROUTINES"

    ''' <summary>
    ''' Runs off the UI thread and touches no controls; it only fills dsBundles for the completion
    ''' handler.
    ''' </summary>
    Private Sub bgwLoadBundles_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadBundles.DoWork
        Try
            Dim strMachine As String = strMachineID
            ' With bolSF309 the machine id is not passed; an empty string is sent instead.
            If bolSF309 Then strMachine = ""
            dsBundles = objws.fensavo_get_bundle_headers(StrCompany_id, StrCompany_key, strMachine)
        Catch ex As Exception
            logg("Exception occured in ucStartBundle - bgwLoadBundles_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoadBundles_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadBundles.RunWorkerCompleted
        Try
            ' Without a returned table the grid keeps whatever it showed before.
            If dsBundles IsNot Nothing AndAlso dsBundles.Tables.Count > 0 Then
                gcBundles.DataSource = dsBundles.Tables(0)
                'Load the grid
                If gcBundles IsNot Nothing AndAlso lhBundlesLayoutHandler IsNot Nothing Then
                    lhBundlesLayoutHandler.load_settings()
                End If
                ' A saved overview XML file overrides every default below, including visibility,
                ' order and sort.
                If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then 'Loded in Layout_handler
                    gcBundles.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                Else
                    ' Default layout: fixed-width best-fit columns, all hidden except name,
                    ' machine_id and planned_start_date in that order, sorted by record_no so
                    ' higher bundle numbers come first.
                    gvBundles.BestFitColumns()
                    gvBundles.OptionsView.ColumnAutoWidth = False
                    For Each gcTemp As DevExpress.XtraGrid.Columns.GridColumn In gvBundles.Columns
                        gcTemp.Visible = False
                    Next
                    gvBundles.Columns("planned_start_date").Visible = True
                    gvBundles.Columns("planned_start_date").VisibleIndex = 2
                    gvBundles.Columns("machine_id").Visible = True
                    gvBundles.Columns("machine_id").VisibleIndex = 1
                    gvBundles.Columns("name").Visible = True
                    gvBundles.Columns("name").VisibleIndex = 0
                    gvBundles.Columns("record_no").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                End If
                ' Captions are set after any XML restore, so translated field names always replace
                ' stored captions.
                For Each gcTemp As DevExpress.XtraGrid.Columns.GridColumn In gvBundles.Columns
                    gcTemp.Caption = ttTranslate.translate(gcTemp.FieldName)
                Next
            End If
        Catch ex As Exception
            logg("Exception occured in ucStartBundle - bgwLoadBundles_DoWork, message: " & ex.Message)
        End Try
    End Sub
#End Region

End Class
