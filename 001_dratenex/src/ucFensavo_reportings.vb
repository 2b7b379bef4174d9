''' <summary>
''' Hosts the report tab pages and drives them from one shared filter of date range, machine and
''' department. The constructor creates the child controls and docks each into its page, then fills
''' the filter editors. A search passes the filter to the five reloadable child controls. When one
''' child raises DataChanged, every other child reloads. Choosing a row in the untransferred list
''' sets the filter from that row, runs the search and raises evtTabpageChange_list.
''' </summary>
Public Class ucFensavo_reportings
    Private dataManager As clsDataManager
    Private ucScrap_transactions As ucFensavo_scrap_transaction
    Private ucTransactions As ucFensavo_transaction
    Private ucTransactions_overview As ucFensavo_transaction_overview
    Private ucMaterial As ucFensavo_reportings_material
    Private ucCancellation As ucFensavo_reportings_cancellation
    Private ucUntransferred As ucFensavo_untransferred_transactions
    ''' <summary>
    ''' Set while untransferred_row_selected writes both dates, so the from/to clamping handlers do
    ''' not act on a half-updated range.
    ''' </summary>
    Private bolDisable_reasonability_check As Boolean = False

    ''' <summary>
    ''' Shared, so handlers attached through the type receive it from every instance of this
    ''' control.
    ''' </summary>
    Public Shared Event evtTabpageChange_list()

    ''' <summary>
    ''' dataManager must be assigned before LoadMachines and LoadDepartments, which read through it;
    ''' a Nothing argument raises FormatException before any control is built.
    ''' </summary>
    Public Sub New(ByRef dataManager As clsDataManager)
        If IsNothing(dataManager) Then Throw New FormatException("Datamanager cannot be nothing")

        Me.dataManager = dataManager
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddManualTransactionsControl()
        AddTransactionsControl()
        AddTransactionsOverivewControl()
        AddMaterialControl()
        AddCancellationsControl()
        addUntransferredTransactionsControl()
        LoadDateTime()
        LoadMachines()
        LoadDepartments()

        translate_form()

        ' Attached to the shared event on the type, so a row selection in any instance of the
        ' untransferred control reaches this handler.
        AddHandler ucFensavo_untransferred_transactions.evtUntransferred_row_selected, AddressOf untransferred_row_selected
    End Sub

    ''' <summary>
    ''' Any exception is swallowed, so captions after the failing step keep their designer text.
    ''' </summary>
    Private Sub translate_form()
        Try
            For Each tb As DevExpress.XtraTab.XtraTabPage In xtcMain.TabPages
                tb.Text = tlTable.translate(tb.Text)
            Next

            lblFrom.Text = tlFensavo.Tl(1015)
            lblTo.Text = tlFensavo.Tl(1072)
            lblMachines.Text = tlFensavo.Tl(1)
            lblDepartment.Text = tlFensavo.Tl(2)
            btnSearch.Text = tlFensavo.Tl(415)

            gcHeader.Text = tlFensavo.Tl(480)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub untransferred_row_selected(ByVal row As DataRowView)
        Try
            ' Matches by value against the row's machine_id; with no match, the current machine
            ' selection stays and the search still runs with it.
            For Each item As TextToValue In cbeMachines.Properties.Items
                If item.value = row("machine_id") Then
                    cbeMachines.SelectedItem = item
                    Exit For
                End If
            Next

            bolDisable_reasonability_check = True
            ' Adds 23h59m59s to the transaction time itself, not to midnight: a trans_time of
            ' 08:30:00 gives deTo of 08:29:59 on the following day.
            deTo.DateTime = DateAdd(DateInterval.Second, 59, DateAdd(DateInterval.Minute, 59, DateAdd(DateInterval.Hour, 23, CDate(row("trans_time")))))
            deFrom.DateTime = CDate(row("trans_time"))
            bolDisable_reasonability_check = False
            ' Called with Nothing arguments; btnSearch_Click reads only the editors, so the new
            ' filter applies.
            btnSearch_Click(Nothing, Nothing)
            RaiseEvent evtTabpageChange_list()

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings, untransferred_row_selected, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every child whose type differs from the sender, using its parameterless LoadData; a
    ''' Nothing sender reloads none. The untransferred control is not part of this cycle.
    ''' </summary>
    Private Sub HandleDataChanged(ByRef Sender As Object)
        If Sender IsNot Nothing Then
            If Not TypeOf Sender Is ucFensavo_scrap_transaction Then ucScrap_transactions.LoadData()
            If Not TypeOf Sender Is ucFensavo_transaction Then ucTransactions.LoadData()
            If Not TypeOf Sender Is ucFensavo_transaction_overview Then ucTransactions_overview.LoadData()
            If Not TypeOf Sender Is ucFensavo_reportings_material Then ucMaterial.LoadData()
            If Not TypeOf Sender Is ucFensavo_reportings_cancellation Then ucCancellation.LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Each Add method docks its child to fill its tab page and routes the child's DataChanged to
    ''' HandleDataChanged.
    ''' </summary>
    Private Sub AddMaterialControl()
        ucMaterial = New ucFensavo_reportings_material
        xtpMaterial.Controls.Add(ucMaterial)
        ucMaterial.Dock = DockStyle.Fill
        AddHandler ucMaterial.DataChanged, AddressOf HandleDataChanged
    End Sub

    Private Sub AddManualTransactionsControl()
        ucScrap_transactions = New ucFensavo_scrap_transaction
        xtpManual_transactions.Controls.Add(ucScrap_transactions)
        ucScrap_transactions.Dock = DockStyle.Fill
        AddHandler ucScrap_transactions.DataChanged, AddressOf HandleDataChanged
    End Sub

    Private Sub AddTransactionsControl()
        ucTransactions = New ucFensavo_transaction
        xtpTransactions.Controls.Add(ucTransactions)
        ucTransactions.Dock = DockStyle.Fill
        AddHandler ucTransactions.DataChanged, AddressOf HandleDataChanged
    End Sub


    Private Sub AddTransactionsOverivewControl()
        ucTransactions_overview = New ucFensavo_transaction_overview
        xtpOverview.Controls.Add(ucTransactions_overview)
        ucTransactions_overview.Dock = DockStyle.Fill
        AddHandler ucTransactions_overview.DataChanged, AddressOf HandleDataChanged
    End Sub

    Private Sub AddCancellationsControl()
        ucCancellation = New ucFensavo_reportings_cancellation
        tabpCancellation.Controls.Add(ucCancellation)
        ucCancellation.Dock = DockStyle.Fill
        AddHandler ucCancellation.DataChanged, AddressOf HandleDataChanged
    End Sub

    Private Sub addUntransferredTransactionsControl()
        ' Built with the current username and has no DataChanged handler, so edits elsewhere never
        ' reload it.
        ucUntransferred = New ucFensavo_untransferred_transactions(usFensavo.Username)
        tabpUntransferred.Controls.Add(ucUntransferred)
        ucUntransferred.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Default range covers the whole current day, 00:00:00 to 23:59:59.
    ''' </summary>
    Private Sub LoadDateTime()
        deTo.EditValue = New DateTime(Now.Year, Now.Month, Now.Day, 23, 59, 59)
        deFrom.EditValue = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Fills the machine list; if ds_is_valid rejects the data set, the existing items are kept.
    ''' </summary>
    Private Sub LoadMachines()
        Dim data_descriptor As New clsDataDescriptor(clsData.enmDataType.Machine)
        Dim ds As DataSet = dataManager.loadSynchronusData(data_descriptor)

        If ds_is_valid(ds) Then
            cbeMachines.Properties.Items.Clear()
            ' Leading entry with an empty value and translated text; btnSearch_Click still adds
            ' that empty value to the machine filter.
            cbeMachines.Properties.Items.Add(New TextToValue("", tlFensavo.Tl(4998)))
            For Each row As DataRow In ds.Tables(0).Rows
                Dim machine_no As String = IIf(IsDBNull(row("object_no")), "", row("object_no"))
                Dim machine_name As String = IIf(IsDBNull(row("object_description")), "", row("object_description"))
                ' A null active flag counts as active, and a null erp_connected counts as "no",
                ' which excludes the machine.
                Dim machine_active As Boolean = IIf(IsDBNull(row("machine_active")), True, row("machine_active"))
                Dim machine_erp_connected As String = IIf(IsDBNull(row("erp_connected")), "no", row("erp_connected"))

                If Not String.IsNullOrEmpty(machine_no) AndAlso Not String.IsNullOrEmpty(machine_name) Then
                    ' Only active machines whose erp_connected is "yes" in any letter case are
                    ' listed, and only when both number and description are non-empty.
                    If machine_active AndAlso machine_erp_connected.ToLower = "yes" Then
                        Me.cbeMachines.Properties.Items.Add(New TextToValue(machine_no, machine_name))
                    End If
                End If
            Next
            cbeMachines.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as LoadMachines: an empty first entry, then rows with both a code and a
    ''' description; rows missing either are skipped.
    ''' </summary>
    Private Sub LoadDepartments()
        Dim data_descriptor As New clsDataDescriptor(clsData.enmDataType.Department)

        Dim ds As DataSet = dataManager.loadSynchronusData(data_descriptor)

        If ds_is_valid(ds) Then
            cbeDepartments.Properties.Items.Clear()
            cbeDepartments.Properties.Items.Add(New TextToValue("", tlFensavo.Tl(4998)))
            For Each row As DataRow In ds.Tables(0).Rows
                Dim value As String = ""
                Dim description As String = ""

                value = IIf(IsDBNull(row("code")), "", row("code"))
                description = IIf(IsDBNull(row("description")), "", row("description"))

                If Not String.IsNullOrEmpty(value) AndAlso Not String.IsNullOrEmpty(description) Then
                    Me.cbeDepartments.Properties.Items.Add(New TextToValue(value, description))
                End If
            Next
            cbeDepartments.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The machine list gets at most one value, the selected item's. Department falls back to ""
    ''' when no TextToValue is selected. The children load in a fixed order, and one exception stops
    ''' the later ones and is only logged.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            Dim department As String = ""
            Dim from_date As DateTime = deFrom.EditValue
            Dim to_date As DateTime = deTo.EditValue
            Dim filter_machines As New List(Of String)

            If cbeMachines.SelectedItem IsNot Nothing AndAlso TypeOf cbeMachines.SelectedItem Is TextToValue Then
                filter_machines.Add(CType(cbeMachines.SelectedItem, TextToValue).value)
            End If

            If TypeOf cbeDepartments.SelectedItem Is TextToValue Then
                department = CType(cbeDepartments.SelectedItem, TextToValue).value
            Else
                department = ""
            End If

            If ucScrap_transactions IsNot Nothing Then
                ucScrap_transactions.LoadData(from_date, to_date, filter_machines, department)
            End If

            If ucTransactions IsNot Nothing Then
                ucTransactions.LoadData(from_date, to_date, filter_machines, department)
            End If

            If ucTransactions_overview IsNot Nothing Then
                ucTransactions_overview.LoadData(from_date, to_date, filter_machines, department)
            End If

            If ucMaterial IsNot Nothing Then
                ucMaterial.LoadData(from_date, to_date, filter_machines, department)
            End If

            If ucCancellation IsNot Nothing Then
                ucCancellation.LoadData(from_date, to_date, filter_machines, department)
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_reportings - message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Pulls the start back to the end when the user picks a start after it, so the range is never
    ''' reversed.
    ''' </summary>
    Private Sub deFrom_EditValueChanged(sender As Object, e As EventArgs) Handles deFrom.EditValueChanged
        If Not bolDisable_reasonability_check Then
            If deFrom.DateTime > deTo.DateTime Then
                deFrom.DateTime = deTo.DateTime
            End If
        End If
    End Sub

    ''' <summary>
    ''' The mirror rule for the end date: an end before the start is raised to the start.
    ''' </summary>
    Private Sub deTo_DateTimeChanged(sender As Object, e As EventArgs) Handles deTo.DateTimeChanged
        If Not bolDisable_reasonability_check Then
            If deTo.DateTime < deFrom.DateTime Then
                deTo.DateTime = deFrom.DateTime
            End If
        End If
    End Sub

    Private Sub deFrom_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles deFrom.CustomDisplayText

    End Sub

    Private Sub xtcMain_TabIndexChanged(sender As Object, e As EventArgs) Handles xtcMain.TabIndexChanged

    End Sub

    Private Sub xtcMain_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtcMain.SelectedPageChanged
        Try
            ' At the sixth page in TabPages order the whole filter and the search button are
            ' disabled; every other page enables them again.
            If Me.xtcMain.SelectedTabPageIndex = 5 Then
                Me.cbeMachines.Enabled = False
                Me.cbeDepartments.Enabled = False
                Me.btnSearch.Enabled = False
                Me.deFrom.Enabled = False
                Me.deTo.Enabled = False

            Else
                Me.cbeMachines.Enabled = True
                Me.cbeDepartments.Enabled = True
                Me.btnSearch.Enabled = True
                Me.deFrom.Enabled = True
                Me.deTo.Enabled = True

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
