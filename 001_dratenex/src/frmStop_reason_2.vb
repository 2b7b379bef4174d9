' Gives a stop-reason workspace in which a nav bar replaces the hidden tab headers and switches
' between four embedded user controls: the stop-reason grid, its update editor, a list of stops
' without a reason, and an adjustment view. The constructor builds the controls and loads two
' icons. Shown then places the controls on their tab pages and only afterwards sets up the nav
' bar, because the nav bar logic reads the selected tab and the grid selection. Events from the
' child controls and nav link clicks both switch tabs, and then call update_enabled_list_buttons
' and update_selected_list_button so link state follows the grid selection and the visible tab.
' When the update editor returns, the grid is reloaded; when the form is disposed, the icons are
' freed.
Imports dorvario.modMessage
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmStop_reason_2
    ''' <summary>
    ''' Loaded once in create_images and shared by several nav items; both stay Nothing if loading
    ''' fails, and then the items show no icon.
    ''' </summary>
    Private imgStopreason As Image
    Private imgAdjust As Image
    Private strUsername As String
    Friend WithEvents ucStop_reason_update As ucStop_reason_update
    Friend WithEvents ucStop_without_reason As ucStop_without_reason
    Friend WithEvents ucStop_reason As ucStop_reason
    Friend WithEvents ucAdjust_stop_reason As ucStop_reason_adjust

    Public Sub New(strSelected_machine As String, strUser As String)

        ' This call is required by the designer.
        InitializeComponent()
        strUsername = strUser


        ' Add any initialization after the InitializeComponent() call.
        Me.MinimumSize = New Size(1024, 768)
        ' The controls are only created here; load_tabs adds them to their tab pages later, in the
        ' Shown handler.
        Me.ucStop_reason = New ucStop_reason(strSelected_machine, strUsername)
        Me.ucStop_without_reason = New ucStop_without_reason(strUsername)
        Me.ucStop_reason_update = New ucStop_reason_update(strUsername)
        Me.ucAdjust_stop_reason = New ucStop_reason_adjust()

        ' With the headers hidden, the nav bar links and the child control events are the only
        ' ways the visible page changes.
        tabStop_reason.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        create_images()
        Me.Text = tlFensavo.Tl(4764)
    End Sub

    Private Sub create_images()
        ' The image paths are built from the process working directory, so they resolve only when
        ' the program is started from the folder that holds "images".
        Dim current_dir As String = IO.Directory.GetCurrentDirectory

        Try
            Dim image_path As String = "\images\document_error_16_16.png"
            ' Reading the whole file into a MemoryStream first means no file handle stays open
            ' after loading, while the Image keeps using the memory stream.
            imgStopreason = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(current_dir + image_path)))
            image_path = "\images\document_stop_16_16.png"
            imgAdjust = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(current_dir + image_path)))
        Catch ex As Exception
            ' If the first file fails, the second is not tried, so both icons stay Nothing.
            logg("Error frmStop_reason, create_images, " + ex.Message)
        End Try
    End Sub

    Private Sub frmStop_reason_2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' load_tabs must run before load_nav_bar, because load_nav_bar's refresh calls compare
        ' SelectedTabPage with the pages that hold these controls.
        load_tabs()
        load_nav_bar()

        tabStop_reason.SelectedTabPage = tabpStop_reason
    End Sub

    Private Sub load_nav_bar()
        navgStop_reason.Caption = tlFensavo.Tl(4764)
        navgStop_reason_adjust.Caption = tlFensavo.Tl(3477)

        naviStop_reason.Caption = tlFensavo.Tl(4764)
        naviStop_reason.SmallImage = imgStopreason

        naviStop_without_reason.Caption = tlFensavo.Tl(1003)
        naviStop_without_reason.SmallImage = imgAdjust

        naviStop_divider.Caption = tlFensavo.Tl(1563)
        naviStop_divider.SmallImage = imgAdjust

        naviStop_update.Caption = tlFensavo.Tl(220)
        naviStop_update.SmallImage = imgAdjust
        ' The adjust link is captioned and kept only when the level returned by check_security for
        ' this action is at most usFensavo.Usertype; otherwise it is hidden for the life of the
        ' form.
        If check_security("Convert stoptime to runtime/ runtime to stoptime") <= usFensavo.Usertype Then
            naviStop_reason_adjust.Caption = tlFensavo.Tl(226)
            naviStop_reason_adjust.SmallImage = imgAdjust
        Else
            naviStop_reason_adjust.Visible = False
        End If

        navStop_reason.SelectedLink = naviStop_reason.Links.Item(0)
        ' The click handler is attached in code, not with Handles, and only after captions and
        ' visibility are set.
        AddHandler navStop_reason.LinkClicked, AddressOf navStop_reason_LinkClicked

        navgStop_reason.SelectedLinkIndex = -1
        navgStop_reason_adjust.SelectedLinkIndex = -1

        navStop_reason.SelectedLink = naviStop_reason.Links.Item(0)
        update_enabled_list_buttons()
        update_selected_list_button()
    End Sub


    Private Sub load_tabs()
        Me.ucStop_reason.Dock = DockStyle.Fill
        tabpStop_reason.Controls.Add(Me.ucStop_reason)

        Me.ucStop_reason_update.Dock = DockStyle.Fill
        tabpStop_reason_update.Controls.Add(Me.ucStop_reason_update)

        Me.ucStop_without_reason.Dock = DockStyle.Fill
        tabpStop_without_reason.Controls.Add(Me.ucStop_without_reason)
        ' The without-reason list is filled as soon as the form shows, and it is filled again each
        ' time its link is clicked.
        Me.ucStop_without_reason.load_stop_without_reason()

        ucAdjust_stop_reason.Dock = DockStyle.Fill
        tabpStop_reason_adjust.Controls.Add(ucAdjust_stop_reason)
    End Sub

    ''' <summary>
    ''' Switching to the update tab before loading makes update_enabled_list_buttons keep the update
    ''' link enabled, even after the caller clears the grid selection.
    ''' </summary>
    Private Sub eventStop_reason_update_event(dtTable As DataTable, machine As String, note As String, stop_reason As String) Handles ucStop_reason.btnUpdate_pressed
        navStop_reason.SelectedLink = naviStop_update.Links.Item(0)
        tabStop_reason.SelectedTabPage = tabpStop_reason_update

        Me.ucStop_reason_update.load_update(dtTable, machine, note, stop_reason)

        update_enabled_list_buttons()
        update_selected_list_button()
    End Sub
    ''' <summary>
    ''' Raised by the update editor when it finishes; the grid is reloaded so edited stop reasons
    ''' appear.
    ''' </summary>
    Private Sub eventReturn_to_stop_reason() Handles ucStop_reason_update.eventReturn_to_stop_reason
        tabStop_reason.SelectedTabPage = tabpStop_reason
        update_enabled_list_buttons()
        update_selected_list_button()
        ucStop_reason.load_gc_stop_reason()
    End Sub

    Private Sub eventShow_stop_without_reason(dateFrom As Date, dateTom As Date, strMachine As String) Handles ucStop_without_reason.eventShow_stop_without_reason
        ' The "-" fourth argument is passed straight to load_stop_reason for the chosen range and
        ' machine.
        Me.ucStop_reason.load_stop_reason(dateFrom, dateTom, strMachine, "-")

        tabStop_reason.SelectedTabPage = tabpStop_reason
        update_enabled_list_buttons()
        update_selected_list_button()
    End Sub
    ''' <summary>
    ''' The row count argument is not used; both refresh methods read the grid selection directly.
    ''' </summary>
    Private Sub eventStop_reason_grid_update(intSelected_rows As Integer) Handles ucStop_reason.eventGrid_mouse_click
        update_enabled_list_buttons()
        update_selected_list_button()
    End Sub

    Private Sub navStop_reason_LinkClicked(sender As Object, e As NavBarLinkEventArgs)
        Try
            Dim strLink As String = CType(e.Link.Item, ComponentCollectionItem).Name
            Dim strTab As String = tabStop_reason.SelectedTabPage.Name
            Dim note As String = ""
            Dim stop_reason As String = ""

            ' Note and reason are prefilled only when exactly one row is selected, so a multi-row
            ' update starts with both empty.
            If Me.ucStop_reason.gvStop_reason.SelectedRowsCount = 1 Then

                Dim dataRow As DataRow = Me.ucStop_reason.gvStop_reason.GetDataRow(Me.ucStop_reason.gvStop_reason.GetSelectedRows()(0))
                ' A stored value of "@!" is treated as empty. IIf evaluates both branches, so both
                ' columns must exist in the row.
                note = IIf(dataRow("note") <> "@!", dataRow("note"), "")
                stop_reason = IIf(dataRow("stop_reason") <> "@!", dataRow("stop_reason"), "")
            End If

            Select Case strLink
                Case naviStop_reason.Name
                    eventReturn_to_stop_reason()
                Case naviStop_divider.Name
                    If Me.ucStop_reason.gvStop_reason.SelectedRowsCount = 1 Then
                        ' After the split dialog, the selection is cleared and the grid tab is
                        ' reloaded, whether or not a split was made.
                        open_divide_stop_reason()

                        Me.ucStop_reason.gvStop_reason.ClearSelection()
                        update_enabled_list_buttons()
                    End If
                    navStop_reason.SelectedLink = naviStop_reason.Links.Item(0)
                    eventReturn_to_stop_reason()
                Case naviStop_without_reason.Name
                    Me.ucStop_without_reason.load_stop_without_reason()
                    tabStop_reason.SelectedTabPage = tabpStop_without_reason
                    Me.ucStop_reason.gvStop_reason.ClearSelection()
                    update_enabled_list_buttons()
                Case naviStop_update.Name
                    If Me.ucStop_reason.gvStop_reason.SelectedRowsCount > 0 Then
                        ' The machine comes from the grid control's combo box; if nothing is
                        ' selected there, the cast result has no value and the exception goes to
                        ' the outer Catch, which logs it.
                        eventStop_reason_update_event(Me.ucStop_reason.get_gc_selected_table(), CType(Me.ucStop_reason.cbxStop_reason_machine.SelectedItem, ucStop_reason.TextToValue).value, note, stop_reason)
                        Me.ucStop_reason.gvStop_reason.ClearSelection()
                        update_enabled_list_buttons()
                    Else
                        ' With no rows selected, only the highlight returns to the stop-reason
                        ' link; the tab does not change.
                        navStop_reason.SelectedLink = naviStop_reason.Links.Item(0)
                    End If

                Case naviStop_reason_adjust.Name
                    Dim strSelected_machine As String
                    Try
                        ' Here a missing machine selection is caught locally, and an empty machine
                        ' id is passed on instead.
                        strSelected_machine = CType(Me.ucStop_reason.cbxStop_reason_machine.SelectedItem, ucStop_reason.TextToValue).value
                    Catch ex As Exception
                        strSelected_machine = ""
                    End Try
                    ucAdjust_stop_reason.load_stop_reason_adjust(strSelected_machine)
                    tabStop_reason.SelectedTabPage = tabpStop_reason_adjust
                    Me.ucStop_reason.gvStop_reason.ClearSelection()
                    update_enabled_list_buttons()
                Case Else
                    logg("Unexpected strLink selection in frmStop_reason_2.vb, navStop_reason_LinkClicked, strLink was [" & strLink.ToString & "]")
            End Select
            ' Runs after every branch so the highlighted link matches whatever tab is now showing.
            update_selected_list_button()
        Catch ex As Exception
            logg("Errors occurred in navBar_LinkClicked, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Example: with 1 row selected, divide and update are enabled; with 3 rows, only update is;
    ''' with 0 rows, update stays enabled only while the update tab is shown. The stop-reason,
    ''' without-reason and adjust links are always enabled.
    ''' </summary>
    Private Sub update_enabled_list_buttons()
        Dim enbl_stop_reason As Boolean = True
        Dim enbl_divide As Boolean = False
        Dim enbl_stop_without_reason As Boolean = True
        Dim enbl_stop_update As Boolean = False
        Dim enbl_adjust As Boolean = True

        Dim tableView As GridView = Me.ucStop_reason.gvStop_reason
        Select Case tableView.SelectedRowsCount
            Case 1
                enbl_divide = True
        End Select

        If tableView.SelectedRowsCount > 0 Or Me.tabStop_reason.SelectedTabPage.Equals(tabpStop_reason_update) Then enbl_stop_update = True

        ' Items are looked up by name string, so these literals must match the designer names of
        ' the nav items.
        navStop_reason.Items("naviStop_reason").Enabled = enbl_stop_reason
        navStop_reason.Items("naviStop_divider").Enabled = enbl_divide
        navStop_reason.Items("naviStop_without_reason").Enabled = enbl_stop_without_reason
        navStop_reason.Items("naviStop_update").Enabled = enbl_stop_update
        navStop_reason.Items("naviStop_reason_adjust").Enabled = enbl_adjust
    End Sub

    Private Sub update_selected_list_button()
        ' Both groups are cleared first, and then both point at the same link, so only the group
        ' that holds that link shows a highlight.
        Me.navgStop_reason.SelectedLinkIndex = -1
        Me.navgStop_reason_adjust.SelectedLinkIndex = -1
        If tabStop_reason.SelectedTabPage.Equals(tabpStop_reason_update) Then
            navgStop_reason.SelectedLink = naviStop_update.Links.Item(0)
            navgStop_reason_adjust.SelectedLink = naviStop_update.Links.Item(0)
        ElseIf tabStop_reason.SelectedTabPage.Equals(tabpStop_reason) Then
            navgStop_reason.SelectedLink = naviStop_reason.Links.Item(0)
            navgStop_reason_adjust.SelectedLink = naviStop_reason.Links.Item(0)
        ElseIf tabStop_reason.SelectedTabPage.Equals(tabpStop_without_reason) Then
            navgStop_reason.SelectedLink = naviStop_without_reason.Links.Item(0)
            navgStop_reason_adjust.SelectedLink = naviStop_without_reason.Links.Item(0)
        ElseIf tabStop_reason.SelectedTabPage.Equals(tabpStop_reason_adjust) Then
            navgStop_reason.SelectedLink = naviStop_reason_adjust.Links.Item(0)
            navgStop_reason_adjust.SelectedLink = naviStop_reason_adjust.Links.Item(0)
        Else
            ' Any other page falls back to highlighting the stop-reason link.
            navgStop_reason.SelectedLink = naviStop_reason.Links.Item(0)
            navgStop_reason_adjust.SelectedLink = naviStop_reason.Links.Item(0)
        End If
    End Sub

    Private Sub open_divide_stop_reason()
        Try
            Dim gvStopReasonShow As GridView = Me.ucStop_reason.gvStop_reason
            Dim rowHandle As Integer() = gvStopReasonShow.GetSelectedRows()
            ' Only a single selected row can be split; for any other count the method does
            ' nothing.
            If rowHandle.Length = 1 Then
                Dim dataRow As DataRow = gvStopReasonShow.GetDataRow(rowHandle(0))

                ' Example: mintime 10:00:00 and maxtime 10:02:00 give 2 minutes, which is below 3,
                ' so the message reports 120 seconds and no dialog opens.
                If DateDiff(DateInterval.Minute, dataRow("mintime"), dataRow("maxtime")) < 3 Then
                    MsgBox(tlFensavo.Tl(92) & " " & LCase(tlFensavo.Tl(1572)) & " 3 " + tlFensavo.Tl(1623) + " " + tlFensavo.Tl(1629) + vbCrLf + tlFensavo.Tl(727) + " " +
                           LCase(tlFensavo.Tl(92)) + " " + tlFensavo.Tl(1630) + " " + CStr(DateDiff(DateInterval.Second, dataRow("mintime"), dataRow("maxtime"))) + " " + LCase(tlFensavo.Tl(927)), MsgBoxStyle.Information, StrApp)
                    Exit Sub
                End If

                ' The split dialog gets the company and machine ids, then the row's stop, reason
                ' and time range through show_input_form.
                Dim frmSplit As New frmSplit_stop_reason
                frmSplit.company_id = StrCompany_id
                frmSplit.machine_id = dataRow("machine_id")

                frmSplit.show_input_form(dataRow("stop"), dataRow("machine_id"), "", "Fensavo Client", dataRow("stop_reason"), dataRow("mintime"), dataRow("maxtime"), Nothing, Nothing, True)
            End If
        Catch ex As Exception
            logg("Errors occurred in tsbtnSplit_stop_reason, message : " + ex.Message)
        End Try
    End Sub

    Private Sub frmStop_reason_2_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub frmStop_reason_2_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Releases the icons made in create_images. Either icon may be Nothing if loading failed.
        If imgStopreason IsNot Nothing Then imgStopreason.Dispose()
        If imgAdjust IsNot Nothing Then imgAdjust.Dispose()
    End Sub
End Class
