''' <summary>
''' Shows the user a confirmation, just a button to press at the moment.
''' </summary>
Public Class ucUser_confirmation

    ''' <summary>
    ''' Stays True from the first button click until reset() is called, so a caller polling
    ''' Confirmed sees a press made at any time before it checks.
    ''' </summary>
    Private bolConfirmed As Boolean = False  'To be checked by frmAssembly_instructor - showConfirm. if true, done.

    ''' <summary>
    ''' Message shown for the user - be informative.
    ''' </summary>
    ''' <returns></returns>
    Public Property Message() As String
        Get
            Return lblMessage.Text
        End Get
        Set(value As String)
            lblMessage.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Getter for bolConfirmed
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property Confirmed() As Boolean
        Get
            Return bolConfirmed
        End Get
    End Property

    ''' <summary>
    ''' Reset user confirmation.
    ''' </summary>
    Public Sub reset()
        bolConfirmed = False
    End Sub

    Private Sub ucUser_confirmation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Replaces the designer caption "Confirm" with tlFensavo text when the control loads, so
        ' that caption only shows in the designer.
        btnConfirm.Text = tlFensavo.Tl(1364)
    End Sub

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        bolConfirmed = True
    End Sub
End Class
