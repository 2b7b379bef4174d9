' Defines a production-detail report on top of clsReports: the constructor passes its eight
' arguments straight to the base and turns on the settings button, and addReportSelectionControls
' describes the selection form as data. Each selection control is a clsDataObjectContainer
' appended to the inherited lstSelection_components list, carrying a control name, a Point
' position, a control kind, a data type and a caption from tlFensavo.Tl. Positions use X of 0 or 1
' and a Y row counter that begins after the standard date-and-time controls and grows by one per
' row, so entries sharing a Y sit side by side. The private fields hold range codes and
' descriptions, dates, a layout number and many display switches with their starting values.
Partial Public Class clsReport_production_report_details
    Inherits clsReports

    ''' <summary>
    ''' Department, zone, category and machine are each kept as a from/to code pair plus a from/to
    ''' description pair, all as String.
    ''' </summary>
    Private strDepartment_from As String
    Private strDepartment_to As String
    Private strDepartment_description_from As String
    Private strDepartment_description_to As String
    Private strZone_from As String
    Private strZone_to As String
    Private strZone_description_from As String
    Private strZone_description_to As String
    Private strCategory_from As String
    Private strCategory_to As String
    Private strCategory_description_from As String
    Private strCategory_description_to As String
    Private strMachine_from As String
    Private strMachine_to As String
    Private strMachine_description_from As String
    Private strMachine_description_to As String
    ''' <summary>
    ''' Shift bounds are Integer, unlike the String codes of the other dimensions, so they compare
    ''' numerically rather than as text; their descriptions stay String.
    ''' </summary>
    Private intShift_from As Integer
    Private intShift_to As Integer
    Private strShift_description_from As String
    Private strShift_description_to As String
    ''' <summary>
    ''' Start and stop dates are held as String, not Date, so any date arithmetic needs a parse
    ''' first.
    ''' </summary>
    Private strStart_date As String
    Private strStop_date As String
    ''' <summary>
    ''' Integer layout number; with no initializer it starts at 0.
    ''' </summary>
    Private intReport_layout As Integer
    Private strMachines As String
    ''' <summary>
    ''' A DataSet field next to the String machine field; both start as Nothing.
    ''' </summary>
    Private dsMachines As DataSet
    ''' <summary>
    ''' The first thirteen switches have explicit defaults: overview, quantity, OEE, stop reason,
    ''' part information and machine information start True, and the rest up to the
    ''' base-roll-per-shift switch start False.
    ''' </summary>
    Private bolShowOverview As Boolean = True
    Private bolShowQuantity As Boolean = True
    Private bolShowQuantityAlternativeUnit As Boolean = False
    Private bolShowOEE As Boolean = True
    Private bolShowStopReason As Boolean = True
    Private bolShowPartInformation As Boolean = True
    Private bolShowMachineInformation As Boolean = True
    Private bolShowOrderInfo As Boolean = False
    Private bolShowOrderInfoAlternativeUnit As Boolean = False
    Private bolShowStopNote As Boolean = False
    Private bolShowShiftInformation As Boolean = False
    Private bolShowBaseRolls As Boolean = False
    Private bolShowBaseRollsShift As Boolean = False
    ''' <summary>
    ''' From here on no Boolean has an initializer, so each starts False; the Integer counts start
    ''' at 0 and the Strings start as Nothing.
    ''' </summary>
    Private bolShowPartInfoSimple As Boolean
    Private bolShowProductionInfoAlternative As Boolean
    Private bolHandleLines As Boolean
    Private bolShowProductionGraph As Boolean
    Private bolShowTopXStopReasons As Boolean
    ''' <summary>
    ''' Count paired with the top-X stop-reason switch; it is a separate Integer, so the switch and
    ''' the number are set independently.
    ''' </summary>
    Private intShowTopXStopReasons As Integer
    Private bolShowTopXScrapReasons As Boolean
    ''' <summary>
    ''' Same switch-plus-count pairing as the stop reasons above, here for scrap reasons.
    ''' </summary>
    Private intShowTopXScrapReasons As Integer
    Private bolShowSummation As Boolean
    Private bolTargetSummation As Boolean
    ''' <summary>
    ''' Target type is held as a String, matching the StaticData combo built from
    ''' CreateListOfTargetTypes in the selection setup.
    ''' </summary>
    Private strTargetType As String
    Private bolShowStopsPerShift As Boolean
    Private bolShowOeeBreakdownGraph As Boolean
    Private bolShowStopQuantity As Boolean
    ''' <summary>
    ''' Code and description of the single stop reason chosen for the stop-quantity view; the
    ''' matching combo offers a none entry whose value is "-".
    ''' </summary>
    Private strStopQuantityStopReason As String
    Private strStopQuantityStopDescription As String
    Private bolShowOEEMan As Boolean
    Private bolShowPartInformationMan As Boolean
    ''' <summary>
    ''' Part and part-type selections are Strings, matching the multi-select part popup and
    ''' part-type checked combo on the form.
    ''' </summary>
    Private strMultiSelectPart As String
    Private strMultiSelectPartType As String
    Private bolShowStopList As Boolean
    ''' <summary>
    ''' Selected Excel template; the template combo's none entry has an empty string as its value.
    ''' </summary>
    Private strExcelTemplate As String

    ' Temp result fil (excel)
    Private strResultFile As String = IIf(System.IO.Directory.GetCurrentDirectory.EndsWith(System.IO.Path.DirectorySeparatorChar), System.IO.Directory.GetCurrentDirectory, System.IO.Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar) + "user_files" + System.IO.Path.DirectorySeparatorChar + "report_production_report_detailed.xlsx"

    ''' <summary>
    ''' Every argument is forwarded to MyBase.New unchanged and in the same order, so this class
    ''' adds no argument checks of its own.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        ' Set after the base constructor has run, so it replaces whatever value the base assigned
        ' to bolShowSettingsButton.
        bolShowSettingsButton = True
    End Sub

    ''' <summary>
    ''' Builds this report's selection list in order: the order of the Add calls is the order of
    ''' lstSelection_components, and each row is placed by the intY counter, which must be raised
    ''' once per row after its last entry.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        ' The standard date-and-time controls are added first and the returned Integer is the
        ' first free row; for example, if it returns 3, the layout selector lands on row 3 and the
        ' stop-list check box on row 22, twenty rows in all and 34 entries.
        Dim intY As Integer = add_selection_standard_controls("date_and_time", "CheckedComboBoxEdit", True, False, False)

        Dim clsUcReportLayoutContainer As clsDataObjectContainer
        ' Layout selector alone in column 0 of the first free row; data type None, so it is not
        ' bound to a data source.
        clsUcReportLayoutContainer = New clsDataObjectContainer("ucReport_layout", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062))
        lstSelection_components.Add(clsUcReportLayoutContainer)
        ' Raised here because nothing else shares the layout row; skipping this raise would put
        ' the next entry on the same row.
        intY = intY + 1

        Dim clsReportCheckEditContainer As clsDataObjectContainer
        ' Check edits follow one pattern: name, position, CheckEdit kind, no data type, caption,
        ' then an initial checked state; this one starts checked, the same as the overview field's
        ' default.
        clsReportCheckEditContainer = New clsDataObjectContainer("ceShowOverview", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5273))
        clsReportCheckEditContainer.checkEditChecked = True
        lstSelection_components.Add(clsReportCheckEditContainer)
        intY = intY + 1

        Dim clsReportCheckEditProductionAmountContainer As clsDataObjectContainer
        ' No raise of intY after this entry, so the alternative-unit check edit below shares this
        ' row in column 1.
        clsReportCheckEditProductionAmountContainer = New clsDataObjectContainer("ceShowQuantity", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5274))
        clsReportCheckEditProductionAmountContainer.checkEditChecked = True
        lstSelection_components.Add(clsReportCheckEditProductionAmountContainer)

        Dim clsReportCheckEditProductionAmountAlternativeUnitContainer As clsDataObjectContainer
        ' Column 1 of the quantity row, starting unchecked.
        clsReportCheckEditProductionAmountAlternativeUnitContainer = New clsDataObjectContainer("ceShowQuantityAlternativeUnit", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6250))
        clsReportCheckEditProductionAmountAlternativeUnitContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditProductionAmountAlternativeUnitContainer)
        intY = intY + 1

        Dim clsReportCheckEditOEEContainer As clsDataObjectContainer
        ' OEE starts checked in column 0, with its OEEMan partner unchecked in column 1 of the
        ' same row.
        clsReportCheckEditOEEContainer = New clsDataObjectContainer("ceShowOEE", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7189))
        clsReportCheckEditOEEContainer.checkEditChecked = True
        lstSelection_components.Add(clsReportCheckEditOEEContainer)
        Dim clsReportCheckEditOEEManContainer As clsDataObjectContainer
        clsReportCheckEditOEEManContainer = New clsDataObjectContainer("ceShowOEEMan", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7184))
        clsReportCheckEditOEEManContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditOEEManContainer)
        intY = intY + 1

        Dim clsReportCheckEditPartInformationContainer As clsDataObjectContainer
        ' Part information starts checked; its PartInformationMan partner starts unchecked beside
        ' it.
        clsReportCheckEditPartInformationContainer = New clsDataObjectContainer("ceShowPartInformation", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5289))
        clsReportCheckEditPartInformationContainer.checkEditChecked = True
        lstSelection_components.Add(clsReportCheckEditPartInformationContainer)
        Dim clsReportCheckEditPartInformationManContainer As clsDataObjectContainer
        clsReportCheckEditPartInformationManContainer = New clsDataObjectContainer("ceShowPartInformationMan", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7180))
        clsReportCheckEditPartInformationManContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditPartInformationManContainer)
        intY = intY + 1

        Dim clsReportCheckEditStopReasonContainer As clsDataObjectContainer
        ' Stop reason starts checked; the stop-note check edit beside it starts unchecked.
        clsReportCheckEditStopReasonContainer = New clsDataObjectContainer("ceShowStopReason", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5276))
        clsReportCheckEditStopReasonContainer.checkEditChecked = True
        lstSelection_components.Add(clsReportCheckEditStopReasonContainer)
        Dim clsReportCheckEditStopNoteContainer As clsDataObjectContainer
        clsReportCheckEditStopNoteContainer = New clsDataObjectContainer("ceShowStopNote", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6240))
        clsReportCheckEditStopNoteContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditStopNoteContainer)
        intY = intY + 1

        Dim clsReportCheckEditOrderInfoContainer As clsDataObjectContainer
        ' Both order-info entries start unchecked; the alternative-unit one sits in column 1.
        clsReportCheckEditOrderInfoContainer = New clsDataObjectContainer("ceShowOrderInfo", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6251))
        clsReportCheckEditOrderInfoContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditOrderInfoContainer)
        Dim clsReportCheckEditOrderInfoAlternativeUnitContainer As clsDataObjectContainer
        clsReportCheckEditOrderInfoAlternativeUnitContainer = New clsDataObjectContainer("ceShowOrderInfoAlternativeUnit", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6253))
        clsReportCheckEditOrderInfoAlternativeUnitContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditOrderInfoAlternativeUnitContainer)
        intY = intY + 1

        Dim clsExcelTemplateContainer As clsDataObjectContainer
        ' Combo of data type ExcelTemplate; AddNone adds a none entry whose value is an empty
        ' string, unlike the "-" none value of the stop-reason combo further down.
        clsExcelTemplateContainer = New clsDataObjectContainer("cmbExcelTemplate", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ExcelTemplate, tlFensavo.Tl(4412))
        clsExcelTemplateContainer.AddNone = True
        clsExcelTemplateContainer.NoneValue = ""
        lstSelection_components.Add(clsExcelTemplateContainer)
        intY = intY + 1

        Dim clsReportCheckEditShiftInfoContainer As clsDataObjectContainer
        ' Shift information takes a whole row to itself, so intY is raised right after it.
        clsReportCheckEditShiftInfoContainer = New clsDataObjectContainer("ceShowShiftInformation", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6553))
        clsReportCheckEditShiftInfoContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShiftInfoContainer)
        intY = intY + 1

        Dim clsReportCheckEditBaseRollsContainer As clsDataObjectContainer
        ' Base rolls and base rolls per shift share one row, both unchecked.
        clsReportCheckEditBaseRollsContainer = New clsDataObjectContainer("ceShowBaseRolls", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6569))
        clsReportCheckEditBaseRollsContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditBaseRollsContainer)
        Dim clsReportCheckEditBaseRollsShiftContainer As clsDataObjectContainer
        clsReportCheckEditBaseRollsShiftContainer = New clsDataObjectContainer("ceShowBaseRollsShift", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7667))
        clsReportCheckEditBaseRollsShiftContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditBaseRollsShiftContainer)
        intY = intY + 1

        Dim clsReportCheckEditProductionInfoAlternativeContainer As clsDataObjectContainer
        ' Alternative production info in column 0 and simple part info in column 1, both
        ' unchecked.
        clsReportCheckEditProductionInfoAlternativeContainer = New clsDataObjectContainer("ceProductionInfoAlternative", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6568))
        clsReportCheckEditProductionInfoAlternativeContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditProductionInfoAlternativeContainer)
        Dim clsReportCheckEditPartInfoSimpleContainer As clsDataObjectContainer
        clsReportCheckEditPartInfoSimpleContainer = New clsDataObjectContainer("cePartInfoSimple", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6555))
        clsReportCheckEditPartInfoSimpleContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditPartInfoSimpleContainer)
        intY = intY + 1

        Dim clsReportCheckEditHandleLinesContainer As clsDataObjectContainer
        ' From this row on the counter is raised with +=, which has the same effect as intY = intY
        ' + 1.
        clsReportCheckEditHandleLinesContainer = New clsDataObjectContainer("ceHandleLines", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6712))
        clsReportCheckEditHandleLinesContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditHandleLinesContainer)
        Dim clsReportCheckEditShowProductionGraphContainer As clsDataObjectContainer
        clsReportCheckEditShowProductionGraphContainer = New clsDataObjectContainer("ceShowProductionGraph", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6713))
        clsReportCheckEditShowProductionGraphContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShowProductionGraphContainer)
        intY += 1

        Dim clsReportCheckEditShowTopXStopReasonsContainer As clsDataObjectContainer
        ' Check edit in column 0 and a spin edit in column 1 of the same row, so the top-X switch
        ' and its count are entered side by side.
        clsReportCheckEditShowTopXStopReasonsContainer = New clsDataObjectContainer("ceShowTopXStopReasons", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6710))
        clsReportCheckEditShowTopXStopReasonsContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShowTopXStopReasonsContainer)

        Dim clsReportSeShowTopXStopReasonsContainer As clsDataObjectContainer
        ' SpinEdit kind with data type None; the count it supplies is separate from the check edit
        ' beside it.
        clsReportSeShowTopXStopReasonsContainer = New clsDataObjectContainer("seShowTopXStopReasons", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(6711))
        clsReportSeShowTopXStopReasonsContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportSeShowTopXStopReasonsContainer)
        intY += 1

        Dim clsReportCheckEditShowTopXScrapReasonsContainer As clsDataObjectContainer
        ' Same check-edit-plus-spin-edit layout as the stop-reason row, for scrap reasons.
        clsReportCheckEditShowTopXScrapReasonsContainer = New clsDataObjectContainer("ceShowTopXScrapReasons", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6714))
        clsReportCheckEditShowTopXScrapReasonsContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShowTopXScrapReasonsContainer)

        Dim clsReportSeShowTopXScrapReasonsContainer As clsDataObjectContainer
        clsReportSeShowTopXScrapReasonsContainer = New clsDataObjectContainer("seShowTopXScrapReasons", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(6715))
        clsReportSeShowTopXScrapReasonsContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportSeShowTopXScrapReasonsContainer)
        intY += 1

        Dim clsReportCheckEditShowSummationContainer As clsDataObjectContainer
        ' Summation check edit alone on its row, starting unchecked.
        clsReportCheckEditShowSummationContainer = New clsDataObjectContainer("ceMachineSummation", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(3710))
        clsReportCheckEditShowSummationContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShowSummationContainer)
        intY += 1

        Dim clsReportCheckEditTargetSummationContainer As clsDataObjectContainer
        ' Target summation in column 0; the target-type combo sits in column 1 of the same row.
        clsReportCheckEditTargetSummationContainer = New clsDataObjectContainer("ceTargetSummation", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7100))
        clsReportCheckEditTargetSummationContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditTargetSummationContainer)

        Dim clsTargetTypeContainer As clsDataObjectContainer
        ' StaticData combo whose items come from CreateListOfTargetTypes instead of a data lookup;
        ' the control name is spelled cbTarkgetType and must be kept that way wherever it is
        ' looked up.
        clsTargetTypeContainer = New clsDataObjectContainer("cbTarkgetType", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(6980))
        clsTargetTypeContainer.listOfData = CreateListOfTargetTypes()
        ' Output format string "{t}" is passed to the container as-is.
        clsTargetTypeContainer.OutputFormatString = "{t}"
        lstSelection_components.Add(clsTargetTypeContainer)
        intY += 1

        Dim clsReportCheckEditShowStopsPerShiftContainer As clsDataObjectContainer
        ' Stops per shift in column 0 and the OEE breakdown graph in column 1, both unchecked.
        clsReportCheckEditShowStopsPerShiftContainer = New clsDataObjectContainer("ceStopsPerShift", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7128))
        clsReportCheckEditShowStopsPerShiftContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShowStopsPerShiftContainer)

        Dim clsReportCheckEditShowOeeBreakdownGraphContainer As clsDataObjectContainer
        clsReportCheckEditShowOeeBreakdownGraphContainer = New clsDataObjectContainer("ceOeeBreakdownGraph", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7130))
        clsReportCheckEditShowOeeBreakdownGraphContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShowOeeBreakdownGraphContainer)
        intY += 1

        Dim clsReportCheckEditStopQuantityPerMachineContainer As clsDataObjectContainer
        ' Stop-quantity check edit in column 0, with a StopReason combo in column 1 for picking
        ' the reason.
        clsReportCheckEditStopQuantityPerMachineContainer = New clsDataObjectContainer("ceStopQuantityPerMachine", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(2772))
        clsReportCheckEditStopQuantityPerMachineContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditStopQuantityPerMachineContainer)

        Dim clsReportCbStopQuantityPerMachineContainer As clsDataObjectContainer
        clsReportCbStopQuantityPerMachineContainer = New clsDataObjectContainer("cbStopQuantityPerMachineStopReason", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StopReason, tlFensavo.Tl(423))
        ' The none entry's value is "-" and its caption is a separate tlFensavo.Tl text given
        ' through NoneDescription.
        clsReportCbStopQuantityPerMachineContainer.AddNone = True
        clsReportCbStopQuantityPerMachineContainer.NoneValue = "-"
        clsReportCbStopQuantityPerMachineContainer.NoneDescription = tlFensavo.Tl(3479)
        lstSelection_components.Add(clsReportCbStopQuantityPerMachineContainer)
        intY += 1

        Dim clsReportCcbePartContainer As clsDataObjectContainer
        ' Part picker is a PopupContainerEdit bound to Part data and the part-type picker a
        ' CheckedComboBoxEdit bound to PartType; neither sets a checked state.
        clsReportCcbePartContainer = New clsDataObjectContainer("ccbePart", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.PopupContainerEdit, clsData.enmDataType.Part, tlFensavo.Tl(84))
        lstSelection_components.Add(clsReportCcbePartContainer)

        Dim clsReportCcbePartTypeContainer As clsDataObjectContainer
        clsReportCcbePartTypeContainer = New clsDataObjectContainer("ccbePartType", New Drawing.Point(1, intY), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.PartType, tlFensavo.Tl(2965))
        lstSelection_components.Add(clsReportCcbePartTypeContainer)
        intY += 1

        Dim clsReportCheckEditShowStopListContainer As clsDataObjectContainer
        ' Stop-list check edit is the last row, starting unchecked; new rows go after it, with
        ' their own raise of intY.
        clsReportCheckEditShowStopListContainer = New clsDataObjectContainer("ceShowStopList", New Drawing.Point(0, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7438))
        clsReportCheckEditShowStopListContainer.checkEditChecked = False
        lstSelection_components.Add(clsReportCheckEditShowStopListContainer)
        intY += 1

    End Sub

End Class
