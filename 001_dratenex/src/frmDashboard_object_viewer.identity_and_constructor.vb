' Holds the state and identity of a dashboard object shown as a DevExpress form. Its fields cover
' the refresh interval, cell range bounds, four colour ranges plus red, yellow and green ranges,
' header text styling, PDF scroll and zoom, and layer visibility. The machine_id setter retitles
' the form from its name template. The update_frequency setter converts seconds into the interval
' of the refresh timer and starts it unless status view client mode is on.
Imports System.IO
Imports System.Threading
Imports System.Security.Cryptography
Imports NCalc
Imports system.Drawing.Drawing2D
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.Pdf
Imports dotnetCHARTING
Imports dotnetCHARTING.Element

Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject
    Implements IDashboardObjectTextScaling
    Implements IDashboardStatusViewClient

    Dim ttTranslate_table As New Translate_Tables
    Dim first_time_error As Boolean = True
    Private settings_window_active As Boolean = False
    Dim strTitle As String = ""
    Dim first_time As Boolean = True
    ''' <summary>
    ''' Stays -1 until update_frequency receives a positive value, because the setter ignores zero
    ''' and negatives.
    ''' </summary>
    Dim intUpdate_frequency As Integer = -1
    Dim column_from As Integer = -1
    Dim column_to As Integer = -1
    Dim row_from As Integer = -1
    Dim row_to As Integer = -1
    Dim zoom As Double = 0
    Dim address_loaded As Boolean = False
    Dim bolUserspecific_settings As Boolean = False
    Dim strText_color As String = "Automatic"

    Private number_of_visible_letters As Integer = 10
    ''' <summary>
    ''' Field initializers run in declaration order, so number_of_visible_letters is already 10 here
    ''' and the text becomes ten spaces followed by "---". Moving that field below this line would
    ''' make Space receive 0.
    ''' </summary>
    Private active_message As String = Space(number_of_visible_letters) & "---"
    Private loaded_message As String = Space(number_of_visible_letters) & "---"
    Private letter_counter As Integer = 0
    Private original_sql_query As String = ""
    Private dblPdf_vScroll As Double = 0.0
    Private dblPdf_hScroll As Double = 0.0
    Private dblPdf_zoom As Double = 100.0
    Private settings_separator As String = "-:-"
    Private dblRange_1_start As Double = 0
    Private dblRange_1_end As Double = 0
    Private colRange_1 As Color = Color.White
    Private dblRange_2_start As Double = 0
    Private dblRange_2_end As Double = 0
    Private colRange_2 As Color = Color.White
    Private dblRange_3_start As Double = 0
    Private dblRange_3_end As Double = 0
    Private colRange_3 As Color = Color.White
    Private dblRange_4_start As Double = 0
    Private dblRange_4_end As Double = 0
    Private colRange_4 As Color = Color.White
    Private colDefault_color As Color = Color.White

    Private dblRange_Red_start As Double = 0
    Private dblRange_Red_end As Double = 0
    Private dblRange_Yellow_start As Double = 0
    Private dblRange_yellow_end As Double = 0
    Private dblRange_Green_start As Double = 0
    Private dblRange_Green_end As Double = 0

    Private intMin_value As Integer = 0
    Private intMax_value As Integer = 0
    Private intDecimals_shown As Integer = 2
    Private intMinor_tick_count As Integer = 0
    Private intMajor_tick_count As Integer = 0
    Private bolLoadGridSettingsFirstTime As Boolean = False
    Private strObject_machine As String = ""
    Public bolEdit_mode As Boolean = False
    Public bolCreator As Boolean = False
    Private bolUpdate_paused As Boolean = False

    Private path_separator As String = ":;:"

    Private strAddress As String = ""
    ''' <summary>
    ''' Built from the working directory at the moment the form is created, not from the
    ''' executable's location. It ends with a separator so a file name can be appended directly, for
    ''' example "&lt;cwd&gt;/user_files/Dashboard/" plus a file name.
    ''' </summary>
    Private strPath As String = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "Dashboard" & Path.DirectorySeparatorChar
    Private intDashboard_id As Integer = -1

    Private bolHeader_text_active As Boolean = False
    Private strHeader_text_font As String = ""
    Private dblHeader_text_size As Double = 5
    Private strHeader_text As String = ""
    Private strBackground_color As String = ""
    Private strHeader_text_color As String = ""
    Private intSplitter_position As Integer = 75
    Private bolBorderless As Boolean = False
    Private dblHeaderTextScaleFactor As Double = 1.0
    Public strType_translated As String = ""
    Private bolTimer_updated As Boolean = False
    Private intTimer_updated_with As Integer = -1
    Private intProcess_link As Integer = -1
    Private palette As New DevExpress.XtraCharts.Palette("customPalette")
    Public bolUseDashboardDataSource As Boolean = False
    Public bolUseDashboardStatusViewClient As Boolean = False
    Private bolObjectVisibleInCurrentLayer As Boolean = True
    Private strStartFeature As String = ""

    Private bolShowGridColumnHeaders As Boolean = True
    ''' <summary>
    ''' Value of the Windows system-command message, stored as a Long.
    ''' </summary>
    Private WM_SYSCOMMAND As Long = &H112&

    Private bolOpen_timed_settings_on_mouse_realese = False

    ''' <summary>
    ''' Each set rebuilds the title from strName, which keeps its placeholder. For example, a name
    ''' of "Press &lt;%machine_id%&gt;" with the value "7" gives the title "Press 7", and a later
    ''' set of "8" gives "Press 8".
    ''' </summary>
    Property machine_id() As String
        Set(ByVal value As String)
            strObject_machine = value
            Me.Text = strName.Replace("<%machine_id%>", strObject_machine)
        End Set
        Get
            Return strObject_machine
        End Get
    End Property
    ''' <summary>
    ''' Returns the same record number as record_no.
    ''' </summary>
    ReadOnly Property object_id As Integer
        Get
            Return intRecord_no
        End Get
    End Property

    Private table As New DataTable
    Private color_field As String = ""
    Private sort_field As String = ""

    ReadOnly Property record_no() As Integer
        Get
            Return intRecord_no
        End Get
    End Property

    Public Property update_frequency() As Integer
        Set(ByVal value As Integer)
            ' Zero or negative values are ignored and leave both the stored interval and the timer
            ' state unchanged.
            If value > 0 Then
                intUpdate_frequency = value
                ' In status view client mode only the stored frequency changes and the timer is
                ' left alone.
                If Not UseDashboardStatusViewClient Then
                    ' The frequency is in seconds and the timer expects milliseconds, so 5 becomes
                    ' 5000. Values above about 2,147,483 overflow the Integer multiplication and
                    ' throw, because Visual Basic checks integer arithmetic by default.
                    timUpdate_frequency.Interval = intUpdate_frequency * 1000

                    If timUpdate_frequency.Enabled = True Then
                        'Do nothing
                    Else
                        timUpdate_frequency.Enabled = True
                        timUpdate_frequency.Start()
                    End If
                End If
            End If
        End Set
        Get
            Return intUpdate_frequency
        End Get
    End Property

    ''' <summary>
    ''' InitializeComponent must run first, since update_frequency and the other members that touch
    ''' controls use the designer-created timer.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
