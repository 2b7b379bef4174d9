' Stand-in for DevExpress DevExpress.XtraLayout (not served by any registry):
' LayoutControl is a Panel that places each item's control at the item's location and size in its Root
' group (inside the group's padding); a visible item text is shown as a label left of the control.
' Layout options and customization settings are kept only.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils

    Public Structure Padding
        Public Sub New(all As Integer)
            Left = all : Top = all : Right = all : Bottom = all
        End Sub
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Structure

    Public Enum LayoutVisibility
        Always = 0
        Never = 1
        OnlyInCustomization = 2
        OnlyInRuntime = 3
    End Enum

End Namespace

Namespace DevExpress.XtraLayout

    Public Class OptionsTableLayoutItem
        Public Property RowIndex As Integer
        Public Property ColumnIndex As Integer
        Public Property ColumnSpan As Integer = 1
    End Class

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property TextVisible As Boolean = True
        Public Property TextSize As Size
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As DevExpress.XtraLayout.Utils.Padding
        Public Property Spacing As DevExpress.XtraLayout.Utils.Padding
        Public Property Visibility As DevExpress.XtraLayout.Utils.LayoutVisibility
        Public Property AllowHotTrack As Boolean = True
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()
        Public ReadOnly Property OptionsTableLayoutItem As New OptionsTableLayoutItem()
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Property ControlAlignment As ContentAlignment
        Public Property MinSize As Size
        Public Property MaxSize As Size
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)
        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New LayoutItemCollection()
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean

        Public Function AddItem() As LayoutControlItem
            Dim i As New LayoutControlItem()
            Items.Add(i)
            Return i
        End Function
    End Class

    Public Class OptionsView
        Public Property UseDefaultDragAndDropRendering As Boolean = True
        Public Property AlwaysScrollActiveControlIntoView As Boolean = True
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _labels As New Dictionary(Of LayoutControlItem, Label)

        Public Property Root As LayoutControlGroup
        Public ReadOnly Property OptionsView As New OptionsView()
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property AllowCustomization As Boolean = True

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If Root Is Nothing Then Return
            Dim pad = Root.Padding
            For Each it In Root.Items
                Dim li = TryCast(it, LayoutControlItem)
                If li Is Nothing OrElse li.Control Is Nothing Then Continue For
                Dim r As New Rectangle(li.Location.X + pad.Left, li.Location.Y + pad.Top, li.Size.Width, li.Size.Height)
                If li.TextVisible AndAlso li.Text <> "" Then
                    Dim w = If(li.TextSize.Width > 0, li.TextSize.Width, TextRenderer.MeasureText(li.Text, Font).Width) + 4
                    Dim lbl As Label = Nothing
                    If Not _labels.TryGetValue(li, lbl) Then
                        lbl = New Label() With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
                        _labels(li) = lbl
                        Controls.Add(lbl)
                    End If
                    lbl.Text = li.Text
                    lbl.Bounds = New Rectangle(r.X, r.Y, w, r.Height)
                    r = New Rectangle(r.X + w, r.Y, Math.Max(1, r.Width - w), r.Height)
                End If
                r.Inflate(-2, -2)
                If li.Control.Parent Is Me AndAlso li.Control.Bounds <> r Then li.Control.Bounds = r
            Next
        End Sub

        Public Sub RestoreLayoutFromXml(path As String)
        End Sub

        Public Sub SaveLayoutToXml(path As String)
        End Sub

        Public Sub BestFit()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraLayout.Converter

    ' Converts a form's layout to a LayoutControl at design time; nothing to do at run time.
    Public Class LayoutConverter
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

End Namespace
