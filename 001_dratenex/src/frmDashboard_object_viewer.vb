' A DevExpress XtraForm that serves as a dashboard object through three dashboard interfaces, and
' this part holds its state. That state covers data source and SQL settings, standard size and
' position with scale factors, per-layer visibility flags, layout XML, report settings, and the
' events it raises. The only logic here is Dispose, which releases the designer's component
' container before the base form cleans up.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraLayout
Imports eltevik

Imports System.Drawing.Imaging
Imports System.Collections.Generic
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Drawing.Design
Imports Newtonsoft.Json
Imports System.Threading
Imports MQTTnet
Imports dratenex.ax_operator_service

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject, IDashboardObjectTextScaling, IDashboardStatusViewClient

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose (disposing True) and only if the
        ' designer created a container; on the finalizer path managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths and after the components, so the base form's cleanup always happens
        ' last.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.

#Region "    Variables"


    ''' <summary>
    ''' Public fields like this are read and written directly by other code, with no validation or
    ''' change notification.
    ''' </summary>
    Public dsDatasource As DataSet
    Private dictSelection As Dictionary(Of String, String)
    Public strName As String
    Public intStandard_width As Integer
    Public intStandard_height As Integer
    Public intStandard_posx As Integer
    Public intStandard_posy As Integer
    ''' <summary>
    ''' Each scale factor pairs with the standard width or height above; they are kept as Double so
    ''' fractional scaling is not lost before it is applied.
    ''' </summary>
    Public dblScale_factor_x As Double
    Public dblScale_factor_y As Double
    Private strSql As String
    Public strType As String

    Private strDatasource As String
    Private strUsername As String
    Private strOwner As String
    Private intRecord_no As Integer
    Private strDescription As String
    Private intSql_id As Integer
    Private strSql_query As String
    Private strSql_datasource As String


    ''' <summary>
    ''' Declared WithEvents so Handles clauses bind to whichever handler instance is assigned;
    ''' reassigning the field moves the subscriptions automatically.
    ''' </summary>
    Friend WithEvents lhLayout_handler As Layout_Handler


    ' --- Original SQL query string ---

    ' --- Private settings do not allow to be saved ---

    ' --- Private settings ---
    Private cmsMenu As ContextMenuStrip
    Friend WithEvents tsmiAdjust_position As System.Windows.Forms.ToolStripMenuItem

#End Region ' --- Variables ---

#Region "    Gauge"
    ' --- Gauge settings ---
    Friend WithEvents ucGauge As ucGauge

    ' --- Ranges ---

    ' --- Red / Yellow / Green Ranges ---

#End Region

#Region "    Grid"
    ' --- Grid settings ---

    Private msXmlLayout1MemoryStream As IO.MemoryStream
    Private strXmlLayout1InMemoryStream As String

#End Region

#Region "    Layers"
    Private strXmlLayout1 As String
    Private strXmlLayout2 As String
    ''' <summary>
    ''' Five independent flags, one per layer, so an object can be visible in any combination of
    ''' layers, including none.
    ''' </summary>
    Public bolVisibleInLayer1 As Boolean
    Public bolVisibleInLayer2 As Boolean
    Public bolVisibleInLayer3 As Boolean
    Public bolVisibleInLayer4 As Boolean
    Public bolVisibleInLayer5 As Boolean
    Private strMachine_id As String
#End Region


    Private last_hash As Byte()


#Region "Excel"
    ' --- Excel settings ---
    Private strFile As String
#End Region


    ' --- Pdf settings ---
    Private strReport_name As String
    Private strReport_xml As String
    Private strReport_xml_original As String
    Public strDashboard_name As String
    Private intQuick_report As Integer
    Private intImage_record_link As Integer

    ''' <summary>
    ''' Typed as Object so any hosted control can be stored; reaching its specific members needs a
    ''' cast.
    ''' </summary>
    Friend WithEvents ucObject As Object

    ' ---- Resizing and object moving
    Public MoveForm As Boolean
    Public MoveForm_MousePosition As Point

    Private lngTimestamp As Long

    Private strExternalSourceFieldName As String

    ''' <summary>
    ''' Implements the interface event, so handlers attached through an IDashboardObject reference
    ''' receive it.
    ''' </summary>
    Public Event ObjectClicked As IDashboardObject.ObjectClickedEventHandler Implements IDashboardObject.ObjectClicked
    Private dictImageRecordNoToFileName As Dictionary(Of Integer, String)

    Public Event object_updated As object_updatedEventHandler

    Public Event splitter_position_updated As splitter_position_updatedEventHandler

    Friend WithEvents frmStartFeatureForm As frmEmpty_user_control_form

    Private ucStopReason As ucStopReason

    Public Event evtUseStatusViewClient As evtUseStatusViewClientEventHandler

    Private drQuick_report_row As DataRow
    Private strColor_when_no_production As String
    Private dsStatus_view_client As DataSet
    Private strColorWhenNoProduction As String

    ' --- Field of real update frequency ---
    Private RealUpdateFrequency As Integer
#Region "    Timed settings form"
    ''' <summary>
    ''' Both settings forms are WithEvents fields, so their events are wired to this form for as
    ''' long as each field holds an instance.
    ''' </summary>
    Friend WithEvents frmSettings As frmDashboard_object_settings
    Friend WithEvents frmSettings2 As frmDashboard_object_settings2

    ''' <summary>
    ''' Raised so the owner can take this object off the dashboard; the form does not remove itself.
    ''' </summary>
    Public Event remove_object_from_dashboard As remove_object_from_dashboardEventHandler

#End Region

End Class
