''' <summary>
''' Tag input for free text backed by ucString_tag_input. initUserControl must create the control
''' before getText can return its Value; otherwise the exception is logged and Nothing is returned.
''' </summary>
Public Class String_tag_input
    Inherits Tag_Input_SuperClass

    Private stringInput As ucString_tag_input

    Public Sub New(tag As String, label As String)
        MyBase.New(tag, label)
    End Sub

    Public Overrides Function getText() As String
        Try
            Return stringInput.Value
        Catch ex As Exception
            logg("Exception in String_tag_input - getText, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    Public Overrides Sub initUserControl()
        Try
            stringInput = New ucString_tag_input
            stringInput.Dock = DockStyle.Fill
            stringInput.Text = getLabel()

            setUserControl(stringInput)
        Catch ex As Exception
            logg("Exception in String_tag_input - initUserControl, message: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function Validate() As Boolean
        ' Any text is accepted, including empty text, so no failure ever needs marking and
        ' highlight is left empty.
        Return True
    End Function

    Public Overrides Sub highlight()

    End Sub
End Class
