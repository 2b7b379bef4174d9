''' <summary>
''' Collects manual measurements of outer diameter and wall thickness and hands them back to the
''' caller through two public fields. After the form closes, the caller reads MeasurementOk and,
''' only when it is True, MeasurementValues. Pressing OK parses the fields in a fixed order, stops
''' at the first invalid one, and asks for confirmation. Editing min or max outer diameter keeps the
''' average field filled with their midpoint.
''' </summary>
Public Class frmInternal_activity_manual_measurement_input
    Public MeasurementOk As Boolean = False
    ''' <summary>
    ''' Each value is normalized by parsing and re-formatting the text. The field is set to Nothing
    ''' whenever the input is rejected, declined or cancelled.
    ''' </summary>
    Public MeasurementValues As Dictionary(Of String, String)
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            ' Once ok turns False, the later fields are skipped, so the user sees only the first
            ' invalid field's message.
            Dim ok As Boolean = True

            ' A fresh dictionary on every click keeps Add from throwing duplicate-key errors when
            ' OK is pressed again after a declined confirmation.
            MeasurementValues = New Dictionary(Of String, String)

            Try
                MeasurementValues.Add("max_outer_diameter", DoubleToString(StringToDouble(teMaxOuterDiameter.Text)))
            Catch ex As Exception
                ok = False
                MsgBox("Max ytterdiameter är ett ogiltligt värde.")
            End Try
            If ok Then
                Try
                    MeasurementValues.Add("min_outer_diameter", DoubleToString(StringToDouble(teMinOuterDiameter.Text)))
                Catch ex As Exception
                    ok = False
                    MsgBox("Min ytterdiameter är ett ogiltligt värde.")
                End Try
            End If
            If ok Then
                Try
                    ' The average is read from its own text box, so a value the user typed over
                    ' the calculated midpoint is saved as typed.
                    MeasurementValues.Add("outer_diameter", DoubleToString(StringToDouble(teAverageOuterDiameter.Text)))
                Catch ex As Exception
                    ok = False
                    MsgBox("Medelytterdiameter är ett ogiltligt värde.")
                End Try
            End If
            If ok Then
                Try
                    MeasurementValues.Add("max_wall_thickness", DoubleToString(StringToDouble(teMaxWallThickness.Text)))
                Catch ex As Exception
                    ok = False
                    MsgBox("Max väggtjocklek är ett ogiltligt värde.")
                End Try
            End If
            If ok Then
                Try
                    MeasurementValues.Add("min_wall_thickness", DoubleToString(StringToDouble(teMinWallThickness.Text)))
                Catch ex As Exception
                    ok = False
                    MsgBox("Min väggtjocklek är ett ogiltligt värde.")
                End Try
            End If

            ' This key is added with a fixed "0" even when validation failed; in that case the
            ' dictionary is discarded just below.
            MeasurementValues.Add("inner_diameter", "0")

            If ok Then
                If MsgBox("Är du säker på att du vill godkänna testet?", MsgBoxStyle.YesNo, Title:="Manuellt test") = MsgBoxResult.Yes Then
                    MeasurementOk = True
                    Me.Close()
                Else
                    ' Declining leaves the form open so the fields can be corrected before OK is
                    ' pressed again.
                    MeasurementOk = False
                    MeasurementValues = Nothing
                End If
            Else
                MeasurementOk = False
                MeasurementValues = Nothing
            End If
        Catch ex As Exception
            ' If an unexpected error lands here, the form stays open and MeasurementOk keeps its
            ' earlier value.
            logg("Exception in frmIntenal_activity_measurement_input - btnOk_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.MeasurementOk = False
        Me.MeasurementValues = Nothing
        Me.Close()
    End Sub

    Private Sub frmInternal_activity_manual_measurement_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Center on the owner form.
        Call CenterForm(Me, Me.Owner)
    End Sub

    Private Sub teMaxOuterDiameter_EditValueChanged(sender As Object, e As EventArgs) Handles teMaxOuterDiameter.EditValueChanged
        Call CalculateAverageOuterDiameter()
    End Sub

    Private Sub teMinOuterDiameter_EditValueChanged(sender As Object, e As EventArgs) Handles teMinOuterDiameter.EditValueChanged
        Call CalculateAverageOuterDiameter()
    End Sub

    ''' <summary>
    ''' Double.MinValue marks a value that failed to parse, so either bad field clears the average.
    ''' For example, min 10.2 and max 10.6 give (10.2 + 10.6) / 2 = 10.4.
    ''' </summary>
    Private Sub CalculateAverageOuterDiameter()
        Try
            If String.IsNullOrEmpty(teMinOuterDiameter.Text) OrElse String.IsNullOrEmpty(teMaxOuterDiameter.Text) Then
                teAverageOuterDiameter.Text = ""
            Else
                Dim min_value, max_value As Double

                Try
                    min_value = StringToDouble(teMinOuterDiameter.Text)
                Catch ex As Exception
                    min_value = Double.MinValue
                End Try
                Try
                    max_value = StringToDouble(teMaxOuterDiameter.Text)
                Catch ex As Exception
                    max_value = Double.MinValue
                End Try
                If min_value = Double.MinValue OrElse max_value = Double.MinValue Then
                    teAverageOuterDiameter.Text = ""
                Else
                    teAverageOuterDiameter.Text = DoubleToString((min_value + max_value) / 2)
                End If
            End If


        Catch ex As Exception
            logg("Exception in frmInternal_activity_measurement_input - CalculateAverageOuterDiameter, Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
