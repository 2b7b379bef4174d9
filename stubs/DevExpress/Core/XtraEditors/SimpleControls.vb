' Stand-in for DevExpress DevExpress.XtraEditors plain controls (not served by any registry):
' SimpleButton/CheckButton/DropDownButton derive from Button, LabelControl from Label, GroupControl from
' GroupBox, PanelControl from Panel, XtraScrollableControl from Panel, ListBoxControl from ListBox,
' SplitContainerControl hosts a SplitContainer. Their Appearance
' (font, colours, alignment) is shown on the WinForms control; other visual settings are kept only.
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum LineLocation
        [Default] = 0
        Center = 1
        Bottom = 2
        Top = 3
    End Enum

    ' Applies an AppearanceObject's font and colours to a control now and whenever they change.
    Friend Class AppearanceBinder
        Public Shared Sub Bind(a As AppearanceObject, c As Control, Optional applyAlign As Action = Nothing)
            Dim apply = Sub()
                            If a.Options.UseFont AndAlso a.FontIfSet IsNot Nothing Then c.Font = a.FontIfSet
                            If a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty Then c.BackColor = a.BackColor
                            If a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty Then c.ForeColor = a.ForeColor
                            If applyAlign IsNot Nothing Then applyAlign()
                        End Sub
            AddHandler a.Changed, Sub(s, e) apply()
            apply()
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
        Implements ISupportInitialize

        Public Sub New()
            AppearanceBinder.Bind(Appearance, Me, Sub() TextAlign = Appearance.TextOptions.GetContentAlignment(ContentAlignment.MiddleCenter))
            AddHandler ImageOptions.Changed, Sub(s, e) MyBase.Image = ImageOptions.Image
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public Property StyleController As Object
        Public Property SuperTip As SuperToolTip
        Public Property ToolTip As String = ""
        Public Property ToolTipController As ToolTipController
        Public Property AllowFocus As Boolean = True
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property PaintStyle As Integer
        Public Property ButtonStyle As BorderStyles

        Public Property ImageLocation As ImageLocation
            Get
                Return ImageOptions.Location
            End Get
            Set(value As ImageLocation)
                ImageOptions.Location = value
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A button that stays down: Checked toggles on click and raises CheckedChanged.
    Public Class CheckButton
        Inherits SimpleButton

        Private _checked As Boolean

        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property GroupIndex As Integer = -1

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ' A button whose arrow shows DropDownControl (a DXPopupMenu or a PopupMenu) under it.
    Public Class DropDownButton
        Inherits SimpleButton

        Public Property DropDownControl As Object
        Public Property ActAsDropDown As Boolean

        Public Sub ShowDropDown()
            Dim m = TryCast(DropDownControl, DevExpress.Utils.Menu.DXPopupMenu)
            If m IsNot Nothing Then m.ShowPopup(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Implements ISupportInitialize

        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            MyBase.AutoSize = True
            AppearanceBinder.Bind(Appearance, Me, Sub()
                                                      TextAlign = Appearance.TextOptions.GetContentAlignment(ContentAlignment.TopLeft)
                                                      If Appearance.Image IsNot Nothing Then MyBase.Image = Appearance.Image
                                                  End Sub)
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public Property StyleController As Object
        Public Property AllowHtmlString As Boolean
        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineLocation As LineLocation
        Public Property SuperTip As SuperToolTip
        Public Property ToolTip As String = ""
        Public Property ToolTipController As ToolTipController

        ' None: the size set stays; otherwise the label grows with its text.
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                MyBase.AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Private _borderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub New()
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
            AppearanceBinder.Bind(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property CaptionImageOptions As New DevExpress.Utils.ImageOptions()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As BorderStyles
        Public Property GroupStyle As GroupStyle
        Public Property CaptionLocation As Locations
        Public Property CaptionImageLocation As GroupElementLocation
        Public Property ShowCaption As Boolean = True
        Public Property CustomHeaderButtons As New Object()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As BorderStyles = BorderStyles.Default

        Public Sub New()
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AppearanceBinder.Bind(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PopupContainerControl
        Inherits PanelControl

        ' The editor whose drop-down shows this control.
        Public Property OwnerEdit As PopupContainerEdit

        Public Sub New()
            Visible = False
        End Sub
    End Class

    Public Class XtraScrollableControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            AutoScroll = True
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public Property AlwaysScrollActiveControlIntoView As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits PanelControl
        Public Sub New()
            BorderStyle = BorderStyles.NoBorder
            Dock = DockStyle.Fill
        End Sub
    End Class

    Public Enum SplitPanelVisibility
        Both = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    ' Two panels divided by a movable splitter (a hosted SplitContainer).
    Public Class SplitContainerControl
        Inherits PanelControl

        Private ReadOnly _split As New SplitContainer() With {.Dock = DockStyle.Fill}

        Public Sub New()
            BorderStyle = BorderStyles.NoBorder
            _split.Panel1.Controls.Add(Panel1)
            _split.Panel2.Controls.Add(Panel2)
            Controls.Add(_split)
            AddHandler _split.SplitterMoved, Sub(s, e) RaiseEvent SplitterPositionChanged(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Panel1 As New SplitGroupPanel()
        Public ReadOnly Property Panel2 As New SplitGroupPanel()

        Public Event SplitterPositionChanged As EventHandler
        Public Event SplitterMoved As EventHandler

        Public Property Horizontal As Boolean
            Get
                Return _split.Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                _split.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return _split.SplitterDistance
            End Get
            Set(value As Integer)
                Try
                    _split.SplitterDistance = Math.Max(0, value)
                Catch ex As InvalidOperationException
                End Try
            End Set
        End Property

        Public Property FixedPanel As SplitFixedPanel
            Get
                Return CType(_split.FixedPanel, SplitFixedPanel)
            End Get
            Set(value As SplitFixedPanel)
                _split.FixedPanel = CType(value, FixedPanel)
            End Set
        End Property

        Public Property PanelVisibility As SplitPanelVisibility
            Get
                If _split.Panel1Collapsed Then Return SplitPanelVisibility.Panel2
                If _split.Panel2Collapsed Then Return SplitPanelVisibility.Panel1
                Return SplitPanelVisibility.Both
            End Get
            Set(value As SplitPanelVisibility)
                _split.Panel1Collapsed = (value = SplitPanelVisibility.Panel2)
                _split.Panel2Collapsed = (value = SplitPanelVisibility.Panel1)
            End Set
        End Property

        Public Property IsSplitterFixed As Boolean
            Get
                Return _split.IsSplitterFixed
            End Get
            Set(value As Boolean)
                _split.IsSplitterFixed = value
            End Set
        End Property

    End Class

    ' A ListBox whose Items, SelectedItem(s) and SelectedIndex hand back what was added and picked.
    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Sub New()
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
            AppearanceBinder.Bind(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public Property HotTrackItems As Boolean
        Public Property HighlightedItemStyle As Integer

        Public Shadows Property SortOrder As SortOrder
            Get
                Return If(Sorted, SortOrder.Ascending, SortOrder.None)
            End Get
            Set(value As SortOrder)
                Sorted = (value <> SortOrder.None)
            End Set
        End Property

        Public Sub UnSelectAll()
            ClearSelected()
        End Sub

        Public Sub SelectAll()
            If SelectionMode = SelectionMode.One OrElse SelectionMode = SelectionMode.None Then Return
            For i = 0 To Items.Count - 1
                SetSelected(i, True)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class HScrollBar
        Inherits System.Windows.Forms.HScrollBar
    End Class

    Public Class VScrollBar
        Inherits System.Windows.Forms.VScrollBar
    End Class

End Namespace
