' Stand-in for DevExpress DevExpress.XtraEditors range, step and calendar controls (not served by any registry):
' RangeControl keeps its selected range and raises RangeChanged when it is set; StepProgressBar lists its
' items' captions and marks the selected one (SelectedItemIndex, SelectedItemChanged); CalendarControl is a
' MonthCalendar whose DateTime is the picked date.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Class RangeControlRange
        Public Sub New()
        End Sub
        Public Sub New(minimum As Object, maximum As Object)
            Me.Minimum = minimum : Me.Maximum = maximum
        End Sub
        Public Property Minimum As Object
        Public Property Maximum As Object
        Public Property Owner As RangeControl
    End Class

    Public Class RangeControlRangeEventArgs
        Inherits EventArgs
        Public Sub New(range As RangeControlRange)
            Me.Range = range
        End Sub
        Public Property Range As RangeControlRange
    End Class

    Public Delegate Sub RangeChangedEventHandler(sender As Object, e As RangeControlRangeEventArgs)

    ' A strip under a chart to pick part of its range; the client (the chart) is kept as given.
    Public Class RangeControl
        Inherits Control
        Implements ISupportInitialize

        Private _range As New RangeControlRange()

        Public Property Client As Object
        Public Property ShowLabels As Boolean = True
        Public Property AllowPress As Boolean

        Public Event RangeChanged As RangeChangedEventHandler

        Public Property SelectedRange As RangeControlRange
            Get
                Return _range
            End Get
            Set(value As RangeControlRange)
                _range = If(value, New RangeControlRange())
                _range.Owner = Me
                RaiseEvent RangeChanged(Me, New RangeControlRangeEventArgs(_range))
            End Set
        End Property

        ' Selects the whole range shown.
        Public Sub SelectAll()
            RaiseEvent RangeChanged(Me, New RangeControlRangeEventArgs(_range))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class StepProgressBarItemContentBlock
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class StepProgressBarIndicatorOptions
        Public ReadOnly Property ActiveStateImageOptions As New DevExpress.Utils.ImageOptions()
        Public Property Width As Integer
    End Class

    Public Class StepProgressBarItemOptions
        Public ReadOnly Property Indicator As New StepProgressBarIndicatorOptions()
    End Class

    Public Class StepProgressBarItemAppearance
        Public Property ActiveIndicatorColor As Color
        Public Property InactiveIndicatorColor As Color
    End Class

    Public Class StepProgressBarItem
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            ContentBlock2.Caption = caption
        End Sub
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property State As Integer
        Public ReadOnly Property ContentBlock1 As New StepProgressBarItemContentBlock()
        Public ReadOnly Property ContentBlock2 As New StepProgressBarItemContentBlock()
        Public ReadOnly Property Options As New StepProgressBarItemOptions()
        Public ReadOnly Property Appearance As New StepProgressBarItemAppearance()
    End Class

    Public Class StepProgressBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of StepProgressBarItem)
        Friend Event Changed As EventHandler
        Public Sub AddRange(items As StepProgressBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As StepProgressBarItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class StepProgressBarSelectedItemChangedEventArgs
        Inherits EventArgs
        Public Sub New(oldItem As StepProgressBarItem, newItem As StepProgressBarItem)
            Me.OldItem = oldItem : Me.NewItem = newItem
        End Sub
        Public ReadOnly Property OldItem As StepProgressBarItem
        Public ReadOnly Property NewItem As StepProgressBarItem
    End Class

    Public Delegate Sub StepProgressBarSelectedItemChangedEventHandler(sender As Object, e As StepProgressBarSelectedItemChangedEventArgs)

    Public Class StepProgressBar
        Inherits Control
        Implements ISupportInitialize

        Private _selectedIndex As Integer = -1

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            AddHandler Items.Changed, Sub(s, e)
                                          If _selectedIndex >= Items.Count Then _selectedIndex = Items.Count - 1
                                          Invalidate()
                                      End Sub
        End Sub

        Public ReadOnly Property Items As New StepProgressBarItemCollection()
        Public Property Orientation As Orientation

        Public Event SelectedItemChanged As StepProgressBarSelectedItemChangedEventHandler

        Public Property SelectedItemIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                value = Math.Max(-1, Math.Min(Items.Count - 1, value))
                If value = _selectedIndex Then Return
                Dim old = SelectedItem
                _selectedIndex = value
                Invalidate()
                RaiseEvent SelectedItemChanged(Me, New StepProgressBarSelectedItemChangedEventArgs(old, SelectedItem))
            End Set
        End Property

        Public Property SelectedItem As StepProgressBarItem
            Get
                If _selectedIndex < 0 OrElse _selectedIndex >= Items.Count Then Return Nothing
                Return Items(_selectedIndex)
            End Get
            Set(value As StepProgressBarItem)
                SelectedItemIndex = Items.IndexOf(value)
            End Set
        End Property

        ' Draws a row of steps: a dot per item (filled up to the selected one) with its caption under it.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim n = Items.Count
            If n = 0 Then Return
            Dim w = Width / n
            For i = 0 To n - 1
                Dim cx = CInt(w * i + w / 2)
                Dim dot As New Rectangle(cx - 8, 6, 16, 16)
                If i <= _selectedIndex Then e.Graphics.FillEllipse(SystemBrushes.Highlight, dot) Else e.Graphics.DrawEllipse(SystemPens.ControlDark, dot)
                Dim text = Items(i).ContentBlock2.Caption
                Dim f = If(i = _selectedIndex, New Font(Font, FontStyle.Bold), Font)
                TextRenderer.DrawText(e.Graphics, text, f, New Rectangle(CInt(w * i), 26, CInt(w), Height - 26), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.WordBreak)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class CalendarControl
        Inherits MonthCalendar

        Public Sub New()
            MaxSelectionCount = 1
        End Sub

        Public ReadOnly Property CalendarTimeProperties As New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()

        Public Property DateTime As Date
            Get
                Return SelectionStart
            End Get
            Set(value As Date)
                If value < MinDate Then value = MinDate
                If value > MaxDate Then value = MaxDate
                SetDate(value)
            End Set
        End Property

        Public Property MinValue As Date
            Get
                Return MinDate
            End Get
            Set(value As Date)
                If value >= DateTimePicker.MinimumDateTime Then MinDate = value
            End Set
        End Property

        Public Property MaxValue As Date
            Get
                Return MaxDate
            End Get
            Set(value As Date)
                If value <= DateTimePicker.MaximumDateTime Then MaxDate = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return DateTime
            End Get
            Set(value As Object)
                If TypeOf value Is Date Then DateTime = CDate(value)
            End Set
        End Property
    End Class

End Namespace
