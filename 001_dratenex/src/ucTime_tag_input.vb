Public Class ucTime_tag_input

#Region "Public Properties"

    ''' <summary>
    ''' Text is the label caption, not the picker value.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return lblLabel.Text
        End Get
        Set(ByVal value As String)
            lblLabel.Text = value
        End Set
    End Property

    Public Property Value As DateTime
        Get
            Return dtpPicker.Value
        End Get
        Set(ByVal RHS As DateTime)
            dtpPicker.Value = RHS
        End Set
    End Property

#End Region

#Region "Event Handlers"

    Private Sub ucDate_tag_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any Value set before the control is first shown is overwritten here with the current
            ' time.
            dtpPicker.Value = Now
        Catch ex As Exception
            logg("Exception in ucTime_tag_input - Load, message: " & ex.Message)

        End Try
    End Sub

#End Region

End Class
