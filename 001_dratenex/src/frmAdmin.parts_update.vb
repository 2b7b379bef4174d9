' Handles the admin form's parts update button: it checks the part fields, converts them to
' numbers, and saves the part through save_parts. Each numeric text box is converted in its own
' Try block, so one bad value is logged, sent to Bugsnag and set to zero without stopping the
' other conversions. After that, a range check decides the path. Valid values are saved, then the
' form is cleared and the grid reloaded while the user's row and scroll position are kept. Invalid
' values bring up a translated message naming one failing field.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports dratenex.modSerialMessages
Imports Newtonsoft.Json
Imports DevExpress.Charts.Native
Imports System.Data.SqlClient
Imports dratenex.modBrain
Imports System.Math
Imports System.IO.Ports
Imports DevExpress.XtraEditors
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports DevExpress.Utils.About
Imports Bugsnag
Imports dratenex.modBugsnag
Imports Microsoft.Office.Interop.Excel
Imports OpcLabs.EasyOpc.DataAccess
Imports dotnetCHARTING.WinForms

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Removes every single quote and leaves other characters alone, so "O'Brien" becomes "OBrien".
    ''' </summary>
    Public Function strip_bad_sql_characters_for_text(strThe_string As String) As String
        Return Replace(strThe_string, "'", "")
    End Function

    Private Sub btnParts_update_Click(sender As Object, e As EventArgs) Handles btnParts_update.Click
        Try
            'do we have enough data
            If txtParts_op_name.Text <> "" And txtParts_part_description.Text <> "" And IsNumeric(txtParts_op_no.Text) And txtParts_part_no.Text <> "" Then
                Dim my_op_no As Integer
                Try
                    ' The text is converted to Integer implicitly. A value that passes IsNumeric
                    ' but overflows Integer, such as "99999999999", throws here and falls back to
                    ' 0, which the range check below then rejects.
                    my_op_no = txtParts_op_no.Text
                Catch ex As Exception
                    my_op_no = 0
                End Try
                Dim dblPlanned_setup_time As Double
                Dim dblPlanned_speed As Double
                Dim dblPlanned_unit_time As Double
                Dim dblQuantity_per_cycle As Double
                Try
                    logg("Exception occurred in btnParts_update,txtParts_planned_setup_time BEFORE conversion [" + txtParts_planned_setup_time.Text + "] ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' Dots become commas before conversion, so "1.5" reaches StringToDouble as
                    ' "1,5". The changed text is written back to the text box, so the user sees
                    ' the comma form afterwards.
                    txtParts_planned_setup_time.Text = txtParts_planned_setup_time.Text.Replace(".", ",")
                    logg("Exception occurred in btnParts_update,txtParts_planned_setup_time AFTER conversion [" + txtParts_planned_setup_time.Text + "] ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    dblPlanned_setup_time = StringToDouble(txtParts_planned_setup_time.Text)
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbCrLf + "dblPlanned_setup_time [" + dblPlanned_setup_time.ToString + "], (then set to 0)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                    ' Setup time is the only value allowed to be zero by the check below, so a
                    ' failed setup-time conversion still passes validation and saves as 0.
                    dblPlanned_setup_time = 0
                End Try
                Try
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed BEFORE conversion [" + txtParts_planned_speed.Text + "] ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    txtParts_planned_speed.Text = txtParts_planned_speed.Text.Replace(".", ",")
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed AFTER conversion [" + txtParts_planned_speed.Text + "] ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    dblPlanned_speed = StringToDouble(txtParts_planned_speed.Text)
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbCrLf + "dblPlanned_speed [" + dblPlanned_speed.ToString + "], (then set to 0)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                    ' A zero speed fails the strictly positive check below, so a failed conversion
                    ' here blocks the save and produces the speed error message.
                    dblPlanned_speed = 0
                End Try
                Try
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed BEFORE conversion [" + txtParts_planned_unit_time.Text + "] ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    txtParts_planned_unit_time.Text = txtParts_planned_unit_time.Text.Replace(".", ",")
                    dblPlanned_unit_time = StringToDouble(txtParts_planned_unit_time.Text)
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed AFTER conversion [" + txtParts_planned_unit_time.Text + "] ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbCrLf + "dblPlanned_unit_time [" + dblPlanned_unit_time.ToString + "], (then set to 0)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    dblPlanned_unit_time = 0
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try
                Try
                    ' Quantity per cycle gets the same dot-to-comma handling, but unlike the other
                    ' three fields it writes no before or after log line.
                    txtParts_quantity_per_cycle.Text = txtParts_quantity_per_cycle.Text.Replace(".", ",")
                    dblQuantity_per_cycle = StringToDouble(txtParts_quantity_per_cycle.Text)
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbCrLf + "dblQuantity_per_cycle [" + dblQuantity_per_cycle.ToString + "] (then set to 0)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    dblQuantity_per_cycle = 0
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                ' Setup time may be zero; the operation number, speed, unit time and quantity per
                ' cycle must all be greater than zero.
                If my_op_no > 0 And dblPlanned_setup_time >= 0 And dblPlanned_speed > 0 And dblPlanned_unit_time > 0 And dblPlanned_unit_time > 0 And dblQuantity_per_cycle > 0 Then
                    ' The focused row and top visible row are captured before saving, because
                    ' empty_parts and load_parts_grid rebuild the grid. They are restored
                    ' afterwards so the view stays where the user was.
                    Dim intSelectedItem As Integer = gvParts.FocusedRowHandle
                    Dim intSelectedTopRow As Integer = gvParts.TopRowIndex
                    ' When save_parts returns False, nothing is cleared or reloaded, so the
                    ' entered values stay on the form.
                    If save_parts(False) Then
                        empty_parts()
                        load_parts_grid()
                        gvParts.FocusedRowHandle = intSelectedItem
                        gvParts.TopRowIndex = intSelectedTopRow
                    End If
                Else
                    ' Each failing check overwrites the message, so only the last failure in this
                    ' order is reported. For example, an operation number of 0 together with a
                    ' quantity of 0 shows only the quantity message.
                    Dim what_error As String = ""
                    If my_op_no <= 0 Then what_error = tlFensavo.Tl(4897)
                    If dblPlanned_setup_time < 0 Then what_error = tlFensavo.Tl(207)
                    If dblPlanned_speed <= 0 Then what_error = tlFensavo.Tl(967)
                    If dblPlanned_unit_time <= 0 Then what_error = tlFensavo.Tl(966)
                    If dblQuantity_per_cycle <= 0 Then what_error = tlFensavo.Tl(816)
                    MsgBox(tlFensavo.Tl(818) + vbCrLf + "[" + what_error + "]", 0, tlFensavo.Tl(473))
                End If
            Else
                ' Shown when a required text field is empty or the operation number is not
                ' numeric.
                MsgBox(tlFensavo.Tl(535), 0, tlFensavo.Tl(473))
            End If
        Catch ex As Exception
            ' Any unexpected error is logged, recorded as a breadcrumb and sent to Bugsnag, and
            ' the user sees no message.
            logg("Error btnParts_update_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
