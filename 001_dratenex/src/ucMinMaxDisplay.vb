''' <summary>
''' A WinForms user control that shows one named value with its running minimum, maximum, current
''' value and running average. Callers push readings through add_value, which updates the stored
''' statistics, refreshes the min and max labels, and then refreshes the main field through
''' update_main_field. The mode property chooses whether the main field shows the current value or
''' the average. notify_error turns the control red, and the next add_value restores it. The layout
''' is rebuilt on every resize, and a left click toggles a highlight on the name label and raises
''' Clicked with the process name.
''' </summary>
Public Class ucMinMaxDisplay

    ''' <summary>
    ''' Raised only on a left mouse-up over the name, min, max or current label, the colour panel or
    ''' the control itself, and carries strProcess_name.
    ''' </summary>
    Public Event Clicked(process_address As String)

    ' ------------------------ PUBLIC PROPERTIES ------------------------------
    Public ReadOnly Property current_mode() As Integer
        Get
            Return intCurrent_mode
        End Get
    End Property
    Public ReadOnly Property average_mode() As Integer
        Get
            Return intAverage_mode
        End Get
    End Property
    Public Property color_tag() As Color
        Get
            Return colTag
        End Get
        Set(value As Color)
            colTag = value
            Me.pnlColor_tag.BackColor = colTag
        End Set
    End Property
    ''' <summary>
    ''' The caption is rewritten only for 0 (Cur.) or 1 (Avg.). Any other value keeps the old
    ''' caption, and update_main_field leaves the main field unchanged.
    ''' </summary>
    Public Property mode() As Integer
        Get
            Return intMode
        End Get
        Set(value As Integer)
            intMode = value
            update_main_field()
            If intMode = intAverage_mode Then
                lblCurrent_label.Text = "Avg."
            ElseIf intMode = intCurrent_mode Then
                lblCurrent_label.Text = "Cur."
            End If
        End Set
    End Property
    Public Property text_color() As Color
        Get
            Return clrText_color
        End Get
        Set(value As Color)
            clrText_color = value
            update_text_color()
        End Set
    End Property
    Public Property precision() As Integer
        Get
            Return intPrecision
        End Get
        Set(value As Integer)
            intPrecision = value
            update_main_field()
        End Set
    End Property
    ''' <summary>
    ''' Rejects Nothing with an ArgumentException. The constructor goes through this setter, so
    ''' New(Nothing) throws after the designer controls exist.
    ''' </summary>
    Public Property process_name() As String
        Set(value As String)
            ' argument validation
            If value Is Nothing Then
                Throw New ArgumentException()
            End If

            strProcess_name = value
            Me.lblProcess_name.Text = value
        End Set
        Get
            Return strProcess_name
        End Get
    End Property
    ''' <summary>
    ''' When true, only the current caption and value are visible and the min and max pairs are
    ''' hidden. add_value then stores the current value as the average instead of averaging.
    ''' </summary>
    Public Property show_current_value() As Boolean
        Get
            Return bolShow_current_value
        End Get
        Set(value As Boolean)
            bolShow_current_value = value
            Me.lblCurrent_label.Visible = bolShow_current_value
            Me.lblCurrent_value.Visible = bolShow_current_value
            Me.lblMin_value.Visible = Not bolShow_current_value
            Me.lblMax_value.Visible = Not bolShow_current_value
            Me.lblMin_label.Visible = Not bolShow_current_value
            Me.lblMax_label.Visible = Not bolShow_current_value
        End Set
    End Property
    ''' <summary>
    ''' Read by update_position to choose between the stacked layout and the side-by-side layout.
    ''' Setting it does not re-run the layout; the next resize does.
    ''' </summary>
    Public Property in_livedata() As Boolean
        Get
            Return bolDashboard
        End Get
        Set(value As Boolean)
            bolDashboard = value
        End Set
    End Property

    ' ---------------------- PRIVATE PROPERTIES -------------------
    Private strProcess_name As String
    ''' <summary>
    ''' These start at Double.MaxValue and Double.MinValue, so the first add_value after reset
    ''' replaces both.
    ''' </summary>
    Private dblMin_value As Double
    Private dblMax_value As Double
    Private dblCurrent_value As Double
    Private dblAverage_value As Double
    Private intPrecision As Integer = 2
    Private clrText_color As Color = Color.Black
    Private bolError_flag As Boolean = False
    Private intNumber_of_values As Integer = 0
    Private colTag As Color = Color.White
    ''' <summary>
    ''' These two codes are the only values that mode and update_main_field recognise.
    ''' </summary>
    Private ReadOnly intCurrent_mode As Integer = 0
    Private ReadOnly intAverage_mode As Integer = 1
    Private bolShow_current_value As Boolean = False
    Private bolDashboard As Boolean = False
    Private intMode As Integer = intCurrent_mode

    ' ------------------------ PUBLIC METHODS -----------------------------
    Public Sub New(strProcess_name As String)
        ' Designer controls must exist before process_name and reset write to their labels.
        Me.InitializeComponent()
        Me.process_name = strProcess_name
        Me.reset()
    End Sub
    ''' <summary>
    ''' Only the background changes and the stored values are kept. The flag lets the next add_value
    ''' undo the red.
    ''' </summary>
    Public Sub notify_error()
        Me.update_back_color(Color.Red)
        bolError_flag = True
    End Sub
    Public Sub reset()

        ' reset public properties
        dblMin_value = Double.MaxValue
        ' Any first reading then satisfies both the >= and <= tests in add_value. This also puts
        ' the name label back to the unhighlighted state that the click handler tests for.
        dblMax_value = Double.MinValue
        dblCurrent_value = 0.0
        dblAverage_value = 0.0
        intNumber_of_values = 0

        'reset visuals
        Me.lblCurrent_value.Text = "N/A"

        Me.lblMax_value.Text = "N/A"
        Me.lblMin_value.Text = "N/A"
        Me.lblProcess_name.BackColor = SystemColors.Control

    End Sub
    ''' <summary>
    ''' Collapses both bounds onto the latest reading. Before any reading that value is 0.0, so both
    ''' labels show 0.
    ''' </summary>
    Public Sub reset_min_max()
        dblMin_value = dblCurrent_value
        dblMax_value = dblCurrent_value

        'update visuals
        Me.lblMax_value.Text = Math.Round(dblMax_value, intPrecision).ToString()
        Me.lblMin_value.Text = Math.Round(dblMin_value, intPrecision).ToString()
    End Sub
    ''' <summary>
    ''' A reading restores the normal background after notify_error. It then updates the extremes,
    ''' the average and the count, and finally refreshes the main field for the active mode.
    ''' </summary>
    Public Sub add_value(dblNew_current_value As Double)

        If bolError_flag Then
            Me.update_back_color(SystemColors.Control)
            bolError_flag = False
        End If

        ' update public properties
        dblCurrent_value = dblNew_current_value

        ' update values if there is a new min or max value
        If (dblCurrent_value >= dblMax_value) Then
            ' Because the comparison is >=, a reading equal to the maximum still rewrites the
            ' label. The minimum below behaves the same way.
            dblMax_value = dblNew_current_value

            ' update visuals
            Me.lblMax_value.Text = Math.Round(dblMax_value, intPrecision).ToString()

        End If

        If dblCurrent_value <= dblMin_value Then
            dblMin_value = dblNew_current_value
            'update visuals
            Me.lblMin_value.Text = Math.Round(dblMin_value, intPrecision).ToString()
        End If

        ' update average value - do not make average if show flag is active
        If bolShow_current_value Then
            dblAverage_value = Math.Round(dblCurrent_value, intPrecision)
        ElseIf intNumber_of_values = 0 Then
            dblAverage_value = Math.Round(dblCurrent_value, intPrecision)
        Else
            ' This simplifies to (n*avg + cur)/(n+1). With avg 15 over n=2 and cur 30 it gives
            ' (15+15)*(2/3)=20. The stored average is rounded at every step, so later averages
            ' build on the rounded value.
            dblAverage_value = Math.Round((dblAverage_value + dblCurrent_value / intNumber_of_values) * (intNumber_of_values / (intNumber_of_values + 1)), intPrecision)
        End If
        ' The count also rises while show_current_value is true, so switching that flag off later
        ' weights the stored value as if it were a true average.
        intNumber_of_values += 1
        ' update visuals with current values
        Me.update_main_field()
    End Sub

    ' ------------------------ PRIVATE METHODS ------------------------
    Private Sub MinMaxCurrentDisplay_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' This sets only the stored bounds; the labels keep their current text.
        dblMin_value = Double.MaxValue
        dblMax_value = Double.MinValue

    End Sub
    ''' <summary>
    ''' Formats with Math.Round to intPrecision digits, so precision 2 turns 3.14159 into "3.14".
    ''' </summary>
    Private Sub update_main_field()

        If intMode = intCurrent_mode Then
            Me.lblCurrent_value.Text = Math.Round(dblCurrent_value, intPrecision).ToString()
        ElseIf intMode = intAverage_mode Then
            Me.lblCurrent_value.Text = Math.Round(dblAverage_value, intPrecision).ToString()
        End If

    End Sub
    ''' <summary>
    ''' Reapplies the layout, the text colour and the tag colour each time the control is resized.
    ''' </summary>
    Private Sub calcuelate_after_resize(sender As Object, e As EventArgs) Handles Me.Resize
        Me.update_position()
        Me.update_text_color()
        Me.pnlColor_tag.BackColor = colTag
    End Sub
    ''' <summary>
    ''' Covers every label and the control itself. Both the error red and its reset to
    ''' SystemColors.Control go through here.
    ''' </summary>
    Private Sub update_back_color(clrBack_color As Color)

        Me.lblCurrent_value.BackColor = clrBack_color
        Me.lblProcess_name.BackColor = clrBack_color
        Me.lblMax_value.BackColor = clrBack_color
        Me.lblMin_value.BackColor = clrBack_color
        Me.lblCurrent_label.BackColor = clrBack_color
        Me.lblMax_label.BackColor = clrBack_color
        Me.lblMin_label.BackColor = clrBack_color

        Me.BackColor = clrBack_color

    End Sub
    ''' <summary>
    ''' Only the value and name labels follow text_color; the Min, Max and Cur. captions keep their
    ''' own colour.
    ''' </summary>
    Private Sub update_text_color()

        Me.lblCurrent_value.ForeColor = clrText_color
        Me.lblProcess_name.ForeColor = clrText_color
        Me.lblMax_value.ForeColor = clrText_color
        Me.lblMin_value.ForeColor = clrText_color

    End Sub
    Private Sub update_position()

        Me.lblProcess_name.Left = Me.pnlColor_tag.Right
        Me.lblProcess_name.Top = 0
        ' The control is split into rows of a third of its height each. At Height 90, the name row
        ' is 30 pixels and each value row is 30 pixels.
        Me.lblProcess_name.Height = CInt(Me.Height / 3)
        Me.lblProcess_name.Width = Me.Width - Me.pnlColor_tag.Width

        Me.lblMin_value.Left = Me.pnlColor_tag.Right
        Me.lblMin_value.Top = Me.lblProcess_name.Height + Me.lblMin_label.Height
        Me.lblMin_value.Height = CInt(Me.Height / 3)
        Me.lblMin_value.Width = CInt((Me.Width - Me.pnlColor_tag.Width) / 2)

        Me.lblMin_label.Left = Me.lblMin_value.Left
        Me.lblMin_label.Top = Me.lblProcess_name.Height

        Me.lblMax_value.Top = Me.lblMin_label.Top + Me.lblMin_label.Height
        Me.lblMax_value.Height = CInt(Me.Height / 3)
        Me.lblMax_value.Width = CInt((Me.Width - Me.pnlColor_tag.Width) / 2)
        Me.lblMax_value.Left = Me.lblMin_value.Right

        Me.lblMax_label.Left = Me.lblMax_value.Left
        Me.lblMax_label.Top = Me.lblProcess_name.Height

        ' Live-data layout puts the caption above a full-width value. The other layout puts the
        ' caption left of centre and the value to its right.
        If Me.in_livedata Then
            Me.lblCurrent_label.Top = Me.lblMin_label.Top
            Me.lblCurrent_label.Height = Me.lblMin_label.Height

            Me.lblCurrent_value.Top = Me.lblCurrent_label.Top + Me.lblCurrent_label.Height
            Me.lblCurrent_value.Left = Me.pnlColor_tag.Right
            Me.lblCurrent_value.Height = CInt(Me.Height / 3)
            Me.lblCurrent_value.Width = Me.Width - Me.pnlColor_tag.Width

            ' This right-aligns the caption at the horizontal middle of the area beside the colour
            ' panel. With Width 200, a panel of 20 and a caption of 40, Left is 50.
            Me.lblCurrent_label.Left = CInt((Me.Width - Me.pnlColor_tag.Width) / 2 - Me.lblCurrent_label.Width)
        Else

            Me.lblCurrent_label.Top = Me.lblMin_value.Top + Me.lblMin_value.Height
            Me.lblCurrent_label.Left = CInt((Me.Width - Me.pnlColor_tag.Width) / 2 - Me.lblCurrent_label.Width)

            Me.lblCurrent_value.Top = Me.lblCurrent_label.Top
            Me.lblCurrent_value.Left = Me.lblCurrent_label.Right
            Me.lblCurrent_value.TextAlign = ContentAlignment.TopLeft
            Me.lblCurrent_value.Height = CInt(Me.Height / 3)
            Me.lblCurrent_value.Width = Me.Width - Me.lblCurrent_value.Left

        End If

    End Sub
    ''' <summary>
    ''' Caption labels are not in the Handles list, so clicks on them raise nothing.
    ''' </summary>
    Private Sub ucMinMaxDisplay_Click(sender As Object, e As MouseEventArgs) Handles lblProcess_name.MouseUp, lblMin_value.MouseUp, lblMax_value.MouseUp, lblCurrent_value.MouseUp, pnlColor_tag.MouseUp, Me.MouseUp
        If e.Button = MouseButtons.Left Then
            ' Only SystemColors.Control counts as unhighlighted. Any other background, including
            ' the error red, is treated as highlighted and cleared.
            If lblProcess_name.BackColor = SystemColors.Control Then
                lblProcess_name.BackColor = pnlColor_tag.BackColor
                ' Switches the text to WhiteSmoke when it would match the tag colour or sit on
                ' black.
                If lblProcess_name.ForeColor = lblProcess_name.BackColor Or lblProcess_name.BackColor = Color.Black Then
                    lblProcess_name.ForeColor = Color.WhiteSmoke
                End If
            Else
                lblProcess_name.BackColor = SystemColors.Control
                lblProcess_name.ForeColor = clrText_color
            End If

            ' The event fires on every left click, whether the highlight was just turned on or
            ' off.
            RaiseEvent Clicked(strProcess_name)
        End If

    End Sub

End Class
