''' <summary>
''' A user control for creating, editing or copying an internal activity checklist, which holds a
''' name, a linked PDF and an update-document flag. Callers choose the mode by calling edit or copy
''' before the control loads; if neither is called, it creates a new record. The mode lives in
''' intEdit_id and intCopy_id, where -1 means unset. Load uses them to preselect the PDF and
''' translate_form uses them to label the create button. btnCreate_Click sends the matching
''' web-service call, stores the outcome in CreatedNew and CreatedId for the caller to read after
''' closing, and asks the shared data manager to reload checklist data.
''' </summary>
Public Class ucInternal_activity_checklist
    ''' <summary>
    ''' Created with the control but only placed into pnlPdf during Load.
    ''' </summary>
    Private pdf_Picker As New ucPDF_picker
    Private bolCreated As Boolean = False
    ''' <summary>
    ''' Stays -1 until a save path assigns the service's returned id, and cancel puts it back to -1.
    ''' </summary>
    Private intCreated_id As Integer = -1
    ''' <summary>
    ''' edit and copy each reset the other id to -1, so only one of these two mode fields is set at
    ''' a time.
    ''' </summary>
    Private intEdit_id As Integer = -1
    Private intCopy_id As Integer = -1
    ''' <summary>
    ''' Shared manager taken from usFensavo, and asked to reload checklist data after a create
    ''' click.
    ''' </summary>
    Private WithEvents dmDataManager As clsDataManager = usFensavo.dataManager

#Region "Properties"
    Public ReadOnly Property CreatedNew As Boolean
        Get
            Return bolCreated
        End Get
    End Property
    Public ReadOnly Property CreatedId As Integer
        Get
            Return intCreated_id
        End Get
    End Property
#End Region

    Private Sub ucInternal_activity_checklist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pnlPdf.Controls.Add(pdf_Picker)
        pdf_Picker.Dock = DockStyle.Fill
        ' Edit is checked before copy, and in both modes the PDF of the source header is
        ' preselected, so a copy starts with the source's PDF.
        If intEdit_id <> -1 Then ' Edit
            pdf_Picker.SelectedId = objws.fensavo_get_checklist_header_pdf(StrCompany_id, StrCompany_key, intEdit_id)
        ElseIf intCopy_id <> -1 Then
            pdf_Picker.SelectedId = objws.fensavo_get_checklist_header_pdf(StrCompany_id, StrCompany_key, intCopy_id)
        End If

        translate_form()
    End Sub

    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(2539)
        lblDescription.Text = tlFensavo.Tl(19)
        lblPdf.Text = "PDF"
        btnCancel.Text = tlFensavo.Tl(484)
        ' Copy mode is tested first; otherwise an unset edit id means a new checklist.
        If intCopy_id <> -1 Then
            btnCreate.Text = "Copy"
        ElseIf intEdit_id = -1 Then
            btnCreate.Text = tlFensavo.Tl(4895)
        Else
            btnCreate.Text = tlFensavo.Tl(169)
        End If
        pdf_Picker.btnUpload.Text = tlFensavo.Tl(2540)
        lblUpdate_pdf.Text = tlFensavo.Tl(4517) & ":"
    End Sub

    Public Sub edit(record_no As Integer, name As String)
        Try

            intEdit_id = record_no
            intCopy_id = -1
            tbxDescription.Text = name
            ' Only the first row of the first table is read, and only after ds_is_valid accepts
            ' the result.
            Dim dsResult As DataSet = objws.fensavo_get_checklist_head_row(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(dsResult) Then
                ' A DBNull update_pdf is shown as unchecked; any other stored value goes through
                ' CBool.
                cbxUpdate_document.Checked = CBool(IIf(IsDBNull(dsResult.Tables(0).Rows(0).Item("update_pdf")), False, dsResult.Tables(0).Rows(0).Item("update_pdf")))
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist - edit, message: " & ex.Message)
        End Try
    End Sub

    Public Sub copy(record_no As Integer, name As String)
        Try
            intEdit_id = -1
            intCopy_id = record_no

            tbxDescription.Text = name
            ' Set here as well as in translate_form so the label is right even before Load runs.
            btnCreate.Text = "Copy"

            Dim dsResult As DataSet = objws.fensavo_get_checklist_head_row(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(dsResult) Then
                cbxUpdate_document.Checked = CBool(IIf(IsDBNull(dsResult.Tables(0).Rows(0).Item("update_pdf")), False, dsResult.Tables(0).Rows(0).Item("update_pdf")))
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist - copy, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            Dim checklist_name As String = tbxDescription.Text
            Dim pdfId As Integer = pdf_Picker.SelectedId
            Dim update_pdf As Boolean = cbxUpdate_document.Checked
            ' Each branch shows a message and leaves the control open when the name is empty,
            ' while a name made only of spaces still passes.
            If intEdit_id <> -1 Then ' Edit
                If String.IsNullOrEmpty(checklist_name) Then
                    MsgBox(tlFensavo.Tl(2946) & ".")
                Else
                    logg("ucInternal_activity_checklist btnCreate : Calling fensavo_update_checklist_16_1_75")
                    intCreated_id = objws.fensavo_update_checklist_16_1_75(StrCompany_id, StrCompany_key, intEdit_id, checklist_name, pdfId, update_pdf)
                    bolCreated = True
                    Me.Close()
                End If
            ElseIf intCopy_id <> -1 Then
                If String.IsNullOrEmpty(checklist_name) Then
                    MsgBox(tlFensavo.Tl(2946) & ".")
                Else
                    logg("ucInternal_activity_checklist btnCreate : Calling fensavo_copy_checklist_23_4_0")
                    intCreated_id = objws.fensavo_copy_checklist_23_4_0(StrCompany_id, StrCompany_key, intCopy_id, checklist_name, pdfId, update_pdf)
                    ' A returned id of -1 counts as a failed copy, so the control stays open and
                    ' shows a short message instead of closing.
                    If intCreated_id = -1 Then
                        bolCreated = False
                        show_three_second_message(tlFensavo.Tl(7260), Me.ParentForm)
                    Else
                        bolCreated = True
                        Me.Close()
                    End If
                End If
            Else
                If String.IsNullOrEmpty(checklist_name) Then
                    MsgBox(tlFensavo.Tl(2946) & ".")
                Else
                    intCreated_id = objws.fensavo_create_checklist_16_1_75(StrCompany_id, StrCompany_key, checklist_name, pdfId, update_pdf)
                    bolCreated = True
                    Me.Close()
                End If
            End If
            ' This reload sits after all branches, so it also runs when validation or the copy
            ' failed; its own Try keeps a reload error from being logged as a click error.
            Try
                dmDataManager.loadData(clsData.enmDataType.InternalActivityChecklist, True)
            Catch ex As Exception
                logg("Exception in ucInternal_activity_checklist - Datamanager, message: " & ex.Message)
            End Try
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' Clearing both results makes a cancelled control report no new record to its caller.
            bolCreated = False
            intCreated_id = -1
            Me.Close()
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist - btnCancel_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
