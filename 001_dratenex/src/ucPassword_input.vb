''' <summary>
''' A user control that collects a new password twice and, when asked, the current password,
''' checking the entries as the user types. The minimum length is read once at construction from a
''' remote lookup and stays 1 if that lookup fails. Every edit to either new-password field reruns
''' both checks, which set the two flags that PasswordValid combines. Password hands back the text
''' only when both checks pass. Callers should call init_control to show or hide the
''' current-password row and size the control.
''' </summary>
Public Class ucPassword_input

    ''' <summary>
    ''' True once the first field is non-empty and at least MinLenghtOfPassword characters long.
    ''' </summary>
    Private bolPassword_1_valid As Boolean
    ''' <summary>
    ''' True only when the second field is non-empty and its text equals the first field's text.
    ''' </summary>
    Private bolPassword_2_valid As Boolean
    Private bolOwn_password As Boolean = False

    ''' <summary>
    ''' Stays 1 when the lookup fails or returns a non-numeric value, so any non-empty entry then
    ''' passes the length check.
    ''' </summary>
    Private MinLenghtOfPassword As Integer = 1
    Private strCurrent_password As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        fetch_min_length_of_password()
        translate_form()

    End Sub

    Private Sub fetch_min_length_of_password()

        Try
            Dim strLen As String = ""
            ' Any exception from the lookup is caught below and logged, and the default minimum is
            ' kept.
            strLen = objws.fensavo_get_multitable_value(StrCompany_id, StrCompany_key, "min_password_length", "password_length")
            ' A value such as "8" sets the minimum to 8, while a value such as "abc" leaves it
            ' unchanged.
            If IsNumeric(strLen) Then
                If IsNumeric(CInt(strLen)) Then
                    MinLenghtOfPassword = CInt(strLen)
                End If
            End If

        Catch ex As Exception
            logg("Exception in ucPassword_input.fetch_min_length_of_password, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub translate_form()

        Try
            lblCurrent_password.Text = tlFensavo.Tl(7308)
            lblPassword_1_label.Text = tlFensavo.Tl(5874)
            lblPassword_2_label.Text = tlFensavo.Tl(7309)

        Catch ex As Exception
            logg("Exception in ucPassword_input.translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Sub init_control(Optional own_password As Boolean = False)

        ' With the default False, the current-password row collapses to zero height and the
        ' control is 25 pixels shorter (60 instead of 85).
        bolOwn_password = own_password

        If Not bolOwn_password Then
            txtCurrent_password.Visible = False
            lblCurrent_password.Visible = False

            tblpMain.RowStyles(0).Height = 0
            Me.Size = New Size(301, 60)
        Else
            txtCurrent_password.Visible = True
            lblCurrent_password.Visible = True

            tblpMain.RowStyles(0).Height = 25
            Me.Size = New Size(301, 85)
        End If

    End Sub

    Public ReadOnly Property PasswordValid As Boolean
        Get
            Return bolPassword_1_valid And bolPassword_2_valid
        End Get
    End Property

    Public ReadOnly Property Current_password As String
        Get
            Return txtCurrent_password.Text
        End Get
    End Property

    Public ReadOnly Property Password As String
        Get
            ' Callers get Nothing rather than text that is unconfirmed or too short.
            If PasswordValid Then
                Return tePassword_1.Text
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private Sub tePassword_1_EditValueChanged(sender As Object, e As EventArgs) Handles tePassword_1.EditValueChanged

        ValidatePassword()

    End Sub

    Private Sub tePassword_2_EditValueChanged(sender As Object, e As EventArgs) Handles tePassword_2.EditValueChanged

        ValidatePassword()

    End Sub

    Private Sub ValidatePassword()

        ' Both checks run whichever field changed, so editing the first field after confirming it
        ' re-evaluates the match.
        ValidatePassword1()
        ValidatePassword2()

    End Sub

    Private Sub ValidatePassword1()

        pePassword_1_status.Visible = True

        If Not String.IsNullOrEmpty(tePassword_1.Text) Then
            ' With a minimum of 8, "abcdefg" (7 characters) fails and "abcdefgh" passes.
            If Len(tePassword_1.Text) >= MinLenghtOfPassword Then
                tePassword_1.ToolTip = ""
                bolPassword_1_valid = True
            Else
                ' The placeholder [X] is filled with the minimum minus one, for example 7 when the
                ' minimum is 8.
                tePassword_1.ToolTip = tlFensavo.Tl(7305).Replace("[X]", (MinLenghtOfPassword - 1).ToString)
                bolPassword_1_valid = False
            End If
        Else
            tePassword_1.ToolTip = tlFensavo.Tl(7305).Replace("[X]", (MinLenghtOfPassword - 1).ToString)
            bolPassword_1_valid = False

        End If


        ' Image 0 of the collection marks success and image 1 marks failure.
        If bolPassword_1_valid Then
            pePassword_1_status.EditValue = icImageCollection.Images(0)
        Else
            pePassword_1_status.EditValue = icImageCollection.Images(1)
        End If

    End Sub

    Private Sub ValidatePassword2()

        ' An empty confirmation clears the flag but leaves the icon's visibility and image as they
        ' were.
        If Not String.IsNullOrEmpty(tePassword_2.Text) Then

            pePassword_2_status.Visible = True

            ' Only equality is checked here, and the length rule is covered by the first flag
            ' inside PasswordValid.
            If tePassword_1.Text = tePassword_2.Text Then
                bolPassword_2_valid = True
                tePassword_2.ToolTip = ""
            Else
                bolPassword_2_valid = False
                tePassword_2.ToolTip = tlFensavo.Tl(7305).Replace("[X]", (MinLenghtOfPassword - 1).ToString)
            End If

            If bolPassword_2_valid Then
                pePassword_2_status.EditValue = icImageCollection.Images(0)
            Else
                pePassword_2_status.EditValue = icImageCollection.Images(1)
            End If

        Else
            bolPassword_2_valid = False
        End If

    End Sub

    Private Sub ucPassword_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both icons stay hidden until the first edit makes them visible.
        pePassword_1_status.Visible = False
        pePassword_2_status.Visible = False

    End Sub

End Class
