' Stand-in for DevExpress DevExpress.Data and DevExpress.Data.Filtering (not served by any registry):
' enums used by grids and pivots, the selection event arguments, and CriteriaOperator, which keeps a filter
' as its text (the text is in the DataView.RowFilter form, which GetDataSetWhere hands back).

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Class SelectionChangedEventArgs
        Inherits EventArgs
        Public Sub New()
            Me.New(CollectionChangeAction.Refresh, DataController.InvalidRow)
        End Sub
        Public Sub New(action As CollectionChangeAction, controllerRow As Integer)
            Me.Action = action : Me.ControllerRow = controllerRow
        End Sub
        Public ReadOnly Property Action As CollectionChangeAction
        Public ReadOnly Property ControllerRow As Integer
    End Class

    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As SelectionChangedEventArgs)

    ' Row handle constants of the data layer.
    Public Class DataController
        Public Const InvalidRow As Integer = Integer.MinValue + 1
        Public Const NewItemRow As Integer = Integer.MinValue + 2
    End Class

End Namespace

Namespace DevExpress.Data.Filtering

    ' A filter criterion kept as its text.
    Public Class CriteriaOperator
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = If(text, "")
        End Sub

        Public ReadOnly Property Text As String = ""

        Public Shared Function Parse(criteria As String, ParamArray parameters As Object()) As CriteriaOperator
            If String.IsNullOrEmpty(criteria) Then Return Nothing
            Return New CriteriaOperator(criteria)
        End Function

        Public Overloads Shared Function ToString(criteria As CriteriaOperator) As String
            If criteria Is Nothing Then Return ""
            Return criteria.Text
        End Function

        Public Shared Function [And](ParamArray operands As CriteriaOperator()) As CriteriaOperator
            Dim parts = operands.Where(Function(o) o IsNot Nothing AndAlso o.Text <> "").Select(Function(o) "(" & o.Text & ")").ToArray()
            If parts.Length = 0 Then Return Nothing
            Return New CriteriaOperator(String.Join(" And ", parts))
        End Function

        Public Shared Function [Or](ParamArray operands As CriteriaOperator()) As CriteriaOperator
            Dim parts = operands.Where(Function(o) o IsNot Nothing AndAlso o.Text <> "").Select(Function(o) "(" & o.Text & ")").ToArray()
            If parts.Length = 0 Then Return Nothing
            Return New CriteriaOperator(String.Join(" Or ", parts))
        End Function

        Public Overloads Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class CriteriaToWhereClauseHelper
        ' Hands back the criterion's text as a DataView filter (the stand-in keeps criteria in that form).
        Public Shared Function GetDataSetWhere(criteria As CriteriaOperator) As String
            If criteria Is Nothing Then Return ""
            Return criteria.Text
        End Function
    End Class

End Namespace

Namespace DevExpress.Data.Linq

    ' A data source for server-mode grids; keeps what it is given.
    Public Class EntityInstantFeedbackSource
        Inherits Component
    End Class

End Namespace
