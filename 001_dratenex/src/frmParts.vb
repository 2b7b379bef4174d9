''' <summary>
''' Dialog that lists the operations of one part from the first table of a caller-supplied DataSet
''' and hands back the chosen op_no. The caller sets dsPart, strPart_no and strPart_description
''' before showing it, then reads bolOk and intOp_no after it closes. bolOk becomes True only when
''' the choose button finds a current row.
''' </summary>
Public Class frmParts
    Public dsPart As DataSet
    Public strPart_no As String    '20231016
    Public strPart_description As String    '20231016
    Public intOp_no As Integer

    Public bolOk As Boolean = False  '20231016

    Private Sub frmParts_Load(sender As Object, e As EventArgs) Handles Me.Load

        lblPart.Text = strPart_no & " " & strPart_description

        ' dsPart must be set before Load, and its first table is expected to hold every column
        ' named below, since each lookup is used directly.
        dgvParts.DataSource = dsPart.Tables(0)
        dgvParts.Columns("record_no").Visible = False
        dgvParts.Columns("company_id").Visible = False
        dgvParts.Columns("part_no").Visible = False
        dgvParts.Columns("part_description").Visible = False
        dgvParts.Columns("planned_setup_time").Visible = False
        dgvParts.Columns("planned_unit_time").Visible = False
        dgvParts.Columns("planned_speed").Visible = False
        dgvParts.Columns("quantity_per_cycle").Visible = False
        dgvParts.Columns("op_no").HeaderText = "Op nummer"
        dgvParts.Columns("op_no").Width = 150
        dgvParts.Columns("op_name").HeaderText = "Op benämning"
        dgvParts.Columns("op_name").Width = 300


    End Sub

    Private Sub btnChose_Click(sender As Object, e As EventArgs) Handles btnChose.Click
        Dim rwSelected As DataGridViewRow = Nothing
        rwSelected = dgvParts.CurrentRow
        If IsNothing(rwSelected) Then
            MsgBox("Välj den artikel som ska startas!", MsgBoxStyle.OkOnly, "Artiklar")
        Else
            ' A DBNull op_no leaves intOp_no at its earlier value, yet bolOk is still set True.
            If Not IsDBNull(rwSelected.Cells("op_no").Value) Then
                intOp_no = CType(rwSelected.Cells("op_no").Value, Integer)
            End If
            bolOk = True
            Me.Close()
        End If
    End Sub

    Private Sub btnParts_cancel_Click(sender As Object, e As EventArgs) Handles btnParts_cancel.Click

        ' Reset so a caller checking bolOk after close treats the dialog as declined.
        bolOk = False
        Me.Close()

    End Sub

End Class
