' Stand-in for DevExpress XtraGrid grid view (namespace DevExpress.XtraGrid.Views.Grid; not served by
' any registry): GridView shows its columns over the bound rows in the grid control's DataGridView
' and raises RowClick/RowCellClick from the user's clicks and RowStyle/RowCellStyle when a cell is
' formatted; hit tests find the row and column under a point; a right click raises
' PopupMenuShowing and shows the menu its handlers filled. Options and appearances keep their
' values (odd-row colour and fonts are shown); groups are kept as settings, not drawn.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum GridBestFitMode
        [Default]
        Fast
        Full
    End Enum

    Public Enum GridMenuType
        User
        Summary
        Column
        Group
        Row
        AutoFilter
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Class GridView
        Inherits ColumnView

        Private m_customizationForm As CustomizationForm

        Public Event RowClick As RowClickEventHandler
        Public Event RowCellClick As RowCellClickEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
        Public Event CustomRowCellEditForEditing As CustomRowCellEditEventHandler
        Public Event CustomDrawGroupRow As RowObjectCustomDrawEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event ShowCustomizationForm As EventHandler
        Public Event HideCustomizationForm As EventHandler
        Public Event CustomizationFormSearch As CustomizationFormSearchEventHandler
        Public Event CalcRowHeight As RowHeightEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ownerGrid As GridControl)
            GridControl = ownerGrid
        End Sub

        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public ReadOnly Property AppearancePrint As New GridViewAppearances()
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property HorzScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property RowHeight As Integer = -1
        Public Property UserCellPadding As Padding
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property GroupFormat As String = "{0}: [#image]{1} {2}"
        Public Property BestFitMaxRowCount As Integer = -1
        Public Property GroupPanelText As String = ""
        Public Property NewItemRowText As String = ""

        Public Sub BestFitColumns()
            For Each c In VisibleColumns
                c.Width = c.GetBestWidth()
            Next
        End Sub

        Public Sub BestFitColumns(applyAutoWidth As Boolean)
            BestFitColumns()
        End Sub

        Public Sub ExpandAllGroups()
        End Sub

        Public Sub CollapseAllGroups()
        End Sub

        Public Function GetGroupRowValue(rowHandle As Integer) As Object
            Return Nothing
        End Function

        Public Function GetGroupRowValue(rowHandle As Integer, column As GridColumn) As Object
            Return Nothing
        End Function

        Public Sub ShowFindPanel()
            IsFindPanelVisible = True
        End Sub

        Public Sub HideFindPanel()
            IsFindPanelVisible = False
        End Sub

        Public Property IsFindPanelVisible As Boolean

        Public ReadOnly Property CustomizationForm As CustomizationForm
            Get
                Return m_customizationForm
            End Get
        End Property

        Public Sub ShowCustomization()
            If m_customizationForm Is Nothing Then m_customizationForm = New CustomizationForm()
            RaiseEvent ShowCustomizationForm(Me, EventArgs.Empty)
        End Sub

        Public Sub HideCustomization()
            If m_customizationForm Is Nothing Then Return
            m_customizationForm = Nothing
            RaiseEvent HideCustomizationForm(Me, EventArgs.Empty)
        End Sub

        Public Sub ColumnsCustomization()
            ShowCustomization()
        End Sub

        Public Sub DestroyCustomization()
            HideCustomization()
        End Sub

        ''' The row and column under a point of the grid control.
        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim hi As New GridHitInfo()
            hi.HitPoint = pt
            If m_grid Is Nothing OrElse m_grid.MainView IsNot Me Then Return hi
            Dim g = m_grid.Grid
            Dim t = g.HitTest(pt.X - g.Left, pt.Y - g.Top)
            If t.ColumnIndex >= 0 AndAlso t.ColumnIndex < g.Columns.Count Then hi.Column = TryCast(g.Columns(t.ColumnIndex).Tag, GridColumn)
            Select Case t.Type
                Case DataGridViewHitTestType.Cell
                    hi.RowHandle = t.RowIndex
                    hi.HitTest = GridHitTest.RowCell
                Case DataGridViewHitTestType.RowHeader
                    hi.RowHandle = t.RowIndex
                    hi.HitTest = GridHitTest.RowIndicator
                Case DataGridViewHitTestType.ColumnHeader
                    hi.HitTest = GridHitTest.Column
                Case DataGridViewHitTestType.TopLeftHeader
                    hi.HitTest = GridHitTest.ColumnPanel
                Case DataGridViewHitTestType.HorizontalScrollBar
                    hi.HitTest = GridHitTest.HScrollBar
                Case DataGridViewHitTestType.VerticalScrollBar
                    hi.HitTest = GridHitTest.VScrollBar
                Case Else
                    hi.HitTest = If(g.ClientRectangle.Contains(pt.X - g.Left, pt.Y - g.Top), GridHitTest.EmptyRow, GridHitTest.None)
            End Select
            Return hi
        End Function

        Public Function CalcHitInfo(x As Integer, y As Integer) As GridHitInfo
            Return CalcHitInfo(New Point(x, y))
        End Function

        ''' The rows now on screen.
        Public Function GetViewInfo() As GridViewInfo
            Dim vi As New GridViewInfo(Me)
            Dim first = TopRowIndex
            Dim count = 0
            If m_grid IsNot Nothing AndAlso m_grid.MainView Is Me AndAlso m_grid.Grid.Rows.Count > 0 Then
                count = m_grid.Grid.DisplayedRowCount(False)
            End If
            If count <= 0 Then count = Math.Max(0, Math.Min(RowCount - first, 20))
            For h = first To Math.Min(RowCount, first + count) - 1
                vi.RowsInfo.Add(New GridRowInfo(h))
            Next
            Return vi
        End Function

        Friend Overrides Sub RaiseRowClick(rowHandle As Integer, column As GridColumn, button As MouseButtons, clicks As Integer, location As Point)
            Dim hi = CalcHitInfo(location)
            Dim ce As New RowCellClickEventArgs(New DevExpress.Utils.DXMouseEventArgs(button, clicks, location.X, location.Y, 0), rowHandle, column, GetRowCellValue(rowHandle, column))
            RaiseEvent RowCellClick(Me, ce)
            RaiseEvent RowClick(Me, New RowClickEventArgs(New DevExpress.Utils.DXMouseEventArgs(button, clicks, location.X, location.Y, 0), rowHandle, hi))
        End Sub

        ''' Right click: a column header gets the column menu, a row gets none of its own; the
        ''' PopupMenuShowing handlers fill it, and it is shown if it holds items.
        Friend Overrides Sub ShowContextMenu(location As Point)
            Dim hi = CalcHitInfo(location)
            Dim menuType = GridMenuType.User
            Dim menu As DevExpress.XtraGrid.Menu.GridViewMenu = Nothing
            If hi.InColumnPanel Then
                menuType = GridMenuType.Column
                menu = New DevExpress.XtraGrid.Menu.GridViewColumnMenu(Me) With {.Column = hi.Column}
            ElseIf hi.InRow Then
                menuType = GridMenuType.Row
            End If
            Dim e As New PopupMenuShowingEventArgs(menuType, menu, hi)
            RaiseEvent PopupMenuShowing(Me, e)
            If e.Allow AndAlso e.Menu IsNot Nothing AndAlso e.Menu.Items.Count > 0 AndAlso m_grid IsNot Nothing Then e.Menu.ShowPopup(m_grid, location)
        End Sub

        ''' Odd-row colour and fonts of the view's appearances, on the DataGridView.
        Friend Overrides Sub ApplyViewStyle(g As DataGridView)
            If OptionsView.EnableAppearanceOddRow AndAlso Not Appearance.OddRow.BackColor.IsEmpty Then
                g.AlternatingRowsDefaultCellStyle.BackColor = Appearance.OddRow.BackColor
            Else
                g.AlternatingRowsDefaultCellStyle.BackColor = Color.Empty
            End If
            If Appearance.Row.Options.UseFont Then g.DefaultCellStyle.Font = Appearance.Row.Font
            If Appearance.HeaderPanel.Options.UseFont Then g.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
            ' Rows and headers RowHeight / ColumnPanelRowHeight high, or (-1) as high as their fonts
            ' need, as the grid sizes them (a DataGridView under Mono draws no text that overflows:
            ' a row needs the text's measured height and 4 more).
            Dim h As Integer = If(RowHeight > 0, RowHeight, TextRenderer.MeasureText("Ag", g.DefaultCellStyle.Font).Height + 4)
            g.RowTemplate.Height = h
            For Each r As DataGridViewRow In g.Rows
                r.Height = h
            Next
            g.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            g.ColumnHeadersHeight = If(ColumnPanelRowHeight > 0, ColumnPanelRowHeight, g.ColumnHeadersDefaultCellStyle.Font.Height + 4)
            If Not Appearance.SelectedRow.BackColor.IsEmpty Then g.DefaultCellStyle.SelectionBackColor = Appearance.SelectedRow.BackColor
        End Sub

        ''' Colours a cell as RowStyle and RowCellStyle handlers set.
        Friend Overrides Sub ApplyCellStyle(rowHandle As Integer, column As GridColumn, style As DataGridViewCellStyle)
            Dim ra As New DevExpress.Utils.AppearanceObject()
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, ra))
            Dim ca As New DevExpress.Utils.AppearanceObject()
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, GetRowCellValue(rowHandle, column), ca))
            Dim list As New List(Of DevExpress.Utils.AppearanceObject)
            For Each fr In FormatRules
                Dim rv = TryCast(fr.Rule, DevExpress.XtraEditors.FormatConditionRuleValue)
                If rv Is Nothing OrElse fr.Column Is Nothing OrElse Not fr.Enabled Then Continue For
                Dim target = If(fr.ColumnApplyTo, fr.Column)
                If (fr.ApplyToRow OrElse target Is column) AndAlso rv.IsFit(GetRowCellValue(rowHandle, fr.Column)) Then list.Add(rv.Appearance)
            Next
            list.Add(ra)
            list.Add(ca)
            For Each a In list
                If a.BackColor <> Color.Empty Then style.BackColor = a.BackColor
                If a.ForeColor <> Color.Empty Then style.ForeColor = a.ForeColor
            Next
        End Sub
    End Class

    Public Class CustomizationForm
        Inherits DevExpress.XtraEditors.Customization.CustomizationFormBase
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
        Public Property Location As Point
        Public Property Size As Size
    End Class

    ' ---- options (they keep their values) ----

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property EnableAppearanceOddRow As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property ColumnAutoWidth As Boolean = True
        Public Property RowAutoHeight As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ColumnHeaderAutoHeight As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property BestFitMode As GridBestFitMode
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowHorizontalLines As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowVerticalLines As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowBands As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property ShowPreview As Boolean
        Public Property AllowCellMerge As Boolean
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property NewItemRowPosition As NewItemRowPosition
    End Class

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowDeleteRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowPixelScrolling As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AutoExpandAllGroups As Boolean
        Public Property KeepGroupExpandedOnSorting As Boolean = True
        Public Property KeepFocusedRowOnUpdate As Boolean = True
        Public Property AutoUpdateTotalSummary As Boolean = True
        Public Property AllowIncrementalSearch As Boolean
        Public Property EditorShowMode As DevExpress.Utils.EditorShowMode
        Public Property ImmediateUpdateRowPosition As Boolean = True
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property FocusLeaveOnTab As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property ShowCheckBoxSelectorInColumnHeader As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property UseIndicatorForSelection As Boolean = True
        Public Property InvertSelection As Boolean
        Public Property CheckBoxSelectorColumnWidth As Integer
    End Class

    Public Class OptionsLayoutGrid
        Inherits DevExpress.Utils.OptionsLayoutBase
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property StoreFormatRules As Boolean
        Public Property StoreDataSettings As Boolean = True
        Public Property StoreVisualOptions As Boolean = True
        Public ReadOnly Property Columns As New OptionsColumnLayout()
    End Class

    Public Class OptionsColumnLayout
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property StoreLayout As Boolean = True
        Public Property RemoveOldColumns As Boolean = True
        Public Property AddNewColumns As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property ShowConditionalFormattingItem As Boolean
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property ShowGroupSummaryEditorItem As Boolean
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowFooterItem As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowSort As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property CustomizationFormSearchBoxVisible As Boolean
        Public Property AllowChangeColumnParent As Boolean
        Public Property AllowBandMoving As Boolean = True
        Public Property AllowBandResizing As Boolean = True
        Public Property ShowBandsInCustomizationForm As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property AutoWidth As Boolean = True
        Public Property EnableAppearanceOddRow As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property UsePrintStyles As Boolean = True
    End Class

    Public Class GridOptionsClipboard
        Public Property AllowCopy As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowTxtFormat As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property CopyColumnHeaders As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    ''' The appearances of a grid view's parts.
    Public Class GridViewAppearances
        Public ReadOnly Property Row As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property OddRow As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property EvenRow As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property FocusedRow As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property FocusedCell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property SelectedRow As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HideSelectionRow As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property GroupPanel As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property GroupRow As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property FooterPanel As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property GroupFooter As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Empty As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ViewCaption As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property BandPanel As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Preview As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property TopNewRow As New DevExpress.Utils.AppearanceObject()
    End Class

    ' ---- event arguments ----

    Public Class RowClickEventArgs
        Inherits DevExpress.Utils.DXMouseEventArgs

        Public Sub New(e As MouseEventArgs, rowHandle As Integer, hitInfo As GridHitInfo)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
            Me.HitInfo = hitInfo
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property HitInfo As GridHitInfo
    End Class
    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)

    Public Class RowCellClickEventArgs
        Inherits DevExpress.Utils.DXMouseEventArgs

        Public Sub New(e As MouseEventArgs, rowHandle As Integer, column As GridColumn, cellValue As Object)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
    End Class
    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)

    Public Class RowStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, appearance As DevExpress.Utils.AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property HighPriority As Boolean
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As DevExpress.Utils.AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
    End Class
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class CustomRowCellEditEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, repositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.RepositoryItem = repositoryItem
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public Property RepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class
    Public Delegate Sub CustomRowCellEditEventHandler(sender As Object, e As CustomRowCellEditEventArgs)

    Public Class RowHeightEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, rowHeight As Integer)
            Me.RowHandle = rowHandle
            Me.RowHeight = rowHeight
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public Property RowHeight As Integer
    End Class
    Public Delegate Sub RowHeightEventHandler(sender As Object, e As RowHeightEventArgs)

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Public Sub New(menuType As GridMenuType, menu As DevExpress.XtraGrid.Menu.GridViewMenu, hitInfo As GridHitInfo)
            Me.MenuType = menuType
            Me.Menu = menu
            Me.HitInfo = hitInfo
        End Sub

        Public ReadOnly Property MenuType As GridMenuType
        Public Property Menu As DevExpress.XtraGrid.Menu.GridViewMenu
        Public ReadOnly Property HitInfo As GridHitInfo
        Public Property Allow As Boolean = True
        Public ReadOnly Property Point As Point
            Get
                Return If(HitInfo Is Nothing, Point.Empty, HitInfo.HitPoint)
            End Get
        End Property
    End Class
    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    Public Class CustomizationFormSearchEventArgs
        Inherits EventArgs
        Public Property SearchText As String = ""
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub CustomizationFormSearchEventHandler(sender As Object, e As CustomizationFormSearchEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Menu

    ''' The grid's context menu.
    Public Class GridViewMenu
        Inherits DevExpress.Utils.Menu.DXPopupMenu

        Public Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
            Me.View = view
        End Sub

        Public ReadOnly Property View As DevExpress.XtraGrid.Views.Grid.GridView
    End Class

    Public Class GridViewColumnMenu
        Inherits GridViewMenu

        Public Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
            MyBase.New(view)
        End Sub

        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
    End Class

End Namespace
