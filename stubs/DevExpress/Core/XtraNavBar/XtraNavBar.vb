' Stand-in for DevExpress DevExpress.XtraNavBar (not served by any registry):
' NavBarControl lists its groups (captions) and their item links (link labels) top to bottom; clicking a
' link selects it and raises LinkClicked with the link. Items, groups and links keep what was set.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Enum NavBarViewKind
        [Default] = 0
        ExplorerBar = 1
        SideBar = 2
        NavigationPane = 3
    End Enum

    Public Enum LinkSelectionModeType
        None = 0
        OneInGroup = 1
        OneInControl = 2
    End Enum

    ' An element of the bar's collections, known by Name.
    Public Class ComponentCollectionItem
        Inherits Component
        Public Property Name As String = ""
        Public Property Tag As Object
    End Class

    Public Class NavBarItemLink
        Public Sub New()
        End Sub
        Public Sub New(item As NavBarItem)
            Me.Item = item
            If item IsNot Nothing Then item.Links.Add(Me)
        End Sub
        Public Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public ReadOnly Property Caption As String
            Get
                Return If(Item Is Nothing, "", Item.Caption)
            End Get
        End Property
    End Class

    Public Class NavBarItem
        Inherits ComponentCollectionItem

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True

        Friend Event Changed As EventHandler

        Public ReadOnly Property Links As New List(Of NavBarItemLink)
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        Public Property Hint As String = ""
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Event LinkClicked As NavBarLinkEventHandler

        Friend Sub RaiseLinkClicked(e As NavBarLinkEventArgs)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    Public Class NavBarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)
        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            Add(l)
            Return l
        End Function
    End Class

    Public Class NavBarGroup
        Inherits ComponentCollectionItem

        Private _selectedLink As NavBarItemLink
        Private _caption As String = ""

        Friend Event Changed As EventHandler

        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            _caption = caption
        End Sub

        Public ReadOnly Property ItemLinks As New NavBarItemLinkCollection()
        Public Property Expanded As Boolean
        Public Property Visible As Boolean = True
        Public Property SmallImage As Image

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedLink As NavBarItemLink
            Get
                Return _selectedLink
            End Get
            Set(value As NavBarItemLink)
                _selectedLink = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedLinkIndex As Integer
            Get
                Return ItemLinks.IndexOf(_selectedLink)
            End Get
            Set(value As Integer)
                SelectedLink = If(value >= 0 AndAlso value < ItemLinks.Count, ItemLinks(value), Nothing)
            End Set
        End Property
    End Class

    Public Class NavBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItem)
        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As NavBarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
    End Class

    Public Class NavBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarGroup)
        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _flow As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private _selectedLink As NavBarItemLink

        Public Sub New()
            Controls.Add(_flow)
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Items As New NavBarItemCollection()
        Public ReadOnly Property Groups As New NavBarGroupCollection()
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane()
        Public ReadOnly Property Appearance As New Object()
        Public Property PaintStyleKind As NavBarViewKind
        Public Property LinkSelectionMode As LinkSelectionModeType
        Public Property ActiveGroup As NavBarGroup

        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event SelectedLinkChanged As EventHandler

        Public Property SelectedLink As NavBarItemLink
            Get
                Return _selectedLink
            End Get
            Set(value As NavBarItemLink)
                _selectedLink = value
                RequestRebuild()
                RaiseEvent SelectedLinkChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' Shows the groups and their links.
        Public Sub RebuildLinks()
            _flow.SuspendLayout()
            For Each c As Control In _flow.Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
            _flow.Controls.Clear()
            For Each it In Items
                RemoveHandler it.Changed, AddressOf ItemChanged
                AddHandler it.Changed, AddressOf ItemChanged
            Next
            For Each g In Groups
                If Not g.Visible Then Continue For
                _flow.Controls.Add(New Label() With {.Text = g.Caption, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold), .Margin = New Padding(3, 8, 3, 3)})
                For Each l In g.ItemLinks
                    l.Group = g
                    If l.Item Is Nothing OrElse Not l.Item.Visible Then Continue For
                    Dim ll As New LinkLabel() With {.Text = l.Item.Caption, .AutoSize = True, .Enabled = l.Item.Enabled}
                    If l Is _selectedLink Then ll.Font = New Font(Font, FontStyle.Bold)
                    Dim link = l
                    AddHandler ll.LinkClicked, Sub(s, e) ClickLink(link)
                    ' The image beside the link, in a row of their own.
                    Dim row As New FlowLayoutPanel() With {.AutoSize = True, .WrapContents = False, .Margin = Padding.Empty}
                    If l.Item.SmallImage IsNot Nothing Then row.Controls.Add(New PictureBox() With {.Image = l.Item.SmallImage, .SizeMode = PictureBoxSizeMode.AutoSize})
                    row.Controls.Add(ll)
                    _flow.Controls.Add(row)
                Next
            Next
            _flow.ResumeLayout()
        End Sub

        ' Selects a link and raises LinkClicked, as a click on it does.
        Public Sub ClickLink(link As NavBarItemLink)
            If LinkSelectionMode <> LinkSelectionModeType.None Then _selectedLink = link
            Dim e As New NavBarLinkEventArgs(link)
            RaiseEvent LinkClicked(Me, e)
            If link.Item IsNot Nothing Then link.Item.RaiseLinkClicked(e)
            RequestRebuild()
        End Sub

        ' Rebuilds after the current event (a clicked link may not be disposed in its own handler).
        Private Sub RequestRebuild()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf RebuildLinks))
        End Sub

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            RequestRebuild()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            RebuildLinks()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
