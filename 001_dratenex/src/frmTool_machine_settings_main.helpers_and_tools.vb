' Supports the machine-settings form with small list-item classes and two handlers that attach
' selected machines to, or detach them from, the currently chosen property. TextToId and
' TextToValue pair display text with a key, show the text, and compare by the key, so an item can
' be matched either by another item or by a raw key. Both handlers read the shared
' intSearched_property_record_no, where -1 means no property is chosen. They call the objwsAdmin
' service once per selected grid row and then reload both grids, even when some calls fail.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Html.Internal
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid.TSP
Imports DevExpress.XtraSpreadsheet.Model
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Web.Script.Serialization
Imports dratenex.DataAccessLayer

Partial Public Class frmTool_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    Private Class TextToId
        Public Text As String
        Public Id As Integer

        Sub New(ByVal Text As String, ByVal Id As Integer)
            Me.Text = Text
            Me.Id = Id
        End Sub
        Public Overrides Function ToString() As String
            ToString = Text
        End Function
        ''' <summary>
        ''' A TextToId is compared by its Id. Anything else whose ToString parses as an integer is
        ''' compared to Id by that number; any other type gives False.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is TextToId Then
                ' Two items are equal when their Ids match, whatever their Text; for example,
                ' TextToId("Lathe", 5) equals TextToId("Other", 5).
                Return DirectCast(obj, TextToId).Id = Id
            Else
                Dim intParsedId As Integer
                ' A raw key such as the string "5" or the integer 5 equals an item with Id 5.
                If Integer.TryParse(obj.ToString, intParsedId) Then
                    Return intParsedId = Id
                Else
                    Try
                        Return DirectCast(obj, TextToId).Id = Id
                    Catch ex As Exception
                        Return False
                    End Try
                End If
            End If
        End Function
    End Class

    Private Class TextToValue
        Public Text As String
        Public Value As String

        Sub New(ByVal Text As String, ByVal Value As String)
            Me.Text = Text
            Me.Value = Value
        End Sub
        Public Overrides Function ToString() As String
            ToString = Text
        End Function
        ''' <summary>
        ''' A string is compared directly with Value, and another TextToValue is compared by Value.
        ''' Anything else that fails the cast is compared with Value through its ToString, so "A"
        ''' equals TextToValue("Alpha", "A").
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is String Then
                Return obj.ToString = Value
            Else
                Try
                    Return DirectCast(obj, TextToValue).Value = Value
                Catch ex As Exception
                    Return obj.ToString = Value
                End Try
            End If
        End Function
    End Class

    ''' <summary>
    ''' Holds a view's top visible row index and focused row handle as one value.
    ''' </summary>
    Private Class GridScrollPosition
        Public topRowIndex As Integer
        Public focusedRowHandle As Integer

        Public Sub New(topRowIndex As Integer, focusedRowHandle As Integer)
            Me.topRowIndex = topRowIndex
            Me.focusedRowHandle = focusedRowHandle
        End Sub
    End Class


#Region "Property machine"
    Private Sub btnAdd_selected_tool_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_tool.Click
        Try
            ' The machine selection is checked before the property, so with neither chosen the
            ' user sees only the machine message.
            If gvAvailable_property_machines.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka maskiner du vill lägga på egenskapen.", MsgBoxStyle.Information, "Lägg till")
                Return
            ElseIf intSearched_property_record_no = -1 Then
                MsgBox("Var god välj vilken egenskap du vill använda.", MsgBoxStyle.Information, "Lägg till")
                Return
            Else
                ' VB's And does not short-circuit, so every selected row is still sent after a
                ' failure, and a single False keeps the result False. For example, three rows
                ' returning True, False, True give False, and all three calls are made.
                Dim blnSuccess As Boolean = True
                For Each rowHandle As Integer In gvAvailable_property_machines.GetSelectedRows
                    Dim dr As DataRowView = gvAvailable_property_machines.GetRow(rowHandle)
                    ' Rows that yield no DataRowView are skipped without affecting blnSuccess.
                    If dr Is Nothing = False Then
                        ' Adding sends the machine's machine_id from the available grid, together
                        ' with the chosen property's record number.
                        Dim strTool_machines_property_machine_id As String = dr("machine_id")
                        blnSuccess = blnSuccess And objwsAdmin.fensavo_create_tool_setting_tool_machine_property(StrCompany_id, StrCompany_key, strTool_machines_property_machine_id, intSearched_property_record_no)
                    End If
                Next

                ' The grids are reloaded before any warning appears, so they already show which
                ' rows were added.
                Load_available_and_selected_property_machines()

                If blnSuccess = False Then
                    MsgBox("Lyckades in lägga till alla valda maskiner på egenskapen.", MsgBoxStyle.Exclamation, "Lägga till")
                End If
            End If
        Catch ex As Exception
            ' Rows processed before the exception stay applied. The grids are still reloaded, and
            ' the same warning is shown as for a reported failure.
            logg("Exception in frmtool_settings_main - btnAdd_selected_tools_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Load_available_and_selected_property_machines()
            MsgBox("Lyckades in lägga till alla valda maskiner på egenskapen.", MsgBoxStyle.Exclamation, "Lägga till")
        End Try
    End Sub
    Private Sub btnRemove_selected_tool_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_tool.Click
        Try
            If gvSelected_property_machines.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka maskiner du vill ta bort från egenskapen.", MsgBoxStyle.Information, "Ta bort")
                Return
            ElseIf intSearched_property_record_no = -1 Then
                MsgBox("Var god välj vilken egenskap du vill använda.", MsgBoxStyle.Information, "Ta bort")
                Return
            Else
                Dim blnSuccess As Boolean = True
                For Each rowHandle As Integer In gvSelected_property_machines.GetSelectedRows
                    Dim dr As DataRowView = gvSelected_property_machines.GetRow(rowHandle)
                    If dr Is Nothing = False Then
                        ' Removal sends the record_no of the machine-property link row from the
                        ' selected grid, not the machine id.
                        Dim strTool_machines_id As Integer = dr("record_no")
                        blnSuccess = blnSuccess And objwsAdmin.fensavo_delete_tool_setting_tool_machine_property(StrCompany_id, StrCompany_key, strTool_machines_id)
                    End If
                Next

                Load_available_and_selected_property_machines()

                If blnSuccess = False Then
                    ' A False result here covers any row the service refused; the message suggests
                    ' some machines may still be in use.
                    MsgBox("Lyckades in ta bort alla valda maskiner. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
                End If
            End If
        Catch ex As Exception
            ' As with adding, earlier deletions remain, and the grids are refreshed before the
            ' warning.
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Load_available_and_selected_property_machines()
            MsgBox("Lyckades in ta bort alla valda maskiner. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
        End Try
    End Sub
#End Region

End Class
