''' <summary>
''' A keypad user control that turns button clicks into events for a host form and keeps no input
''' value of its own, so the subscriber builds, clears, signs and confirms the number. Each command
''' button raises its own parameterless event, while the ten digit buttons share one handler that
''' forwards the clicked button's caption through InputPressed. Editable switches the entry buttons
''' on or off together, and on load the command buttons get captions from tlFensavo.Tl.
''' </summary>
Public Class ucInternal_activities_keypad
    Public Event EnterPressed()
    Public Event DeviationPressed()
    Public Event ExitPressed()
    Public Event UpPressed()
    Public Event DownPressed()
    Public Event ClearPressed()
    Public Event InputPressed(ByVal input As String)
    Public Event CommaPressed()
    Public Event ToggleNegative()
    Public Event DetailedInformationPressed()
    ''' <summary>
    ''' Starts True, so every button is usable until Editable is set to False.
    ''' </summary>
    Dim bolEditable As Boolean = True
    Property Editable() As Boolean
        Get
            Return bolEditable
        End Get
        Set(ByVal value As Boolean)
            bolEditable = value

            ' Exit, Up, Down and the details button are not in this list, so they stay enabled
            ' while Editable is False.
            btnZero.Enabled = bolEditable
            btnOne.Enabled = bolEditable
            btnTwo.Enabled = bolEditable
            btnThree.Enabled = bolEditable
            btnFour.Enabled = bolEditable
            btnFive.Enabled = bolEditable
            btnSix.Enabled = bolEditable
            btnSeven.Enabled = bolEditable
            btnEight.Enabled = bolEditable
            btnNine.Enabled = bolEditable
            btnComma.Enabled = bolEditable
            btnToggle_negative.Enabled = bolEditable
            btnDeviation.Enabled = bolEditable
            btnEnter.Enabled = bolEditable
            btnClear.Enabled = bolEditable
        End Set
    End Property
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent ExitPressed()
    End Sub
    Private Sub btnDeviation_Click(sender As Object, e As EventArgs) Handles btnDeviation.Click
        RaiseEvent DeviationPressed()
    End Sub
    Private Sub btnEnter_Click(sender As Object, e As EventArgs) Handles btnEnter.Click
        RaiseEvent EnterPressed()
    End Sub
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        RaiseEvent DownPressed()
    End Sub
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        RaiseEvent UpPressed()
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        RaiseEvent ClearPressed()
    End Sub
    Private Sub btnInput_Click(sender As Object, e As EventArgs) Handles btnEight.Click, btnFive.Click, btnFour.Click, btnNine.Click, btnOne.Click, btnSeven.Click, btnSix.Click, btnThree.Click, btnTwo.Click, btnZero.Click
        ' The value sent is the clicked button's caption, read late-bound from sender, so changing
        ' a digit button's Text changes what subscribers receive.
        RaiseEvent InputPressed(sender.Text)
    End Sub

    Private Sub btnComma_Click(sender As Object, e As EventArgs) Handles btnComma.Click
        RaiseEvent CommaPressed()
    End Sub

    Private Sub translate()
        ' Only these five captions are replaced; digit, comma, sign and arrow buttons keep their
        ' designer text.
        btnEnter.Text = tlFensavo.Tl(582)
        btnExit.Text = tlFensavo.Tl(428)
        btnClear.Text = tlFensavo.Tl(836)
        btnDeviation.Text = tlFensavo.Tl(2267)
        btnDisplay_details.Text = tlFensavo.Tl(4163)
    End Sub
    Private Sub ucInternal_activities_keypad_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' This is the only call to translate, so captions are set once when the control loads.
        translate()
    End Sub

    Private Sub btnToggle_negative_Click(sender As Object, e As EventArgs) Handles btnToggle_negative.Click
        RaiseEvent ToggleNegative()
    End Sub

    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click
        RaiseEvent DetailedInformationPressed()
    End Sub
End Class
