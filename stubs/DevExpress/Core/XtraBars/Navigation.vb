' Stand-in for DevExpress DevExpress.XtraBars.Navigation and DevExpress.XtraBars.Alerter (not served by any registry):
' AccordionControl shows its groups and items in a TreeView (SelectedElement is the picked element);
' TabPane is a TabControl of TabNavigationPages (SelectedPage, SelectedPageChanged); AlertControl.Show
' opens a small window near a screen corner that closes on a timer unless pinned, raising AlertClick,
' FormLoad and FormClosing.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Navigation

    Public Enum ElementStyle
        Group = 0
        Item = 1
    End Enum

    Public Enum ElementPositionOnExpanding
        [Default] = 0
        ScrollUp = 1
        None = 2
    End Enum

    Public Enum ScrollBarMode
        [Default] = 0
        Auto = 1
        Touch = 2
        Hidden = 3
    End Enum

    Public Class AccordionElementStateAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    Public Class AccordionControlAppearances
        Public ReadOnly Property Group As New AccordionElementStateAppearances()
        Public ReadOnly Property Item As New AccordionElementStateAppearances()
        Public ReadOnly Property AccordionControl As New AppearanceObject()
    End Class

    Public Class AccordionControlElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of AccordionControlElement)

        Friend Event Changed As EventHandler

        Public Sub AddRange(elements As AccordionControlElement())
            For Each e In elements
                Add(e)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As AccordionControlElement)
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, AddressOf ItemChanged
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            RemoveHandler Me(index).Changed, AddressOf ItemChanged
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each e In Me
                RemoveHandler e.Changed, AddressOf ItemChanged
            Next
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AccordionControlElement
        Private _text As String = ""
        Private _style As ElementStyle = ElementStyle.Group
        Private _expanded As Boolean

        Public Sub New()
            AddHandler Elements.Changed, Sub(s, e) RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub New(style As ElementStyle)
            Me.New()
            _style = style
        End Sub

        Friend Event Changed As EventHandler

        Public ReadOnly Property Elements As New AccordionControlElementCollection()
        Public ReadOnly Property Appearance As New AccordionElementStateAppearances()
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Hint As String = ""

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Style As ElementStyle
            Get
                Return _style
            End Get
            Set(value As ElementStyle)
                _style = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class AccordionControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _tree As New TreeView() With {.Dock = DockStyle.Fill, .HideSelection = False, .FullRowSelect = True, .ShowLines = False}
        Private _selected As AccordionControlElement
        Private _building As Boolean

        Public Sub New()
            Controls.Add(_tree)
            AddHandler Elements.Changed, Sub(s, e) RebuildTree()
            AddHandler _tree.AfterSelect, Sub(s, e)
                                              If _building Then Return
                                              SetSelected(TryCast(e.Node?.Tag, AccordionControlElement))
                                          End Sub
            AddHandler _tree.AfterExpand, Sub(s, e)
                                              If Not _building Then DirectCast(e.Node.Tag, AccordionControlElement).Expanded = True
                                          End Sub
            AddHandler _tree.AfterCollapse, Sub(s, e)
                                                If Not _building Then DirectCast(e.Node.Tag, AccordionControlElement).Expanded = False
                                            End Sub
            AddHandler _tree.NodeMouseClick, Sub(s, e) RaiseEvent ElementClick(Me, New ElementClickEventArgs(TryCast(e.Node.Tag, AccordionControlElement)))
        End Sub

        Public ReadOnly Property Elements As New AccordionControlElementCollection()
        Public ReadOnly Property Appearance As New AccordionControlAppearances()
        Public Property AllowItemSelection As Boolean
        Public Property ElementPositionOnExpanding As ElementPositionOnExpanding
        Public Property ScrollBarMode As ScrollBarMode

        Public Event SelectedElementChanged As EventHandler
        Public Event ElementClick As ElementClickEventHandler

        Private Sub SetSelected(value As AccordionControlElement)
            If value Is _selected Then Return
            If value IsNot Nothing AndAlso value.Style = ElementStyle.Group AndAlso Not AllowItemSelection Then Return
            _selected = value
            RaiseEvent SelectedElementChanged(Me, EventArgs.Empty)
        End Sub

        Public Property SelectedElement As AccordionControlElement
            Get
                Return _selected
            End Get
            Set(value As AccordionControlElement)
                _selected = value
                SelectNode(_tree.Nodes)
                RaiseEvent SelectedElementChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Function SelectNode(nodes As TreeNodeCollection) As Boolean
            _building = True
            Try
                If _selected Is Nothing Then
                    _tree.SelectedNode = Nothing
                    Return True
                End If
                For Each n As TreeNode In nodes
                    If n.Tag Is _selected Then
                        _tree.SelectedNode = n
                        Return True
                    End If
                    If SelectNode(n.Nodes) Then Return True
                Next
                Return False
            Finally
                _building = False
            End Try
        End Function

        Public Function AddGroup() As AccordionControlElement
            Dim g As New AccordionControlElement(ElementStyle.Group)
            Elements.Add(g)
            Return g
        End Function

        Public Function AddItem() As AccordionControlElement
            Dim i As New AccordionControlElement(ElementStyle.Item)
            Elements.Add(i)
            Return i
        End Function

        Public Sub Clear()
            Elements.Clear()
            _selected = Nothing
        End Sub

        Public Sub ExpandElement(element As AccordionControlElement)
            If element IsNot Nothing Then element.Expanded = True
        End Sub

        Public Sub CollapseAll()
            SetExpanded(Elements, False)
        End Sub

        Private Sub SetExpanded(list As AccordionControlElementCollection, value As Boolean)
            For Each e In list
                e.Expanded = value
                SetExpanded(e.Elements, value)
            Next
        End Sub

        Private Sub RebuildTree()
            _building = True
            Try
                _tree.BeginUpdate()
                _tree.Nodes.Clear()
                AddNodes(_tree.Nodes, Elements)
                _tree.EndUpdate()
            Finally
                _building = False
            End Try
            SelectNode(_tree.Nodes)
        End Sub

        Private Sub AddNodes(nodes As TreeNodeCollection, list As AccordionControlElementCollection)
            For Each e In list
                If Not e.Visible Then Continue For
                Dim n As New TreeNode(e.Text) With {.Tag = e}
                nodes.Add(n)
                AddNodes(n.Nodes, e.Elements)
                If e.Expanded Then n.Expand()
            Next
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            _tree.Font = Font
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ElementClickEventArgs
        Inherits EventArgs
        Public Sub New(element As AccordionControlElement)
            Me.Element = element
        End Sub
        Public ReadOnly Property Element As AccordionControlElement
    End Class

    Public Delegate Sub ElementClickEventHandler(sender As Object, e As ElementClickEventArgs)

    Public Class NavigationPageBase
        Inherits TabPage
        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        Public Property PageText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        Public Property PageVisible As Boolean = True
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            Me.OldPage = oldPage : Me.Page = page
        End Sub
        Public ReadOnly Property OldPage As NavigationPageBase
        Public ReadOnly Property Page As NavigationPageBase
    End Class

    Public Delegate Sub SelectedPageChangedEventHandler(sender As Object, e As SelectedPageChangedEventArgs)

    Public Class NavigationPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavigationPageBase)

        Private ReadOnly _owner As TabControl

        Public Sub New(owner As TabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As NavigationPageBase())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As NavigationPageBase)
            MyBase.InsertItem(index, item)
            If Not _owner.TabPages.Contains(item) Then _owner.TabPages.Insert(Math.Min(index, _owner.TabPages.Count), item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            _owner.TabPages.Remove(Me(index))
            MyBase.RemoveItem(index)
        End Sub

        Protected Overrides Sub ClearItems()
            _owner.TabPages.Clear()
            MyBase.ClearItems()
        End Sub
    End Class

    ' Pages with tab headers: a TabControl.
    Public Class TabPane
        Inherits TabControl
        Implements ISupportInitialize

        Private _last As NavigationPageBase

        Public Sub New()
            Pages = New NavigationPageCollection(Me)
        End Sub

        Public ReadOnly Property Pages As NavigationPageCollection
        Public Property RegularSize As Size

        Public Event SelectedPageChanged As SelectedPageChangedEventHandler

        Public Property SelectedPage As NavigationPageBase
            Get
                Return TryCast(SelectedTab, NavigationPageBase)
            End Get
            Set(value As NavigationPageBase)
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim page = SelectedPage
            If page Is _last Then Return
            Dim old = _last
            _last = page
            RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs(old, page))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    Public Enum AlertFormLocation
        TopLeft = 0
        TopRight = 1
        BottomLeft = 2
        BottomRight = 3
    End Enum

    Public Class AlertButton
        Private _down As Boolean
        Public ReadOnly Property Down As Boolean
            Get
                Return _down
            End Get
        End Property
        Public Sub SetDown(value As Boolean)
            _down = value
        End Sub
    End Class

    Public Class AlertButtons
        Public ReadOnly Property PinButton As New AlertButton()
    End Class

    ' The window an alert is shown in.
    Public Class AlertForm
        Inherits Form

        Friend ReadOnly Timer As New Timer()

        Public Sub New(caption As String, text As String)
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.Manual
            Size = New Size(320, 110)
            Me.Text = caption
            Dim lbl As New Label() With {.Text = text, .Dock = DockStyle.Fill, .Padding = New Padding(8)}
            Controls.Add(lbl)
            AddHandler lbl.Click, Sub(s, e) OnClick(e)
        End Sub

        Public ReadOnly Property Buttons As New AlertButtons()
        Public Property AlertInfo As AlertInfo
    End Class

    Public Class AlertInfo
        Public Sub New(caption As String, text As String)
            Me.Caption = caption : Me.Text = text
        End Sub
        Public Property Caption As String
        Public Property Text As String
        Public Property Image As Image
        Public Property Tag As Object
    End Class

    Public Class AlertClickEventArgs
        Inherits EventArgs
        Public Sub New(info As AlertInfo, form As AlertForm)
            Me.Info = info : Me.AlertForm = form
        End Sub
        Public ReadOnly Property Info As AlertInfo
        Public ReadOnly Property AlertForm As AlertForm
    End Class

    Public Delegate Sub AlertClickEventHandler(sender As Object, e As AlertClickEventArgs)

    Public Class AlertFormLoadEventArgs
        Inherits EventArgs
        Public Sub New(form As AlertForm)
            AlertForm = form
        End Sub
        Public ReadOnly Property AlertForm As AlertForm
        Public ReadOnly Property Buttons As AlertButtons
            Get
                Return AlertForm.Buttons
            End Get
        End Property
    End Class

    Public Delegate Sub AlertFormLoadEventHandler(sender As Object, e As AlertFormLoadEventArgs)

    Public Class AlertFormClosingEventArgs
        Inherits FormClosingEventArgs
        Public Sub New(form As AlertForm, reason As CloseReason)
            MyBase.New(reason, False)
            AlertForm = form
        End Sub
        Public ReadOnly Property AlertForm As AlertForm
    End Class

    Public Delegate Sub AlertFormClosingEventHandler(sender As Object, e As AlertFormClosingEventArgs)

    Public Class AlertControl
        Inherits Component

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property FormLocation As AlertFormLocation = AlertFormLocation.BottomRight
        Public Property AutoFormDelay As Integer = 7000
        Public Property ShowCloseButton As Boolean = True
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property AppearanceText As New AppearanceObject()

        Public Event AlertClick As AlertClickEventHandler
        Public Event FormLoad As AlertFormLoadEventHandler
        Public Event FormClosing As AlertFormClosingEventHandler

        Public Sub Show(owner As Form, caption As String, text As String)
            Show(owner, New AlertInfo(caption, text))
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Show(owner, New AlertInfo(caption, text) With {.Image = image})
        End Sub

        Public Sub Show(owner As Form, info As AlertInfo)
            Dim f As New AlertForm(info.Caption, info.Text) With {.AlertInfo = info}
            Dim wa = Screen.PrimaryScreen.WorkingArea
            Select Case FormLocation
                Case AlertFormLocation.TopLeft : f.Location = New Point(wa.Left, wa.Top)
                Case AlertFormLocation.TopRight : f.Location = New Point(wa.Right - f.Width, wa.Top)
                Case AlertFormLocation.BottomLeft : f.Location = New Point(wa.Left, wa.Bottom - f.Height)
                Case Else : f.Location = New Point(wa.Right - f.Width, wa.Bottom - f.Height)
            End Select
            AddHandler f.Click, Sub(s, e) RaiseEvent AlertClick(Me, New AlertClickEventArgs(info, f))
            AddHandler f.FormClosing, Sub(s, e)
                                          f.Timer.Stop()
                                          Dim a As New AlertFormClosingEventArgs(f, e.CloseReason)
                                          RaiseEvent FormClosing(Me, a)
                                          e.Cancel = a.Cancel
                                      End Sub
            RaiseEvent FormLoad(Me, New AlertFormLoadEventArgs(f))
            f.Timer.Interval = Math.Max(1, AutoFormDelay)
            AddHandler f.Timer.Tick, Sub(s, e)
                                         If Not f.Buttons.PinButton.Down Then f.Close()
                                     End Sub
            f.Show()
            f.Timer.Start()
        End Sub
    End Class

End Namespace
