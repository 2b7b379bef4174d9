' Stand-in for DevExpress XtraPivotGrid (namespace DevExpress.XtraPivotGrid; not served by any
' registry): PivotGridControl is a plain WinForms control that holds its data source, its fields
' (field name, area, area index, caption, format, binding), format rules and groups. It draws no
' pivot table; layout saving and export keep to what was set and write nothing.
Imports System.ComponentModel
Imports System.Data
Imports System.IO
Imports System.Windows.Forms

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Enum PivotGroupInterval
        [Default]
        [Date]
        DateDay
        DateDayOfWeek
        DateDayOfYear
        DateWeekOfMonth
        DateWeekOfYear
        DateMonth
        DateQuarter
        DateYear
        YearAge
        MonthAge
        WeekAge
        DayAge
        Alphabetical
        Numeric
        Hour
        Custom
        DateMonthYear
        DateQuarterYear
        Minute
        Second
        DateHour
        DateHourMinute
        DateHourMinuteSecond
    End Enum

    Public Enum PivotDataProcessingEngine
        [Default]
        Legacy
        LegacyOptimized
        Optimized
    End Enum

    Public Enum AllowHideFieldsType
        Never
        Always
        WhenCustomizationFormVisible
    End Enum

    Public Enum PivotSummaryType
        Count
        Sum
        Min
        Max
        Average
        StdDev
        StdDevp
        Var
        Varp
        Custom
    End Enum

    Public Class PivotGridControl
        Inherits System.Windows.Forms.Control
        Implements ISupportInitialize

        Private m_dataSource As Object

        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event FieldAreaChanged As PivotFieldEventHandler

        Public Sub New()
            Fields = New PivotGridFieldCollection(Me)
        End Sub

        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                m_dataSource = value
            End Set
        End Property

        Public Property DataMember As String = ""
        Public ReadOnly Property Fields As PivotGridFieldCollection
        Public ReadOnly Property FormatRules As New PivotGridFormatRuleCollection()
        Public ReadOnly Property Groups As New PivotGridGroupCollection()
        Public ReadOnly Property OptionsChartDataSource As New PivotGridOptionsChartDataSource()
        Public ReadOnly Property OptionsView As New PivotGridOptionsView()
        Public ReadOnly Property OptionsLayout As New PivotGridOptionsLayout()
        Public ReadOnly Property OptionsMenu As New PivotGridOptionsMenu()
        Public ReadOnly Property OptionsData As New PivotGridOptionsData()
        Public ReadOnly Property OptionsCustomization As New PivotGridOptionsCustomization()
        Public ReadOnly Property OptionsBehavior As New PivotGridOptionsBehavior()
        Public ReadOnly Property Appearance As New PivotGridAppearances()
        Public ReadOnly Property Prefilter As New PivotGridPrefilter()
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property IsCustomizationFormVisible As Boolean

        ''' Adds a field (in the filter area, hidden) for each column of the data source that has none.
        Public Sub RetrieveFields()
            RetrieveFields(PivotArea.FilterArea, False)
        End Sub

        Public Sub RetrieveFields(area As PivotArea, visible As Boolean)
            Dim list = ListBindingHelper.GetList(m_dataSource, DataMember)
            If list Is Nothing Then Return
            Dim idx = 0
            For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(list)
                If Fields(p.Name) Is Nothing Then
                    Dim f As New PivotGridField(p.Name, area)
                    f.Caption = p.DisplayName
                    f.Visible = visible
                    f.AreaIndex = idx
                    Fields.Add(f)
                    idx += 1
                End If
            Next
        End Sub

        Public Sub RefreshData()
        End Sub

        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub ShowCustomization()
            IsCustomizationFormVisible = True
        End Sub

        Public Sub HideCustomization()
            IsCustomizationFormVisible = False
        End Sub

        Public Sub SaveLayoutToStream(stream As Stream)
            Dim doc As New Xml.XmlDocument()
            Dim root = doc.CreateElement("XtraSerializer")
            doc.AppendChild(root)
            For Each f In Fields
                Dim el = doc.CreateElement("Field")
                el.SetAttribute("FieldName", f.FieldName)
                el.SetAttribute("Area", f.Area.ToString())
                el.SetAttribute("AreaIndex", f.AreaIndex.ToString())
                el.SetAttribute("Visible", f.Visible.ToString())
                root.AppendChild(el)
            Next
            doc.Save(stream)
        End Sub

        Public Sub SaveLayoutToStream(stream As Stream, options As DevExpress.Utils.OptionsLayoutBase)
            SaveLayoutToStream(stream)
        End Sub

        Public Sub SaveLayoutToXml(xmlFile As String)
            Using fs As New FileStream(xmlFile, FileMode.Create, FileAccess.Write)
                SaveLayoutToStream(fs)
            End Using
        End Sub

        Public Sub RestoreLayoutFromStream(stream As Stream)
        End Sub

        Public Sub RestoreLayoutFromStream(stream As Stream, options As DevExpress.Utils.OptionsLayoutBase)
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
        End Sub

        ' Export writes no file in this stand-in.
        Public Sub ExportToXls(filePath As String)
        End Sub
        Public Sub ExportToXls(filePath As String, options As Object)
        End Sub
        Public Sub ExportToXlsx(filePath As String)
        End Sub
        Public Sub ExportToXlsx(filePath As String, options As Object)
        End Sub
        Public Sub ExportToPdf(filePath As String)
        End Sub

        ' Right click: PopupMenuShowing handlers fill the menu (no field is under the cursor, as no
        ' field is drawn), and it is shown if it holds items.
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Right Then Return
            Dim args As New PopupMenuShowingEventArgs(Nothing, New DevExpress.Utils.Menu.DXPopupMenu())
            RaiseEvent PopupMenuShowing(Me, args)
            If args.Allow AndAlso args.Menu IsNot Nothing AndAlso args.Menu.Items.Count > 0 Then args.Menu.ShowPopup(Me, e.Location)
        End Sub

        Friend Sub OnFieldAreaChanged(field As PivotGridField)
            RaiseEvent FieldAreaChanged(Me, New PivotFieldEventArgs(field))
        End Sub
    End Class

    Public Class PivotGridField
        Inherits Component

        Private m_area As PivotArea = PivotArea.FilterArea
        Friend m_owner As PivotGridControl

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, area As PivotArea)
            Me.FieldName = fieldName
            m_area = area
        End Sub

        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property AreaIndex As Integer = -1
        Public Property Visible As Boolean = True
        Public Property UnboundFieldName As String = ""
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public Property UnboundExpression As String = ""
        Public Property DataBinding As DataBindingBase
        Public Property GroupInterval As PivotGroupInterval
        Public Property SummaryType As PivotSummaryType
        Public Property Width As Integer = 100
        Public Property SortOrder As PivotSortOrder
        Public Property Tag As Object
        Public ReadOnly Property CellFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property ValueFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property Options As New PivotGridFieldOptionsEx()
        Public ReadOnly Property Appearance As New PivotGridFieldAppearances()

        Public Property Area As PivotArea
            Get
                Return m_area
            End Get
            Set(value As PivotArea)
                If m_area = value Then Return
                m_area = value
                If m_owner IsNot Nothing Then
                    ' a field moved to another area goes to its end
                    AreaIndex = m_owner.Fields.Where(Function(f) f IsNot Me AndAlso f.Area = value AndAlso f.Visible).Count()
                    m_owner.OnFieldAreaChanged(Me)
                End If
            End Set
        End Property

        Public Sub SetAreaPosition(area As PivotArea, areaIndex As Integer)
            Dim changed = m_area <> area
            m_area = area
            Me.AreaIndex = areaIndex
            If changed AndAlso m_owner IsNot Nothing Then m_owner.OnFieldAreaChanged(Me)
        End Sub

        Public Overrides Function ToString() As String
            Return If(Caption <> "", Caption, FieldName)
        End Function
    End Class

    Public Enum PivotSortOrder
        Ascending
        Descending
    End Enum

    Public Class PivotGridFieldOptionsEx
        Public Property ShowUnboundExpressionMenu As Boolean
        Public Property AllowFilterBySummary As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowEdit As Boolean = True
        Public Property AllowDrag As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowGrandTotal As Boolean = True
        Public Property ShowTotals As Boolean = True
    End Class

    Public Class PivotGridFieldAppearances
        Public ReadOnly Property Cell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Value As New DevExpress.Utils.AppearanceObject()
    End Class

    ''' The fields of a pivot grid. Item(name) looks a field up by its field name (else its name).
    Public Class PivotGridFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of PivotGridField)

        Private ReadOnly m_owner As PivotGridControl

        Friend Sub New(owner As PivotGridControl)
            m_owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As PivotGridField
            Get
                For Each f In Me
                    If f.FieldName = fieldName Then Return f
                Next
                For Each f In Me
                    If f.Name = fieldName Then Return f
                Next
                Return Nothing
            End Get
        End Property

        Public Overloads Function Add(fieldName As String, area As PivotArea) As PivotGridField
            Dim f As New PivotGridField(fieldName, area)
            Add(f)
            Return f
        End Function

        Public Sub AddRange(fields As PivotGridField())
            For Each f In fields
                Add(f)
            Next
        End Sub

        Public Function GetFieldByName(name As String) As PivotGridField
            For Each f In Me
                If f.Name = name Then Return f
            Next
            Return Nothing
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            MyBase.InsertItem(index, item)
            item.m_owner = m_owner
        End Sub
    End Class

    Public MustInherit Class DataBindingBase
    End Class

    ''' Binds a field to a column of the data source.
    Public Class DataSourceColumnBinding
        Inherits DataBindingBase

        Public Sub New()
        End Sub

        Public Sub New(columnName As String)
            Me.ColumnName = columnName
        End Sub

        Public Sub New(columnName As String, groupInterval As PivotGroupInterval)
            Me.ColumnName = columnName
            Me.GroupInterval = groupInterval
        End Sub

        Public Property ColumnName As String = ""
        Public Property GroupInterval As PivotGroupInterval
    End Class

    Public Class ExpressionDataBinding
        Inherits DataBindingBase

        Public Sub New()
        End Sub

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub

        Public Property Expression As String = ""
    End Class

    Public Class PivotGridGroup
        Public ReadOnly Property Fields As New List(Of PivotGridField)
        Public Property Caption As String = ""

        Public Sub Add(field As PivotGridField)
            Fields.Add(field)
        End Sub

        Public Sub AddRange(fields As PivotGridField())
            Me.Fields.AddRange(fields)
        End Sub
    End Class

    Public Class PivotGridGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of PivotGridGroup)

        Public Sub AddRange(groups As PivotGridGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    ''' A conditional format rule of a pivot grid: kept, not drawn.
    Public Class PivotGridFormatRule
        Public Property Name As String = ""
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleBase
        Public Property Settings As FormatRuleSettings
        Public Property Enabled As Boolean = True
    End Class

    Public MustInherit Class FormatRuleSettings
    End Class

    Public Class FormatRuleFieldIntersectionSettings
        Inherits FormatRuleSettings
        Public Property Column As PivotGridField
        Public Property Row As PivotGridField
        Public Property ColumnName As String = ""
        Public Property RowName As String = ""
    End Class

    Public Class FormatRuleTotalTypeSettings
        Inherits FormatRuleSettings
        Public Property ApplyToCell As Boolean = True
        Public Property ApplyToTotalCell As Boolean
        Public Property ApplyToGrandTotalCell As Boolean
    End Class

    Public Class PivotGridFormatRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of PivotGridFormatRule)

        Public Sub AddRange(rules As PivotGridFormatRule())
            For Each r In rules
                Add(r)
            Next
        End Sub
    End Class

    ' A row of the data the pivot grid hands a chart: its argument text.
    Public Class PivotChartDataSourceRowItem
        Public Property Argument As Object
    End Class

    ' ---- options (they keep their values) ----

    Public Class PivotGridOptionsChartDataSource
        Public Property SelectionOnly As Boolean = True
        Public Property ProvideRowTotals As Boolean
        Public Property ProvideRowGrandTotals As Boolean
        Public Property ProvideRowCustomTotals As Boolean
        Public Property ProvideColumnTotals As Boolean
        Public Property ProvideColumnGrandTotals As Boolean
        Public Property ProvideColumnCustomTotals As Boolean
        Public Property ProvideDataByColumns As Boolean = True
        Public Property MaxAllowedSeriesCount As Integer = 10
        Public Property MaxAllowedPointCountInSeries As Integer = 100
    End Class

    Public Class PivotGridOptionsView
        Public Property ShowRowHeaders As Boolean = True
        Public Property ShowDataHeaders As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowFilterHeaders As Boolean = True
        Public Property ShowColumnTotals As Boolean = True
        Public Property ShowRowTotals As Boolean = True
        Public Property ShowColumnGrandTotals As Boolean = True
        Public Property ShowRowGrandTotals As Boolean = True
        Public Property AllowHtmlDrawHeaders As Boolean
        Public Property FilterCriteriaDisplayStyle As DevExpress.XtraEditors.FilterCriteriaDisplayStyle
    End Class

    Public Class PivotGridOptionsLayout
        Inherits DevExpress.Utils.OptionsLayoutBase
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property StoreFormatRules As Boolean
        Public Property StoreLayoutOptions As Boolean
        Public ReadOnly Property Columns As New DevExpress.XtraGrid.Views.Grid.OptionsColumnLayout()
    End Class

    Public Class PivotGridOptionsMenu
        Public Property EnableFormatRulesMenu As Boolean
        Public Property EnableFieldValueMenu As Boolean = True
        Public Property EnableHeaderMenu As Boolean = True
        Public Property EnableHeaderAreaMenu As Boolean = True
    End Class

    Public Class PivotGridOptionsData
        Public Property DataProcessingEngine As PivotDataProcessingEngine
        Public Property DataFieldUnboundExpressionMode As Integer
    End Class

    Public Class PivotGridOptionsCustomization
        Public Property AllowHideFields As AllowHideFieldsType = AllowHideFieldsType.Always
        Public Property AllowDrag As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowExpand As Boolean = True
    End Class

    Public Class PivotGridOptionsBehavior
        Public Property BestFitMode As Integer
    End Class

    Public Class PivotGridAppearances
        Public ReadOnly Property Cell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property FieldValue As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property FieldHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property TotalCell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property GrandTotalCell As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class PivotGridPrefilter
        Public Property Enabled As Boolean = True
        Public Property CriteriaString As String = ""
    End Class

    ' ---- event arguments ----

    Public Class PivotFieldEventArgs
        Inherits EventArgs

        Public Sub New(field As PivotGridField)
            Me.Field = field
        End Sub

        Public ReadOnly Property Field As PivotGridField
    End Class
    Public Delegate Sub PivotFieldEventHandler(sender As Object, e As PivotFieldEventArgs)

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Public Sub New(field As PivotGridField, menu As DevExpress.Utils.Menu.DXPopupMenu)
            Me.Field = field
            Me.Menu = menu
        End Sub

        Public ReadOnly Property Field As PivotGridField
        Public Property Menu As DevExpress.Utils.Menu.DXPopupMenu
        Public Property Allow As Boolean = True
    End Class
    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

End Namespace
