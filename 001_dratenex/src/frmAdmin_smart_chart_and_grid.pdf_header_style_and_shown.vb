' Keeps the PDF header preview label in step with the bold, italics and underline checkboxes, and
' applies the saved skin when the form is shown. Each of the three handlers makes the same call to
' update_header_font_preview. That call reads the header text, font name, font size, size field
' and all three style flags fresh from the controls. The preview therefore always shows every
' style combined, whichever box changed.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Bugsnag
Imports DevExpress.Charts.ModelInternal.Serialization
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UserDesigner
Imports Newtonsoft.Json.Linq

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub chkPDF_header_bold_CheckedChanged(sender As Object, e As EventArgs) Handles chkPDF_header_bold.CheckedChanged
        ' Any exception from building the preview is discarded without logging, so a bad entry in
        ' the size fields does not interrupt the checkbox toggle.
        Try


            ' Each IIf reduces a CheckState to True or False, so an Indeterminate state counts as
            ' not set.
            update_header_font_preview(lblPDF_header_text_preview, txtPDF_header_fontsize.Text, txtPDF_header_text.Text, cbxPDF_header_font.Text, IIf(chkPDF_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_underline.CheckState = CheckState.Checked, True, False), txtPDF_header_size.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkPDF_header_italics_CheckedChanged(sender As Object, e As EventArgs) Handles chkPDF_header_italics.CheckedChanged
        Try


            ' Same call as the bold handler; only the triggering checkbox differs.
            update_header_font_preview(lblPDF_header_text_preview, txtPDF_header_fontsize.Text, txtPDF_header_text.Text, cbxPDF_header_font.Text, IIf(chkPDF_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_underline.CheckState = CheckState.Checked, True, False), txtPDF_header_size.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkPDF_header_underline_CheckedChanged(sender As Object, e As EventArgs) Handles chkPDF_header_underline.CheckedChanged
        Try


            ' Same call again, so toggling underline also reapplies the current bold and italics
            ' values.
            update_header_font_preview(lblPDF_header_text_preview, txtPDF_header_fontsize.Text, txtPDF_header_text.Text, cbxPDF_header_font.Text, IIf(chkPDF_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkPDF_header_underline.CheckState = CheckState.Checked, True, False), txtPDF_header_size.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmAdmin_smart_chart_and_grid_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The skin is applied only when one is stored; an empty or Nothing value leaves the
        ' current default skin in place.
        If Not String.IsNullOrEmpty(usFensavo.skin) Then
            UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        End If
    End Sub


End Class
