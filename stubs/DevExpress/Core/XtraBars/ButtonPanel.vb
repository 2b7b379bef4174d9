' Stand-in for DevExpress DevExpress.XtraEditors.ButtonPanel and DevExpress.XtraBars.Docking2010 button panels
' (not served by any registry): WindowsUIButtonPanel shows its buttons as WinForms buttons (check buttons
' stay down) in a row or column; a click raises ButtonClick (and ButtonChecked/ButtonUnchecked) with the
' button, whose Caption, Tag, Image and Visible are what was set.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.ButtonPanel

    Public Interface IButtonProperties
        Property Caption As String
        Property Tag As Object
        Property Image As Image
        Property Visible As Boolean
        Property Enabled As Boolean
        Property Checked As Boolean
        ReadOnly Property Appearance As AppearanceObject
    End Interface

    Public Interface IBaseButton
        ReadOnly Property Properties As IButtonProperties
    End Interface

    ' A button of a button panel; it is its own Properties.
    Public Class BaseButton
        Implements IBaseButton, IButtonProperties

        Private _caption As String = ""
        Private _image As Image
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Private _checked As Boolean

        ' Raised when caption, image, visibility or state change, so that the panel shows them.
        Public Event Changed As EventHandler

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Properties As IButtonProperties Implements IBaseButton.Properties
            Get
                Return Me
            End Get
        End Property

        Public Property Caption As String Implements IButtonProperties.Caption
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Tag As Object Implements IButtonProperties.Tag

        Public Property Image As Image Implements IButtonProperties.Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean Implements IButtonProperties.Visible
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean Implements IButtonProperties.Enabled
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                OnChanged()
            End Set
        End Property

        Public Property Checked As Boolean Implements IButtonProperties.Checked
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property Appearance As New AppearanceObject() Implements IButtonProperties.Appearance
        Public Property ToolTip As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property GroupIndex As Integer = -1
        Public Property UseCaption As Boolean = True
        Public Property UseImage As Boolean = True
    End Class

    Public Class BaseButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of IBaseButton)

        Public Event Changed As EventHandler

        Public Sub AddRange(buttons As IBaseButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub

        ' The button with this caption (or tag).
        Default Public Overloads ReadOnly Property Item(caption As String) As IBaseButton
            Get
                For Each b In Me
                    If String.Equals(b.Properties.Caption, caption, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                For Each b In Me
                    If String.Equals(Convert.ToString(b.Properties.Tag), caption, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As IBaseButton)
            MyBase.InsertItem(index, item)
            Dim bb = TryCast(item, BaseButton)
            If bb IsNot Nothing Then AddHandler bb.Changed, AddressOf ItemChanged
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim bb = TryCast(Me(index), BaseButton)
            If bb IsNot Nothing Then RemoveHandler bb.Changed, AddressOf ItemChanged
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each b In Me
                Dim bb = TryCast(b, BaseButton)
                If bb IsNot Nothing Then RemoveHandler bb.Changed, AddressOf ItemChanged
            Next
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010

    Public Enum ButtonStyle
        PushButton = 0
        CheckButton = 1
    End Enum

    Public Class WindowsUIButtonImageOptions
        Inherits DevExpress.Utils.ImageOptions
    End Class

    Public Class WindowsUIButton
        Inherits DevExpress.XtraEditors.ButtonPanel.BaseButton

        Public Sub New()
        End Sub

        Public Sub New(caption As String, style As ButtonStyle)
            Me.Caption = caption : Me.Style = style
        End Sub

        Public Sub New(caption As String, useCaption As Boolean, imageOptions As WindowsUIButtonImageOptions, style As ButtonStyle, toolTip As String,
                       groupIndex As Integer, enabled As Boolean, superTip As SuperToolTip, useImage As Boolean, checked As Boolean,
                       visible As Boolean, tag As Object, imageIndex As Integer, isLeft As Boolean)
            Me.Caption = caption : Me.UseCaption = useCaption : Me.Style = style : Me.ToolTip = toolTip
            Me.GroupIndex = groupIndex : Me.Enabled = enabled : Me.SuperTip = superTip : Me.UseImage = useImage : Me.Checked = checked
            Me.Visible = visible : Me.Tag = tag
            If imageOptions IsNot Nothing Then
                _imageOptions = imageOptions
                Me.Image = imageOptions.Image
            End If
        End Sub

        Private _imageOptions As New WindowsUIButtonImageOptions()

        Public Property Style As ButtonStyle = ButtonStyle.PushButton

        Public ReadOnly Property ButtonStyle As ButtonStyle
            Get
                Return Style
            End Get
        End Property

        Public ReadOnly Property ImageOptions As WindowsUIButtonImageOptions
            Get
                Return _imageOptions
            End Get
        End Property
    End Class

    ' A gap between the buttons of a panel.
    Public Class WindowsUISeparator
        Inherits WindowsUIButton

        Public Sub New()
        End Sub

        Public Sub New(tag As Object, visible As Boolean, groupIndex As Integer)
            Me.Tag = tag : Me.Visible = visible : Me.GroupIndex = groupIndex
        End Sub
    End Class

    Public Class ButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As DevExpress.XtraEditors.ButtonPanel.IBaseButton
    End Class

    Public Delegate Sub ButtonEventHandler(sender As Object, e As ButtonEventArgs)

    Public Class ButtonAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    Public Class WindowsUIButtonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly _flow As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = False}
        Private _orientation As Orientation = Orientation.Horizontal

        Public Sub New()
            Controls.Add(_flow)
            AddHandler Buttons.Changed, Sub(s, e) RebuildButtons()
        End Sub

        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.ButtonPanel.BaseButtonCollection()
        Public ReadOnly Property AppearanceButton As New ButtonAppearances()
        Public Property EnableImageTransparency As Boolean
        Public Property UseButtonBackgroundImages As Boolean
        Public Property ButtonBackgroundImages As Object
        Public Property AllowGlyphSkinning As Boolean
        Public Property Images As Object
        Public Property ContentAlignment As ContentAlignment = ContentAlignment.MiddleCenter

        Public Property Orientation As Orientation
            Get
                Return _orientation
            End Get
            Set(value As Orientation)
                _orientation = value
                _flow.FlowDirection = If(value = Orientation.Vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)
            End Set
        End Property

        Public Event ButtonClick As ButtonEventHandler
        Public Event ButtonChecked As ButtonEventHandler
        Public Event ButtonUnchecked As ButtonEventHandler

        ' Raises ButtonClick for a button, as a click on it does.
        Public Sub PerformClick(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Dim wb = TryCast(button, WindowsUIButton)
            If wb IsNot Nothing AndAlso wb.Style = ButtonStyle.CheckButton Then
                wb.Checked = Not wb.Checked
                If wb.Checked Then RaiseEvent ButtonChecked(Me, New ButtonEventArgs(button)) Else RaiseEvent ButtonUnchecked(Me, New ButtonEventArgs(button))
            End If
            RaiseEvent ButtonClick(Me, New ButtonEventArgs(button))
        End Sub

        Private Sub RebuildButtons()
            _flow.SuspendLayout()
            For Each c As Control In _flow.Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
            _flow.Controls.Clear()
            ' Buttons fill the panel across its direction and take the length their text and image need.
            Dim across = If(_orientation = Orientation.Vertical, New Size(Math.Max(24, ClientSize.Width - 6), 0), New Size(0, Math.Max(24, ClientSize.Height - 6)))
            For Each b In Buttons
                Dim p = b.Properties
                If Not p.Visible Then Continue For
                If TypeOf b Is WindowsUISeparator Then
                    _flow.Controls.Add(New Label() With {.Width = 8, .Height = 8, .Margin = Padding.Empty})
                    Continue For
                End If
                Dim wb = TryCast(b, WindowsUIButton)
                Dim ctl As ButtonBase
                If wb IsNot Nothing AndAlso wb.Style = ButtonStyle.CheckButton Then
                    ctl = New CheckBox() With {.Appearance = Appearance.Button, .Checked = p.Checked, .AutoCheck = False}
                Else
                    ctl = New Button()
                End If
                ctl.Text = If(wb Is Nothing OrElse wb.UseCaption, p.Caption, "")
                ctl.Image = p.Image
                ctl.TextImageRelation = TextImageRelation.ImageAboveText
                ctl.Enabled = p.Enabled
                ctl.ForeColor = ForeColor
                ctl.FlatStyle = FlatStyle.Flat
                ctl.FlatAppearance.BorderSize = 0
                If p.Appearance.FontIfSet IsNot Nothing Then ctl.Font = p.Appearance.FontIfSet
                If AppearanceButton.Normal.FontIfSet IsNot Nothing Then ctl.Font = AppearanceButton.Normal.FontIfSet
                ctl.AutoSize = True
                ctl.MinimumSize = across
                ctl.Tag = b
                Dim btn = b
                AddHandler ctl.Click, Sub(s, e) PerformClick(btn)
                _flow.Controls.Add(ctl)
            Next
            _flow.ResumeLayout()
        End Sub

        Protected Overrides Sub OnResize(eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            If IsHandleCreated Then RebuildButtons()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            RebuildButtons()
        End Sub
    End Class

End Namespace
