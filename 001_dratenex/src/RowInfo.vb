' Pairs a GridView with a row handle so that one grid row can be passed around as a single object.
Imports DevExpress.XtraGrid.Views.Grid
Friend Class RowInfo
    Public View As GridView
    Public RowHandle As Integer
    Public Sub New(ByVal gridView As GridView, ByVal rowHandleValue As Integer)
        Me.RowHandle = rowHandleValue
        Me.View = gridView
    End Sub
End Class
