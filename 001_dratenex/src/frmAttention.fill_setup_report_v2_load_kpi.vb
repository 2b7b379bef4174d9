' Fills the version-2 setup report from alSetup_report into a fixed grid of controls in
' alSetup_controls, brings a list of dynamic controls to the front inside one of two picture
' boxes, and loads the KPI slide selected by intSlide from a web service. fill_setup_report_v2
' reaches every control by index alone: 140–153 are row panels, then eight columns of 14 controls
' each run from 154 to 265, one control per report row. load_KPI reads four KPI strings for the
' current AlAttention slide, passes them to get_KPI and fill_KPI, then selects the matching tab.
' Failures are logged, and in load_KPI they also clear BolNetwork.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form


#Region "Setup report v2"
    ''' <summary>
    ''' Each control index is a column start plus the report row, e.g. the part for row ii sits at
    ''' 168 + ii. This only works if alSetup_controls holds entries through 265 in this layout. At
    ''' most 14 report rows are shown.
    ''' </summary>
    Private Sub fill_setup_report_v2()
        Dim i As Integer = 0 '' counter
        Dim number_of_posts As Integer = alSetup_report.Count
        Dim ii As Integer = 0
        Try

            ' Hides every row panel first so that rows from an earlier, longer report do not stay
            ' visible.
            i = 140  '' hide everything to start with
            Do While Not i = 154
                alSetup_controls(i).Visible = False
                i = i + 1
            Loop


            If number_of_posts > 14 Then number_of_posts = 14
            ' Example: 3 report rows give intPostsToHide = 11, so each column loop runs three
            ' times, e.g. 154 To 156. With 0 rows it is 14, every loop becomes 154 To 153 or
            ' similar and runs zero times, and all panels stay hidden.
            Dim intPostsToHide As Integer = 14 - number_of_posts

            logg("[start fill_setup_report] intPostsToHide : " + intPostsToHide.ToString + ", number_of_posts = " & number_of_posts & ", alSetup_controls.count = " & alSetup_controls.Count & ", alSetup_report.count = " + alSetup_report.Count.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ii = 0
            '' fill machine.
            For i = 154 To 167 - intPostsToHide ' it should only hide the last empty (row 13 original)
                ' A show_description of 0 shows the machine code; any other value shows the
                ' machine description.
                If alSetup_report.Item(ii).show_description = 0 Then
                    alSetup_controls.Item(i).text = alSetup_report.Item(ii).machine
                    logg("[machine] Control alSetup_controls(" + i.ToString + ").name = " + alSetup_controls.Item(i).name.ToString + " is assigned the value " + alSetup_report.Item(ii).machine.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Else
                    alSetup_controls.Item(i).text = alSetup_report.Item(ii).machine_description
                    logg("[machine] Control alSetup_controls(" + i.ToString + ").name = " + alSetup_controls.Item(i).name.ToString + " is assigned the value " + alSetup_report.Item(ii).machine_description.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
                ii = ii + 1
            Next

            ''fill partnumber
            ii = 0
            For i = 168 To 181 - intPostsToHide 'row 14 total.
                alSetup_controls.Item(i).text = alSetup_report.Item(ii).part
                logg("[part_no] alSetup_controls(" + i.ToString + ").name = " + alSetup_controls.Item(i).name.ToString + " is assigned the value " + alSetup_report.Item(ii).part.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ii = ii + 1
            Next


            '' fill qty
            ii = 0
            For i = 182 To 195 - intPostsToHide 'row 17 total
                ' A planned quantity of zero or below shows "---". Otherwise it shows
                ' planned/produced, e.g. 500 and 120 give "500/120".
                If alSetup_report.Item(ii).PlannedQty > 0 Then
                    alSetup_controls.Item(i).text = alSetup_report.Item(ii).PlannedQty & "/" & alSetup_report.Item(ii).producedqty
                Else
                    alSetup_controls.Item(i).text = "---"
                End If
                alSetup_controls.Item(i).visible = True
                logg("[NextOrderStart] alSetup_controls(" + i.ToString + ").name = " + alSetup_controls.Item(i).name.ToString + " is assigned [].", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ii = ii + 1
            Next

            ''fill the progressbars
            ii = 0
            For i = 196 To 209 - intPostsToHide 'row 13 total.
                ' Values above 100 are clamped to 100 before going to the progress bar; CInt
                ' rounds the percentage to a whole number.
                If alSetup_report.Item(ii).PercentDoneProduced <= 100 Then
                    alSetup_controls.Item(i).value = CInt(alSetup_report.Item(ii).PercentDoneProduced)
                Else
                    alSetup_controls.Item(i).value = 100
                End If


                logg("[progressbar] alSetup_controls(" + i.ToString + ").name = " + alSetup_controls.Item(i).name.ToString + " is assigned alSetup_report(" & ii & ").PercentDoneProduced = " + alSetup_report.Item(ii).PercentDoneProduced.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ii = ii + 1
            Next


            '' last order end
            ii = 0
            For i = 210 To 223 - intPostsToHide 'row 13 total.
                ' An endtime of "1900-01-01" is treated as no end, giving "---". The margin loop
                ' later reads this column through i - 42.
                If alSetup_report.Item(ii).endtime <> "1900-01-01" Then
                    alSetup_controls.Item(i).text = alSetup_report.Item(ii).nextpartno
                Else
                    alSetup_controls.Item(i).text = "---"
                End If
                alSetup_controls.Item(i).visible = True 'this row should be hidden if all KPI are shown. 
                ii = ii + 1
            Next


            ''fill the last order
            ii = 0
            For i = 224 To 237 - intPostsToHide 'row 13 total.
                ' The value must parse as a date and must not be the 1900-01-01 placeholder. The
                ' text is then the month and day, a space, then hour:minute, each part passed
                ' through TwoDigits.
                If IsDate(alSetup_report.Item(ii).order_finished) Then
                    If alSetup_report.Item(ii).order_finished <> "1900-01-01" Then
                        alSetup_controls(i).text = TwoDigits(DatePart(DateInterval.Month, CDate(alSetup_report.Item(ii).order_finished))) + TwoDigits(DatePart(DateInterval.Day, CDate(alSetup_report.Item(ii).order_finished))) + " " + TwoDigits(DatePart(DateInterval.Hour, CDate(alSetup_report.Item(ii).order_finished))) + ":" + TwoDigits(DatePart(DateInterval.Minute, CDate(alSetup_report.Item(ii).order_finished)))
                    Else
                        alSetup_controls.Item(i).text = "---"
                    End If
                Else
                    alSetup_controls.Item(i).text = "---"
                End If
                ii = ii + 1
            Next

            ' This inner Try means a failure in this column is only logged, so the margin column
            ' and the panel display still run.
            Try
                ''fill the KPI details

                ii = 0
                For i = 238 To 251 - intPostsToHide 'row 13 total.
                    If IsNumeric(alSetup_report.Item(ii).order_remaining_hours) Then
                        ' Rounds to one decimal, e.g. 3.46 becomes "3.5". Non-numeric values show
                        ' "---".
                        alSetup_controls.Item(i).text = Math.Round(alSetup_report.Item(ii).order_remaining_hours, 1)
                    Else
                        alSetup_controls.Item(i).text = "---"
                    End If
                    ii = ii + 1
                Next
            Catch ex As Exception
                logg("Errors occurred in fill_setup_report_v2, message : " + ex.Message + vbNewLine + ", icounter = " + ii.ToString + ", i = " + i.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try


            Try
                ''fill the KPI details for the margin per order if controls are available
                ii = 0
                For i = 252 To 265 - intPostsToHide 'row 13 total.
                    ' The margin text is written first and may then be replaced by "---" below.
                    alSetup_controls.Item(i).text = alSetup_report.Item(ii).Current_order_margin

                    ' i - 42 maps 252–265 onto 210–223, the next-part column of the same row (e.g.
                    ' 252 maps to 210). So a row without an end time also shows no margin.
                    If alSetup_controls.Item(i - 42).text = "---" Then 'In name of efficiency, this is number - colum 1 into row 6.
                        alSetup_controls.Item(i).forecolor = Color.White
                        alSetup_controls.Item(i).text = "---"
                    ElseIf alSetup_report.Item(ii).Current_order_margin < 0 Then
                        alSetup_controls.Item(i).forecolor = Fensavo_Red
                    Else
                        alSetup_controls.Item(i).forecolor = Color.White
                    End If
                    ii = ii + 1
                Next
            Catch ex As Exception
                logg("Errors occurred in fill_setup_report_v2, message : " + ex.Message + vbNewLine + ", icounter = " + ii.ToString + ", i = " + i.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try




            '' #######################
            '' End found orders fase2
            'row 13 total.
            For i = 140 To 153 - intPostsToHide
                ' Panels are shown only after all columns are filled, and only for the rows
                ' present, e.g. 3 rows show 140–142.
                alSetup_controls.Item(i).Visible = True
                logg("[Show_panels] alSetup_controls(" + i.ToString + ").name = " + alSetup_controls.Item(i).name.ToString + " is shown ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Next

            tabSetup_report_v2.Refresh()
        Catch ex As Exception
            ' An error outside the two inner Try blocks skips all remaining steps, so the row
            ' panels can stay hidden.
            logg("error occurred in fill_setup_report_v2, message : " + ex.Message + vbNewLine + "iCounter = " & ii, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region



    ''' <summary>
    ''' Brings each listed control to the front while layout of the active dynamic picture box is
    ''' suspended, and makes any TextBox read-only with its selection start at 0.
    ''' </summary>
    Private Sub bring_dynamic_to_front(ByRef arlArray_of_controls As ArrayList)
        ''this function will iterate through an ArrayList of uiControls and bring them to the front. 
        Dim iCounter As Integer = 0
        Try


            ' intDynamic = 1 picks pbDynamic1, and any other value picks pbDynamic2. The
            ' ResumeLayout below uses the same test so that the same box is resumed.
            If intDynamic = 1 Then
                pbDynamic1.SuspendLayout()
            Else
                pbDynamic2.SuspendLayout()
            End If


            Do While Not iCounter = arlArray_of_controls.Count
                ' Items are matched by exact type name. Any ToolTip entry is skipped because it
                ' has no BringToFront.
                If Not arlArray_of_controls(iCounter).GetType().Name = "ToolTip" Then

                    arlArray_of_controls(iCounter).BringToFront()
                    If arlArray_of_controls(iCounter).GetType().Name = "TextBox" Then
                        arlArray_of_controls(iCounter).selectionstart() = 0 'select all to select 
                        arlArray_of_controls(iCounter).readonly() = True
                    End If

                End If
                iCounter = iCounter + 1
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This sits outside the Try, so layout is resumed even after an error has been shown in a
        ' message box.
        If intDynamic = 1 Then
            pbDynamic1.ResumeLayout()
        Else
            pbDynamic2.ResumeLayout()
        End If

        ' Lets pending window messages, such as repaints, be processed before returning.
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Fetches the four KPI values for the current slide AlAttention(intSlide), then fills and
    ''' selects the tab that matches the slide's content type.
    ''' </summary>
    Private Sub load_KPI()
        Dim ds As DataSet


        Dim KPI1 As String = ""
        Dim KPI2 As String = ""
        Dim KPI3 As String = ""
        Dim KPI4 As String = ""


        Try
            ' When BolProxy is set, objws is replaced with the proxy service before the call.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' Emptied before the request so that nothing from the previous slide remains in it.
            AlKPI.Clear()


            ''Order listing (from ERP) or fault list (from IoT?) based on boldynamic 1.2. Should be the last instance in the interval considering 4 slides. . .
            ds = objws.fensavo_get_attention_KPI_slide(StrCompany_id, StrCompany_key, AlAttention(intSlide).Slide_id, AlAttention(intSlide).Slide_type_id)

            ' If ds is Nothing or has no rows, all four KPIs stay "". Only the first row is read,
            ' and a DBNull field becomes "". A missing table name makes Tables(...) return
            ' Nothing, which raises an error caught below.
            If Not ds Is Nothing Then
                If ds.Tables("object_attention_slides").Rows.Count > 0 Then

                    If Not IsDBNull(ds.Tables("object_attention_slides").Rows(0).Item("KPI1")) Then
                        KPI1 = ds.Tables("object_attention_slides").Rows(0).Item("KPI1")
                    Else
                        KPI1 = ""
                    End If
                    If Not IsDBNull(ds.Tables("object_attention_slides").Rows(0).Item("KPI2")) Then
                        KPI2 = ds.Tables("object_attention_slides").Rows(0).Item("KPI2")
                    Else
                        KPI2 = ""
                    End If

                    If Not IsDBNull(ds.Tables("object_attention_slides").Rows(0).Item("KPI3")) Then
                        KPI3 = ds.Tables("object_attention_slides").Rows(0).Item("KPI3")
                    Else
                        KPI3 = ""
                    End If

                    If Not IsDBNull(ds.Tables("object_attention_slides").Rows(0).Item("KPI4")) Then
                        KPI4 = ds.Tables("object_attention_slides").Rows(0).Item("KPI4")
                    Else
                        KPI4 = ""
                    End If
                End If

            End If 'end if not ds nothin

            ' Content types 1 to 4 each set their heading label, fill the KPIs and select their
            ' own tab. Any other value leaves the current tab unchanged and fills nothing.
            Select Case AlAttention(intSlide).Slide_content
                Case 1 '' order related (sorted by margin)
                    lblKPI1_heading.Text = AlAttention(intSlide).Heading
                    get_KPI(KPI1, KPI2, KPI3, KPI4)
                    fill_KPI(AlAttention(intSlide).Slide_content)
                    tabAttention.SelectTab(tabpKPI1) '' select orders and sort them on basis of imin for next order.
                Case 2 '' order related sorted on due date (action intesnity)
                    lblKPI2_heading.Text = AlAttention(intSlide).Heading
                    get_KPI(KPI1, KPI2, KPI3, KPI4)
                    fill_KPI(AlAttention(intSlide).Slide_content)
                    tabAttention.SelectTab(tabpKPI2)
                Case 3 '' general equipment alarm
                    lblKPI3_heading.Text = AlAttention(intSlide).Heading
                    get_KPI(KPI1, KPI2, KPI3, KPI4)
                    fill_KPI(AlAttention(intSlide).Slide_content)
                    tabAttention.SelectTab(tabpKPI3)
                Case 4 '' general fault message
                    lblKPI4_heading.Text = AlAttention(intSlide).Heading
                    get_KPI(KPI1, KPI2, KPI3, KPI4)
                    fill_KPI(AlAttention(intSlide).Slide_content)
                    tabAttention.SelectTab(tabpKPI4)
            End Select

        Catch ex As Exception
            ' Any failure, including the web service call, is logged and clears BolNetwork.
            logg("Error in load_kpi(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            BolNetwork = False

        End Try
    End Sub
End Class
