''' <summary>
''' Dialog for viewing and editing two decimal factors, one for setup and one for run, which the
''' caller sets through the properties before showing it and reads back after it closes. On load the
''' captions are translated and both boxes are filled with the values rounded to two decimals.
''' Tapping a box opens the numeric keypad form, checks the entry and writes it to both the box and
''' the property. Save re-reads both boxes into the fields and closes; Abort sets both to -1 and
''' closes, so the caller can tell a cancel from a saved value. When SF277_active is set, the setup
''' box and its label are hidden and setup always copies the run value.
''' </summary>
Public Class frmSF175_enter_manning_factor
    Dim dblSuggested_man_factor_setup As Double
    Dim dblSuggested_man_factor_run As Double
    Dim bolRestart_mode As Boolean = False
    ''' <summary>
    ''' Backing flag for SF277_active. When True, the setup box is hidden on load, and the setup
    ''' value follows the run value both on entry and on save.
    ''' </summary>
    Dim bolSF278_active As Boolean = False
    Public Property restart_mode() As Boolean
        Get
            Return bolRestart_mode
        End Get
        Set(ByVal value As Boolean)
            bolRestart_mode = value
        End Set
    End Property

    Public Property suggested_man_factor_setup() As Double
        Get
            Return dblSuggested_man_factor_setup
        End Get
        Set(ByVal value As Double)
            dblSuggested_man_factor_setup = value
        End Set
    End Property
    Public Property suggested_man_factor_run() As Double
        Get
            Return dblSuggested_man_factor_run
        End Get
        Set(ByVal value As Double)
            dblSuggested_man_factor_run = value
        End Set
    End Property
    Public Property SF277_active() As Boolean
        Get
            Return bolSF278_active
        End Get
        Set(ByVal value As Boolean)
            bolSF278_active = value
        End Set
    End Property

    ''' <summary>
    ''' One handler serves both boxes and branches on the sender's control name. After the keypad
    ''' call, the entry is read back from strNumber.
    ''' </summary>
    Private Sub Textbox_Click(sender As Object, e As EventArgs) Handles txtManning_setup.Click, txtManning_runtime.Click
        Dim frmNumpad As frmKeyboard = New frmKeyboard
        Dim strNumber As String
        Try
            Select Case sender.name
                Case "txtManning_setup"
                    frmNumpad.show_input_form(strNumber, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, StrApp, tlFensavo.Tl(4018) & ", " & LCase(tlFensavo.Tl(661)), 0, 0, Nothing, "", Nothing, Nothing, txtManning_setup.Text, False, False, Nothing, Nothing, True, False, False, 0, "", False)
                    If IsNumeric(strNumber) Then
                        ' Zero or negative entries are warned about and replaced by 1. For
                        ' example, entering "0" leaves the box showing "1" and sets the property
                        ' to 1.
                        If CDbl(strNumber) <= 0 Then
                            MsgBox(tlFensavo.Tl(4026), MsgBoxStyle.Exclamation, StrApp)
                            strNumber = "1"
                        End If
                        ' The box shows "." as the decimal mark, and the stored value is read
                        ' from it with the invariant culture, e.g. "1,5" is shown and read as "1.5".
                        txtManning_setup.Text = strNumber.Replace(",", ".")
                        suggested_man_factor_setup = Double.Parse(txtManning_setup.Text, Globalization.CultureInfo.InvariantCulture)
                    Else
                        ' Blank or whitespace-only input leaves the box and property unchanged
                        ' without a message. Any other non-numeric text gets a warning.
                        If Not Trim(strNumber) = "" Then
                            MsgBox(tlFensavo.Tl(1456), MsgBoxStyle.Exclamation, StrApp)
                        End If
                    End If
                Case "txtManning_runtime"
                    frmNumpad.show_input_form(strNumber, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, StrApp, tlFensavo.Tl(4018) & ", " & LCase(tlFensavo.Tl(1916)), 0, 0, Nothing, "", Nothing, Nothing, txtManning_runtime.Text, False, False, Nothing, Nothing, True, False, False, 0, "", False)
                    If IsNumeric(strNumber) Then
                        If CDbl(strNumber) <= 0 Then
                            MsgBox(tlFensavo.Tl(4026), MsgBoxStyle.Exclamation, StrApp)
                            strNumber = "1"
                        End If
                        txtManning_runtime.Text = strNumber.Replace(",", ".")
                        suggested_man_factor_run = Double.Parse(txtManning_runtime.Text, Globalization.CultureInfo.InvariantCulture)
                        ' In SF277 mode the setup box is hidden, so the run entry is copied into
                        ' the setup box as well as the property. That way verify_data and
                        ' btnSave_Click see the same value in both boxes.
                        If SF277_active Then
                            suggested_man_factor_setup = suggested_man_factor_run
                            txtManning_setup.Text = txtManning_runtime.Text
                        End If
                    Else
                        If Not Trim(strNumber) = "" Then
                            MsgBox(tlFensavo.Tl(1456), MsgBoxStyle.Exclamation, StrApp)
                        End If

                    End If
            End Select
        Catch ex As Exception
            ' Errors are only logged. The dialog stays open and the property keeps whatever value
            ' it had before the failing step.
            logg("Errors occurred in frmSF175_enter_manning_factor, Textbox_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Captions are set before the values are loaded. Each step catches and logs its own errors, so
    ''' a failed translation does not stop init_form.
    ''' </summary>
    Private Sub frmSF175_enter_manning_factor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            translate_form()
            init_form()
        Catch ex As Exception
            logg("Errors occurred in frmSF175_enter_manning_factor_Load, message : " & ex.Message)
        End Try
    End Sub
    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(4018)
            gcSF175_manning_factor.Text = tlFensavo.Tl(4018)
            lblManning_setup.Text = tlFensavo.Tl(4020)
            lblManning_runtime.Text = tlFensavo.Tl(4021)
            btnAbort.Text = tlFensavo.Tl(484)
            btnSave.Text = tlFensavo.Tl(43)
        Catch ex As Exception
            logg("Errors occurred in frmSF175_enter_manning_factor, translate_form, message : " & ex.Message)
        End Try
    End Sub
    Private Sub init_form()
        Try
            ' ToString follows the current culture, so a comma decimal mark is turned into "." to
            ' match what Save parses. Because Save re-reads the box, an untouched value of 1.256
            ' is shown as "1.26" and saved as 1.26.
            txtManning_setup.Text = Math.Round(dblSuggested_man_factor_setup, 2).ToString.Replace(",", ".")
            txtManning_runtime.Text = Math.Round(dblSuggested_man_factor_run, 2).ToString.Replace(",", ".")
            ' In SF277 mode only the run box stays visible.
            If SF277_active = True Then
                txtManning_setup.Visible = False
                lblManning_setup.Visible = False
            Else
                txtManning_setup.Visible = True
                lblManning_setup.Visible = True
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF175_enter_manning_factor, init_form, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtManning_setup_EditValueChanged(sender As Object, e As EventArgs) Handles txtManning_setup.EditValueChanged

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If verify_data() = True Then
            ' The stored values come from the box text rather than the properties set during
            ' entry. Commas are turned into "." and the text is parsed with the invariant culture,
            ' e.g. "2,5" becomes 2.5.
            dblSuggested_man_factor_run = Double.Parse(txtManning_runtime.Text.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
            dblSuggested_man_factor_setup = Double.Parse(txtManning_setup.Text.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
            ' This repeats the SF277 mirroring, so setup equals run even if the setup box text
            ' differs.
            If bolSF278_active Then dblSuggested_man_factor_setup = dblSuggested_man_factor_run
            ' The dialog closes only after the check passes; otherwise it stays open with the
            ' message shown.
            Me.Close()
        End If
    End Sub

    Private Sub btnAbort_Click(sender As Object, e As EventArgs) Handles btnAbort.Click
        ' -1 marks a cancel for the caller. Save cannot produce it because verify_data rejects
        ' negative values.
        dblSuggested_man_factor_run = -1
        dblSuggested_man_factor_setup = -1
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks run before setup, and for each box tests first that the text is numeric, then that it
    ''' is not negative. It shows a message for the first failure and returns False. Zero passes
    ''' this check even though keypad entry replaces it with 1.
    ''' </summary>
    Private Function verify_data() As Boolean
        Try
            If Not IsNumeric(txtManning_runtime.Text) Then
                MsgBox(tlFensavo.Tl(4021) & " " & tlFensavo.Tl(2027), MsgBoxStyle.Critical, StrApp)
                Return False
            End If
            If Not IsNumeric(txtManning_setup.Text) Then
                MsgBox(tlFensavo.Tl(4022) & " " & tlFensavo.Tl(2027), MsgBoxStyle.Critical, StrApp)
                Return False
            End If
            If CDbl(txtManning_runtime.Text) < 0 Then
                MsgBox(tlFensavo.Tl(4021) & " " & tlFensavo.Tl(4076), MsgBoxStyle.Critical, StrApp)
                Return False
            End If
            If CDbl(txtManning_setup.Text) < 0 Then
                MsgBox(tlFensavo.Tl(4022) & " " & tlFensavo.Tl(4076), MsgBoxStyle.Critical, StrApp)
                Return False
            End If

        Catch ex As Exception
            logg("Errors occurred in verify_data, message : " & ex.Message)
        End Try
        Return True
    End Function

    Private Sub txtManning_runtime_EditValueChanged(sender As Object, e As EventArgs) Handles txtManning_runtime.EditValueChanged

    End Sub

    Private Sub txtManning_runtime_CursorChanged(sender As Object, e As EventArgs) Handles txtManning_runtime.CursorChanged

    End Sub
End Class
