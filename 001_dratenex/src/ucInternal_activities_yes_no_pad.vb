Public Class ucInternal_activities_yes_no_pad

    'button events
    Public Event DeviationPressed()
    Public Event ExitPressed()
    Public Event UpPressed()
    Public Event DownPressed()
    Public Event ClearPressed()
    Public Event InputPressed(input As String)
    Public Event DetailedInformationPressed() 'this one is simply a workarround

    Dim strYes_input As String 'the input that gets emitted on clicking the yes button
    Dim strNo_input As String 'the input that gets emitted on clicking the no button
    Public Deviation_on_no As Boolean = True 'when no was pressed, a deviation will be created too, when pressed, set to false


    Private bolEditable As Boolean = True

    ' enables or disables the yes, no and deviation buttons
    Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(ByVal value As Boolean)
            ' Up, Down, Exit and Extra information stay enabled, so navigation and leaving still
            ' work while answers are locked.
            bolEditable = value
            btnYes.Enabled = bolEditable
            btnNo.Enabled = bolEditable
            btnDeviation.Enabled = bolEditable
        End Set
    End Property

    ''' <summary>
    ''' Without arguments, Yes emits "1" and No emits "0".
    ''' </summary>
    Sub New(Optional strYes_input As String = "1", Optional strNo_input As String = "0")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.strYes_input = strYes_input
        Me.strNo_input = strNo_input
    End Sub

    ''' <summary>
    ''' Events fire in a fixed order: ClearPressed, then InputPressed with the configured value,
    ''' then DownPressed, so listeners clear before the new answer and move only after it.
    ''' </summary>
    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        RaiseEvent ClearPressed()
        RaiseEvent InputPressed(strYes_input)
        RaiseEvent DownPressed()

    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        RaiseEvent ClearPressed()
        RaiseEvent InputPressed(strNo_input)
        ' Read on every click, so changing Deviation_on_no takes effect on the next No. The
        ' deviation is raised after the answer and before DownPressed.
        If Deviation_on_no Then RaiseEvent DeviationPressed()
        RaiseEvent DownPressed()


    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        RaiseEvent UpPressed()
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        RaiseEvent DownPressed()
    End Sub

    Private Sub btnDeviation_Click(sender As Object, e As EventArgs) Handles btnDeviation.Click
        RaiseEvent DeviationPressed()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent ExitPressed()
    End Sub

    Private Sub ucInternal_activities_yes_no_pad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Replaces the designer texts on Load.
        translate_form()

    End Sub
    Private Sub translate_form()
        btnDeviation.Text = tlFensavo.Tl(2267)
        btnExit.Text = tlFensavo.Tl(428)
        btnDisplay_details.Text = tlFensavo.Tl(4163)
    End Sub

    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click
        RaiseEvent DetailedInformationPressed()


    End Sub
End Class
