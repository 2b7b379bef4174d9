' Declares the state of a Windows Forms form: each of two backgrounds held both as raw bytes and
' as an Image, and a set of slide arrays with a separate slide count. It also declares timers,
' background workers, tab pages, web browsers, KPI group boxes and a DevExpress layout of overview
' buttons and labels. Every control field except the PowerPacks shape container and line is
' declared WithEvents, so Handles clauses can attach event handlers to it.
Imports System.ComponentModel
Imports System.IO

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each background is stored twice, as a byte array here and as an Image below. The arrays are
    ''' declared without bounds, so they stay Nothing until assigned.
    ''' </summary>
    Private baByte_array_background_1() As Byte
    Private baByte_array_background_2() As Byte

    Private imgDynamic_background_1_from_db As Image
    Private imgDynamic_background_2_from_db As Image

    ''' <summary>
    ''' Negative constant; being Const, it is fixed at compile time and cannot be changed while
    ''' running.
    ''' </summary>
    Private Const ATTENTION_ADJUSTMENT_HEIGHT_SETTING As Integer = -15

    ' Font related const
    Private Const GT_CHART_HEADER_FONT_SIZE As Integer = 8
    ''' <summary>
    ''' Four font-size constants kept together so sizes change in one place; note the extra legend
    ''' box entry size (36) is far larger than the rest.
    ''' </summary>
    Private Const GT_CHART_ENTRY_FONT_SIZE As Integer = 10
    Private Const GT_EXTRA_LEGENDBOX_HEADER_FONT_SIZE As Integer = 10
    Private Const GT_EXTRA_LEGENDBOX_ENTRY_FONT_SIZE As Integer = 36



    Private imgBackground_1 As Image
    Private imgBackground_2 As Image
    ''' <summary>
    ''' Backdrop height and width are kept as Double, so fractional sizes survive any scaling
    ''' arithmetic until converted to whole pixels.
    ''' </summary>
    Private dblBackdropsize_height As Double
    Private dblBackdropsize_width As Double

    ''' <summary>
    ''' Point is a structure, so these start at (0, 0) rather than Nothing until assigned.
    ''' </summary>
    Private pntPoint_1_defined As Point
    Private pntPoint_2_defined As Point

    ''' <summary>
    ''' This is the only Public field declared here; as an Integer it starts at 0.
    ''' </summary>
    Public IntSlide_show_id As Integer
    ''' <summary>
    ''' Boolean field, False until set.
    ''' </summary>
    Private bolCompany As Boolean

    Private imgError As Image
    ''' <summary>
    ''' In a VB declaration list, a name without its own As clause takes the type of the next As, so
    ''' all four of these fields are Object and are late-bound when used.
    ''' </summary>
    Private strImage_attention,
            imgPriority_attention,
            strPriority_description_attention, strPriority_code_attention As Object


    ''' <summary>
    ''' Date fields start at Date.MinValue (1 January 0001, midnight) until assigned.
    ''' </summary>
    Private Start_date As Date
    Private Stop_date As Date

    Private Text_Name As String

    ''' <summary>
    ''' Six parallel slide arrays of mixed element types; none has bounds, so each is Nothing until
    ''' sized with ReDim or assigned, and indexing one earlier throws NullReferenceException.
    ''' </summary>
    Private Slide_id() As Long
    Private Slide_duration() As Long
    Private Slide_type_id() As Long
    Private Slide_content() As String
    Private Heading() As String
    ''' <summary>
    ''' After ReDim, elements of a Boolean array default to False.
    ''' </summary>
    Private Slide_use() As Boolean
    ''' <summary>
    ''' The count is a separate Integer; nothing here ties it to the arrays' lengths, so it and the
    ''' arrays must be kept in step by hand.
    ''' </summary>
    Private intNumber_of_slides As Integer

    ''' <summary>
    ''' Color is a structure that starts as Color.Empty until a colour is assigned.
    ''' </summary>
    Private Fensavo_Red As Color

    ''' <summary>
    ''' WithEvents means that assigning a new control to one of these fields moves every
    ''' Handles-bound handler to the new instance.
    ''' </summary>
    Friend WithEvents lblVersion As Label
    Friend WithEvents tmrUpdate_slide As Timer
    Friend WithEvents lblMessage As Label
    Friend WithEvents tmrCheck_new_file As Timer

    ''' <summary>
    ''' Declare binds to the Win32 HideCaret export in user32.dll, which hides the text caret of the
    ''' window whose handle is passed and returns zero on failure.
    ''' </summary>
    Private Declare Function HideCaret Lib "user32" (ByVal wHandle As Integer) As Integer

    Friend WithEvents tabpWebpage1 As TabPage
    ''' <summary>
    ''' The WebBrowser type is written with its namespace, unlike most other control fields here.
    ''' </summary>
    Friend WithEvents wbrPage1 As Windows.Forms.WebBrowser
    Friend WithEvents tabpWebpage2 As TabPage
    Friend WithEvents wbrPage2 As Windows.Forms.WebBrowser
    Friend WithEvents gpbAttention As GroupBox
    Friend WithEvents lblText_heading As Label
    Friend WithEvents tabpKPI1 As TabPage
    Friend WithEvents tabpKPI2 As TabPage
    Friend WithEvents tabpKPI3 As TabPage
    Friend WithEvents tabpKPI4 As TabPage
    Friend WithEvents lblKPI1_heading As Label
    Friend WithEvents lblKPI2_heading As Label
    Friend WithEvents lblKPI3_heading As Label
    Friend WithEvents lblKPI4_heading As Label
    Friend WithEvents gpbKPI1 As GroupBox
    Friend WithEvents lblKPI1_text1 As Label
    Friend WithEvents picKPI1_1 As PictureBox
    Friend WithEvents lblKPI1_target1 As Label
    Friend WithEvents gpbKPI2 As GroupBox
    Friend WithEvents lblKPI2_text1 As Label
    Friend WithEvents picKPI2_1 As PictureBox
    Friend WithEvents lblKPI2_target1 As Label
    Friend WithEvents lblKPI2_text2 As Label
    Friend WithEvents lblKPI2_target2 As Label
    Friend WithEvents picKPI2_2 As PictureBox
    Friend WithEvents gpbKPI2_1 As GroupBox
    Friend WithEvents gpbKPI2_2 As GroupBox
    Friend WithEvents gpbKPI1_1 As GroupBox
    Friend WithEvents gpbKPI3 As GroupBox
    Friend WithEvents gpbKPI3_1 As GroupBox
    Friend WithEvents picKPI3_1 As PictureBox
    Friend WithEvents lblKPI3_target1 As Label
    Friend WithEvents lblKPI3_text1 As Label
    Friend WithEvents gpbKPI3_2 As GroupBox
    Friend WithEvents picKPI3_2 As PictureBox
    Friend WithEvents lblKPI3_target2 As Label
    Friend WithEvents lblKPI3_text2 As Label
    Friend WithEvents gpbKPI3_3 As GroupBox
    Friend WithEvents picKPI3_3 As PictureBox
    Friend WithEvents lblKPI3_target3 As Label
    Friend WithEvents lblKPI3_text3 As Label

    ''' <summary>
    ''' The overview buttons and labels from here on are Private, unlike the Friend controls above,
    ''' so only this class can reach them.
    ''' </summary>
    Private WithEvents btnNPOverview_counted_stops As Button
    Private WithEvents btnNPOverview_best_day_cycles As Button
    ''' <summary>
    ''' PowerPacks shapes such as this LineShape are drawn only when hosted in a ShapeContainer,
    ''' such as the one declared below.
    ''' </summary>
    Private WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents btnNPOverview_this_year_qty As Button
    Private WithEvents lblNPOverview_produced_today_header As Label
    Private WithEvents lblNPOverview_produced_yesterday_header As Label
    Private WithEvents lblNPOverview_best_day_produced_header As Label
    Private WithEvents lblNPOverview_this_year_produced_header As Label
    Private WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' The DevExpress LayoutControl places each hosted control through a LayoutControlItem inside
    ''' its root LayoutControlGroup, so the numbered items below belong to this layout.
    ''' </summary>
    Private WithEvents lcNPOverview As DevExpress.XtraLayout.LayoutControl
    Private WithEvents lcgNPOverview As DevExpress.XtraLayout.LayoutControlGroup
    Private WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutConverter1 As DevExpress.XtraLayout.Converter.LayoutConverter
    Private WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' An EmptySpaceItem takes up layout space without hosting a control.
    ''' </summary>
    Private WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Private WithEvents lblNPOverview_produced_qty_header As Label
    Private WithEvents lblNPOverview_counted_stops_header As Label
    Private WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents lblNPOverview_this_year_runtime_header As Label
    Private WithEvents lblNPOverview_best_day_runtime_header As Label
    Private WithEvents lblNPOverview_runtime_yesterday_runtime_header As Label
    Private WithEvents lblNPOverview_runtime_today_runtime_header As Label
    Private WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents btnNPOverview_runtime_best_day As Button
    Private WithEvents btnNPOverview_runtime_yesterday As Button
    Private WithEvents btnNPOverview_runtime_today As Button
    Private WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents btnNPOverview_runtime_this_year As Button
    Private WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents btnNPOverview_qty_yesterday As Button
    Private WithEvents btnNPOverview_qty_today As Button
    Private WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tlpAttention_smart_grid_1 As TableLayoutPanel
    Friend WithEvents lblAttention_smartgrid_header As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents tabpSmart_graph As TabPage
    Friend WithEvents tlpSmart_graph As TableLayoutPanel
    Friend WithEvents tabpSmartGraph_2 As TabPage
    Friend WithEvents tlpSmart_graph_2 As TableLayoutPanel
    Friend WithEvents tabpSmart_grid_2 As TabPage
    Friend WithEvents tlpAttention_smart_grid_2 As TableLayoutPanel
    Friend WithEvents lblAttention_smartgrid_header_2 As Label
    Friend WithEvents tabpMixed_smart_slide_1 As TabPage
    Friend WithEvents tlpMixed_smart_mode_1 As TableLayoutPanel
    Friend WithEvents tabpMixed_smart_slide_2 As TabPage
    Friend WithEvents tlpMixed_smart_mode_2 As TableLayoutPanel
    Friend WithEvents tlpMachine_1_to_4_machine_0 As TableLayoutPanel
    Friend WithEvents lblMachine_1_4_machine_description_0 As Label
    Friend WithEvents pbMachine_1_to_4_machine_0 As PictureBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents lblMachine_1_to_4_machine_0_stat_value_2 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents lblMachine_1_to_4_machine_0_stat_value_3 As Label
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents lblMachine_1_to_4_machine_0_stat_value_1 As Label
    ''' <summary>
    ''' BackgroundWorker runs its DoWork handler on a thread-pool thread, so controls must not be
    ''' touched there; when started from the UI thread, its completion event is raised back on that
    ''' thread.
    ''' </summary>
    Friend WithEvents tmrSign_in As Timer
    Friend WithEvents bgwSign_in As BackgroundWorker

    ''' <summary>
    ''' Same worker pattern as the sign-in pair, here paired with its own timer.
    ''' </summary>
    Friend WithEvents bgwCheck_software_update As BackgroundWorker
    Friend WithEvents tmrCheck_software_update As Timer
    Friend WithEvents lblText As Label
    Private components As System.ComponentModel.IContainer
    Friend WithEvents tabAttention As TabControl
    Friend WithEvents tmrScreen_update_60_sec As Timer
    ''' <summary>
    ''' Despite its name, this field is a Label control, not a stored date or time.
    ''' </summary>
    Friend WithEvents last_screen_update As Label
    Friend WithEvents tabpText As TabPage
End Class
