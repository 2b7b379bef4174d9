' Stand-in for DevExpress XtraReports.UI and XtraReports.Parameters (not served by any registry):
' bindings, summaries, calculated fields, parameters and the event argument types that 001's
' report code handles. They keep what is set; no summary is computed here.
Namespace Global.DevExpress.XtraReports.UI

    Public Enum SummaryRunning
        None = 0
        Group = 1
        Page = 2
        Report = 3
    End Enum

    Public Enum SummaryFunc
        Avg = 0
        Count = 1
        Sum = 2
        RecordNumber = 3
        Percentage = 4
        Max = 5
        Min = 6
        Median = 7
        Var = 8
        VarP = 9
        StdDev = 10
        StdDevP = 11
        DAvg = 12
        DCount = 13
        DSum = 14
        DVar = 15
        DVarP = 16
        DStdDev = 17
        DStdDevP = 18
        RunningSum = 19
        Custom = 20
    End Enum

    Public Enum SortingSummaryFunction
        Avg = 0
        Count = 1
        Sum = 2
        Max = 3
        Min = 4
        Median = 5
        Custom = 6
    End Enum

    Public Enum FieldType
        None = 0
        [String] = 1
        DateTime = 2
        TimeSpan = 3
        [Byte] = 4
        Int16 = 5
        Int32 = 6
        Float = 7
        [Double] = 8
        [Decimal] = 9
        [Boolean] = 10
        Guid = 11
    End Enum

    Public Class XRSummary
        Public Sub New()
        End Sub

        Public Sub New(running As SummaryRunning, func As SummaryFunc, formatString As String)
            Me.Running = running
            Me.Func = func
            Me.FormatString = formatString
        End Sub

        Public Property Running As SummaryRunning
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean
    End Class

    Public Class XRGroupSortingSummary
        Public Property Enabled As Boolean
        Public Property FieldName As String = ""
        Public Property [Function] As SortingSummaryFunction
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Public Property IgnoreNullValues As Boolean
    End Class

    ''' <summary>Binds a property of a control to an expression, evaluated by the report engine on an event.</summary>
    Public Class ExpressionBinding
        Public Sub New()
        End Sub

        Public Sub New(propertyName As String, expression As String)
            Me.New("BeforePrint", propertyName, expression)
        End Sub

        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName
            Me.PropertyName = propertyName
            Me.Expression = expression
        End Sub

        Public Property EventName As String = "BeforePrint"
        Public Property PropertyName As String = ""
        Public Property Expression As String = ""
    End Class

    Public Class ExpressionBindingCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As ExpressionBinding
            Get
                Return CType(List(index), ExpressionBinding)
            End Get
        End Property

        Public Function Add(binding As ExpressionBinding) As Integer
            Return List.Add(binding)
        End Function

        Public Sub AddRange(bindings As ExpressionBinding())
            For Each b In bindings
                List.Add(b)
            Next
        End Sub

        Public Sub Remove(binding As ExpressionBinding)
            List.Remove(binding)
        End Sub
    End Class

    ''' <summary>Binds a property of a control to a data member of a data source.</summary>
    Public Class XRBinding
        Public Sub New()
        End Sub

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.New(propertyName, dataSource, dataMember)
            Me.FormatString = formatString
        End Sub

        Public Property PropertyName As String = ""
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property FormatString As String = ""
    End Class

    Public Class XRBindingCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As XRBinding
            Get
                Return CType(List(index), XRBinding)
            End Get
        End Property

        Default Public ReadOnly Property Item(propertyName As String) As XRBinding
            Get
                For Each b As XRBinding In List
                    If b.PropertyName = propertyName Then Return b
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(binding As XRBinding) As Integer
            Return List.Add(binding)
        End Function

        Public Function Add(propertyName As String, dataSource As Object, dataMember As String) As XRBinding
            Dim b As New XRBinding(propertyName, dataSource, dataMember)
            List.Add(b)
            Return b
        End Function

        Public Function Add(propertyName As String, dataSource As Object, dataMember As String, formatString As String) As XRBinding
            Dim b As New XRBinding(propertyName, dataSource, dataMember, formatString)
            List.Add(b)
            Return b
        End Function

        Public Sub AddRange(bindings As XRBinding())
            For Each b In bindings
                List.Add(b)
            Next
        End Sub
    End Class

    Public Class CalculatedField
        Inherits System.ComponentModel.Component

        Public Property Name As String = ""
        Public Property DataMember As String = ""
        Public Property DataSource As Object
        Public Property Expression As String = ""
        Public Property FieldType As FieldType
        Public Property DisplayName As String = ""
    End Class

    Public Class CalculatedFieldCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As CalculatedField
            Get
                Return CType(List(index), CalculatedField)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As CalculatedField
            Get
                For Each f As CalculatedField In List
                    If f.Name = name Then Return f
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(field As CalculatedField) As Integer
            Return List.Add(field)
        End Function

        Public Sub AddRange(fields As CalculatedField())
            For Each f In fields
                List.Add(f)
            Next
        End Sub
    End Class

    Public Class SummaryGetResultEventArgs
        Inherits EventArgs

        Public Property Result As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub SummaryGetResultHandler(sender As Object, e As SummaryGetResultEventArgs)

    Public Class TextFormatEventArgs
        Inherits EventArgs

        Public Sub New(text As String, value As Object)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub TextFormatEventHandler(sender As Object, e As TextFormatEventArgs)

    Public Class DataSourceRowEventArgs
        Inherits EventArgs

        Public Sub New(currentRow As Integer, rowCount As Integer)
            Me.CurrentRow = currentRow
            Me.RowCount = rowCount
        End Sub

        Public ReadOnly Property CurrentRow As Integer
        Public ReadOnly Property RowCount As Integer
    End Class

    Public Delegate Sub DataSourceRowEventHandler(sender As Object, e As DataSourceRowEventArgs)

    Public Class GroupSortingSummaryRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(row As Object, value As Object)
            Me.Row = row
            Me.Value = value
        End Sub

        ''' <summary>The data row the summary moved to.</summary>
        Public ReadOnly Property Row As Object
        Public ReadOnly Property Value As Object
    End Class

    Public Class GroupSortingSummaryGetResultEventArgs
        Inherits EventArgs

        Public Property Result As Object
        Public Property Handled As Boolean
    End Class

End Namespace

Namespace Global.DevExpress.XtraReports.Parameters

    Public Class Parameter
        Inherits System.ComponentModel.Component

        Public Property Name As String = ""
        Public Property Description As String = ""
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
        Public Property Visible As Boolean = True
    End Class

    Public Class ParameterCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As Parameter
            Get
                Return CType(List(index), Parameter)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Parameter
            Get
                For Each p As Parameter In List
                    If p.Name = name Then Return p
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(parameter As Parameter) As Integer
            Return List.Add(parameter)
        End Function

        Public Sub AddRange(parameters As Parameter())
            For Each p In parameters
                List.Add(p)
            Next
        End Sub
    End Class

End Namespace
