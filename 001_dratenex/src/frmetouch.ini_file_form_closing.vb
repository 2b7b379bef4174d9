' Loads the form's settings from a plain text ini file in which each setting is identified only by
' its line position, and handles shutdown. read_ini_from_file reads the lines in a fixed order
' into the form's fields, substituting defaults for empty or missing lines.
' save_full_D0_count_to_db sends the dblFull_D0_count_prev_temp field to the web service object
' objws, optionally replacing objws with a proxy first. Closing the form disposes objSF197, and
' disposing the form exits the application.
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports OpcLabs.EasyOpc.DataAccess
Imports DevExpress.XtraCharts
Imports OpcLabs.EasyOpc
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization


Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Count passed by save_full_D0_count_to_db to the web service; it is 0 until something assigns
    ''' it.
    ''' </summary>
    Dim dblFull_D0_count_prev_temp As Double
    ''' <summary>
    ''' The order of ReadLine calls is the file format: every line, including skipped ones, occupies
    ''' a slot, so inserting or removing a read shifts every later setting by one. If the file does
    ''' not exist, no field is assigned and all keep their previous values.
    ''' </summary>
    Private Sub read_ini_from_file(ByVal ini_file As String)
        Dim currentDir = System.IO.Directory.GetCurrentDirectory
        Dim objReader As StreamReader = Nothing
        Dim fs As FileStream
        Dim ini_fil As String
        Dim row As String
        ini_fil = ini_file
        Try
            ' A missing file is not logged; only the completion message at the end can still
            ' appear.
            If IO.File.Exists(ini_fil) Then
                fs = New FileStream(ini_fil, FileMode.Open, FileAccess.Read)
                objReader = New StreamReader(fs)

                ' ReadLine returns Nothing once the file is exhausted, so a short file leaves the
                ' string settings read after its end as Nothing unless they have a default below.
                StrCompany_id = objReader.ReadLine
                StrCompany_key = objReader.ReadLine
                row = objReader.ReadLine
                ' Yes/no convention: the text "no", an empty line or end of file gives False, and
                ' any other text, including "false", gives True.
                If row = "no" Or row = "" Or IsNothing(row) = True Then
                    bolLog_enable = False
                Else
                    bolLog_enable = True
                End If
                strMachine_id = objReader.ReadLine
                ' Line read and discarded; it still counts as a position in the file.
                objReader.ReadLine()
                row = objReader.ReadLine
                If row = "no" Or row = "" Or IsNothing(row) = True Then
                    bolAuto_start = False
                Else
                    bolAuto_start = True
                End If
                strIP_fensavo_collector = objReader.ReadLine()
                row = objReader.ReadLine

                If row = "no" Or row = "" Or IsNothing(row) = True Then
                    bolMulti_orders = False
                Else
                    bolMulti_orders = True
                End If
                strOrt_code = objReader.ReadLine()
                row = objReader.ReadLine
                If row = "no" Or row = "" Or IsNothing(row) = True Then
                    bolUnique_stop_reasons = False
                Else
                    bolUnique_stop_reasons = True
                End If
                ' Two consecutive lines are read into the same field, so the second line's value
                ' is the one kept and the first only advances the reader.
                strDefault_red_printer = objReader.ReadLine()
                strDefault_red_printer = objReader.ReadLine()
                ' Two positions skipped; their contents are not used.
                objReader.ReadLine()
                objReader.ReadLine()
                strPrepare_code = objReader.ReadLine()
                strPrepare_text = objReader.ReadLine()
                ' Position skipped.
                objReader.ReadLine()
                row = objReader.ReadLine
                If row = "no" Or row = "" Or IsNothing(row) = True Then
                    bolFirst_piece_control = False
                Else
                    bolFirst_piece_control = True
                End If
                strFirst_piece_code = objReader.ReadLine()
                strScrap_code_setup = objReader.ReadLine()
                row = objReader.ReadLine()
                ' IsNumeric accepts decimals and CInt rounds them to even, so "12.7" gives 13 and
                ' "12.5" gives 12. A number outside the Integer range makes CInt throw, which ends
                ' reading through the general Catch.
                If IsNumeric(row) Then
                    intMax_startup_scrap = CInt(row)
                Else
                    intMax_startup_scrap = 50
                End If
                row = objReader.ReadLine()
                If IsNumeric(row) Then
                    intOrder_qty_calc = CInt(row)
                Else
                    intOrder_qty_calc = 2
                End If
                row = objReader.ReadLine
                If row = "no" Or row = "" Or IsNothing(row) = True Then
                    bolStopreason_by_group = False
                Else
                    bolStopreason_by_group = True
                End If
                row = objReader.ReadLine()
                ' Empty or missing line selects "WS"; any other text is stored as is.
                If row = "" Or IsNothing(row) = True Then
                    strStatus_method = "WS"
                Else
                    strStatus_method = row
                End If
                row = objReader.ReadLine()
                ' Non-numeric or missing text falls back to 60, so "abc" gives 60 rather than an
                ' error.
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    intStatus_intervall = 60
                Else
                    intStatus_intervall = CInt(row)
                End If
                ' Unlike the settings above, these five slots have no IsNumeric check: empty or
                ' missing gives 0, but non-numeric text makes CInt throw and stops reading of all
                ' remaining settings.
                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Then
                    special_function(1) = 0
                Else
                    special_function(1) = CInt(row)
                End If
                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Then
                    special_function(2) = 0
                Else
                    special_function(2) = CInt(row)
                End If
                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Then
                    special_function(3) = 0
                Else
                    special_function(3) = CInt(row)
                End If
                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Then
                    special_function(4) = 0
                Else
                    special_function(4) = CInt(row)
                End If
                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Then
                    special_function(5) = 0
                Else
                    special_function(5) = CInt(row)
                End If
                ' From here most flags use CBool instead of the "no" convention. "True"/"False" in
                ' any case and numeric text ("0" is False, other numbers True) are accepted, while
                ' text such as "yes" or "no" throws and aborts the rest of the read.
                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Then
                    bolCavity_control = False
                Else
                    bolCavity_control = CBool(row)
                End If

                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    intEnter_scrap = 1
                Else
                    intEnter_scrap = CInt(row)
                End If

                row = objReader.ReadLine()
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    intEnter_good = 1
                Else
                    intEnter_good = CInt(row)
                End If
                ' Missing language line defaults to "SWE".
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    strLanguage = "SWE"
                Else
                    strLanguage = row
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    bolMaterial_control = False
                Else
                    bolMaterial_control = CBool(row)
                End If

                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    bolMachine_eff_calendar = False
                Else
                    bolMachine_eff_calendar = CBool(row)
                End If
                ' strMachine_stop_category is assigned again at a later position, so this value
                ' ("All" when the line is empty) only remains if reading stops before that later
                ' position.
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    strMachine_stop_category = "All"
                Else
                    strMachine_stop_category = row
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    bolStart_order_stop_reason = False
                Else
                    bolStart_order_stop_reason = CBool(row)
                End If
                row = objReader.ReadLine
                ' The location arrays are sized to exactly intLocations entries, e.g. "4" gives
                ' indices 0 to 3. When the line is empty or non-numeric, the count becomes 0 but
                ' the arrays are not resized and keep their previous bounds.
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    intLocations = 0
                Else
                    intLocations = CInt(row)
                    ' ReDim without Preserve clears any existing entries.
                    ReDim free_locations(0 To intLocations - 1)
                    ReDim taken_locations(0 To intLocations - 1)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    intMax_cavities = 99
                Else
                    intMax_cavities = CInt(row)
                End If

                row = objReader.ReadLine
                ' Default thresholds are 90 for green and 50 for yellow.
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    intGreen_limit = 90
                Else
                    intGreen_limit = CInt(row)
                End If

                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    intYellow_limit = 50
                Else
                    intYellow_limit = CInt(row)
                End If
                ' This later slot overwrites the stop category read earlier; here an empty or
                ' missing line gives "" rather than "All".
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    strMachine_stop_category = ""
                Else
                    strMachine_stop_category = row
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Or Not IsNumeric(row) Then
                    ' CDbl and IsNumeric follow the current culture, so whether "0.5" or "0,5" is
                    ' accepted depends on the machine's regional settings; the fallback factor is
                    ' 1.
                    dblDivide_cycle_factor = 1
                Else
                    dblDivide_cycle_factor = CDbl(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    bolConsumption_tool = False
                Else
                    bolConsumption_tool = CBool(row)
                End If
                ' The menu flags default to True when the line is empty or missing, whereas the
                ' other flags in this method default to False.
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Activities_menu = True
                Else
                    eTm_menu.Activities_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Batch_menu = True
                Else
                    eTm_menu.Batch_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Consumption_tool_menu = True
                Else
                    eTm_menu.Consumption_tool_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Document_menu = True
                Else
                    eTm_menu.Document_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Good_qty_menu = True
                Else
                    eTm_menu.Good_qty_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Machine_list_menu = True
                Else
                    eTm_menu.Machine_list_menu = CBool(row)
                End If

                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Material_menu = True
                Else
                    eTm_menu.Material_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Notes_menu = True
                Else
                    eTm_menu.Notes_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Other_menu = True
                Else
                    eTm_menu.Other_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Overview_menu = True
                Else
                    eTm_menu.Overview_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Print_menu = True
                Else
                    eTm_menu.Print_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Scrap_menu = True
                Else
                    eTm_menu.Scrap_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Statistics_menu = True
                Else
                    eTm_menu.Statistics_menu = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    eTm_menu.Stop_reason_menu = True
                Else
                    eTm_menu.Stop_reason_menu = CBool(row)
                End If
                ' From here on, empty or missing lines fall back to False, "" or "99" as shown.
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    bolBatch = False
                Else
                    bolBatch = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    bolNo_order_calendar_time = False
                Else
                    bolNo_order_calendar_time = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    bolDocument = False
                Else
                    bolDocument = CBool(row)
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    strDocument_base_folder = ""
                Else
                    strDocument_base_folder = row
                End If
                row = objReader.ReadLine
                If row = "" Or IsNothing(row) = True Then
                    ' Empty or missing line gives "99".
                    strDocument_type = "99"
                Else
                    strDocument_type = row
                End If
                ' Closing the StreamReader also closes the underlying FileStream.
                objReader.Close()
                objReader = Nothing
                fs = Nothing
            End If

        Catch ex1 As FileNotFoundException
            ' Reached if the file disappears between the Exists check and opening it; the reader
            ' is closed when it was opened and nothing is logged.
            If Not IsNothing(objReader) Then
                objReader.Close()
            End If
            objReader = Nothing
            fs = Nothing

        Catch e2 As Exception
            ' Any other failure, such as a CInt or CBool conversion error, is logged with its
            ' message. Fields assigned before the failing line keep their new values, and later
            ' fields keep their old ones.
            logg("Error read_ini_from_file(), " + e2.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The reader is closed only when it was opened; if opening the FileStream itself
            ' failed, objReader is still Nothing.
            If Not IsNothing(objReader) Then
                objReader.Close()
            End If
            objReader = Nothing
            fs = Nothing
        End Try
        ' Runs after success, failure or a missing file. It uses whatever bolLog_enable holds at
        ' that point, which is the file's value only if reading got past that line.
        If bolLog_enable = True Then
            logg(" ini from file reading completed", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

    End Sub

    ''' <summary>
    ''' Disposing this form ends the whole application, not just this window.
    ''' </summary>
    Private Sub Form1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        System.Windows.Forms.Application.Exit()
    End Sub
    Private Sub save_full_D0_count_to_db()
        Try
            ' When BolProxy is set, objws is replaced with the result of webservicelocal_proxy()
            ' before each save; otherwise the existing objws is used.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' Identifies the machine with the company id, company key and machine id read by
            ' read_ini_from_file.
            objws.fensavo_save_full_D0_count(StrCompany_id, StrCompany_key, strMachine_id, dblFull_D0_count_prev_temp)
        Catch ex As Exception
            ' Errors are logged and swallowed, so callers are not told that the save failed.
            logg("error , save_full_D0_count" + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' FormClosing runs before the form is disposed, so objSF197 is released before the Disposed
    ''' handler exits the application.
    ''' </summary>
    Private Sub frmetouch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        objSF197.Dispose()
    End Sub
End Class
