' A button panel control whose buttons hold no logic of their own: each Click handler only raises
' a matching parameterless event, so the hosting form subscribes and decides what each press does.
' Editable and AllowSkip control which buttons can be pressed, and the button captions are filled
' once when the control loads.
Imports DevExpress.XtraEditors

Public Class ucInternal_activities_text_input
    Public Event DeviationPressed()
    Public Event ExitPressed()
    Public Event UpPressed()
    Public Event DownPressed()
    Public Event ClearPressed()
    Public Event SkipPressed()
    Public Event TextInputPressed()
    Public Event DetailedInformationPressed()

    ''' <summary>
    ''' Starts True. Editable returns this field rather than the buttons' Enabled state, which
    ''' AllowSkip can change on its own.
    ''' </summary>
    Private bolEditable As Boolean = True
    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(ByVal value As Boolean)
            bolEditable = value
            btnText.Enabled = bolEditable
            btnSkip.Enabled = bolEditable
            btnClear.Enabled = bolEditable
            btnDeviation.Enabled = bolEditable
        End Set
    End Property

    ''' <summary>
    ''' Has no backing field: it reads and writes btnSkip.Enabled directly, so it also reflects
    ''' whatever Editable last set.
    ''' </summary>
    Public Property AllowSkip As Boolean
        Get
            Return btnSkip.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnSkip.Enabled = value
        End Set
    End Property

    Private Sub ucInternal_activities_text_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate()
    End Sub

    ''' <summary>
    ''' Captions come from tlFensavo.Tl lookups by number. Because this runs only on Load, the
    ''' captions are set once.
    ''' </summary>
    Private Sub translate()
        btnExit.Text = tlFensavo.Tl(428)
        btnClear.Text = tlFensavo.Tl(836)
        btnDeviation.Text = tlFensavo.Tl(2267)
        btnText.Text = tlFensavo.Tl(3326)
        btnSkip.Text = tlFensavo.Tl(3264)
        btnDisplay_details.Text = tlFensavo.Tl(4163)
    End Sub

    ''' <summary>
    ''' Each handler below forwards its click as an event. If nothing subscribes, the press does
    ''' nothing.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent ExitPressed()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        RaiseEvent ClearPressed()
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

    Private Sub btnSkip_Click(sender As Object, e As EventArgs) Handles btnSkip.Click
        RaiseEvent SkipPressed()
    End Sub

    Private Sub btnText_Click(sender As Object, e As EventArgs) Handles btnText.Click
        RaiseEvent TextInputPressed()
    End Sub

    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click
        RaiseEvent DetailedInformationPressed()
    End Sub
End Class
