''' <summary>
''' A report form whose caption labels can be switched from their own text to placeholder tags. The
''' flag lives on a translation tag adder created with a reference to the form, and setting the flag
''' rewrites the labels at once.
''' </summary>
Public Class fensavo_report_log_book_list2
    Private translationTagAdder As clsReport_translation_tag_adder
    Public Sub New()
        translationTagAdder = New clsReport_translation_tag_adder(Me)
        InitializeComponent()
    End Sub
    Public Property replace_text_with_tags As Boolean
        Get
            Return translationTagAdder.replace_text_with_tags
        End Get
        Set(value As Boolean)
            ' The flag is stored before add_translation_tags runs, because that method reads it
            ' back; setting False leaves the labels unchanged.
            translationTagAdder.replace_text_with_tags = value
            add_translation_tags()
        End Set
    End Property
    Public Sub add_translation_tags()
        ' With the flag off this method does nothing, so it is safe to call repeatedly.
        If translationTagAdder.replace_text_with_tags Then
            ' The company label gets the real company name, not a tag.
            Me.lblCompany.Text = StrCompany_name
            Me.lblTitle.Text = "<%771%>"
            Me.lblTitle_extra.Text = ""
            Me.lblCreated_date.Text = "<%now%>"
            Me.lblDate.Text = "<%41%> : <%date_from%> - <%date_to%>"
            Me.lblDepartment.Text = "<%2%> : <%department_from%>"
            Me.lblCategory_title.Text = "<%332%> : <%category_from%> - <%category_to%>"
            Me.lblMachine_list.Text = "<%1%> : <%machine_from%> - <%machine_to%>"
            Me.lblStatus_title.Text = "<%32%> : <%status1%> - <%status2%> - <%status3%>"
            Me.lblMachine.Text = "<%1%>"
            Me.lblNumber.Text = "<%327%>"
            Me.lblProblem_description.Text = "<%40%>"
            Me.lblProblem_solution.Text = "<%703%>"
            Me.lblMachine_priority.Text = "<%764%>"
            Me.lblCategory.Text = "<%332%>"
            Me.lblCreated_by.Text = "<%757%>"
            Me.lblLocation.Text = "<%573%>"
            Me.lblPlanned_start_date.Text = "<%2699%>"
            Me.lblStatus.Text = "<%32%>"
            Me.lblHandled_by.Text = "<%770%>"
            Me.lblLocation_details.Text = "<%5162%>"
        End If

    End Sub

End Class
