''' <summary>
''' Wraps a ucBoolean_tag_input as a tag input. initUserControl must create the control before
''' getText can return its Value as text. Validate always accepts, and highlight does nothing.
''' </summary>
Public Class Boolean_tag_input
    Inherits Tag_Input_SuperClass

    Private booleanInput As ucBoolean_tag_input

    Public Sub New(tag As String, label As String)
        MyBase.New(tag, label)
    End Sub

    Public Overrides Function getText() As String
        Return booleanInput.Value.ToString()
    End Function

    Public Overrides Sub highlight()

    End Sub

    Public Overrides Sub initUserControl()
        booleanInput = New ucBoolean_tag_input
        booleanInput.Text = getLabel()
        booleanInput.Dock = DockStyle.Fill

        setUserControl(booleanInput)
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function
End Class
