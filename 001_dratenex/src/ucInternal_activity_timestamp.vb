''' <summary>
''' User control for entering a timestamp, combining a date editor and a time editor and forwarding
''' its button clicks as events for a hosting screen to handle. CurrentValue merges the date part of
''' one editor with the time part of the other, and ShowSeconds controls whether seconds are shown
''' and kept. Enter raises InputPressed with the value formatted as text, then EnterPressed. Clear
''' resets the editors to the current time. Button captions are set from translation lookups when
''' the control loads.
''' </summary>
Public Class ucInternal_activity_timestamp

#Region "Properties"

    Private bolShowSeconds As Boolean
#End Region

#Region "Methods"

#End Region

#Region "Eventhandlers full screen"

    Public Event EnterPressed()
    Public Event DeviationPressed()
    Public Event ExitPressed()
    Public Event UpPressed()
    Public Event DownPressed()
    Public Event ClearPressed()
    Public Event InputPressed(ByVal input As String)
    Public Event DetailedInformationPressed()


    ''' <summary>
    ''' Defaults to True. The Editable setter disables only the editors and the Clear, Enter and
    ''' Deviation buttons, so Up, Down, Exit and details stay usable while locked.
    ''' </summary>
    Private bolEditable As Boolean = True


    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)

            bolEditable = value

            deDate_edit.Enabled = bolEditable
            teTime_edit.Enabled = bolEditable
            btnClear.Enabled = bolEditable
            btnEnter.Enabled = bolEditable
            btnDeviation.Enabled = bolEditable

        End Set
    End Property


    ''' <summary>
    ''' Only the edit mask changes here; the stored time is left alone, but the CurrentValue getter
    ''' stops returning seconds once this is False.
    ''' </summary>
    Public Property ShowSeconds As Boolean
        Get
            Return bolShowSeconds
        End Get
        Set(value As Boolean)
            bolShowSeconds = value

            If bolShowSeconds Then
                teTime_edit.Properties.EditMask = "HH:mm:ss"
            Else
                teTime_edit.Properties.EditMask = "HH:mm"
            End If
        End Set
    End Property

    Public Property CurrentValue As DateTime
        Get

            Dim x As DateTime

            ' The time editor's own date part is ignored. With ShowSeconds off, a time of 14:35:50
            ' reads back as 14:35:00.
            If Not bolShowSeconds Then
                x = New DateTime(deDate_edit.DateTime.Year, deDate_edit.DateTime.Month, deDate_edit.DateTime.Day, teTime_edit.Time.Hour, teTime_edit.Time.Minute, 0)
            Else
                x = New DateTime(deDate_edit.DateTime.Year, deDate_edit.DateTime.Month, deDate_edit.DateTime.Day, teTime_edit.Time.Hour, teTime_edit.Time.Minute, teTime_edit.Time.Second)
            End If

            Return x

        End Get
        Set(value As DateTime)
            deDate_edit.DateTime = value
            If Not bolShowSeconds Then
                ' Seconds are zeroed before reaching the time editor, so hidden seconds cannot
                ' linger in its value.
                teTime_edit.Time = New DateTime(value.Year, value.Month, value.Day, value.Hour, value.Minute, 0)
            Else
                teTime_edit.Time = value
            End If
        End Set
    End Property

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        RaiseEvent UpPressed()
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        RaiseEvent DownPressed()
    End Sub

    Private Sub btnEnter_Click(sender As Object, e As EventArgs) Handles btnEnter.Click
        ' The text always carries seconds, ending in ":00" when they are hidden. InputPressed is
        ' raised before EnterPressed.
        RaiseEvent InputPressed(CurrentValue.ToString("yyyy-MM-dd HH:mm:ss"))
        RaiseEvent EnterPressed()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Sets the current local time through CurrentValue, which drops seconds when they are
        ' hidden, before ClearPressed is raised.
        Me.CurrentValue = Now
        RaiseEvent ClearPressed()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent ExitPressed()
    End Sub

    Private Sub btnDeviation_Click(sender As Object, e As EventArgs) Handles btnDeviation.Click
        RaiseEvent DeviationPressed()
    End Sub

    Private Sub translate()

        btnEnter.Text = tlFensavo.Tl(582)
        btnExit.Text = tlFensavo.Tl(428)
        btnClear.Text = tlFensavo.Tl(836)
        btnDeviation.Text = tlFensavo.Tl(2267)
        btnDisplay_details.Text = tlFensavo.Tl(4163)

    End Sub


    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click
        RaiseEvent DetailedInformationPressed()
    End Sub

    Private Sub ucInternal_activity_timestamp_Load(sender As Object, e As EventArgs) Handles Me.Load
        translate()
    End Sub

#End Region

End Class
