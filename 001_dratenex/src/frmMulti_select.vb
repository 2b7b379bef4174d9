''' <summary>
''' Builds one check box per entry of dictChoices when the form is first shown, and each box starts
''' checked or unchecked according to bolStandard. Pressing OK copies every box's Name and Checked
''' state into Answears, sets Completed and closes the form. Cancel closes the form with Completed
''' left False. The caller reads Completed and Answears after the form closes, and Answears stays
''' Nothing unless OK succeeded.
''' </summary>
Public Class frmMulti_select
    Dim dictChoices As Dictionary(Of String, String)
    Public Completed As Boolean = False
    Dim bolStandard As Boolean = False
    Public Answears As Dictionary(Of String, Boolean)

    Public Sub New(dictChoices As Dictionary(Of String, String), bolStandard As Boolean, title As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.dictChoices = dictChoices
        Me.bolStandard = bolStandard
        Me.gcChoices.Text = title

    End Sub

    Private Sub frmMulti_select_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Create the new tblChoices table
            tblChoices.ColumnCount = 1
            tblChoices.RowCount = 0
            tblChoices.RowStyles.Clear()

            ' Cycle on all elements to add
            For Each choice As KeyValuePair(Of String, String) In dictChoices
                ' First add a new row
                With tblChoices
                    .RowCount += 1
                End With
                Me.tblChoices.RowStyles.Add(New RowStyle(SizeType.Absolute, 35))

                ' Now add a CheckEdit
                Dim chkBox As New DevExpress.XtraEditors.CheckEdit
                ' The dictionary key becomes the control name and later the Answears key, while
                ' the value is only the visible caption.
                chkBox.Name = choice.Key
                chkBox.Checked = Me.bolStandard
                chkBox.Text = choice.Value
                chkBox.Dock = DockStyle.Fill
                ' The box goes into the row just added, so the third choice sees RowCount 3 and
                ' lands in row 2.
                tblChoices.Controls.Add(chkBox, 0, tblChoices.RowCount - 1)
            Next

            ' Add a filling row to use all available space
            With tblChoices
                .RowCount += 1
            End With
            ' This last row takes the remaining height, which keeps the 35-pixel choice rows
            ' packed at the top.
            tblChoices.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        Catch ex As Exception
            logg("Exception in frmMulti_select - Shown, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Completed = False
        Me.Close()
    End Sub

    Private Sub frmMulti_select_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            Answears = New Dictionary(Of String, Boolean)

            ' Each control in the table is cast to CheckEdit, which relies on Shown having added
            ' nothing else to the table.
            For Each ctrl As DevExpress.XtraEditors.CheckEdit In tblChoices.Controls
                Dim strDesc As String = ctrl.Name
                Dim bolValue As Boolean = ctrl.Checked
                If Not Answears.ContainsKey(strDesc) Then
                    Answears.Add(strDesc, bolValue)
                End If
            Next
            Completed = True
            Me.Close()
        Catch ex As Exception
            ' On failure Completed stays False and the form stays open.
            logg("Exception in frmMulti_select - btnOk_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
End Class
