''' <summary>
''' Lists a company's OPC machine actions in a grid and lets the user create, edit, update or delete
''' them through the objwsAdmin web service. Loading the control, or calling reset_form, clears the
''' text boxes, forgets the chosen record and refills the grid. Editing takes two steps: btnEdit
''' copies the selected row into the text boxes and keeps its record_no in selected_record_no, then
''' btnUpdate sends the box contents for that record. Each successful write reloads the whole form.
''' </summary>
Public Class ucOPC_actions
    ''' <summary>
    ''' A value of -1 means no row has been taken for editing. btnUpdate does nothing while it holds
    ''' -1, and reset_form sets it back to -1 after every successful write.
    ''' </summary>
    Private selected_record_no As Integer = -1
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        translate_form()
    End Sub
    Private Sub translate_form()
        Me.lblName.Text = tlFensavo.Tl(37) 'Name
        Me.lblDescription.Text = tlFensavo.Tl(19) 'Description
        Me.btnDelete.Text = tlFensavo.Tl(281) 'Delete
        Me.btnEdit.Text = tlFensavo.Tl(506) 'Edit
        Me.btnUpdate.Text = tlFensavo.Tl(169) 'Update
        Me.btnSave.Text = tlFensavo.Tl(515) 'Save
    End Sub
    Public Sub reset_form() Handles MyBase.Load
        selected_record_no = -1
        clear_form()
        load_action_list()
    End Sub
    Private Sub clear_form()
        Me.txtDescription.Text = ""
        Me.txtName.Text = ""
    End Sub
    Private Sub load_action_list()
        ' The grid is unbound first, so if the service returns an invalid dataset the grid stays
        ' empty instead of showing the old list.
        Me.gcOPC_actions.DataSource = Nothing
        Dim ds As DataSet = objwsAdmin.fensavo_get_machine_opc_action_list(StrCompany_id, StrCompany_key)
        If ds_is_valid(ds) Then
            Me.gcOPC_actions.DataSource = ds.Tables(0)
            ' Only the name and description columns get translated captions and stay visible.
            ' Every other column, record_no included, is hidden but stays in the row, so the
            ' buttons can still read it.
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In Me.gvOPC_actions.Columns
                Select Case gc.FieldName
                    Case "action_name"
                        gc.Caption = tlFensavo.Tl(37) 'Name
                    Case "action_description"
                        gc.Caption = tlFensavo.Tl(19) 'Description
                    Case Else
                        gc.Visible = False
                End Select
            Next
            Me.gvOPC_actions.OptionsView.ColumnAutoWidth = False
        End If
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Exactly one row must be selected. Selecting none or several shows the message below.
        If Me.gvOPC_actions.SelectedRowsCount = 1 Then
            Dim selected_row As DataRow = Me.gvOPC_actions.GetDataRow(Me.gvOPC_actions.GetSelectedRows(0))
            ' A null record_no becomes -1. Any value not above zero is treated as unknown and is
            ' never sent to the service.
            Dim record_no As Integer = IIf(IsDBNull(selected_row.Item("record_no")), -1, selected_row.Item("record_no"))
            If record_no > 0 Then
                objwsAdmin.fensavo_delete_machine_opc_action(StrCompany_id, StrCompany_key, record_no)
            Else
                MsgBox(tlFensavo.Tl(929), vbExclamation, tlFensavo.Tl(3745)) 'Unkown record - please reload form, Error
            End If
            ' The form reloads whether the delete was sent or refused, and the service's result is
            ' not checked.
            Call reset_form()
        Else
            'You must select a row before pressing the delete button
            MsgBox(tlFensavo.Tl(2406), vbExclamation, tlFensavo.Tl(3745)) 'Error
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If Me.gvOPC_actions.SelectedRowsCount = 1 Then
            Dim selected_row As DataRow = Me.gvOPC_actions.GetDataRow(Me.gvOPC_actions.GetSelectedRows(0))
            Dim action_name As String = ""
            Dim action_description As String = ""
            ' A null record_no becomes -1 and leaves the boxes untouched. Without a single
            ' selected row nothing runs, and selected_record_no keeps its earlier value.
            selected_record_no = IIf(IsDBNull(selected_row.Item("record_no")), -1, selected_row.Item("record_no"))
            If selected_record_no <> -1 Then
                action_name = IIf(IsDBNull(selected_row.Item("action_name")), "", selected_row.Item("action_name"))
                action_description = IIf(IsDBNull(selected_row.Item("action_description")), "", selected_row.Item("action_description"))
                Me.txtName.Text = action_name
                Me.txtDescription.Text = action_description
            End If
        End If

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If selected_record_no <> -1 Then
            Dim action_name As String = Me.txtName.Text
            Dim action_description As String = Me.txtDescription.Text
            Try
                ' An empty name skips the update with no message, unlike Save.
                If action_name <> "" Then
                    If objwsAdmin.fensavo_update_machine_opc_action(StrCompany_id, StrCompany_key, selected_record_no, action_name, action_description) Then
                        Call reset_form()
                    Else
                        MsgBox(tlFensavo.Tl(3431), vbExclamation, tlFensavo.Tl(3745)) 'Unkown error occured while updating opc machine action. Error
                    End If
                End If
            Catch ex As Exception
                ' The exception is only logged and the form is not reset, so the typed values
                ' remain.
                Call logg("Exception in ucOPC_actions - btnUpdate_Click, message: " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim action_name As String = Me.txtName.Text
        Dim action_description As String = Me.txtDescription.Text
        Try
            If action_name <> "" Then
                ' selected_record_no is ignored here, so pressing Save after Edit creates a new
                ' action from the edited values and leaves the original unchanged.
                If objwsAdmin.fensavo_create_machine_opc_action(StrCompany_id, StrCompany_key, action_name, action_description) Then
                    Call reset_form()
                Else
                    MsgBox(tlFensavo.Tl(929), vbExclamation, tlFensavo.Tl(3745)) 'Unkown failure while updating OPC action, Error
                End If
            Else
                MsgBox(tlFensavo.Tl(3746), vbExclamation, tlFensavo.Tl(3745)) 'Please insert a name before saving, Error
            End If
        Catch ex As Exception
            Call logg("Exception in ucOPC_actions - btnSave_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
