' Loads the touch screen's startup settings for frmetouch from text files in the working directory
' and shows its parameter table in a grid. read_ini reads company id, company key and machine id
' from a per-user or shared credentials file. When all three are present it calls
' read_parameters_from_db and then read_ini_from_machine_file; otherwise it opens the login tab.
' The machine file, named after strMachine_id, holds green card number, red card number, prepare
' status and pallet flag on four lines, in the order save_ini_to_machine_file writes them. The
' card numbers, pallet flag and printer choices are form fields shared by these methods, and
' load_parameter_dgv gives each grid column a translated header.
Imports dratenex.modShared
Imports System.IO

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Print buttons whose captions read_ini sets to a translated label, a dash and the current
    ''' default green or red printer name.
    ''' </summary>
    Friend WithEvents btnRed_card_print As Button
    Friend WithEvents btnGreen_card_print As Button

    ''' <summary>
    ''' Card numbers kept as text, taken from the first two lines of the machine file; an empty or
    ''' missing line becomes "1" through implicit conversion.
    ''' </summary>
    Private strGreen_card_no As String
    Private strRed_card_no As String
    ''' <summary>
    ''' Taken from the fourth line of the machine file; falls back to 1 when that line is empty or
    ''' not numeric.
    ''' </summary>
    Private intPallet_flag As Integer
    ''' <summary>
    ''' bolIni becomes True once a credentials file has been read and is forced back to False when
    ''' any of the three values is empty; bolTranslate is True only when all three are present.
    ''' </summary>
    Private bolTranslate, bolIni As Boolean
    ''' <summary>
    ''' Printer choices, reset to the default green and red printers at the end of every read_ini
    ''' call.
    ''' </summary>
    Private strNew_green_printer, strNew_red_printer As String
    ''' <summary>
    ''' Clears the three credential values first, so a missing or unreadable file ends in the login
    ''' path instead of keeping earlier values. Each credentials file is read line by line: company
    ''' id, company key, a third line that is ignored, then machine id.
    ''' </summary>
    Private Sub read_ini()
        Dim dsMain As New DataSet
        StrCompany_id = ""
        StrCompany_key = ""
        strMachine_id = ""
        Dim strPath As String
        Dim strFile_name, strUser_file_name As String
        strPath = Directory.GetCurrentDirectory()
        strFile_name = strPath & "\fensavo_touch_ini.txt"
        Dim bolFile_exists As Boolean = File.Exists(strFile_name)
        strUser_file_name = strPath & "\" & StrWindows_user & "_fensavo_touch_ini.txt"
        Dim bolUser_file_exists As Boolean = File.Exists(strUser_file_name)

        Dim objfile As FileStream
        Dim objReader As StreamReader
        Dim bolLogin_Found, bolFound_company, bolFound_language, bolFound_printer, bolFound_hide_red_btn, bolFound_main_window_width As Boolean
        Try
            ' A per-user file, named with the Windows user name as prefix, takes precedence over
            ' the shared fensavo_touch_ini.txt; both are looked up in the working directory, not
            ' the executable folder.
            If bolUser_file_exists = True Then
                objfile = New FileStream(strUser_file_name, FileMode.Open, FileAccess.Read)
                objReader = New StreamReader(objfile)
                StrCompany_id = objReader.ReadLine
                StrCompany_key = objReader.ReadLine
                ' Third line is read only to move past it; only lines one, two and four of the
                ' file are used.
                objReader.ReadLine()
                strMachine_id = objReader.ReadLine
                objReader.Close()
                objReader = Nothing
                objfile = Nothing
                bolIni = True
            ElseIf bolFile_exists = True Then
                objfile = New FileStream(strFile_name, FileMode.Open, FileAccess.Read)
                objReader = New StreamReader(objfile)
                StrCompany_id = objReader.ReadLine
                StrCompany_key = objReader.ReadLine
                objReader.ReadLine()
                strMachine_id = objReader.ReadLine
                objReader.Close()
                objReader = Nothing
                objfile = Nothing
                bolIni = True
            End If
            ' VB compares a Nothing string as equal to "", so values missing because the file has
            ' fewer than four lines also fail this test. strMachine_id is set before
            ' read_ini_from_machine_file runs, since that method builds its file name from it.
            If StrCompany_id <> "" And StrCompany_key <> "" And strMachine_id <> "" Then  ' we have a company or user company
                lblMachineTopLeft.Refresh()
                Dim bolSuccess As Boolean = read_parameters_from_db()
                read_ini_from_machine_file()
                If bolLog_enable = True Then
                    logg(" ini from database reading completed", Nothing, "yyyy-MM-dd HH:mm:ss", "") ''log all touch ini parameters from both db and ini file
                End If
            End If
            ' Login is shown when the id, key or machine id is empty; bolIni is reset here even if a
            ' file was read.
            If StrCompany_id = "" Or StrCompany_key = "" Or strMachine_id = "" Then
                '' we MUST have company id and company key
                bolIni = False
                addLoginUC()
                tabeTouch.SelectTab(tabpLogin)
                bolTranslate = False
            Else
                bolTranslate = True
            End If
        Catch ex As Exception
            ' Any exception while opening or reading is logged and the reader closed. Because the
            ' login check sits inside the Try, an exception before it skips the login tab and
            ' leaves bolIni and bolTranslate unchanged.
            Dim strSub_name As String = "Error read_ini(), " & ex.Message
            logg(strSub_name, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If IsNothing(objReader) = False Then
                objReader.Close()
            End If
            objReader = Nothing
            objfile = Nothing
        End Try
        ' Runs after the Try, so it happens on success, on the login path and after a caught error
        ' alike; for example, a default green printer named P1 gives the caption Tl(629) + " -
        ' P1".
        strNew_green_printer = strDefault_green_printer
        btnGreen_card_print.Text = tlFensavo.Tl(629) + " - " + strDefault_green_printer
        strNew_red_printer = strDefault_red_printer
        btnRed_card_print.Text = tlFensavo.Tl(630) + " - " + strDefault_red_printer
    End Sub
    ''' <summary>
    ''' Binds the first table of dsParameter to the grid; a Nothing DataSet leaves the grid as it
    ''' was. Every column below is looked up by name and used directly, so the bound table must
    ''' contain all of them.
    ''' </summary>
    Private Sub load_parameter_dgv(ByVal dsParameter As DataSet)
        If dsParameter Is Nothing = False Then
            dgveTouch_parameters.DataSource = dsParameter.Tables(0)
            ' Record number, company id and company key stay in the bound table but are not
            ' displayed.
            dgveTouch_parameters.Columns("record_no").Visible = False
            dgveTouch_parameters.Columns("company_id").Visible = False
            dgveTouch_parameters.Columns("company_key").Visible = False
            dgveTouch_parameters.Columns("auto_start").HeaderText = tlFensavo.Tl(339) ' "auto start screen"
            dgveTouch_parameters.Columns("first_piece_code").HeaderText = tlFensavo.Tl(352) ' "Use first piece code"
            dgveTouch_parameters.Columns("first_piece_control").HeaderText = tlFensavo.Tl(351) ' "first_piece_control"
            dgveTouch_parameters.Columns("green_card_no").HeaderText = tlFensavo.Tl(347) 'green_card_no
            dgveTouch_parameters.Columns("green_card_printer").HeaderText = tlFensavo.Tl(348) 'green_card_printer
            dgveTouch_parameters.Columns("IP_fensavo_collector").HeaderText = tlFensavo.Tl(340) ' "fensavo collector Ip"
            dgveTouch_parameters.Columns("log_enable").HeaderText = tlFensavo.Tl(338) 'fensavo_log
            dgveTouch_parameters.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
            dgveTouch_parameters.Columns("multi_orders").HeaderText = tlFensavo.Tl(341) ' "Multiple orders?"
            dgveTouch_parameters.Columns("ort_code").HeaderText = tlFensavo.Tl(343) ' "Stop reason code"
            dgveTouch_parameters.Columns("prepare_code").HeaderText = tlFensavo.Tl(345) ''"operator prepare code"
            dgveTouch_parameters.Columns("prepare_status").HeaderText = tlFensavo.Tl(342) ''"opearator prepare code status")
            dgveTouch_parameters.Columns("prepare_text").HeaderText = tlFensavo.Tl(346) ''"opearator prepare code text"
            dgveTouch_parameters.Columns("red_card_no").HeaderText = tlFensavo.Tl(349) 'red_card_no
            dgveTouch_parameters.Columns("red_card_printer").HeaderText = tlFensavo.Tl(350) ''"red_card_printer"
            dgveTouch_parameters.Columns("scarp_code_setup").HeaderText = tlFensavo.Tl(353) ''"scrap code at setup"
            dgveTouch_parameters.Columns("unique_stop_reasons").HeaderText = tlFensavo.Tl(344) ''Unique stopreasons

            ' Numbered columns share one translated word plus their index, e.g. special_function3
            ' gets Tl(225) + " 3".
            dgveTouch_parameters.Columns("special_function1").HeaderText = tlFensavo.Tl(225) + " 1"
            dgveTouch_parameters.Columns("special_function2").HeaderText = tlFensavo.Tl(225) + " 2"
            dgveTouch_parameters.Columns("special_function3").HeaderText = tlFensavo.Tl(225) + " 3"
            dgveTouch_parameters.Columns("special_function4").HeaderText = tlFensavo.Tl(225) + " 4"
            dgveTouch_parameters.Columns("special_function5").HeaderText = tlFensavo.Tl(225) + " 5"
            dgveTouch_parameters.Columns("max_startup_scrap").HeaderText = tlFensavo.Tl(1289)
            dgveTouch_parameters.Columns("stopreason_by_group").HeaderText = tlFensavo.Tl(556)
            dgveTouch_parameters.Columns("status_method").HeaderText = tlFensavo.Tl(557)
            dgveTouch_parameters.Columns("status_intervall").HeaderText = tlFensavo.Tl(558)
            dgveTouch_parameters.Columns("order_qty_calc").HeaderText = tlFensavo.Tl(560) ''this setting is used to choose the way of calculating the complete qty. default es op ok qty.
            ' multiply by cavities - "before ok qty" multiply by cavities (default), "after ok qty" Order_qty = (ok qty + scrap qty / cavities) x cavities.
            dgveTouch_parameters.Columns("int_code_on_op_end").HeaderText = tlFensavo.Tl(562)
            dgveTouch_parameters.Columns("materiel_control").HeaderText = tlFensavo.Tl(563)
            dgveTouch_parameters.Columns("ask_for_cavities").HeaderText = tlFensavo.Tl(571)
            dgveTouch_parameters.Columns("enter_good").HeaderText = tlFensavo.Tl(582) + " " + tlFensavo.Tl(581) ''enter no of good pcs at start
            dgveTouch_parameters.Columns("enter_scrap").HeaderText = tlFensavo.Tl(582) + " " + tlFensavo.Tl(554) ''enter no of scrap pcs at start
            dgveTouch_parameters.Columns("printer_option").HeaderText = tlFensavo.Tl(583) ''switch printer on screen
            dgveTouch_parameters.Columns("lang_code").HeaderText = tlFensavo.Tl(265) ' "language code"
            dgveTouch_parameters.Columns("machine_eff_calendar").HeaderText = tlFensavo.Tl(221) + " " + tlFensavo.Tl(18) ' "Machine efficiency from calendar?" WHEN True or 1 then the machine efficiency will be calculated from the calendar table and thus takes into consideration the free days in the calculation of the efficiency
            dgveTouch_parameters.Columns("start_order_stop_reason").HeaderText = tlFensavo.Tl(663) '' this setting controls which stop reason that will be selectable during order start., 0 = No selection, 1 = only last selected stop reason, 2= all stoped reasons
            dgveTouch_parameters.Columns("locations").HeaderText = tlFensavo.Tl(681) 'activate start location , 1 location choice
            dgveTouch_parameters.Columns("stop_reason_category").HeaderText = tlFensavo.Tl(654) ''the stop reason category is enabled( 1) or not ( 0)
            dgveTouch_parameters.Columns("bar_green_limit").HeaderText = tlFensavo.Tl(221) + " " + tlFensavo.Tl(679) ''green limit of the efficiency bar
            dgveTouch_parameters.Columns("bar_yellow_limit").HeaderText = tlFensavo.Tl(221) + " " + tlFensavo.Tl(680) ''yellow limit of the efficiency bar
            dgveTouch_parameters.Columns("max_cavities").HeaderText = tlFensavo.Tl(740)
            ' Optional features: when bolConsumption_tool, bolDocument or bolManual_machine is
            ' False, the matching columns are hidden instead of labelled.
            If bolConsumption_tool = True Then
                dgveTouch_parameters.Columns("tool_consumption").HeaderText = tlFensavo.Tl(841)
            Else
                dgveTouch_parameters.Columns("tool_consumption").Visible = False
            End If
            If bolDocument Then
                dgveTouch_parameters.Columns("document_viewer").HeaderText = tlFensavo.Tl(873)
                dgveTouch_parameters.Columns("document_base_folder").HeaderText = tlFensavo.Tl(991)
                dgveTouch_parameters.Columns("document_type").HeaderText = tlFensavo.Tl(992)
            Else
                dgveTouch_parameters.Columns("document_viewer").Visible = False
                dgveTouch_parameters.Columns("document_base_folder").Visible = False
                dgveTouch_parameters.Columns("document_type").Visible = False
            End If
            If bolManual_machine = True Then
                dgveTouch_parameters.Columns("manual_machine").HeaderText = tlFensavo.Tl(841)
            Else
                dgveTouch_parameters.Columns("manual_machine").Visible = False

            End If

            ' Process value headings join the translated word and the index with & and no space,
            ' e.g. process_value12_heading gets Tl(1659) & "12".
            dgveTouch_parameters.Columns("process_logging").HeaderText = tlFensavo.Tl(1658)
            dgveTouch_parameters.Columns("process_value1_heading").HeaderText = tlFensavo.Tl(1659) & "1"
            dgveTouch_parameters.Columns("process_value2_heading").HeaderText = tlFensavo.Tl(1659) & "2"
            dgveTouch_parameters.Columns("process_value3_heading").HeaderText = tlFensavo.Tl(1659) & "3"
            dgveTouch_parameters.Columns("process_value4_heading").HeaderText = tlFensavo.Tl(1659) & "4"
            dgveTouch_parameters.Columns("process_value5_heading").HeaderText = tlFensavo.Tl(1659) & "5"
            dgveTouch_parameters.Columns("process_value6_heading").HeaderText = tlFensavo.Tl(1659) & "6"
            dgveTouch_parameters.Columns("process_value7_heading").HeaderText = tlFensavo.Tl(1659) & "7"
            dgveTouch_parameters.Columns("process_value8_heading").HeaderText = tlFensavo.Tl(1659) & "8"
            dgveTouch_parameters.Columns("process_value9_heading").HeaderText = tlFensavo.Tl(1659) & "9"
            dgveTouch_parameters.Columns("process_value10_heading").HeaderText = tlFensavo.Tl(1659) & "10"
            dgveTouch_parameters.Columns("process_value11_heading").HeaderText = tlFensavo.Tl(1659) & "11"
            dgveTouch_parameters.Columns("process_value12_heading").HeaderText = tlFensavo.Tl(1659) & "12"
            dgveTouch_parameters.Columns("process_value13_heading").HeaderText = tlFensavo.Tl(1659) & "13"
            dgveTouch_parameters.Columns("process_value14_heading").HeaderText = tlFensavo.Tl(1659) & "14"
            dgveTouch_parameters.Columns("process_value15_heading").HeaderText = tlFensavo.Tl(1659) & "15"
            ' The process logging setting shows or hides the fifteen heading columns and the two
            ' analysis buttons together, so they never disagree.
            If objProc_value.Process_logging_enabled = False Then
                btn100_analysis_from_grid.Visible = False
                btnStat_process_logg_from_grid.Visible = False
                dgveTouch_parameters.Columns("process_value1_heading").Visible = False
                dgveTouch_parameters.Columns("process_value2_heading").Visible = False
                dgveTouch_parameters.Columns("process_value3_heading").Visible = False
                dgveTouch_parameters.Columns("process_value4_heading").Visible = False
                dgveTouch_parameters.Columns("process_value5_heading").Visible = False
                dgveTouch_parameters.Columns("process_value6_heading").Visible = False
                dgveTouch_parameters.Columns("process_value7_heading").Visible = False
                dgveTouch_parameters.Columns("process_value8_heading").Visible = False
                dgveTouch_parameters.Columns("process_value9_heading").Visible = False
                dgveTouch_parameters.Columns("process_value10_heading").Visible = False
                dgveTouch_parameters.Columns("process_value11_heading").Visible = False
                dgveTouch_parameters.Columns("process_value12_heading").Visible = False
                dgveTouch_parameters.Columns("process_value13_heading").Visible = False
                dgveTouch_parameters.Columns("process_value14_heading").Visible = False
                dgveTouch_parameters.Columns("process_value15_heading").Visible = False
            Else
                btn100_analysis_from_grid.Visible = True
                btnStat_process_logg_from_grid.Visible = True
                dgveTouch_parameters.Columns("process_value1_heading").Visible = True
                dgveTouch_parameters.Columns("process_value2_heading").Visible = True
                dgveTouch_parameters.Columns("process_value3_heading").Visible = True
                dgveTouch_parameters.Columns("process_value4_heading").Visible = True
                dgveTouch_parameters.Columns("process_value5_heading").Visible = True
                dgveTouch_parameters.Columns("process_value6_heading").Visible = True
                dgveTouch_parameters.Columns("process_value7_heading").Visible = True
                dgveTouch_parameters.Columns("process_value8_heading").Visible = True
                dgveTouch_parameters.Columns("process_value9_heading").Visible = True
                dgveTouch_parameters.Columns("process_value10_heading").Visible = True
                dgveTouch_parameters.Columns("process_value11_heading").Visible = True
                dgveTouch_parameters.Columns("process_value12_heading").Visible = True
                dgveTouch_parameters.Columns("process_value13_heading").Visible = True
                dgveTouch_parameters.Columns("process_value14_heading").Visible = True
                dgveTouch_parameters.Columns("process_value15_heading").Visible = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reads the per-machine counters. FileMode.OpenOrCreate creates a missing file empty, so on
    ''' first run every ReadLine returns Nothing and each value takes its default.
    ''' </summary>
    Public Sub read_ini_from_machine_file()
        Dim strPath, strFile_name As String
        Dim objfile As FileStream
        Dim objReader As StreamReader
        strPath = Directory.GetCurrentDirectory()
        ' One file per machine in the working directory, e.g. machine id 7 gives
        ' fensavo_touch_machine7_ini.txt, so strMachine_id must be set before this runs.
        strFile_name = strPath & "\fensavo_touch_machine" & strMachine_id & "_ini.txt"
        Try

            objfile = New FileStream(strFile_name, FileMode.OpenOrCreate, FileAccess.Read)
            objReader = New StreamReader(objfile)
            strGreen_card_no = objReader.ReadLine
            ' Nothing compares equal to "" in VB, so a missing line also lands here; assigning 1
            ' to the String field stores "1".
            If strGreen_card_no = "" Then
                strGreen_card_no = 1

            End If
            strRed_card_no = objReader.ReadLine
            If strRed_card_no = "" Then
                strRed_card_no = 1

            End If
            ' The third line holds the prepare status written by save_ini_to_machine_file and is
            ' discarded; the pallet flag is on the fourth line.
            Dim strPallet_flag As String = objReader.ReadLine
            strPallet_flag = objReader.ReadLine

            If strPallet_flag = "" Then
                intPallet_flag = 1
            ElseIf IsNumeric(strPallet_flag) Then
                intPallet_flag = strPallet_flag
            Else
                intPallet_flag = 1
            End If
            objReader.Close()
            objReader = Nothing
            objfile = Nothing
        Catch ex As Exception
            ' On error, fields not yet read keep their earlier values; the completion log line
            ' below is written either way when logging is enabled.
            Dim strSub_name As String = "Error read_ini_from_machine_file(), " & ex.Message
            logg(strSub_name, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If IsNothing(objReader) = False Then
                objReader.Close()
            End If
            objReader = Nothing
            objfile = Nothing
        End Try
        If bolLog_enable = True Then
            logg(" ini from machine_file reading completed", Nothing, "yyyy-MM-dd HH:mm:ss", "") ''log all touch ini parameters from both db and ini file
        End If
    End Sub
    ''' <summary>
    ''' Writes the four-line layout read_ini_from_machine_file expects: green card number, red card
    ''' number, prepare status, pallet flag. The name uses the current strMachine_id, which must be
    ''' the same id used when reading.
    ''' </summary>
    Public Sub save_ini_to_machine_file()
        Dim strPath, strFile_name As String
        Dim objfile As FileStream
        Dim objWriter As StreamWriter
        strPath = Directory.GetCurrentDirectory()
        strFile_name = strPath & "\fensavo_touch_machine" & strMachine_id & "_ini.txt"
        Try
            ' OpenOrCreate creates the file on first save; an existing file is opened and written
            ' from its start.
            objfile = New FileStream(strFile_name, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            objWriter = New StreamWriter(objfile)
            objWriter.WriteLine(strGreen_card_no)
            objWriter.WriteLine(strRed_card_no)
            ' strPrepare_status is stored as the third line, which read_ini_from_machine_file
            ' reads past without using.
            objWriter.WriteLine(strPrepare_status)
            objWriter.WriteLine(intPallet_flag.ToString)
            objWriter.Close()
            objWriter = Nothing
            objfile = Nothing

        Catch ex As Exception
            ' A failed open or write is logged, and the writer is closed if it was created.
            Dim strSub_name As String = "Error save_ini_to_machine_file(), " & ex.Message
            logg(strSub_name, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If IsNothing(objWriter) = False Then
                objWriter.Close()
            End If
            objWriter = Nothing
            objfile = Nothing
        End Try
        If bolLog_enable = True Then
            logg("Settings saved in " & strFile_name, Nothing, "yyyy-MM-dd HH:mm:ss", "")   ''log all touch parameters
        End If
    End Sub
End Class
