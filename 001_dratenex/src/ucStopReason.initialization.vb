' Initialization part of a stop-reason user control. The constructor binds layout handlers to its
' four grids and loads translations. initialization() then records caller, machine and stop
' number, switches the control into one of three modes and hides the tab headers. Setting the stop
' number queries the web service for that stop's history and either keeps a copy with every row
' marked selected or raises bolAbortStartup. Setting the mode shows the loading page and retitles;
' only the uncoded-stops mode also starts a download.
Imports DevExpress.XtraEditors
Imports System.Web.Services.Protocols
Imports DevExpress.Utils

Partial Public Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IFont

    'handle dragable window

    'Source: http://www.vbforums.com/showthread.php?p=1599060#post1599060

    Private drag As Boolean = False

    ''' <summary>
    ''' Uncoded stops default to a 24-hour window, while the history view starts with no interval.
    ''' </summary>
    Private enmUncodedStopsInterval As frmetouch.stop_reason_history_alternative_interval = frmetouch.stop_reason_history_alternative_interval.twentyfour_hours

    Private enmHistoryStopsInterval As frmetouch.stop_reason_history_alternative_interval = frmetouch.stop_reason_history_alternative_interval.none

    Private intSelectedStop As Integer = 0

    Private bolHistory As Boolean = False

    Private intSelectedHistoricalStops As Integer = 0

    'layout handlers

    'translate tables

    Private ttTranslateTable As New Translate_Tables

    'stop reason page variables

    Private strSelectedStopReason As String = "No selection"
    Private strSelectedStopDescription As String = "No selection"

    'generell program variables

    Private strExternalCommand As String = ""

    ''' <summary>
    ''' Set by the stopNumber setter when the requested stop returns an empty history table; it is
    ''' public so code outside this class can check it after initialization.
    ''' </summary>
    Public bolAbortStartup As Boolean = False

    Public bolBackgroundDownload As Boolean = True

    Friend WithEvents dmDataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Maps a machine id to the data-manager request id, keeping only the first id recorded per
    ''' machine.
    ''' </summary>
    Private dictDataManagerID As New Dictionary(Of String, Integer)

    Public Sub New()
        InitializeComponent()

        ' Owner takes strUser as it stands when the constructor runs; initialization() assigns
        ' strUser only afterwards.
        lhUncodedStopsLayoutHandler = New Layout_Handler(gcUncodedStops)
        lhUncodedStopsLayoutHandler.Owner = strUser
        lhUncodedStopsLayoutHandler.function_name = "ucStopReasonsUncodedStopsTable"
        lhUncodedStopsLayoutHandler.custom_overview_menu_name = "table"

        lhStopReasonLayoutHandler = New Layout_Handler(gcStopReason)
        lhStopReasonLayoutHandler.Owner = strUser
        lhStopReasonLayoutHandler.function_name = "ucStopReasonsStopReasonTable"
        lhStopReasonLayoutHandler.custom_overview_menu_name = "table"

        lhStopGroupLayoutHandler = New Layout_Handler(gcStopGroup)
        lhStopGroupLayoutHandler.Owner = strUser
        lhStopGroupLayoutHandler.function_name = "ucStopReasonsStopGroupTable"
        lhStopGroupLayoutHandler.custom_overview_menu_name = "table"

        lhHistoryLaoyutHandler = New Layout_Handler(gcHistory)
        lhHistoryLaoyutHandler.Owner = strUser
        lhHistoryLaoyutHandler.function_name = "ucStopReasonsStopHistoryTable"
        lhHistoryLaoyutHandler.custom_overview_menu_name = "table"

        ttTranslateTable.load_translation()
        TranslateForm()
    End Sub

    Private Sub load_stopreasons(ByVal machine_id As String)
        Dim lstFilterVariables As New Dictionary(Of String, String)
        lstFilterVariables.Add("machine_id", machine_id)

        Dim dscDescriptor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificStopReason, False, lstFilterVariables)
        Dim intDatamanagerID As Integer = dmDataManager.loadData(dscDescriptor)
        ' The ContainsKey guard stops a repeat call for the same machine from throwing on Add, so
        ' the first request id stays recorded.
        If Not dictDataManagerID.ContainsKey(machine_id) Then dictDataManagerID.Add(machine_id, intDatamanagerID)

        dmDataManager.loadData(dscDescriptor)
    End Sub

    Private Property stopReasonFunction As enmStopReasonFunction
        Get
            Return srfStopReasonFunction
        End Get
        Set(value As enmStopReasonFunction)
            srfStopReasonFunction = value
            ' Every mode shows the loading page before retitling. translateTitle has no case for
            ' tabpLoading, so the title keeps its previous text.
            Select Case srfStopReasonFunction
                Case enmStopReasonFunction.uncodedStops

                    bolBackgroundDownload = True

                    ' Only this mode starts a download, after turning on background download.
                    startDownloadUncodedStops()

                    tabStopReason.SelectedTabPage = tabpLoading

                    translateTitle()
                Case enmStopReasonFunction.codeSpecificStop

                    tabStopReason.SelectedTabPage = tabpLoading

                    translateTitle()

                Case enmStopReasonFunction.codeCurrentStop

                    tabStopReason.SelectedTabPage = tabpLoading

                    translateTitle()
            End Select
        End Set
    End Property

    Private Property stopNumber As Integer
        Get
            Return intStopNumber
        End Get
        Set(ByVal value As Integer)
            intStopNumber = value


            Dim ds As DataSet
            ' A negative number or an empty MachineID skips the query. ds then stays Nothing,
            ' nothing below runs, and neither dsStopNoDS nor bolAbortStartup changes.
            If intStopNumber >= 0 AndAlso MachineID <> "" Then
                ds = objws.fensavo_get_extended_stop_reason_history_for_specific_stop_number(StrCompany_id, StrCompany_key, MachineID, intStopNumber)

            End If


            If ds IsNot Nothing Then
                If ds.Tables.Count > 0 Then
                    'check if current stop still runs
                    If ds.Tables(0).Rows.Count > 0 Then
                        ' Rows are marked on the copy, leaving the service result untouched; for
                        ' example, three history rows all get selected = 1.
                        dsStopNoDS = ds.Copy

                        For Each stop_row As DataRow In dsStopNoDS.Tables(0).Rows
                            stop_row("selected") = 1
                        Next

                    Else
                        ' A first table with no rows sets the abort flag, while a dataset with no
                        ' tables changes nothing.
                        bolAbortStartup = True
                    End If
                End If
            End If

        End Set
    End Property

    Public Sub updateFontSizeSmall() Implements IFont.updateFontSizeSmall
        For Each button As DevExpress.XtraBars.Docking2010.WindowsUIButton In wubpUncodedStopsButtonPanel.Buttons
            ' Only the uncoded-stops panel buttons are resized, each with a newly built Font.
            button.Appearance.Font = New Font(FontName, FontSizeSmall)
        Next
    End Sub

    Public Sub updateFontSizeMedium() Implements IFont.updateFontSizeMedium
    End Sub

    Public Sub updateFontSizeLarge() Implements IFont.updateFontSizeLarge
    End Sub

    Public Sub initialization(ByVal stopReasonCaller As enmStopReasonApplication, ByVal machine As String, ByVal user As String, ByVal stopReasonsFunction As enmStopReasonFunction, ByVal stopNumber As Integer, ByVal ds As DataSet)
        Caller = stopReasonCaller
        ' MachineID must be set before stopNumber, whose setter queries only when MachineID is
        ' non-empty. The stop data is therefore loaded before the mode setter shows the loading
        ' page.
        MachineID = machine
        Me.stopNumber = stopNumber
        If ds IsNot Nothing Then
            dsImportedDataset = ds.Copy
        End If
        stopReasonFunction = stopReasonsFunction
        strUser = user
        ' With the headers hidden, the pages change only through code such as the mode setter.
        tabStopReason.ShowTabHeader = DefaultBoolean.False
    End Sub

    Private Sub translateTitle()
        ' Pages are matched by Name; the stop-group and history pages use the same text.
        Select Case tabStopReason.SelectedTabPage.Name
            Case tabpUncodedStops.Name
                gcTitle.Text = tlFensavo.Tl(5882)
            Case tabpStopReason.Name
                gcTitle.Text = tlFensavo.Tl(2319)
            Case tabpStopGroup.Name
                gcTitle.Text = tlFensavo.Tl(5792)
            Case tabpHistory.Name
                gcTitle.Text = tlFensavo.Tl(5792)
        End Select
    End Sub
End Class
