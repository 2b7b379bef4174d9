''' <summary>
''' Collects a password through the embedded UcPassword_input1 control and keeps the result for the
''' caller after the form closes. The caller runs init_form first, which picks the control mode and
''' the form height. After closing, the caller reads Ok, Password and previous_password. Ok is set
''' true only when the OK button finds the input valid.
''' </summary>
Public Class frmPassword_input

    Public Sub New()
        InitializeComponent()
    End Sub

    Private bolOk As Boolean
    Private strPassword As String
    Private strPrevious_password As String

    Public Sub init_form(Optional own_password As Boolean = False)

        Try
            ' When own_password is False the form is 120 pixels tall. When it is True, True is
            ' passed to the control and the form gets 25 more pixels of height.
            If (Not own_password) Then
                Me.Size = New Size(300, 120)
                Me.UcPassword_input1.init_control(False)
            Else
                Me.Size = New Size(300, 145)
                Me.UcPassword_input1.init_control(True)
            End If

            ' Any exception here is swallowed, so the form still opens with the size and texts set
            ' before the failure.
            translate_form()
        Catch ex As Exception

        End Try
    End Sub

    Public ReadOnly Property Ok() As Boolean
        Get
            Return bolOk
        End Get
    End Property

    Public ReadOnly Property previous_password() As String
        Get
            Return strPrevious_password
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return strPassword
        End Get
    End Property

    Private Sub translate_form()

        Try
            Me.Text = tlFensavo.Tl(7)

            Me.btnOk.Text = tlFensavo.Tl(4166)
            Me.btnCancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' On invalid input the form stays open and shows a message, and Ok and both stored
        ' passwords keep their earlier values.
        If UcPassword_input1.PasswordValid Then

            strPrevious_password = Me.UcPassword_input1.Current_password
            strPassword = Me.UcPassword_input1.Password

            bolOk = True

            ' The values are stored before Close, so the caller can still read them after the form
            ' is gone.
            Me.Close()
        Else
            MsgBox(tlFensavo.Tl(6819))
        End If


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel explicitly resets Ok, so a reused instance does not report an earlier success.
        bolOk = False
        Me.Close()
    End Sub

    Private Sub frmPassword_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub UcPassword_input1_Load(sender As Object, e As EventArgs) Handles UcPassword_input1.Load

    End Sub
End Class
