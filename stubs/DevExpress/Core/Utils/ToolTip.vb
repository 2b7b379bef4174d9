' Stand-in for DevExpress DevExpress.Utils tool tips (not served by any registry):
' ToolTipController keeps its settings and raises its events to the handlers; SuperToolTip keeps its items.
' ShowHint raises BeforeShow and shows the text in a WinForms tool tip at the mouse on the active form.
Imports System.Drawing

Namespace DevExpress.Utils

    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
        Flyout = 3
    End Enum

    Public Enum ToolTipIconType
        None = 0
        Application = 1
        Asterisk = 2
        [Error] = 3
        Exclamation = 4
        Hand = 5
        Information = 6
        Question = 7
        Warning = 8
        WindLogo = 9
    End Enum

    Public Enum ToolTipLocation
        [Default] = 0
        BottomLeft = 1
        BottomRight = 2
        BottomCenter = 3
        TopLeft = 4
        TopRight = 5
        TopCenter = 6
        LeftTop = 7
        LeftBottom = 8
        LeftCenter = 9
        RightTop = 10
        RightBottom = 11
        RightCenter = 12
    End Enum

    Public Class ToolTipItem
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property Image As Image
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public Property Appearance As New AppearanceObject()
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedTooltipWidth As Boolean
        Public Property MaxWidth As Integer

        Public Sub Setup(args As SuperToolTipSetupArgs)
            Items.Clear()
            If args Is Nothing Then Return
            If args.Title IsNot Nothing AndAlso args.Title.Text <> "" Then Items.Add(args.Title)
            If args.Contents IsNot Nothing AndAlso args.Contents.Text <> "" Then Items.Add(args.Contents)
        End Sub
    End Class

    Public Class SuperToolTipSetupArgs
        Public ReadOnly Property Title As New ToolTipTitleItem()
        Public ReadOnly Property Contents As New ToolTipItem()
    End Class

    Public Class ToolTipControlInfo
        Public Sub New()
        End Sub
        Public Sub New([object] As Object, text As String)
            Me.Object = [object] : Me.Text = text
        End Sub
        Public Sub New([object] As Object, text As String, title As String)
            Me.Object = [object] : Me.Text = text : Me.Title = title
        End Sub
        Public Property [Object] As Object
        Public Property Text As String
        Public Property Title As String
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipType As ToolTipType = ToolTipType.Default
        Public Property IconType As ToolTipIconType = ToolTipIconType.None
        Public Property ToolTipPosition As Point
        Public Property ToolTipLocation As ToolTipLocation
        Public Property Interval As Integer
    End Class

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs
        Public Sub New(selectedControl As Control, selectedObject As Object, info As ToolTipControlInfo, controlMousePosition As Point)
            Me.SelectedControl = selectedControl : Me.SelectedObject = selectedObject : Me.Info = info : Me.ControlMousePosition = controlMousePosition
        End Sub
        Public Property SelectedControl As Control
        Public Property SelectedObject As Object
        Public Property Info As ToolTipControlInfo
        Public Property ControlMousePosition As Point
    End Class

    Public Class ToolTipControllerShowEventArgs
        Inherits EventArgs
        Public Property SelectedControl As Control
        Public Property SelectedObject As Object
        Public Property ToolTip As String
        Public Property Title As String
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipType As ToolTipType
        Public Property IconType As ToolTipIconType
        Public Property Appearance As New AppearanceObject()
        Public Property Show As Boolean = True
    End Class

    Public Class ToolTipControllerCalcSizeEventArgs
        Inherits EventArgs
        Public Property Size As Size
        Public Property Position As Point
    End Class

    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(sender As Object, e As ToolTipControllerGetActiveObjectInfoEventArgs)
    Public Delegate Sub ToolTipControllerBeforeShowEventHandler(sender As Object, e As ToolTipControllerShowEventArgs)
    Public Delegate Sub ToolTipControllerCalcSizeEventHandler(sender As Object, e As ToolTipControllerCalcSizeEventArgs)

    Public Class ToolTipController
        Inherits Component

        Private Shared _default As ToolTipController

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ShowBeak As Boolean
        Public Property ShowShadow As Boolean = True
        Public Property ReshowDelay As Integer = 100
        Public Property InitialDelay As Integer = 500
        Public Property AutoPopDelay As Integer = 5000
        Public Property Rounded As Boolean
        Public Property AllowHtmlText As Boolean
        Public Property ToolTipType As ToolTipType = ToolTipType.Default
        Public Property ToolTipLocation As ToolTipLocation = ToolTipLocation.Default
        Public Property IconType As ToolTipIconType = ToolTipIconType.None
        Public Property Active As Boolean = True
        Public Property Appearance As New AppearanceObject()

        Public ReadOnly Property ClientControls As New List(Of Control)

        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler
        Public Event BeforeShow As ToolTipControllerBeforeShowEventHandler
        Public Event CalcSize As ToolTipControllerCalcSizeEventHandler

        Public Sub AddClientControl(c As Control)
            If c IsNot Nothing AndAlso Not ClientControls.Contains(c) Then ClientControls.Add(c)
        End Sub

        ' A client control whose hints another object works out (kept with the control).
        Public Sub AddClientControl(c As Control, provider As Object)
            AddClientControl(c)
        End Sub

        Public Sub ShowHint(info As ToolTipControlInfo)
            Dim args As New ToolTipControllerShowEventArgs With {.SelectedObject = If(info Is Nothing, Nothing, info.Object),
                .ToolTip = If(info Is Nothing, Nothing, info.Text), .Title = If(info Is Nothing, Nothing, info.Title),
                .SuperTip = If(info Is Nothing, Nothing, info.SuperTip)}
            RaiseEvent BeforeShow(Me, args)
            If Not args.Show OrElse info Is Nothing Then Return
            Dim target = Form.ActiveForm
            If target Is Nothing Then Return
            _shownOn = target
            Dim text = If(String.IsNullOrEmpty(info.Title), info.Text, info.Title & Environment.NewLine & info.Text)
            Dim at = If(info.ToolTipPosition.IsEmpty, Cursor.Position + New Size(12, 16), info.ToolTipPosition)
            _tip.Show(text, target, target.PointToClient(at), AutoPopDelay)
        End Sub

        Public Sub ShowHint(text As String)
            ShowHint(New ToolTipControlInfo(Nothing, text))
        End Sub

        Public Sub ShowHint(text As String, location As Point)
            ShowHint(New ToolTipControlInfo(Nothing, text) With {.ToolTipPosition = location})
        End Sub

        Public Sub ShowHint(text As String, title As String)
            ShowHint(New ToolTipControlInfo(Nothing, text, title))
        End Sub

        ' Shows the super tip (or text) of prepared show arguments at a screen point.
        Public Sub ShowHint(args As ToolTipControllerShowEventArgs, location As Point)
            If args Is Nothing Then Return
            Dim text = args.ToolTip
            If args.SuperTip IsNot Nothing Then text = String.Join(Environment.NewLine, args.SuperTip.Items.Select(Function(i) i.Text))
            ShowHint(New ToolTipControlInfo(args.SelectedObject, text, args.Title) With {.SuperTip = args.SuperTip, .ToolTipType = args.ToolTipType}, location)
        End Sub

        Public Sub ShowHint(info As ToolTipControlInfo, location As Point)
            If info IsNot Nothing Then info.ToolTipPosition = location
            ShowHint(info)
        End Sub

        Public Sub HideHint()
            If _shownOn IsNot Nothing Then _tip.Hide(_shownOn)
            _shownOn = Nothing
        End Sub

        ' The hint is shown by a WinForms tool tip on the active form.
        Private ReadOnly _tip As New ToolTip()
        Private _shownOn As Form

        Public Sub SetToolTip(c As Control, text As String)
            AddClientControl(c)
        End Sub

    End Class

End Namespace
