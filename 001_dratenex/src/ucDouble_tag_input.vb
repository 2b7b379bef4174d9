Public Class ucDouble_tag_input

    Public Overrides Property Text As [String]
        Get
            Return Me.lblLabel.Text
        End Get
        Set(Value As [String])
            Me.lblLabel.Text = Value
        End Set
    End Property
    Public Property Value As [String]
        Get
            Try
                ' Comma becomes point with no parsing, e.g. "3,5" returns "3.5" and "abc" returns
                ' "abc".
                Return Me.teTextEdit.Text.Replace(",", ".")
            Catch
                Return 0
            End Try
        End Get
        Set(Value As [String])
            Me.teTextEdit.Text = Value
        End Set
    End Property

    Private Sub ucDate_tag_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Load sets "0" only when no Value was set before the control loads.
            If String.IsNullOrEmpty(Me.teTextEdit.Text) Then Me.teTextEdit.Text = "0"

        Catch ex As Exception
            logg("Exception in ucDouble_tag_input - Load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
