' Shows a machine id and animates a progress bar that bounces between 0 and 100 at a speed the
' user changes with the main buttons. MainButtons builds the button list from the current speed
' each time it is read. ButtonClick changes the speed, refreshes the labels and raises
' MainButtonChanged so the host reads the buttons again. The timer tick moves the bar by speed
' times direction times the elapsed seconds, and turns the direction around at the ends.
Imports DevExpress.XtraRichEdit.Layout
Imports Newtonsoft.Json
Imports dratenex.dorvario

Public Class ucFactory_demo
    Implements IFensavoUserControl

    Private speed As Integer = 1
    ''' <summary>
    ''' 1 moves the bar toward 100 and is shown as Right; -1 moves it toward 0 and is shown as Left.
    ''' </summary>
    Private direction As Integer = 1
    Private maxSpeed As Integer = 9
    Private minSpeed As Integer = 1
    Private machine_id As String
    ''' <summary>
    ''' Stays at the default Date until the first timer tick, which the tick handler uses to detect
    ''' its first call.
    ''' </summary>
    Private last_tick As Date = Nothing
    ''' <summary>
    ''' The speed and direction labels are first filled by the first click or timer tick, not here.
    ''' </summary>
    Public Sub New(speed As Integer, machine_id As String)
        InitializeComponent()
        Me.speed = speed
        Me.machine_id = machine_id
        lblMachine_id.Text = machine_id
    End Sub


#Region "IFensavoUserControlLayout"

#Region "IFensavoUserControlButtons"

    Public Event MainButtonChanged() Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged() Implements IFensavoUserControlButtons.BottomButtonsChanged

    ''' <summary>
    ''' At speed 1 only Increase and Max are added; at 9 only Decrease and Min. In between, all four
    ''' are added in the order Next, Previous, DoubleNext, DoublePrevious.
    ''' </summary>
    ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            Dim buttons As New FensavoButtonCollection
            buttons.Type = FensavoButtonCollection.ButtonType.CustomButtons
            If speed < maxSpeed Then
                Dim button = New FensavoButtonNext() 'make an instance of the button Next
                button.Caption = "Increase speed"
                buttons.Add(button)
            End If
            If speed > minSpeed Then
                Dim button = New FensavoButtonPrevious() 'make an instance of the button Previous
                button.Caption = "Decrease speed"
                buttons.Add(button)
            End If
            If speed < maxSpeed Then
                Dim button = New FensavoButtonDoubleNext() 'make an instance of the button DoubleNext
                button.Caption = "Max speed"
                buttons.Add(button)
            End If
            If speed > minSpeed Then
                Dim button = New FensavoButtonDoublePrevious() 'make an instance of the button DoublePrevious
                button.Caption = "Min speed"
                buttons.Add(button)
            End If
            Return buttons
        End Get
    End Property

    ''' <summary>
    ''' This control has no bottom buttons, so it returns an empty collection.
    ''' </summary>
    ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            Return New FensavoButtonCollection
        End Get
    End Property

    ''' <summary>
    ''' The limits are enforced after each step, so Next at speed 9 gives 10 and is set back to 9. A
    ''' tag that matches no case leaves the speed unchanged, but the labels are still refreshed and
    ''' the event is still raised.
    ''' </summary>
    Sub ButtonClick(tag As String) Implements IFensavoUserControlButtons.ButtonClick
        Select Case tag
            Case FensavoButton.Next 'tag as specified in the class FensavoButtonNext
                speed += 1
                If speed > maxSpeed Then speed = maxSpeed
            Case FensavoButton.Previous 'tag as specified in the class FensavoButtonPrevious
                speed -= 1
                If speed < minSpeed Then speed = minSpeed
            Case FensavoButton.DoubleNext
                speed = maxSpeed
            Case FensavoButton.DoublePrevious
                speed = minSpeed
        End Select
        SetSpeedAndDirectionLabel()
        ' Lets the host rebuild the main buttons so the ones that cannot act at the new speed
        ' disappear.
        RaiseEvent MainButtonChanged()
    End Sub

    Private Sub SetSpeedAndDirectionLabel()
        lblSpeed.Text = speed.ToString
        ' Any value other than 1 is shown as Left.
        If direction = 1 Then
            lblDirection.Text = "Right"
        Else
            lblDirection.Text = "Left"
        End If
    End Sub


#End Region


#Region "IFensavoUserControlFormEvents"

    Sub FormShown(sender As Object, e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormShown
        ' Starts the bar halfway, so the timer begins moving it from 50.
        pbcDemo.EditValue = 50
    End Sub


    Public Event CloseForm() Implements IFensavoUserControlFormEvents.CloseForm

#End Region

#Region "IFensavoUserControlHeader"

    Public Event HeaderChanged() Implements IFensavoUserControlHeader.HeaderChanged
    Dim strHeader As String = "Demo Header"
    ''' <summary>
    ''' The setter raises HeaderChanged so the host can show the new text; Title below works the
    ''' same way.
    ''' </summary>
    Public Property Header As String Implements IFensavoUserControlHeader.Header
        Get
            Return strHeader
        End Get
        Set(ByVal Value As String)
            strHeader = Value
            RaiseEvent HeaderChanged()
        End Set
    End Property

    Public Event TitleChanged() Implements IFensavoUserControlHeader.TitleChanged

    Dim strTitle As String = "Demo title"
    Public Property Title As String Implements IFensavoUserControlHeader.Title
        Get
            Return strTitle
        End Get
        Set(ByVal Value As String)
            strTitle = Value
            RaiseEvent TitleChanged()
        End Set
    End Property

    Public ReadOnly Property Control() As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property

    ReadOnly Property FensavoFormSize() As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize
        Get
            Return New FensavoFormSize()
        End Get
    End Property

    ReadOnly Property ButtonMenuLocation() As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            Return IFensavoUserControlLayout.ButtonLocation.Left
        End Get
    End Property

#End Region

#End Region

    Sub ButtonChecked(tag As String) Implements IFensavoUserControlButtons.ButtonChecked
    End Sub

    Sub ButtonUnchecked(tag As String) Implements IFensavoUserControlButtons.ButtonUnchecked
    End Sub

    Sub FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing
    End Sub

    Sub FormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Implements IFensavoUserControlFormEvents.FormLoad
    End Sub

    ''' <summary>
    ''' Of the three font sizes, only the small font is applied, to all six labels; the medium and
    ''' large setters do nothing.
    ''' </summary>
    Sub SetSmallFont(font As Font) Implements IFensavoUserControlFont.SetSmallFont
        Me.lblDirection.Font = font
        Me.lblDirection_label.Font = font
        Me.lblMachine_id.Font = font
        Me.lblMachine_id_label.Font = font
        Me.lblSpeed.Font = font
        Me.lblSpeed_label.Font = font
    End Sub

    Sub SetMediumFont(font As Font) Implements IFensavoUserControlFont.SetMediumFont
    End Sub

    Sub SetLargeFont(font As Font) Implements IFensavoUserControlFont.SetLargeFont
    End Sub

    Sub Translate() Implements IFensavoUserControlTranslate.Translate
    End Sub

    Private Sub tmrProgress_Tick(sender As Object, e As EventArgs) Handles tmrProgress.Tick
        Dim current_time As Date
        Dim time_diff As Double
        ' On the first tick the elapsed time is taken as 0, so the bar does not move and only the
        ' time is recorded.
        If last_tick = Nothing Then
            time_diff = 0
            last_tick = Now
        Else
            current_time = Now
            ' Using the real elapsed seconds makes the bar's speed independent of the timer
            ' interval: speed 5 over 0.2 s with direction 1 moves the bar by 1.0.
            time_diff = (current_time - last_tick).TotalSeconds
            last_tick = current_time
        End If

        pbcDemo.EditValue += speed * direction * time_diff
        ' The direction changes only once the value has reached a bound, so the next tick moves it
        ' back inside the range.
        If pbcDemo.EditValue >= 100 Then direction = -1
        If pbcDemo.EditValue <= 0 Then direction = 1
        SetSpeedAndDirectionLabel()
    End Sub
End Class
