''' <summary>
''' Shows one certificate as the inspection certificate report: the head (fensavo_get_certificate_head)
''' fills the header report, and each certificate line (fensavo_get_certificate_lines_for_certificate)
''' is added below it as a production data row. The report is shown as PDF.
''' </summary>
Public Class frmFenbenix_certificate_viewer
    Private intCertificate_no As Integer

    Public Sub New(intCertificate_no As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.intCertificate_no = intCertificate_no
        Me.Text = tlFensavo.Tl(5242) & " " & intCertificate_no.ToString
    End Sub

    ''' <summary>
    ''' The first of the named columns the row holds, as text; "" when none is there or it is null.
    ''' </summary>
    Private Function column_text(dr As DataRow, ParamArray column_names As String()) As String
        For Each strName As String In column_names
            If dr.Table.Columns.Contains(strName) Then
                Return If(IsDBNull(dr(strName)), "", CStr(dr(strName)))
            End If
        Next
        Return ""
    End Function

    Private Sub frmFenbenix_certificate_viewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dsHead As DataSet = objws.fensavo_get_certificate_head(StrCompany_id, StrCompany_key, intCertificate_no)
            If Not ds_is_valid(dsHead) Then
                MsgBox(tlFensavo.Tl(5242) & " " & intCertificate_no.ToString & " " & tlFensavo.Tl(5635) & ".", MsgBoxStyle.Information, tlFensavo.Tl(5242))
                Exit Sub
            End If
            Dim drHead As DataRow = dsHead.Tables(0).Rows(0)
            Dim report As New fensavo_report_certificate_header
            report.XrCell_certificate_no.Text = intCertificate_no.ToString
            report.XrCell_certificate_date.Text = column_text(drHead, "create_date", "time_stamp")
            report.XrCell_order_no.Text = column_text(drHead, "fenbenix_order_no", "order_no")
            report.XrCell_customer.Text = column_text(drHead, "customer")
            report.XrCell_customer_address_1.Text = column_text(drHead, "customer_address_1")
            report.XrCell_customer_address_2.Text = column_text(drHead, "customer_address_2")
            report.XrCell_part_no.Text = column_text(drHead, "part_no")
            report.XrCell_product.Text = column_text(drHead, "product")
            report.XrCell_quantity.Text = column_text(drHead, "quantity")
            report.XrCell_customer_production_no.Text = column_text(drHead, "customer_p_o_number")
            report.XrCell_customer_part_no.Text = column_text(drHead, "customer_part_no")

            Dim dsLines As DataSet = objws.fensavo_get_certificate_lines_for_certificate(StrCompany_id, StrCompany_key, intCertificate_no)
            If ds_is_valid(dsLines) Then
                Dim sngTop As Single = 0
                For Each drLine As DataRow In dsLines.Tables(0).Rows
                    Dim row As New fensavo_report_certificate_row
                    row.XrCell_production_order_no.Text = column_text(drLine, "work_order_no")
                    row.XrCell_raw_material_batch_no.Text = column_text(drLine, "raw_material_batch_no")
                    row.XrCell_production_date.Text = column_text(drLine, "time_stamp")
                    row.XrCell_machine_text_label.Text = tlFensavo.Tl(1)
                    row.XrCell_machine_text.Text = column_text(drLine, "machine_id")
                    row.XrCell_mean_outer_diameter_value.Text = column_text(drLine, "outer_diameter")
                    row.XrCell_min_wall_thickness_value.Text = column_text(drLine, "min_wall_thickness")
                    row.XrCell_max_wall_thickness_value.Text = column_text(drLine, "max_wall_thickness")
                    row.XrCell_cross_link_degree_value.Text = column_text(drLine, "cross_link_degree_text")

                    Dim srRow As New DevExpress.XtraReports.UI.XRSubreport
                    srRow.ReportSource = row
                    srRow.CanGrow = True
                    srRow.TopF = sngTop
                    report.Detail.Controls.Add(srRow)
                    sngTop = srRow.BottomF
                Next
            End If

            Dim msPdf As New IO.MemoryStream
            report.ExportToPdf(msPdf)
            msPdf.Position = 0
            PdfViewer1.LoadDocument(msPdf)
        Catch ex As Exception
            logg("Exception in frmFenbenix_certificate_viewer - Load, message: " & ex.Message)
        End Try
    End Sub
End Class
