' Declares the state of the client form: the constructor only builds the designer controls, and
' everything else is a field whose initializer runs as each instance is created. Report tables, an
' overview table and a report list are built up front, each with a fixed mode constant and a
' string key. ArrayLists and string-keyed dictionaries hold report controls, data rows and
' selection-to-index maps. Fixed-size shift arrays, integer choice codes and boolean flags carry
' form state, and WithEvents fields let Handles clauses bind to the events of the objects they
' hold.
Imports dorvario.modDeclarations
Imports dorvario.clsSensor_config
Imports eltevik.modDeclarations
Imports Okuma.ToolDataSystem
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraTab
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.Charts
Imports DevExpress.XtraCharts
Imports DevExpress.XtraLayout

Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' In Visual Basic, field initializers run after the base constructor and before the rest of
    ''' this body, so DataManager, the report tables and the popup menu already exist when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private bolNew_WO_component As Boolean = False

    Private bolNew_header As Boolean = False

    ''' <summary>
    ''' Stays Nothing until a planned-order form is assigned; because the field is WithEvents, each
    ''' assignment moves the Handles-bound handlers to the new instance.
    ''' </summary>
    Private WithEvents frmPlanned_wo As frmPlanned_order

    ''' <summary>
    ''' Created with this form as its parent, so the splash screen is tied to this instance rather
    ''' than shared across forms.
    ''' </summary>
    Dim SplashScreenManager1 As New SplashScreenManager(Me, GetType(SplashScreen1), True, True)

    ''' <summary>
    ''' A DevExpress PopupMenu is shown through a BarManager, so the two are declared together.
    ''' </summary>
    Private WithEvents bmBarmanager As New BarManager() ' declaration of RightClickMenu
    Private WithEvents pumPopup_menu As New PopupMenu()

    ''' <summary>
    ''' Dictionary.Add throws on a duplicate key, so each key may appear only once unless entries
    ''' are written through the indexer.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    ''' <summary>
    ''' Read once as the form is constructed. WithEvents handlers attach to this instance, and a
    ''' later swap of usFensavo.dataManager does not reach this field.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Both start as Nothing; their event handlers only take effect once an object is assigned.
    ''' </summary>
    Private WithEvents eventListener As clsEventListener
    Private WithEvents rfReportFactory As clsReportFactory

    Private intReport_controls_adjustment_Y As Integer = -12
    Private intReport_controls_adjustment_X As Integer = 0

    ''' <summary>
    ''' Both forms are constructed together with each frmClient, not when they are first shown.
    ''' </summary>
    Dim frmNewScrap As New frmScrap
    Dim frmNew_KPI As New frmKPI

    Private WithEvents AlOverview_dep_controls As New ArrayList
    Private WithEvents AlHist_per_day_controls As New ArrayList
    Private WithEvents AlHist_per_hour_controls As New ArrayList


    Private WithEvents AlTransactions_controls As New ArrayList
    Private WithEvents AlOverview_parts_controls As New ArrayList
    Private WithEvents AlActivities_controls As New ArrayList
    Private WithEvents AlOverview_variant1_stops_controls As New ArrayList
    Private WithEvents AlOverview_variant1_KPI_controls As New ArrayList
    Private WithEvents AlOverview_variant1_EE_controls As New ArrayList
    Private WithEvents AlCavity_reduction_controls As New ArrayList

    Private bolMouse_down_scroll_up As Boolean = False
    Private bolMouse_down_scroll_down As Boolean = False
    Private strTab_to_scroll As String = ""

    Public usClient As New User

    Private bolPrivate_my_machines As Boolean = False
    Private bolPriority As Boolean = False

    Friend WithEvents cmbPriority As ComboBox

    ''' <summary>
    ''' Holds -1 until a row handle is stored.
    ''' </summary>
    Private intFocused_row_handle As Integer = -1


    Public Event Activitylist_reload_needed As Activitylist_reload_neededEventHandler

    Private bolProcess_list_loaded As Boolean = False


    ''' <summary>
    ''' Shared, so every frmClient instance sees the same scrap-entry form; it starts as Nothing.
    ''' </summary>
    Private Shared frmNew_scrap_entry As frmScrap

    ''' <summary>
    ''' A bound of 10 gives 11 elements, indices 0 through 10; all the shift arrays below use the
    ''' same size, so one index can address matching entries across them.
    ''' </summary>
    Private strShiftcode(10) As String
    Private strShiftdesc(10) As String

    'Shift data across day and shift types
    Private dblBox_gained_production_time(10) As Double
    Private dblGained_production_time(10) As Double
    Private dblManual_scrap_time(10) As Double

    Private dblGph_target(10) As Double
    Private bolUpdate_machine_list As Boolean = False
    Private bolChoose As Boolean = False

    Private AlOverview As New ArrayList
    Private AlHist As New ArrayList

    Private AlHist_hour As New ArrayList
    Private AlTransactions As New ArrayList

    Private AlOverview_parts As New ArrayList
    Private AlOverview_variant1_stops As New ArrayList
    Private AlOverview_variant1_KPI As New ArrayList
    Private AlOverview_variant1_EE As New ArrayList

    Friend AlTools As New ArrayList
    Private AlCavity_reduction As New ArrayList
    Private AlParts_average As New ArrayList

    Private bolCavity As Boolean = False

    Private BolWatch As Boolean = False


    Friend bolLog_book_show_number_of_new_posts As Boolean = False
    Private bolAbort_creation_of_report_data As Boolean = False
    Private bolImport_orders_from_excel As Boolean = False

    'Report controls
    Private ttTransaction_table_transactions_today As New ucTransactionTable(ucTransactionTable.TRANSACTIONS_TODAY, "transactions_today")
    ''' <summary>
    ''' Each table is fixed to one mode at construction; the string is its own key, distinct from
    ''' the other tables.
    ''' </summary>
    Private ttTransaction_table_transactions_historical As New ucTransactionTable(ucTransactionTable.HISTORICAL_TRANSACTIONS_DAY_AND_WEEK, "historical_transactions_day")
    Private ttTransaction_table_transactions_historical_hour As New ucTransactionTable(ucTransactionTable.HISTORICAL_TRANSACTIONS_HOUR, "historical_transactions_hour")

    ''' <summary>
    ''' WithEvents, so Handles clauses can bind to the overview table's events; the parts table
    ''' below has no event binding.
    ''' </summary>
    Private WithEvents ttOverview_table As New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "overview")
    Private ttParts_table As New ucPartsTable(ucPartsTable.OVERVIEW_STANDARD, "parts")

    Private WithEvents ttReport_list As New ucReport_list

    'Pivot graph selection
    Private dictOverview_machine_map As New Dictionary(Of String, Integer)
    Private dictAttention_slide_map As New Dictionary(Of String, String)

    Private dictDashboard_map As New Dictionary(Of String, Integer)


    ''' <summary>
    ''' The finished-orders and scrap maps store OverviewRecordNoDays values, while the other maps
    ''' store only an integer per key.
    ''' </summary>
    Private dictOverview_finished_orders_map As New Dictionary(Of String, OverviewRecordNoDays)
    Private dictOverview_running_orders_map As New Dictionary(Of String, Integer)
    Private dictOverview_scrap_map As New Dictionary(Of String, OverviewRecordNoDays)

    Private dictOwn_overview_map As New Dictionary(Of String, Integer)
    Private dictOwn_pivot_graph_map As New Dictionary(Of String, Integer)
    Private dictOwnPivotPivotGraphMap As New Dictionary(Of String, Integer)
    Private dictOwn_internal_activities_map As New Dictionary(Of String, Integer)

    ''' <summary>
    ''' Shared across all instances and 0 until set.
    ''' </summary>
    Public Shared int_timezone_difference As Integer

    'month check
    Private intSelected_days As Integer = -1

    'Path prefix for windows client custom reports (.repx)
    Private Shared strReport_category As String

    'Repository path of custom reports
    Private Shared strCustom_report_path As String

    'Some objects have to be locked for the consolidation
    Private Shared bolHolding_lock As Boolean = False
    ''' <summary>
    ''' Shared, so every frmClient instance locks on the same object and sees the same
    ''' bolHolding_lock value.
    ''' </summary>
    Private Shared ObjLock As New Object

    'Scroll to top of table
    Private Shared intFocused_row As Integer

    ''' <summary>
    ''' Starts at 1, the same code as intDepartment_choice; intEmpty_choice is 0, outside the 1 to 8
    ''' codes below.
    ''' </summary>
    Private intOverview_choice As Integer = 1
    Private intEmpty_choice As Integer = 0


    'Overview tab department
    Private intDepartment_choice As Integer = 1
    Private intZone_choice As Integer = 2
    Private intCategory_choice As Integer = 3
    Private intMachine_choice As Integer = 4
    Private intScrap_choice As Integer = 5
    Private intRunning_orders_choice As Integer = 6
    Private intFinished_orders_choice As Integer = 7
    Private intOwn_overview_choice As Integer = 8

    Dim intReport_component_x_dist As Integer = 20
    Dim intReport_label_dist As Integer = 20
    Dim intReport_component_y_dist As Integer = 30

    ''' <summary>
    ''' The two report columns sit at X 436 and 620, 184 apart, and rows begin at Y 79.
    ''' </summary>
    Dim intReport_column_1 As Integer = 436
    Dim intReport_column_2 As Integer = 620
    Dim intReport_start_row_y As Integer = 79

#Disable Warning IDE0052 ' Entfernen Sie nicht gelesene private Member
    Private bolReport_runner As Boolean = False
#Enable Warning IDE0052 ' Entfernen Sie nicht gelesene private Member

    Private bolSql_overview As Boolean = False

    Private bolProcess_log_parameters As Boolean = False

    Private strReport_selection_loaded As String = ""

    ''' <summary>
    ''' Friend WithEvents lets the designer-created toolbar and menu items raise events this form
    ''' handles.
    ''' </summary>
    Friend WithEvents tsOverview_dep As ToolStrip
    Friend WithEvents tsmiOverview_dep_process_details_machine_today As ToolStripMenuItem
    Friend WithEvents tsmiOverview_dep_process_details As ToolStripMenuItem
    Friend WithEvents tsbtnOverview_parts As ToolStripButton
    Friend WithEvents tsbtnOverview_dep As ToolStripButton
    Friend WithEvents tsbtnHistory_per_day As ToolStripButton
    Friend WithEvents tsbtnHistory_per_week As ToolStripButton
    Friend WithEvents tsbtnTransactions_today As ToolStripButton
    Friend WithEvents tsbtnTransactions As ToolStripButton
    Friend WithEvents tsbtnProcess_values_analysis_order As ToolStripButton
    Friend WithEvents tsbtnScrapReason As ToolStripButton
    Friend WithEvents tsbtnStopReason As ToolStripButton
    Friend WithEvents tsbtnLog_in_out_employee As ToolStripButton
    ''' <summary>
    ''' The machine-efficiency entries sit under tsddMachine, one per period: today, current shift,
    ''' previous shift, last 24 hours, this week and last 7 days.
    ''' </summary>
    Friend WithEvents tsddMachine As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_today As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_shift As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_previous_shift As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_24h As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_this_week As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_7d As ToolStripMenuItem

End Class
