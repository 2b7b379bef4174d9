''' <summary>
''' Tag input for whole numbers backed by ucInteger_tag_input. initUserControl creates the control,
''' getText passes its Value through, and Validate checks that it parses as an Integer. highlight
''' colours the label red for a caller to mark a failure.
''' </summary>
Public Class Integer_tag_input
    Inherits Tag_Input_SuperClass

    Private integerInput As ucInteger_tag_input

    Public Sub New(tag As String, label As String)
        MyBase.New(tag, label)
    End Sub

    Public Overrides Function getText() As String
        Try
            Return integerInput.Value
        Catch ex As Exception
            logg("Exception in Integer_tag_input - getText, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    Public Overrides Sub initUserControl()
        Try
            integerInput = New ucInteger_tag_input
            integerInput.Dock = DockStyle.Fill
            integerInput.Text = getLabel()

            setUserControl(integerInput)
        Catch ex As Exception
            logg("Exception in Integer_tag_input - initUserControl, message: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function Validate() As Boolean
        Dim number As Integer

        ' The label is reset to black so an earlier red highlight clears once the field is checked
        ' again.
        integerInput.lblLabel.ForeColor = Color.Black
        Dim strNumber As String = integerInput.Value

        ' TryParse rejects decimals and values outside the Integer range, such as 3.5 or
        ' 3000000000, and the message names the failing label.
        If Integer.TryParse(strNumber, number) Then
            Return True
        Else
            MsgBox("Invalid integer in " & getLabel())
            Return False
        End If
    End Function

    Public Overrides Sub highlight()
        integerInput.lblLabel.ForeColor = Color.Red
    End Sub
End Class
