' Holds the state of the attention form: flags, counters, lists and ready-built grid, chart and
' label controls that other members of the partial class read and change. Field initializers
' create every control, dataset and stream here when the form object is built, before the
' constructor body runs InitializeComponent. Four public properties let callers set the machine
' id, user and run mode, and read whether the form is paused. Dispose releases the designer
' component container and then passes the call to the base form.
Imports System.IO
Imports System.ComponentModel
Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    Public bolDebug_mode As Boolean = False
    Private objFile_archive As New clsFile_archive
    Private strRun_mode As String = ""
    Private streTouch_machine_id As String = ""
    Private msMemory_stream_background_1 As New MemoryStream
    Private msMemory_stream_background_2 As New MemoryStream
    ''' <summary>
    ''' Both grids are built the same way, from the standard overview constant converted to Integer
    ''' and the same name, so only the fields that refer to them tell them apart.
    ''' </summary>
    Private Property ucSmart_grid_1 As ucOverviewTable =
        New ucOverviewTable(CInt(ucOverviewTable.OVERVIEW_STANDARD), "overview")
    Private Property ucSmart_grid_2 As ucOverviewTable =
        New ucOverviewTable(CInt(ucOverviewTable.OVERVIEW_STANDARD), "overview")
    ''' <summary>
    ''' Twelve labels in two sets of six, numbered by set and then by position.
    ''' </summary>
    Private Property lblMixed_smartgrid_header_1_1 As New Label
    Private Property lblMixed_smartgrid_header_1_2 As New Label
    Private Property lblMixed_smartgrid_header_1_3 As New Label
    Private Property lblMixed_smartgrid_header_1_4 As New Label
    Private Property lblMixed_smartgrid_header_1_5 As New Label
    Private Property lblMixed_smartgrid_header_1_6 As New Label
    Private Property lblMixed_smartgrid_header_2_1 As New Label
    Private Property lblMixed_smartgrid_header_2_2 As New Label
    Private Property lblMixed_smartgrid_header_2_3 As New Label
    Private Property lblMixed_smartgrid_header_2_4 As New Label
    Private Property lblMixed_smartgrid_header_2_5 As New Label
    Private Property lblMixed_smartgrid_header_2_6 As New Label
    Private dsSmart_grid_1 As New DataSet
    Private dsSmart_grid_2 As New DataSet
    Private Property ucSmart_graph_1_1 As New ucSmart_chart
    Private Property ucSmart_graph_2_1 As New ucSmart_chart
    Private Property ucSmart_graph_3_1 As New ucSmart_chart
    Private Property ucSmart_graph_4_1 As New ucSmart_chart
    Private Property ucSmart_graph_1_2 As New ucSmart_chart
    Private Property ucSmart_graph_2_2 As New ucSmart_chart
    Private Property ucSmart_graph_3_2 As New ucSmart_chart
    Private Property ucSmart_graph_4_2 As New ucSmart_chart
    Private strUser As String = "Attention"
    Private bolSlide_change_in_progress As Boolean = False
    Private iSmart_graph_grap_count As Integer = 0
    Private bolShow_machine_description As Boolean = False
    Private bolGradient_textboxes As Boolean = False
    ''' <summary>
    ''' These are instance fields, not constants, so each form gets its own copies and code can
    ''' reassign them despite the upper-case names.
    ''' </summary>
    Private DEFAULT_TLP_SIZE As New Size(1041, 704)
    Private DEFAULT_TLP_LOCATION As New Point(0, 0)
    Private GT_CHART_HEADER_FONT As Font = New Font("Arial", 14, FontStyle.Bold)
    Private GT_CHART_LEGENDBOX_HEADER_FONT As Font = New Font("Arial", 40, FontStyle.Bold)
    Private Property AlKPI As New ArrayList
    Private Property AlKPI_controls As New ArrayList
    Private bolDebug_info_active As Boolean = False
    Private bolDebug_Topmost As Boolean = False
    ''' <summary>
    ''' Starts True, while every other Boolean flag in this class starts False.
    ''' </summary>
    Private bolRun_once As Boolean = True
    Private bolDynamic_controls_drawn As Boolean = False
    Private bolBackdrop1_is_loaded As Boolean = False
    Private bolBackdrop2_is_loaded As Boolean = False
    Private AlOverview1 As New ArrayList
    Private bolPaused As Boolean = False
    Private bolOverridePause As Boolean = False
    Private AlAttention As New ArrayList
    Private alSetup_report As New ArrayList
    Private alSetup_controls As New ArrayList
    Private dblRecalc_factor_x As Double = 0
    Private dblRecalc_factor_y As Double = 0
    Private arlDynamic_controls_1 As New ArrayList
    Private arlDynamic_controls_2 As New ArrayList
    Private arlDynamic_tooltip_1 As New ArrayList
    Private arlDynamic_tooltip_2 As New ArrayList
    Private bolDynamic1_is_loaded As Boolean = False
    Private bolDynamic2_is_loaded As Boolean = False
    Private Att_texts As New Attention_texts
    Private AlControls As New ArrayList
    Private AlOverview As New ArrayList
    ''' <summary>
    ''' In Visual Basic the number is the upper index, so this array holds five strings, Texts(0)
    ''' through Texts(4), and each is Nothing until assigned.
    ''' </summary>
    Private Texts(4) As String
    ''' <summary>
    ''' intSlide starts at 0, while the other position counters below start at 1.
    ''' </summary>
    Private intSlide As Integer = 0
    Private intWebpage As Integer = 1
    Private intDynamic As Integer = 1
    Private intSmart_graph As Integer = 1
    Private intMixed_smart_slide As Integer = 1
    Private intSmart_grid As Integer = 1

    'Required by the Windows Form Designer

    Public Property eTouch_machine As String
        Get
            Return streTouch_machine_id
        End Get
        Set(value As String)
            streTouch_machine_id = value
        End Set
    End Property
    Public Property attention_user As String
        Get
            Return strUser
        End Get
        Set(value As String)
            strUser = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so bolPaused can change only from inside this class.
    ''' </summary>
    Public ReadOnly Property is_paused As Boolean
        Get
            Return bolPaused
        End Get
    End Property
    Public Property run_mode As String
        Get
            Return strRun_mode
        End Get
        Set(value As String)
            strRun_mode = value
        End Set
    End Property

    ''' <summary>
    ''' By the time this body runs, the field initializers above have already created their objects.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when the designer created none, and managed parts are released
        ' only when disposing is True, not on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released whatever the
        ' value of disposing.
        MyBase.Dispose(disposing)
    End Sub
End Class
