' Stand-in for DevExpress XtraGrid banded views (namespace DevExpress.XtraGrid.Views.BandedGrid; not
' served by any registry): BandedGridView and AdvBandedGridView are grid views whose columns also
' carry an owner band and row index; bands keep their captions, order and children. The rows are
' shown like a plain grid view's (bands are not drawn).
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridView
        Inherits GridView

        Public Sub New()
            Bands = New GridBandCollection(Me, Nothing)
        End Sub

        Public Sub New(ownerGrid As GridControl)
            Me.New()
            GridControl = ownerGrid
        End Sub

        Public ReadOnly Property Bands As GridBandCollection

        Protected Friend Overrides Function CreateColumn() As GridColumn
            Return New BandedGridColumn()
        End Function
    End Class

    Public Class AdvBandedGridView
        Inherits BandedGridView

        Public Sub New()
        End Sub

        Public Sub New(ownerGrid As GridControl)
            MyBase.New(ownerGrid)
        End Sub
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn

        Private m_ownerBand As GridBand

        Public Property RowIndex As Integer
        Public Property ColVIndex As Integer
        Public Property AutoFillDown As Boolean

        ''' The band that holds the column; setting it moves the column into that band's columns.
        Public Property OwnerBand As GridBand
            Get
                Return m_ownerBand
            End Get
            Set(value As GridBand)
                If m_ownerBand Is value Then Return
                If m_ownerBand IsNot Nothing Then m_ownerBand.Columns.RemoveCore(Me)
                m_ownerBand = value
                If value IsNot Nothing Then value.Columns.AddCore(Me)
            End Set
        End Property
    End Class

    Public Class GridBand
        Private m_visible As Boolean = True
        Friend m_collection As GridBandCollection

        Public Sub New()
            Children = New GridBandCollection(Nothing, Me)
            Columns = New GridBandColumnCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property RowCount As Integer = 1
        Public Property AutoFillDown As Boolean
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer
        Public Property Fixed As FixedStyle
        Public Property Tag As Object
        Public ReadOnly Property OptionsBand As New OptionsBand()
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Children As GridBandCollection
        Public ReadOnly Property Columns As GridBandColumnCollection

        Public Property ParentBand As GridBand

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
            End Set
        End Property

        ''' Place among the shown bands of its collection (-1 when hidden).
        Public Property VisibleIndex As Integer
            Get
                If Not m_visible Then Return -1
                If m_collection Is Nothing Then Return m_pendingIndex
                Return m_collection.Where(Function(b) b.Visible).ToList().IndexOf(Me)
            End Get
            Set(value As Integer)
                m_pendingIndex = value
                m_visible = value >= 0
                If m_collection IsNot Nothing AndAlso value >= 0 AndAlso m_collection.Contains(Me) Then m_collection.MoveTo(Me, value)
            End Set
        End Property
        Private m_pendingIndex As Integer = -1

        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    Public Class OptionsBand
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property ShowCaption As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property AllowHotTrack As Boolean = True
        Public Property AllowPress As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    ''' The bands of a view or the child bands of a band.
    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)

        Private ReadOnly m_view As BandedGridView
        Private ReadOnly m_parent As GridBand

        Friend Sub New(view As BandedGridView, parent As GridBand)
            m_view = view
            m_parent = parent
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As GridBand
            Get
                For Each b In Me
                    If b.Name = name Then Return b
                Next
                Return Nothing
            End Get
        End Property

        Public Function AddBand(caption As String) As GridBand
            Dim b As New GridBand()
            b.Caption = caption
            Add(b)
            Return b
        End Function

        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                If b IsNot Nothing Then Add(b)
            Next
        End Sub

        Friend Sub MoveTo(band As GridBand, visibleIndex As Integer)
            Dim i = IndexOf(band)
            If i < 0 Then Return
            MyBase.RemoveItem(i)
            MyBase.InsertItem(Math.Min(visibleIndex, Count), band)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridBand)
            MyBase.InsertItem(index, item)
            item.m_collection = Me
            item.ParentBand = m_parent
        End Sub
    End Class

    ''' The columns of a band.
    Public Class GridBandColumnCollection
        Implements IEnumerable(Of BandedGridColumn)

        Private ReadOnly m_band As GridBand
        Private ReadOnly m_list As New List(Of BandedGridColumn)

        Friend Sub New(band As GridBand)
            m_band = band
        End Sub

        Public Sub Add(column As BandedGridColumn)
            column.OwnerBand = m_band
        End Sub

        Public Sub Remove(column As BandedGridColumn)
            If column.OwnerBand Is m_band Then column.OwnerBand = Nothing
        End Sub

        Friend Sub AddCore(column As BandedGridColumn)
            If Not m_list.Contains(column) Then m_list.Add(column)
        End Sub

        Friend Sub RemoveCore(column As BandedGridColumn)
            m_list.Remove(column)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return m_list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As BandedGridColumn
            Get
                Return m_list(index)
            End Get
        End Property

        Public Function Contains(column As BandedGridColumn) As Boolean
            Return m_list.Contains(column)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of BandedGridColumn) Implements IEnumerable(Of BandedGridColumn).GetEnumerator
            Return m_list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_list.GetEnumerator()
        End Function
    End Class

End Namespace
