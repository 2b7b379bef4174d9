' Stand-in for DevExpress style format conditions (namespace DevExpress.XtraEditors, shipped with the
' grid; not served by any registry): the rules that GridFormatRule and PivotGridFormatRule hold.
' FormatConditionRuleValue keeps its condition, values and appearance; the grid view colours the
' cells whose value meets an Equal/NotEqual/Greater/Less rule. Other rules keep their values only.
Namespace DevExpress.XtraEditors

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public MustInherit Class FormatConditionRuleBase
        Public Property Enabled As Boolean = True
    End Class

    Public MustInherit Class FormatConditionRuleAppearanceBase
        Inherits FormatConditionRuleBase
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Property PredefinedName As String = ""
    End Class

    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleAppearanceBase

        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""

        ''' Whether a cell value meets the rule.
        Public Function IsFit(value As Object) As Boolean
            If value Is Nothing OrElse value Is DBNull.Value Then Return False
            Select Case Condition
                Case FormatCondition.Equal : Return Compare(value, Value1) = 0
                Case FormatCondition.NotEqual : Return Compare(value, Value1) <> 0
                Case FormatCondition.Greater : Return Compare(value, Value1) > 0
                Case FormatCondition.GreaterOrEqual : Return Compare(value, Value1) >= 0
                Case FormatCondition.Less : Return Compare(value, Value1) < 0
                Case FormatCondition.LessOrEqual : Return Compare(value, Value1) <= 0
                Case FormatCondition.Between : Return Compare(value, Value1) >= 0 AndAlso Compare(value, Value2) <= 0
                Case FormatCondition.NotBetween : Return Compare(value, Value1) < 0 OrElse Compare(value, Value2) > 0
            End Select
            Return False
        End Function

        Private Shared Function Compare(a As Object, b As Object) As Integer
            If b Is Nothing Then Return 1
            Try
                If TypeOf a Is IConvertible AndAlso TypeOf b Is IConvertible AndAlso Not TypeOf a Is String Then
                    Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
                End If
            Catch ex As Exception
            End Try
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.Ordinal)
        End Function
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleAppearanceBase
        Public Property Expression As String = ""
    End Class

    Public Class FormatConditionRuleDataBar
        Inherits FormatConditionRuleAppearanceBase
        Public Property Minimum As Decimal
        Public Property Maximum As Decimal
    End Class

End Namespace
