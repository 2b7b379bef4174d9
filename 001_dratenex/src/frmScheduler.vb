' Holds the state for a scheduler form that runs periodic work through Windows Forms timers and
' BackgroundWorker components, most timers named alongside a worker of matching name. The form
' builds paths under a "scheduler" folder of the working directory, keeps caches as DataTables,
' DataSets and dictionaries, holds two queues of prepared print jobs, and has lock objects for the
' two company-settings dictionaries. The constructor must run InitializeComponent before any
' timer, worker or control field is used. Dispose releases the designer's component container and
' then the base form.
Imports dorvario
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's Dispose run even if disposing the component container
        ' throws; the container is only disposed when disposing is True, so a finalizer-driven
        ' call leaves managed components alone.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach with Handles clauses; each field stays Nothing until
    ''' InitializeComponent assigns it, so its events fire only after construction.
    ''' </summary>
    Friend WithEvents tmrFensavo_complementary_create_card_history_record As Timer
    Friend WithEvents bgwFensavo_complementary_create_card_history_record As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrMemory_usage As Timer
    Friend WithEvents tmrDeleteOldArchiveFiles As Timer
    Friend WithEvents bgwDeleteOldArchiveFiles As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrSF332 As Timer
    Friend WithEvents bgwSF332 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrGetCompany_settings As Timer
    Friend WithEvents bgwGetCompany_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrCalculateTarget As Timer
    Friend WithEvents bgwCalculateTarget As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwCALVAVO As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrCALVAVO As Timer
    Friend WithEvents tmrCreateTargets As Timer
    Friend WithEvents bgwCreateTargets As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrCanea As Timer
    Friend WithEvents bgwCanea As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrDorlavia_print As Timer
    Friend WithEvents bgwDorlavia_print As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrCheck_status_queue As Timer
    Friend WithEvents bgwCheck_status_queue As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrDelete_old_sys_message_records As Timer
    Friend WithEvents bgwDelete_old_sys_message_records As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrIFS_check_signed_in As Timer
    Friend WithEvents bgwIFS_check_signed_in As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Unlike most timers here, this one has no worker field of matching name, and neither has
    ''' tmrMemory_usage.
    ''' </summary>
    Friend WithEvents tmr5036FileCopy As Timer
    Friend WithEvents cbUseThreadedPrint As CheckBox
    Friend WithEvents btnPrint_threaded_queue As Button
    Friend WithEvents tmrArchiveReportingBundles As Timer
    Friend WithEvents bgwArchiveReportingBundle As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrSF462 As Timer
    Friend WithEvents bgwSF462 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrSF464 As Timer
    Friend WithEvents bgwSF464 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Platform invoke of the dbghelp function that writes a dump of the process hProcess into the
    ''' open file handle hFile; it returns False on failure, and DumpType takes the flags below.
    ''' </summary>
    Private Declare Function MiniDumpWriteDump Lib "dbghelp.dll" (hProcess As IntPtr, ProcessId As Integer, hFile As IntPtr, DumpType As MINIDUMP_TYPE, ExceptionParam As IntPtr, UserStreamParam As IntPtr, CallackParam As IntPtr) As Boolean

    ''' <summary>
    ''' Every value is a single bit, so flags combine with Or, for example MiniDumpWithFullMemory Or
    ''' MiniDumpWithHandleData gives &amp;H6.
    ''' </summary>
    Private Enum MINIDUMP_TYPE
        MiniDumpNormal = &H0
        MiniDumpWithDataSegs = &H1
        MiniDumpWithFullMemory = &H2
        MiniDumpWithHandleData = &H4
        MiniDumpFilterMemory = &H8
        MiniDumpScanMemory = &H10
        MiniDumpWithUnloadedModules = &H20
        MiniDumpWithIndirectlyReferencedMemory = &H40
        MiniDumpFilterModulePaths = &H80
        MiniDumpWithProcessThreadData = &H100
        MiniDumpWithPrivateReadWriteMemory = &H200
        MiniDumpWithoutOptionalData = &H400
        MiniDumpWithFullMemoryInfo = &H800
        MiniDumpWithThreadInfo = &H1000
        MiniDumpWithCodeSegs = &H2000
    End Enum

    'GLOBAL VARIABLES
    Private version As String = modStart.StrVersion

    Private company_key As String
    Private company_id As String
    Private syncFilesToApplication As clsSyncFilesToApplication
    ''' <summary>
    ''' Evaluated once when the form is constructed, so a later change of working directory does not
    ''' move this path; with a working directory of C:\app it becomes C:\app\scheduler\pdf.
    ''' </summary>
    Private strFile_path As String = System.IO.Directory.GetCurrentDirectory _
                       & Path.DirectorySeparatorChar _
                       & "scheduler" _
                       & Path.DirectorySeparatorChar _
                       & "pdf"

    Private strFile_name As String = ""
    ''' <summary>
    ''' Starts as Nothing, whereas the internal activity table and list on the next lines are
    ''' created empty at construction and so are never Nothing unless reassigned.
    ''' </summary>
    Private dtSchedule_table As DataTable
    Private dtInternal_activity_table As DataTable = New DataTable()
    Private lstInternal_activities As List(Of Internal_activity) = New List(Of Internal_activity)

    Private dtSystem_messages As DataTable
    Private intTimer_intervall As Integer = 180000 '3 minutes is default

    ''' <summary>
    ''' Field initializers run in declaration order, and every scheduler file path below is built
    ''' from these two fields; moving strScheduler_dir above strCurrdir would concatenate Nothing as
    ''' an empty string and give a path starting at the separator, such as \scheduler.
    ''' </summary>
    Private strCurrdir As String = System.IO.Directory.GetCurrentDirectory
    Private strScheduler_dir As String = strCurrdir & Path.DirectorySeparatorChar & "scheduler"
    Private strCompany_file As String = strScheduler_dir & Path.DirectorySeparatorChar & "fensavo_scheduler_ini.txt"
    Private strTimer_file As String = strScheduler_dir & Path.DirectorySeparatorChar & "fensavo_scheduler_timer.txt"
    Private strLocation_file As String = strScheduler_dir & Path.DirectorySeparatorChar & "fensavo_location.txt"
    Private strMail_file As String _
                = strScheduler_dir & Path.DirectorySeparatorChar _
                  & "fensavo_mail_server.txt"
    Private strHeart_beat_file As String _
                = strScheduler_dir & Path.DirectorySeparatorChar _
                  & "fensavo_scheduler_heartbeat.txt"

    Private strThreadedPrinting As String _
                = strScheduler_dir & Path.DirectorySeparatorChar _
                  & "fensavo_scheduler_threaded_print.txt"

    Private strLatest_and_planned_production_file As String _
                = strScheduler_dir & Path.DirectorySeparatorChar _
                  & "fensavo_latest_and_planned_prod.txt"
    Private strSplit_constant As String = "%"
    Private strReport_message As String ' Lagg till 2020-05-04
    Private tscTime_span_converter As Time_span_converter = New Time_span_converter

    Private dictReport_company_id_key As Dictionary(Of String, String) = New Dictionary(Of String, String)
    Private dictInternal_activity_company_id_key As Dictionary(Of String, clsCompanySettings) = _
            New Dictionary(Of String, clsCompanySettings)

    Private dictPrint_company_id_key As Dictionary(Of String, String) = New Dictionary(Of String, String)
    Private dictEvent_company_id_key As Dictionary(Of String, String) = New Dictionary(Of String, String)

    Private dictSimple_spam_filter As Dictionary(Of String, DateTime) = New Dictionary(Of String, DateTime)

    Private strEmail_sender As String = "noreply@mailer.example"
    Private strEmail_login As String = "noreply@mailer.example"
    Private strEmail_password As String = "<smtp-password>"
    Private intEmail_port As Integer = 26
    Private strEmail_server As String = "smtpin.fsdata.se"
    Private bolEmail_use_tls As Boolean = False
    ''' <summary>
    ''' Dim at class level makes the field Private, the same as the fields declared with Private.
    ''' </summary>
    Dim bolRunning_in_central As Boolean = False
    Private pjFactory As Print_Job_Factory = New Print_Job_Factory

    ''' <summary>
    ''' Two separate queues hold prepared jobs of two different job types, so the two kinds of print
    ''' job are queued independently of each other.
    ''' </summary>
    Private queuePrepared_pallet_flag_print_jobs As SingleQueue(Of Pallet_Flag_Print_Job) _
        = New SingleQueue(Of Pallet_Flag_Print_Job)

    Private queuePrepared_file_print_jobs As SingleQueue(Of File_Print_Job) _
                = New SingleQueue(Of File_Print_Job)

    Private bolGlobal_initialization As Boolean ' Lagg till 2020-05-13

    ''' <summary>
    ''' Outer key maps to an inner dictionary whose string keys each map to a string array.
    ''' </summary>
    Private dictTranslations As Dictionary(Of String, Dictionary(Of String, String())) _
        = New Dictionary(Of String, Dictionary(Of String, String()))

    Private dsMachine_running_orders As DataSet
    Private dsAll_machines As DataSet
    Private dsInternal_activity_values As DataSet ' Lagg till 2020-06-04
    ''' <summary>
    ''' Created empty at construction, like the other dictionaries here, so code can add and look up
    ''' entries without a Nothing check.
    ''' </summary>
    Private dictCompany_time_difference_from_server As Dictionary(Of String, Integer) _
        = New Dictionary(Of String, Integer) ' Lagg till 2020-06-04

    Private bolErp_tool_sync_Monitor As Boolean = False ' Lagg till 2022-04-24
    Private dtShift_overhand_table As DataTable
    Private lstShift_overhand As List(Of ShiftOverhand) = New List(Of ShiftOverhand)

    Private dtLatest_calculate_possible_and_planned_production As DateTime

    Private strCurrentFileEnding As String = ""

    ''' <summary>
    ''' Dictionary is not safe for concurrent writes, and BackgroundWorker DoWork runs on
    ''' thread-pool threads, so access to dictCompanySettings should hold this object in SyncLock;
    ''' the Canea dictionary below has its own lock, so the two can be used at the same time without
    ''' blocking each other.
    ''' </summary>
    Dim objCompanySettingsSyncLock As Object = New Object
    Dim dictCompanySettings As Dictionary(Of String, clsCompanySettings) = New Dictionary(Of String, clsCompanySettings)

    Dim objCompanySettingsCaneaSyncLock As Object = New Object
    Dim dictCompanySettingsCanea As Dictionary(Of String, clsCompanySettings) _
        = New Dictionary(Of String, clsCompanySettings)

    ''' <summary>
    ''' Defaults to False; the print job manager on the next line is created at construction whether
    ''' or not this flag is set.
    ''' </summary>
    Private bolUseThreadedPrinting As Boolean = False
    Private pjmThreadedPrintManager As ThreadedPalletFlagPrintJobManager = New ThreadedPalletFlagPrintJobManager

    ''' <summary>
    ''' No instance is created here, so the field is Nothing until code assigns a queue form.
    ''' </summary>
    Dim tpqPrintQueue As frmThreadedPrintQueue

    ''' <summary>
    ''' InitializeComponent creates the controls, timers and workers declared above; until it runs,
    ''' those fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
