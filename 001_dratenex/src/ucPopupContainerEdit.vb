' Pairs a DevExpress PopupContainerEdit with a grid in its popup, where the user ticks rows
' through a Boolean "selection" column. AddData must run first: it binds the table, adds that
' column and records the code column name, which the Value setter and UpdateSelection both rely
' on. The Popup, CloseUp and Closed handlers rebuild the editor text from the ticked rows as codes
' joined by ", ". The Value property converts between that ", " display form and
' clsReports.strMultiSelectSplitString in both directions.
Imports DevExpress.Accessibility
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Public Class ucPopupContainerEdit

    ''' <summary>
    ''' Column whose values identify the ticked rows. It is set by AddData and stays empty until
    ''' then.
    ''' </summary>
    Dim codeFieldName As String = ""
    Dim ttTranslate As Translate_Tables

    ''' <summary>
    ''' Gets or sets the value.
    ''' </summary>
    ''' <value>
    ''' The value.
    ''' </value>
    Public Property Value As String
        Get
            If pcePopupContainerEdit.EditValue Is Nothing Then Return ""
            ' Converts the displayed ", " separator back to the split string that callers expect.
            Return pcePopupContainerEdit.EditValue.ToString.Replace(", ", clsReports.strMultiSelectSplitString)
        End Get
        Set(ByVal value As String)
            ' If S is the split string, setting "ASB" displays "A, B", ticks rows A and B and
            ' unticks every other row.
            pcePopupContainerEdit.EditValue = value.Replace(clsReports.strMultiSelectSplitString, ", ")
            Dim values() As String = Split(value, clsReports.strMultiSelectSplitString)
            Dim selectedValues As New List(Of String)
            If Not values Is Nothing AndAlso values.Length > 0 Then
                For Each code As String In values
                    selectedValues.Add(code)
                Next
            End If
            Dim mGVu As GridView = popupgc.MainView

            Dim b As Boolean = False
            ' Every grid row is rewritten, so any tick left from earlier is cleared unless its
            ' code is in the new list.
            For d As Integer = 0 To mGVu.RowCount - 1
                Dim selection As Boolean = mGVu.GetRowCellValue(d, "selection")
                Dim code As String = mGVu.GetRowCellValue(d, codeFieldName)
                b = False
                If selectedValues.Contains(code) Then
                    b = True
                End If
                mGVu.SetRowCellValue(d, "selection", b)
            Next
        End Set
    End Property

    ''' <summary>
    ''' DataSet from the latest AddData call. The grid is bound to one of its tables.
    ''' </summary>
    Dim localDs As System.Data.DataSet
    ''' <summary>
    ''' Adds the data.
    ''' </summary>
    ''' <param name="dataObject">The data object.</param>
    Public Sub AddData(ByVal dataObject As clsData)
        localDs = dataObject.getData
        codeFieldName = dataObject.codeName

        If Not localDs Is Nothing AndAlso localDs.Tables.Count > 0 Then
            ' Removing and re-adding the column resets every row to the False default, so a reload
            ' starts with nothing ticked.
            If localDs.Tables.Item(dataObject.dataTableName).Columns.Contains("selection") Then localDs.Tables.Item(dataObject.dataTableName).Columns.Remove("selection")
            Dim newCol As New DataColumn("selection", GetType(Boolean))
            newCol.DefaultValue = False
            localDs.Tables.Item(dataObject.dataTableName).Columns.Add(newCol)

            popupgc.DataSource = localDs.Tables.Item(dataObject.dataTableName)
            ' All columns get translated captions and are first hidden. Only "selection" stays
            ' editable, so ticking is the only edit a user can make.
            For Each col As GridColumn In DirectCast(popupgc.MainView, GridView).Columns
                col.Caption = ttTranslate.translate(col.FieldName)
                col.Visible = False
                If Not col.FieldName = "selection" Then col.OptionsColumn.AllowEdit = False
            Next
            ' Shows exactly three columns, in this order: selection, code, description.
            DirectCast(popupgc.MainView, GridView).Columns("selection").Visible = True
            DirectCast(popupgc.MainView, GridView).Columns(dataObject.codeName).Visible = True
            DirectCast(popupgc.MainView, GridView).Columns(dataObject.descriptionName).Visible = True

            DirectCast(popupgc.MainView, GridView).Columns("selection").VisibleIndex = 0
            DirectCast(popupgc.MainView, GridView).Columns(dataObject.codeName).VisibleIndex = 1
            DirectCast(popupgc.MainView, GridView).Columns(dataObject.descriptionName).VisibleIndex = 2
        End If
    End Sub


    ''' <summary>
    ''' Initializes a new instance of the <see cref="ucPopupContainerEdit"/> class.
    ''' </summary>
    ''' <param name="name">The name.</param>
    Public Sub New(name As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try
            ' AddData uses these translations for column captions, so they are loaded before any
            ' data arrives.
            ttTranslate = New Translate_Tables
            ttTranslate.load_translation()
            Me.Name = name
            pcePopupContainerEdit.Name = name
            pcePopupContainerEdit.Dock = DockStyle.Fill

            pcePopupContainerEdit.Properties.AutoHeight = False

            pcePopupContainerEdit.Margin = New Padding(0)
            ' Attaching the handlers keeps the editor text in step with the ticks whenever the
            ' popup opens or closes.
            pcePopupContainerEdit.Properties.PopupControl = PopupContainerControl1
            AddHandler pcePopupContainerEdit.Properties.Popup, AddressOf Properties_Popup
            AddHandler pcePopupContainerEdit.Properties.CloseUp, AddressOf Properties_PopupClosed
            AddHandler pcePopupContainerEdit.Properties.Closed, AddressOf Properties_PopupClosed
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - getGridLookupEdit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub Properties_Popup(ByVal sender As Object, ByVal e As EventArgs)
        Dim editor As PopupContainerEdit = TryCast(sender, PopupContainerEdit)
        ' ShowPopup is called only when the popup is not already open, so it is not reopened while
        ' showing.
        If Not editor.IsPopupOpen Then
            editor.ShowPopup()
        End If
        UpdateSelection(editor, popupgc.MainView)
    End Sub
    Private Sub Properties_PopupClosed(ByVal sender As Object, ByVal e As EventArgs)
        Dim editor As PopupContainerEdit = TryCast(sender, PopupContainerEdit)
        ' The find filter is cleared on close so that the next opening shows all rows again.
        TryCast(popupgc.MainView, GridView).ClearFindFilter()
        UpdateSelection(editor, popupgc.MainView)
    End Sub
    Private Sub UpdateSelection(ByRef edit As PopupContainerEdit, ByVal view As GridView)
        Try
            Dim b As String = ""
            ' Builds the text in grid row order. With rows A and C ticked and B unticked, the
            ' result is "A, C".
            For d As Integer = 0 To view.RowCount - 1
                Dim selection As Boolean = view.GetRowCellValue(d, "selection")
                Dim code As String = view.GetRowCellValue(d, codeFieldName)
                If selection Then
                    If Not String.IsNullOrEmpty(b) Then b &= ", "
                    b &= code
                End If
            Next

            ' EditValue and Text are both set, so the stored value and the displayed text agree.
            edit.EditValue = b
            edit.Text = b
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - UpdateSelection, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub GridView1_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        ' Writes the new value while the cell is still changing, so a tick takes effect as soon as
        ' it is clicked rather than when the edit is committed. Only "selection" is editable, so
        ' e.Value belongs to that column.
        TryCast(sender, GridView).SetRowCellValue(e.RowHandle, "selection", e.Value)
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
    End Sub

    Public Sub ClearSelection()
        Try
            ' Unticks every row, then empties the editor, leaving the control as it was just after
            ' AddData.
            For d As Integer = 0 To GridView1.RowCount - 1
                GridView1.SetRowCellValue(d, "selection", 0)
            Next

            Dim b As String = ""

            pcePopupContainerEdit.EditValue = b
            pcePopupContainerEdit.Text = b
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - UpdateSelection, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Adds the filter.
    ''' </summary>
    ''' <param name="filter">The filter.</param>
    Public Sub AddFilter(ByVal filter As String)
        Try
            ' The filter is a DevExpress criteria string that limits which rows the popup grid
            ' shows. If it cannot be applied, the error is logged and the previous filter stays.
            GridView1.ActiveFilterString = filter
        Catch ex As Exception
            logg("Exception in clsReportSelectionFactory - UpdateSelection, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
