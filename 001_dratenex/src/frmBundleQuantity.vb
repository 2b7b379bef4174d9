''' <summary>
''' A dialog that asks for a quantity and, on confirmation, creates a bundle line through the web
''' service for the card, work order, operation, bundle and machine passed in earlier. Initialize
''' must be called before the form is shown, because the Create click sends exactly those stored
''' values. The public flag tells the caller afterwards whether a line was actually created or the
''' dialog was just closed.
''' </summary>
Public Class frmBundleQuantity
    Private strCard_no As String
    Private strWork_order_no As String
    Private intOp_no As Integer
    Private dblQuantity As Double
    Private intBundle_id As Integer
    Private strMachine_id
    ''' <summary>
    ''' Becomes True only after the web service call returns without throwing, so Cancel, closing
    ''' the window or a failed call all leave it False.
    ''' </summary>
    Public bolSaveRow As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Assignments run in order inside one Try, so if one throws, the later fields stay unset and
    ''' the error is only logged.
    ''' </summary>
    Public Sub Initialize(card_no As String, work_order_no As String, op_no As Integer, quantity As Double, bundle_id As Integer, machine_id As String)

        Try
            strCard_no = card_no
            strWork_order_no = work_order_no
            intOp_no = op_no
            seQuantity.Value = quantity
            intBundle_id = bundle_id
            strMachine_id = machine_id
        Catch ex As Exception
            logg("Exception occured in frmBundleQuantity - Initialize, message: " & ex.Message)
        End Try
    End Sub

    Private Sub TranslateForm()
        Try
            lblQuantity.Text = tlFensavo.Tl(6218)
            Me.Text = tlFensavo.Tl(574)
            btnCreate.Text = tlFensavo.Tl(401)
            btnCancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception
            logg("Exception occured in frmBundleQuantity - TranslateForm, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmBundleQuantity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TranslateForm()
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' A quantity of zero or less does nothing: no call is made, no message is shown and
            ' the dialog stays open.
            If seQuantity.Value > 0 Then
                ' The creation time is sent as a local-time string in 24-hour form, so 7:05 pm
                ' becomes 19:05:00.
                objws.fensavo_create_bundle_line(StrCompany_id, StrCompany_key, strMachine_id, intBundle_id, strCard_no, strWork_order_no, intOp_no, seQuantity.Value, Now.ToString("yyyy-MM-dd HH:mm:ss"))
                bolSaveRow = True
                Me.Close()
            End If
        Catch ex As Exception
            logg("Exception occured in frmBundleQuantity - btnCreate_Click, message: " & ex.Message)
            ' On failure the flag stays False and the form stays open, so the user can correct the
            ' input and try again.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
