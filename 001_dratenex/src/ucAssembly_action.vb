' Wraps one Assembly_action in a user control that hosts a supplied Assembly_action_panel and
' fills its parent on load. The Action and Is_Current_Action setters push the description and
' current-state flag into that panel. The constructor therefore stores the panel before assigning
' either property, since both setters write to it and would throw if it were still Nothing.
Partial Public Class ucAssembly_action
    Inherits UserControl
    Private internal_action As Assembly_action
    Private apAction_panel As Assembly_action_panel
    Private intMode As Integer
    Private objValue As Object
    Private bolHandled As Boolean = False
    Private bolIsCurrentAction As Boolean = False
    Public Const DefaultMode = 0
    Public Const TextboxMode = 1
    Public Const YesNoMode = 2
    Public Const LampMode = 3
    Public ReadOnly Property Action_panel As Assembly_action_panel
        Get
            Return apAction_panel
        End Get
    End Property

    Public ReadOnly Property Value As Object
        Get
            Return objValue
        End Get
    End Property
    Public ReadOnly Property Handled As Boolean
        Get
            Return bolHandled
        End Get
    End Property
    ''' <summary>
    ''' Starts at 0, DefaultMode, until set; the four constants give the values 0 to 3, but the
    ''' setter accepts any integer.
    ''' </summary>
    Public Property Mode As Integer
        Get
            Return intMode
        End Get
        Set(value As Integer)
            intMode = value
        End Set
    End Property
    Public Property Is_Current_Action As Boolean
        Get
            Return bolIsCurrentAction
        End Get
        Set(value As Boolean)
            ' The panel is updated before the field, so a Nothing panel throws before the flag
            ' changes.
            apAction_panel.IsCurrent = value
            bolIsCurrentAction = value
        End Set
    End Property
    Public ReadOnly Property Visible_action As Boolean
        Get
            ' Throws if Action is Nothing.
            Return internal_action.Visible
        End Get
    End Property
    Public Property Action As Assembly_action
        Get
            Return internal_action
        End Get
        Set(value As Assembly_action)
            internal_action = value
            ' The description is copied only here; a later change to the action's Description
            ' reaches the panel only if Action is assigned again.
            apAction_panel.Description = internal_action.Description
        End Set
    End Property

    Public Sub New(action As Assembly_action, action_panel As Assembly_action_panel)

        ' This call is required by the designer.
        InitializeComponent()
        apAction_panel = action_panel
        Me.Action = action
        Me.Is_Current_Action = False
        ' Add any initialization after the InitializeComponent() call.
        Me.Controls.Add(action_panel)
    End Sub

    Private Sub ucAssembly_action_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Dock = DockStyle.Fill
    End Sub

End Class
