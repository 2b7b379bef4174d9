Public Class ucDate_tag_input


    ''' <summary>
    ''' Text maps to the label caption.
    ''' </summary>
    Public Overrides Property Text As [String]
        Get
            Return Me.lblLabel.Text
        End Get
        Set(Value As [String])
            Me.lblLabel.Text = Value
        End Set
    End Property
    Public Property Value As DateTime
        Get
            Return Me.dtpPicker.Value
        End Get
        Set(Value As DateTime)
            Me.dtpPicker.Value = Value
        End Set
    End Property

    Private Sub ucDate_tag_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Defaults to the current local time, replacing the designer date and any Value set
            ' before Load.
            Me.dtpPicker.Value = Now

        Catch ex As Exception
            logg("Exception in ucDate_tag_input - Load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
