''' <summary>
''' Swaps the report's fixed label texts for placeholder tags of the form &lt;%...%&gt; when tag
''' replacement is switched on. The on/off flag lives in a translation tag adder built with this
''' report, and setting the flag through the property immediately rewrites the labels.
''' </summary>
Public Class fensavo_report_performance_deviation_list
    ''' <summary>
    ''' Built with this report as its argument; holds the replace flag that the property reads and
    ''' writes.
    ''' </summary>
    Dim translationTagAdder As New clsReport_translation_tag_adder(Me)

    Public Property replace_text_with_tags As Boolean
        Get
            Return translationTagAdder.replace_text_with_tags
        End Get
        Set(ByVal value As Boolean)
            translationTagAdder.replace_text_with_tags = value

            ' Reapplies at once; setting False leaves labels as they are, since nothing here
            ' restores the originals.
            Call Me.add_translation_tags()
        End Set
    End Property

    Sub add_translation_tags()
        If translationTagAdder.replace_text_with_tags Then
            ' The company name and the emptied extra title are the only texts here that are not
            ' tags.
            Me.lblCompany.Text = StrCompany_name
            Me.lblTitle.Text = "<%5041%>" '"Prestandaavvikelser"
            Me.lblTitle_extra.Text = ""

            Me.lblCreated_date.Text = "<%now%>"
            ' Filter labels pair a tag with from/to range placeholders, separated by a spaced
            ' colon.
            Me.lblDate.Text = "<%41%> : <%date_from%> - <%date_to%>" '"#date# : <%date_from%> - <%date_to%>"
            Me.lblDepartment.Text = "<%2%> : <%department_from%> - <%department_to%>" '"#department# : <%department_from%> - <%department_to%>"
            Me.lblZone.Text = "<%331%> : <%zone_from%> - <%zone_to%>" '"#zone# : <%zone_from%> - <%zone_to%>"
            Me.lblCategory.Text = "<%332%> : <%category_from%> - <%category_to%>" '"#category# : <%category_from%> - <%category_to%>"
            Me.lblMachine_list.Text = "<%1%> : <%machine_from%> - <%machine_to%>" '"#machine_list# : <%machine_from%> - <%machine_to%>"
            Me.lblShift.Text = "<%245%> : <%shift_from%> - <%shift_to%>" '"#shift# : <%shift_from%> - <%shift_to%>"
            Me.lblParts.Text = "<%604%> : <%part_from%> - <%part_to%>" '"#parts# : <%part_from%> - <%part_to%>"

            Me.lblFrom.Text = "<%77%>" '"Från",
            Me.lblRuntime.Text = "<%187%>" '"#runtime#",
            Me.lblStopp_time.Text = "<%217%>" '"#stop_time#",
            Me.lblDeviation_percent.Text = "<%5052%>" '"#deviation_p#",
            Me.lblCode.Text = "<%2690%>" '"#code#",
            Me.lblDeviation_description.Text = "<%2101%>" '"#deviation_description#",
            Me.lblStatus.Text = "<%32%>" '"#status#",
            Me.lblPart_no.Text = "<%393%>" '"#part_no#",
            Me.lblMachine.Text = "<%1%> :" '"#machine#",
            Me.lblSum.Text = "<%459%>" '"#sum#"
        End If
    End Sub

End Class
