' Declares the delegate types behind the control's public events, and a private helper that builds
' a two-line tooltip for a grid cell. The helper looks up the data row behind a grid row handle.
' It reads the companion columns named after the cell's column with "_nom" and "_tol" appended.
' Any failure is logged and yields an empty string, so callers always get text back.
Imports System.ComponentModel.Design
Imports System.Data
Imports System.Security.Permissions
Imports System.Windows.Forms

Imports eltevik
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils


Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Most handlers take a sender and plain EventArgs. The row-click handlers carry DevExpress
    ''' RowClickEventArgs, and the mouse handlers carry Windows Forms MouseEventArgs so subscribers
    ''' get button and position data.
    ''' </summary>
    Public Delegate Sub ActivityList_InternalActivitySelectedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub ActivityList_MachineStoppedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub ActivityList_OrderFinishedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub ActivityList_UncodedStopsEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub BandedRowClickedEventHandler(ByVal sender As Object, ByVal e As RowClickEventArgs)
    Public Delegate Sub EndEditSettingsEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub FocusedColumnChangedEventHandler(ByVal sender As Object, ByVal e As FocusedColumnChangedEventArgs)
    Public Delegate Sub PriorityClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub RemoveRowClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub RowClickedEventHandler(ByVal sender As Object, ByVal e As RowClickEventArgs)
    Public Delegate Sub RowSelectedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub SF132QuantityClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub SF132TextClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub SF145_employee_sign_clickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub SF149QuantityClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub SF166QuantityClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub SettingsUpdatedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' This one and a few others, such as change_location_and_size, save_settings_dashboard and the
    ''' popup-menu pair, take no arguments at all, so subscribers get no sender.
    ''' </summary>
    Public Delegate Sub StartColumnSettingsEditEventHandler()
    Public Delegate Sub StartEditSettingsEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub StatusClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub avrs1ClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub avrs2ClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub avrs3ClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub avrs4ClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub change_location_and_sizeEventHandler()
    Public Delegate Sub dsClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub evtLH_PopupMenuClosingEventHandler()
    Public Delegate Sub evtLH_PopupMenuShowingEventHandler()
    Public Delegate Sub fsClickedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub mouse_downEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Delegate Sub mouse_moveEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Delegate Sub mouse_upEventHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Delegate Sub save_settings_dashboardEventHandler()
    Public Delegate Sub top_row_changedEventHandler(ByVal sender As Object, ByVal e As EventArgs)


    ''' <summary>
    ''' intRow is a grid row handle and strColumn_name is the base column name. For column "diam"
    ''' with diam_nom holding 5 and diam_tol holding DBNull, the result is "nom: 5", a new line,
    ''' then "tol: " with nothing after it.
    ''' </summary>
    Private Function Calculate5091OwnOverviewTooltip(intRow, strColumn_name) As String
        Calculate5091OwnOverviewTooltip = ""
        Try
            ' If the handle maps to no data row, ldrRow is Nothing and the next line throws. The
            ' catch below then logs it and the function returns "".
            Dim ldrRow As DataRow = gvGrid_view.GetDataRow(intRow)
            Dim strNom As String
            Dim strTol As String

            ' A missing companion column leaves strNom or strTol unassigned. String concatenation
            ' treats Nothing as empty, so that part of the tooltip is blank.
            If ldrRow.Table.Columns.Contains(strColumn_name & "_nom") Then
                strNom = IIf(IsDBNull(ldrRow.Item(strColumn_name & "_nom")), "", ldrRow.Item(strColumn_name & "_nom"))
            End If
            If ldrRow.Table.Columns.Contains(strColumn_name & "_tol") Then
                strTol = IIf(IsDBNull(ldrRow.Item(strColumn_name & "_tol")), "", ldrRow.Item(strColumn_name & "_tol"))
            End If


            ' The result is set only after both lookups succeed, so an exception leaves the
            ' initial empty string.
            Calculate5091OwnOverviewTooltip = "nom: " + strNom + vbNewLine + "tol: " + strTol
        Catch ex As Exception
            logg("Exception occured in ucOverviewTable - Calculate5091OwnOverviewTooltip, message: " + ex.Message)
        End Try
    End Function
End Class
