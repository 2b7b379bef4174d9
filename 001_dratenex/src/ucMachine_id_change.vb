' A user control that lets the user pick an existing machine ID from a list fetched from a web
' service and submit a new ID to replace it. The constructor stores the employee signature, starts
' a background worker to load the machine list, and translates the captions. The worker's
' completion handler then fills the combo box on the UI thread. Saving checks the new ID against
' the loaded items and asks for confirmation before sending the change request asynchronously.
Imports dorvario.WS_Interface

Public Class ucMachine_id_change
    Private strSignature As String = ""
    Public Property signature() As String
        Get
            Return strSignature
        End Get
        Set(ByVal value As String)
            strSignature = value
        End Set
    End Property

    Private strEmail As String = ""
    Public Property email() As String
        Get
            Return strEmail
        End Get
        Set(ByVal value As String)
            strEmail = value
        End Set
    End Property

    Private Sub ucMachine_id_change_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New(ByVal employee As String)
        ' This call is required by the designer.
        InitializeComponent()
        signature = employee

        ' The list loads off the UI thread, so the constructor returns at once and the combo box
        ' stays empty until RunWorkerCompleted fires.
        bgwLoad_machines.RunWorkerAsync()
        translate_form()
    End Sub
    Private Sub translate_form()
        ' Captions come from the translation lookup by numeric key, and any failure leaves the
        ' designer text in place.
        Try
            btnCancel.Text = tlFensavo.Tl(484)
            btnSave.Text = tlFensavo.Tl(43)
            lblOld_machine_ID.Text = tlFensavo.Tl(5128)
            lblNew_machine_id.Text = tlFensavo.Tl(5129)

        Catch ex As Exception
        End Try
    End Sub
    Private WithEvents bgwLoad_machines As New System.ComponentModel.BackgroundWorker
    Private Sub bgwLoad_machines_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machines.DoWork
        Dim ds As New DataSet
        Try
            ds = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
        Catch ex As Exception
        End Try
        ' If the service call throws, the empty DataSet created above is returned instead.
        e.Result = ds
    End Sub
    Private Sub bgwLoad_machines_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machines.RunWorkerCompleted
        Dim ds As New DataSet
        Try
            ds = TryCast(e.Result, DataSet)
            Me.cbxOld_machine_id.Properties.Items.Clear()
            ' Tables(0) is read only when ds_is_valid accepts the set.
            If ds_is_valid(ds) Then
                For Each row As DataRow In ds.Tables(0).Rows
                    ' Each item's value is the object number, and its display text joins the
                    ' number and description with a colon, so value "12" shows as "12:Lathe".
                    cbxOld_machine_id.Properties.Items.Add(New TextToValue(CStr(row.Item("object_no")), CStr(row.Item("object_no") & ":" & row.Item("object_description"))))
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwLoad_machines_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim blnExists As Boolean = False
        Try
            ' The colon is the separator used in each item's display text.
            If Me.txtNew_machine_id.Text.Contains(":") Then
                show_three_second_message(tlFensavo.Tl(5136), Me.ParentForm)
                Exit Sub
            End If
            For Each item As TextToValue In cbxOld_machine_id.Properties.Items
                ' Both sides are trimmed, so " 12 " counts as a match for an existing "12".
                If Trim(item.value) = Trim(Me.txtNew_machine_id.Text) Then blnExists = True
            Next
            If Not blnExists Then
                If MsgBox(tlFensavo.Tl(5132).Replace("[old]", TryCast(cbxOld_machine_id.SelectedItem, TextToValue).value).Replace("[new]", Me.txtNew_machine_id.Text), MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(2927)) = MsgBoxResult.Yes Then
                    ' The change request is queued without waiting for its result, and the message
                    ' below appears right away.
                    objwsAdmin.fensavo_machine_id_changeAsync(StrCompany_id, StrCompany_key, (TryCast(Me.cbxOld_machine_id.SelectedItem, TextToValue)).value, Me.txtNew_machine_id.Text, usFensavo.EMail.ToString)

                    ' email is whatever the host assigned through the property, and it is an empty
                    ' string by default.
                    show_three_second_message(tlFensavo.Tl(5135) & vbCrLf & "[" & email.ToString & "]", Me.ParentForm, New Point(300, 200), 5)
                Else
                    show_three_second_message(tlFensavo.Tl(1715), Me.ParentForm)
                    Exit Sub
                End If
            Else
                show_three_second_message(tlFensavo.Tl(5160), Me.ParentForm)
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' This closes the whole parent form, not just this control.
            Me.ParentForm.Close()
        Catch ex As Exception
            logg("Errors occurred in ucMachine_id_change, btnCancel_Click, message : " & ex.Message)
        End Try

    End Sub
End Class
