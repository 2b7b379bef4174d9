' Stand-in for DevExpress DevExpress.Utils.Menu (not served by any registry):
' DXMenuItem / DXSubMenuItem / DXPopupMenu keep their captions, tags and items and raise Click;
' ShowPopup shows the items as a WinForms context menu whose entries raise the items' Click.
Imports System.Drawing

Namespace DevExpress.Utils.Menu

    Public Enum MenuViewType
        Menu = 0
        Toolbar = 1
        RibbonMiniToolbar = 2
    End Enum

    Public Class DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub
        Public Sub New(caption As String, click As EventHandler, image As Image)
            Me.New(caption, click)
            Me.Image = image
        End Sub

        Public Property Caption As String = ""
        Public Property Tag As Object
        Public Property BeginGroup As Boolean
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Image As Image
        Public Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public Property Shortcut As Shortcut
        Public Property Appearance As New AppearanceObject()
        Public Property SuperTip As SuperToolTip

        Public Event Click As EventHandler

        Public Sub GenerateClickEvent()
            OnClick()
        End Sub

        Protected Overridable Sub OnClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Overridable Function ToToolStripItem() As ToolStripItem
            Dim mi As New ToolStripMenuItem(Caption, Image, Sub(s, e) GenerateClickEvent()) With {.Enabled = Enabled, .Visible = Visible, .Tag = Me}
            Return mi
        End Function
    End Class

    Public Class DXMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DXMenuItem)

        Public ReadOnly Property VisibleItemCount As Integer
            Get
                Return Enumerable.Count(Me, Function(i) i.Visible)
            End Get
        End Property

        Public Overloads Sub AddRange(items As IEnumerable(Of DXMenuItem))
            For Each i In items
                Add(i)
            Next
        End Sub

    End Class

    Public Class DXSubMenuItem
        Inherits DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            MyBase.New(caption)
        End Sub
        Public Sub New(caption As String, click As EventHandler)
            MyBase.New(caption, click)
        End Sub

        Public ReadOnly Property Items As New DXMenuItemCollection()

        Public Event BeforePopup As EventHandler

        Friend Sub RaiseBeforePopup()
            RaiseEvent BeforePopup(Me, EventArgs.Empty)
        End Sub

        Friend Overrides Function ToToolStripItem() As ToolStripItem
            Dim mi As New ToolStripMenuItem(Caption, Image) With {.Enabled = Enabled, .Visible = Visible, .Tag = Me}
            For Each i In Items
                If i.BeginGroup AndAlso mi.DropDownItems.Count > 0 Then mi.DropDownItems.Add(New ToolStripSeparator())
                mi.DropDownItems.Add(i.ToToolStripItem())
            Next
            Return mi
        End Function
    End Class

    Public Class DXPopupMenu
        Inherits DXSubMenuItem
        Public Sub New()
        End Sub
        Public Sub New(closeUp As EventHandler)
            If closeUp IsNot Nothing Then AddHandler Me.CloseUp, closeUp
        End Sub

        Public Property MenuViewType As MenuViewType = MenuViewType.Menu

        Public Event CloseUp As EventHandler

        ' Shows the items as a context menu at pos in control's coordinates.
        Public Sub ShowPopup(control As Control, pos As Point)
            RaiseBeforePopup()
            Dim cms As New ContextMenuStrip()
            For Each i In Items
                If i.BeginGroup AndAlso cms.Items.Count > 0 Then cms.Items.Add(New ToolStripSeparator())
                cms.Items.Add(i.ToToolStripItem())
            Next
            AddHandler cms.Closed, Sub(s, e) RaiseEvent CloseUp(Me, EventArgs.Empty)
            cms.Show(control, pos)
        End Sub
    End Class

End Namespace
