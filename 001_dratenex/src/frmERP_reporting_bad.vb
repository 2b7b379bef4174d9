''' <summary>
''' Hosts a tab control whose tabs are user controls built when the form is first shown. Some tabs
''' are added only for certain company ids, and the delete-planned-order tab is always added. Each
''' control loads its own data and is then placed on a new tab page by add_and_dock_control, filling
''' the page. Tab changes switch the delete control's prevent_waitform_to_show, so its wait form
''' appears only while its own tab is selected. An event raised by ucFensavo_reportings brings the
''' Fensavo transactions tab to the front and resets that tab's inner tab control to its first page.
''' </summary>
Public Class frmERP_reporting_bad
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        AddHandler ucFensavo_reportings.evtTabpageChange_list, AddressOf change_tab_to_search


    End Sub
    Private Sub change_tab_to_search()
        Try
            ' Pages are matched by name, not by index, so the order in which tabs were added does
            ' not matter.
            For Each xtcPage As DevExpress.XtraTab.XtraTabPage In xtTabControl.TabPages

                If xtcPage.Name = "tabpFensavo_transactions" Then

                    xtTabControl.SelectedTabPage = xtcPage

                    ' Expects the page's first control to have a first child that holds xtcMain;
                    ' if that nesting is missing, the exception is swallowed by the Try and
                    ' nothing else happens.
                    For Each xtcControl As System.Windows.Forms.Control In xtcPage.Controls.Item(0).Controls.Item(0).Controls
                        If xtcControl.Name = "xtcMain" Then
                            CType(xtcControl, DevExpress.XtraTab.XtraTabControl).SelectedTabPageIndex = 0
                        End If
                    Next

                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ' Global variables
    ' --------------------------------------------------------------
    ' Control catching ERP-reroutings
    Private delete_records As New ucERP_delete_planned_order


    Private Sub frmERP_reporting_bad_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Placera fönstret i mitten av dess owner
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub frmERP_reporting_bad_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' Set frm text
        ' --------------------------------------------------------------------------------------------
        Me.Text = tlFensavo.Tl(4678)

        ' Add default controls
        add_default_controls()

    End Sub


    Private Sub add_default_controls()

        ' Add pallet flag
        If StrCompany_id = "1001" Or StrCompany_id = "5087" Or StrCompany_id = "5105" Or StrCompany_id = "5121" Then
            Dim new_ucErp_reporting_pallet_flag As New ucErp_reporting_pallet_flag
            new_ucErp_reporting_pallet_flag.load_pallet_flags()
            add_and_dock_control("tabpPallet_flag", tlFensavo.Tl(895), new_ucErp_reporting_pallet_flag)
        End If

        ' Add material unreported
        If StrCompany_id = "1001" Or StrCompany_id = "5087" Then
            Dim new_ucErp_reporting_material As New ucErp_reporting_material
            new_ucErp_reporting_material.load_materials()
            add_and_dock_control("tabpMaterial", "Material", new_ucErp_reporting_material)
        End If

        ' Add retry-records
        ' --------------------------------------------------------------
        If StrCompany_id = "1001" Or StrCompany_id = "1001" Then
            Dim new_ucERP_transfer_retry As New ucERP_transfer_retry
            new_ucERP_transfer_retry.load_records()
            add_and_dock_control("tabpRetries", tlFensavo.Tl(6633), new_ucERP_transfer_retry)
        End If


        ' --------------------------------------------------------------
        ' Add Delete planning_order reporting, can not be added as QS
        ' --------------------------------------------------------------

        ' Initialize control
        delete_records.prevent_waitform_to_show = True
        ' The wait form is suppressed before loading because the tab is not yet visible; it is
        ' allowed again once its tab is selected.
        delete_records.load_records()
        ' Add as dock
        add_and_dock_control("tabDelete_OPWO", tlFensavo.Tl(6656), delete_records)
        ' Make sure control is shown
        delete_records.Visible = True

    End Sub


    ''' <summary>
    ''' The control is docked to fill the new page. A failure is logged and not rethrown, so that
    ''' tab is simply absent while the others still load.
    ''' </summary>
    Public Sub add_and_dock_control(ByVal tabPage_name As String, ByVal tabPage_title As String, ByRef control As System.Windows.Forms.Control)

        Try

            Dim xtTabPage As New DevExpress.XtraTab.XtraTabPage

            ' Add name to tabpage
            xtTabPage.Name = tabPage_name

            ' Add title
            xtTabPage.Text = tabPage_title

            ' Catch control dock style
            control.Dock = DockStyle.Fill

            ' Add control to tabpage
            xtTabPage.Controls.Add(control)

            ' Add tabpage to tab control
            xtTabControl.TabPages.Add(xtTabPage)

        Catch ex As Exception

            logg("Exception in frmERP_reporting_bad - add_and_dock_control, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub xtTabControl_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtTabControl.SelectedPageChanged
        ' Any exception here, such as SelectedTabPage being Nothing, is ignored.
        Try

            ' Must match the page name given when the delete control was added in
            ' add_default_controls.
            If xtTabControl.SelectedTabPage.Name = "tabDelete_OPWO" Then

                ' Check to se if control already has been created
                If delete_records.IsHandleCreated = True Then
                    delete_records.prevent_waitform_to_show = False
                End If

            Else
                ' Leaving the tab suppresses the wait form again; the handle check skips a control
                ' that has not yet been shown.
                If delete_records.IsHandleCreated = True Then
                    delete_records.prevent_waitform_to_show = True
                End If

            End If

        Catch ex As Exception

        End Try


    End Sub
End Class
