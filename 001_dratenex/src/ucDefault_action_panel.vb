''' <summary>
''' The action panel that ucAssembly_action shows for an assembly step: the step's description,
''' highlighted while the step is the current one. It asks for no input.
''' </summary>
Public Class ucDefault_action_panel
    Implements Assembly_action_panel

    Private bolIsCurrent As Boolean = False
    Private bolWaitingForInput As Boolean = False

    Public Property Description As String Implements Assembly_action_panel.Description
        Get
            Return lblDescription.Text
        End Get
        Set(value As String)
            lblDescription.Text = value
        End Set
    End Property

    Public Property IsCurrent As Boolean Implements Assembly_action_panel.IsCurrent
        Get
            Return bolIsCurrent
        End Get
        Set(value As Boolean)
            bolIsCurrent = value
            Me.BackColor = If(value, Color.LightGreen, SystemColors.Control)
        End Set
    End Property

    Public Property WaitingForInput As Boolean Implements Assembly_action_panel.WaitingForInput
        Get
            Return bolWaitingForInput
        End Get
        Set(value As Boolean)
            bolWaitingForInput = value
        End Set
    End Property

    ''' <summary>
    ''' The default panel has no input field, so there is no input to hand back.
    ''' </summary>
    Public Function getInput() As String Implements Assembly_action_panel.getInput
        Return String.Empty
    End Function

End Class
