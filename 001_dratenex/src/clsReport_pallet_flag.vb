''' <summary>
''' Builds a pallet flag report for one card, work order and operation, and decides whether printing
''' should go ahead. addReportSelectionControls defines the input fields, and ReadXMLVariables reads
''' their values back by the same keys. prepare runs ReadXMLVariables and then generateReport, so
''' the fields are filled before any service call. generateReport fetches the work order data,
''' optionally loads a stored layout, appends tables from up to five chosen SQL queries and one
''' pallet flag history row, then exports the report to PDF. Work order data and layouts are cached
''' in two Shared dictionaries that outlive each instance until ClearDictionaries runs, and
''' ShouldRunReportNow reads the same inputs to run an optional print-block query.
''' </summary>
Public Class clsReport_pallet_flag
    Inherits dratenex.clsReports

    Private strCardNo As String
    Private strWorkOrderNo As String
    Private strOpNo As String
    Private intNumberOfCopies
    Private dblProducedQuantity As Double
    Private dblScrapedQuantity As Double
    Private strUser As String
    Private intSqlQuery1 As Integer
    Private dsSqlQuery1 As DataSet
    Private intSqlQuery2 As Integer
    Private dsSqlQuery2 As DataSet
    Private intSqlQuery3 As Integer
    Private dsSqlQuery3 As DataSet
    Private intSqlQuery4 As Integer
    Private dsSqlQuery4 As DataSet
    Private intSqlQuery5 As Integer
    Private dsSqlQuery5 As DataSet
    Private intPrintBlockSqlQuery As Integer
    Private dsPrintBlockSqlQuery As DataSet
    Private intReport_layout As Integer
    ''' <summary>
    ''' Integer.MinValue means no history record is chosen. It matches the NoneValue of the history
    ''' combo box and the check in generateReport.
    ''' </summary>
    Private intPalletFlagHistoryRecordNo As Integer = Integer.MinValue
    Private dsPalletFlagHistory As DataSet
    ''' <summary>
    ''' Tag table passed to the SQL query service. AddSQLTags refills it, and dsSQLTags receives a
    ''' fresh copy before the queries run.
    ''' </summary>
    Private dtSQLTags As New DataTable
    Private dsSQLTags As New DataSet

    Private strCompany_id As String
    Private strCompany_key As String

    ''' <summary>
    ''' Shared by every instance, so a later report for the same card, work order and op reuses the
    ''' stored data without a service call. Entries stay until ClearDictionaries runs.
    ''' </summary>
    Private Shared dictCardNoworkOrderInfo As New Dictionary(Of String, DataSet) 'Key = cardNo, work order no and op no, Value = dataset.copy
    ''' <summary>
    ''' Holds whatever the last layout fetch returned for a layout record number, valid or not.
    ''' IsValid decides at lookup time whether the entry is used.
    ''' </summary>
    Private Shared dictRecordNoLayout As New Dictionary(Of Integer, DataSet) 'Key = record_no, Value = dataset.copy

    ''' <summary>
    ''' Empties both caches for all instances, so the next report fetches work order data and
    ''' layouts from the service again.
    ''' </summary>
    Public Shared Sub ClearDictionaries()
        dictCardNoworkOrderInfo.Clear()
        dictRecordNoLayout.Clear()
    End Sub

    Private palletFlagRow As DataRow

    ''' <summary>
    ''' palletFlagRow may be Nothing. When it is given, generateReport prints that row as the pallet
    ''' flag history instead of fetching a record by number. Passing bolClearDictionaries as True
    ''' drops every cached data set before this report runs.
    ''' </summary>
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean, Company_id As String, Company_key As String, bolClearDictionaries As Boolean, palletFlagRow As DataRow)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
        strCompany_id = Company_id
        strCompany_key = Company_key
        If bolClearDictionaries Then
            ClearDictionaries()
        End If
        Me.palletFlagRow = palletFlagRow
    End Sub

    ''' <summary>
    ''' Places the input controls on a grid where Point(x, y) gives the column and row.
    ''' intY_position moves down one row per line, so work order and op share row 1, and produced
    ''' and scrap quantity share row 3. Each control name is the key that ReadXMLVariables reads
    ''' back, so renaming one here needs the same change there.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intY_position As Integer = 0

        '-- user input items
        lstSelection_components.Add(New clsDataObjectContainer("txtCard_no", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(1767)))
        intY_position += 1
        lstSelection_components.Add(New clsDataObjectContainer("txtWork_order_no", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(67)))
        lstSelection_components.Add(New clsDataObjectContainer("txtOp_no", New Point(1, intY_position), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(1269)))
        intY_position += 1
        Dim seNumberOfCopies As New clsDataObjectContainer("seNumberOfCopies", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(1351))
        ' A minimum of 0 keeps the copies count from going negative.
        seNumberOfCopies.spinEditMinValue = 0
        lstSelection_components.Add(seNumberOfCopies)
        intY_position += 1
        Dim seProducedQuantity As New clsDataObjectContainer("seProducedQuantity", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(1282))
        lstSelection_components.Add(seProducedQuantity)

        Dim seScrapedQuantity As New clsDataObjectContainer("seScrapedQuantity", New Point(1, intY_position), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(1287))
        lstSelection_components.Add(seScrapedQuantity)

        intY_position += 1
        lstSelection_components.Add(New clsDataObjectContainer("txtUser", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(120)))
        intY_position += 1

        '- selecting layouts
        Dim ucReportLayout As New clsDataObjectContainer("ucReport_layout", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062))
        ucReportLayout.needXmlSchema = True
        lstSelection_components.Add(ucReportLayout)
        intY_position += 1

        '--- sql queries
        Dim cmbSqlQuery1 As New clsDataObjectContainer("cmbSqlQuery1", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(3285) & " 1")
        ' A None entry stores Integer.MinValue, which generateReport checks to skip this query
        ' entirely. Queries 2 to 5 repeat the same pattern.
        cmbSqlQuery1.AddNone = True
        cmbSqlQuery1.NoneValue = Integer.MinValue
        cmbSqlQuery1.columnSpan = 2
        cmbSqlQuery1.shouldUpdateXmlSchema = True
        lstSelection_components.Add(cmbSqlQuery1)
        intY_position += 1

        Dim cmbSqlQuery2 As New clsDataObjectContainer("cmbSqlQuery2", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(3285) & " 2")
        cmbSqlQuery2.AddNone = True
        cmbSqlQuery2.NoneValue = Integer.MinValue
        cmbSqlQuery2.columnSpan = 2
        cmbSqlQuery2.shouldUpdateXmlSchema = True
        lstSelection_components.Add(cmbSqlQuery2)
        intY_position += 1

        Dim cmbSqlQuery3 As New clsDataObjectContainer("cmbSqlQuery3", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(3285) & " 3")
        cmbSqlQuery3.AddNone = True
        cmbSqlQuery3.NoneValue = Integer.MinValue
        cmbSqlQuery3.columnSpan = 2
        cmbSqlQuery3.shouldUpdateXmlSchema = True
        lstSelection_components.Add(cmbSqlQuery3)
        intY_position += 1

        Dim cmbSqlQuery4 As New clsDataObjectContainer("cmbSqlQuery4", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(3285) & " 4")
        cmbSqlQuery4.AddNone = True
        cmbSqlQuery4.NoneValue = Integer.MinValue
        cmbSqlQuery4.columnSpan = 2
        cmbSqlQuery4.shouldUpdateXmlSchema = True
        lstSelection_components.Add(cmbSqlQuery4)
        intY_position += 1

        Dim cmbSqlQuery5 As New clsDataObjectContainer("cmbSqlQuery5", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(3285) & " 5")
        cmbSqlQuery5.AddNone = True
        cmbSqlQuery5.NoneValue = Integer.MinValue
        cmbSqlQuery5.columnSpan = 2
        cmbSqlQuery5.shouldUpdateXmlSchema = True
        lstSelection_components.Add(cmbSqlQuery5)
        intY_position += 1

        ' Unlike the five query combos, this one leaves shouldUpdateXmlSchema unset. Its result is
        ' read only by ShouldRunReportNow and is never added to the report data.
        Dim cmbPrintBlockSqlQuery As New clsDataObjectContainer("cmbPrintBlockSqlQuery", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(5478))
        cmbPrintBlockSqlQuery.AddNone = True
        cmbPrintBlockSqlQuery.NoneValue = Integer.MinValue
        cmbPrintBlockSqlQuery.columnSpan = 2
        lstSelection_components.Add(cmbPrintBlockSqlQuery)
        intY_position += 1

        ' The control name also serves as the key read in ReadXMLVariables and as a SQL tag name
        ' in AddSQLTags.
        Dim cmbPalletFlagHistory As New clsDataObjectContainer("pallet_flag_history_record_no", New Point(0, intY_position), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.PalletFlagHistory, tlFensavo.Tl(895))
        cmbPalletFlagHistory.AddNone = True
        cmbPalletFlagHistory.NoneValue = Integer.MinValue
        cmbPalletFlagHistory.columnSpan = 2
        lstSelection_components.Add(cmbPalletFlagHistory)
        intY_position += 1

    End Sub

    ''' <summary>
    ''' Base preparation runs first, then the inputs are read, and generateReport's text is
    ''' returned: empty on success, an error text otherwise. The result of ReadXMLVariables is not
    ''' checked, so a failed read still leads into generateReport with whatever values were already
    ''' set.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        ReadXMLVariables()
        prepare = generateReport()
    End Function

    ''' <summary>
    ''' Reads each selection value by its control name. Each numeric read sits in its own Try, so a
    ''' missing or unconvertible value falls back to a default (0, Integer.MinValue, or -1 for the
    ''' layout) without stopping the other reads. The three text reads are not wrapped, so a failure
    ''' there jumps to the outer Catch and skips every later value. Returns Nothing on success and
    ''' an error text on failure.
    ''' </summary>
    Private Function ReadXMLVariables() As String

        Try
            strCardNo = get_tag_from_dictionary("txtCard_no", "")
            strWorkOrderNo = get_tag_from_dictionary("txtWork_order_no", "")
            strOpNo = get_tag_from_dictionary("txtOp_no", "")
            Try
                intNumberOfCopies = get_tag_from_dictionary("seNumberOfCopies", "")
            Catch ex As Exception
                intNumberOfCopies = 0
            End Try
            Try
                ' Assigning to a Double converts the returned tag. A value that cannot be
                ' converted throws, and the Catch supplies 0.
                dblProducedQuantity = get_tag_from_dictionary("seProducedQuantity", "")
            Catch ex As Exception
                dblProducedQuantity = 0
            End Try
            Try
                dblScrapedQuantity = get_tag_from_dictionary("seScrapedQuantity", "")
            Catch ex As Exception
                dblScrapedQuantity = 0
            End Try
            Try
                strUser = get_tag_from_dictionary("txtUser", "")
            Catch ex As Exception
                strUser = ""
            End Try
            Try
                intSqlQuery1 = get_tag_from_dictionary("cmbSqlQuery1", "")
            Catch ex As Exception
                intSqlQuery1 = Integer.MinValue
            End Try
            Try
                intSqlQuery2 = get_tag_from_dictionary("cmbSqlQuery2", "")
            Catch ex As Exception
                intSqlQuery2 = Integer.MinValue
            End Try
            Try
                intSqlQuery3 = get_tag_from_dictionary("cmbSqlQuery3", "")
            Catch ex As Exception
                intSqlQuery3 = Integer.MinValue
            End Try
            Try
                intSqlQuery4 = get_tag_from_dictionary("cmbSqlQuery4", "")
            Catch ex As Exception
                intSqlQuery4 = Integer.MinValue
            End Try
            Try
                intSqlQuery5 = get_tag_from_dictionary("cmbSqlQuery5", "")
            Catch ex As Exception
                intSqlQuery5 = Integer.MinValue
            End Try
            Try
                intPrintBlockSqlQuery = get_tag_from_dictionary("cmbPrintBlockSqlQuery", "")
            Catch ex As Exception
                intPrintBlockSqlQuery = Integer.MinValue
            End Try
            Try
                intReport_layout = get_tag_from_dictionary("ucReport_layout", "")
            Catch ex As Exception
                ' -1 tells generateReport to skip loading a stored layout and keep the report's
                ' built-in one.
                intReport_layout = -1
            End Try
            Try
                intPalletFlagHistoryRecordNo = get_tag_from_dictionary("pallet_flag_history_record_no", "")
            Catch ex As Exception
                intPalletFlagHistoryRecordNo = Integer.MinValue
            End Try
        Catch ex As Exception
            logg("Exception occured in report clsReport_pallet_flag - prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            reportMessage = "Exception occured when generating report"
            ReadXMLVariables = "Exception occured when generating report"
            LeaveBreadCrumbs("Errors occurred clsReport_pallet_flag - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns empty text on success. The default set first is what the caller gets when the work
    ''' order lookup yields no valid data, because that branch sets only reportMessage.
    ''' </summary>
    Private Function generateReport() As String

        Dim dtNow As DateTime = Now
        generateReport = "Failed to generate the report, check the logg for more information"
        Try
            ' Tags are rebuilt from the current fields before any query runs. AddSQLTags also
            ' empties dsSQLTags, so the copy added later is its only table.
            AddSQLTags()
            dtNow = Now
            logg("clsReport_pallet_flag - generateReport, company_id: " & strCompany_id & ", company_key: " & strCompany_key & ", card_no: " & strCardNo & ", work_order_no: " & strWorkOrderNo & ", op: " & strOpNo, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            '--- get work order info
            Dim strWorkOrderInfoKey As String = strCardNo & vbTab & strWorkOrderNo & vbTab & strOpNo
            ' The key joins card, work order and op with tabs. For example, card A1, order 500 and
            ' op 10 give A1, tab, 500, tab, 10, and the tab keeps 1 plus 23 apart from 12 plus 3.
            If dictCardNoworkOrderInfo.ContainsKey(strWorkOrderInfoKey) Then
                dsDataset = dictCardNoworkOrderInfo(strWorkOrderInfoKey)
            End If
            If dsDataset Is Nothing Then
                dsDataset = objws.fensavo_get_object_work_order_pallet_flag_info(strCompany_id, strCompany_key, strCardNo, strWorkOrderNo, strOpNo, False)
            End If
            ' A Nothing placeholder is stored first and replaced with a copy only when the data is
            ' valid. Invalid results are therefore never cached, and the next call with this key
            ' reads Nothing and goes back to the service.
            If Not dictCardNoworkOrderInfo.ContainsKey(strWorkOrderInfoKey) Then dictCardNoworkOrderInfo.Add(strWorkOrderInfoKey, Nothing)
            dtNow = Now
            If ds_is_valid(dsDataset) Then

                ' A copy is cached because the query and history tables added below go into
                ' dsDataset itself.
                dictCardNoworkOrderInfo(strWorkOrderInfoKey) = dsDataset.Copy

                dtNow = Now
                Dim rptPallet_flag As New fensavo_report_pallet_flag

                '-- set layout
                If intReport_layout <> -1 Then
                    Dim dsRptLayout As DataSet

                    ' A cached layout is used only if IsValid accepts it. Otherwise the layout is
                    ' fetched by report name and layout record number.
                    If dictRecordNoLayout.ContainsKey(intReport_layout) Then dsRptLayout = dictRecordNoLayout(intReport_layout)
                    If Not IsValid(dsRptLayout) Then
                        dsRptLayout = objws.fensavo_get_specific_devexpress_report_layout(strCompany_id, strCompany_key, strReport_name, intReport_layout)
                    End If

                    If ds_is_valid(dsRptLayout) Then
                        ' A DBNull cell yields Nothing, so no layout is loaded and the built-in
                        ' one stays.
                        Dim layout_byte() As Byte = IIf(IsDBNull(dsRptLayout.Tables(0).Rows(0).Item("report_layout")), Nothing, dsRptLayout.Tables(0).Rows(0).Item("report_layout"))

                        Dim layout_stream As IO.MemoryStream

                        If layout_byte IsNot Nothing Then
                            layout_stream = New IO.MemoryStream(layout_byte)
                            ' Position 0 makes LoadLayout read from the start of the stream.
                            layout_stream.Position = 0
                            rptPallet_flag.LoadLayout(layout_stream)
                        End If
                    End If

                    ' The fetched or cached set is stored back even when invalid, and the IsValid
                    ' check decides on the next call whether to fetch again.
                    If Not dictRecordNoLayout.ContainsKey(intReport_layout) Then dictRecordNoLayout.Add(intReport_layout, Nothing)
                    dictRecordNoLayout(intReport_layout) = dsRptLayout
                End If

                ' Header captions are set in code after the layout step. The date is the time of
                ' printing in yyyy-MM-dd HH:mm:ss form.
                rptPallet_flag.lblDate_header.Text = tlFensavo.Tl(5337)
                rptPallet_flag.lblDate.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                rptPallet_flag.lblOur_part_no.Text = tlFensavo.Tl(5338)
                rptPallet_flag.lblCustomer_part_no.Text = tlFensavo.Tl(5339)
                rptPallet_flag.lblPart_description.Text = tlFensavo.Tl(2510)
                rptPallet_flag.lblWork_order_no.Text = tlFensavo.Tl(2832)
                rptPallet_flag.lblEmployee.Text = tlFensavo.Tl(578)
                rptPallet_flag.lblPallet_no.Text = tlFensavo.Tl(5340)
                rptPallet_flag.lblMachine.Text = tlFensavo.Tl(1)
                rptPallet_flag.lblGood_qty.Text = tlFensavo.Tl(1282)

                ' AddSQLTags emptied dsSQLTags, so this adds the single SQL_tags table. Adding a
                ' second table with that name to the same DataSet would throw.
                dsSQLTags.Tables.Add(dtSQLTags.Copy)

                '-- Kundspecifika queries
                If intSqlQuery1 <> Integer.MinValue Then
                    ' The first result table is renamed after its combo box and copied into
                    ' dsDataset, because a DataTable can belong to only one DataSet. A query that
                    ' returns no table adds nothing.
                    dsSqlQuery1 = objws.fensavo_execute_sql_with_tags_16_1_54(strCompany_id, strCompany_key, intSqlQuery1, dsSQLTags)
                    If dsSqlQuery1 IsNot Nothing AndAlso dsSqlQuery1.Tables.Count > 0 Then
                        dsSqlQuery1.Tables(0).TableName = "cmbSqlQuery1"
                        dsDataset.Tables.Add(dsSqlQuery1.Tables(0).Copy)
                    End If
                End If

                If intSqlQuery2 <> Integer.MinValue Then
                    dsSqlQuery2 = objws.fensavo_execute_sql_with_tags_16_1_54(strCompany_id, strCompany_key, intSqlQuery2, dsSQLTags)
                    If dsSqlQuery2 IsNot Nothing AndAlso dsSqlQuery2.Tables.Count > 0 Then
                        dsSqlQuery2.Tables(0).TableName = "cmbSqlQuery2"
                        dsDataset.Tables.Add(dsSqlQuery2.Tables(0).Copy)
                    End If
                End If

                If intSqlQuery3 <> Integer.MinValue Then
                    dsSqlQuery3 = objws.fensavo_execute_sql_with_tags_16_1_54(strCompany_id, strCompany_key, intSqlQuery3, dsSQLTags)
                    If dsSqlQuery3 IsNot Nothing AndAlso dsSqlQuery3.Tables.Count > 0 Then
                        dsSqlQuery3.Tables(0).TableName = "cmbSqlQuery3"
                        dsDataset.Tables.Add(dsSqlQuery3.Tables(0).Copy)
                    End If
                End If

                If intSqlQuery4 <> Integer.MinValue Then
                    dsSqlQuery4 = objws.fensavo_execute_sql_with_tags_16_1_54(strCompany_id, strCompany_key, intSqlQuery4, dsSQLTags)
                    If dsSqlQuery4 IsNot Nothing AndAlso dsSqlQuery4.Tables.Count > 0 Then
                        dsSqlQuery4.Tables(0).TableName = "cmbSqlQuery4"
                        dsDataset.Tables.Add(dsSqlQuery4.Tables(0).Copy)
                    End If
                End If

                If intSqlQuery5 <> Integer.MinValue Then
                    dsSqlQuery5 = objws.fensavo_execute_sql_with_tags_16_1_54(strCompany_id, strCompany_key, intSqlQuery5, dsSQLTags)
                    If dsSqlQuery5 IsNot Nothing AndAlso dsSqlQuery5.Tables.Count > 0 Then
                        dsSqlQuery5.Tables(0).TableName = "cmbSqlQuery5"
                        dsDataset.Tables.Add(dsSqlQuery5.Tables(0).Copy)
                    End If
                End If

                ' A row passed to the constructor takes precedence over the chosen history record
                ' number, so at most one pallet_flag_history table is added.
                If palletFlagRow IsNot Nothing Then
                    ' Clone copies only the schema and ImportRow copies the row, so the caller's
                    ' row and table stay untouched when scrap_qty is added.
                    Dim palletFlagTable As DataTable = palletFlagRow.Table.Clone()
                    palletFlagTable.ImportRow(palletFlagRow)
                    palletFlagTable.TableName = "pallet_flag_history"
                    dsDataset.Tables.Add(palletFlagTable)

                    Try
                        ' scrap_qty is added as a text column holding the entered scrap quantity;
                        ' for example, 2.5 is stored in every row. If the column already exists,
                        ' Add throws and the empty Catch leaves the table as it is.
                        dsDataset.Tables("pallet_flag_history").Columns.Add("scrap_qty")
                        For Each row As DataRow In dsDataset.Tables("pallet_flag_history").Rows
                            row("scrap_qty") = dblScrapedQuantity
                        Next
                    Catch ex As Exception

                    End Try

                ElseIf intPalletFlagHistoryRecordNo <> Integer.MinValue Then
                    ' Fetched only when no row was passed and a record number was chosen. An empty
                    ' result leaves the report without a history table.
                    dsPalletFlagHistory = objws.fensavo_get_pallet_flag_history_by_record_no(strCompany_id, strCompany_key, intPalletFlagHistoryRecordNo, False)
                    If dsPalletFlagHistory IsNot Nothing AndAlso dsPalletFlagHistory.Tables.Count > 0 Then
                        dsPalletFlagHistory.Tables(0).TableName = "pallet_flag_history"
                        dsDataset.Tables.Add(dsPalletFlagHistory.Tables(0).Copy)
                        Try
                            dsDataset.Tables("pallet_flag_history").Columns.Add("scrap_qty")
                            For Each row As DataRow In dsDataset.Tables("pallet_flag_history").Rows
                                row("scrap_qty") = dblScrapedQuantity
                            Next
                        Catch ex As Exception

                        End Try
                    End If
                End If

                ' The report binds to dsDataset with all the added tables and writes its PDF into
                ' msMemory_stream.
                rptPallet_flag.DataSource = dsDataset
                rptPallet_flag.ExportToPdf(msMemory_stream)
                rptReport = rptPallet_flag

                generateReport = ""
            Else
                ' With no valid work order data, the user gets a translated message, the details
                ' go to the log, and the return value stays the default failure text.
                reportMessage = tlFensavo.Tl(5450)
                logg("clsReport_pallet_flag - generateReport fensavo_get_object_work_order_pallet_flag_info generated no data with input company_id: " & strCompany_id & ", company_key: " & strCompany_key & ", card_no: " & strCardNo & ", work_order_no: " & strWorkOrderNo & ", op: " & strOpNo, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

        Catch ex As Exception
            ' Any exception is logged, sent to Bugsnag and returned as a fixed error text.
            logg("Exception occured in report clsReport_pallet_flag - generateReport, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            reportMessage = "Exception occured when generating report"
            generateReport = "Exception occured when generating report"
            LeaveBreadCrumbs("Errors occurred clsReport_pallet_flag - generateReport", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the tag table that the SQL queries receive: the query record numbers, the history
    ''' record number, card, work order and op. Clearing the tables of dsSQLTags here lets callers
    ''' add a fresh SQL_tags copy each time.
    ''' </summary>
    Private Sub AddSQLTags()
        'add tags to datatable here
        dtSQLTags.Clear()
        dsSQLTags.Clear()
        dsSQLTags.Tables.Clear()
        ' Unset selections pass Integer.MinValue as their tag value.
        add_or_update_sql_tag("sql_query1", intSqlQuery1, dtSQLTags)
        add_or_update_sql_tag("sql_query2", intSqlQuery2, dtSQLTags)
        add_or_update_sql_tag("sql_query3", intSqlQuery3, dtSQLTags)
        add_or_update_sql_tag("sql_query4", intSqlQuery4, dtSQLTags)
        add_or_update_sql_tag("sql_query5", intSqlQuery5, dtSQLTags)
        add_or_update_sql_tag("pallet_flag_history_record_no", intPalletFlagHistoryRecordNo, dtSQLTags)
        add_or_update_sql_tag("card_no", strCardNo, dtSQLTags)
        add_or_update_sql_tag("work_order_no", strWorkOrderNo, dtSQLTags)
        add_or_update_sql_tag("op_number", strOpNo, dtSQLTags)
        dtSQLTags.TableName = "SQL_tags"
    End Sub

    ''' <summary>
    ''' Returns the empty-data schema: the work order set fetched with blank keys and the schema
    ''' flag set to True, plus the pallet_flag_history table with a scrap_qty column, mirroring the
    ''' history table that generateReport adds. The history table is added only when both calls
    ''' return at least one table.
    ''' </summary>
    Public Overrides Function GetDsWithXmlSchema() As DataSet
        GetDsWithXmlSchema = objws.fensavo_get_object_work_order_pallet_flag_info(strCompany_id, strCompany_key, "", "", "", True)

        Dim dsPalletFlagHistory As DataSet = objws.fensavo_get_pallet_flag_history_by_record_no(strCompany_id, strCompany_key, Integer.MinValue, True)

        If GetDsWithXmlSchema IsNot Nothing AndAlso GetDsWithXmlSchema.Tables.Count > 0 AndAlso dsPalletFlagHistory IsNot Nothing AndAlso dsPalletFlagHistory.Tables.Count > 0 Then
            dsPalletFlagHistory.Tables(0).TableName = "pallet_flag_history"
            GetDsWithXmlSchema.Tables.Add(dsPalletFlagHistory.Tables(0).Copy)
            Try
                GetDsWithXmlSchema.Tables("pallet_flag_history").Columns.Add("scrap_qty")
            Catch ex As Exception

            End Try
        End If
    End Function

    ''' <summary>
    ''' Reads the inputs and tags itself, so it can run before prepare, and returns True when no
    ''' print-block query is chosen. Otherwise printing goes ahead only when the first cell of the
    ''' first row is 0; a DBNull cell counts as 1 and blocks, and a value such as 3 also blocks. A
    ''' result with no table returns False, and an empty table throws on Rows(0), which the Catch
    ''' turns into False.
    ''' </summary>
    Public Function ShouldRunReportNow() As Boolean
        Try
            ReadXMLVariables()
            AddSQLTags()
            ' AddSQLTags has just cleared dsSQLTags, so one SQL_tags table is added.
            ' generateReport clears and adds it again, so calling both in turn does not duplicate
            ' the table.
            dsSQLTags.Tables.Add(dtSQLTags.Copy)

            If intPrintBlockSqlQuery <> Integer.MinValue Then
                dsPrintBlockSqlQuery = objws.fensavo_execute_sql_with_tags_16_1_54(strCompany_id, strCompany_key, intPrintBlockSqlQuery, dsSQLTags)
                If dsPrintBlockSqlQuery IsNot Nothing AndAlso dsPrintBlockSqlQuery.Tables.Count > 0 AndAlso IIf(IsDBNull(dsPrintBlockSqlQuery.Tables(0).Rows(0).Item(0)), 1, dsPrintBlockSqlQuery.Tables(0).Rows(0).Item(0)) = 0 Then
                    Return True
                Else
                    logg("Checking if we should block print, flag set to false", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            logg("error occured while Checking if we should block print, flag set to false, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_pallet_flag - ShouldRunReportNow", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            Return False
        End Try
    End Function

End Class
