Imports System.Collections.Concurrent
Imports System.Threading

' dratenex's formula rule (FormulaSubscription.vb) on the served NCalc: record numbers in
' brackets are the parameters, a formula is evaluated once when made and again when a
' parameter changes, quality 192 on success and 209 on failure.
Public Class FormulaTests

    <Fact>
    Public Sub FormulaEvaluatesOnceItsBracketedRecordsHaveValues()
        Dim formula As New ExpressionSubscriptions(100, "[12]*[15]+[12]", "default")
        Assert.Equal({"12", "15", "12"}, formula.Parameters.ToArray())
        Assert.Equal(ValueTimestampQuality.FAILED_TO_EVALUTE_EXPRESSION, formula.Quality)
        Assert.Null(formula.Value)
        Assert.NotEqual("", formula.ErrorMessage)

        Dim notified As Integer = 0
        AddHandler formula.ValueChanged, Sub(s) notified += 1
        formula.SetParameter("12", 2)
        formula.SetParameter("15", 3)
        formula.SetParameter("99", 1000)
        formula.CalculateValue()
        Assert.Equal(ValueTimestampQuality.GOOD_QUALITY, formula.Quality)
        Assert.Equal(8, CInt(formula.Value))
        Assert.Equal("", formula.ErrorMessage)
        Assert.Equal(1, notified)

        ' The same value again raises nothing; a new value does.
        formula.CalculateValue()
        Assert.Equal(1, notified)
        formula.SetParameter("15", 4.5)
        formula.CalculateValue()
        Assert.Equal(11.0, CDbl(formula.Value))
        Assert.Equal(2, notified)
    End Sub

    <Fact>
    Public Sub FormulaWithoutRecordsHasItsValueAtOnce()
        Dim formula As New ExpressionSubscriptions(101, "if(3 > 2, 10 / 4, 0)", "default")
        Assert.Null(formula.Parameters)
        Assert.Equal(ValueTimestampQuality.GOOD_QUALITY, formula.Quality)
        Assert.Equal(2.5, CDbl(formula.Value))
    End Sub

    <Fact>
    Public Sub BadFormulaGivesQuality209()
        Dim formula As New ExpressionSubscriptions(102, "2 +* 3", "default")
        Assert.Equal(ValueTimestampQuality.FAILED_TO_EVALUTE_EXPRESSION, formula.Quality)
        Assert.Null(formula.Value)
        Assert.NotEqual("", formula.ErrorMessage)
    End Sub

    <Fact>
    Public Sub ManagerRecalculatesFormulaFromChangedProcessValues()
        Dim parameters As New Dictionary(Of Integer, ProcessParameter) From {{200, Nothing}}
        Dim manager As New FormulaSubscriptionManager(parameters)
        Dim changes As New BlockingCollection(Of ProcessValueChangeEventArgs)
        AddHandler manager.ProcessValueChange, Sub(e) changes.Add(e)

        manager.SubscribeValue(200, "[1] + [2] * 10", "default")
        RunOnce(manager)
        Assert.Equal(1, manager.SubscriptionCount)

        manager.NotifyProcessValueChanged(New ProcessValueChangeEventArgs(1, 4, Now))
        manager.NotifyProcessValueChanged(New ProcessValueChangeEventArgs(2, 3, Now))
        manager.NotifyProcessValueChanged(New ProcessValueChangeEventArgs(3, 99, Now))
        RunOnce(manager)

        ' Each process value is handled on its own: after record 1 the formula still lacks [2] and
        ' fails (209), after record 2 it has its value; record 3 is not in the formula.
        Dim change As ProcessValueChangeEventArgs = Nothing
        Assert.True(changes.TryTake(change, 5000), "no value change came out of the manager")
        Assert.Equal(200, change.Record_no)
        Assert.Null(change.VTQ.Value)
        Assert.Equal(ValueTimestampQuality.FAILED_TO_EVALUTE_EXPRESSION, change.VTQ.Quality)
        Assert.True(changes.TryTake(change, 5000), "no second value change came out of the manager")
        Assert.Equal(200, change.Record_no)
        Assert.Equal(34, CInt(change.VTQ.Value))
        Assert.Equal(ValueTimestampQuality.GOOD_QUALITY, change.VTQ.Quality)
        Assert.False(changes.TryTake(change, 200), "a process value not in the formula gave a change")
        manager.StopManager()
    End Sub

    ' One pass of the manager's worker (subscribe, then handle queued values), as its timer would.
    Private Shared Sub RunOnce(manager As FormulaSubscriptionManager)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(5)
        While manager.IsRunning AndAlso DateTime.Now < deadline
            Thread.Sleep(10)
        End While
        manager.StartManager()
        Thread.Sleep(20)
        While manager.IsRunning AndAlso DateTime.Now < deadline
            Thread.Sleep(10)
        End While
    End Sub

End Class
