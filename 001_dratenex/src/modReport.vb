' Keeps module-wide report settings and provides a helper that picks the output file extension for
' a report name. The private fields hold filter bounds, flags and chart labels; as module fields
' they persist between calls, so a value set for one report stays until it is overwritten. The
' Win32 declarations expose window lookup, process-id lookup and task ending to callers.
Option Explicit On
Option Strict On

Imports DevExpress.XtraCharts
Imports dorvario
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid
Imports System.Web
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraLayout.Customization

Partial Module modReport

    ''' <summary>
    ''' Start at column 2 and row 6; as module fields, any change to them carries into later calls.
    ''' </summary>
    Private new_process_value_column As Integer = 2
    Private new_process_value_row As Integer = 6
    ''' <summary>
    ''' Both flags start False, so abort and PDF output stay off until something sets them.
    ''' </summary>
    Private bolAbort_creation_of_report_data As Boolean = False
    Private bolToPdf As Boolean = False
    Private strFile_path As String = ""
    Private strFile_name As String = ""

    ''' <summary>
    ''' Each filter dimension keeps a from value, a to value and matching descriptions, all starting
    ''' as empty strings rather than Nothing.
    ''' </summary>
    Private strReport_title As String = ""
    Private strDepartment_from As String = ""
    Private strDepartment_to As String = ""
    Private strDepartment_description_from As String = ""
    Private strDepartment_description_to As String = ""
    Private strCategory_from As String = ""
    Private strCategory_to As String = ""
    Private strCategory_description_from As String = ""
    Private strCategory_description_to As String = ""
    Private strZone_from As String = ""
    Private strZone_to As String = ""
    Private strZone_description_from As String = ""
    Private strZone_description_to As String = ""
    Private strMachine_from As String = ""
    Private strMachine_to As String = ""
    Private strMachine_description_from As String = ""
    Private strMachine_description_to As String = ""
    Private strShift_from As String = ""
    Private strShift_to As String = ""
    Private strShift_description_from As String = ""
    Private strShift_description_to As String = ""
    Private strStart_date As String = ""
    Private strStop_date As String = ""
    Private strStart_time As String = ""
    Private strStop_time As String = ""
    Private strStopreason As String = ""

    Private strObject As String = ""
    Private strObject_description As String = ""
    Private intPlace As Integer = 0
    Private intLen As Integer = 0
    Private strTemp As String = ""

    Private intChoice As Integer = 0
    Private intDays As Integer = 0
    Private strRes As String = ""
    Private strTool_id_from As String = ""
    Private strTool_id_to As String = ""
    Private strPart_no_from As String = ""
    Private strPart_no_to As String = ""
    Private strStart_card_no As String = ""
    Private strEnd_card_no As String = ""

    ''' <summary>
    ''' These fields have no initializer, so their strings start as Nothing rather than "", Booleans
    ''' as False, integers as 0 and dates as #1/1/0001#.
    ''' </summary>
    Private dteStart_date As Date
    Private dteStop_date As Date
    Private strStopreason_description As String
    Private strPart_no As String
    Private bolStop_reason_group As Boolean
    Private bolProd As Boolean
    Private bolRun_time As Boolean
    Private bolProd_time As Boolean
    Private strXaxis As String
    Private strYaxis As String
    Private strChart_title As String
    Private bolOk As Boolean
    Private bolShowModal As Boolean = False
    Private strWork_order_no As String
    Private intOp_number As Integer
    Private strPart_from As String
    Private strPart_to As String
    Private strVariant As String
    ''' <summary>
    ''' The dictionary is only declared here, so it is Nothing until an instance is assigned and
    ''' using it earlier throws.
    ''' </summary>
    Private dictXml As Dictionary(Of String, String)
    Private intGrouping_criteria As Integer
    Private strGrouping_criteria_description As String
    Private strCurrent_report_name As String
    Private strCurrent_report_xml As String

    ''' <summary>
    ''' Declare with no charset defaults to ANSI marshalling, which matches the explicitly aliased
    ''' FindWindowA entry point.
    ''' </summary>
    Public Declare Function EndTask Lib "user32.dll" (ByVal hWnd As IntPtr) As Integer
    Public Declare Function FindWindow Lib "user32.dll" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Public Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    Public Declare Function SetLastError Lib "kernel32.dll" (ByVal dwErrCode As Integer) As IntPtr


    ''' <summary>
    ''' Compares strReport_name against a fixed list of names and returns ".xlsx" only for an exact
    ''' listed match. For example, "sql_excel" gives ".xlsx", while "Sql_Excel", an unknown name, ""
    ''' or Nothing falls to Case Else and gives ".pdf".
    ''' </summary>
    Public Function get_file_ending(ByVal strReport_name As String) As String
        Select Case strReport_name
            Case "production_report_kilo_per_hour", "production_time_follow_up_excel",
                 "sql_excel", "tak_material_excel_2", "production_pace_excel"
                Return ".xlsx"
            Case Else
                Return ".pdf"
        End Select
    End Function

End Module
