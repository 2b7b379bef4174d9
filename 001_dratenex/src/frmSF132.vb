' Drives a multi-page wizard for registering a base roll. The first tab page reads a roll ID or
' part barcode from a scanner, the next page asks for a quality choice, an optional page lets the
' operator mark scrap or deviation reasons in a grid, and the last page takes an employee
' signature before everything is sent to a web service. The tab headers are hidden, so only the
' Next, Previous and quality buttons change pages, and each of them routes by the current page and
' the scrap/deviation flags. verify_scanned_text parses scans into the part, weight, barcode and
' ID boxes and turns two indicator images red or green; the Paint handlers of those images enable
' Next only when both are green. Grid edits go through event handlers that keep an edited flag in
' each row, and save_scrap_reportings turns the chosen rows into parallel arrays for one service
' call.
Imports System.IO

Public Class frmSF132

    ''' <summary>
    ''' Date text filled by set_scanned_ID_info from the SF334 lookup and passed as the last
    ''' argument of the save call; it stays Nothing when that lookup never ran.
    ''' </summary>
    Private dtConsafeMarkman_date As String
    Private strSF132_selected_tabpage As String = "tabpSF131_scan_baseroll"
    ''' <summary>
    ''' Red and green indicator images loaded from disk in Load. Their Tag values, "unverified" and
    ''' "verified", are what the Paint handlers compare to decide whether Next may be enabled.
    ''' </summary>
    Private imgBarcode_verified, imgBarcode_unverified As Image

    ''' <summary>
    ''' Start index and length of the substring that set_from_machine_text reads from the roll ID.
    ''' They are loaded by load_sf329_parameters only when SF329 is active; otherwise both stay 0.
    ''' </summary>
    Private sf329_start, sf329_lenght As Integer
    ''' <summary>
    ''' Trigger string the roll ID must start with for the code mapping, and the fallback text
    ''' written to the from-machine box.
    ''' </summary>
    Private sf329_trigger_string, sf329_else_info As String
    ''' <summary>
    ''' Prefix that marks a roll ID scan. The constructor reads it from configuration and uses "00"
    ''' when the value is blank or the read fails; strScan_prefix_ID is the copy that
    ''' verify_scanned_text and the manual ID entry use.
    ''' </summary>
    Private alternative_prefix_ID As String = "00",
        strScan_prefix_ID As String = "00"

    'Variables to set if the scan row is updated with scrap and/or deviation.
    Private Property bolRegister_scrap As Boolean = False
    ''' <summary>
    ''' The SF338 buttons leave at most one of these True. With both False, Next on the quality page
    ''' skips the reason grid and goes straight to signing.
    ''' </summary>
    Private Property bolRegister_deviation As Boolean = False

    ''' <summary>
    ''' Feature switches set once by the constructor. SF329 enables the from-machine field, SF334
    ''' the ID-based lookup and a part number requirement on the scan page, SF335 (together with
    ''' SF334) keeps a typed part number that fails lookup, and sf338 the three-button choice that
    ''' leads to the scrap or deviation grid.
    ''' </summary>
    Public Property SF334_active As Boolean = False
    Public Property SF329_active As Boolean = False
    Public Property SF335_active As Boolean = False
    Public Property sf338_active As Boolean = False
    ''' <summary>
    ''' Reason grid placed on page index 2 in Load. Its quantity, text and checkbox events are
    ''' handled further down, and each handler writes into the focused DataRow.
    ''' </summary>
    Private WithEvents ucSF132_stop_reason_grid As New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "SF132")

    Private Property iEdited_rows As Integer = 0

    'Check if the component is meant to only read out and save an scanned id, without fetching info.
    Private ReadOnly Property OnlyScanId() As Boolean
        Get
            ' Only the two company ids listed return True. In this mode a prefix scan turns both
            ' indicators green and the SF334 lookup may fill part number and weight, so no
            ' separate part barcode scan is required.
            If (StrCompany_id = "1001" Or StrCompany_id = "5109") Then Return True Else Return False
        End Get
    End Property

    ''' <summary>
    ''' Stores the four feature switches and resolves the scan prefix, then calls setup_page_2 so
    ''' the quality page is arranged for SF338 before Load runs.
    ''' </summary>
    Public Sub New(ByVal bolSF329_active As Boolean, ByVal bolSF334_active As Boolean, ByVal bolSF335_active As Boolean, bolSF338_active As Boolean)
        InitializeComponent()

        SF329_active = bolSF329_active

        SF334_active = bolSF334_active
        SF335_active = bolSF335_active

        sf338_active = bolSF338_active

        Try
            alternative_prefix_ID = get_multitable_value("sf132", "alternative_prefix_ID")
        Catch ex As Exception
            logg("Exception occurred in frmSF132, New, message : " & ex.Message)
            alternative_prefix_ID = "00"
        End Try
        ' Trims the configured value; for example "  07 " becomes "07", while an empty or
        ' whitespace-only value becomes "00".
        alternative_prefix_ID = IIf(Trim(alternative_prefix_ID) = "", "00", Trim(alternative_prefix_ID))

        strScan_prefix_ID = alternative_prefix_ID
        setup_page_2()

    End Sub

    ''' <summary>
    ''' With SF338 active the yes/no quality buttons are hidden, the panel holding the three choice
    ''' buttons is shown and the label gets a different caption; without it only the panel is
    ''' hidden. Any failure here is swallowed silently.
    ''' </summary>
    Private Sub setup_page_2()
        Try
            If sf338_active Then
                lblSF132_quality_ok_scanned_barcode_ok.Text = tlFensavo.Tl(2954)
                btnSF132_quality_ok_no.Visible = False
                btnSF132_quality_ok_yes.Visible = False
                tlpSF338.Visible = True
            Else
                tlpSF338.Visible = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ucSF132_Row_Selected(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.RowSelected

    End Sub

    ''' <summary>
    ''' Validates the quantity column before the grid page is left. Only rows with a non-empty
    ''' quantity are counted, and only the counters of the active mode are filled. When neither flag
    ''' is set, or an exception occurs, it returns True.
    ''' </summary>
    Private Function check_qty_numbers() As Boolean
        Dim qty_bigger_than_zero_counter As Integer = 0
        Dim qty_not_bigger_than_zero_counter As Integer = 0

        Dim qty_equal_to_zero_count As Integer = 0
        Dim qty_not_equal_to_zero_count As Integer = 0
        Try
            For r As Integer = 0 To ucSF132_stop_reason_grid.gvGrid_view.DataRowCount - 1
                If ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "SF132_quantity").ToString <> "" AndAlso bolRegister_scrap Then
                    If ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "SF132_quantity").ToString <> "0" Then
                        qty_bigger_than_zero_counter += 1
                    Else
                        qty_not_bigger_than_zero_counter += 1
                    End If
                End If

                If ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "SF132_quantity").ToString <> "" AndAlso bolRegister_deviation Then
                    If ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "SF132_quantity").ToString = "0" Then
                        qty_equal_to_zero_count += 1
                    Else
                        qty_not_equal_to_zero_count += 1
                    End If
                End If

            Next

            'Check for deviation
            If bolRegister_deviation Then
                ' Deviation passes only when exactly one row holds "0" and no row holds another
                ' value. For example quantities "", "0", "" give one zero and no other value, so
                ' True; a second ticked row gives two zeros, so False.
                If qty_equal_to_zero_count = 1 AndAlso qty_not_equal_to_zero_count = 0 Then
                    Return True
                Else
                    Return False
                End If
            End If

            'Check for scrap
            If bolRegister_scrap Then
                ' Scrap passes only when exactly one row holds a non-zero quantity and none holds
                ' "0". For example "", "12", "" gives True, while "12" together with "0" gives
                ' False.
                If qty_bigger_than_zero_counter = 1 AndAlso qty_not_bigger_than_zero_counter = 0 Then
                    Return True
                Else
                    Return False
                End If
            End If

            Return True

        Catch ex As Exception
            logg("Exception occurred in frmSF132, check_qty_numbers, message : " & ex.Message)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Counts rows that hold any entry: a text, a quantity that differs from the mode's default, or
    ''' any of the six checkboxes set. Next on the grid page accepts the page only when this returns
    ''' exactly 1. On an exception the count reached so far is returned.
    ''' </summary>
    Private Function check_edited_rows() As Integer
        Dim iReturn As Integer = 0
        Dim bolEdited_row As Boolean = False

        Try
            For r As Integer = 0 To ucSF132_stop_reason_grid.gvGrid_view.DataRowCount - 1
                If ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "SF132_text").ToString <> "" Then bolEdited_row = True
                If Not sf338_active Then
                    ' Without SF338 the quantity column defaults to 0, so a "0" is treated as
                    ' untouched. With SF338 it defaults to DBNull, whose ToString is "", so any
                    ' stored value, including 0, counts as an entry.
                    If ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "SF132_quantity").ToString <> "0" Then bolEdited_row = True
                Else
                    If ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "SF132_quantity").ToString <> "" Then bolEdited_row = True
                End If
                ' IIf evaluates both branches, so the cell is read twice; a Nothing cell becomes
                ' "" and only a Boolean True converts to the string "True".
                If CStr(IIf(IsNothing(ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs1")), "", ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs1"))) = "True" Then bolEdited_row = True
                If CStr(IIf(IsNothing(ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs2")), "", ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs2"))) = "True" Then bolEdited_row = True
                If CStr(IIf(IsNothing(ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs3")), "", ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs3"))) = "True" Then bolEdited_row = True
                If CStr(IIf(IsNothing(ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs4")), "", ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "avrs4"))) = "True" Then bolEdited_row = True
                If CStr(IIf(IsNothing(ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "ds")), "", ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "ds"))) = "True" Then bolEdited_row = True
                If CStr(IIf(IsNothing(ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "fs")), "", ucSF132_stop_reason_grid.gvGrid_view.GetRowCellValue(r, "fs"))) = "True" Then bolEdited_row = True

                If bolEdited_row Then iReturn += 1
                ' Reset for each row so one edited row does not mark the rows after it.
                bolEdited_row = False
            Next
        Catch ex As Exception
            logg("Errors occurred in check_edited_rows, message : " & ex.Message)
        End Try

        Return iReturn

    End Function

    ''' <summary>
    ''' While the scan page is shown, moves focus back to the scan box whenever another control
    ''' holds it, so scanner input lands in the box that verify_scanned_text reads. An exception,
    ''' for example with no active control, is logged and the next tick tries again.
    ''' </summary>
    Private Sub tmrSF132_Tick(sender As Object, e As EventArgs) Handles tmrSF132.Tick
        Try
            If tabcSF132.SelectedTab.Name = tabcSF132.TabPages.Item(0).Name Then
                If Me.ActiveControl.Name <> "txtSF131_scanned_contents" Then
                    txtSF131_scanned_contents.Focus()
                    txtSF131_scanned_contents.Refresh()
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF131, tmrSF131_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' In deviation mode the quantity is not typed: the click only asks set_row_edited to clear the
    ''' row, which succeeds only when nothing else in it is set. Otherwise a numeric keyboard is
    ''' shown; non-numeric input shows a warning and becomes "0" without SF338, while with SF338 the
    ''' entry is passed on as typed.
    ''' </summary>
    Private Sub ucSF132_stop_reason_grid_quantity_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.SF132QuantityClicked
        Dim frmKBoard As New frmKeyboard
        Dim strText As String
        Dim currentRow As Integer = ucSF132_stop_reason_grid.get_focused_row_handler()
        Dim dr As DataRow

        Try
            If bolRegister_deviation Then
                set_row_edited(currentRow, False)
                Exit Sub
            End If
            frmKBoard.show_input_form(strText, "tabpInput_numeric_only", tlFensavo,,, 200, tlFensavo.Tl(4919), tlFensavo.Tl(4919))
            If Not IsNumeric(strText) Then
                MsgBox(tlFensavo.Tl(1456), 48, tlFensavo.Tl(1456))
                If Not sf338_active Then strText = "0"
            End If

            ' Dots are turned into commas, for example "2.5" becomes "2,5", before the value is
            ' written to the grid.
            strText = strText.Replace(".", ",")

            If Not sf338_active Then
                ucSF132_stop_reason_grid.update_SF132_quantity(currentRow, strText)
            Else
                ' An empty entry uses the update overload without a value; any other text is
                ' passed on as the new quantity.
                If strText = "" Then
                    ucSF132_stop_reason_grid.update_SF132_quantity(currentRow)
                Else
                    ucSF132_stop_reason_grid.update_SF132_quantity(currentRow, IIf(strText = "", Nothing, strText))
                End If
            End If

            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(currentRow)

            ' The row is marked edited only while its quantity cell is non-blank after the update;
            ' a blank cell instead tries to clear the flag.
            set_row_edited(currentRow, IIf(Trim(dr.Item("SF132_quantity").ToString) <> "", True, False))

            Exit Sub

        Catch ex As Exception
            logg("Errors occurred in ucSF132_stop_reason_grid_quantity_clicked, message : " & ex.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the row's edited flag in step with its content. Setting it in deviation mode also
    ''' writes quantity 0, which is how a ticked deviation row later passes check_qty_numbers and
    ''' should_sf132_record_be_created. Clearing is refused while ok_to_reset_edited_flag still
    ''' finds content; in deviation mode a successful clear also nulls the quantity and resets the
    ''' row through clear_row_of_values. Exceptions are swallowed.
    ''' </summary>
    Private Sub set_row_edited(ByVal index As Integer, bolStatus As Boolean)
        Try
            Dim dr As DataRow = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(index)
            If bolStatus Then
                dr.Item("edited") = 1
                If bolRegister_deviation Then
                    dr.Item("sf132_quantity") = 0
                End If
            Else
                If ok_to_reset_edited_flag(index) Then
                    dr.Item("edited") = 0
                    If bolRegister_deviation Then
                        dr.Item("sf132_quantity") = DBNull.Value
                        clear_row_of_values(index)
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Walks every column and stops at the first one that still holds content: a True checkbox,
    ''' non-blank text, or, in scrap mode, any quantity that is not empty. For example a scrap row
    ''' with empty text and quantity 5 returns False, so its flag stays set. Exceptions are logged
    ''' and the result found so far is returned.
    ''' </summary>
    Private Function ok_to_reset_edited_flag(ByVal index As Integer) As Boolean
        Dim bolReturn As Boolean = True

        Dim dr As DataRow = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(index)
        Try
            For Each c As DataColumn In dr.Table.Columns
                If Not bolReturn Then Exit For
                Select Case c.ColumnName
                    Case "fs", "avrs1", "avrs2", "avrs3", "avrs4", "ds"
                        If dr.Item(c) = True Then bolReturn = False
                    Case "SF132_text"
                        If Trim(get_safe_string(dr.Item(c).ToString)) <> "" Then bolReturn = False
                    Case "SF132_quantity"
                        ' DBNull.Value.ToString is "", so this test means the quantity cell is not
                        ' empty.
                        If bolRegister_scrap AndAlso dr.Item(c).ToString <> System.DBNull.Value.ToString Then bolReturn = False
                End Select
            Next

        Catch ex As Exception
            logg("Exception occurred in frmSF132, ok_to_reset_edited_flag, message : " & ex.Message)
        End Try

        Return bolReturn
    End Function

    ''' <summary>
    ''' Resets one row after a deviation clear. Exceptions are swallowed, so a partly reset row is
    ''' possible.
    ''' </summary>
    Private Sub clear_row_of_values(ByVal index As Integer)
        Dim dr As DataRow
        Try
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(index)
            For Each c As DataColumn In dr.Table.Columns
                ' code, description and scrap_text_flag are kept. Boolean columns go back to
                ' False and every other column to its default (the remarks to "", the rest to
                ' DBNull).
                If c.ColumnName <> "description" AndAlso
                    c.ColumnName <> "code" AndAlso
                    c.ColumnName <> "scrap_text_flag" Then
                    If c.DataType.FullName = "System.Boolean" Then
                        ' Assigning 0 to a Boolean column stores False.
                        dr.Item(c) = 0
                    Else
                        dr.Item(c) = c.DefaultValue
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the long-text keyboard with a prompt chosen by the scrap flag, writes the result into
    ''' the focused row and marks the row edited when the text is non-blank; blank text tries to
    ''' clear the flag instead.
    ''' </summary>
    Private Sub ucSF132_stop_reason_grid_text_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.SF132TextClicked
        Dim frmKBoard As New frmKeyboard
        Dim strText As String = ""
        Dim currentRow As Integer = ucSF132_stop_reason_grid.get_focused_row_handler()
        Dim dr As DataRow

        Try
            frmKBoard.show_input_form(strText, "tabpInput_long_text", tlFensavo,,, 200, Me.Text, IIf(bolRegister_scrap, tlFensavo.Tl(2685), tlFensavo.Tl(6489)))

            ucSF132_stop_reason_grid.update_SF132_text(currentRow, strText)
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(currentRow)

            set_row_edited(currentRow, IIf(Trim(strText) <> "", True, False))

            Exit Sub

        Catch ex As Exception
            logg("Errors occurred in ucSF132_stop_reason_grid_text_clicked, message : " & ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Loads the indicator images first; if a file cannot be read, that image stays Nothing and
    ''' step_number decides which path the log names. The grid is then placed, filled with reasons,
    ''' its columns arranged and its settings files restored before translation and layout. SF329
    ''' parameters are loaded last, so an invalid configuration can dispose the form during Load.
    ''' </summary>
    Private Sub frmSF132_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim step_number As String = "" 'Added to help debug why image-load fails.
        Try
            'Load both images from disk
            step_number = "1"
            imgBarcode_unverified = Image.FromFile(Directory.GetCurrentDirectory & "\images\shape_red_32_32.png")
            step_number = "2"
            imgBarcode_verified = Image.FromFile(Directory.GetCurrentDirectory & "\images\shape_green_32_32.png")
        Catch ex As Exception
            logg("Errors occurred in frmSF132_Load, could not load image " & IIf(step_number = "1", "imgBarcode_unverified, from path : " & Directory.GetCurrentDirectory & "\images\shape_red_32_32.png", "imgBarcode_verified from path " & Directory.GetCurrentDirectory & "\images\shape_green_32_32.png"))
        End Try

        Try
            ' Page index 2 is the reason grid page; the Next and Previous handlers rely on this
            ' order of the tab pages.
            ucSF132_stop_reason_grid.Parent = tabcSF132.TabPages(2)
            ucSF132_stop_reason_grid.owner = strMachine_id
            ucSF132_stop_reason_grid.forced_admin_rights = True
            usFensavo.Overview_xml_filename = "SF132_settings"
            ' Must run before init_grid_columns, which looks up columns such as SF132_quantity
            ' that exist only after the data source with the added columns is set.
            load_SF132_scrap_reasons()
            init_grid_columns()

            'Set location of settings-xml
            ucSF132_stop_reason_grid.functionspecific_settings_file = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "SF132_" & StrCompany_id & ".xml"
            ucSF132_stop_reason_grid.alternative_standard_settings_file = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "SF132_" & StrCompany_id & "_" & strMachine_id & ".xml"
            ucSF132_stop_reason_grid.restore_xml_settings(True)
            ' If either image failed to load this line raises, and the translation, layout and
            ' SF329 steps that follow are skipped.
            imgBarcode_verified.Tag = "verified"
            imgBarcode_unverified.Tag = "unverified"

            translate_form_SF132()
            setup_form()

            If SF329_active Then
                load_sf329_parameters()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF131_Load, message : " & ex.Message & vbNewLine & ex.StackTrace)
        End Try
    End Sub

    Private Sub setup_form()
        Try
            'Setup form
            tabcSF132.Appearance = TabAppearance.FlatButtons
            ' Flat buttons with a fixed item size of 0 by 1 pixel hide the tab headers, so pages
            ' change only through the form's buttons.
            tabcSF132.ItemSize = New Size(0, 1)
            tabcSF132.SizeMode = TabSizeMode.Fixed

            ' Without SF329 the second layout row collapses to height 0 and the from-machine box
            ' is hidden.
            If Not SF329_active Then
                tlpScan_baserolls_layout.RowStyles(1).Height = 0
                txtScan_baseroll_from_machine.Visible = False
            End If

            ' For every company other than "1001" the scan box and Button1 are moved 300 pixels
            ' down.
            If StrCompany_id <> "1001" Then
                txtSF131_scanned_contents.Location = New Point(txtSF131_scanned_contents.Location.X, txtSF131_scanned_contents.Location.Y + 300)
                Button1.Location = New Point(Button1.Location.X, Button1.Location.Y + 300)
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Sets every caption from the translation table by number. Labels marked with "*" match the
    ''' footnote assembled in lblInfo.
    ''' </summary>
    Private Sub translate_form_SF132()
        Try
            btnSF338_gold_roll.Text = tlFensavo.Tl(6480)
            btnSF338_scrap.Text = tlFensavo.Tl(65)
            btnSF338_deviation.Text = tlFensavo.Tl(2267)

            Text = tlFensavo.Tl(2941)
            lblSF132_quality_ok_scanned_barcode_ok.Text = tlFensavo.Tl(2995)

            btnSF132_quality_ok_yes.Text = tlFensavo.Tl(2996)
            btnSF132_quality_ok_no.Text = tlFensavo.Tl(2997)

            btnSF132_cancel.Text = tlFensavo.Tl(484)
            btnSF132_previous.Text = tlFensavo.Tl(823)
            btnSF132_next.Text = tlFensavo.Tl(2942)

            lblSF132_scan_baseroll_barcode_upper_text.Text = tlFensavo.Tl(2943)
            lblSF132_scan_baseroll_barcode_lower_text.Text = tlFensavo.Tl(2944)

            lblScan_baseroll_barcode.Text = tlFensavo.Tl(2945)
            lblScan_baseroll_part_no.Text = tlFensavo.Tl(1594) & "*"
            lblScan_baseroll_ID.Text = tlFensavo.Tl(2258) & "*"

            lblSF132_header.Text = tlFensavo.Tl(2941)
            lblSF131_sign_employee_header.Text = tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(120))

            lblScan_baseroll_weight.Text = tlFensavo.Tl(2955) & "*"

            lblInfo.Text = "* " & tlFensavo.Tl(3008) & " " & tlFensavo.Tl(3014)

            lblScan_baseroll_from_machine.Text = tlFensavo.Tl(3800) & "*"

        Catch ex As Exception
            logg("Errors occurred in translate_form_SF132, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the buttons in line with the page shown: the refocus timer runs only on page 0,
    ''' Previous is disabled there, Next gets a different caption on page 3 and is enabled there
    ''' only once a signature is entered. Reaching page 2 enables Next; on page 0 its state is left
    ''' to the indicator Paint handlers.
    ''' </summary>
    Private Sub tabcSF132_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabcSF132.SelectedIndexChanged
        Try
            If tabcSF132.SelectedTab.Name = tabcSF132.TabPages.Item(0).Name Then
                tmrSF132.Enabled = True
            Else
                tmrSF132.Enabled = False
            End If

            If tabcSF132.SelectedTab.Name <> tabcSF132.TabPages.Item(0).Name Then
                btnSF132_previous.Enabled = True
            Else
                btnSF132_previous.Enabled = False
            End If

            If tabcSF132.SelectedTab.Name = tabcSF132.TabPages.Item(2).Name Then
                btnSF132_next.Enabled = True
            End If

            If tabcSF132.SelectedTab.Name = tabcSF132.TabPages.Item(3).Name Then
                btnSF132_next.Text = tlFensavo.Tl(707)
                btnSF132_next.Refresh()
            Else
                btnSF132_next.Text = tlFensavo.Tl(2942)
                btnSF132_next.Refresh()
            End If

            If tabcSF132.SelectedTab.Name = tabcSF132.TabPages.Item(3).Name Then
                If Len(Trim(txtSF131_sign_employee.Text)) > 0 Then
                    btnSF132_next.Enabled = True
                Else
                    btnSF132_next.Enabled = False
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in tabcSF131_TabIndexChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Sub tabcSF132_TabIndexChanged(sender As Object, e As EventArgs) Handles tabcSF132.TabIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the description, hides code and category, and makes the text and quantity columns
    ''' editable. The quantity caption is assigned twice and the later assignment is the one shown.
    ''' </summary>
    Private Sub init_grid_columns()
        Try
            ucSF132_stop_reason_grid.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False 'Don't highlight the focused cell.

            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("description").Visible = True
            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("description").Caption = tlFensavo.Tl(19)


            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("code").Visible = False
            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("scrap_reason_category").Visible = False
            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("SF132_text").OptionsColumn.ReadOnly = False
            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("SF132_quantity").OptionsColumn.ReadOnly = False
            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("SF132_quantity").Caption = tlFensavo.Tl(2994)
            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("SF132_text").Caption = tlFensavo.Tl(366)

            ucSF132_stop_reason_grid.gvGrid_view.Columns.Item("SF132_quantity").Caption = tlFensavo.Tl(574)

            ucSF132_stop_reason_grid.gvGrid_view.OptionsView.ColumnAutoWidth = True
            ucSF132_stop_reason_grid.Dock = DockStyle.Fill
        Catch ex As Exception
            logg("Errors occurred in init_grid_columns, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Picks the reason category: the SF338 scrap or deviation group when one is requested,
    ''' otherwise the machine's own category; "All" fetches every reason. With SF338 active and the
    ''' requested group blank, a six-second notice says the machine's setting is used instead. The
    ''' returned table gets nine extra columns with defaults and becomes the grid's data source.
    ''' </summary>
    Private Sub load_SF132_scrap_reasons(Optional bolScrap_reasons As Boolean = False, Optional bolDeviation As Boolean = False)
        Dim ds As New DataSet
        Dim strCategory As String = ""

        Try

            If bolScrap_reasons Then strCategory = get_multitable_value("sf338", "scrap_code_group_scrap")
            ' If both arguments were True the deviation group would win, as it is read last.
            If bolDeviation Then strCategory = get_multitable_value("sf338", "scrap_code_group_deviation")

            If sf338_active And strCategory = "" AndAlso (bolScrap_reasons Or bolDeviation) Then
                show_three_second_message("OBS: SF338 är aktiv men " & IIf(bolScrap_reasons, "kassationsorsakskategori", IIf(bolDeviation, "avvikelsekategori", "")) & " är ej konfigurerad." & vbCrLf & "Använder maskinens inställningar", Me.ParentForm, , 6)
            End If

            If strCategory <> "" Then
                If strCategory <> "All" Then
                    ds = objws.fensavo_get_object_scrap_reason_per_category(StrCompany_id, StrCompany_key, strCategory)
                Else
                    ds = objws.fensavo_get_object_scrap_reason_2_2(StrCompany_id, StrCompany_key)
                End If
            Else
                If strMachine_scrap_reason_category <> "All" Then
                    ds = objws.fensavo_get_object_scrap_reason_per_category(StrCompany_id, StrCompany_key, strMachine_scrap_reason_category)
                Else
                    ds = objws.fensavo_get_object_scrap_reason_2_2(StrCompany_id, StrCompany_key)
                End If
            End If

            ' When the service returns no valid data set, the grid keeps its previous source
            ' unchanged.
            If ds_is_valid(ds) Then
                Dim dt_sf132_text As New DataColumn("SF132_text", Type.GetType("System.String"))
                Dim dt_sf132_quantity As New DataColumn("SF132_quantity", Type.GetType("System.Decimal"))
                Dim dt_avrs1 As New DataColumn("avrs1", Type.GetType("System.Boolean"))
                Dim dt_avrs2 As New DataColumn("avrs2", Type.GetType("System.Boolean"))
                Dim dt_avrs3 As New DataColumn("avrs3", Type.GetType("System.Boolean"))
                Dim dt_avrs4 As New DataColumn("avrs4", Type.GetType("System.Boolean"))
                Dim dt_ds As New DataColumn("ds", Type.GetType("System.Boolean"))
                Dim dt_fs As New DataColumn("fs", Type.GetType("System.Boolean"))
                Dim dt_edited As New DataColumn("edited", Type.GetType("System.Boolean"))
                dt_sf132_text.DefaultValue = ""
                ' A Nothing default is stored as DBNull, so under SF338 an untouched quantity
                ' reads as "" rather than "0"; check_edited_rows, check_qty_numbers and
                ' should_sf132_record_be_created rely on that difference.
                If sf338_active Then
                    dt_sf132_quantity.DefaultValue = Nothing
                Else
                    dt_sf132_quantity.DefaultValue = 0
                End If
                dt_avrs1.DefaultValue = False
                dt_avrs2.DefaultValue = False
                dt_avrs3.DefaultValue = False
                dt_avrs4.DefaultValue = False
                dt_ds.DefaultValue = False
                dt_fs.DefaultValue = False
                dt_edited.DefaultValue = False
                ds.Tables(0).Columns.Add(dt_sf132_quantity)
                ds.Tables(0).Columns.Add(dt_sf132_text)
                ds.Tables(0).Columns.Add(dt_avrs1)
                ds.Tables(0).Columns.Add(dt_avrs2)
                ds.Tables(0).Columns.Add(dt_avrs3)
                ds.Tables(0).Columns.Add(dt_avrs4)
                ds.Tables(0).Columns.Add(dt_ds)
                ds.Tables(0).Columns.Add(dt_fs)
                ds.Tables(0).Columns.Add(dt_edited)
                ucSF132_stop_reason_grid.data_source = ds.Tables(0)
            End If

        Catch ex As Exception
            logg("Errors occurred in frmSF132, load_SF132_scrap_reasons, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Closes the form and then disposes it; nothing is saved.
    ''' </summary>
    Private Sub btnSF131_cancel_Click(sender As Object, e As EventArgs) Handles btnSF132_cancel.Click
        Try
            Me.Close()
            Dispose()
        Catch ex As Exception
            logg("Errors occurred in btnSF131_cancel_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change, including each character the scanner types; verify_scanned_text
    ''' returns early until a carriage return arrives.
    ''' </summary>
    Private Sub txtSF131_scanned_contents_TextChanged(sender As Object, e As EventArgs) Handles txtSF131_scanned_contents.TextChanged

        Try
            verify_scanned_text(txtSF131_scanned_contents.Text)
        Catch ex As Exception
            logg("Errors occurred in txtSF131_scanned_contents_TextChanged, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Parses one complete scan. The first characters, as many as the trimmed prefix has, decide
    ''' the case: the configured prefix means a roll ID, "01" a part barcode, and anything else is
    ''' discarded. A roll ID is checked for uniqueness by the service, copied to the ID box and,
    ''' depending on OnlyScanId, SF329 and SF334, turns indicators green and runs the from-machine
    ''' and SF334 lookups. The scan box is emptied in each branch so the next scan starts fresh; the
    ''' optional flag skips the wait for a carriage return.
    ''' </summary>
    Private Sub verify_scanned_text(ByVal strText As String, Optional ByVal bolOverride_fully_scanned_check As Boolean = False)
        Dim strPrefix_id As String
        Dim ds As DataSet

        Try

            If Not bolOverride_fully_scanned_check Then
                If Not is_string_fully_scanned(strText) Then Exit Sub
            End If

            'Clear carriage return, to avoid the scanned string being saved into the database.
            strText = Replace(strText, vbLf, "") 'Clear unwanted newlines, sent by e.g. scanners
            strText = Replace(strText, vbNewLine, "") 'Clear unwanted newlines, sent by e.g. scanners
            strText = Replace(strText, vbCrLf, "") 'Clear unwanted newlines, sent by e.g. scanners
            strText = Replace(strText, vbCr, "") 'Clear unwanted newlines, sent by e.g. scanners

            ' The log line takes the same prefix substring as below, so a scan shorter than the
            ' prefix raises here and is logged by the Catch.
            logg("verify_scanned_text : OnlyScanId [" & OnlyScanId.ToString & "], strCompany_id [" & StrCompany_id & "], case " & strText.Substring(0, Len(Trim(strScan_prefix_ID))) & " prefixID : " & strScan_prefix_ID)

            strPrefix_id = strText.Substring(0, Len(Trim(strScan_prefix_ID)))
            Select Case strPrefix_id
                ' The case value is the configured prefix itself; Select Case takes the first
                ' match, so a prefix configured as "01" would be handled here rather than as a
                ' part barcode.
                Case strScan_prefix_ID
                    ' The ID is everything after the prefix; for example prefix "00" and scan
                    ' "00R12345" check "R12345".
                    If Not objws.fensavo_SF132_is_barcode_unique(StrCompany_id, StrCompany_key, strText.Substring(Len(Trim(strScan_prefix_ID)), Len(strText) - Len(Trim(strScan_prefix_ID)))) Then
                        Dim threeSeconds As New frmThree_second_message
                        threeSeconds.StartPosition = FormStartPosition.CenterScreen
                        threeSeconds.message = tlFensavo.Tl(2951)
                        threeSeconds.lblMessage.Font = New Drawing.Font(threeSeconds.lblMessage.Font.FontFamily, 20)
                        threeSeconds.header = ""
                        threeSeconds.text_align = "middlecenter"
                        threeSeconds.Show()

                        txtScan_baseroll_part_no_value.Text = ""
                        txtScan_baseroll_weight_value.Text = ""
                        txtScan_baseroll_barcode_value.Text = ""
                        txtScan_baseroll_from_machine.Text = ""
                        txtSF131_scanned_contents.Text = ""
                        txtScan_baseroll_ID_value.Text = ""
                        ' Both indicators turn red so Next is disabled, although
                        ' SF131_set_barcode_verified_status turns the upper one green again when
                        ' OnlyScanId is True.
                        SF131_set_barcode_verified_status(False, False)
                        SF131_set_barcode_verified_status(True, False)
                        Exit Sub
                    End If
                    txtScan_baseroll_ID_value.Text = strText.Substring(Len(Trim(strScan_prefix_ID)), Len(strText) - Len(Trim(strScan_prefix_ID)))
                    ' In OnlyScanId mode no part barcode scan is expected, so a valid ID turns
                    ' both indicators green; otherwise only the lower (ID) indicator.
                    If OnlyScanId Then
                        SF131_set_barcode_verified_status(True, True)
                        SF131_set_barcode_verified_status(False, True)
                    Else
                        SF131_set_barcode_verified_status(False, True)
                    End If
                    ' Runs after the ID box is filled, since set_from_machine_text reads the ID
                    ' from it.
                    If SF329_active Then
                        logg("verify_scanned_text  : SF329_active = TRUE")
                        set_from_machine_text()
                    Else
                        logg("verify_scanned_text  : SF329_active = FALSE")
                    End If

                    If OnlyScanId Then
                        logg("verify_scanned_text  : OnlyScanID = True")
                        If SF334_active Then
                            logg("verify_scanned_text  : SF334_active = True, running set_scanneD_ID_info.")
                            set_scanned_ID_info()
                        Else
                            logg("verify_scanned_text  : SF334_active = False")
                        End If
                    Else
                        logg("verify_scanned_text  : OnlyScanID = False")
                    End If

                    ' Emptying the scan box raises TextChanged again; the empty text has no
                    ' carriage return, so verify_scanned_text returns at once.
                    txtSF131_scanned_contents.Text = ""
                Case "01"

                    ' The barcode case needs at least 15 characters: 2 for "01" plus the 13 read
                    ' from index 2.
                    If Len(Trim(strText)) < 15 Then
                        MsgBox(tlFensavo.Tl(2952), MsgBoxStyle.Critical, "Fensavo - eTouch")
                        txtSF131_scanned_contents.Text = ""
                        Exit Sub
                    End If

                    ds = New DataSet
                    ds = objws.fensavo_get_part_info_from_barcode(StrCompany_id, StrCompany_key, strText.Substring(2, 13))

                    ' The part fields are emptied before the lookup, so a failed lookup leaves
                    ' them blank and the upper indicator unchanged. The scan box is emptied either
                    ' way, so the next scan is read on its own.
                    txtScan_baseroll_part_no_value.Text = ""
                    txtScan_baseroll_weight_value.Text = ""
                    txtScan_baseroll_barcode_value.Text = ""
                    txtScan_baseroll_from_machine.Text = ""

                    If ds_is_valid(ds) Then
                        txtScan_baseroll_part_no_value.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("part_no")), "", ds.Tables(0).Rows(0).Item("part_no"))
                        ' The weight is the last six characters with leading zeros dropped; for
                        ' example a scan ending in "001250" gives "1250".
                        txtScan_baseroll_weight_value.Text = trim_initial_zeros(StrReverse(StrReverse(strText).Substring(0, 6)))
                        txtScan_baseroll_barcode_value.Text = strText.Substring(2, 13)
                        ' Only a successful part lookup turns the upper indicator green.
                        SF131_set_barcode_verified_status(True, True)
                    End If
                    txtSF131_scanned_contents.Text = ""

                Case Else
                    'Remove the faulty scan.
                    txtSF131_scanned_contents.Text = ""
            End Select

        Catch ex As Exception
            logg("Errors occurred in verify_scanned_text, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Skips leading "0" characters but keeps at least the last character, so "000120" gives "120"
    ''' and "0000" gives "0". Empty input or an exception returns "".
    ''' </summary>
    Public Function trim_initial_zeros(ByVal strText As String) As String
        Dim iLoop As Integer = 0

        Try
            If Len(strText) > 0 Then
                While Trim(strText).Substring(iLoop, 1) = "0" And iLoop < Len(strText) - 1
                    iLoop += 1
                End While
                Return strText.Substring(iLoop, Len(strText) - iLoop)
            Else
                Return ""
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF132, trim_inital_zeros, message : " & ex.Message)
        End Try

        Return ""

    End Function
    ''' <summary>
    ''' bolUpper picks the upper indicator, set by part barcode scans and part lookups, or the lower
    ''' one, set by roll ID checks. Assigning an image repaints the picture box, and its Paint
    ''' handler then re-evaluates Next.
    ''' </summary>
    Private Sub SF131_set_barcode_verified_status(ByVal bolUpper As Boolean, ByVal bolVerified As Boolean)
        Try
            If bolUpper Then
                If bolVerified Then
                    pbSF132_upper_barcode_verified.Image = imgBarcode_verified
                Else
                    pbSF132_upper_barcode_verified.Image = imgBarcode_unverified
                End If
            Else
                If bolVerified Then
                    pbSF132_lower_barcode_verified.Image = imgBarcode_verified
                Else
                    pbSF132_lower_barcode_verified.Image = imgBarcode_unverified
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in SF131_barcode_verified, message : " & ex.Message)
        End Try

        Try
            ' Whenever OnlyScanId is True the upper indicator ends green, whatever the caller
            ' asked for.
            If OnlyScanId Then pbSF132_upper_barcode_verified.Image = imgBarcode_verified
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' One handler advances every page. Page 0 needs all four roll fields, or in OnlyScanId mode
    ''' just ID and part number; with SF334 a blank part number only shows a notice. Page 1 goes to
    ''' the grid when scrap or deviation is chosen and to signing otherwise. Page 2 needs exactly
    ''' one edited row that passes check_qty_numbers, and page 3 saves and, on success, confirms and
    ''' disposes the form.
    ''' </summary>
    Private Sub btnSF131_next_Click(sender As Object, e As EventArgs) Handles btnSF132_next.Click
        Dim strActive_tab_name As String

        Try

            strActive_tab_name = tabcSF132.SelectedTab.Name

            If strActive_tab_name = tabcSF132.TabPages.Item(0).Name Then
                If SF334_active AndAlso String.IsNullOrEmpty(Trim(txtScan_baseroll_part_no_value.Text)) Then
                    show_three_second_message(tlFensavo.Tl(6462), Me.ParentForm, , 3)
                Else
                    If Not String.IsNullOrEmpty(txtScan_baseroll_barcode_value.Text) And
                        Not String.IsNullOrEmpty(txtScan_baseroll_part_no_value.Text) And
                        Not String.IsNullOrEmpty(txtScan_baseroll_ID_value.Text) And
                        Not String.IsNullOrEmpty(txtScan_baseroll_weight_value.Text) Then
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(1).Name)
                    ElseIf OnlyScanId And Not String.IsNullOrEmpty(txtScan_baseroll_ID_value.Text) And Not String.IsNullOrEmpty(txtScan_baseroll_part_no_value.Text) Then
                        'If OnlyScanid is true and an ID-value is present in the ID-field together with a Part_no filled in by this time, allow proceeding.
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(1).Name)
                    Else
                        Dim threeSeconds As New frmThree_second_message
                        threeSeconds.StartPosition = FormStartPosition.CenterScreen
                        threeSeconds.text_align = "middlecenter"
                        threeSeconds.message = tlFensavo.Tl(6466)
                        threeSeconds.lblMessage.Font = New Drawing.Font(threeSeconds.lblMessage.Font.FontFamily, 20)
                        threeSeconds.header = ""
                        threeSeconds.Show()
                    End If
                End If
            ElseIf strActive_tab_name = tabcSF132.TabPages.Item(1).Name Then
                ' Select Case True runs the first case whose flag is True; the SF338 buttons set
                ' the flags and then click Next while this page is shown.
                Select Case True

                    Case bolRegister_scrap
                        lblSF132_header.Text = tlFensavo.Tl(6484)
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(2).Name)
                    Case bolRegister_deviation
                        lblSF132_header.Text = tlFensavo.Tl(6485)
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(2).Name)
                    Case Else
                        lblSF132_header.Text = tlFensavo.Tl(2941)
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(3).Name)
                End Select

            ElseIf strActive_tab_name = tabcSF132.TabPages.Item(2).Name Then
                ' Exactly one row must hold content; zero or several edited rows show the same
                ' message.
                If check_edited_rows() = 1 Then
                    If check_qty_numbers() = False Then
                        If bolRegister_deviation Then
                            show_three_second_message(tlFensavo.Tl(6486), Me.ParentForm, , 3)
                        Else
                            show_three_second_message(tlFensavo.Tl(6487), Me.ParentForm, , 3)
                        End If
                    Else
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(3).Name)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(6488), 48, "Fensavo - eTouch")
                End If
            ElseIf strActive_tab_name = tabcSF132.TabPages.Item(3).Name Then
                ' On failure the form stays on the signing page so the save can be tried again.
                If save_scrap_reportings() Then

                    Dim threeSeconds As New frmThree_second_message
                    threeSeconds.StartPosition = FormStartPosition.CenterScreen
                    threeSeconds.text_align = "middlecenter"
                    Select Case True
                        Case bolRegister_scrap
                            threeSeconds.message = tlFensavo.Tl(6490)
                        Case bolRegister_deviation
                            threeSeconds.message = tlFensavo.Tl(6491)
                        Case Else
                            threeSeconds.message = tlFensavo.Tl(6492)
                    End Select

                    threeSeconds.lblMessage.Font = New Drawing.Font(threeSeconds.lblMessage.Font.FontFamily, 20)
                    threeSeconds.header = ""
                    threeSeconds.Show()

                    Me.Dispose()
                Else
                    MsgBox(tlFensavo.Tl(2224), vbExclamation, "Fensavo - eTouch")
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSF131_next_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Collects each grid row that should_sf132_record_be_created accepts into nine parallel
    ''' arrays, then sends them with the roll fields, machine, current time, running order and
    ''' signature in one service call. Returns True only when the service answers exactly "OK"; an
    ''' exception, including the one raised for any other answer, is logged and gives False.
    ''' </summary>
    Private Function save_scrap_reportings() As Boolean
        Dim returned_Status As String = ""
        Dim arrayCode(0) As String
        Dim arrayNumeric(0) As Double
        Dim arrayText(0) As String
        Dim arrayAvrs1(0) As Boolean
        Dim arrayAvrs2(0) As Boolean
        Dim arrayAvrs3(0) As Boolean
        Dim arrayAvrs4(0) As Boolean
        Dim arrayDs(0) As Boolean
        Dim arrayFs(0) As Boolean
        ' Each accepted row grows every array to iArrayIndex+1 elements and fills index
        ' iArrayIndex-1; for example two accepted rows fill indexes 0 and 1 of arrays of length 3,
        ' leaving the last element at its default.
        Dim iArrayIndex As Integer = 1
        Dim iLoop As Integer = 0
        Dim dr As DataRow

        Try
            frmetouch.get_running_card_no()

            While iLoop < ucSF132_stop_reason_grid.gvGrid_view.RowCount
                dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(iLoop)

                If should_sf132_record_be_created(dr) Then
                    ReDim Preserve arrayCode(iArrayIndex)
                    ReDim Preserve arrayNumeric(iArrayIndex)
                    ReDim Preserve arrayText(iArrayIndex)
                    ReDim Preserve arrayAvrs1(iArrayIndex)
                    ReDim Preserve arrayAvrs2(iArrayIndex)
                    ReDim Preserve arrayAvrs3(iArrayIndex)
                    ReDim Preserve arrayAvrs4(iArrayIndex)
                    ReDim Preserve arrayDs(iArrayIndex)
                    ReDim Preserve arrayFs(iArrayIndex)
                    arrayCode(iArrayIndex - 1) = CStr(dr.Item("code"))
                    arrayNumeric(iArrayIndex - 1) = CDbl(dr.Item("SF132_quantity"))
                    arrayText(iArrayIndex - 1) = CStr(dr.Item("SF132_text"))

                    Dim bol As Boolean

                    ' A DBNull checkbox cell is sent as False.
                    bol = IIf(IsDBNull(dr.Item("avrs1")), False, dr.Item("avrs1"))
                    arrayAvrs1(iArrayIndex - 1) = bol

                    bol = IIf(IsDBNull(dr.Item("avrs2")), False, dr.Item("avrs2"))
                    arrayAvrs2(iArrayIndex - 1) = bol

                    bol = IIf(IsDBNull(dr.Item("avrs3")), False, dr.Item("avrs3"))
                    arrayAvrs3(iArrayIndex - 1) = bol

                    bol = IIf(IsDBNull(dr.Item("avrs4")), False, dr.Item("avrs4"))
                    arrayAvrs4(iArrayIndex - 1) = bol

                    bol = IIf(IsDBNull(dr.Item("ds")), False, dr.Item("ds"))
                    arrayDs(iArrayIndex - 1) = bol

                    bol = IIf(IsDBNull(dr.Item("fs")), False, dr.Item("fs"))
                    arrayFs(iArrayIndex - 1) = bol
                    iArrayIndex += 1
                End If

                iLoop += 1

            End While

            ' Without SF329 the from-machine box is emptied so no leftover text is sent.
            If Not SF329_active Then
                txtScan_baseroll_from_machine.Text = ""
            End If

            ' Carriage returns are stripped from ID and barcode, a blank weight is sent as 0, and
            ' the time is formatted as "yyyy-MM-dd HH:mm:ss".
            returned_Status = objws.fensavo_SF132_save_scrap_by_base_roll_21_11_0(StrCompany_id, StrCompany_key, txtScan_baseroll_ID_value.Text.Replace(vbCr, ""), txtScan_baseroll_barcode_value.Text.Replace(vbCr, ""), txtScan_baseroll_part_no_value.Text, IIf(String.IsNullOrEmpty(txtScan_baseroll_weight_value.Text), 0, txtScan_baseroll_weight_value.Text), strMachine_id, Format(Now, "yyyy-MM-dd HH:mm:ss"), frmetouch.get_running_p_order_no(), txtSF131_sign_employee.Text, arrayCode, arrayNumeric, arrayText, arrayAvrs1, arrayAvrs2, arrayAvrs3, arrayAvrs4, arrayDs, arrayFs, txtScan_baseroll_from_machine.Text, dtConsafeMarkman_date)
            If UCase(returned_Status) <> "OK" Then
                Throw New Exception("Error returned from fensavo_SF132_save_scrap_by_base_roll, check ws log for further information.")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF132, save_scrap_reportings, message : " & ex.Message)
        End Try

        If returned_Status = "OK" Then Return True Else Return False

    End Function

    ''' <summary>
    ''' A row is sent when any checkbox is True, its text is non-empty or its quantity is non-zero,
    ''' tested in that order. Exceptions are logged and the row is left out.
    ''' </summary>
    Private Function should_sf132_record_be_created(ByVal dr As DataRow) As Boolean

        Try
            If IIf(IsDBNull(dr.Item("avrs1")), False, dr.Item("avrs1")) Then Return True

            If IIf(IsDBNull(dr.Item("avrs2")), False, dr.Item("avrs2")) Then Return True
            If IIf(IsDBNull(dr.Item("avrs3")), False, dr.Item("avrs3")) Then Return True
            If IIf(IsDBNull(dr.Item("avrs4")), False, dr.Item("avrs4")) Then Return True

            If IIf(IsDBNull(dr.Item("ds")), False, dr.Item("ds")) Then Return True
            If IIf(IsDBNull(dr.Item("fs")), False, dr.Item("fs")) Then Return True
            If dr.Item("SF132_text") <> "" Then Return True

            If dr.Item("SF132_quantity") <> 0 Then Return True
            If sf338_active Then
                ' Reaching this line means the quantity equals 0; under SF338 an untouched
                ' quantity is DBNull, so an explicit 0, such as the one set_row_edited writes for
                ' a deviation row, marks the row for sending.
                If dr.Item("SF132_quantity") = "0" Then Return True
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF132, should_sf132_record_be_created, message : " & ex.Message)
        End Try

        Return False

    End Function
    ''' <summary>
    ''' Mirrors the Next routing: page 3 goes back to the grid only when scrap or deviation is set,
    ''' otherwise to the quality page, and page 4 goes to page 3 or the quality page by the same
    ''' test. Nothing happens on page 0.
    ''' </summary>
    Private Sub btnSF131_previous_Click(sender As Object, e As EventArgs) Handles btnSF132_previous.Click
        Dim strActive_tab_name As String

        Try
            strActive_tab_name = tabcSF132.SelectedTab.Name

            If strActive_tab_name <> tabcSF132.TabPages.Item(0).Name Then
                If strActive_tab_name = tabcSF132.TabPages.Item(1).Name Then
                    tabcSF132.SelectTab(tabcSF132.TabPages.Item(0).Name)
                ElseIf strActive_tab_name = tabcSF132.TabPages.Item(2).Name Then
                    tabcSF132.SelectTab(tabcSF132.TabPages.Item(1).Name)
                ElseIf strActive_tab_name = tabcSF132.TabPages.Item(3).Name Then
                    If bolRegister_scrap Or bolRegister_deviation Then
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(2).Name)
                    Else
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(1).Name)
                    End If
                ElseIf strActive_tab_name = tabcSF132.TabPages.Item(4).Name Then
                    If bolRegister_deviation Or bolRegister_scrap Then
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(3).Name)
                    Else
                        tabcSF132.SelectTab(tabcSF132.TabPages.Item(1).Name)
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSF131_previous_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Runs the same parse as the scan box; with no override it still waits for a carriage
            ' return in the text.
            verify_scanned_text(txtSF131_scanned_contents.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enables Next only when both indicators show the verified image, compared by Tag; any other
    ''' combination disables it. An indicator with no image raises here and is logged.
    ''' </summary>
    Private Sub pbSF132_upper_barcode_verified_Paint(sender As Object, e As EventArgs) Handles pbSF132_upper_barcode_verified.Paint
        Try
            If pbSF132_lower_barcode_verified.Image.Tag = imgBarcode_verified.Tag And pbSF132_upper_barcode_verified.Image.Tag = imgBarcode_verified.Tag Then
                btnSF132_next.Enabled = True
            Else
                btnSF132_next.Enabled = False
            End If
        Catch ex As Exception
            logg("Errors occurred in pbSF132_upper_barcode_verified_LoadCompleted, message : " & ex.Message)
        End Try
    End Sub

    Private Sub pbSF132_lower_barcode_verified_Paint(sender As Object, e As EventArgs) Handles pbSF132_lower_barcode_verified.Paint
        Try
            ' Same test as the upper handler, but skipped when either indicator's tag or the
            ' verified tag is Nothing, leaving Next unchanged.
            If Not IsNothing(pbSF132_lower_barcode_verified.Image.Tag) And Not IsNothing(imgBarcode_verified.Tag) And Not IsNothing(pbSF132_upper_barcode_verified.Image.Tag) Then
                If pbSF132_lower_barcode_verified.Image.Tag = imgBarcode_verified.Tag And pbSF132_upper_barcode_verified.Image.Tag = imgBarcode_verified.Tag Then
                    btnSF132_next.Enabled = True
                Else
                    btnSF132_next.Enabled = False
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF132, pbSF132_lower_barcode_verified_Paint, message : " & ex.Message & vbNewLine & ex.StackTrace &
            vbNewLine & "IsNothing(pbSF132_lower_barcode_verified.image) : " & IsNothing(pbSF132_lower_barcode_verified.Image).ToString &
            vbNewLine & "IsNothing(imgBarcode_verified) : " & IsNothing(imgBarcode_verified).ToString &
            vbNewLine & "IsNothing(pbSF132_upper_barcode_verified) :" & IsNothing(pbSF132_upper_barcode_verified.Image).ToString)
        End Try

    End Sub

    Private Sub pbSF132_lower_barcode_verified_Click(sender As Object, e As EventArgs) Handles pbSF132_lower_barcode_verified.Click

    End Sub

    Private Sub txtSF131_sign_employee_Click(sender As Object, e As EventArgs) Handles txtSF131_sign_employee.Click
        Dim frmKb As New frmKeyboard
        Dim strText As String = ""
        Try
            ' The keyboard result replaces the signature text, and the TextChanged handler then
            ' enables Next.
            frmKb.show_input_form(strText, "tabpInput_long_text", tlFensavo,,, 10, "Fensavo - eTouch", tlFensavo.Tl(1495))
            txtSF131_sign_employee.Text = strText
        Catch ex As Exception
            logg("Errors occurred in txtSF131_sign_employee_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtSF131_sign_employee_TextChanged(sender As Object, e As EventArgs) Handles txtSF131_sign_employee.TextChanged
        Try
            ' Only enables Next; emptying the signature does not disable it here.
            If Trim(txtSF131_sign_employee.Text) <> "" Then
                btnSF132_next.Enabled = True
            End If
        Catch ex As Exception
            logg("Errors occurred in txtSF131_sign_employee_TextChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Function is_string_fully_scanned(strText As String) As Boolean
        Try
            ' The scanner's carriage return marks the end of a scan; Nothing input raises, is
            ' logged and counts as incomplete.
            If strText.Contains(vbCr) Then Return True
        Catch ex As Exception
            logg("Errors occurred in is_string_fully_scanned, message : " & ex.Message)
        End Try
        Return False

    End Function

    Private Sub btnSF132_quality_ok_no_Click(sender As Object, e As EventArgs) Handles btnSF132_quality_ok_no.Click
        Try
            ' The quality pages are selected by name rather than index: No leads to the deviation
            ' page, Yes to the signing page.
            tabcSF132.SelectTab(tabcSF132.TabPages.Item("tabpSF131_deviation_part"))
        Catch ex As Exception
            logg("Errors occurred in btnSF132_quality_ok_no_Click, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnSF132_quality_ok_yes_Click(sender As Object, e As EventArgs) Handles btnSF132_quality_ok_yes.Click
        Try
            tabcSF132.SelectTab(tabcSF132.TabPages.Item("tabpSF131_sign_employee"))
        Catch ex As Exception
            logg("Errors occurred in btnSF132_quality_ok_no_Click, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Toggles the checkbox through the grid, then marks the row edited when the box is now True or
    ''' tries to clear the flag when it is False. The five handlers after it follow the same steps
    ''' for their own columns.
    ''' </summary>
    Private Sub avrs1_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.avrs1Clicked
        Dim intFocusedRow As Integer
        Dim dr As DataRow

        Try
            intFocusedRow = ucSF132_stop_reason_grid.get_focused_row_handler()
            ucSF132_stop_reason_grid.update_SF132_checkbox(intFocusedRow, "avrs1")
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(intFocusedRow)
            set_row_edited(intFocusedRow, IIf(dr.Item("avrs1"), True, False))
        Catch ex As Exception
            logg("Errors occurred in avrs1_clicked, message : " & ex.Message)
        End Try

    End Sub

    Private Sub avrs2_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.avrs2Clicked
        Dim intFocusedRow As Integer
        Dim dr As DataRow

        Try
            intFocusedRow = ucSF132_stop_reason_grid.get_focused_row_handler()
            ucSF132_stop_reason_grid.update_SF132_checkbox(intFocusedRow, "avrs2")
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(intFocusedRow)
            set_row_edited(intFocusedRow, IIf(dr.Item("avrs2"), True, False))
        Catch ex As Exception
            logg("Errors occurred in avrs2_clicked, message : " & ex.Message)
        End Try

    End Sub

    Private Sub avrs3_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.avrs3Clicked
        Dim intFocusedRow As Integer
        Dim dr As DataRow

        Try
            intFocusedRow = ucSF132_stop_reason_grid.get_focused_row_handler()
            ucSF132_stop_reason_grid.update_SF132_checkbox(intFocusedRow, "avrs3")
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(intFocusedRow)
            set_row_edited(intFocusedRow, IIf(dr.Item("avrs3"), True, False))
        Catch ex As Exception
            logg("Errors occurred in avrs3_clicked, message : " & ex.Message)
        End Try

    End Sub

    Private Sub avrs4_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.avrs4Clicked
        Dim intFocusedRow As Integer
        Dim dr As DataRow

        Try
            intFocusedRow = ucSF132_stop_reason_grid.get_focused_row_handler()
            ucSF132_stop_reason_grid.update_SF132_checkbox(intFocusedRow, "avrs4")
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(intFocusedRow)
            set_row_edited(intFocusedRow, IIf(dr.Item("avrs4"), True, False))
        Catch ex As Exception
            logg("Errors occurred in avrs4_clicked, message : " & ex.Message)
        End Try

    End Sub

    Private Sub ds_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.dsClicked
        Dim intFocusedRow As Integer
        Dim dr As DataRow

        Try
            intFocusedRow = ucSF132_stop_reason_grid.get_focused_row_handler()
            ucSF132_stop_reason_grid.update_SF132_checkbox(intFocusedRow, "ds")
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(intFocusedRow)
            set_row_edited(intFocusedRow, IIf(dr.Item("ds"), True, False))
        Catch ex As Exception
            logg("Errors occurred in dsClicked, message : " & ex.Message)
        End Try

    End Sub

    Private Sub fs_clicked(sender As Object, e As EventArgs) Handles ucSF132_stop_reason_grid.fsClicked
        Dim intFocusedRow As Integer
        Dim dr As DataRow

        Try
            intFocusedRow = ucSF132_stop_reason_grid.get_focused_row_handler()
            ucSF132_stop_reason_grid.update_SF132_checkbox(intFocusedRow, "fs")
            dr = ucSF132_stop_reason_grid.gvGrid_view.GetDataRow(intFocusedRow)
            set_row_edited(intFocusedRow, IIf(dr.Item("fs"), True, False))
        Catch ex As Exception
            logg("Errors occurred in fsClicked, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Lets the operator type a part number and looks it up; on success the part number and the
    ''' barcode from part_info6 are shown and the upper indicator turns green. A failed lookup
    ''' without SF334 and SF335 clears both boxes, turns the indicator red and shows a notice; with
    ''' either switch the typed number is kept and the indicator left as is.
    ''' </summary>
    Private Sub txtScan_baseroll_part_no_value_MouseUp(sender As Object, e As EventArgs) Handles txtScan_baseroll_part_no_value.MouseUp
        Dim strCardTypeInsert As String
        Dim strReturned_part_barcode As String

        Try
            ' The refocus timer is paused while the keyboard is open so it does not move focus to
            ' the scan box, and restarted at the end.
            tmrSF132.Enabled = False
            Dim frmKb As New frmKeyboard
            Dim ds As New DataSet
            frmKb.show_input_form(strCardTypeInsert, "tabpInput_long_text", tlFensavo,,, 200, "Fensavo - eTouch", tlFensavo.Tl(3012),,,, "",,, txtScan_baseroll_part_no_value.Text)
            strCardTypeInsert = Replace(strCardTypeInsert, vbLf, "")
            strCardTypeInsert = Replace(strCardTypeInsert, vbNewLine, "")
            strCardTypeInsert = Replace(strCardTypeInsert, vbCrLf, "")

            If Not String.IsNullOrEmpty(strCardTypeInsert) Then
                ds = objws.fensavo_get_part_from_part_no(StrCompany_id, StrCompany_key, strCardTypeInsert)
                If ds_is_valid(ds) Then
                    strReturned_part_barcode = IIf(IsDBNull(ds.Tables.Item(0).Rows(0).Item("part_info6")), "", ds.Tables.Item(0).Rows(0).Item("part_info6"))
                    txtScan_baseroll_part_no_value.Text = strCardTypeInsert
                    txtScan_baseroll_barcode_value.Text = strReturned_part_barcode
                    SF131_set_barcode_verified_status(True, True)
                Else
                    If Not SF334_active And Not SF335_active Then
                        txtScan_baseroll_part_no_value.Text = ""
                        txtScan_baseroll_barcode_value.Text = ""
                        SF131_set_barcode_verified_status(True, False)
                        Dim threeSeconds As New frmThree_second_message
                        threeSeconds.StartPosition = FormStartPosition.CenterScreen
                        threeSeconds.message = tlFensavo.Tl(3011)
                        threeSeconds.lblMessage.Font = New Drawing.Font(threeSeconds.lblMessage.Font.FontFamily, 20)
                        threeSeconds.header = ""
                        threeSeconds.text_align = "middlecenter"
                        threeSeconds.Show()

                        txtScan_baseroll_part_no_value.Text = ""
                        txtScan_baseroll_barcode_value.Text = ""
                    Else
                        txtScan_baseroll_part_no_value.Text = strCardTypeInsert
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmSF132 - txtScan_baseroll_part_no_value_MouseUp, message: " & ex.Message)
        End Try

        tmrSF132.Enabled = True
    End Sub

    ''' <summary>
    ''' Lets the operator type the weight directly, pausing the refocus timer meanwhile, and strips
    ''' newlines from the result.
    ''' </summary>
    Private Sub txtScan_baseroll_weight_value_MouseUp(sender As Object, e As EventArgs) Handles txtScan_baseroll_weight_value.MouseUp
        Try
            tmrSF132.Enabled = False
            Dim frmKb As New frmKeyboard
            frmKb.show_input_form(txtScan_baseroll_weight_value.Text, "tabpInput_numeric_only", tlFensavo,,, 18, "Fensavo - eTouch", tlFensavo.Tl(3010),,,, "",,, txtScan_baseroll_weight_value.Text)
            txtScan_baseroll_weight_value.Text = Replace(txtScan_baseroll_weight_value.Text, vbLf, "") 'Clear unwanted newlines, sent by e.g. scanners
            txtScan_baseroll_weight_value.Text = Replace(txtScan_baseroll_weight_value.Text, vbNewLine, "") 'Clear unwanted newlines, sent by e.g. scanners
            txtScan_baseroll_weight_value.Text = Replace(txtScan_baseroll_weight_value.Text, vbCrLf, "") 'Clear unwanted newlines, sent by e.g. scanners
        Catch ex As Exception
            logg("Exception in frmSF132 - txtScan_baseroll_weight_value_MouseUp, message: " & ex.Message)
        End Try

        tmrSF132.Enabled = True

    End Sub

    ''' <summary>
    ''' Manual ID entry. Writing prefix, ID and CrLf into the scan box makes its TextChanged run
    ''' verify_scanned_text as a scan would, and that run empties the scan box again. The ID is then
    ''' checked for uniqueness here as well; a duplicate clears the ID, turns the lower indicator
    ''' red and shows two notices.
    ''' </summary>
    Private Sub txtScan_baseroll_ID_value_MouseUp(sender As Object, e As EventArgs) Handles txtScan_baseroll_ID_value.MouseUp

        Try
            tmrSF132.Enabled = False
            Dim frmKb As New frmKeyboard
            frmKb.show_input_form(txtScan_baseroll_ID_value.Text, "tabpInput_long_text", tlFensavo,,, 200, "Fensavo - eTouch", tlFensavo.Tl(3009),,,, "",,, txtScan_baseroll_ID_value.Text)
            txtScan_baseroll_ID_value.Text = Replace(txtScan_baseroll_ID_value.Text, vbLf, "") 'Clear unwanted newlines, sent by e.g. scanners
            txtScan_baseroll_ID_value.Text = Replace(txtScan_baseroll_ID_value.Text, vbNewLine, "") 'Clear unwanted newlines, sent by e.g. scanners
            txtScan_baseroll_ID_value.Text = Replace(txtScan_baseroll_ID_value.Text, vbCrLf, "") 'Clear unwanted newlines, sent by e.g. scanners

            ' For example prefix "00" and typed "R12" produce "00R12" plus CrLf, which the prefix
            ' case parses back to "R12".
            txtSF131_scanned_contents.Text = strScan_prefix_ID & txtScan_baseroll_ID_value.Text + vbCrLf

            If Not String.IsNullOrEmpty(txtScan_baseroll_ID_value.Text) Then
                If Not objws.fensavo_SF132_is_barcode_unique(StrCompany_id, StrCompany_key, txtScan_baseroll_ID_value.Text) Then
                    Dim threeSeconds As New frmThree_second_message
                    threeSeconds.StartPosition = FormStartPosition.CenterScreen
                    threeSeconds.message = tlFensavo.Tl(2951)
                    threeSeconds.lblMessage.Font = New Drawing.Font(threeSeconds.lblMessage.Font.FontFamily, 20)
                    threeSeconds.header = ""
                    threeSeconds.text_align = "middlecenter"
                    threeSeconds.Show()

                    txtScan_baseroll_ID_value.Text = ""
                    SF131_set_barcode_verified_status(False, False)
                    show_three_second_message("Streckkoden är inte unik.", Me.ParentForm)
                    ' The early exit skips the last line, so the refocus timer stays off after a
                    ' duplicate.
                    Exit Sub
                Else
                    If OnlyScanId Then SF131_set_barcode_verified_status(True, True)
                    SF131_set_barcode_verified_status(False, True)
                End If
            Else
                ' An empty ID still turns the lower indicator green; the Next check on page 0
                ' still rejects an empty ID box.
                SF131_set_barcode_verified_status(False, True)
            End If
        Catch ex As Exception
            logg("Exception in frmSF132 - txtScan_baseroll_ID_value_MouseUp, message: " & ex.Message)
        End Try

        ' The timer restarts only when the form itself is enabled.
        tmrSF132.Enabled = Me.Enabled

    End Sub

    ''' <summary>
    ''' Both indicators start red, so their Paint handlers keep Next disabled until scans succeed.
    ''' </summary>
    Private Sub frmSF132_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            pbSF132_lower_barcode_verified.Image = imgBarcode_unverified
            pbSF132_upper_barcode_verified.Image = imgBarcode_unverified
        Catch ex As Exception
            logg("Errors occurred in frmSF132_Shown, message : " & ex.Message)
        End Try

    End Sub

    Private Sub pbSF132_upper_barcode_verified_Click(sender As Object, e As EventArgs) Handles pbSF132_upper_barcode_verified.Click

    End Sub

    Private Sub txtScan_baseroll_barcode_value_TextChanged(sender As Object, e As EventArgs) Handles txtScan_baseroll_barcode_value.TextChanged

    End Sub

    ''' <summary>
    ''' Derives the from-machine text. When the ID starts with the trigger, the substring of
    ''' sf329_lenght characters at sf329_start is mapped: "03", "05" and "06" to fixed labels,
    ''' anything else to sf329_else_info when SF334 is off. Without the trigger, SF334 takes
    ''' sf329_else_info, otherwise the same substring is cut from the scan box. Example: trigger
    ''' "AB", start 2, length 2 and ID "AB05X" give "05" and so "PM5".
    ''' </summary>
    Private Sub set_from_machine_text()
        Dim bolScan_error As Boolean = False
        Try
            ' The log reads the substring before the trigger test, so an ID shorter than start
            ' plus length raises here and ends in the error message even without the trigger.
            logg("set_from_machine_text - case : " & txtScan_baseroll_ID_value.Text.Substring(sf329_start, sf329_lenght))
            If txtScan_baseroll_ID_value.Text.StartsWith(Trim(sf329_trigger_string)) Then
                Select Case txtScan_baseroll_ID_value.Text.Substring(sf329_start, sf329_lenght)
                    Case "03"
                        txtScan_baseroll_from_machine.Text = "PM3"
                    Case "05"
                        txtScan_baseroll_from_machine.Text = "PM5"
                    Case "06"
                        txtScan_baseroll_from_machine.Text = "PM6"
                    Case Else
                        If Not SF334_active Then
                            logg("set_from_machine_text : sf334 is active")
                            txtScan_baseroll_from_machine.Text = sf329_else_info
                        Else
                            logg("set_from_machine_text : sf334 is NOT active, not setting from_machine-text.")
                        End If
                End Select
            Else
                If SF334_active Then
                    logg("set_from_machine_text : SF334=active, setting else info.")
                    txtScan_baseroll_from_machine.Text = sf329_else_info
                Else
                    logg("set_from_machine_text : SF334 = NOT active, setting substring-info from string [" & txtSF131_scanned_contents.Text & "] using start [sf329_start = " & sf329_start.ToString & "] and lenght [sf329_lenght = " & sf329_lenght.ToString & "]")
                    ' When called from verify_scanned_text the scan box still holds the full scan,
                    ' prefix included, since it is emptied afterwards; positions therefore count
                    ' from the start of the raw scan.
                    txtScan_baseroll_from_machine.Text = txtSF131_scanned_contents.Text.Substring(sf329_start, sf329_lenght)
                End If
            End If
        Catch ex As Exception
            ' Any exception empties the field and, below, shows a message with [x], [y] and [z]
            ' replaced by start, length and the scan box text.
            txtScan_baseroll_from_machine.Text = ""
            bolScan_error = True
        End Try

        If bolScan_error Then
            MsgBox(tlFensavo.Tl(6457).Replace("[x]", sf329_start).Replace("[y]", sf329_lenght).Replace("[z]", txtSF131_scanned_contents.Text), MsgBoxStyle.Critical, StrApp)
        End If

    End Sub
    ''' <summary>
    ''' Looks up the roll ID, trimmed and with returns removed, through the SF334 service call. On
    ''' valid data the result is passed to export_ds and part number, weight and date are filled
    ''' only from columns the result contains; invalid data clears part number and weight.
    ''' </summary>
    Private Sub set_scanned_ID_info()
        Dim ds As New DataSet
        Dim sscc As String
        Try
            sscc = Trim(txtScan_baseroll_ID_value.Text.Replace(vbCrLf, "")).Replace(vbCr, "")
            logg("set_scanned_ID_info : sscc used [" & sscc & "], strCompany_id [" & StrCompany_id & "], calling fensavo_getch_SF334_info using sscc value ...")
            ds = objws.fensavo_fetch_SF334_info(StrCompany_id, StrCompany_key, sscc)
            If ds_is_valid(ds) Then
                logg("set_scanned_ID_info : exporting fetch ds for sscc [" & sscc & "] ...")
                export_ds(ds, 0, False)
                txtScan_baseroll_ID_value.Text = sscc
                If ds.Tables(0).Columns.Contains("Rulle_F03_ArtikelNr") Then txtScan_baseroll_part_no_value.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("Rulle_F03_ArtikelNr")), "", ds.Tables(0).Rows(0).Item("Rulle_F03_ArtikelNr"))
                If ds.Tables(0).Columns.Contains("weight") Then txtScan_baseroll_weight_value.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("weight")), "", ds.Tables(0).Rows(0).Item("weight"))
                dtConsafeMarkman_date = ""
                ' The date is reset first so a previous roll's date is not reused; a DBNull date
                ' becomes "" through ToString.
                If ds.Tables(0).Columns.Contains("date") Then dtConsafeMarkman_date = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("date")), DBNull.Value, ds.Tables(0).Rows(0).Item("date")).ToString
            Else
                logg("set_scanned_ID_info : Fetched ds was invalid, sscc used [" & sscc & "] ...")
                txtScan_baseroll_part_no_value.Text = ""
                txtScan_baseroll_weight_value.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in set_scanned_ID_info, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' The four configuration values are assigned to the fields; a value that cannot convert to
    ''' Integer raises, the exception is swallowed and the remaining assignments are skipped.
    ''' </summary>
    Private Sub load_sf329_parameters()
        Try
            sf329_start = get_multitable_value("sf329", "start")
            sf329_lenght = get_multitable_value("sf329", "lenght")
            sf329_trigger_string = get_multitable_value("sf329", "start_string")
            sf329_else_info = get_multitable_value("sf329", "else_info")
        Catch ex As Exception

        End Try

        ' Trim of Nothing returns "", so an unassigned string field also counts as blank. A blank
        ' value, a non-numeric start or length, or a negative start, for example "-1", shows a
        ' notice and disposes the form.
        If Trim(sf329_start) = "" Or Trim(sf329_lenght) = "" Or Trim(sf329_trigger_string) = "" Or Trim(sf329_else_info) = "" Then
            show_three_second_message(tlFensavo.Tl(6446), Me.ParentForm, New Point(500, 100), 6)
            Me.Dispose()
        Else
            If Not IsNumeric(sf329_start) Or Not IsNumeric(sf329_lenght) Or sf329_start < 0 Then
                show_three_second_message(tlFensavo.Tl(6446), Me.ParentForm, New Point(500, 100), 6)
                Me.Dispose()
            End If
        End If

    End Sub
    Private Sub txtScan_baseroll_part_no_value_TextChanged(sender As Object, e As EventArgs) Handles txtScan_baseroll_part_no_value.TextChanged

    End Sub

    Private Sub txtScan_baseroll_part_no_value_Click(sender As Object, e As EventArgs) Handles txtScan_baseroll_part_no_value.Click

    End Sub

    Private Sub txtScan_baseroll_from_machine_TextChanged(sender As Object, e As EventArgs) Handles txtScan_baseroll_from_machine.TextChanged

    End Sub

    ''' <summary>
    ''' Manual override of the from-machine text; a blank keyboard result keeps the current text.
    ''' </summary>
    Private Sub txtScan_baseroll_from_machine_MouseUp(sender As Object, e As MouseEventArgs) Handles txtScan_baseroll_from_machine.MouseUp
        Dim frmKb As New frmKeyboard
        Dim strSF329_insert As String

        Try
            frmKb.show_input_form(strSF329_insert, "tabpInput_long_text", tlFensavo,,, 200, "Fensavo - eTouch", tlFensavo.Tl(6447))
            txtScan_baseroll_from_machine.Text = IIf(Trim(strSF329_insert) <> "", strSF329_insert, txtScan_baseroll_from_machine.Text)
        Catch ex As Exception
            logg("Exception occurred in txtScan_baseroll_from_machine_MouseUp, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtScan_baseroll_ID_value_TextChanged(sender As Object, e As EventArgs) Handles txtScan_baseroll_ID_value.TextChanged

    End Sub

    Private Sub txtScan_baseroll_ID_value_Click(sender As Object, e As EventArgs) Handles txtScan_baseroll_ID_value.Click


    End Sub

    ''' <summary>
    ''' Clears both flags and advances; from the quality page with neither flag set, Next goes
    ''' straight to signing and the grid is skipped.
    ''' </summary>
    Private Sub btnSF338_gold_roll_Click(sender As Object, e As EventArgs) Handles btnSF338_gold_roll.Click
        bolRegister_scrap = False
        bolRegister_deviation = False
        btnSF132_next.Enabled = True
        btnSF132_next.PerformClick()
    End Sub

    ''' <summary>
    ''' Switches the grid to scrap-specific settings files and function name, reloads reasons from
    ''' the SF338 scrap group, restores the settings and then advances to the grid through Next.
    ''' </summary>
    Private Sub btnSF338_scrap_Click(sender As Object, e As EventArgs) Handles btnSF338_scrap.Click
        bolRegister_scrap = True
        ' No separator follows the fixed part of the name, so company "C1" gives SF132_SCRAPC1.xml
        ' and, with machine "M7", SF132_SCRAPC1_M7.xml.
        ucSF132_stop_reason_grid.functionspecific_settings_file = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "SF132_SCRAP" & StrCompany_id & ".xml"
        ucSF132_stop_reason_grid.alternative_standard_settings_file = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "SF132_SCRAP" & StrCompany_id & "_" & strMachine_id & ".xml"
        ucSF132_stop_reason_grid.function_name = "SF132_SCRAP"

        load_SF132_scrap_reasons(True)
        ucSF132_stop_reason_grid.restore_xml_settings(True)
        bolRegister_deviation = False
        btnSF132_next.Enabled = True
        btnSF132_next.PerformClick()
    End Sub

    ''' <summary>
    ''' Does the same for deviations: both flags are set first, then the grid gets deviation
    ''' settings files, reasons from the deviation group, and Next is clicked to show the grid.
    ''' </summary>
    Private Sub btnSF338_deviation_Click(sender As Object, e As EventArgs) Handles btnSF338_deviation.Click
        bolRegister_deviation = True
        bolRegister_scrap = False
        ucSF132_stop_reason_grid.functionspecific_settings_file = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "SF132_DEVIATION" & StrCompany_id & ".xml"
        ucSF132_stop_reason_grid.alternative_standard_settings_file = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "SF132_DEVIATION" & StrCompany_id & "_" & strMachine_id & ".xml"
        ucSF132_stop_reason_grid.function_name = "SF132_DEVIATION"
        load_SF132_scrap_reasons(False, True)
        ucSF132_stop_reason_grid.restore_xml_settings(True)
        btnSF132_next.Enabled = True
        btnSF132_next.PerformClick()
    End Sub

End Class
