' The manning factor dialog (frmSF175_enter_manning_factor) that the terminal shows before a start:
' on a machine whose culture writes a decimal point, the factors the operator saves are the ones
' the dialog hands back to the terminal. The dialog is not shown; its Save handler is Private, so it
' is reached by reflection, as a click on Save runs it.
Imports System.Globalization
Imports System.Reflection
Imports System.Threading

Public Class ManningFactorTests

    <Fact>
    Public Sub Save_hands_back_the_factors_typed_with_a_decimal_point()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
        Try
            Using frm As New Global.dratenex.frmSF175_enter_manning_factor
                DirectCast(Member(frm, "txtManning_runtime"), Control).Text = "1.5"
                DirectCast(Member(frm, "txtManning_setup"), Control).Text = "0.75"

                frm.GetType().GetMethod("btnSave_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {Member(frm, "btnSave"), EventArgs.Empty})

                Assert.Equal(1.5, frm.suggested_man_factor_run)
                Assert.Equal(0.75, frm.suggested_man_factor_setup)
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

End Class
