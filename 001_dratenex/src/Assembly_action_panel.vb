''' <summary>
''' Contract for a panel with a description, a current-step flag and pending text input.
''' </summary>
Public Interface Assembly_action_panel
    Property Description As String
    Property IsCurrent As Boolean
    Property WaitingForInput As Boolean
    Function getInput() As String
End Interface
