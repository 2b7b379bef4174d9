' Stand-in for DevExpress DevExpress.XtraBars bars and ribbon (not served by any registry):
' bar items keep caption, images, tag and visibility and raise ItemClick when clicked; a RibbonControl
' shows the items of its pages' groups as a WinForms tool strip (a sub item as a drop-down), a PopupMenu
' shows its links as a context menu. Bars, bar managers, galleries and status bars keep their settings only.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Standalone = 5
    End Enum

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum MenuDrawMode
        [Default] = 0
        LargeImagesText = 1
        SmallImagesText = 2
        LargeImagesTextDescription = 3
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionGlyph = 2
        CaptionInMenu = 3
    End Enum

    Public Class BarShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Property Key As Keys
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component

        Public Sub New()
        End Sub

        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
        Public Property Visibility As BarItemVisibility = BarItemVisibility.Always
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property ItemShortcut As BarShortcut
        Public Property PaintStyle As BarItemPaintStyle
        Public Property RibbonStyle As Integer
        Public Property Manager As BarManager
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()

        ' The links that show this item (in groups, menus and sub items).
        Public ReadOnly Property Links As New List(Of BarItemLink)

        Public Event ItemClick As ItemClickEventHandler

        ' Raises ItemClick, as a click on the item does (the manager's ItemClick too).
        Public Sub PerformClick()
            PerformClick(Nothing)
        End Sub

        Public Sub PerformClick(link As BarItemLink)
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            If Manager IsNot Nothing Then Manager.RaiseItemClick(e)
        End Sub

        Friend Overridable Function ToToolStripItem() As ToolStripItem
            Dim ti As New ToolStripButton(Caption, If(ImageOptions.LargeImage, ImageOptions.Image)) With {
                .TextImageRelation = TextImageRelation.ImageAboveText, .Enabled = Enabled,
                .Visible = Visibility <> BarItemVisibility.Never AndAlso Visibility <> BarItemVisibility.OnlyInCustomizing}
            AddHandler ti.Click, Sub(s, e) PerformClick()
            Return ti
        End Function

        Friend Overridable Function ToMenuItem() As ToolStripItem
            Dim mi As New ToolStripMenuItem(Caption, ImageOptions.Image) With {.Enabled = Enabled,
                .Visible = Visibility <> BarItemVisibility.Never AndAlso Visibility <> BarItemVisibility.OnlyInCustomizing}
            AddHandler mi.Click, Sub(s, e) PerformClick()
            Return mi
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.Manager = manager : Me.Caption = caption
        End Sub

        Public Property ButtonStyle As Integer
        Public Property Down As Boolean
        Public Property ActAsDropDown As Boolean
        Public Property DropDownControl As Object
    End Class

    Public Class BarButtonGroup
        Inherits BarItem
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
    End Class

    ' A link to an item from a group, menu or sub item.
    Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
            If item IsNot Nothing Then item.Links.Add(Me)
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public ReadOnly Property Caption As String
            Get
                Return If(Item Is Nothing, "", Item.Caption)
            End Get
        End Property
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            Add(l)
            Return l
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.Manager = manager : Me.Caption = caption
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property MenuDrawMode As MenuDrawMode

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function

        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub

        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub

        Friend Overrides Function ToToolStripItem() As ToolStripItem
            Dim dd As New ToolStripDropDownButton(Caption, If(ImageOptions.LargeImage, ImageOptions.Image)) With {
                .TextImageRelation = TextImageRelation.ImageAboveText, .Enabled = Enabled, .Visible = Visibility <> BarItemVisibility.Never}
            ' The links are read when the drop-down opens, so that items added later show.
            AddHandler dd.DropDownOpening, Sub(s, e)
                                               dd.DropDownItems.Clear()
                                               For Each l In ItemLinks
                                                   If l.BeginGroup AndAlso dd.DropDownItems.Count > 0 Then dd.DropDownItems.Add(New ToolStripSeparator())
                                                   dd.DropDownItems.Add(l.Item.ToMenuItem())
                                               Next
                                           End Sub
            dd.DropDownItems.Add(New ToolStripMenuItem(""))
            Return dd
        End Function
    End Class

    Public Class LinkPersistInfo
        Public Sub New()
        End Sub
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    Public Class Bar
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager)
            Me.Manager = manager
        End Sub
        Public Sub New(manager As BarManager, name As String)
            Me.Manager = manager : BarName = name
        End Sub
        Public Property Manager As BarManager
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockStyle As BarDockStyle
        Public Property DockCol As Integer
        Public Property Offset As Integer
        Public Property Visible As Boolean = True
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Bars As New List(Of Bar)
        Public Property StatusBar As Bar
        Public Property AllowCustomization As Boolean = True
        Public Property Images As Object
        Public Property LargeImages As Object

        Public Event ItemClick As ItemClickEventHandler

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub
    End Class

    ' A context menu of bar item links.
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager)
            Me.Manager = manager
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property MenuDrawMode As MenuDrawMode
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()

        Public Event BeforePopup As CancelEventHandler
        Public Event CloseUp As EventHandler

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function

        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub

        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub

        ' Shows the links at a point of the screen.
        Public Sub ShowPopup(screenPoint As Point)
            Dim c As New CancelEventArgs()
            RaiseEvent BeforePopup(Me, c)
            If c.Cancel Then Return
            Dim cms As New ContextMenuStrip()
            For Each l In ItemLinks
                If l.BeginGroup AndAlso cms.Items.Count > 0 Then cms.Items.Add(New ToolStripSeparator())
                If l.Item IsNot Nothing Then
                    If l.Item.Manager Is Nothing Then l.Item.Manager = Manager
                    cms.Items.Add(l.Item.ToMenuItem())
                End If
            Next
            AddHandler cms.Closed, Sub(s, e) RaiseEvent CloseUp(Me, EventArgs.Empty)
            cms.Show(screenPoint)
        End Sub

        Public Sub ShowPopup(manager As BarManager, screenPoint As Point)
            If manager IsNot Nothing Then Me.Manager = manager
            ShowPopup(screenPoint)
        End Sub

    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon.Gallery

    Public Enum ShowScrollBar
        [Auto] = 0
        Hide = 1
        Show = 2
    End Enum

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonQuickAccessToolbarLocation
        [Default] = 0
        Above = 1
        Below = 2
        Hidden = 3
    End Enum

    Public Enum ShowPageHeadersMode
        [Default] = 0
        Show = 1
        Hide = 2
        ShowOnMultiplePages = 3
    End Enum

    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
        MacOffice = 4
        Office2019 = 5
    End Enum

    Public Class RibbonPageGroup
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property Groups As New RibbonPageGroupCollection()
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
    End Class

    Public Class RibbonPageCategory
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Color As Color
        Public ReadOnly Property Pages As New RibbonPageCollection()
    End Class

    Public Class RibbonPageCategoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageCategory)
        Public Sub AddRange(categories As RibbonPageCategory())
            For Each c In categories
                Add(c)
            Next
        End Sub
    End Class

    Public Class RibbonBarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items
                If Not Contains(i) Then Add(i)
            Next
        End Sub
    End Class

    ' Shows the item links of the groups of its pages as a tool strip.
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _strip As New ToolStrip() With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32)}
        Private ReadOnly _manager As New BarManager()

        Public Sub New()
            Dock = DockStyle.Top
            Height = 100
            Controls.Add(_strip)
            _manager.Form = Me
        End Sub

        Public ReadOnly Property Items As New RibbonBarItems()
        Public ReadOnly Property Pages As New RibbonPageCollection()
        Public ReadOnly Property PageCategories As New RibbonPageCategoryCollection()
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public ReadOnly Property SearchEditItem As New BarButtonItem()
        Public ReadOnly Property Manager As BarManager
            Get
                Return _manager
            End Get
        End Property
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property AllowMinimizeRibbon As Boolean = True
        Public Property RibbonStyle As RibbonControlStyle
        Public Property SelectedPage As RibbonPage
        Public Property Minimized As Boolean
        Public Property Images As Object
        Public Property LargeImages As Object

        Public Event ItemClick As ItemClickEventHandler

        ' Builds the tool strip from the pages' groups.
        Public Sub RefreshItems()
            _strip.Items.Clear()
            For Each p In Pages
                If Not p.Visible Then Continue For
                For Each g In p.Groups
                    If Not g.Visible Then Continue For
                    If _strip.Items.Count > 0 Then _strip.Items.Add(New ToolStripSeparator())
                    For Each l In g.ItemLinks
                        If l.Item Is Nothing Then Continue For
                        If l.Item.Manager Is Nothing Then l.Item.Manager = _manager
                        _strip.Items.Add(l.Item.ToToolStripItem())
                    Next
                Next
            Next
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            AddHandler _manager.ItemClick, Sub(s, e) RaiseEvent ItemClick(Me, e)
            RefreshItems()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 24
        End Sub
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
    End Class

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class GalleryItem
        Public Sub New()
        End Sub
        Public Sub New(image As Image, caption As String, description As String)
            Me.Image = image : Me.Caption = caption : Me.Description = description
        End Sub
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property Image As Image
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property Value As Object
        Public Property Checked As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
    End Class

    Public Class GalleryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItem)
        Public Sub AddRange(items As GalleryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public ReadOnly Property Items As New GalleryItemCollection()
    End Class

    Public Class GalleryItemGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItemGroup)
        Public Sub AddRange(groups As GalleryItemGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class GalleryAppearances
        Public ReadOnly Property ItemCaptionAppearance As New StateAppearances()
        Public ReadOnly Property ItemDescriptionAppearance As New StateAppearances()
    End Class

    ' Settings of a gallery (kept only).
    Public Class BaseGallery
        Public ReadOnly Property Groups As New GalleryItemGroupCollection()
        Public ReadOnly Property Appearance As New GalleryAppearances()
        Public Property ShowScrollBar As DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar
        Public Property AllowFilter As Boolean = True
        Public Property ImageSize As Size
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ShowItemText As Boolean
        Public Property ShowGroupCaption As Boolean = True
        Public Property ItemTextPadding As DevExpress.Skins.SkinPaddingEdges
        Public Property ItemImagePadding As DevExpress.Skins.SkinPaddingEdges
        Public Property ItemImageLocation As Locations
        Public Property ItemImageLayout As DevExpress.Utils.Drawing.ImageLayoutMode
    End Class

    Public Class GalleryDropDown
        Inherits PopupMenu
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public ReadOnly Property Gallery As New BaseGallery()
        Public Property Name As String = ""
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    Public Enum ImageLayoutMode
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        Stretch = 10
        ZoomInside = 11
        ZoomOutside = 12
        StretchHorizontal = 13
        StretchVertical = 14
        Squeeze = 15
    End Enum

End Namespace

Namespace DevExpress.XtraBars.Commands

    Public Class CommandBarGalleryDropDown
        Inherits DevExpress.XtraBars.Ribbon.GalleryDropDown
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
