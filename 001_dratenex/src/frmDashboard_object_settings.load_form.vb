' Settings dialog for a dashboard object that builds its layout at load time from the object's
' type. The constructor stores the owning view, the admin flag and the title, and fills the six
' colour pickers. The Load handler then takes the type from the view, sets the caption and
' positions the standard controls. For admin users it also positions the admin controls, and it
' finally centres the window, locks its size and keeps it on screen. Controls sit in rows 30
' pixels apart, with labels at x 12 and inputs at x 166. bolStartup stays true until the Load
' handler finishes.
Partial Public Class frmDashboard_object_settings
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Events"
#End Region
#Region "Declarations"
    Private admin_user As Boolean = False
    Private intComponent_pos As Integer = 166
    Private intLabel_pos As Integer = 12
    ''' <summary>
    ''' Row y is intDistance_between_components * row + intStart_pos, so row 0 sits at 6 and row 2
    ''' at 30 * 2 + 6 = 66.
    ''' </summary>
    Private intDistance_between_components As Integer = 30
    Private intStart_pos As Integer = 6
    ''' <summary>
    ''' Held as Object and compared with "" in load_form to decide whether a default title is built.
    ''' </summary>
    Private strTitle As Object
    ''' <summary>
    ''' When true, load_standard_controls widens the form to 618 and puts the splitter label and
    ''' editor in row 0.
    ''' </summary>
    Private bolSplitter As Boolean = False
    Private position_loaded As Boolean = False
    Private bolStartup As Boolean = True
#End Region
#Region "Initialisation"
    ''' <summary>
    ''' The view is kept so load_form can read the object type from it and centre the dialog over
    ''' it.
    ''' </summary>
    Public Sub New(view As Object, admin As Boolean, title As String)
        MyBase.New()

        InitializeComponent()

        Try
            viewer = view
        Catch ex As Exception
        End Try

        'Add any initialization after the InitializeComponent() call.
        load_KPI_color(cmbText_color, True, False, False)
        load_KPI_color(cmbRange_1_color, True, False, False)
        load_KPI_color(cmbRange_2_color, True, False, False)
        load_KPI_color(cmbRange_3_color, True, False, False)
        load_KPI_color(cmbRange_4_color, True, False, False)
        load_KPI_color(cmbDefault_color, True, False, False)

        Me.strTitle = title
        Me.admin_user = admin
    End Sub
    Private Sub load_form() Handles MyBase.Load
        bolStartup = True

        ' For any other view type TryCast gives Nothing, and the type falls back to "live_data".
        Dim viewer_form As frmDashboard_object_viewer = TryCast(viewer, frmDashboard_object_viewer)

        If viewer_form IsNot Nothing Then
            strType = viewer_form.strType

            ' A title passed to the constructor takes precedence; otherwise the caption uses the
            ' translated type and the object name.
            If Me.strTitle = "" Then
                Me.strTitle = viewer_form.strType_translated & " - " & viewer_form.strName
            End If
        Else
            strType = "live_data"
        End If

        Text = tlFensavo.Tl(45) & " " & Me.strTitle

        ' Runs before centring, so CenterForm sees the final width and height.
        load_standard_controls()

        If Me.admin_user Then
            btnRemove_object.Visible = True

            load_admin_controls()
        End If

        If viewer IsNot Nothing Then
            Call CenterForm(Me, viewer)
        End If

        ' Making the minimum and maximum equal to the current size stops the user from resizing
        ' the dialog.
        MaximumSize = Size
        MinimumSize = Size

        ' Centring over a view near the screen edge can give negative coordinates, which are
        ' clamped to 0 on each axis separately.
        If Me.Location.X < 0 Then
            Me.Location = New Point(0, Me.Location.Y)
        End If

        If Me.Location.Y < 0 Then
            Me.Location = New Point(Me.Location.X, 0)
        End If

        bolStartup = False
    End Sub
    ''' <summary>
    ''' Sets translated captions, then widens the form and places optional rows depending on
    ''' bolSplitter and strType.
    ''' </summary>
    Private Sub load_standard_controls()
        Dim intBase_controls As Integer = 4
        Dim intComponent_height = 30
        Dim intExtra_size = 38

        btnRemove_object.Text = tlFensavo.Tl(4103)
        btnSave_layout.Text = tlFensavo.Tl(3203)
        btnChart_wizard.Text = tlFensavo.Tl(3206)

        lblGauge_green_range_start.Text = tlFensavo.Tl(4841) & " " & tlFensavo.Tl(4840) & " " & tlFensavo.Tl(110)
        lblGauge_green_range_end.Text = tlFensavo.Tl(4841) & " " & tlFensavo.Tl(4840) & " " & tlFensavo.Tl(1566)
        lblGauge_yellow_range_start.Text = tlFensavo.Tl(4842) & " " & tlFensavo.Tl(4840) & " " & tlFensavo.Tl(110)
        lblGauge_yellow_range_end.Text = tlFensavo.Tl(4842) & " " & tlFensavo.Tl(4840) & " " & tlFensavo.Tl(1566)
        lblGauge_red_range_start.Text = tlFensavo.Tl(4843) & " " & tlFensavo.Tl(4840) & " " & tlFensavo.Tl(110)
        lblGauge_red_range_end.Text = tlFensavo.Tl(4843) & " " & tlFensavo.Tl(4840) & " " & tlFensavo.Tl(1566)
        lblGauge_major_tickcount.Text = tlFensavo.Tl(4847)
        lblGauge_minor_tickcount.Text = tlFensavo.Tl(4848)

        lblText_color.Text = tlFensavo.Tl(3921)
        lblXpos.Text = tlFensavo.Tl(4228)
        lblYpos.Text = tlFensavo.Tl(4229)
        lblFont.Text = tlFensavo.Tl(2243)
        lblWidth.Text = tlFensavo.Tl(4230)
        lblHeight.Text = tlFensavo.Tl(4231)
        lblFont_size.Text = tlFensavo.Tl(4066)
        lblLabel_pos_x.Text = tlFensavo.Tl(4228) & ", ID"
        lblLabel_pos_y.Text = tlFensavo.Tl(4229) & ", ID"

        Me.Width = 310

        Dim intExtra_items As Integer = 0
        If bolSplitter Then
            Me.Width = 618
            lblSplitter_position.Text = tlFensavo.Tl(4090)
            lblSplitter_position.Visible = True
            lblSplitter_position.Location = New Point(intLabel_pos, intDistance_between_components * intExtra_items + intStart_pos)
            lblSplitter_position.Width = 150
            seSplitter_position.Visible = True
            seSplitter_position.Location = New Point(intComponent_pos, intDistance_between_components * intExtra_items + intStart_pos)
        End If

        ' Only types outside graph, grid, gauge, opc_gauge, counter and opc_counter get extra
        ' rows, and only moving_text adds any.
        If strType <> "graph" AndAlso strType <> "grid" AndAlso Not (strType = "gauge" Or strType = "opc_gauge") AndAlso Not (strType = "counter" Or strType = "opc_counter") Then

            If strType = "moving_text" Then
                Me.Width = 618
                btnSave_layout.Visible = True


                ' Incrementing before placing starts these rows at 1, at y 36 and 66, below the
                ' splitter row.
                intExtra_items += 1
                lblGauge_decimals_shown.Visible = True
                lblGauge_decimals_shown.Location = New Point(intLabel_pos, intDistance_between_components * intExtra_items + intStart_pos)
                lblGauge_decimals_shown.Width = 150
                lblGauge_decimals_shown.Text = tlFensavo.Tl(3790)
                txtGauge_decimals_shown_value.Visible = True
                txtGauge_decimals_shown_value.Location = New Point(intComponent_pos, intDistance_between_components * intExtra_items + intStart_pos)

                intExtra_items += 1
                lblText_color.Visible = True
                lblText_color.Location = New Point(intLabel_pos, intDistance_between_components * intExtra_items + intStart_pos)
                lblText_color.Width = 150
                cmbText_color.Visible = True
                cmbText_color.Location = New Point(intComponent_pos, intDistance_between_components * intExtra_items + intStart_pos)

            ElseIf strType = "excel" Then

            End If
        End If

        ' Gives 4 * 30 + 38 = 158 pixels from constants alone, whatever intExtra_items reached.
        Height = intBase_controls * intComponent_height + intExtra_size

    End Sub
#End Region
End Class
