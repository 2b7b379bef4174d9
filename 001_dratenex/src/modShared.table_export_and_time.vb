' Shared helpers cover several jobs: building fonts, dumping DataSet or DataTable contents as text
' to the log, letting the user fill tags in a query, shifting DateTime values from the local zone
' to W. Europe Standard Time, finding the start of the current day relative to a break time,
' printing a PDF through a DevExpress viewer, switching thread culture, spotting a few named dark
' colors, and writing settings to two text files. The methods do not call each other, except that
' the DataSet time overload hands each table to the DataTable overload. Most catch their own
' exceptions, report them through logg with SWEDISH_DATEFORMAT_STRING, and then return Nothing,
' their input unchanged, or a status string. save_ini reads module-level settings values that the
' rest of modShared shares.
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports dorvario.fensavo_services
Imports dratenex.dratenex_db

Imports eltevik.cls_sql

Partial Module modShared

    ''' <summary>
    ''' Bold replaces the default Regular style and Italic is ORed onto it, so both flags give
    ''' Bold|Italic. Any exception from the Font constructor, such as a size of zero or less, makes
    ''' this return Nothing, so callers must check for it.
    ''' </summary>
    Public Function get_font(ByVal bolBold As Boolean, ByVal bolItalics As Boolean, ByVal strFontname As String, ByVal intFont_size As Integer) As Font
        ' A new FontStyle is zero, which is FontStyle.Regular.
        Dim fStyle As New FontStyle
        Dim ft As Font
        Try
            If bolBold Then
                fStyle = FontStyle.Bold
            End If
            If bolItalics Then
                fStyle = fStyle Or FontStyle.Italic
            End If
            ft = New Font(strFontname, intFont_size, fStyle)
            Return ft
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Builds a plain text grid from the first table: a header line of column names, each followed
    ''' by five spaces, then one line per row starting with its zero-based row number and three
    ''' spaces. The text only leaves the method when bolTo_log is True. Otherwise it is built and
    ''' discarded. Exceptions end the method silently.
    ''' </summary>
    Public Sub export_ds(ByVal ds As DataSet, Optional rowcount As Integer = 0, Optional bolTo_log As Boolean = False)
        Dim cell_text As String = ""
        Dim columns As Integer = 0
        Dim incolumn As Integer = 0
        Dim rownum As Integer = 0
        Try
            ' When ds_is_valid rejects the set, columns stays 0, so neither loop writes any names
            ' or cells.
            If ds_is_valid(ds) Then
                columns = ds.Tables(0).Columns.Count
            End If
            Do While incolumn < columns
                cell_text += ds.Tables(0).Columns(incolumn).ColumnName & Space(5)
                incolumn += 1
            Loop
            incolumn = 0
            cell_text += vbNewLine

            For Each dr As DataRow In ds.Tables(0).Rows
                ' rowcount 0 means every row. Otherwise rows 0 through rowcount are written, so
                ' rowcount = 2 gives three rows (0, 1, 2) before the exit at rownum 3.
                If rownum >= rowcount + 1 And rowcount <> 0 Then Exit For

                cell_text += rownum & Space(3)
                Do While incolumn < columns
                    cell_text += dr(incolumn).ToString & Space(5)
                    incolumn += 1
                Loop
                incolumn = 0
                rownum += 1
                cell_text += vbNewLine
            Next
            If bolTo_log Then
                ' The grid is wrapped between start and end marker lines so it can be picked out
                ' of the log.
                logg("export_ds : Start " & " " & vbNewLine & cell_text & vbNewLine & "export_ds : End", Nothing, SWEDISH_DATEFORMAT_STRING, "")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Uses the same row numbering and rowcount rule as export_ds. The header starts with four
    ''' spaces, and each cell is followed by spaces equal to its column name length plus 2 rather
    ''' than a fixed five. For example, a value 5 under column "Qty" becomes "5" and then five
    ''' spaces. A Nothing table throws on the first line, and the empty Catch swallows it.
    ''' </summary>
    Public Sub export_table(tblTable As DataTable, Optional rowcount As Integer = 0, Optional bolTo_log As Boolean = False)
        Dim cell_text As String = ""
        Dim columns As Integer = 0
        Dim incolumn As Integer = 0
        Dim rownum As Integer = 0
        Try
            ' Columns are counted only when the table has rows, so an empty table yields just four
            ' spaces and a newline.
            If tblTable.Rows.Count > 0 Then
                columns = tblTable.Columns.Count
            End If
            cell_text = Space(4)
            Do While incolumn < columns
                cell_text += tblTable.Columns(incolumn).ColumnName & Space(5)
                incolumn += 1
            Loop
            incolumn = 0
            cell_text += vbNewLine
            For Each dr As DataRow In tblTable.Rows
                If rownum >= rowcount + 1 And rowcount <> 0 Then Exit For

                cell_text += rownum & Space(3)
                Do While incolumn < columns
                    cell_text = cell_text & dr(incolumn) & Space(Len(tblTable.Columns(incolumn).ColumnName.ToString) + 2)
                    incolumn += 1
                Loop
                incolumn = 0
                rownum += 1
                cell_text += vbNewLine
            Next
            If bolTo_log Then
                logg("export_table : Start " & " " & vbNewLine & cell_text & vbNewLine & "export_ds : End", Nothing, SWEDISH_DATEFORMAT_STRING, "")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Logs one line per column, giving its name and .NET type name, only when bolTo_log is True. A
    ''' Nothing table does nothing.
    ''' </summary>
    Public Sub export_table_columns(tblTable As DataTable, Optional bolTo_log As Boolean = False)
        Try
            If Not IsNothing(tblTable) Then
                For Each ic As DataColumn In tblTable.Columns
                    If bolTo_log Then
                        logg(ic.ColumnName.ToString & " " & ic.DataType.ToString, Nothing, SWEDISH_DATEFORMAT_STRING, "")
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Passes the query to the Tag_input control of a frmTag_input form. When that control reports
    ''' tags, the form shows modally and the control's Output is returned. With no tags, or on an
    ''' exception, the original query comes back unchanged. The Using block disposes the form on
    ''' every path, including the early Return.
    ''' </summary>
    Public Function replaceInput_tags(ByVal query As String, Optional ByVal title As String = Nothing) As String
        Try
            Using f As New frmTag_input

            f.Tag_input.Input = query


            ' A query without tags never shows the form, so the caller gets its query back without
            ' any user interaction.
            If f.Tag_input.HasTags Then
                'set the form title
                If Not IsNothing(title) Then
                    f.Text = title
                End If

                'load the tags
                f.Tag_input.LoadTags()

                'Show the form
                f.ShowDialog()

                ' Output is returned however the dialog was closed. No DialogResult is checked.
                Return f.Tag_input.Output()
            End If
            End Using
        Catch ex As Exception
            logg("Exception in modShared - repalceInput_tags, message: " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Return query
    End Function
    ''' <summary>
    ''' Rewrites every DateTime column cell in place, from the local zone to W. Europe Standard
    ''' Time. Nothing changes when the local zone id is that zone, or when both zones share the same
    ''' base UTC offset. Only base offsets are compared, so zones with equal standard offsets but
    ''' different daylight rules are treated as equal.
    ''' </summary>
    Public Sub convertFromLocalToDBTime(ByRef table As DataTable)
        Try

            If Not table Is Nothing Then
                If Not TimeZoneInfo.Local.Id = "W. Europe Standard Time" Then
                    ' FindSystemTimeZoneById throws if the id is not on the machine. The outer
                    ' Catch logs that and leaves the table untouched.
                    Dim tzi As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById("W. Europe Standard Time")
                    ' Example: with a local base offset of +02:00 and neither zone in daylight
                    ' time, a cell holding 10:00 becomes 09:00.
                    If Not tzi.BaseUtcOffset = TimeZoneInfo.Local.BaseUtcOffset Then
                        For i As Integer = 0 To table.Columns.Count - 1
                            ' Columns are picked by the exact full type name, so columns of any
                            ' other type are left alone.
                            If table.Columns(i).DataType.FullName = "System.DateTime" Then
                                For Each dr As DataRow In table.Rows
                                    ' The per-cell Try lets one bad cell, such as DBNull that
                                    ' CDate cannot convert, stay unchanged while the loop goes on
                                    ' with the next row.
                                    Try
                                        Dim ChangedDate As DateTime = TimeZoneInfo.ConvertTime(CDate(dr(i)), TimeZoneInfo.Local, tzi)
                                        dr(i) = ChangedDate

                                    Catch ex As Exception

                                    End Try
                                Next

                            End If
                        Next
                    End If
                End If

            End If


        Catch ex As Exception
            logg("Exception in modShared - convertFromLocalToDBTime, message: " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Formats with SWEDISH_DATEFORMAT_STRING. If Format throws, it falls back to Date.ToString in
    ''' the current culture.
    ''' </summary>
    Public Function date_to_string(ByVal dtDate As Date) As String
        Dim strDate As String
        Try
            strDate = Format(dtDate, SWEDISH_DATEFORMAT_STRING)
            Return strDate
        Catch ex As Exception
            Return dtDate.ToString
        End Try
    End Function
    ''' <summary>
    ''' Applies the DataTable overload to each table. Failures inside a table are logged there, so
    ''' this Catch only sees errors from walking the Tables collection.
    ''' </summary>
    Public Sub convertFromLocalToDBTime(ByRef dataset As DataSet)
        Try

            If Not dataset Is Nothing Then

                For Each dt As DataTable In dataset.Tables
                    convertFromLocalToDBTime(dt)
                Next
            End If


        Catch ex As Exception
            logg("Exception in modShared - convertFromLocalToDBTime, message: " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same zone and base-offset rule as the DataTable overload, for a single value.
    ''' The caller's variable is overwritten in place, and it keeps its old value when no conversion
    ''' applies or an exception is logged.
    ''' </summary>
    Public Sub convertFromLocalToDBTime(ByRef dtDate As Date)
        Try

            If Not TimeZoneInfo.Local.Id = "W. Europe Standard Time" Then
                Dim tzi As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById("W. Europe Standard Time")
                If Not tzi.BaseUtcOffset = TimeZoneInfo.Local.BaseUtcOffset Then
                    Dim ChangedDate As DateTime = TimeZoneInfo.ConvertTime(dtDate, TimeZoneInfo.Local, tzi)
                    dtDate = ChangedDate
                End If
            End If

        Catch ex As Exception
            logg("Exception in modShared - convertFromLocalToDBTime, message: " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Reads only the time of day from day_break_time, as its distance from 1900-01-01 00:00:00. It
    ''' adds that to today's midnight and steps back a day if that moment is still ahead. Example: a
    ''' break at 06:00 gives 21600 seconds. At 04:30 the result is yesterday 06:00, and at 07:00 it
    ''' is today 06:00.
    ''' </summary>
    Public Function get_today_start_time(ByVal day_break_time As DateTime) As DateTime
        Dim diff_seconds As Integer
        Dim start_diff_today As DateTime
        Dim start_today As DateTime
        ' A break value whose date part is later than 1900-01-01 adds whole days, so only a
        ' time-only value on that date gives a time within today.
        diff_seconds = DateDiff(DateInterval.Second, Date.Parse("1900-01-01 00:00:00"), day_break_time)
        ' Parsing Now.ToShortDateString back yields today's midnight, using the current culture
        ' for both steps.
        start_diff_today = DateAdd(DateInterval.Second, diff_seconds, Date.Parse(Date.Now.ToShortDateString))
        If Now < start_diff_today Then
            start_today = DateAdd(DateInterval.Day, -1, start_diff_today)
        Else
            start_today = start_diff_today
        End If
        Return start_today
    End Function

    'Description : Will print the pdf document. Given in the path of the document. the name of the printer is required
    '              Printer settings implemented in the printer settings : copies, pages, A4 or A3 and path ot pdf fil
    Public Function print_PDF_document(ByVal prnSettings As PdfPrinterSettings, ByVal strPDF_path As String) As String
        ' The viewer is created before the Try so that the Finally can dispose it whether printing
        ' succeeds or fails.
        Dim objPDF As New PdfViewer
        Dim strResults As String
        strResults = ""
        Try
            objPDF.LoadDocument(strPDF_path)
            objPDF.Print(prnSettings)
            objPDF.CloseDocument()
            ' "OK" is set only after Print returns. Any exception in loading or printing is logged
            ' and yields "Failed" instead.
            strResults = "OK"
        Catch ex As Exception
            logg("Errors occurred in modShared, print_PDF_document, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            strResults = "Failed"
        Finally
            objPDF.Dispose()
        End Try

        Return strResults

    End Function


    ''' <summary>
    ''' Maps four case-sensitive three-letter codes to culture names and sets both the formatting
    ''' and UI culture of the calling thread only. Other threads keep their culture. Any other code,
    ''' including lowercase "swe", leaves the culture unchanged. A Nothing code throws from Equals,
    ''' because there is no Try here.
    ''' </summary>
    Public Sub set_locale(ByVal strLang_code As String)
        Dim strLang As String
        strLang = ""


        If strLang_code.Equals("SWE") Then
            strLang = "sv-SE"
        ElseIf strLang_code.Equals("EST") Then
            strLang = "et-EE"
        ElseIf strLang_code.Equals("ENG") Then
            strLang = "en-GB"
        ElseIf strLang_code.Equals("GER") Then
            strLang = "de-DE"
        End If

        If Not strLang.Equals("") Then
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(strLang)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(strLang)
        End If
    End Sub
    'determine if color is considered to be dark
    Public Function color_is_dark(ByRef objColor As Color) As Boolean
        ' Color equality compares the color's name and known-color state as well as its ARGB
        ' value. So Color.FromArgb(0, 0, 0) does not match Color.Black and returns False. Only
        ' these eight named colors return True.
        Select Case objColor
            Case Color.Black
                Return True
            Case Color.DarkBlue
                Return True
            Case Color.DarkCyan
                Return True
            Case Color.DarkGoldenrod
                Return True
            Case Color.DarkGray
                Return True
            Case Color.DarkGreen
                Return True
            Case Color.DarkRed
                Return True
            Case Color.DarkViolet
                Return True
            Case Else
                Return False

        End Select
    End Function
    ''' <summary>
    ''' Writes the same settings, one value per line, to two files in the current working directory:
    ''' a shared file and one prefixed with StrWindows_user. Position alone identifies each value,
    ''' so any reader must follow this exact order, and both blocks must be edited together. If
    ''' company id, key or machine id is empty, nothing is written and a message box is shown
    ''' instead.
    ''' </summary>
    Public Sub save_ini()
        Dim objWriter As System.IO.StreamWriter
        Dim objFile_stream As System.IO.FileStream
        Dim strSubdir As String
        Dim strPath1, strPath2 As String
        Dim strValue As String
        ' This is the process working directory at call time, which need not be the executable's
        ' folder.
        strSubdir = System.IO.Directory.GetCurrentDirectory
        strPath1 = strSubdir & "\fensavo_touch_ini.txt"
        strPath2 = strSubdir & "\" & StrWindows_user & "_fensavo_touch_ini.txt"


        Try

            ' In VB, a Nothing string compares equal to "", so unset values also block saving.
            If Not StrCompany_id = "" And Not StrCompany_key = "" And Not strMachine_id = "" Then

                ' FileMode.Create truncates an existing file, so the old contents are replaced,
                ' not appended to.
                objFile_stream = New System.IO.FileStream(strPath1, IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
                objWriter = New System.IO.StreamWriter(objFile_stream)

                'Save data
                objWriter.WriteLine(StrCompany_id)
                objWriter.WriteLine(StrCompany_key)
                ' Some flags are written as "yes"/"no" text, while later ones are written directly
                ' as "True"/"False". A reader has to expect both forms at their positions.
                If bolLog_enable = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strMachine_id)
                objWriter.WriteLine("xxx")
                If bolAuto_start = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strIP_fensavo_collector)
                If bolMulti_orders = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strOrt_code)

                If bolUnique_stop_reasons = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strDefault_green_printer)
                objWriter.WriteLine(strDefault_red_printer)
                objWriter.WriteLine("xxx")
                objWriter.WriteLine("xxx")
                objWriter.WriteLine(strPrepare_code)
                objWriter.WriteLine(strPrepare_text)
                objWriter.WriteLine("xxx")
                If bolFirst_piece_control = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strFirst_piece_code)
                objWriter.WriteLine(strScrap_code_setup)
                objWriter.WriteLine(intMax_startup_scrap)
                objWriter.WriteLine(intOrder_qty_calc)
                If bolStopreason_by_group = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)

                objWriter.WriteLine(strStatus_method)
                objWriter.WriteLine(intStatus_intervall)
                ' Indexes 1 through 5 of special_function are saved. Index 0 is not written.
                objWriter.WriteLine(special_function(1))
                objWriter.WriteLine(special_function(2))
                objWriter.WriteLine(special_function(3))
                objWriter.WriteLine(special_function(4))
                objWriter.WriteLine(special_function(5))
                objWriter.WriteLine(bolCavity_control)
                objWriter.WriteLine(intEnter_scrap)
                objWriter.WriteLine(intEnter_good)
                objWriter.WriteLine(strLanguage)
                objWriter.WriteLine(bolMaterial_control)
                objWriter.WriteLine(bolMachine_eff_calendar)
                objWriter.WriteLine(strMachine_stop_category)
                objWriter.WriteLine(bolStart_order_stop_reason)
                objWriter.WriteLine(intLocations)
                objWriter.WriteLine(intMax_cavities)
                objWriter.WriteLine(intGreen_limit)
                objWriter.WriteLine(intYellow_limit)
                objWriter.WriteLine(strMachine_stop_category)
                ' Numbers use the writer's default formatting, which follows the current culture,
                ' so under sv-SE a fractional factor is written with a comma.
                objWriter.WriteLine(dblDivide_cycle_factor)
                objWriter.WriteLine(bolConsumption_tool)
                ' Each eTm_menu setting takes its own line, in this fixed order.
                objWriter.WriteLine(eTm_menu.Activities_menu)
                objWriter.WriteLine(eTm_menu.Batch_menu)
                objWriter.WriteLine(eTm_menu.Consumption_tool_menu)
                objWriter.WriteLine(eTm_menu.Document_menu)
                objWriter.WriteLine(eTm_menu.Good_qty_menu)
                objWriter.WriteLine(eTm_menu.Machine_list_menu)
                objWriter.WriteLine(eTm_menu.Material_menu)
                objWriter.WriteLine(eTm_menu.Notes_menu)
                objWriter.WriteLine(eTm_menu.Other_menu)
                objWriter.WriteLine(eTm_menu.Overview_menu)
                objWriter.WriteLine(eTm_menu.Print_menu)
                objWriter.WriteLine(eTm_menu.Scrap_menu)
                objWriter.WriteLine(eTm_menu.Statistics_menu)
                objWriter.WriteLine(eTm_menu.Stop_reason_menu)
                objWriter.WriteLine(bolBatch)
                objWriter.WriteLine(bolNo_order_calendar_time)
                objWriter.WriteLine(bolDocument)
                objWriter.WriteLine(strDocument_base_folder)
                objWriter.WriteLine(strDocument_type)

                ' Close flushes the writer and closes the underlying FileStream as well.
                objWriter.Close()
                objWriter = Nothing
                objFile_stream = Nothing

                'Save the windows user path
                objFile_stream = New System.IO.FileStream(strPath2, IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
                objWriter = New System.IO.StreamWriter(objFile_stream)

                'Save data
                objWriter.WriteLine(StrCompany_id)
                objWriter.WriteLine(StrCompany_key)
                If bolLog_enable = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strMachine_id)
                objWriter.WriteLine("xxx")
                If bolAuto_start = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strIP_fensavo_collector)
                If bolMulti_orders = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strOrt_code)

                If bolUnique_stop_reasons = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strDefault_green_printer)
                objWriter.WriteLine(strDefault_red_printer)
                objWriter.WriteLine("xxx")
                objWriter.WriteLine("xxx")
                objWriter.WriteLine(strPrepare_code)
                objWriter.WriteLine(strPrepare_text)
                objWriter.WriteLine("xxx")
                If bolFirst_piece_control = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strFirst_piece_code)
                objWriter.WriteLine(strScrap_code_setup)
                objWriter.WriteLine(intMax_startup_scrap)
                objWriter.WriteLine(intOrder_qty_calc)
                If bolStopreason_by_group = False Then
                    strValue = "no"
                Else
                    strValue = "yes"
                End If

                objWriter.WriteLine(strValue)
                objWriter.WriteLine(strStatus_method)
                objWriter.WriteLine(intStatus_intervall)
                objWriter.WriteLine(special_function(1))
                objWriter.WriteLine(special_function(2))
                objWriter.WriteLine(special_function(3))
                objWriter.WriteLine(special_function(4))
                objWriter.WriteLine(special_function(5))
                objWriter.WriteLine(bolCavity_control)
                objWriter.WriteLine(intEnter_scrap)
                objWriter.WriteLine(intEnter_good)
                objWriter.WriteLine(strLanguage)
                objWriter.WriteLine(bolMaterial_control)
                objWriter.WriteLine(bolMachine_eff_calendar)
                objWriter.WriteLine(strMachine_stop_category)
                objWriter.WriteLine(bolStart_order_stop_reason)
                objWriter.WriteLine(intLocations)
                objWriter.WriteLine(intMax_cavities)
                objWriter.WriteLine(intGreen_limit)
                objWriter.WriteLine(intYellow_limit)
                objWriter.WriteLine(strMachine_stop_category)
                objWriter.WriteLine(dblDivide_cycle_factor)
                objWriter.WriteLine(bolConsumption_tool)
                objWriter.WriteLine(eTm_menu.Activities_menu)
                objWriter.WriteLine(eTm_menu.Batch_menu)
                objWriter.WriteLine(eTm_menu.Consumption_tool_menu)
                objWriter.WriteLine(eTm_menu.Document_menu)
                objWriter.WriteLine(eTm_menu.Good_qty_menu)
                objWriter.WriteLine(eTm_menu.Machine_list_menu)
                objWriter.WriteLine(eTm_menu.Material_menu)
                objWriter.WriteLine(eTm_menu.Notes_menu)
                objWriter.WriteLine(eTm_menu.Other_menu)
                objWriter.WriteLine(eTm_menu.Overview_menu)
                objWriter.WriteLine(eTm_menu.Print_menu)
                objWriter.WriteLine(eTm_menu.Scrap_menu)
                objWriter.WriteLine(eTm_menu.Statistics_menu)
                objWriter.WriteLine(eTm_menu.Stop_reason_menu)
                objWriter.WriteLine(bolBatch)
                objWriter.WriteLine(bolNo_order_calendar_time)
                objWriter.WriteLine(bolDocument)
                objWriter.WriteLine(strDocument_base_folder)
                objWriter.WriteLine(strDocument_type)

                objWriter.Close()
                objWriter = Nothing
                objFile_stream = Nothing
            Else
                ' The message and caption texts come from tlFensavo.Tl, looked up by numeric id.
                MsgBox(tlFensavo.Tl(3494), vbExclamation, tlFensavo.Tl(3495))
            End If

        Catch ex As Exception
            logg("Error save_ini(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            ' If the failure happened during the second file, the first file is already complete.
            ' Only the writer that is currently open gets closed here.
            If Not IsNothing(objWriter) Then
                objWriter.Close()
            End If
            objWriter = Nothing
            objFile_stream = Nothing

        End Try
        ' The log line names only the shared file, and it is written even when saving was skipped
        ' or failed.
        If bolLog_enable Then
            logg("Settings saved in " & strPath1, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End If


    End Sub

End Module
