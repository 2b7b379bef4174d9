''' <summary>
''' Tag input for choosing a machine, backed by ucMachine_first_tag_input. initUserControl creates
''' the control and calls getMachines on it before registering it. Validate accepts any non-Nothing
''' Value, and highlight marks the label red.
''' </summary>
Public Class Machine_first_tag_input
    Inherits Tag_Input_SuperClass

    Private machineFirstInput As ucMachine_first_tag_input

    Public Sub New(tag As String, label As String)
        MyBase.New(tag, label)
    End Sub

    Public Overrides Function getText() As String
        Try
            Return machineFirstInput.Value
        Catch ex As Exception
            logg("Exception in Machine_first_tag_input - getText, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    Public Overrides Sub initUserControl()
        Try
            machineFirstInput = New ucMachine_first_tag_input
            machineFirstInput.Dock = DockStyle.Fill
            machineFirstInput.Text = getLabel()
            ' getMachines runs before setUserControl, so the control is prepared before a caller
            ' can fetch it with getUserControl.
            machineFirstInput.getMachines()

            setUserControl(machineFirstInput)
        Catch ex As Exception
            logg("Exception in Machine_first_tag_input - initUserControl, message: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function Validate() As Boolean
        machineFirstInput.lblLabel.ForeColor = Color.Black

        ' Is Nothing = False reads as IsNot Nothing: any selection passes, while no selection
        ' shows a message and fails.
        If machineFirstInput.Value Is Nothing = False Then
            Return True
        Else
            MsgBox("Invalid machine in " & getLabel())
            Return False
        End If
    End Function

    Public Overrides Sub highlight()
        machineFirstInput.lblLabel.ForeColor = Color.Red
    End Sub
End Class
