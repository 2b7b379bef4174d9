' Reads the report's options from the parsed XML dictionary into fields of the report class and
' then hands off to generate_report to build the output. prepare runs the base prepare, removes
' any earlier result file and logs the raw XML before reading any option. All reads sit inside one
' outer handler, so a failure in a read without its own handler ends with message 5166, a log line
' and a Bugsnag notification instead of a report. Most optional flags have their own handler that
' falls back to False, 0 or an empty string. Either message is stored in reportMessage and
' returned.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.IO

Partial Public Class clsReport_production_report_details
    Inherits clsReports

    Public Overrides Function prepare() As String
        'prepare the report parameters, settings and data objects
        'get from embedded dictionary

        MyBase.prepare()

        ' Holds either the text returned by generate_report or, after an exception, message 5166,
        ' and is copied to reportMessage on both paths.
        Dim strMessage_local As String
        strMessage_local = ""

        ' A file left from an earlier run is removed first. Errors are swallowed so that a locked
        ' or missing path does not stop the report from being prepared.
        Try
            If System.IO.File.Exists(strResultFile) Then
                System.IO.File.Delete(strResultFile)
            End If
        Catch ex As Exception

        End Try

        Try
            ' Logging is guarded separately so a logging failure cannot abort the run before any
            ' option is read.
            logg("xml: " + strXml_data, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception

        End Try

        Try
            ' Both datasets are cleared before any reads, so data from an earlier run on the same
            ' object is not kept if a read below fails.
            dsMachines = Nothing
            dsDataset = Nothing

            ' Each range bound arrives in one of two forms: a combo key whose value goes through
            ' get_value_in_string, or a "_ttv" key paired with a "_description" key. The
            ' description fields are assigned only in the "_ttv" branch, so in the combo branch
            ' they keep whatever value they already had.
            If dictXml.ContainsKey("cmbDepartment") Then
                strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbDepartment_to") Then
                strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbCategory_from") Then
                strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbCategory_to") Then
                strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbZone_from") Then
                strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbZone_to") Then
                strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If

            ' The shift bounds follow the same two-form rule as department, category and zone.
            ' These reads have no handler of their own, so any exception here goes to the outer
            ' handler.
            If dictXml.ContainsKey("cmbShift_from") Then
                intShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
            Else
                intShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
                strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbShift_to") Then
                intShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
            Else
                intShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
                strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
            End If

            ' The first 10 characters keep only the date part of the picker value, and the time
            ' comes from the separate _time tag. The joined string is converted to Date with the
            ' current culture. If either conversion fails, the error is passed on and the outer
            ' handler ends prepare with message 5166 instead of building the report.
            Try
                Dim dtStart1 As Date
                Dim dtStop1 As Date
                dtStart1 = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " " + (get_tag_from_dictionary("dtpStart_date_time", ""))
                dtStop1 = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " " + (get_tag_from_dictionary("dtpStop_date_time", ""))
                ' Both bounds are written back in the fixed "yyyy-MM-dd HH:mm:ss" form, so later
                ' code gets the same text whatever the current culture is. For example, a picker
                ' value whose first ten characters are the date, joined with a time tag of
                ' "06:30", becomes that date followed by " 06:30:00".
                strStart_date = dtStart1.ToString("yyyy-MM-dd HH:mm:ss")
                strStop_date = dtStop1.ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex As Exception
                ' Rethrows the same exception so that the outer handler sees it and the report is
                ' not generated with an empty date range.
                Throw
            End Try

            Try
                ' If the layout value cannot be read or converted, the layout is set to -1 instead
                ' of stopping the run.
                intReport_layout = get_tag_from_dictionary("ucReport_layout", "")
                Dim intTarget_devider_local As Integer
                intTarget_devider_local = intReport_layout

            Catch ex As Exception
                intReport_layout = -1

            End Try

            Try
                ' Builds a one-column table of machine object numbers, one row per item in the
                ' separated ccbeMachine string. Empty items are skipped: with separator S,
                ' "M1SM2S" splits into "M1", "M2" and "", so only two rows are added. A failure
                ' part way through is swallowed and keeps the rows already added.
                dsMachines = New DataSet
                dsMachines.Tables.Add("machines")
                dsMachines.Tables("machines").Columns.Add("object_no", GetType(String))

                strMachines = get_tag_from_dictionary("ccbeMachine", "")
                For Each strMachine_object_no_loc As String In Split(strMachines, strString_separator)
                    If strMachine_object_no_loc <> "" Then
                        dsMachines.Tables("machines").Rows.Add(strMachine_object_no_loc)
                    End If
                Next
            Catch ex As Exception

            End Try

            ' These five flags have no handler of their own, so a value that fails here ends
            ' prepare through the outer handler with message 5166. The flags read after them fall
            ' back to a default instead.
            bolShowOverview = get_tag_from_dictionary("ceShowOverview", "")
            bolShowQuantity = get_tag_from_dictionary("ceShowQuantity", "")
            bolShowOEE = get_tag_from_dictionary("ceShowOEE", "")
            bolShowStopReason = get_tag_from_dictionary("ceShowStopReason", "")
            bolShowPartInformation = get_tag_from_dictionary("ceShowPartInformation", "")

            ' From here on, each option has its own handler, so a missing or unconvertible value
            ' turns that option off (False, 0 or an empty string) without affecting the others.
            Try
                strExcelTemplate = get_tag_from_dictionary("cmbExcelTemplate", "")
            Catch ex As Exception
                strExcelTemplate = ""
            End Try

            Try
                bolShowQuantityAlternativeUnit = get_tag_from_dictionary("ceShowQuantityAlternativeUnit", "")
            Catch ex As Exception
                bolShowQuantityAlternativeUnit = False
            End Try

            Try
                bolShowOrderInfo = get_tag_from_dictionary("ceShowOrderInfo", "")
            Catch ex As Exception
                bolShowOrderInfo = False
            End Try

            Try
                bolShowOrderInfoAlternativeUnit = get_tag_from_dictionary("ceShowOrderInfoAlternativeUnit", "")
            Catch ex As Exception
                bolShowOrderInfoAlternativeUnit = False
            End Try

            Try
                bolShowStopNote = get_tag_from_dictionary("ceShowStopNote", "")
            Catch ex As Exception
                bolShowStopNote = False
            End Try

            Try
                bolShowShiftInformation = get_tag_from_dictionary("ceShowShiftInformation", "")
            Catch ex As Exception
                bolShowShiftInformation = False
            End Try

            Try
                bolShowBaseRolls = get_tag_from_dictionary("ceShowBaseRolls", "")
            Catch ex As Exception
                bolShowBaseRolls = False
            End Try


            Try
                bolShowBaseRollsShift = get_tag_from_dictionary("ceShowBaseRollsShift", "")
            Catch ex As Exception
                bolShowBaseRollsShift = False
            End Try

            Try
                bolShowProductionInfoAlternative = get_tag_from_dictionary("ceProductionInfoAlternative", "")
            Catch ex As Exception
                bolShowProductionInfoAlternative = False
            End Try

            Try
                bolShowPartInfoSimple = get_tag_from_dictionary("cePartInfoSimple", "")
            Catch ex As Exception
                bolShowPartInfoSimple = False
            End Try

            Try
                bolHandleLines = get_tag_from_dictionary("ceHandleLines", "")
            Catch ex As Exception
                bolHandleLines = False
            End Try

            Try
                bolShowProductionGraph = get_tag_from_dictionary("ceShowProductionGraph", "")
            Catch ex As Exception
                bolShowProductionGraph = False
            End Try

            Try
                bolShowTopXStopReasons = get_tag_from_dictionary("ceShowTopXStopReasons", "")
            Catch ex As Exception
                bolShowTopXStopReasons = False
            End Try

            ' A failed read sets the top-X count to 0, separately from its on/off flag.
            Try
                intShowTopXStopReasons = get_tag_from_dictionary("seShowTopXStopReasons", "")
            Catch ex As Exception
                intShowTopXStopReasons = 0
            End Try

            Try
                bolShowTopXScrapReasons = get_tag_from_dictionary("ceShowTopXScrapReasons", "")
            Catch ex As Exception
                bolShowTopXScrapReasons = False
            End Try

            Try
                intShowTopXScrapReasons = get_tag_from_dictionary("seShowTopXScrapReasons", "")
            Catch ex As Exception
                intShowTopXScrapReasons = 0
            End Try

            Try
                bolShowSummation = get_tag_from_dictionary("ceMachineSummation", "")
            Catch ex As Exception
                bolShowSummation = False
            End Try

            Try
                bolTargetSummation = get_tag_from_dictionary("ceTargetSummation", "")
            Catch ex As Exception
                bolTargetSummation = False
            End Try

            Try
                strTargetType = get_tag_from_dictionary("cbTarkgetType", "")
            Catch ex As Exception
                strTargetType = ""
            End Try

            Try
                bolShowStopsPerShift = get_tag_from_dictionary("ceStopsPerShift", "")
            Catch ex As Exception
                bolShowStopsPerShift = False
            End Try

            Try
                bolShowOeeBreakdownGraph = get_tag_from_dictionary("ceOeeBreakdownGraph", "")
            Catch ex As Exception
                bolShowOeeBreakdownGraph = False
            End Try



            Try
                ' If any of these three reads fails, both the flag and the chosen stop reason are
                ' reset, so the stop quantity part is switched off as a whole.
                bolShowStopQuantity = get_tag_from_dictionary("ceStopQuantityPerMachine", "")
                strStopQuantityStopReason = get_tag_from_dictionary("cbStopQuantityPerMachineStopReason", "")
                strStopQuantityStopDescription = get_tag_from_dictionary("cbStopQuantityPerMachineStopReason_description", "")
            Catch ex As Exception
                bolShowStopQuantity = False
                strStopQuantityStopReason = ""
            End Try

            Try
                ' The two manual-display flags share one handler, so a failure in either read
                ' turns both off.
                bolShowOEEMan = get_tag_from_dictionary("ceShowOEEMan", "")
                bolShowPartInformationMan = get_tag_from_dictionary("ceShowPartInformationMan", "")
            Catch ex As Exception
                bolShowOEEMan = False
                bolShowPartInformationMan = False
            End Try

            Try
                ' The part and part-type selections are kept as the raw separated strings. Unlike
                ' the machines, they are not split into a table here.
                strMultiSelectPart = get_tag_from_dictionary("ccbePart", "")
                strMultiSelectPartType = get_tag_from_dictionary("ccbePartType", "")
            Catch ex As Exception
                strMultiSelectPart = ""
                strMultiSelectPartType = ""
            End Try

            Try
                bolShowStopList = get_tag_from_dictionary("ceShowStopList", "")
            Catch ex As Exception
                bolShowStopList = False
            End Try

            ' The title read has no handler of its own. ReplaceTitlePlaceholders runs after every
            ' field above has been set, so anything it takes from them holds this run's values.
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ReplaceTitlePlaceholders()

            ' Reached only if no read without its own handler has thrown. Whatever text
            ' generate_report returns becomes the result of prepare.
            strMessage_local = generate_report()

        Catch ex As Exception
            ' Any exception from the reads above or from generate_report replaces the message with
            ' text 5166. The exception message is logged, a breadcrumb is left, and the exception
            ' is sent to Bugsnag.
            strMessage_local = tlFensavo.Tl(5166)
            logg("Exception in clsReport_production_report_details - prepare, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' reportMessage is set on both the success path and the error path, so it always matches
        ' the value returned.
        reportMessage = strMessage_local

        Return strMessage_local
    End Function
End Class
