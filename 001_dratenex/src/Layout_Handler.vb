' Adds layout, export, footer, font and column-format entries to a DevExpress grid's column header
' menu, and stores the grid layout per user and function through UserSettingsBuffer and objws.
' Loading fetches the owner's layout and caches it in dictLayouts under function_name. It then
' restores the layout into the grid's MainView and replaces every column caption with its
' translation. Saving writes MainView's layout into a one-column "data" DataSet, one row per line,
' and stores it with the splitter position and the record hash from the last load. function_name
' should be set before loading, since it registers the cache key and picks which stored settings
' apply. Menu handlers report back to the host through events such as SettingsUpdated,
' Save_settings_dashboard and evtCheckUnchekAll.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraScheduler
Imports System.IO
Imports System.ComponentModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports System.Security.Permissions
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Export
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports System.IO.Compression
Imports System.Drawing.Printing
Imports DevExpress.Data.Browsing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing
Imports DevExpress.XtraEditors.Popups

''' <summary>
''' One instance serves one GridControl. The owner, the function name and the settings-file paths
''' are set through properties before load_settings_to_grid runs, and the popup handler reads the
''' Show_* flags each time a column menu opens.
''' </summary>
Public Class Layout_Handler
    ''' <summary>
    ''' Record hash read from the last loaded settings row. It is passed back unchanged to each
    ''' SaveUserSettings call, and is "" when the row has no readable record_hash.
    ''' </summary>
    Private strHashed_settings As String
    ''' <summary>
    ''' User name under which the shared standard layout is stored. load_settings falls back to it
    ''' when the owner has no rows, and the standard save, the standard clear and the custom-view
    ''' delete write to it.
    ''' </summary>
    Private strDefault_user As String = "Default"
    ''' <summary>
    ''' Settings variable key for the serialized grid layout, used with the owner and function name
    ''' in the layout reads and writes.
    ''' </summary>
    Private strFunction_variable_grid As String = "grid_xml"
    Private strFunction_variable_user_menu As String = "user_overview_menu"

    Private strFunction_name As String
    Private strSelected_view As String
    ''' <summary>
    ''' Single picker dialog shared by both copy-settings actions; its user_list is replaced before
    ''' each showing.
    ''' </summary>
    Private lpList_picker As ucList_Picker
    ''' <summary>
    ''' -1 means no custom view record is selected; rename and delete do nothing while it stays -1.
    ''' </summary>
    Private intSelected_record_no As Integer = -1
    ''' <summary>
    ''' -1 means no day count is set; the rename dialog shows 0 for any negative value.
    ''' </summary>
    Private intSelected_days As Integer = -1
    Private strCustomer_overview_menu_name As String
    Private bolCustom_user_view As Boolean = False
    Private bolShow_font_editor As Boolean = True
    Private bolShow_column_settings As Boolean = True
    Public bolCheckUncheckAll As Boolean = False
    ''' <summary>
    ''' restore_layout skips the restore when the new layout text equals this value and comparison
    ''' is on.
    ''' </summary>
    Private strLast_applied_layout As String
    Private bolForced_admin_rights As Boolean = False
    ''' <summary>
    ''' Standard-layout file. When it is empty, the standard save and clear actions use the user's
    ''' overview file instead.
    ''' </summary>
    Private strAlternative_standard_settings_file As String = ""
    Private WithEvents fcFont_controller As ucFont_controller
    Private WithEvents frmFont_controller As Form
    Private WithEvents csColumn_settings As ucColumn_settings
    Private WithEvents frmColumn_settings As Form
    ''' <summary>
    ''' Column under the pointer when the last column header menu opened; the column-settings form
    ''' and the check-all items work on it.
    ''' </summary>
    Private colSelected_column As GridColumn
    ''' <summary>
    ''' Taken from the logged-in user when the handler is created; settings are read and saved under
    ''' this name unless Owner is changed.
    ''' </summary>
    Private strOwner As String = modLogin.usFensavo.Username
    ''' <summary>
    ''' When this file exists it is load_settings' first choice. When it is non-empty it is also the
    ''' local target for copied and cleared personal layouts.
    ''' </summary>
    Private strFunctionspecific_settings_file As String = ""
    Private bolShow_layout As Boolean = True
    Private bolSuppress_eTouch_warning_logs As Boolean = False
    ''' <summary>
    ''' -1 disables the user-level check for the layout submenu; any other value is compared as text
    ''' against the user type when a column menu opens.
    ''' </summary>
    Private intLayout_user_level_requirement As Integer = -1
    Private gcGrid_control As GridControl

    ''' <summary>
    ''' Follows gcGrid_control.MainView only at construction and in switch_view. The footer, font,
    ''' PDF and column-format actions all work on this view, so it must be refreshed after MainView
    ''' is replaced.
    ''' </summary>
    Private WithEvents gvGrid_view As DevExpress.XtraGrid.Views.Grid.GridView
    Private WithEvents gvAdvBandedGridView As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Private intSplitter_position As Integer
    Private ttTranslate As New Translate_Tables
    Private bolIs_dashboard_object As Boolean = False
    ''' <summary>
    ''' When False, every column header menu is emptied except for the dashboard location item.
    ''' </summary>
    Public bolDashboard_admin As Boolean = True
    Event Save_settings_dashboard()
    Event SettingsUpdated(ByVal sender As Object, ByVal e As System.EventArgs)
    Event StartEditSettings(ByVal sender As Object, ByVal e As System.EventArgs)
    Event EndEditSettings(ByVal sender As Object, ByVal e As System.EventArgs)
    Event Change_location_and_size()
    Event ActiveFontChanged(ByVal sender As Object, ByVal f As System.Drawing.Font)
    ''' <summary>
    ''' Raised by the splitter_position setter only when the value actually changes.
    ''' </summary>
    Event SplitterPositionUpdated(ByVal pos As Integer)
    ''' <summary>
    ''' Raised in the popup handler's Finally for every menu type. evtPopupMenuClosing is raised
    ''' only after a successful personal layout save.
    ''' </summary>
    Event evtPopupMenuShowing()
    Event evtPopupMenuClosing()
    Event evtCheckUnchekAll(ByVal columnName As String, ByVal checked As Boolean)
    ''' <summary>
    ''' Drops the cached layouts for all function names; any error from Clear is swallowed.
    ''' </summary>
    Public Sub clear_layouts()
        Try
            dictLayouts.Clear()
        Catch ex As Exception

        End Try
    End Sub
    Public Property Layout_user_level_requirement As Integer
        Get
            Return intLayout_user_level_requirement
        End Get
        Set(value As Integer)
            intLayout_user_level_requirement = value
        End Set
    End Property

    Public Property is_dashboard_object As Boolean
        Get
            Return bolIs_dashboard_object
        End Get
        Set(value As Boolean)
            bolIs_dashboard_object = value
        End Set
    End Property
    ''' <summary>
    ''' Silences logging only in the file and stream conversion helpers.
    ''' </summary>
    Public Property suppress_eTouch_warning_logs() As Boolean
        Get
            Return bolSuppress_eTouch_warning_logs
        End Get

        Set(ByVal Value As Boolean)
            bolSuppress_eTouch_warning_logs = Value
        End Set
    End Property

    Public Property Functionspecific_settings_file() As String
        Get
            Return strFunctionspecific_settings_file
        End Get

        Set(ByVal Value As String)
            strFunctionspecific_settings_file = Value
        End Set
    End Property
    Public Property alternative_standard_settings_file() As String
        Get
            Return strAlternative_standard_settings_file
        End Get

        Set(ByVal Value As String)
            strAlternative_standard_settings_file = Value
        End Set
    End Property

    Public Property forced_admin_rights() As Boolean
        Get
            Return bolForced_admin_rights
        End Get

        Set(ByVal Value As Boolean)
            bolForced_admin_rights = Value
        End Set
    End Property

    Public Property Show_column_settings() As Boolean
        Get
            Return bolShow_column_settings
        End Get

        Set(ByVal Value As Boolean)
            bolShow_column_settings = Value
        End Set
    End Property

    Public Property Show_font_editor() As Boolean
        Get
            Return bolShow_font_editor
        End Get

        Set(ByVal Value As Boolean)
            bolShow_font_editor = Value
        End Set
    End Property


    Public Property Show_Layout() As Boolean
        Get
            Return bolShow_layout
        End Get

        Set(ByVal Value As Boolean)
            bolShow_layout = Value
        End Set
    End Property

    Public Property selected_days() As Integer
        Get
            Return intSelected_days
        End Get

        Set(ByVal Value As Integer)
            intSelected_days = Value
        End Set
    End Property

    Public Property Owner() As String
        Get
            Return strOwner
        End Get

        Set(ByVal Value As String)
            strOwner = Value
        End Set
    End Property

    Public Property custom_overview_menu_name() As String
        Get
            Return strCustomer_overview_menu_name
        End Get

        Set(ByVal Value As String)
            strCustomer_overview_menu_name = Value
        End Set
    End Property


    Public Property selected_view() As String
        Get
            Return strSelected_view
        End Get

        Set(ByVal Value As String)
            strSelected_view = Value
        End Set
    End Property

    Public Property selected_record_no() As Integer
        Get
            Return intSelected_record_no
        End Get

        Set(ByVal Value As Integer)
            intSelected_record_no = Value
        End Set
    End Property

    Public Property custom_user_view() As Boolean
        Get
            Return bolCustom_user_view
        End Get

        Set(ByVal Value As Boolean)
            bolCustom_user_view = Value
        End Set
    End Property

    Public Property function_name() As String
        Get
            Return strFunction_name
        End Get
        Set(ByVal Value As String)
            strFunction_name = Value

            ' Registering the name with a Nothing entry lets later code index dictLayouts by
            ' function_name without a missing-key error; an existing entry, loaded or not, is
            ' kept.
            If (dictLayouts.ContainsKey(strFunction_name) = False) Then
                dictLayouts.Add(strFunction_name, Nothing)
            End If
        End Set
    End Property
    Public Property splitter_position() As Integer
        Get
            Return intSplitter_position
        End Get
        Set(ByVal Value As Integer)
            ' SplitterPositionUpdated fires only on a change: going from 250 to 250 raises
            ' nothing, and going from 250 to 300 raises it once with 300.
            Dim intTmp As Integer = intSplitter_position
            intSplitter_position = Value

            If intTmp <> intSplitter_position Then
                RaiseEvent SplitterPositionUpdated(intSplitter_position)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Captures the grid's current MainView as gvGrid_view, which also hooks the popup handler
    ''' through WithEvents, and creates the one list picker that both copy-settings actions reuse.
    ''' </summary>
    Public Sub New(ByRef parent As GridControl)
        gcGrid_control = parent
        gvGrid_view = gcGrid_control.MainView
        lpList_picker = New ucList_Picker
    End Sub
    ''' <summary>
    ''' Call this after the grid's MainView is replaced, so that gvGrid_view and the
    ''' PopupMenuShowing hookup that comes with WithEvents move to the new view.
    ''' </summary>
    Public Sub switch_view()
        gvGrid_view = gcGrid_control.MainView
    End Sub
    ''' <summary>
    ''' Builds the column header menu each time it opens; other menu types are left as DevExpress
    ''' built them. Finally raises evtPopupMenuShowing on every call, including after an error.
    ''' </summary>
    Private Sub bandedGridView1_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gvGrid_view.PopupMenuShowing, gvAdvBandedGridView.PopupMenuShowing
        Dim rih As Integer
        Dim dxmiFilter_row As DevExpress.Utils.Menu.DXMenuItem
        Try
            ' Cleared on every menu opening so the check-all items carry only the column of the
            ' current menu.
            fieldName = ""
            Dim view As GridView = CType(sender, GridView)

            If e.MenuType = GridMenuType.Column Then
                ' Without dashboard admin rights the whole column menu is cleared below, leaving
                ' at most the location-and-size item for dashboard objects.
                If bolDashboard_admin Then

                    Dim m As GridViewColumnMenu = CType(e.Menu, DevExpress.XtraGrid.Menu.GridViewColumnMenu)

                    If Not (m.Column Is Nothing) Then
                        colSelected_column = m.Column


                        rih = e.HitInfo.RowHandle
                        If bolShow_layout Then
                            ' The requirement and the user type ("0" when unset) are compared as
                            ' strings. When the requirement is not less than or equal to the user
                            ' type, only the layout submenu is skipped; export and the rest are
                            ' still added.
                            If Layout_user_level_requirement <> -1 Then
                                If Not Layout_user_level_requirement.ToString <= IIf(IsNothing(modLogin.usFensavo.Usertype), "0", modLogin.usFensavo.Usertype) Then
                                    GoTo skip_layout
                                End If
                            End If
                            Dim dxMenu As DXMenuItem = Get_layout_menu(view, rih)
                            dxMenu.BeginGroup = True

                            DirectCast(e.Menu, DXSubMenuItem).Items.Add(dxMenu)
                        End If
skip_layout:
                        DirectCast(e.Menu, DXSubMenuItem).Items.Add(Get_export_menu(view, rih))

                        ' The custom-view submenu needs the layout to be shown and a custom user
                        ' view, and is withheld for "own_overview" from users whose type is below
                        ' 9.
                        If bolShow_layout And bolCustom_user_view And Not (custom_overview_menu_name = "own_overview" _
                                And modLogin.usFensavo.Usertype < 9) Then

                            DirectCast(e.Menu, DXSubMenuItem).Items.Add(Get_custom_user_menu(view, rih))
                        End If
                        DirectCast(e.Menu, DXSubMenuItem).Items.Add(Get_row_footer_menu(view, rih))

                        If Show_font_editor Then
                            DirectCast(e.Menu, DXSubMenuItem).Items.Add(Get_font_menu(view, rih))
                        End If

                        If Show_column_settings Then
                            DirectCast(e.Menu, DXSubMenuItem).Items.Add(Get_column_menu(view, rih))
                        End If

                        ' Check and uncheck items appear only for Boolean columns. The field name
                        ' is kept in fieldName because the click handlers receive no column.
                        If bolCheckUncheckAll Then
                            If colSelected_column.ColumnType = GetType(Boolean) Then
                                fieldName = colSelected_column.FieldName
                                DirectCast(e.Menu, DXSubMenuItem).Items.Add(Get_check_all(view, rih))
                                DirectCast(e.Menu, DXSubMenuItem).Items.Add(Get_uncheck_all(view, rih))
                            End If
                        End If

                    End If

skip_menu_item:
                    ' Searches the visible items for the built-in auto filter row entry by its
                    ' English caption and removes it after the loop, so the indexes being walked
                    ' do not shift; with several matches, only the last one is removed.
                    For i = 0 To DirectCast(e.Menu, DXSubMenuItem).Items.VisibleItemCount - 1

                        With DirectCast(e.Menu, DXSubMenuItem).Items(i)
                            If .Caption.Equals("Show Auto Filter Row") = True Then
                                dxmiFilter_row = DirectCast(e.Menu, DXSubMenuItem).Items(i)
                            End If
                        End With

                    Next
                    If Not dxmiFilter_row Is Nothing Then
                        DirectCast(e.Menu, DXSubMenuItem).Items.Remove(dxmiFilter_row)
                    End If


                Else
                    DirectCast(e.Menu, DXSubMenuItem).Items.Clear()
                End If

                ' Added for dashboard objects whether or not the user is dashboard admin, so a
                ' cleared menu still offers it.
                If is_dashboard_object Then
                    Dim dxMenuItem As New DXMenuItem(tlFensavo.Tl(4058), AddressOf btnLocation_and_size_clicked)
                    DirectCast(e.Menu, DXSubMenuItem).Items.Add(dxMenuItem)

                End If

            End If
        Catch ex As Exception

            logg("Errors occurred in Layout_Handler - bandedGridView1_PopupMenuShowing, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            RaiseEvent evtPopupMenuShowing()
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the local layout file from the stored settings and loads the splitter position and
    ''' record hash, but applies nothing to the grid; its return value is False on every path.
    ''' </summary>
    Public Function load_settings() As Boolean
        Dim myDataSet As New DataSet
        Try
            Dim strStandard_file As String
            ' Target file order: the function-specific file if it exists, then the alternative
            ' file if it exists, then the user's overview file name, then the alternative name,
            ' otherwise the function-specific name, which may be empty.
            If (My.Computer.FileSystem.FileExists(Functionspecific_settings_file)) Then
                strStandard_file = Functionspecific_settings_file
            ElseIf My.Computer.FileSystem.FileExists(alternative_standard_settings_file) Then
                strStandard_file = alternative_standard_settings_file
            ElseIf modLogin.usFensavo.Overview_xml_filename <> "" Then
                strStandard_file = modLogin.usFensavo.Overview_xml_filename
            ElseIf Not String.IsNullOrWhiteSpace(alternative_standard_settings_file) Then
                strStandard_file = alternative_standard_settings_file
            Else
                strStandard_file = Functionspecific_settings_file
            End If
            ' The old file is removed first because write_datatable_to_file appends; a failed
            ' delete, such as one on an empty path, is ignored.
            Try
                System.IO.File.Delete(strStandard_file)
            Catch ex As Exception

            End Try
            ' The owner's settings are preferred. When they are missing or empty, the shared
            ' Default user's settings are fetched instead, and the file is written only when the
            ' target path is not blank.
            myDataSet = UserSettingsBuffer.GetUserSettings(Owner, strFunction_name, strFunction_variable_grid)
            If validate_return_data(myDataSet) Then
                If Not String.IsNullOrWhiteSpace(strStandard_file) Then
                    write_datatable_to_file(myDataSet.Tables(0), strStandard_file)
                End If

                logg("writing to file", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                myDataSet = UserSettingsBuffer.GetUserSettings(strDefault_user, strFunction_name, strFunction_variable_grid)
                logg("downloding again to file", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                If validate_return_data(myDataSet) Then

                    If Not String.IsNullOrWhiteSpace(strStandard_file) Then
                        write_datatable_to_file(myDataSet.Tables(0), strStandard_file)
                    End If
                End If
            End If
            ' Both reads use whichever DataSet was fetched last, the owner's or the Default
            ' user's. Any failure, such as an empty result, leaves splitter position 0 and hash
            ' "", and a DBNull hash also becomes "".
            Try
                splitter_position = CInt(myDataSet.Tables(0).Rows(0).Item("splitter_position"))
            Catch ex As Exception
                splitter_position = 0
            End Try
            Try
                strHashed_settings = CStr(IIf(IsDBNull(myDataSet.Tables(0).Rows(0).Item("record_hash")), "", myDataSet.Tables(0).Rows(0).Item("record_hash")))
            Catch ex As Exception
                strHashed_settings = ""
            End Try
        Catch ex As Exception

            logg("Errors occurred in Layout_Handler - load_settings, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Applies the owner's stored layout to the grid, then re-translates every column caption.
    ''' Returns True only when a layout was fetched and restore_layout succeeded. Pass True to force
    ''' a full restore even when the layout text matches the last applied one.
    ''' </summary>
    Public Function load_settings_to_grid(Optional ByVal bolSkip_compare_settings As Boolean = False) As Boolean
        Dim myDataSet As New DataSet
        Dim bolSuccess As Boolean = False
        Try

            ttTranslate.load_translation()
            If bolExtended_logging_enabled Then
                logg("*** load_settings_to_grid entered", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If


            ' Ensures the key exists even if function_name was never set through its property.
            If dictLayouts.ContainsKey(function_name) = False Then
                dictLayouts.Add(function_name, Nothing)
            End If

            ' Either branch resets the cached entry to Nothing, so the fetch below runs on every
            ' call and the cache never short-circuits a load.
            If strCompany_id <> "1001" Then
                dictLayouts.Item(function_name) = Nothing
            Else
                dictLayouts.Item(function_name) = Nothing
            End If

            'function /dashboard based settings
            If dictLayouts.Item(function_name) Is Nothing Then
                ' Only the owner's settings are read here. There is no fallback to the Default
                ' user, so an owner without rows leaves the grid unchanged and the result False.
                myDataSet = UserSettingsBuffer.GetUserSettings(Owner, strFunction_name, strFunction_variable_grid)


                If validate_return_data(myDataSet) Then


                    dictLayouts.Item(function_name) = myDataSet

                    bolSuccess = restore_layout(bolSkip_compare_settings)
                End If

            Else


                bolSuccess = restore_layout(bolSkip_compare_settings)

            End If

            ' myDataSet is still the empty DataSet when nothing was fetched; ds_is_valid gates
            ' reading the first row, and a conversion error sets the position to 0.
            Try
                If ds_is_valid(myDataSet) = True Then
                    splitter_position = CInt(myDataSet.Tables(0).Rows(0).Item("splitter_position"))
                End If

            Catch ex As Exception
                splitter_position = 0
            End Try
            Try
                If ds_is_valid(myDataSet) = True Then
                    strHashed_settings = CStr(myDataSet.Tables(0).Rows(0).Item("record_hash"))
                End If

            Catch ex As Exception
                strHashed_settings = ""
            End Try


            If bolExtended_logging_enabled Then
                logg("*** load_settings_to_grid exited", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            ' Runs whether or not a layout was loaded, so captions are translated on every call.
            ' Each caption becomes ttTranslate's text for the column's field name, using the
            ' translation loaded at the start of this method.
            For Each ccGrid_view As GridView In gcGrid_control.Views
                For Each cc As GridColumn In ccGrid_view.Columns
                    cc.Caption = ttTranslate.translate(cc.FieldName)

                Next
            Next
        Catch ex As Exception

            logg("Errors occurred in Layout_Handler - load_settings, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return bolSuccess
    End Function

    ''' <summary>
    ''' Joins column 0 of every cached row with CRLF into the layout text and restores MainView from
    ''' it as UTF-8. With comparison on, the restore is skipped when the text equals
    ''' strLast_applied_layout; otherwise AdvBandedGridView views get FullLayout options and other
    ''' views the default restore options. With comparison skipped, FullLayout is used in every
    ''' case. True means the cache had an entry and no exception occurred, even if the restore was
    ''' skipped.
    ''' </summary>
    Private Function restore_layout(Optional ByVal bolSkip_compare_settings As Boolean = False) As Boolean
        Dim bolReturn As Boolean = False
        Dim strLayout As String
        'skip layout setting when unchanged

        Try
            If dictLayouts.ContainsKey(function_name) Then
                ' A Nothing cache entry makes this line throw, which is logged and yields False.
                For Each tmpRow As DataRow In dictLayouts.Item(function_name).Tables(0).Rows
                    strLayout = strLayout + tmpRow(0) + vbCrLf
                Next

                If Not bolSkip_compare_settings Then
                    If Not strLast_applied_layout = strLayout Then


                        If gcGrid_control.MainView.GetType.Name = "AdvBandedGridView" Then
                            gcGrid_control.MainView.RestoreLayoutFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(strLayout)), DevExpress.Utils.OptionsLayoutBase.FullLayout)
                        Else
                            gcGrid_control.MainView.RestoreLayoutFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(strLayout)))
                        End If

                    End If
                Else

                    gcGrid_control.MainView.RestoreLayoutFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(strLayout)), DevExpress.Utils.OptionsLayoutBase.FullLayout)
                End If
                bolReturn = True


            End If
        Catch ex As Exception

            logg("Errors occurred in Layout_Handler - restore_layout, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return bolReturn
    End Function

    ''' <summary>
    ''' Dashboard objects hand saving to the host through Save_settings_dashboard. Otherwise the
    ''' current layout is serialized, stored for Owner and then reloaded.
    ''' </summary>
    Private Sub btnSave_settings_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim strResult As String = ""


        If Not is_dashboard_object Then
            Try

                Dim strStandard_file As String = IIf(strFunctionspecific_settings_file = "", IIf(modLogin.usFensavo.Overview_xml_filename = "", alternative_standard_settings_file, modLogin.usFensavo.Overview_xml_filename), strFunctionspecific_settings_file)

                ' Both branches save with FullLayout, so banded and plain views are stored the
                ' same way.
                Dim mem_data_stream As New MemoryStream()
                If gcGrid_control.MainView.GetType.Name = "AdvBandedGridView" Then
                    gcGrid_control.MainView.SaveLayoutToStream(mem_data_stream, DevExpress.Utils.OptionsLayoutBase.FullLayout)
                Else
                    gcGrid_control.MainView.SaveLayoutToStream(mem_data_stream, DevExpress.Utils.OptionsLayoutBase.FullLayout)
                End If


                ' SaveLayoutToStream leaves the position at the end of the stream. Without
                ' rewinding, the reader would see no lines and an empty table would be stored.
                mem_data_stream.Position = 0

                Dim myDataSet As DataSet


                myDataSet = write_stream_to_dataset(mem_data_stream)

                ' The hash from the last load is sent with the update, together with the current
                ' splitter position.
                If UserSettingsBuffer.SaveUserSettings(Owner, strFunction_name, strFunction_variable_grid, myDataSet, splitter_position, strHashed_settings, "update") Then
                    strResult = "OK"
                End If

                If UCase(strResult) = "OK" Then
                    MsgBox(tlFensavo.Tl(1992) + ".", vbInformation, tlFensavo.Tl(2058))

                    RaiseEvent evtPopupMenuClosing()
                Else
                    MsgBox(tlFensavo.Tl(3022) + ", " + LCase(tlFensavo.Tl(2422)) + "." + vbNewLine + tlFensavo.Tl(3007) + ". ", vbExclamation)

                End If

                ' Reloads with comparison skipped, so the stored layout is restored with
                ' FullLayout even though its text matches what is already shown.
                load_settings_to_grid(True)

            Catch ex As Exception
                MsgBox(tlFensavo.Tl(2059) + ". " + tlFensavo.Tl(2060) + ".", vbCritical, tlFensavo.Tl(2061))
                logg("Exception in lhLayout_Handler - btnSave_settings_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        Else
            RaiseEvent Save_settings_dashboard()
        End If
    End Sub
    Private Sub btnLocation_and_size_clicked()
        RaiseEvent Change_location_and_size()
    End Sub
    ''' <summary>
    ''' Builds the layout submenu. Save is always present. Non-dashboard objects also get clear, and
    ''' then either the copy-user, standard-save and standard-clear items, or the custom overview
    ''' picker. For example, custom_user_view True with menu name "parts" gets the copy-user item,
    ''' plus both standard items for user type "9" or forced_admin_rights. With "scrap_overview" it
    ''' gets only the custom overview picker.
    ''' </summary>
    Public Function Get_layout_menu(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem
        Dim rootSub As New DevExpress.Utils.Menu.DXSubMenuItem(tlFensavo.Tl(2062))

        Dim dxMenu As New DXMenuItem(tlFensavo.Tl(2063), AddressOf btnSave_settings_Click)
        dxMenu.Tag = New RowInfo(view, rowHandle)
        rootSub.Items.Add(dxMenu)
        If Not is_dashboard_object Then
            Try
                dxMenu = New DXMenuItem(tlFensavo.Tl(2064), AddressOf btnClear_settings_Click)
                dxMenu.Tag = New RowInfo(view, rowHandle)
                rootSub.Items.Add(dxMenu)
                If custom_user_view = False Or custom_overview_menu_name = "own_overview" _
                    Or custom_overview_menu_name = "parts" Then

                    ' "own_overview" views skip copying another user's settings but can still
                    ' reach the standard items.
                    If custom_overview_menu_name <> "own_overview" Then
                        dxMenu = New DXMenuItem(tlFensavo.Tl(2065), AddressOf btnGet_users_settings_Click)
                        dxMenu.Tag = New RowInfo(view, rowHandle)
                        rootSub.Items.Add(dxMenu)
                    End If
                    ' A missing user type counts as "0", so only type "9" or forced_admin_rights
                    ' unlocks the standard-layout items.
                    If IIf(IsNothing(modLogin.usFensavo.Usertype), "0", modLogin.usFensavo.Usertype) = "9" Or forced_admin_rights = True Then

                        dxMenu = New DXMenuItem(tlFensavo.Tl(2066), AddressOf btnSave_standard_settings_Click)
                        dxMenu.Tag = New RowInfo(view, rowHandle)
                        rootSub.Items.Add(dxMenu)
                        dxMenu = New DXMenuItem(tlFensavo.Tl(2067), AddressOf btnClear_standard_settings_Click)
                        dxMenu.Tag = New RowInfo(view, rowHandle)
                        rootSub.Items.Add(dxMenu)

                    End If
                Else
                    dxMenu = New DXMenuItem(tlFensavo.Tl(2068), AddressOf btnGet_users_custom_overview_settings_Click)
                    dxMenu.Tag = New RowInfo(view, rowHandle)
                    rootSub.Items.Add(dxMenu)
                End If
            Catch ex As Exception

                logg("Errors occurred in Layout_Handler - Get_layout_menu, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End If
        Return rootSub

    End Function

    ''' <summary>
    ''' The caption is picked from the footer's current state on gvGrid_view, so it flips after each
    ''' toggle.
    ''' </summary>
    Public Function Get_row_footer_menu(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem

        Dim strFooter_text As String

        If gvGrid_view.OptionsView.ShowFooter Then
            strFooter_text = tlFensavo.Tl(2069)
        Else
            strFooter_text = tlFensavo.Tl(2070)
        End If

        Dim dxMenuItem As DXMenuItem = New DXMenuItem(strFooter_text, AddressOf toggle_footer_Click)
        dxMenuItem.Tag = New RowInfo(view, rowHandle)
        dxMenuItem.BeginGroup = True
        Return dxMenuItem
    End Function

    Public Function Get_font_menu(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem
        Dim strText As String = tlFensavo.Tl(2243)

        Dim dxMenuItem As DXMenuItem = New DXMenuItem(strText, AddressOf edit_font_Click)

        dxMenuItem.Tag = New RowInfo(view, rowHandle)
        dxMenuItem.BeginGroup = True
        Return dxMenuItem
    End Function

    Public Function Get_column_menu(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem
        Dim strText As String = tlFensavo.Tl(2721)

        Dim dxMenuItem As DXMenuItem = New DXMenuItem(strText, AddressOf edit_column_format_Click)

        dxMenuItem.Tag = New RowInfo(view, rowHandle)
        dxMenuItem.BeginGroup = True
        Return dxMenuItem
    End Function
    ''' <summary>
    ''' The check-all and uncheck-all items only raise evtCheckUnchekAll with fieldName; this class
    ''' changes no cell values itself.
    ''' </summary>
    Private Function Get_check_all(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem
        Dim strText As String = tlFensavo.Tl(7072)

        Dim dxMenuItem As DXMenuItem = New DXMenuItem(strText, AddressOf CheckAll)

        dxMenuItem.Tag = New RowInfo(view, rowHandle)
        dxMenuItem.BeginGroup = True
        Return dxMenuItem
    End Function
    Private Function Get_uncheck_all(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem
        Dim strText As String = tlFensavo.Tl(1446)

        Dim dxMenuItem As DXMenuItem = New DXMenuItem(strText, AddressOf UnCheckAll)

        dxMenuItem.Tag = New RowInfo(view, rowHandle)
        dxMenuItem.BeginGroup = True
        Return dxMenuItem
    End Function
    ''' <summary>
    ''' Field name of the Boolean column from the most recent column menu, read by CheckAll and
    ''' UnCheckAll; it is "" when that column is not Boolean.
    ''' </summary>
    Dim fieldName As String = ""
    Private Sub CheckAll()
        RaiseEvent evtCheckUnchekAll(fieldName, True)
    End Sub
    Private Sub UnCheckAll()
        RaiseEvent evtCheckUnchekAll(fieldName, False)
    End Sub
    ''' <summary>
    ''' Delete and rename items for the selected custom view; both act only when selected_record_no
    ''' is set and custom_user_view is True.
    ''' </summary>
    Public Function Get_custom_user_menu(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem
        Dim rootSub As New DevExpress.Utils.Menu.DXSubMenuItem(tlFensavo.Tl(2071))

        Dim dxMenu As New DXMenuItem(tlFensavo.Tl(1981), AddressOf btnDelete_custom_view_Click)
        dxMenu.Tag = New RowInfo(view, rowHandle)
        rootSub.Items.Add(dxMenu)

        dxMenu = New DXMenuItem(tlFensavo.Tl(45), AddressOf btnRename_custom_view_Click)
        dxMenu.Tag = New RowInfo(view, rowHandle)
        rootSub.Items.Add(dxMenu)

        Return rootSub

    End Function

    ''' <summary>
    ''' The two PDF items differ only in page orientation; the third item exports to Excel.
    ''' </summary>
    Public Function Get_export_menu(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem
        Dim rootSub As New DXSubMenuItem(tlFensavo.Tl(2072))

        Dim dxMenu As New DXMenuItem("PDF " + tlFensavo.Tl(3485), AddressOf btnSave_to_pdf_overhead_Click)
        dxMenu.Tag = New RowInfo(view, rowHandle)
        rootSub.Items.Add(dxMenu)

        dxMenu = New DXMenuItem("PDF " + tlFensavo.Tl(3486), AddressOf btnSave_to_pdf_standing_Click)
        dxMenu.Tag = New RowInfo(view, rowHandle)
        rootSub.Items.Add(dxMenu)

        dxMenu = New DXMenuItem("Excel", AddressOf btnSave_to_file_Click)
        dxMenu.Tag = New RowInfo(view, rowHandle)
        rootSub.Items.Add(dxMenu)

        Return rootSub

    End Function

    ''' <summary>
    ''' Group footers follow the main footer: hiding sets them Hidden, and showing sets them
    ''' VisibleAlways.
    ''' </summary>
    Private Sub toggle_footer_Click(sender As Object, e As EventArgs)
        Try
            If gvGrid_view.OptionsView.ShowFooter Then
                gvGrid_view.OptionsView.ShowFooter = False
                gvGrid_view.OptionsView.GroupFooterShowMode = GroupFooterShowMode.Hidden
            Else
                gvGrid_view.OptionsView.ShowFooter = True
                gvGrid_view.OptionsView.GroupFooterShowMode = GroupFooterShowMode.VisibleAlways
            End If
        Catch ex As Exception
            logg("Exception in toggle_footer_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Opens at most one font editor form; while it exists, a click only brings it to the front.
    ''' StartEditSettings is raised on every click, while EndEditSettings fires once when the form
    ''' closes.
    ''' </summary>
    Private Sub edit_font_Click(sender As Object, e As EventArgs)
        Try
            RaiseEvent StartEditSettings(Me, New EventArgs)
            If IsNothing(frmFont_controller) Then
                frmFont_controller = New Form
                frmFont_controller.Text = tlFensavo.Tl(2243)
                Try
                    ' The client form's icon is used only when fensavo.ico loads from the current
                    ' directory; otherwise the error is logged and the default icon stays.
                    Dim ico As Icon = New Icon(System.IO.Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "fensavo.ico")
                    frmFont_controller.Icon = My.Forms.frmClient.Icon
                    ico.Dispose()
                Catch ex As Exception
                    logg("Exception occured in layout_handler - edit_column_format_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
                frmFont_controller.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi

                fcFont_controller = New ucFont_controller(False)
                ' The editor starts from the current row font. Its ActiveFontChanged event applies
                ' each change live through Font_controller_ActiveFontChanged.
                fcFont_controller.ActiveFont = gvGrid_view.Appearance.Row.Font
                fcFont_controller.Dock = DockStyle.Fill
                frmFont_controller.Controls.Add(fcFont_controller)
                ' Show is non-modal, so this method returns while the editor stays open; the 300
                ' by 200 size is applied after showing.
                frmFont_controller.Show()
                frmFont_controller.Height = 200
                frmFont_controller.Width = 300
                'can't resize the screen
                frmFont_controller.MaximumSize = frmFont_controller.Size
                frmFont_controller.MinimumSize = frmFont_controller.Size
            Else
                frmFont_controller.BringToFront()
            End If
        Catch ex As Exception
            logg("Exception in edit_font_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Same single-form pattern as the font editor, for the column from the last column menu; the
    ''' user control receives both that column and gvGrid_view.
    ''' </summary>
    Private Sub edit_column_format_Click(sender As Object, e As EventArgs)
        Try
            RaiseEvent StartEditSettings(Me, New EventArgs)
            If IsNothing(frmColumn_settings) Then
                frmColumn_settings = New Form
                frmColumn_settings.Text = tlFensavo.Tl(2721)
                Try
                    Dim ico As Icon = New Icon(System.IO.Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "fensavo.ico")
                    frmColumn_settings.Icon = My.Forms.frmClient.Icon
                    ico.Dispose()
                Catch ex As Exception
                    logg("Exception occured in layout_handler - edit_column_format_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
                frmColumn_settings.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
                csColumn_settings = New ucColumn_settings
                ' colSelected_column is Nothing if no column menu with a column has opened yet.
                csColumn_settings.Selected_Column = colSelected_column
                csColumn_settings.Selected_Grid = gvGrid_view

                csColumn_settings.Dock = DockStyle.Fill
                frmColumn_settings.Controls.Add(csColumn_settings)
                frmColumn_settings.Show()
                frmColumn_settings.Height = 175
                frmColumn_settings.Width = 300
                'can't resize the screen
                frmColumn_settings.MaximumSize = frmColumn_settings.Size
                frmColumn_settings.MinimumSize = frmColumn_settings.Size
            Else
                frmColumn_settings.BringToFront()
            End If
        Catch ex As Exception
            logg("Exception in edit_column_format_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The user control's Close event closes its host form, whose FormClosing handler then clears
    ''' the field.
    ''' </summary>
    Private Sub Font_controller_Close(ByVal sender As Object) Handles fcFont_controller.Close
        If Not frmFont_controller Is Nothing Then
            frmFont_controller.Close()
        End If
    End Sub

    Private Sub Column_settings_Close(ByVal sender As Object) Handles csColumn_settings.Close
        If Not frmColumn_settings Is Nothing Then
            frmColumn_settings.Close()
        End If
    End Sub
    ''' <summary>
    ''' Clearing the field lets the next click build a fresh form instead of bringing a closed one
    ''' forward.
    ''' </summary>
    Private Sub frmColumn_settings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles frmColumn_settings.FormClosing
        RaiseEvent EndEditSettings(Me, New EventArgs)
        frmColumn_settings = Nothing
    End Sub
    Private Sub frmFont_controller_FormClosing(sender As Object, e As FormClosingEventArgs) Handles frmFont_controller.FormClosing
        RaiseEvent EndEditSettings(Me, New EventArgs)
        frmFont_controller = Nothing
    End Sub
    ''' <summary>
    ''' For "own_overview" the SQL query dialog edits the record. For other custom views a name
    ''' dialog renames the view and, for scrap and finished-orders overviews, also stores a day
    ''' count. SettingsUpdated is raised afterwards in every case, including cancel and errors.
    ''' </summary>
    Private Sub btnRename_custom_view_Click(sender As Object, e As EventArgs)
        Dim ds As DataSet
        Try

            Dim frmName_and_days As frmName_and_days_input
            Dim bolShow_days As Boolean
            If Not selected_record_no = -1 And bolCustom_user_view = True Then

                If custom_overview_menu_name.Equals("own_overview") = True Then

                    Dim sql As ucSql_query_input = New ucSql_query_input(selected_record_no, "custom_overview")
                    sql.ShowDialog()
                Else
                    frmName_and_days = New frmName_and_days_input
                    frmName_and_days.Overview_name = strSelected_view
                    If custom_overview_menu_name.Equals("scrap_overview") Or custom_overview_menu_name.Equals("finished_orders_overview") Then
                        frmName_and_days.Show_Days(True)
                        ' Negative days, such as the -1 default, show as 0.
                        If intSelected_days >= 0 Then
                            frmName_and_days.Days = intSelected_days
                        Else
                            frmName_and_days.Days = 0
                        End If
                        bolShow_days = True
                    Else
                        frmName_and_days.Show_Days(False)
                        bolShow_days = False
                    End If


                    frmName_and_days.ShowDialog()
                    If frmName_and_days.ok = True Then
                        Dim strNew_name As String = frmName_and_days.Overview_name
                        ' selected_days and selected_view are updated only in the day-count
                        ' branch.
                        If bolShow_days Then
                            Dim intTijd_periode As Integer = frmName_and_days.Days
                            selected_days = intTijd_periode
                            selected_view = strNew_name

                            ' Builds a one-row "data" table holding the days as text, so 30
                            ' becomes "30"; it is saved under the "time_days" variable below.
                            ds = New DataSet
                            Dim dt As New DataTable
                            dt.Columns.Add("data", GetType(String))
                            Dim t As DataRow = dt.NewRow
                            t.Item("data") = intTijd_periode.ToString
                            dt.Rows.Add(t)
                            ds.Tables.Add(dt)
                        End If
                        If Not strNew_name Is Nothing Then
                            ' A name of "" or a single space is not saved and shows no message.
                            If Not (strNew_name.Equals("") Or strNew_name.Equals(" ")) Then

                                objws.fensavo_save_user_menu_settings(strCompany_id, strCompany_key, Owner, strCustomer_overview_menu_name, "user_overview_menu", "UPDATE", strNew_name, selected_record_no)
                                If bolShow_days Then
                                    objws.fensavo_save_user_settings(strCompany_id, strCompany_key, Owner, function_name, "time_days", ds)
                                End If
                                MsgBox(tlFensavo.Tl(2073) + " " + strNew_name, vbInformation, tlFensavo.Tl(2074))
                            End If
                        End If
                    End If
                End If

            End If

        Catch ex As Exception
            logg("Exception in btnRename_custom_view_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        RaiseEvent SettingsUpdated(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' After confirmation, "own_overview" records are deleted as SQL overviews. Other custom views
    ''' get an empty settings table saved for the Default user under strFunction_name, and their
    ''' menu entry is deleted for Owner. SettingsUpdated is raised even when the user answers No.
    ''' </summary>
    Private Sub btnDelete_custom_view_Click(sender As Object, e As EventArgs)
        Try

            If MsgBox(tlFensavo.Tl(2075) + " " + strSelected_view + "?", vbYesNo, tlFensavo.Tl(1828)) = vbYes Then
                If (Not selected_record_no = -1 And bolCustom_user_view = True) Then
                    If custom_overview_menu_name.Equals("own_overview") = True Then
                        objws.fensavo_delete_sql_overview(strCompany_id, strCompany_key, Owner, selected_record_no)
                    Else
                        Dim ds As New DataSet
                        Dim dt As New DataTable
                        dt.Columns.Add("data")
                        ds.Tables.Add(dt)
                        objws.fensavo_save_user_settings(strCompany_id, strCompany_key, strDefault_user, strFunction_name, strFunction_variable_grid, ds)
                        objws.fensavo_save_user_menu_settings(strCompany_id, strCompany_key, Owner, strCustomer_overview_menu_name, "user_overview_menu", "DELETE", "", selected_record_no) 'Removing the selected view
                        MsgBox(strSelected_view + " " + tlFensavo.Tl(2076) + ".")
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in btnDelete_custom_view_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        RaiseEvent SettingsUpdated(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' The chosen extension picks the format: .xls uses ExportToXls and .xlsx uses ExportToXlsx,
    ''' while any other ending exports nothing. AddExtension with DefaultExt appends .xlsx when the
    ''' user types no extension.
    ''' </summary>
    Private Sub btnSave_to_file_Click(sender As Object, e As EventArgs)


        Try
            Dim filedialog_export_settings As New SaveFileDialog
            filedialog_export_settings.AddExtension = True
            filedialog_export_settings.DefaultExt = "xlsx"
            filedialog_export_settings.Filter = "Excel 2007 (*.xlsx) | *.xlsx|Excel (*.xls)| *.xls"
            filedialog_export_settings.Title = tlFensavo.Tl(2077)
            filedialog_export_settings.InitialDirectory = "C:"
            If filedialog_export_settings.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If filedialog_export_settings.FileName.EndsWith(".xls") = True Then
                    gcGrid_control.ExportToXls((filedialog_export_settings.FileName.ToString))
                ElseIf filedialog_export_settings.FileName.EndsWith(".xlsx") = True Then
                    gcGrid_control.ExportToXlsx((filedialog_export_settings.FileName.ToString))
                End If
            End If
        Catch ex As Exception
            logg("Exception in btnSave_to_file_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Prints the whole GridControl to an A4 landscape PDF through a PrintableComponentLink.
    ''' AutoWidth is turned off on gvGrid_view first and stays off afterwards. Names not ending in
    ''' .pdf export nothing.
    ''' </summary>
    Private Sub btnSave_to_pdf_overhead_Click(sender As Object, e As EventArgs)

        Try
            Dim filedialog_export_settings As New SaveFileDialog
            filedialog_export_settings.AddExtension = True
            filedialog_export_settings.DefaultExt = "pdf"
            filedialog_export_settings.Filter = "PDF(*.pdf) | *.pdf"
            filedialog_export_settings.Title = tlFensavo.Tl(2077)
            filedialog_export_settings.InitialDirectory = "C:"
            If filedialog_export_settings.ShowDialog() = Windows.Forms.DialogResult.OK Then

                If filedialog_export_settings.FileName.EndsWith(".pdf") = True Then
                    Dim ps As PrintingSystem = New PrintingSystem
                    Dim pc As PrintableComponentLink = New PrintableComponentLink
                    Dim optPdf As PdfExportOptions = New PdfExportOptions()
                    gvGrid_view.OptionsPrint.AutoWidth = False

                    pc.Component = gcGrid_control
                    pc.PaperKind = PaperKind.A4
                    pc.Landscape = True
                    pc.CreateDocument(ps)
                    ps.ShowPrintStatusDialog = True
                    ps.PageSettings.Landscape = True
                    ps.ExportToPdf(filedialog_export_settings.FileName.ToString)
                    pc.Dispose()
                    ps.Dispose()
                End If
            End If
        Catch ex As Exception
            logg("Exception in btnSave_to_file_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Portrait twin of the landscape export; only the two Landscape settings differ.
    ''' </summary>
    Private Sub btnSave_to_pdf_standing_Click(sender As Object, e As EventArgs)

        Try
            Dim filedialog_export_settings As New SaveFileDialog
            filedialog_export_settings.AddExtension = True
            filedialog_export_settings.DefaultExt = "pdf"
            filedialog_export_settings.Filter = "PDF(*.pdf) | *.pdf"
            filedialog_export_settings.Title = tlFensavo.Tl(2077)
            filedialog_export_settings.InitialDirectory = "C:"
            If filedialog_export_settings.ShowDialog() = Windows.Forms.DialogResult.OK Then

                If filedialog_export_settings.FileName.EndsWith(".pdf") = True Then
                    Dim ps As PrintingSystem = New PrintingSystem
                    Dim pc As PrintableComponentLink = New PrintableComponentLink
                    Dim optPdf As PdfExportOptions = New PdfExportOptions()
                    gvGrid_view.OptionsPrint.AutoWidth = False
                    pc.Component = gcGrid_control
                    pc.PaperKind = PaperKind.A4
                    pc.Landscape = False
                    pc.CreateDocument(ps)
                    ps.ShowPrintStatusDialog = True
                    ps.PageSettings.Landscape = False
                    ps.ExportToPdf(filedialog_export_settings.FileName.ToString)
                    pc.Dispose()
                    ps.Dispose()
                End If
            End If
        Catch ex As Exception
            logg("Exception in btnSave_to_file_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    ''' <summary>
    ''' Makes the current layout the shared standard. It is saved to the alternative file, or to the
    ''' user's overview file when none is set, then read back line by line and stored for the
    ''' Default user. Finally reloads the grid from the owner's settings whether or not the save
    ''' worked.
    ''' </summary>
    Private Sub btnSave_standard_settings_Click(sender As Object, e As EventArgs)
        Dim strResult As String = ""
        Try
            ' The check uses the view's Name, not its type; only a view named "advBandedGridView"
            ' is saved with FullLayout.
            If gcGrid_control.MainView.Name = "advBandedGridView" Then
                gcGrid_control.MainView.SaveLayoutToXml(IIf(alternative_standard_settings_file = "", modLogin.usFensavo.Overview_xml_filename, alternative_standard_settings_file), DevExpress.Utils.OptionsLayoutBase.FullLayout)


            Else
                gcGrid_control.MainView.SaveLayoutToXml(IIf(alternative_standard_settings_file = "", modLogin.usFensavo.Overview_xml_filename, alternative_standard_settings_file))


            End If


            ' write_file_to_dataset opens the file before its own Try, so a missing file throws
            ' here and is reported by the catch below.
            If UserSettingsBuffer.SaveUserSettings(strDefault_user, strFunction_name, strFunction_variable_grid, write_file_to_dataset(IIf(alternative_standard_settings_file = "", modLogin.usFensavo.Overview_xml_filename, alternative_standard_settings_file)), splitter_position, strHashed_settings, "update") Then
                strResult = "OK"
            End If
            If UCase(strResult) = "OK" Then
                MsgBox(tlFensavo.Tl(1992) + ".", vbInformation, tlFensavo.Tl(2058))

            Else
                MsgBox(tlFensavo.Tl(7178), vbExclamation, modStart.StrApp)

            End If
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(2059) + ". " + tlFensavo.Tl(2060) + ".", vbCritical, tlFensavo.Tl(2061))
            logg("Exception in btnSave_standard_settings_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            load_settings_to_grid()
        End Try
    End Sub

    ''' <summary>
    ''' Lists entries from Owner's custom overview menu and lets the user pick one. It then fetches
    ''' that entry's layout, stored under the menu name plus "_" and its record number, such as
    ''' "scrap_overview_12". The layout is written to the user's overview file and restored into
    ''' MainView. Unlike the other copy action, it leaves strHashed_settings unchanged.
    ''' </summary>
    Private Sub btnGet_users_custom_overview_settings_Click(sender As Object, e As EventArgs)
        Try

            Dim myDataSet As DataSet
            myDataSet = objws.fensavo_get_function_settings(strCompany_id, strCompany_key, Owner, custom_overview_menu_name, strFunction_variable_user_menu)

            lpList_picker.user_list = myDataSet
            If ds_is_valid(myDataSet) Then
                lpList_picker.ShowDialog(gcGrid_control.Parent)
                If Not lpList_picker.selected_user Is Nothing Then
                    ' Fetched with fensavo_get_user_settings rather than through
                    ' UserSettingsBuffer, under the picked user's name.
                    myDataSet = fensavo_get_user_settings(strCompany_id, strCompany_key, lpList_picker.selected_user, strCustomer_overview_menu_name + "_" + lpList_picker.record_no.ToString, strFunction_variable_grid)

                    If validate_return_data(myDataSet) Then

                        ' Deleted first because write_datatable_to_file appends to an existing
                        ' file.
                        File.Delete(modLogin.usFensavo.Overview_xml_filename)
                        write_datatable_to_file(myDataSet.Tables(0), modLogin.usFensavo.Overview_xml_filename)

                        gcGrid_control.MainView.RestoreLayoutFromXml(modLogin.usFensavo.Overview_xml_filename)
                        MsgBox(tlFensavo.Tl(2078) + " " + lpList_picker.selected_text + ".", vbInformation, tlFensavo.Tl(2079) + ".")
                        Try
                            splitter_position = CType(myDataSet.Tables(0).Rows(0).Item("splitter_position"), Integer)
                        Catch ex As Exception
                            splitter_position = 0
                        End Try

                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in btnGet_users_custom_overview_settings_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Copies another user's layout for this function. It lists users with settings for the custom
    ''' menu name, or for strFunction_name when that is empty. The picked user's layout is written
    ''' to the function-specific file (or the overview file) and MainView is restored from it,
    ''' taking over that user's splitter position and record hash.
    ''' </summary>
    Private Sub btnGet_users_settings_Click(sender As Object, e As EventArgs)
        Try

            Dim myDataSet As DataSet
            ' This local shadows the function_name property inside this method only.
            Dim function_name As String = custom_overview_menu_name

            If String.IsNullOrEmpty(function_name) Then
                function_name = strFunction_name
            End If
            myDataSet = objws.fensavo_get_users_with_specific_settings(strCompany_id, strCompany_key, Owner, function_name)

            lpList_picker.user_list = myDataSet
            If validate_return_data(myDataSet) Then

                lpList_picker.ShowDialog(gcGrid_control.Parent)
                If Not lpList_picker.selected_user Is Nothing Then
                    myDataSet = fensavo_get_user_settings(strCompany_id, strCompany_key, lpList_picker.selected_user, strFunction_name, strFunction_variable_grid)
                    If validate_return_data(myDataSet) Then

                        File.Delete(IIf(Functionspecific_settings_file = "", modLogin.usFensavo.Overview_xml_filename, Functionspecific_settings_file))

                        write_datatable_to_file(myDataSet.Tables(0), IIf(Functionspecific_settings_file = "", modLogin.usFensavo.Overview_xml_filename, Functionspecific_settings_file))

                        gcGrid_control.MainView.RestoreLayoutFromXml(IIf(Functionspecific_settings_file = "", modLogin.usFensavo.Overview_xml_filename, Functionspecific_settings_file))
                        MsgBox(tlFensavo.Tl(2078) + " " + lpList_picker.selected_user + " " + tlFensavo.Tl(45) + ".", vbInformation, tlFensavo.Tl(2079) + ".")
                        Try
                            splitter_position = CType(myDataSet.Tables(0).Rows(0).Item("splitter_position"), Integer)
                        Catch ex As Exception
                            splitter_position = 0
                        End Try

                        Try
                            strHashed_settings = CStr(myDataSet.Tables(0).Rows(0).Item("record_hash"))
                        Catch ex As Exception
                            strHashed_settings = ""
                        End Try
                    End If
                End If
            Else
                ' Shown when the user list comes back missing or empty.
                MsgBox(tlFensavo.Tl(2080) + ".", vbInformation, tlFensavo.Tl(2081) + ".")

            End If
        Catch ex As Exception
            logg("Exception in btnGet_users_settings_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Removes the shared standard layout: deletes the local standard file and sends an empty
    ''' one-column table for the Default user. For company id "1001" the delete goes through
    ''' UserSettingsBuffer after clearing it. Other companies save the empty table through objws,
    ''' and the returned text is checked for "OK".
    ''' </summary>
    Private Sub btnClear_standard_settings_Click(sender As Object, e As EventArgs)
        Try
            File.Delete(IIf(alternative_standard_settings_file = "", modLogin.usFensavo.Overview_xml_filename, alternative_standard_settings_file))

            Dim myDataSet As New DataSet
            Dim myDataTable As New DataTable
            Dim strResult As String = ""
            myDataTable.Columns.Add("data")
            myDataSet.Tables.Add(myDataTable)
            If strCompany_id = "1001" Then
                UserSettingsBuffer.Clear()

                If UserSettingsBuffer.SaveUserSettings(strDefault_user, strFunction_name, strFunction_variable_grid, myDataSet, 0, strHashed_settings, "delete") Then
                    strResult = "OK"
                End If

            Else
                strResult = objws.fensavo_save_user_settings(strCompany_id, strCompany_key, strDefault_user, strFunction_name, strFunction_variable_grid, myDataSet)
            End If

            If UCase(strResult) = "OK" Then
                MsgBox(tlFensavo.Tl(2082) + ".", vbInformation, tlFensavo.Tl(2083))
            Else
                MsgBox(tlFensavo.Tl(7178), vbExclamation)
            End If
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(2059) + ". " + tlFensavo.Tl(2060) + ".", vbCritical, tlFensavo.Tl(2061))
            logg("Exception in btnClear_standard_settings_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        RaiseEvent SettingsUpdated(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Removes Owner's own layout for this function and clears the whole UserSettingsBuffer before
    ''' sending the delete with splitter position 0. The local file is deleted only when the user's
    ''' overview file name is set and that file exists; the path deleted is then the
    ''' function-specific file when one is set.
    ''' </summary>
    Private Sub btnClear_settings_Click(sender As Object, e As EventArgs)
        Try
            Dim strResult As String = ""

            If Not modLogin.usFensavo.Overview_xml_filename = "" Then
                If File.Exists(modLogin.usFensavo.Overview_xml_filename) Then
                    File.Delete(IIf(Functionspecific_settings_file = "", modLogin.usFensavo.Overview_xml_filename, Functionspecific_settings_file))


                End If
            End If

            Dim myDataSet As New DataSet
            Dim myDataTable As New DataTable
            myDataTable.Columns.Add("data")
            myDataSet.Tables.Add(myDataTable)
            UserSettingsBuffer.Clear()

            ' The current hash goes with the delete request, as it does with updates.
            If UserSettingsBuffer.SaveUserSettings(Owner, strFunction_name, strFunction_variable_grid, myDataSet, 0, strHashed_settings, "delete") Then
                strResult = "OK"
            End If

            If UCase(strResult) = "OK" Then
                MsgBox(tlFensavo.Tl(2082) + ".", vbInformation, tlFensavo.Tl(2083))
            Else
                MsgBox(tlFensavo.Tl(7178), vbExclamation)
            End If
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(2080) + ".", vbInformation, tlFensavo.Tl(2061))
            logg("Error in btnClear_settings_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        RaiseEvent SettingsUpdated(Me, New EventArgs)
    End Sub


    ''' <summary>
    ''' Concatenates column 0 of every row with no separator, unlike restore_layout, which joins
    ''' with CRLF. It sets Hash from the text's GetHashCode and appends the text to the file, so
    ''' callers delete the file first. With no rows, strLine stays Nothing, GetHashCode throws and
    ''' nothing is written; errors are logged unless suppress_eTouch_warning_logs is set.
    ''' </summary>
    Private Sub write_datatable_to_file(ByVal dtData As DataTable, ByVal strFile_name As String)

        Try
            Dim strLine As String
            For Each dritems As DataRow In dtData.Rows
                strLine += dritems.Item(0)
            Next
            Hash = strLine.GetHashCode
            My.Computer.FileSystem.WriteAllText(strFile_name, strLine, True)
        Catch ex As Exception
            If suppress_eTouch_warning_logs = False Then logg("ucOverviewTable.write_datatable_to_file: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Applies the chosen font to the rows, headers, group footers, footer panel and group panel of
    ''' gvGrid_view, then forwards it through ActiveFontChanged; a Nothing font is ignored.
    ''' </summary>
    Private Sub Font_controller_ActiveFontChanged(ByVal sender As Object, ByVal f As Font) Handles fcFont_controller.ActiveFontChanged
        Try
            If Not f Is Nothing Then
                gvGrid_view.Appearance.Row.Font = f
                gvGrid_view.Appearance.HeaderPanel.Font = f
                gvGrid_view.Appearance.GroupFooter.Font = f
                gvGrid_view.Appearance.FooterPanel.Font = f
                gvGrid_view.Appearance.GroupPanel.Font = f
                RaiseEvent ActiveFontChanged(sender, f)
            End If
        Catch ex As Exception
            logg("Exception in Layout_Handler - Font_Controller_ActiveFontChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#Region "local Declarations"
    ''' <summary>
    ''' Reads a text file into a one-column "data" table, one row per line with line breaks dropped.
    ''' The reader is created before the Try, so a missing or locked file throws to the caller; once
    ''' open, it is closed in Finally.
    ''' </summary>
    Private Function write_file_to_dataset(ByVal strFile_name As String) As DataSet
        Dim myDataSet As New DataSet
        Dim myDataTabel As New DataTable
        Dim myDataRow As DataRow
        Dim myStreamReaderPOC As New StreamReader(strFile_name)
        Try
            myDataTabel.Columns.Add("data", System.Type.GetType("System.String"))
            Do While myStreamReaderPOC.Peek <> -1
                myDataRow = myDataTabel.NewRow
                myDataRow(0) = myStreamReaderPOC.ReadLine
                myDataTabel.Rows.Add(myDataRow)
            Loop
            myDataSet.Tables.Add(myDataTabel)
        Catch ex As Exception
            If suppress_eTouch_warning_logs = False Then logg("Errors occurred in Layout_Handler.vb, write_file_to_dataset, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            myStreamReaderPOC.Close()
        End Try
        Return myDataSet
    End Function
    ''' <summary>
    ''' Same line-per-row conversion for an in-memory stream. Reading starts at the stream's current
    ''' position, so callers must rewind first. On a read error the failure is logged unless
    ''' suppressed, and the DataSet comes back without a table.
    ''' </summary>
    Private Function write_stream_to_dataset(ByVal stream As MemoryStream) As DataSet
        Dim myDataSet As New DataSet
        Dim myDataTabel As New DataTable
        Dim myDataRow As DataRow
        Dim strLayout As String
        Try
            myDataTabel.Columns.Add("data", System.Type.GetType("System.String"))
            Dim myStreamReaderPOC As New StreamReader(stream)
            Do While myStreamReaderPOC.Peek() >= 0
                myDataRow = myDataTabel.NewRow
                myDataRow(0) = myStreamReaderPOC.ReadLine()
                strLayout = strLayout & myDataRow(0)
                myDataTabel.Rows.Add(myDataRow)
            Loop
            myDataSet.Tables.Add(myDataTabel)
        Catch ex As Exception
            If suppress_eTouch_warning_logs = False Then logg("Errors occurred in Layout_Handler.vb, write_file_to_dataset, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return myDataSet
    End Function
    ''' <summary>
    ''' True only for a non-Nothing DataSet whose first table has at least one row; callers check it
    ''' before reading Tables(0).Rows(0).
    ''' </summary>
    Private Function validate_return_data(ByVal dsData As DataSet) As Boolean
        If dsData Is Nothing Then
            Return False

        ElseIf dsData.Tables.Count = 0 Then
            Return False

        ElseIf dsData.Tables(0).Rows.Count = 0 Then
            Return False

        End If
        Return True
    End Function
    Private Sub frmColumn_settings_Closing(sender As Object, e As CancelEventArgs) Handles frmColumn_settings.Closing

    End Sub
#End Region

#Region "public variables"
    ''' <summary>
    ''' Set to String.GetHashCode of the last text written by write_datatable_to_file.
    ''' </summary>
    Public Hash As Integer


#End Region

    ''' <summary>
    ''' Layout cache keyed by function name; a Nothing value means no settings are held for that
    ''' name.
    ''' </summary>
    Dim dictLayouts As New Dictionary(Of String, DataSet)
    Dim bolDbg As Boolean = True
    Dim bolAllowLoadUserSettings As Boolean = True

End Class
