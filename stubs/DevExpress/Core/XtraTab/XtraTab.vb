' Stand-in for DevExpress DevExpress.XtraTab (not served by any registry):
' XtraTabControl is a TabControl and XtraTabPage a TabPage. TabPages holds every page, also the hidden
' ones (PageVisible = False takes a page's tab away and puts it back in its place); SelectedTabPage and
' SelectedTabPageIndex hand back the page shown; SelectedPageChanging/SelectedPageChanged are raised
' when the page changes. ShowTabHeader = False hides the tab row.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property PageClient As New AppearanceObject()
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private _visible As Boolean = True

        Public Sub New()
            AddHandler Appearance.PageClient.Changed, Sub(s, e)
                                                          If Appearance.PageClient.Options.UseBackColor AndAlso Not Appearance.PageClient.BackColor.IsEmpty Then BackColor = Appearance.PageClient.BackColor
                                                      End Sub
        End Sub

        Public ReadOnly Property Appearance As New PageAppearance()
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public Property TabPageWidth As Integer
        Public Property Tooltip As String = ""
        Public Property ShowCloseButton As DefaultBoolean

        ' The tab control the page was added to.
        Public Property TabControl As XtraTabControl

        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If TabControl IsNot Nothing Then TabControl.SyncPages()
            End Set
        End Property

    End Class

    ' All pages of an XtraTabControl, shown or hidden, in their order.
    Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)

        Private ReadOnly _owner As XtraTabControl

        Public Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                If Not Contains(p) Then MyBase.InsertItem(Count, p) : p.TabControl = _owner
            Next
            _owner.SyncPages()
        End Sub

        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage() With {.Text = text}
            Add(p)
            Return p
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.TabControl = _owner
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            p.TabControl = Nothing
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each p In Me
                p.TabControl = Nothing
            Next
            MyBase.ClearItems()
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As XtraTabPage)
            MyBase.SetItem(index, item)
            item.TabControl = _owner
            _owner.SyncPages()
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As XtraTabPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly _pages As XtraTabPageCollection
        Private _syncing As Integer
        Private _lastPage As XtraTabPage
        Private _showTabHeader As DefaultBoolean = DefaultBoolean.Default
        Private _normalItemSize As Size

        Public Sub New()
            _pages = New XtraTabPageCollection(Me)
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public Shadows ReadOnly Property Appearance As New AppearanceObject()
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property TabPageWidth As Integer
        Public Property Images As Object
        Public Property CustomHeaderButtons As New Object()

        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler

        ' Puts the visible pages, in their order, into the WinForms tab row.
        Friend Sub SyncPages()
            _syncing += 1
            Try
                Dim sel = SelectedTab
                Dim wanted = _pages.Where(Function(p) p.PageVisible).Cast(Of TabPage)().ToList()
                Dim same = MyBase.TabPages.Count = wanted.Count
                If same Then
                    For i = 0 To wanted.Count - 1
                        If MyBase.TabPages(i) IsNot wanted(i) Then same = False : Exit For
                    Next
                End If
                If Not same Then
                    SuspendLayout()
                    MyBase.TabPages.Clear()
                    MyBase.TabPages.AddRange(wanted.ToArray())
                    If sel IsNot Nothing AndAlso wanted.Contains(sel) Then SelectedTab = sel
                    ResumeLayout()
                End If
            Finally
                _syncing -= 1
            End Try
            RaiseChangedIfNeeded()
        End Sub

        Private Sub RaiseChangedIfNeeded()
            Dim page = SelectedTabPage
            If page Is _lastPage Then Return
            Dim prev = _lastPage
            _lastPage = page
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, page))
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            If _syncing > 0 OrElse e.Cancel Then Return
            Dim args As New TabPageChangingEventArgs(_lastPage, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, args)
            If args.Cancel Then e.Cancel = True
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _syncing = 0 Then RaiseChangedIfNeeded()
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value Is Nothing Then Return
                If value.PageVisible AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value
                RaiseChangedIfNeeded()
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return _pages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _pages.Count Then SelectedTabPage = _pages(value)
            End Set
        End Property

        ' False hides the row of tabs.
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showTabHeader
            End Get
            Set(value As DefaultBoolean)
                If _showTabHeader = value Then Return
                If value = DefaultBoolean.False Then
                    _normalItemSize = ItemSize
                    BaseAppearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                ElseIf _showTabHeader = DefaultBoolean.False Then
                    BaseAppearance = TabAppearance.Normal
                    SizeMode = TabSizeMode.Normal
                    If Not _normalItemSize.IsEmpty Then ItemSize = _normalItemSize
                End If
                _showTabHeader = value
            End Set
        End Property

        Private Property BaseAppearance As TabAppearance
            Get
                Return MyBase.Appearance
            End Get
            Set(value As TabAppearance)
                MyBase.Appearance = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SyncPages()
        End Sub
    End Class

End Namespace
