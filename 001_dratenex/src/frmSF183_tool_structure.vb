''' <summary>
''' Lets the user pick a child tool from a tool structure. The constructor stores the structure key
''' and starts a background worker, which fetches a DataSet from the web service. When the worker
''' completes, the first table is bound to the grid, and only child_tool_id and
''' child_tool_description are shown. OK copies the first selected row's child_tool_id into Tool_id,
''' sets Success to True and closes; Cancel clears both values. Callers read Tool_id and Success
''' after the form closes.
''' </summary>
Public Class frmSF183_tool_structure
    Dim dsTool_structure As DataSet
    Dim tool_structure As String
    Dim tool_id_internal As String
    Dim success_internal As Boolean
    Public ReadOnly Property Tool_id As String
        Get
            Return tool_id_internal
        End Get
    End Property
    Public ReadOnly Property Success As Boolean
        Get
            Return success_internal
        End Get
    End Property
    Public Sub New(ByVal tool_structure As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.tool_structure = tool_structure
        ' The load starts before the form is shown, but the grid is filled only in
        ' RunWorkerCompleted, so OK pressed before then finds no selection and just shows the
        ' message.
        Me.bgwLoad_tool_structure.RunWorkerAsync()
    End Sub

    Private Sub bgwLoad_tool_structure_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_tool_structure.DoWork
        Try
            ' This runs on the worker thread and only stores the result. If the call throws,
            ' dsTool_structure stays unset, and the completion handler skips binding when
            ' ds_is_valid rejects it.
            dsTool_structure = objws.fensavo_get_tool_structure(StrCompany_id, StrCompany_key, tool_structure)
        Catch ex As Exception
            logg("Exception in frmSF183_tool_structure - bgwLoad_tool_structure_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub translate_form()
        btnOk.Text = tlFensavo.Tl(644)               'ok
        btnCancel.Text = tlFensavo.Tl(484)           'cancel
        Me.Text = tlFensavo.Tl(704)                  'tool
        gcTool_structure_panel.Text = tlFensavo.Tl(4226)    'Tool structure
    End Sub

    Private Sub bgwLoad_tool_structure_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_tool_structure.RunWorkerCompleted
        Try
            If ds_is_valid(dsTool_structure) = True Then
                Me.gcTool_structure.DataSource = dsTool_structure.Tables(0)
                ' Any column other than the two named ones is hidden, so extra fields returned by
                ' the service never appear.
                For Each gcol As DevExpress.XtraGrid.Columns.GridColumn In gvTool_structure.Columns
                    If gcol.FieldName = "child_tool_id" Then
                        gcol.VisibleIndex = 0
                        gcol.Caption = tlFensavo.Tl(704)               '   "Tool-id"
                    ElseIf gcol.FieldName = "child_tool_description" Then
                        gcol.VisibleIndex = 1
                        gcol.Caption = tlFensavo.Tl(19)                '   "Description"
                    Else
                        gcol.Visible = False
                    End If
                Next
                gvTool_structure.BestFitColumns()
            End If
        Catch ex As Exception
            logg("Exception in frmSF183_tool_structure - bgwLoad_tool_structure_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        success_internal = False
        ' An empty Tool_id together with Success False is what the caller sees after a cancel.
        tool_id_internal = ""
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            If gvTool_structure.SelectedRowsCount > 0 Then
                ' Only the first selected row is used, even if several are selected. A DBNull id
                ' becomes an empty string, yet Success is still set to True.
                tool_id_internal = IIf(IsDBNull(gvTool_structure.GetRowCellValue(gvTool_structure.GetSelectedRows(0), "child_tool_id")), "", gvTool_structure.GetRowCellValue(gvTool_structure.GetSelectedRows(0), "child_tool_id"))
                success_internal = True
                Me.Close()
            Else
                MsgBox(tlFensavo.Tl(4227), MsgBoxStyle.Exclamation, tlFensavo.Tl(704))
            End If
        Catch ex As Exception
            logg("Exception in frmSF183_tool_structure - btnOk_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmSF183_tool_structure_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Centering uses Owner, so the owner must be set before the form is shown.
        CenterForm(Me, Me.Owner)
        translate_form()
    End Sub
End Class
