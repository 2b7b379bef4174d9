' Shows the tool list for a card number in an overview table in the upper row of a layout, and
' loads the inserts of whichever tool row is clicked into a second grid below it. On Load,
' init_form clears the cached tool data, translate_form sets captions, and load_grid fetches the
' list from the web service, translates status cells, configures and attaches the overview table
' and sets up the approval panel. If no valid data comes back, a short message is shown and the
' form closes itself. A nonzero p_order, set before Load, turns on the approval panel, where a
' signature is sent with the order number and the form then closes. Layouts for the inserts grid
' come from a layout handler, which falls back through up to three XML files.
Imports System.Windows.Forms
Imports newtonsoft.Json
Imports newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Public Class frmSF145_tool_list

    Private strCard_no As String
    ''' <summary>
    ''' WithEvents is needed for the Handles clause on enter_employee; row clicks are wired
    ''' separately with AddHandler in the constructor.
    ''' </summary>
    Private WithEvents ucDatatable As New ucOverviewTable(1, "SF145")
    Private strSettings_file As String
    Private strFunctionspecific_settings_file As String
    Private strAlternative_standard_settings_file As String
    Private bolShow_approve As Boolean = False
    Private intP_order As Integer
    Private dsTool_data As DataSet
    Private ttTranslate As Translate_Tables
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Percent height of the upper row of tlpTool_list; 80 is kept when the stored setting cannot
    ''' be read.
    ''' </summary>
    Private upper_percent As Integer = 80

    Public Sub New()

        InitializeComponent()
        ' Wired before Load, so a click on the overview table always reaches row_selected_upper.
        AddHandler ucDatatable.RowClicked, AddressOf row_selected_upper

        ' This handler belongs to the inserts grid only; its file names decide which layout
        ' restore_xml_settings applies to gcInserts.
        lhLayout_handler = New Layout_Handler(gcInserts)
        lhLayout_handler.Owner = strMachine_id
        lhLayout_handler.function_name = "SF145_inserts"
        lhLayout_handler.custom_overview_menu_name = "SF145_inserts"

        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()
        init_layout_size()
    End Sub

    ''' <summary>
    ''' Reads "upper_size" for SF145. If it returns 60, the tool list gets 60 percent of the height
    ''' and the inserts grid gets the rest. Any exception while reading resets to 80, and a failure
    ''' on the row style is ignored, leaving the designer height.
    ''' </summary>
    Private Sub init_layout_size()

        Try
            upper_percent = get_multitable_value("SF145", "upper_size")
        Catch ex As Exception
            upper_percent = 80
        End Try

        Try
            tlpTool_list.RowStyles(0).SizeType = SizeType.Percent
            tlpTool_list.RowStyles(0).Height = upper_percent
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Precedence is function-specific file, then the alternative standard file, then
    ''' usFensavo.Overview_xml_filename. Only the first file that exists is applied, and if none
    ''' exists the grid keeps its current layout.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)

        Try

            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(lhLayout_handler.Functionspecific_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.Functionspecific_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF145_tool_list - restore_xml_settings message : " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Runs after a new data source is bound, so the columns of the new table are captioned. Each
    ''' caption is the translation of the column's field name.
    ''' </summary>
    Private Sub translate_tables()

        Try

            For Each col As GridColumn In gvInserts.Columns

                col.Caption = ttTranslate.translate(col.FieldName)

            Next
        Catch ex As Exception
            logg("Exception in frmSF145_tool_list - translate_tables, message: " & ex.Message, Nothing)
        End Try

    End Sub

#Region "Properties"

    ''' <summary>
    ''' Must be set before Load, because load_grid reads bolShow_approve only once. A nonzero value
    ''' turns approval on, but setting 0 afterwards does not turn it off.
    ''' </summary>
    Property p_order As Integer
        Get
            Return intP_order
        End Get
        Set(value As Integer)
            intP_order = value

            If value <> 0 Then
                show_approve_function = True
            End If

        End Set
    End Property

    Property show_approve_function() As Boolean
        Get
            Return bolShow_approve
        End Get
        Set(value As Boolean)
            bolShow_approve = value
        End Set
    End Property
    Property card_no() As String
        Get
            Return strCard_no
        End Get
        Set(value As String)
            strCard_no = value
        End Set
    End Property
    ''' <summary>
    ''' load_grid later assigns its own function name and settings files to ucDatatable, so values
    ''' forwarded by these three setters before Load are replaced.
    ''' </summary>
    Property settings_file() As String
        Get
            Return strSettings_file
        End Get
        Set(value As String)
            strSettings_file = value
            ucDatatable.function_name = value

        End Set
    End Property
    Property functionspecific_settings_file() As String
        Get
            Return strFunctionspecific_settings_file
        End Get
        Set(value As String)
            strFunctionspecific_settings_file = value
            ucDatatable.functionspecific_settings_file = value
        End Set
    End Property
    Property alternative_standard_settings_file() As String
        Get
            Return strAlternative_standard_settings_file
        End Get
        Set(value As String)
            strAlternative_standard_settings_file = value
            ucDatatable.alternative_standard_settings_file = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Order matters: captions are set before load_grid, which may close the form when there is no
    ''' data.
    ''' </summary>
    Private Sub frmSF145_tool_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Try

            init_form()
            translate_form()
            load_grid()


        Catch ex As Exception
            logg("Errors occurred in frmSF145_tool_list_Load, message : " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Uses the clicked row's "verktyg_nr" as the tool key. Any failure is swallowed, so a bad
    ''' click leaves the inserts grid as it was.
    ''' </summary>
    Private Sub row_selected_upper(ByVal sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)

        Try
            load_table_2_data(ucDatatable.gvGrid_view.GetRowCellValue(e.RowHandle, "verktyg_nr"))

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fetches the inserts for one tool, binds only the first returned table, captions its columns,
    ''' then reapplies the saved layout. The layout is restored on every click because each bind
    ''' replaces the columns.
    ''' </summary>
    Private Sub load_table_2_data(tool_id As String)

        Dim dsTemp As New DataSet

        Try

            dsTemp = objws.fensavo_get_tool_inserts(StrCompany_id, StrCompany_key, tool_id)

            gcInserts.DataSource = dsTemp.Tables(0)
            translate_tables()

            If gcInserts IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                restore_xml_settings(gcInserts, lhLayout_handler)
            End If


        Catch ex As Exception
            logg("Execption in lad_table_2_data, message : " & ex.Message, Nothing)
        End Try


    End Sub
    Private Sub init_form()
        dsTool_data = Nothing
    End Sub
    ''' <summary>
    ''' Matches columns by control Name rather than field name. Every column not listed is hidden.
    ''' This runs before the table's saved layout is restored in load_grid.
    ''' </summary>
    Private Sub load_standard_layout()

        Try
            Dim bolVisible As Boolean

            For Each gcColumn As GridColumn In ucDatatable.gvGrid_view.Columns

                Select Case gcColumn.Name

                    Case "colverktyg_id", "colgrupp_id", "coltyp_id", "colverktyg_nr", "colverktyg_ben", "colfritext", "colindivid_sp_status", "colindivid_sp_status_translated"
                        bolVisible = True
                    Case Else
                        bolVisible = False
                End Select

                gcColumn.Visible = bolVisible


            Next

        Catch ex As Exception
            logg("Errors occurred in frmSF145_tool_list, load_standard_layout, message : " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub load_grid()

        Try


            Dim dcSF145_sign As New DataColumn("SF145_sign", Type.GetType("System.String"))

            ' dsTool_data is kept in a field, and its first table becomes the overview table's
            ' data source further down.
            dsTool_data = objws.fensavo_show_tool_list(StrCompany_id, StrCompany_key, strCard_no)

            ' Status texts are translated before the validity check, so the table is bound with
            ' translated values.
            translate_cell_data(dsTool_data)

            ' With no valid data, the message form is shown without blocking and the rest of the
            ' setup is skipped.
            If Not ds_is_valid(dsTool_data) Then

                Dim tlm As New frmThree_second_message

                tlm = New frmThree_second_message
                tlm.StartPosition = FormStartPosition.CenterScreen
                tlm.text_align = "middlecenter"
                tlm.message = tlFensavo.Tl(4051)
                tlm.lblMessage.Font = New System.Drawing.Font(tlm.lblMessage.Font.FontFamily, 20)
                tlm.header = ""
                tlm.Show()
                ' Close runs once Load has returned, and show_tool_list disposes the form; Exit Sub
                ' stops the rest of the setup.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Exit Sub


            End If

            ucDatatable.function_name = "SF145"
            ucDatatable.supress_eTouch_warning_logs = True
            ' Both layout paths are built from the current working directory. One file is specific
            ' to the machine id and the other is the SF145 default.
            ucDatatable.alternative_standard_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\etSF145_default.xml"
            ucDatatable.functionspecific_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\etSF145_" & strMachine_id & ".xml"
            ' The inserts grid's own default file, which its layout handler (with no file of its
            ' own) falls back on. It must be set before any tool row can be clicked.
            usFensavo.Overview_xml_filename = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\etSF145_inserts_default.xml"
            ucDatatable.UseDeafultFont = False
            ucDatatable.forced_admin_rights = True
            ucDatatable.owner = strMachine_id
            ucDatatable.data_source = dsTool_data.Tables(0)

            ucDatatable.Dock = DockStyle.Fill
            ucDatatable.Parent = tlpTool_list
            tlpTool_list.Controls.Add(ucDatatable)
            ucDatatable.Location = New Point(0, 0)

            ' Sets the default column visibility before restore_xml_settings(True) runs on the
            ' table.
            load_standard_layout()

            ucDatatable.Visible = True

            ucDatatable.restore_xml_settings(True)
            ucDatatable.translate()
            ucDatatable.Visible = True

            ' Auto row height together with a memo editor lets long "fritext" values wrap and rows
            ' grow. If the table has no "fritext" column, this step throws, and the approval setup
            ' below is skipped via the Catch.
            ucDatatable.gvGrid_view.OptionsView.RowAutoHeight = True
            ucDatatable.gvGrid_view.Columns("fritext").ColumnEdit() = New RepositoryItemMemoEdit

            ucDatatable.Refresh()
            ' Processes pending window messages so the table is drawn before the optional service
            ' call below.
            Application.DoEvents()


            ' In approval mode, Close is hidden, so the form is left through btnApprove. The sign
            ' already stored for p_order is fetched with False and an empty sign; btnApprove_Click
            ' calls the same service with True and the entered sign.
            If bolShow_approve = True Then

                gpbApprove.Visible = True
                txtEmployee_sign.Text = objws.fensavo_approved_sign_by_p_order(StrCompany_id, StrCompany_key, p_order, False, "")
                btnClose.Visible = False
            Else
                gpbApprove.Visible = False
                btnClose.Visible = True
            End If

        Catch ex As Exception

            logg("Errors occurred in frmSF155_tool_list, load_grid, message : " & ex.Message.ToString, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Only the first table is processed. When "individ_sp_status_translated" exists, each cell
    ''' value is passed to Tl and the result is written back into the same row. Tables without that
    ''' column are left unchanged.
    ''' </summary>
    Private Sub translate_cell_data(ByRef dsTool As DataSet)

        Try

            For Each drv As DataRow In dsTool.Tables(0).Rows

                If drv.Table.Columns.Contains("individ_sp_status_translated") Then
                    drv("individ_sp_status_translated") = tlFensavo.Tl(drv("individ_sp_status_translated"))
                End If

            Next

        Catch ex As Exception
            logg("Errors occurred in frmSF145_tool_list, message : " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub translate_form()
        Try

            ' The header label and the window title use the same text.
            lblSF145_main_header.Text = tlFensavo.Tl(3315)
            btnClose.Text = tlFensavo.Tl(792)
            Me.Text = tlFensavo.Tl(3315)

            gpbApprove.Text = tlFensavo.Tl(3961)
            btnApprove.Text = tlFensavo.Tl(3961)


        Catch ex As Exception
            logg("Errors occurred in frmSF155_tool_list, translate_form, message : " & ex.Message.ToString, Nothing)

        End Try
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The focused row handle is captured before the keyboard form opens, so the sign goes to the
    ''' row that was focused at click time. Whatever strMonitor_employee_sign holds after
    ''' show_input_form is written to that row.
    ''' </summary>
    Private Sub enter_employee() Handles ucDatatable.SF145_employee_sign_clicked

        Dim frmInput As New frmKeyboard()
        Dim strMonitor_employee_sign As String
        Dim current_row_handle As Integer = ucDatatable.get_focused_row_handler

        Try

            frmInput.show_input_form(strMonitor_employee_sign, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", tlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ucDatatable.update_SF145_employee_sign(current_row_handle, strMonitor_employee_sign)

        Catch ex As Exception
            logg("Errors occurred in ucSF132_stop_reason_grid_quantity_clicked, message : " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' The current text box value is passed to the keyboard form as its starting text, and the
    ''' result replaces the text box contents.
    ''' </summary>
    Private Sub txtEmployee_sign_Click(sender As Object, e As EventArgs) Handles txtEmployee_sign.Click

        Dim frmInput As New frmKeyboard()
        Dim strMonitor_employee_sign As String

        Try

            frmInput.show_input_form(strMonitor_employee_sign, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", tlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, txtEmployee_sign.Text, False, False, Nothing, Nothing, False, False, False, 0, "", False)
            txtEmployee_sign.Text = strMonitor_employee_sign

        Catch ex As Exception
            logg("Errors occurred in txtEmployee_sign_Click, message : " & ex.Message, Nothing)
        End Try


    End Sub
    ''' <summary>
    ''' The employee lookup runs only when the ERP system is "MONITOR" (any case) and a non-blank
    ''' sign has been entered. If nothing is found, a message is shown and the form stays open. In
    ''' every other case the name stays empty and the confirmation shows a fallback text instead.
    ''' </summary>
    Private Sub btnApprove_Click(sender As Object, e As EventArgs) Handles btnApprove.Click

        Dim dsEmployee As New DataSet
        Dim strEmployee_name As String = ""

        Try

            If UCase(strErp_system_used) = "MONITOR" AndAlso Trim(txtEmployee_sign.Text) <> "" Then

                dsEmployee = objws.fensavo_get_employee_info_Monitor(StrCompany_id, StrCompany_key, txtEmployee_sign.Text)

                If Not ds_is_valid(dsEmployee) Then
                    MsgBox(tlFensavo.Tl(4809), MsgBoxStyle.Exclamation, StrApp)
                    Exit Sub
                End If

                ' The display name is first name and last name joined by a space, taken from the
                ' first returned row.
                strEmployee_name = dsEmployee.Tables(0).Rows(0).Item("fornamn") & " " & dsEmployee.Tables(0).Rows(0).Item("efternamn")

            End If


            ' The same service as in load_grid, now called with True and the entered sign. A reply
            ' of "ERROR" (after trimming, any case) shows a failure message, but the form still
            ' closes below.
            If Trim(UCase(objws.fensavo_approved_sign_by_p_order(StrCompany_id, StrCompany_key, intP_order, True, txtEmployee_sign.Text))) = "ERROR" Then
                MsgBox(tlFensavo.Tl(3959) & ", " & LCase(tlFensavo.Tl(2422)) & ".", MsgBoxStyle.OkOnly, StrApp)
            Else

                Dim tlm As frmThree_second_message
                tlm = New frmThree_second_message
                tlm.Size = New Point(250, 125)
                tlm.message_font = lblSF145_main_header.Font
                tlm.text_align = "middlecenter"
                tlm.StartPosition = FormStartPosition.CenterScreen
                tlm.message = tlFensavo.Tl(3960) & vbCrLf & IIf(strEmployee_name <> "", strEmployee_name, tlFensavo.Tl(3992)) & vbCrLf & tlFensavo.Tl(3969)
                ' The confirmation is modal and shown with a delay of 1500, so closing waits until
                ' it is dismissed.
                tlm.delay = 1500
                tlm.ShowDialog()

            End If

            ' Runs after both success and failure; only a failed employee lookup or an exception
            ' keeps the form open.
            Me.Close()
            Me.Dispose()

        Catch ex As Exception

            logg("Errors occurred in btnApprove_Click, message : " & ex.Message, Nothing)
        End Try
    End Sub
End Class
