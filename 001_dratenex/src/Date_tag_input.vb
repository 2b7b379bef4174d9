''' <summary>
''' Tag input backed by a ucDate_tag_input whose Value is reported as a year-month-day date.
''' initUserControl creates and registers the control, and it must run before getText or Validate,
''' which both read it. Exceptions in these methods are logged and returned as Nothing or False
''' instead of being thrown.
''' </summary>
Public Class Date_tag_input
    Inherits Tag_Input_SuperClass

    Private dateInput As ucDate_tag_input
    Public Sub New(tag As String, label As String)
        MyBase.New(tag, label)
    End Sub

    Public Overrides Function getText() As String
        Try
            ' The format gives zero-padded text such as 2021-03-07. If the control was never
            ' created, the exception is logged and Nothing is returned.
            Return dateInput.Value.ToString("yyyy-MM-dd")
        Catch ex As Exception
            logg("Exception in Date_tag_input - getText, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    Public Overrides Sub initUserControl()
        Try
            dateInput = New ucDate_tag_input
            dateInput.Text = getLabel()
            dateInput.Dock = DockStyle.Fill

            setUserControl(dateInput)
        Catch ex As Exception
            logg("Exception in Date_tag_input - initUserControl, message: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function Validate() As Boolean
        Try
            ' A value equal to Nothing counts as no selection, so the user gets a warning that
            ' names this field's label.
            If dateInput.Value <> Nothing Then
                Return True
            End If

            MsgBox("Please select a valid date at " & getLabel() & ".", MsgBoxStyle.Exclamation)
            Return False
        Catch ex As Exception
            logg("Exception in Date_tag_input - Validate, message: " & ex.Message)
        End Try

        Return False
    End Function

    Public Overrides Sub highlight()

    End Sub
End Class
