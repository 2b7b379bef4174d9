''' <summary>
''' Edits the planned quantity for one machine in a dialog. The constructor seeds the spin editor
''' from the given value, falling back to 0 if that assignment throws. Save pushes the value through
''' objws with the company id and key, and closes the form only when the service answers "ok". The
''' caller can afterwards read planned_man_qty and res.
''' </summary>
Public Class frmUpdate_planned_man_qty
    Private machine_id As String = ""
    Public planned_man_qty As Integer = 0
    ''' <summary>
    ''' Holds the raw service answer after Save. Cancel closes without any call, so res keeps its
    ''' initial "".
    ''' </summary>
    Public res As String = ""

    Public Sub New(machine_id As String, value As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.machine_id = machine_id
        Me.planned_man_qty = value
        translate_from()

        Try
            sePlanned_man_qty.Value = planned_man_qty
        Catch ex As Exception
            sePlanned_man_qty.Value = 0
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            planned_man_qty = sePlanned_man_qty.Value

            ' Negative values and a missing machine id send nothing and leave the dialog open.
            If planned_man_qty >= 0 AndAlso machine_id <> "" Then
                res = objws.fensavo_update_planned_man_qty(StrCompany_id, StrCompany_key, machine_id, planned_man_qty)
                ' The comparison is case sensitive, so any other answer, including "OK", keeps the
                ' dialog open with res set for the caller.
                If res = "ok" Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in frmUpdate_planned_man_qty - btnSave_click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmUpdate_planned_man_qty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.CenterToParent()
        Catch ex As Exception
            logg("Exception occured in frmUpdate_planned_man_qty - frmUpdate_planned_man_qty_Load, message: " & ex.Message)
        End Try
    End Sub

    Private Sub translate_from()
        Text = tlFensavo.Tl(5973)

        'buttons
        btnSave.Text = tlFensavo.Tl(43)
        btnCancel.Text = tlFensavo.Tl(484)

    End Sub

End Class
