''' <summary>
''' Pairs a label with a checkbox for a boolean tag: Text reads and writes the label, and Value
''' reads and writes the checkbox state. Load unchecks the box and clears its caption, except that a
''' Value assigned earlier survives.
''' </summary>
Public Class ucBoolean_tag_input
    Public Overrides Property Text As [String]
        Get
            Return Me.lblLabel.Text
        End Get
        Set(Value As [String])
            Me.lblLabel.Text = Value
        End Set
    End Property
    Private valueAssigned As Boolean = False

    Public Property Value As Boolean
        Get
            Return Me.cbxCheckbox.Checked
        End Get
        Set(Value As Boolean)
            Me.cbxCheckbox.Checked = Value
            valueAssigned = True
        End Set
    End Property

    Private Sub ucDate_tag_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            ' Load resets to unchecked, unless a Value was set before the control loads.
            If Not valueAssigned Then
                Me.cbxCheckbox.Checked = False
            End If
            ' The checkbox caption is emptied, leaving the label as the only visible text.
            Me.cbxCheckbox.Text = ""


        Catch ex As Exception
            logg("Exception in ucDate_tag_input - Load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
