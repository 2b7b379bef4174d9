' Drives a full-screen slide display with three timers: one advances slides and refreshes the
' status labels, one reloads the whole slide show, and one calls Loader.update_exe. Each timer
' handler switches its own timer off while it works and back on afterwards, so the next interval
' counts from the end of the work. Reloading always runs in the same order: empty_text_arrays,
' then read_slide_show, then intSlide reset to 0, then the status text, and the settings-dialog
' handler repeats that order. Dynamic slides are drawn onto one of two tab pages, each with its
' own background image fields and loaded flag.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Office.Interop
Imports System.IO
Imports dorvario.Fensavo
Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form


    Private Sub tmrScreen_update_60_sec_Tick(sender As System.Object, e As System.EventArgs) Handles tmrScreen_update_60_sec.Tick
        Try
            ' Disabling here and re-enabling after the Try means a slow change_slide cannot be
            ' followed at once by a queued tick, and the timer restarts even when an error is
            ' logged.
            tmrScreen_update_60_sec.Enabled = False

            change_slide()
            ' A positive intDynamic selects the dynamic status text; otherwise the label shows the
            ' show id and the current time, e.g. "12 - " followed by Now.
            If intDynamic > 0 Then
                update_screen_update_text()
            Else
                last_screen_update.Text = IntSlide_show_id.ToString & " - " & CStr(Now)
            End If
            last_screen_update.Refresh()
        Catch ex As Exception
            logg("Errors occurred in tmrScreen_update_60_sec_Tick, message : " & ex.Message & If(IsNothing(ex.InnerException), "", vbCrLf & "Inner Exception:" & ex.InnerException.ToString))
        End Try
        tmrScreen_update_60_sec.Enabled = True

        ' The two status parts are joined with a space, so when both BolNetwork and bolCompany are
        ' True the label holds a single space.
        Dim strMessage_net As String
        If BolNetwork = False Then strMessage_net = "Nätverksfel" Else strMessage_net = ""
        Dim StrMessage_company As String
        If bolCompany = False Then StrMessage_company = "Felaktiga företagsuppgifter" Else StrMessage_company = ""
        Dim StrMessage As String
        StrMessage = strMessage_net & " " & StrMessage_company
        ' The paused state overrides both error messages.
        If bolPaused = False Then
            lblMessage.Text = StrMessage
        Else
            lblMessage.Text = "Paused"
        End If
    End Sub


    Private Sub tmrUpdate_slide_Tick(sender As System.Object, e As System.EventArgs) Handles tmrUpdate_slide.Tick
        Try
            ' Both timers are off while the show reloads; they are switched back on when it
            ' finishes, also after an exception.
            tmrUpdate_slide.Enabled = False
            tmrScreen_update_60_sec.Enabled = False
            ' The text arrays are emptied before read_slide_show refills them, and intSlide is
            ' reset before change_slide so the reloaded show starts from its first slide.
            empty_text_arrays()
            read_slide_show()
            intSlide = 0
            change_slide()
            If intDynamic > 0 Then
                update_screen_update_text()
            Else
                last_screen_update.Text = IntSlide_show_id.ToString & " - " & CStr(Now)
            End If
            last_screen_update.Refresh()
            tmrScreen_update_60_sec.Enabled = True
            tmrUpdate_slide.Enabled = True
        Catch ex As Exception
            ' Unlike the 60-second handler, only the inner exception's message is logged here, not
            ' its full text.
            logg("Errors occurred in tmrUpdate_slide_Tick, message : " & ex.Message & If(IsNothing(ex.InnerException), "", vbCrLf & ex.InnerException.Message))
            tmrScreen_update_60_sec.Enabled = True
            tmrUpdate_slide.Enabled = True
        End Try
    End Sub


    Private Sub tmrCheck_new_file_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCheck_new_file.Tick
        ' The timer is off while update_exe runs, so a long update cannot overlap the next tick; a
        ' failure is only logged.
        tmrCheck_new_file.Enabled = False
        Try
            Loader.update_exe()
        Catch ex As Exception
            logg("Errors occurred in tmrCheck_new_file_Tick, message : " & ex.Message)
        End Try
        tmrCheck_new_file.Enabled = True
    End Sub


    Private Sub load_machine_priority()
        Dim strSymbol As String
        Dim StrpathImages As String
        StrpathImages = Directory.GetCurrentDirectory
        Try
            ' When BolProxy is set, the shared objws is replaced by the proxy client before the
            ' call, and later callers use that replacement as well.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim strPriority As DataSet = objws.fensavo_get_machine_priority(StrCompany_id, StrCompany_key)
            If strPriority IsNot Nothing Then
                Dim i As Integer = 0
                Dim intMachine_priority_rows_count As Integer = strPriority.Tables("object_machine_priority").Rows.Count

                ' The four arrays are parallel and indexed by row position; with zero rows each is
                ' ReDimmed to upper bound -1, which gives an empty array.
                ReDim strImage_attention(intMachine_priority_rows_count - 1)
                ReDim imgPriority_attention(intMachine_priority_rows_count - 1)
                ReDim strPriority_description_attention(intMachine_priority_rows_count - 1)
                ReDim strPriority_code_attention(intMachine_priority_rows_count - 1)

                ' The counter i walks the rows in the same order as the For Each, so row and
                ' Rows(i) are the same row.
                For Each row As DataRow In strPriority.Tables("object_machine_priority").Rows
                    If IsDBNull(strPriority.Tables("object_machine_priority").Rows(i)("symbol")) = False Then
                        strSymbol = CStr(strPriority.Tables("object_machine_priority").Rows(i)("symbol"))
                    Else
                        strSymbol = ""
                    End If
                    If IsDBNull(strPriority.Tables("object_machine_priority").Rows(i)("code")) = False Then
                        strPriority_code_attention(i) = strPriority.Tables("object_machine_priority").Rows(i)("code")
                    Else
                        strPriority_code_attention(i) = ""
                    End If
                    If IsDBNull(strPriority.Tables("object_machine_priority").Rows(i)("description")) = False Then
                        strPriority_description_attention(i) = strPriority.Tables("object_machine_priority").Rows(i)("description")
                    Else
                        strPriority_description_attention(i) = ""
                    End If
                    ' An image that fails to load is skipped without logging, so that slot in
                    ' imgPriority_attention and strImage_attention stays Nothing while its code
                    ' and description are still filled.
                    If strSymbol <> "" Then
                        Try
                            ' The file name is built as "attention_" plus the symbol value, inside
                            ' the images folder under the current directory.
                            imgPriority_attention(i) = Image.FromFile(StrpathImages & "\images\attention_" & strSymbol)
                            strImage_attention(i) = strSymbol
                        Catch ex As Exception
                        End Try
                    End If
                    i = i + 1
                Next
            End If
        Catch ex As Exception
            logg("Error load_machine_priority, " & ex.Message)
        End Try
    End Sub


    Private Sub lblVersion_Click(sender As System.Object, e As System.EventArgs) Handles lblVersion.Click
        Dim objIni As New frmIni
        objIni.StrForm_head = "fensavo_attention - Ini"
        objIni.StrIni_file = "\fensavo_attention_ini.txt"
        ' ShowDialog blocks until the dialog closes, so the debug settings re-read below already
        ' reflect any saved edits.
        objIni.ShowDialog()
        objIni.Dispose()
        read_debug_settings()
        ' This repeats the reload order of tmrUpdate_slide_Tick. Here it runs without a Try and
        ' without change_slide, and the message label does not check bolPaused.
        tmrUpdate_slide.Enabled = False
        tmrScreen_update_60_sec.Enabled = False
        empty_text_arrays()
        read_slide_show()
        intSlide = 0

        Dim strMessage_net As String
        If BolNetwork = False Then strMessage_net = "Nätverksfel" Else strMessage_net = ""
        Dim StrMessage_company As String
        If bolCompany = False Then StrMessage_company = "Felaktiga företagsuppgifter" Else StrMessage_company = ""
        Dim StrMessage As String
        StrMessage = strMessage_net & " " & StrMessage_company
        lblMessage.Text = StrMessage

        If intDynamic > 0 Then
            update_screen_update_text()
        Else
            last_screen_update.Text = IntSlide_show_id.ToString & " - " & CStr(Now)
        End If
        last_screen_update.Refresh()
        tmrScreen_update_60_sec.Enabled = True
        tmrUpdate_slide.Enabled = True
    End Sub


    Private Sub loadDataListView(Optional ByVal DataSelected As String = "", Optional ByVal param1 As String = "")

        Dim dsCustomers As New DataSet

        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        If DataSelected = "" Then
        Else

        End If
    End Sub


    ''' <summary>
    ''' Pads to two characters: 7 gives "07", 12 stays "12", and -5 stays "-5" because its text is
    ''' already two characters long.
    ''' </summary>
    Private Function TwoDigits(ByVal iNumber As Integer) As String
        TwoDigits = ""
        Try
            TwoDigits = iNumber.ToString
            If Len(TwoDigits) = 1 Then TwoDigits = "0" & TwoDigits
            If Len(TwoDigits) = 0 Then TwoDigits = "00"
        Catch ex As Exception
            logg("error occurred in function TwoDigits, message : " & ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' page_to_load 1 fills tabpDynamic1 and pbDynamic1; any other value fills page 2.
    ''' </summary>
    Private Sub tabpDynamic_load(ByRef item As Attention_slide_show, ByVal page_to_load As Integer)
        Dim ds As New DataSet()
        Dim ws As File_Manager = New File_Manager("")
        Try
            Select Case page_to_load
                Case 1
                    bolDynamic1_is_loaded = False
                Case 2
                    bolDynamic2_is_loaded = False
            End Select

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            ' A Nothing result raises an exception that the outer Catch logs, so nothing is drawn
            ' and the window title is left unchanged.
            ds = objws.attention_get_controls_placement_data_3_0(StrCompany_id, StrCompany_key, item.Slide_id, IntSlide_show_id)
            If IsNothing(ds) Then
                Throw New System.Exception("No data to show")
            End If

            If page_to_load = 1 Then
                draw_dynamic_controls(ds, tabpDynamic1)
                Try
                    ' The previous image is detached from the picture box before it is disposed,
                    ' so the control never holds a disposed image.
                    Dim imgOld_1 As Image = pbDynamic1.Image
                    pbDynamic1.Image = Nothing
                    If imgOld_1 IsNot Nothing Then imgOld_1.Dispose()
                    ' The field is cleared before FromFile so that, if loading fails, the Nothing
                    ' test below sends the code to the archive fallback.
                    imgBackground_1 = Nothing
                    imgBackground_1 = Image.FromFile(item.Backdrop_path)
                    pbDynamic1.Image = imgBackground_1

                Catch ex As Exception
                End Try

                ' The archive fallback looks the file up by its path and keeps the byte array and
                ' MemoryStream in fields, because an image made by Image.FromStream needs its
                ' stream to stay open for as long as the image is used.
                If IsNothing(imgBackground_1) And item.Backdrop_path <> "" Then

                    baByte_array_background_1 = objFile_archive.get_file_by_criteria("PATH", item.Backdrop_path)
                    msMemory_stream_background_1 = New MemoryStream(baByte_array_background_1)
                    imgBackground_1 = Image.FromStream(msMemory_stream_background_1)
                    pbDynamic1.Image = imgBackground_1
                End If
                ' When a backdrop path was given but no image could be loaded, the title shows two
                ' translated texts around the path; otherwise it shows the version.
                If item.Backdrop_path <> "" And IsNothing(pbDynamic1.Image) Then
                    Me.Text = tlFensavo.Tl(3029) & " " & item.Backdrop_path & " " & tlFensavo.Tl(3030)
                Else
                    Me.Text = "Fensavo - Attention ver. " & StrVersion
                End If
                pbDynamic1.Refresh()

                ' DoEvents lets the window paint the new page before the handler returns; only
                ' page 1 does this.
                Application.DoEvents()
            Else
                draw_dynamic_controls(ds, tabpDynamic2)
                Try
                    Dim imgOld_2 As Image = pbDynamic2.Image
                    pbDynamic2.Image = Nothing
                    If imgOld_2 IsNot Nothing Then imgOld_2.Dispose()
                    imgBackground_2 = Nothing
                    imgBackground_2 = Image.FromFile(item.Backdrop_path)
                    pbDynamic2.Image = imgBackground_2
                Catch ex As Exception
                End Try
                ' On page 2 an archive failure is caught and logged with the path, so the title
                ' update below still runs; on page 1 the same failure goes to the outer Catch and
                ' the title update is skipped.
                Try
                    If IsNothing(imgBackground_2) And item.Backdrop_path <> "" Then

                        baByte_array_background_2 = objFile_archive.get_file_by_criteria("PATH", item.Backdrop_path)
                        msMemory_stream_background_2 = New MemoryStream(baByte_array_background_2)
                        imgBackground_2 = Image.FromStream(msMemory_stream_background_2)
                        pbDynamic2.Image = imgBackground_2
                    End If
                Catch ex As Exception
                    logg("Errors occurred in frmAttention, tabpDynamic_load, message : " & ex.Message & vbCrLf & "Backdrop_path : " & item.Backdrop_path.ToString)
                End Try
                pbDynamic2.Refresh()
                If item.Backdrop_path <> "" And IsNothing(pbDynamic2.Image) Then
                    Me.Text = tlFensavo.Tl(3029) & " " & item.Backdrop_path & " " & tlFensavo.Tl(3030)
                Else
                    Me.Text = "Fensavo - Attention ver. " & StrVersion
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in tabpDynamic_load, message : " & ex.Message)
        End Try
        Try
            ' The DataSet is disposed in its own Try so a dispose error does not hide a load error
            ' that was already logged.
            ds.Dispose()
        Catch ex As Exception
            logg("Errors occurred in tabpDynamic_Load, trying to dispose ds and ws, message : " & ex.Message)
        End Try
        ' This flag is set to True even when loading failed, since it sits after both Try blocks.
        bolDynamic_controls_drawn = True
    End Sub


End Class
