' Loads the KPI records that match a group, level and date filter from the web service into AlKPI,
' then refreshes the KPI display and its trend symbols. load_KPI_show resets the paging counters
' and turns each row of "object_KPI_transactions_view" into a KPI object, filling in defaults for
' null columns. It then clears the display, and only when at least one KPI was loaded does it fill
' the values, fetch a trend for each KPI and paint the trend icons. load_KPI_trend must run before
' fill_KPI_trend, because the icons are chosen from the Trend values it stores. fill_KPI_trend
' writes one icon per KPI into AlKPI_controls slots 80 upward, taking KPIs in order from a
' computed start position.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts

Partial Public Class frmKPI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's display controls by position, with entries 80 to 99 used by fill_KPI_trend
    ''' as the 20 trend-icon slots. Its elements are Object, so .Image and .visible are reached
    ''' late-bound and fail at run time if an entry lacks them.
    ''' </summary>
    Private Property AlKPI_controls As New ArrayList


    ''' <summary>
    ''' All six filter arguments go unchanged to the web service call. Results replace AlKPI, and
    ''' together with the shared counters they drive both fill methods.
    ''' </summary>
    Private Sub load_KPI_show(ByVal group_id As String, ByVal a_level As String, ByVal b_level As String, ByVal c_level As String, ByVal stakeholder_level As String, ByVal process_level As String)


        BolNetwork = True 'ti permette di attivare Database Link e CAD

        ' The counters are reset before the call, so a failed or empty load leaves a zero-length
        ' page rather than the previous one.
        intShow_total = 0
        intShow_first = 0
        intShow_last = 0
        AlKPI.Clear()

        Dim ds_faults As DataSet
        Dim intResults As Integer
        Dim i As Integer

        Try

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ' The result is read only through its "object_KPI_transactions_view" table.
            ' dteKPI_date is the shared date filter.
            ds_faults = objws.fensavo_get_KPI_2_6_C(StrCompany_id, StrCompany_key, 1, "", group_id, a_level, b_level, c_level, stakeholder_level, process_level, dteKPI_date, "")

            ' When the service returns Nothing, AlKPI stays empty, the message comes from
            ' tlFensavo.Tl(555) and the display is only emptied below.
            If Not ds_faults Is Nothing Then
                intResults = ds_faults.Tables("object_KPI_transactions_view").Rows.Count
                intShow_total = intResults
                ' The page is capped at 20, matching the 20 icon slots: 7 rows give intShow_last =
                ' 7, and 35 rows give 20 with intShow_total = 35.
                If intResults < 20 Then
                    intShow_last = intResults
                Else
                    intShow_last = 20
                End If

                ' dr is never read; each field is fetched through Rows(i), and i starts at 0 and
                ' advances once per iteration, so Rows(i) is always the row dr points at.
                For Each dr As DataRow In ds_faults.Tables("object_KPI_transactions_view").Rows
                    Dim KPI_obj As KPI
                    KPI_obj = New KPI

                    ' A null record number is stored as -1.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("record_no")) Then
                        KPI_obj.Record_no = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("record_no")
                    Else
                        KPI_obj.Record_no = -1
                    End If

                    KPI_obj.Code = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("code")
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("KPI_description")) Then
                        KPI_obj.Description = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("KPI_description")
                    Else
                        KPI_obj.Description = ""
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("symbol")) Then
                        KPI_obj.Symbol = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("symbol")
                    Else
                        KPI_obj.Symbol = ""
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target")) Then
                        KPI_obj.Target = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target")
                    Else
                        KPI_obj.Target = 0
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("transactions_target")) Then
                        KPI_obj.Transactions_target = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("transactions_target")
                    Else
                        KPI_obj.Transactions_target = 0
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("unit")) Then
                        KPI_obj.Unit = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("unit")
                    Else
                        KPI_obj.Unit = ""
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("notes")) Then
                        KPI_obj.Notes = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("notes")
                    Else
                        KPI_obj.Notes = ""
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("owner")) Then
                        KPI_obj.Owner = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("owner")
                    Else
                        KPI_obj.Owner = ""
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("owner2")) Then
                        KPI_obj.Owner2 = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("owner2")
                    Else
                        KPI_obj.Owner2 = ""
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("group_id")) Then
                        KPI_obj.Group = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("group_id")
                    Else
                        KPI_obj.Group = ""
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("group_description")) Then
                        KPI_obj.Group_description = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("group_description")
                    Else
                        KPI_obj.Group_description = ""
                    End If

                    ' With no else branch, a null KPI_date leaves the new object's default date,
                    ' and that value is later sent to the trend request.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("KPI_date")) Then
                        KPI_obj.KPI_date = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("KPI_date")
                    End If

                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("type")) Then
                        KPI_obj.Type_id = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("type")
                    Else
                        KPI_obj.Type_id = ""
                    End If

                    ' A null value is stored as -1.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("value")) Then
                        KPI_obj.Value = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("value")
                    Else
                        KPI_obj.Value = -1
                    End If

                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("transactions_target")) Then
                        KPI_obj.Transactions_target = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("transactions_target")
                    Else
                        KPI_obj.Transactions_target = 0
                    End If

                    ' Show_value defaults to 12 and is passed as the last argument of the per-KPI
                    ' trend request in load_KPI_trend.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("show_value")) Then
                        KPI_obj.Show_value = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("show_value")
                    Else
                        KPI_obj.Show_value = 12
                    End If

                    ' All three colours default to "Black" when the column is null.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target_color")) Then
                        KPI_obj.Target_color = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target_color")
                    Else
                        KPI_obj.Target_color = "Black"
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("trend_color")) Then
                        KPI_obj.Trend_color = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("trend_color")
                    Else
                        KPI_obj.Trend_color = "Black"
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("value_color")) Then
                        KPI_obj.Value_color = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("value_color")
                    Else
                        KPI_obj.Value_color = "Black"
                    End If
                    ' Min_y and Max_y default to 0 and 100 when the columns are null.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("min_y")) Then
                        KPI_obj.Min_y = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("min_y")
                    Else
                        KPI_obj.Min_y = 0
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("max_y")) Then
                        KPI_obj.Max_y = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("max_y")
                    Else
                        KPI_obj.Max_y = 100
                    End If
                    ' Value_should_be decides icon colour in fill_KPI_trend. When True, a positive
                    ' trend is drawn red; when False, a negative trend is drawn red.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("value_should_be")) Then
                        KPI_obj.Value_should_be = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("value_should_be")
                    Else
                        KPI_obj.Value_should_be = True
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("formula_decimals")) Then
                        KPI_obj.Decimals_in_formula = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("formula_decimals")
                    Else
                        KPI_obj.Decimals_in_formula = 0
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("has_target")) Then
                        KPI_obj.Has_target = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("has_target")
                    Else
                        KPI_obj.Has_target = True
                    End If
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("symbol_type")) Then
                        KPI_obj.Symbol_type = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("symbol_type")
                    Else
                        KPI_obj.Symbol_type = ""
                    End If

                    ' Target_type is kept as a string, and "1" is its default.
                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target_type")) Then
                        KPI_obj.Target_type = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target_type")
                    Else
                        KPI_obj.Target_type = "1"
                    End If

                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target_limit")) Then
                        KPI_obj.Target_limit = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("target_limit")
                    Else
                        KPI_obj.Target_limit = 0
                    End If

                    If Not IsDBNull(ds_faults.Tables("object_KPI_transactions_view").Rows(i)("get_average_from_mother")) Then
                        KPI_obj.Get_average_from_mother = ds_faults.Tables("object_KPI_transactions_view").Rows(i)("get_average_from_mother")
                    Else
                        KPI_obj.Get_average_from_mother = False
                    End If

                    ' AlKPI keeps the row order of the view. Both fill methods address it by
                    ' position, so the order decides which slot shows which KPI.
                    AlKPI.Add(KPI_obj)
                    i = i + 1
                Next
                StrMessage = ""
            Else
                StrMessage = tlFensavo.Tl(555)
            End If

            ' The display is always emptied, even when nothing was loaded, so leftovers from an
            ' earlier filter never remain on screen.
            empty_KPI_show()
            If AlKPI.Count <> 0 Then
                ' With up and down both False, the fill starts from the first KPI.
                fill_KPI_show(intShow_total, False, False)

                ' Lets the form repaint the values before load_KPI_trend makes one blocking web
                ' request per KPI.
                Application.DoEvents()

                load_KPI_trend()
                ' up and down are False, so start_post keeps its initial 0 and icons are drawn
                ' from the first KPI onward.
                fill_KPI_trend(intShow_total, False, False)
            End If

        Catch ex As Exception
            ' Failures are only logged; StrMessage is not updated here.
            logg("Error load_KPI_show(), " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores a trend figure in each KPI of AlKPI, in list order. If one request throws, the loop
    ''' stops and later KPIs keep whatever Trend they already had.
    ''' </summary>
    Private Sub load_KPI_trend()

        Try

            Dim intResults As Integer = AlKPI.Count

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            For i As Integer = 0 To intResults - 1
                Dim poi_trend As Double
                ' Each request is keyed by the KPI's code and date and by its Show_value.
                poi_trend = objws.fensavo_get_KPI_trend_2_6_B(StrCompany_id, StrCompany_key, AlKPI(i).Code, AlKPI(i).KPI_date, AlKPI(i).Show_value)

                AlKPI(i).Trend = poi_trend
            Next
        Catch ex As Exception
            'non lasciare .message in strmessage, causa blocchi
            logg("Error load_KPI_trend(), " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' number_of_posts sets how many slots are filled. up and down choose a paging direction, and
    ''' first and last jump to either end.
    ''' </summary>
    Private Sub fill_KPI_trend(ByVal number_of_posts As Integer, ByVal up As Boolean, ByVal down As Boolean, Optional ByVal first As Boolean = False, Optional ByVal last As Boolean = False)
        Dim i As Integer = 0


        Dim empty_posts_number As Integer
        Dim k As Integer
        Dim start_post As Integer
        Dim strImage_path As String

        ' Icon files are resolved against the current working directory, not the executable's
        ' folder, so a changed working directory breaks every Image.FromFile below.
        strImage_path = Directory.GetCurrentDirectory() & "\images\"

        Try
            'VERIFICA PARAMETRI DI RICERCA
            If down = True Then
                ' Paging down to the last page shows the final 20: with intShow_total = 35,
                ' start_post = 15 and KPIs 15 to 34 are drawn. Otherwise it starts at
                ' intShow_first, clamped to the total.
                If last Then
                    start_post = intShow_total - 20
                Else
                    start_post = intShow_first
                    If start_post > intShow_total Then
                        start_post = intShow_total
                    End If
                End If
            End If
            ' This is tested after the down block, so when both flags are True, the up settings
            ' overwrite start_post.
            If up = True Then
                If first Then
                    start_post = 0
                Else
                    start_post = intShow_first
                    If start_post <= 0 Then
                        start_post = 0
                    End If
                End If

            End If

            'decide da quale posizione iniziare
            i = start_post

            ' Slots beyond the KPI count are skipped rather than filled. For 7 posts,
            ' empty_posts_number = 13 and the loop runs k = 80 to 86.
            If number_of_posts < 20 Then
                empty_posts_number = 20 - number_of_posts
            Else
                empty_posts_number = 0
            End If

            ' k walks the slot indexes and i walks AlKPI from start_post, so slot 80 + n shows KPI
            ' start_post + n.
            For k = 80 To 99 - empty_posts_number
                Dim img As Image
                ' The previous image is kept so it can be disposed after the slot gets its new
                ' one.
                Dim imgOld As Image = AlKPI_controls(k).Image
                ' For this orientation, a negative trend is red and a zero or positive trend is
                ' green. The value -999999 is excluded from the red test, so it falls through to
                ' the no_element icon.
                If AlKPI(i).Value_should_be = False Then
                    If AlKPI(i).Trend < 0 AndAlso AlKPI(i).Trend <> -999999 Then
                        ' A Symbol_type other than "trafficlight" or "shape" leaves the slot's
                        ' image and visibility unchanged in the coloured cases.
                        If AlKPI(i).Symbol_type = "trafficlight" Then
                            img = Image.FromFile(strImage_path & "trafficlight_red_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        ElseIf AlKPI(i).Symbol_type = "shape" Then
                            img = Image.FromFile(strImage_path & "shape_red_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        End If


                    ElseIf AlKPI(i).Trend >= 0 Then
                        If AlKPI(i).Symbol_type = "trafficlight" Then
                            img = Image.FromFile(strImage_path & "trafficlight_green_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        ElseIf AlKPI(i).Symbol_type = "shape" Then
                            img = Image.FromFile(strImage_path & "shape_green_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        End If


                    ElseIf AlKPI(i).Trend = -999999 Then
                        img = Image.FromFile(strImage_path & "no_element_32_32.png")
                        AlKPI_controls(k).Image = img
                        AlKPI_controls(k).visible = True
                    Else
                        img = Image.FromFile(strImage_path & "no_element_32_32.png")
                        AlKPI_controls(k).Image = img
                        AlKPI_controls(k).visible = True
                    End If
                    i = i + 1
                Else

                    ' Here a positive trend is red. -999999 is tested before "<= 0", so it gets
                    ' the no_element icon instead of green.
                    If AlKPI(i).Trend > 0 Then
                        If AlKPI(i).Symbol_type = "trafficlight" Then
                            img = Image.FromFile(strImage_path & "trafficlight_red_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        ElseIf AlKPI(i).Symbol_type = "shape" Then
                            img = Image.FromFile(strImage_path & "shape_red_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        End If
                    ElseIf AlKPI(i).Trend = -999999 Then
                        img = Image.FromFile(strImage_path & "no_element_32_32.png")
                        AlKPI_controls(k).Image = img
                        AlKPI_controls(k).visible = True
                    ElseIf AlKPI(i).Trend <= 0 Then
                        If AlKPI(i).Symbol_type = "trafficlight" Then
                            img = Image.FromFile(strImage_path & "trafficlight_green_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        ElseIf AlKPI(i).Symbol_type = "shape" Then
                            img = Image.FromFile(strImage_path & "shape_green_32_32.png")
                            AlKPI_controls(k).Image = img
                            AlKPI_controls(k).visible = True
                        End If

                    Else
                        img = Image.FromFile(strImage_path & "no_element_32_32.png")
                        AlKPI_controls(k).Image = img
                        AlKPI_controls(k).visible = True

                    End If

                    i = i + 1

                End If
                ' The old image is disposed only when it was actually replaced, which releases its
                ' GDI+ resources and the file handle that Image.FromFile holds.
                If imgOld IsNot Nothing AndAlso imgOld IsNot AlKPI_controls(k).Image Then imgOld.Dispose()
            Next
        Catch ex As Exception
            ' Errors are logged, and slots drawn before the failure keep their new icons.
            logg("Error fill_KPI_trend(), " + ex.Message)
        End Try


    End Sub

End Class
