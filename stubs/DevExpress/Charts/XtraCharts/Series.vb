' Stand-in for DevExpress XtraCharts (not served by any registry): series and points.
' A series keeps the points the code adds, or builds them from its data source
' (ArgumentDataMember / ValueDataMembers), and hands them back; drawing is not rebuilt.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Class SeriesPoint
        Private argObj As Object

        Public Sub New()
        End Sub
        Public Sub New(argument As Object)
            argObj = argument
        End Sub
        Public Sub New(argument As Object, ParamArray values As Double())
            argObj = argument
            Me.Values = values
        End Sub
        Public Sub New(argument As Object, ParamArray values As Object())
            argObj = argument
            Me.Values = values.Select(Function(v) ToDouble(v)).ToArray()
            If values.Length > 0 AndAlso TypeOf values(0) Is Date Then
                DateTimeValues = values.Select(Function(v) If(TypeOf v Is Date, CDate(v), Date.MinValue)).ToArray()
            End If
        End Sub
        Public Sub New(argument As Date, ParamArray values As Date())
            argObj = argument
            DateTimeValues = values
            Me.Values = values.Select(Function(d) d.ToOADate()).ToArray()
        End Sub

        Public Property Argument As String
            Get
                If argObj Is Nothing Then Return ""
                Return Convert.ToString(argObj, Globalization.CultureInfo.CurrentCulture)
            End Get
            Set(value As String)
                argObj = value
            End Set
        End Property

        Public Property DateTimeArgument As Date
            Get
                If TypeOf argObj Is Date Then Return CDate(argObj)
                Dim d As Date
                If argObj IsNot Nothing AndAlso Date.TryParse(argObj.ToString(), d) Then Return d
                Return Date.MinValue
            End Get
            Set(value As Date)
                argObj = value
            End Set
        End Property

        Public Property Values As Double() = New Double() {}
        Public Property DateTimeValues As Date() = New Date() {}
        Public Property Color As Color
        Public Property Tag As Object
        Public Property ToolTipHint As String
        Public Property Annotations As New AnnotationCollection

        Friend Shared Function ToDouble(v As Object) As Double
            If v Is Nothing OrElse v Is DBNull.Value Then Return 0
            If TypeOf v Is Date Then Return CDate(v).ToOADate()
            Dim d As Double
            If Double.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then Return d
            If Double.TryParse(v.ToString(), d) Then Return d
            Return 0
        End Function
    End Class

    Public Class SeriesPointCollection
        Inherits List(Of SeriesPoint)

        Public Overloads Sub AddRange(ParamArray points As SeriesPoint())
            MyBase.AddRange(points)
        End Sub
    End Class

    Public Class ValueDataMemberCollection
        Inherits List(Of String)

        Public Overloads Sub AddRange(ParamArray members As String())
            MyBase.AddRange(members)
        End Sub
    End Class

    Public Class QualitativeSummaryOptions
        Public Property SummaryFunction As String
    End Class

    Public Class SeriesBase
        Implements ICloneable, System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private viewValue As SeriesViewBase = New SideBySideBarSeriesView

        ' Setting a view also gives the series a label of the view's kind, unless the label
        ' it has already fits.
        Public Property View As SeriesViewBase
            Get
                Return viewValue
            End Get
            Set(value As SeriesViewBase)
                viewValue = value
                If value IsNot Nothing AndAlso TypeOf Me Is Series Then value.OwnerSeries = DirectCast(Me, Series)
                Dim fit As Type = LabelTypeFor(value)
                If Label Is Nothing OrElse Not fit.IsInstanceOfType(Label) Then Label = DirectCast(Activator.CreateInstance(fit), SeriesLabelBase)
            End Set
        End Property

        Private Shared Function LabelTypeFor(view As SeriesViewBase) As Type
            If TypeOf view Is RangeBarSeriesView Then Return GetType(RangeBarSeriesLabel)
            If TypeOf view Is BarSeriesView Then Return GetType(SideBySideBarSeriesLabel)
            If TypeOf view Is PieSeriesViewBase OrElse TypeOf view Is FunnelSeriesView Then Return GetType(PieSeriesLabel)
            Return GetType(PointSeriesLabel)
        End Function
        Public Property ArgumentScaleType As ScaleType = ScaleType.Auto
        Public Property ValueScaleType As ScaleType = ScaleType.Numerical
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembers As New ValueDataMemberCollection
        Public Property SeriesDataMember As String = ""
        Public Property ColorDataMember As String = ""
        Public Property CrosshairLabelPattern As String
        Public Property LegendTextPattern As String
        Public Property LegendText As String
        Public Property LabelsVisibility As DefaultBoolean
        Public Property ToolTipEnabled As DefaultBoolean
        Public Property ShowInLegend As Boolean = True
        Public Property CheckedInLegend As Boolean = True
        Public Property Visible As Boolean = True
        Public Property LegendName As String
        Public Property FilterString As String
        Public Property QualitativeSummaryOptions As New QualitativeSummaryOptions
        Public Property Label As SeriesLabelBase = New SideBySideBarSeriesLabel
        Public Property SeriesPointsSorting As SortingMode
        Public Property SeriesPointsSortingKey As SeriesPointKey
        Public Property Tag As Object

        ' The members as one string, separated by ";".
        Public Property ValueDataMembersSerializable As String
            Get
                Return String.Join(";", ValueDataMembers)
            End Get
            Set(value As String)
                ValueDataMembers.Clear()
                If Not String.IsNullOrEmpty(value) Then ValueDataMembers.AddRange(value.Split(";"c))
            End Set
        End Property

        Public Sub ChangeView(viewType As ViewType)
            View = Native.SeriesViewFactory.CreateView(viewType)
        End Sub

        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Dim c As SeriesBase = DirectCast(MemberwiseClone(), SeriesBase)
            c.ValueDataMembers = New ValueDataMemberCollection
            c.ValueDataMembers.AddRange(ValueDataMembers)
            Return c
        End Function
    End Class

    Public Class Series
        Inherits SeriesBase

        Private ReadOnly ownPoints As New SeriesPointCollection
        Private boundSource As Object

        Public Sub New()
            View.OwnerSeries = Me
        End Sub
        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
            ChangeView(viewType)
        End Sub

        Public Property Name As String = ""
        Friend Property Owner As ChartControl

        ' The series' own data source; when not set, the chart's.
        Public Property DataSource As Object

        ' Points the code added, or, for a bound series, the points made from the rows.
        Public ReadOnly Property Points As SeriesPointCollection
            Get
                Dim src As Object = If(DataSource, Owner?.DataSource)
                If src IsNot Nothing AndAlso ArgumentDataMember <> "" AndAlso ValueDataMembers.Count > 0 Then
                    If Not Object.ReferenceEquals(src, boundSource) OrElse ownPoints.Count = 0 Then Bind(src)
                End If
                Return ownPoints
            End Get
        End Property

        ' Rebuilds the points from the rows of the data source.
        Friend Sub Bind(src As Object)
            boundSource = src
            ownPoints.Clear()
            For Each row As Object In DataRows.Rows(src)
                Dim arg As Object = DataRows.Field(row, ArgumentDataMember)
                Dim vals As Object() = ValueDataMembers.Select(Function(m) DataRows.Field(row, m)).ToArray()
                Dim p As New SeriesPoint(arg, vals)
                p.Tag = row
                Dim c As Object = DataRows.Field(row, ColorDataMember)
                If TypeOf c Is Color Then
                    p.Color = DirectCast(c, Color)
                ElseIf TypeOf c Is String Then
                    p.Color = Color.FromName(DirectCast(c, String))
                End If
                ownPoints.Add(p)
            Next
        End Sub

        Friend Sub Unbind()
            boundSource = Nothing
        End Sub

        Public Overrides Function Clone() As Object
            Dim c As Series = New Series With {.Name = Name, .View = View, .ArgumentScaleType = ArgumentScaleType, .ValueScaleType = ValueScaleType,
                .ArgumentDataMember = ArgumentDataMember, .ColorDataMember = ColorDataMember, .Visible = Visible, .DataSource = DataSource,
                .LegendTextPattern = LegendTextPattern, .CrosshairLabelPattern = CrosshairLabelPattern, .Label = Label, .LabelsVisibility = LabelsVisibility}
            c.ValueDataMembers.AddRange(ValueDataMembers)
            c.ownPoints.AddRange(ownPoints)
            Return c
        End Function

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly owner As ChartControl

        Friend Sub New(owner As ChartControl)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property

        Public Sub AddRange(ParamArray series As Series())
            For Each s As Series In series
                Add(s)
            Next
        End Sub

        Public Function ToArray() As Series()
            Return Enumerable.ToArray(Me)
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Owner = owner
            MyBase.InsertItem(index, item)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Series)
            item.Owner = owner
            MyBase.SetItem(index, item)
        End Sub
    End Class

    ' Reads rows and fields of what a chart is bound to: a DataTable, DataView, DataSet (first
    ' table) or any list of objects (fields by property name).
    Friend Module DataRows
        Function Rows(src As Object) As IEnumerable
            If TypeOf src Is DataSet Then
                Dim ds As DataSet = DirectCast(src, DataSet)
                Return If(ds.Tables.Count > 0, ds.Tables(0).DefaultView, New Object() {})
            End If
            If TypeOf src Is DataTable Then Return DirectCast(src, DataTable).DefaultView
            If TypeOf src Is IListSource Then Return DirectCast(src, IListSource).GetList()
            If TypeOf src Is IEnumerable AndAlso Not TypeOf src Is String Then Return DirectCast(src, IEnumerable)
            Return New Object() {}
        End Function

        Function Field(row As Object, name As String) As Object
            If String.IsNullOrEmpty(name) OrElse row Is Nothing Then Return Nothing
            If TypeOf row Is DataRowView Then
                Dim rv As DataRowView = DirectCast(row, DataRowView)
                Return If(rv.Row.Table.Columns.Contains(name), rv(name), Nothing)
            End If
            If TypeOf row Is DataRow Then
                Dim r As DataRow = DirectCast(row, DataRow)
                Return If(r.Table.Columns.Contains(name), r(name), Nothing)
            End If
            Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(name, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function
    End Module

End Namespace
