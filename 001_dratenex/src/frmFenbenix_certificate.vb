Partial Public Class frmFenbenix_certificate
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents lhLayout_handler_selection As Layout_Handler
    Private WithEvents lhLayout_handler_certificate As Layout_Handler
    ''' <summary>
    ''' Starts as an empty list, never Nothing.
    ''' </summary>
    Private lstWork_orders As New List(Of FenbenixWorkOrder)
    Private bolRead_only As Boolean = False
    ''' <summary>
    ''' Both replace-value forms are created once with this window and reused. They differ only in
    ''' the Boolean passed to their constructor.
    ''' </summary>
    Private frmAdd_certificate_replace_value As New frmAdd_certificate_replace_value(True)
    Private frmInspected_certificate_replace_value As New frmAdd_certificate_replace_value(False)
    Private intInspected_certificate_number As Integer = -1

    ''' <summary>
    ''' The order matters: InitializeComponent must create the controls, and bolRead_only must be
    ''' stored, before initialize_security runs. Otherwise it reads the default False and the create
    ''' tab stays visible.
    ''' </summary>
    Public Sub New(bolRead_only As Boolean)
        InitializeComponent()
        Me.bolRead_only = bolRead_only
        'Display security features.
        initialize_security()
    End Sub

    ''' <summary>
    ''' Sets up security based on the users login settings. In this case, if the user has read only access - then we do not display the tab to add certifcates
    ''' in this window.
    ''' </summary>
    Private Sub initialize_security()
        Try
            If bolRead_only Then
                ' Hiding the create page alone could leave it selected. Selecting the load page
                ' makes sure a read-only user lands on the inspection view.
                tnpCreate_certificate.PageVisible = False
                tpMain_pane.SelectedPage = tnpLoad_certificate
            End If

        Catch ex As Exception
            ' The error is only logged and not rethrown, so the window still opens. In that case
            ' the create tab may stay visible.
            logg("Exception in frmFenbenix_certificate - initialize_security, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnGet_delivery_info_Click(sender As Object, e As EventArgs) Handles btnGet_delivery_info.Click
        Try
            ' An empty order number shows a message instead of searching. Text made only of spaces
            ' passes this check.
            If String.IsNullOrEmpty(teSelection_order_no.Text) = False Then
                ' RunWorkerAsync throws if the worker is already running, so a click during a
                ' search is ignored.
                If bgwGet_delivery_info.IsBusy = False Then
                    ' The order number is copied before the fields are cleared and before the
                    ' worker starts, so the search uses the text as it was at the click.
                    strOrder_no = teSelection_order_no.Text 'Give the new work order no string.
                    clear_selection_fields() 'Clear all previous fields in the information panel.
                    ' Both search buttons are disabled so no second search can start while this
                    ' one runs.
                    btnGet_delivery_info.Enabled = False
                    btnSelection_search_order_nr.Enabled = False
                    bgwGet_delivery_info.RunWorkerAsync()
                End If
            Else
                MsgBox(tlFensavo.Tl(5529), MsgBoxStyle.Information, tlFensavo.Tl(5530))
            End If
        Catch ex As Exception
            ' Errors from starting the search are logged and the click is dropped.
            logg("Exception in frmFenbenix_certificate - btnGet_delivery_info_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
