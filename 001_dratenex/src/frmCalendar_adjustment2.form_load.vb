' Sets up a calendar adjustment form with a standard tab, an admin tab and a week planner tab,
' each with its own grid whose layout is stored per user. The constructor wires one layout handler
' per grid and removes the admin tab for non-admin users, and the Load event fills the object type
' list, the default times and the translated captions. Reference data arrives as events from the
' shared data manager. Each data type reloads its combo box only when its timestamp changes, and
' once all seven data sets are present the lookup dictionaries are built and the calendar is
' refreshed a single time. Closing the form detaches it from the data manager.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmCalendar_adjustment2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set from the constructor argument and decides whether the admin tab stays on the form.
    ''' </summary>
    Private admin As Boolean = False
    ''' <summary>
    ''' These lookups are filled by create_dictionaries only after every reference data set has
    ''' arrived (see dataManager_dataLoaded). The first four are keyed by String and the last four
    ''' by Integer.
    ''' </summary>
    Private dictDepartments As New Dictionary(Of String, String)
    Private dictCategories As New Dictionary(Of String, String)
    Private dictZones As New Dictionary(Of String, String)
    Private dictMachines As New Dictionary(Of String, String)
    Private dictTypes As New Dictionary(Of Integer, String)
    Private dictShifts As New Dictionary(Of Integer, String)
    Private dictCalendars As New Dictionary(Of Integer, String)
    Private dictLines As New Dictionary(Of Integer, String)
    ''' <summary>
    ''' One handler per grid (standard, admin, week planner), each created and configured in the
    ''' constructor.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    Private WithEvents lhLayout_handler_admin As Layout_Handler
    Private WithEvents lhLayout_handler_week_planner As Layout_Handler
    ''' <summary>
    ''' Bound to the shared usFensavo.dataManager, so its dataLoaded events reach this form through
    ''' the Handles clause until the field is set to Nothing on close.
    ''' </summary>
    Friend WithEvents dataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Guards the one-time build of the dictionaries and the calendar refresh once all data has
    ''' loaded.
    ''' </summary>
    Private bolCalendarLoaded As Boolean = False
    Private bolStarted As Boolean = False
    Private bolUpdating As Boolean = False
    Private bolWeekPlannerFirstTimeLoaded As Boolean = False
    Private bolWeekPlannerFirstTimeLoadedCalendarSelected As Boolean = False
    ''' <summary>
    ''' Sunday-based week, because DayOfWeek counts Sunday as 0. On a Wednesday (3), startOfWeek is
    ''' Today minus 3 days, the Sunday at midnight, and endOfWeek is Today plus 4 days minus one
    ''' second, Saturday 23:59:59. These Object fields are computed with late binding.
    ''' </summary>
    Private dayOfWeek As Object = CInt(Today.DayOfWeek)
    Private startOfWeek As Object = Today.AddDays(-1 * dayOfWeek)
    Private endOfWeek As Object = Today.AddDays(7 - dayOfWeek).AddSeconds(-1)

    ''' <summary>
    ''' The admin flag must be stored and the tab removed after InitializeComponent, because the tab
    ''' controls only exist from that point.
    ''' </summary>
    Public Sub New(admin As Boolean)
        InitializeComponent()

        Me.admin = admin
        If Not admin Then
            tabCalendar.TabPages.Remove(tabpAdmin)
        End If

        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()

        ' Each handler is tied to one grid and saves layouts under the current user as Owner. The
        ' function_name keeps the three grids' layouts apart.
        lhLayout_handler = New Layout_Handler(gcCalendar)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "client_calendar_adjustment_table"
        lhLayout_handler.custom_overview_menu_name = "table"

        lhLayout_handler_admin = New Layout_Handler(gcAdmin)
        lhLayout_handler_admin.Owner = usFensavo.Username
        lhLayout_handler_admin.function_name = "client_calendar_adjustment_admin_table"
        lhLayout_handler_admin.custom_overview_menu_name = "table"

        lhLayout_handler_week_planner = New Layout_Handler(gcWeekPlanner)
        lhLayout_handler_week_planner.Owner = usFensavo.Username
        lhLayout_handler_week_planner.function_name = "client_calendar_adjustment_week_planner"
        lhLayout_handler_week_planner.custom_overview_menu_name = "table"
        ' Only the week planner grid gets the check/uncheck-all option.
        lhLayout_handler_week_planner.bolCheckUncheckAll = True

        ' The week planner settings are read only while wpsSettings is Nothing; otherwise the
        ' existing settings are kept.
        If wpsSettings Is Nothing Then
            ReadWeekPlannerSettings()
        End If
    End Sub

#Region "Functions and subs"

    ''' <summary>
    ''' Runs from the Load event, before the captions are translated.
    ''' </summary>
    Private Sub InitializeForm()
        cbxObject_type.Properties.Items.Clear()
        ' The ids 1 to 7 identify the object type. Ids 2 to 7 use the same text entries as the
        ' department, zone, category, machine, calendar and line labels set in translate_form.
        cbxObject_type.Properties.Items.Add(New TextToID(1, tlFensavo.Tl(274)))
        cbxObject_type.Properties.Items.Add(New TextToID(2, tlFensavo.Tl(2)))
        cbxObject_type.Properties.Items.Add(New TextToID(3, tlFensavo.Tl(331)))
        cbxObject_type.Properties.Items.Add(New TextToID(4, tlFensavo.Tl(332)))
        cbxObject_type.Properties.Items.Add(New TextToID(5, tlFensavo.Tl(17)))
        cbxObject_type.Properties.Items.Add(New TextToID(6, tlFensavo.Tl(18)))
        cbxObject_type.Properties.Items.Add(New TextToID(7, tlFensavo.Tl(939)))

        ' Preselects the entry with id 1.
        cbxObject_type.SelectedIndex = 0

        deStart_time.DateTime = Now()
        teStart_time.Time = Now()
        deEnd_time.DateTime = Now()
        teEnd_time.Time = Now()

        bolStarted = True

        ' Monday-based week, unlike the Sunday-based fields. On a Wednesday (3), weekStart is
        ' Today plus (-3 + 1) = -2 days, the Monday, and weekEnd is Today plus 5 days minus one
        ' second, Sunday 23:59:59.
        Dim currentDayOfWeek As Object = CInt(Today.DayOfWeek)
        Dim weekStart As Object = Today.AddDays(-1 * currentDayOfWeek + 1)
        Dim weekEnd As Object = Today.AddDays(7 - currentDayOfWeek + 1).AddSeconds(-1)

        deWeekPlannerStartTime.DateTime = CType(weekStart, DateTime)
        teWeekPlannerStartTime.Time = CType(weekStart, DateTime)
        deWeekPlannerStopTime.DateTime = CType(weekEnd, DateTime)
        teWeekPlannerStopTime.Time = CType(weekEnd, DateTime)
    End Sub

    ''' <summary>
    ''' The combo items and default times are set before the captions are translated.
    ''' </summary>
    Private Sub load_form() Handles MyBase.Load
        InitializeForm()

        translate_form()
    End Sub

    ''' <summary>
    ''' Each caption is looked up by number in tlFensavo. Several controls share one entry, such as
    ''' both check editors, or the admin tab and the edit button.
    ''' </summary>
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(4017)
        tabpAdmin.Text = tlFensavo.Tl(506)
        tabpStandard.Text = tlFensavo.Tl(516)
        tabpCalendar.Text = tlFensavo.Tl(18)

        ceStandard.Text = tlFensavo.Tl(4019)
        ceAdmin.Text = tlFensavo.Tl(4019)

        lblCalendar.Text = tlFensavo.Tl(18)
        lblObject_type.Text = tlFensavo.Tl(3152)
        lblStart_time.Text = tlFensavo.Tl(51)
        lblEnd_time.Text = tlFensavo.Tl(53)
        lblShift_code.Text = tlFensavo.Tl(250)
        lblDepartment.Text = tlFensavo.Tl(2)
        lblZone.Text = tlFensavo.Tl(331)
        lblCategory.Text = tlFensavo.Tl(332)
        lblMachine.Text = tlFensavo.Tl(17)
        lblLine.Text = tlFensavo.Tl(939)

        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnCreate.Text = tlFensavo.Tl(515)
        btnApply_adjustment.Text = tlFensavo.Tl(6777)

        lblWeekPlannerCalendar.Text = tlFensavo.Tl(18)
        ' This label joins two translated entries with a slash.
        lblWeekPlannerLineNo.Text = tlFensavo.Tl(1) & "/" & tlFensavo.Tl(939)
        lblWeekPlannerStartTime.Text = tlFensavo.Tl(51)
        lblWeekPlannerStopTime.Text = tlFensavo.Tl(53)

        btnWeekPlannerLoadData.Text = tlFensavo.Tl(1980)
        btnWeekPlannerUpdate.Text = tlFensavo.Tl(169)

        lblUseSmartSelection.Text = tlFensavo.Tl(7075)
        tabpWeekPlanning.Text = tlFensavo.Tl(7074)
    End Sub

    ''' <summary>
    ''' Stamps scCalendar.Start with the current local time in sortable 24-hour form.
    ''' </summary>
    Public Sub load_complete()
        scCalendar.Start = Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Called for each data set the data manager delivers. Each branch reloads its controls only if
    ''' its timestamp is still the default date (nothing loaded yet) or differs from the delivered
    ''' tmsLastUpdate, so repeated deliveries of unchanged data are ignored.
    ''' </summary>
    Private Sub dataManager_dataLoaded(data As clsData) Handles dataManager.dataLoaded
        Select Case data.getDataType()
            Case clsData.enmDataType.Department
                If tmsDepartment = CDate(Nothing) OrElse tmsDepartment <> data.tmsLastUpdate Then
                    tmsDepartment = data.tmsLastUpdate
                    dsDepartments = data.getData()
                    load_combobox(cbxDepartment, dsDepartments)
                End If
            Case clsData.enmDataType.Zone
                If tmsZones = CDate(Nothing) OrElse tmsZones <> data.tmsLastUpdate Then
                    tmsZones = data.tmsLastUpdate
                    dsZones = data.getData()
                    load_combobox(cbxZone, dsZones)
                End If
            Case clsData.enmDataType.Category
                If tmsCategories = CDate(Nothing) OrElse tmsCategories <> data.tmsLastUpdate Then
                    tmsCategories = data.tmsLastUpdate
                    dsCategories = data.getData()
                    load_combobox(cbxCategory, dsCategories)
                End If
            Case clsData.enmDataType.Machine
                If tmsMachines = CDate(Nothing) OrElse tmsMachines <> data.tmsLastUpdate Then
                    tmsMachines = data.tmsLastUpdate
                    dsMachines = data.getData()
                    load_machines(cbxMachine, dsMachines)
                    ' Machine lines depend on both machines and calendars, so LoadMachineLines
                    ' runs again whenever either of them changes.
                    LoadMachineLines()
                End If
            Case clsData.enmDataType.Shift
                If tmsShifts = CDate(Nothing) OrElse tmsShifts <> data.tmsLastUpdate Then
                    tmsShifts = data.tmsLastUpdate
                    dsShifts = data.getData()
                    load_shifts(cbxShift_code, dsShifts)
                End If
            Case clsData.enmDataType.Calendar
                If tmsCalendar = CDate(Nothing) OrElse tmsCalendar <> data.tmsLastUpdate Then
                    tmsCalendar = data.tmsLastUpdate
                    dsCalendar = data.getData()
                    ' The same calendar data feeds both the adjustment combo and the week planner
                    ' combo before the calendar saved in the file is selected.
                    load_calendars(cmbCalendar, dsCalendar)
                    load_calendars(cmbWeekPlannerCalendar, dsCalendar)
                    SelectCalendarFromFile()
                    LoadMachineLines()
                End If
            Case clsData.enmDataType.MachineLine
                If tmsLine = CDate(Nothing) OrElse tmsLine <> data.tmsLastUpdate Then
                    tmsLine = data.tmsLastUpdate
                    dsLine = data.getData()
                    load_line(cmbLine, data)
                End If
        End Select

        ' Runs after every event, but passes only once: the first time all seven data sets are
        ' non-null. bolCalendarLoaded then blocks any later rebuild of the dictionaries by this
        ' path.
        If Not bolCalendarLoaded AndAlso Not dsDepartments Is Nothing AndAlso Not dsZones Is Nothing AndAlso Not dsCategories Is Nothing AndAlso _
            Not dsMachines Is Nothing AndAlso Not dsShifts Is Nothing AndAlso Not dsCalendar Is Nothing AndAlso Not dsLine Is Nothing Then
            create_dictionaries()
            update_calendar()
            bolCalendarLoaded = True
        End If
    End Sub

    ''' <summary>
    ''' Restore the gridView of a gridControl. If there is no current layout-settings, the necessary columns will apear visible
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            Dim starttime_load1 As DateTime = Now
            ' load_settings is skipped when either argument is Nothing. The lhLayout_handler
            ' parameter shadows the field of the same name, so the handler passed in is used.
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then lhLayout_handler.load_settings()
            Dim starttime_load2 As DateTime = Now
            ' Every grid checks the same usFensavo.Overview_xml_filename path.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                Dim myGridView As GridView = CType(gcTable.ViewCollection(0), GridView)
                create_unbound_columns(myGridView)
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                'no xml-file present, so define columns
                Dim myGridView As GridView = CType(gcTable.ViewCollection(0), GridView)
                create_unbound_columns(myGridView)

                ' Without a saved layout, every column is hidden and then only the six listed
                ' below are shown, in a fixed order.
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In myGridView.Columns
                    column.Visible = False
                Next
                With myGridView
                    .Columns.Item("start_time").Visible = True
                    .Columns.Item("start_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    ' The "G" format shows the general date with long time.
                    .Columns.Item("start_time").DisplayFormat.FormatString = "G"
                    .Columns.Item("end_time").Visible = True
                    .Columns.Item("end_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    .Columns.Item("end_time").DisplayFormat.FormatString = "G"

                    .Columns.Item("unbound_object_type_description").Visible = True
                    .Columns.Item("unbound_object_description").Visible = True
                    .Columns.Item("object_id").Visible = True
                    .Columns.Item("shift_code").Visible = True

                    .Columns.Item("unbound_object_type_description").VisibleIndex = 0
                    .Columns.Item("object_id").VisibleIndex = 1
                    .Columns.Item("unbound_object_description").VisibleIndex = 2
                    .Columns.Item("start_time").VisibleIndex = 3
                    .Columns.Item("end_time").VisibleIndex = 4
                    .Columns.Item("shift_code").VisibleIndex = 5

                    .BestFitColumns()
                    ' Column widths stay as fitted above instead of being stretched to the grid
                    ' width.
                    .OptionsView.ColumnAutoWidth = False
                End With
            End If
            Dim endtime_load2 As DateTime = Now
            ' ts1 is the time spent in load_settings, and ts2 covers the column setup or restore,
            ' logged in milliseconds.
            Dim TimeSpan1 As TimeSpan = (starttime_load2 - starttime_load1)
            Dim TimeSpan2 As TimeSpan = (endtime_load2 - starttime_load2)
            logg("restore_xml_settings ts1 " & TimeSpan1.TotalMilliseconds & "ms, ts2 " & TimeSpan2.TotalMilliseconds & "ms", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            ' Any exception, including one from a Nothing grid reaching ViewCollection, is logged
            ' and the grid keeps its current layout.
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region
    Private Sub frmCalendar_adjustment2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Setting the WithEvents field to Nothing removes the Handles subscription, so the shared
        ' data manager stops calling dataManager_dataLoaded on this closed form.
        Me.dataManager = Nothing
    End Sub

End Class
