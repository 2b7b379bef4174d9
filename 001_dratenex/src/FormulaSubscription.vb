' Evaluates NCalc formulas whose parameters are other records' live values, and publishes each
' result under a record number of its own. ExpressionSubscriptions holds one parsed expression,
' the parameter keys found in its text, and its latest value, quality and error message.
' FormulaSubscriptionManager keeps these in a list. On each incoming process value change, it
' feeds the value into every formula that names that record and re-evaluates it. A changed formula
' is forwarded by OnSubscriptionValueChanged as the event built by GetProcessValueChangeEvent.
Imports NCalc
Imports System.Text
''' <summary>
''' Quality starts at 208 until the constructor's first evaluation sets 192 or 209.
''' </summary>
Public Class ExpressionSubscriptions : Inherits Subscription
    Private Expression As Expression
    Public Value As Object = Nothing
    Public Quality As Short = 208
    Public ErrorMessage As String = ""
    Public Timestamp As DateTime
    Public RequestedDataType As String
    Public Parameters As New List(Of String)
    Private ExpressionString As String
    Private IsFirstTime As Boolean = True

    ''' <summary>
    ''' Parameter keys are extracted once from the expression text here. The expression is evaluated
    ''' immediately, so Value, Quality and ErrorMessage hold a result or the error state before any
    ''' parameter is set.
    ''' </summary>
    Public Sub New(Record_no As Integer, Expression As String, RequestedDataType As String)
        Me.Record_No = Record_no
        Me.Expression = New Expression(Expression)
        Me.ExpressionString = Expression
        Me.Value = Nothing
        Me.RequestedDataType = RequestedDataType
        Parameters = ExpressionExtension.GetParameterKeys(Expression, 0)
        CalculateValue()
    End Sub

    Private Function GetParameterKeys(expressionText As String, start_index As Integer) As List(Of String)
        If (String.IsNullOrEmpty(expressionText)) Then Return Nothing

        Dim open_bracket As Integer = expressionText.IndexOf("[", start_index)
        If (open_bracket = -1) Then Return Nothing

        Dim close_bracket = expressionText.IndexOf("]", open_bracket + 1)
        If (close_bracket = -1 OrElse close_bracket = open_bracket + 1) Then Return Nothing
        Dim parameter_key As String = expressionText.Substring(open_bracket + 1, close_bracket - open_bracket - 1)

        Dim parameter_keys As New List(Of String)
        parameter_keys.Add(parameter_key)

        If close_bracket < expressionText.Length Then
            Dim rest As List(Of String) = GetParameterKeys(expressionText, close_bracket)
            If rest IsNot Nothing Then parameter_keys.AddRange(rest)
        End If

        Return parameter_keys
    End Function
    ''' <summary>
    ''' Two subscriptions with the same Record_No are equal regardless of expression, which lets the
    ''' manager's List.Contains and List.Remove find one by record number.
    ''' </summary>
    Public Overloads Overrides Function Equals(obj As Object) As Boolean
        If TypeOf obj Is ExpressionSubscriptions Then
            Return (CType(obj, ExpressionSubscriptions).Record_No = Me.Record_No)
        Else
            Return MyBase.Equals(obj)
        End If
    End Function
    ''' <summary>
    ''' Names not among the extracted parameter keys are ignored. A known name is added to the NCalc
    ''' parameters on first use and overwritten afterwards, and nothing is re-evaluated here.
    ''' </summary>
    Public Sub SetParameter(parameter As String, newValue As Object)
        If Parameters.Contains(parameter) Then
            If Not Expression.Parameters.ContainsKey(parameter) Then
                Expression.Parameters.Add(parameter, newValue)
            Else
                Expression.Parameters(parameter) = newValue
            End If
        End If
    End Sub
    ''' <summary>
    ''' A successful evaluation notifies when the result differs from the previous value or on the
    ''' first success; going from 10 to 10 stays silent, while 10 to 12 notifies. Any exception
    ''' clears Value, sets quality 209 with the message, and notifies every time, even when already
    ''' in error.
    ''' </summary>
    Public Sub CalculateValue()
        Dim oldValue As Object = Value
        Dim bValueSet As Boolean = False

        Try
            Value = Expression.Evaluate
            Quality = 192
            ErrorMessage = ""
            bValueSet = True

            If oldValue <> Value Or IsFirstTime Then
                If bValueSet Then IsFirstTime = False
                Me.OnValueChanged()
            End If
        Catch ex As Exception
            Value = Nothing
            Quality = 209
            ErrorMessage = ex.Message
            Me.OnValueChanged()
        End Try
    End Sub

    ''' <summary>
    ''' The timestamp is the moment of this call, not of the evaluation.
    ''' </summary>
    Public Overrides Function GetProcessValueChangeEvent() As ProcessValueChangeEventArgs
        Return New ProcessValueChangeEventArgs(Record_No, New ValueTimestampQuality(Value, Now, Quality))
    End Function

    ''' <summary>
    ''' Parameters being Nothing or empty are both reported as no parameters found.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim sb As New StringBuilder
        sb.AppendLine("Expression: " & ExpressionString)
        If Parameters Is Nothing OrElse Parameters.Count = 0 Then
            sb.AppendLine("Parameters: No parameters found")
        Else
            sb.AppendLine("Parameters: " & String.Join(",", Parameters))
        End If
        Return sb.ToString
    End Function
End Class
Public Class FormulaSubscriptionManager : Inherits SubscriptionManager
    Private lstExpressionSubscriptions As New List(Of ExpressionSubscriptions)

    Public Sub New(ByRef dictProcess_parameter As Dictionary(Of Integer, ProcessParameter))
        MyBase.New("FormulaSubscriptionManager", dictProcess_parameter)
    End Sub
    ''' <summary>
    ''' Non-positive record numbers and empty expressions are rejected before any subscription is
    ''' touched. RemoveSubscription is called for the record before the new subscription, already
    ''' evaluated by its constructor, is passed to Subscribe.
    ''' </summary>
    Public Sub SubscribeValue(Record_no As Integer, expression As String, RequestedDataType As String)
        If Record_no <= 0 OrElse String.IsNullOrEmpty(expression) Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with expression: " & expression)
        End If

        RemoveSubscription(Record_no)
        Subscribe(New ExpressionSubscriptions(Record_no, expression, RequestedDataType))
    End Sub
    Protected Overrides Function OnSubscriptionRemoval(subscription As Subscription) As Boolean
        If Not TypeOf (subscription) Is ExpressionSubscriptions Then
            Return False
        Else
            Return lstExpressionSubscriptions.Remove(CType(subscription, ExpressionSubscriptions))
        End If
    End Function
    ''' <summary>
    ''' Because equality is by Record_No, a second subscription for a record already listed is not
    ''' added and the existing one is kept; any other subscription type returns False.
    ''' </summary>
    Protected Overrides Function OnAddSubscription(subscription As Subscription) As Boolean
        If Not TypeOf (subscription) Is ExpressionSubscriptions Then
            Return False
        Else
            If lstExpressionSubscriptions.Contains(CType(subscription, ExpressionSubscriptions)) Then
                Return True
            Else
                lstExpressionSubscriptions.Add(CType(subscription, ExpressionSubscriptions))
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Parameter keys are matched against the record number as decimal text. For example, an
    ''' expression [12] * 2 receives 5 from a change for record 12 and then evaluates to 10.
    ''' Parameters are set for every matching formula first, and each one is then recalculated once.
    ''' </summary>
    Protected Overrides Sub OnNotifyProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
        If updatedItem Is Nothing OrElse updatedItem.VTQ Is Nothing Then Exit Sub


        Dim updatedExpressions As New List(Of ExpressionSubscriptions)()

        For Each expressionSubscription As ExpressionSubscriptions In lstExpressionSubscriptions
            If expressionSubscription.Parameters IsNot Nothing AndAlso expressionSubscription.Parameters.Contains(updatedItem.Record_no.ToString) Then
                expressionSubscription.SetParameter(updatedItem.Record_no.ToString, updatedItem.VTQ.Value)
                updatedExpressions.Add(expressionSubscription)
            End If
        Next

        For Each expressionSubscription As ExpressionSubscriptions In updatedExpressions
            expressionSubscription.CalculateValue()
        Next

    End Sub
    ''' <summary>
    ''' Forwards a formula whose value changed as a process value event built from its current value
    ''' and quality.
    ''' </summary>
    Protected Overrides Sub OnSubscriptionValueChanged(subscription As Subscription)
        If subscription IsNot Nothing Then OnProcessValueChange(subscription.GetProcessValueChangeEvent)
    End Sub

End Class
