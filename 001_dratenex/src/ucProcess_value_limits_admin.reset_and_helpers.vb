' Resets the process value limits admin control and keeps its grids in step with the selected
' machine. reset_form clears the control, reloads each lookup list and grid in a fixed sequence,
' then translates the form. restore_xml_settings applies a fixed column layout to the limits grid.
' The two nested classes pair display text with an integer id or a string value so combo boxes can
' show one and match on the other.
Imports System.Windows.Forms
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts
Imports dratenex.modShared
Partial Public Class ucProcess_value_limits_admin
    Inherits System.Windows.Forms.UserControl

    Private Sub cbxMachine_id_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxMachine_id.SelectedIndexChanged
        Try
            ' Each grid reloads only when ds_is_valid accepts its dataset, so a machine change
            ' before that dataset is loaded leaves it untouched.
            If ds_is_valid(dsProcess_values) Then load_process_values(False)
            If ds_is_valid(dsAlarms) Then load_alarms(False)
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - cbxMachine_id_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub restore_xml_settings()
        Try
            logg("restore xml settings")
            Dim master As GridView = CType(gcLimits.ViewCollection(0), GridView)

            ' All columns are hidden first so only the columns named below end up shown.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLimits.Columns
                col.Visible = False
            Next

            ' Each column is placed at VisibleIndex 0 in turn, which pushes the earlier ones
            ' right, so the final order is the reverse of this list: description first, then
            ' machine_id, part_type_id and so on, ending with process_value_group_description.
            gvLimits.Columns.Item("process_value_group_description").Visible = True
            gvLimits.Columns.Item("process_value_group_description").VisibleIndex = 0
            gvLimits.Columns.Item("process_value_group_code").Visible = True
            gvLimits.Columns.Item("process_value_group_code").VisibleIndex = 0
            gvLimits.Columns.Item("lower_alarm_limit").Visible = True
            gvLimits.Columns.Item("lower_alarm_limit").VisibleIndex = 0
            gvLimits.Columns.Item("upper_alarm_limit").Visible = True
            gvLimits.Columns.Item("upper_alarm_limit").VisibleIndex = 0
            gvLimits.Columns.Item("lower_reasonable_limit").Visible = True
            gvLimits.Columns.Item("lower_reasonable_limit").VisibleIndex = 0
            gvLimits.Columns.Item("upper_reasonable_limit").Visible = True
            gvLimits.Columns.Item("upper_reasonable_limit").VisibleIndex = 0
            gvLimits.Columns.Item("nominal_value").Visible = True
            gvLimits.Columns.Item("nominal_value").VisibleIndex = 0
            gvLimits.Columns.Item("tool_id").Visible = True
            gvLimits.Columns.Item("tool_id").VisibleIndex = 0
            gvLimits.Columns.Item("part_type_description").Visible = True
            gvLimits.Columns.Item("part_type_description").VisibleIndex = 0
            gvLimits.Columns.Item("part_type_id").Visible = True
            gvLimits.Columns.Item("part_type_id").VisibleIndex = 0
            gvLimits.Columns.Item("machine_id").Visible = True
            gvLimits.Columns.Item("machine_id").VisibleIndex = 0
            gvLimits.Columns.Item("description").Visible = True
            gvLimits.Columns.Item("description").VisibleIndex = 0

            ' With auto width off, BestFitColumns sizes each column to its content, and the grid
            ' can scroll sideways instead of squeezing columns.
            gvLimits.OptionsView.ColumnAutoWidth = False
            gvLimits.BestFitColumns()
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - restore_xml_layout, message: " & ex.Message)
        End Try
    End Sub


    Public Sub reset_form()

        ' There is no Try here, so an exception from any load stops the remaining steps and passes
        ' to the caller.
        clear()
        load_machines()
        load_tools()
        load_alarms(True)
        load_parts()
        load_part_type()
        load_process_values(True)
        load_limits(False)
        load_actions()
        load_value_groups()
        translate_form()

        tbxDescription.Focus()

    End Sub


    ''' <summary>
    ''' Combo box item that displays Text and compares equal by Id, either to another TextToId or to
    ''' a value convertible to an integer.
    ''' </summary>
    Private Class TextToId
        Public Text As String
        Public Id As Integer
        Public Sub New(ByVal Text As String, ByVal Id As Integer)
            Me.Text = Text
            Me.Id = Id
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            ' This will fail when combobox object itself is checked against for equality
            Try
                ' Example with Id 5: Equals(5) fails this cast, falls to CInt(5) = 5 and returns
                ' True; Equals("abc") fails both conversions and returns False.
                Return CType(obj, TextToId).Id = Id
            Catch
                Try
                    Return CInt(obj) = Id
                Catch
                    Return False
                End Try
            End Try
        End Function

    End Class

    Private Class TextToValue
        Public Text As String
        Public Value As String

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            ' Matches when the argument's text equals Value, for example "A1" against Value "A1";
            ' another TextToValue compares through its display Text, and anything else falls back
            ' to reference equality.
            If obj.ToString.Equals(Value) Then Return True
            Return MyBase.Equals(obj)
        End Function
    End Class

End Class
