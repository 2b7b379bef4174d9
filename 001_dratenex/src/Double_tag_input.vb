''' <summary>
''' Tag input for decimal numbers backed by ucDouble_tag_input, whose Value is handled as a string.
''' After initUserControl creates the control, Validate resets the label colour and checks that the
''' text parses as a Double. highlight turns the label red so a caller can mark the failing field.
''' </summary>
Public Class Double_tag_input
    Inherits Tag_Input_SuperClass

    Private doubleInput As ucDouble_tag_input

    Public Sub New(tag As String, label As String)
        MyBase.New(tag, label)
    End Sub

    Public Overrides Function getText() As String
        Try
            Return doubleInput.Value
        Catch ex As Exception
            logg("Exception in Double_tag_input - getText, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    Public Overrides Sub initUserControl()
        Try
            doubleInput = New ucDouble_tag_input
            doubleInput.Dock = DockStyle.Fill
            doubleInput.Text = getLabel()

            setUserControl(doubleInput)
        Catch ex As Exception
            logg("Exception in Double_tag_input - initUserControl, message: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function Validate() As Boolean
        Dim number As Double

        ' The label is reset to black first, so a field coloured red by an earlier failed check is
        ' cleared when it is checked again.
        doubleInput.lblLabel.ForeColor = Color.Black
        Dim strNumber As String = doubleInput.Value

        If Double.TryParse(strNumber, number) Then
            Return True
        Else
            ' The second attempt swaps dots for commas, so under a culture that uses a decimal
            ' comma an entry like 3.5 becomes 3,5 and parses.
            strNumber = doubleInput.Value.Replace(".", ",")
            If Double.TryParse(strNumber, number) Then
                Return True
            End If
            MsgBox("Invalid Double in " & getLabel())
            Return False
        End If
    End Function

    Public Overrides Sub highlight()
        doubleInput.lblLabel.ForeColor = Color.Red
    End Sub
End Class
