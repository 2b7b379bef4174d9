' Keeps two header previews on the admin form in step with their settings, plus a picture for the
' chosen four-pack configuration. Whenever a web-header or gauge-header setting changes, its
' handler checks that the font size, text, font name and pixel size are usable. It then passes the
' current values, with bold, italic and underline read from the check boxes, to
' update_header_font_preview along with the preview label to redraw. Every handler in a group
' repeats the same guard and call, so the preview refreshes with all current values whichever
' control fired, and only when every input passes. Overflow failures from the preview update are
' written to logg rather than propagating.
Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Changing the web header's pixel size re-runs the guarded preview refresh. IsNumeric accepts
    ''' any text Visual Basic can read as a number, such as "12" or "12.5", and the values are
    ''' passed on as the raw strings. The text checks compare against "" without trimming, so a
    ''' header of a single space passes.
    ''' </summary>
    Private Sub txtWeb_header_size_pixels_TextChanged(sender As Object, e As EventArgs) Handles txtWeb_header_size_pixels.TextChanged


        ' And evaluates every operand without short-circuiting, which is harmless because each
        ' test only reads control text. All four must hold: for example, a font size of "abc"
        ' skips the call and leaves the preview label as it was.
        If IsNumeric(txtWeb_heading_fontsize.Text) And txtWeb_header.Text <> "" And cbxWeb_header_font.Text <> "" And IsNumeric(txtWeb_header_size_pixels.Text) Then

            Try
                ' Each IIf turns a check box's CheckState into True only when it is Checked, so an
                ' Indeterminate box counts as not set. The pixel size goes last.
                update_header_font_preview(lblWeb_header_preview, txtWeb_heading_fontsize.Text, txtWeb_header.Text, cbxWeb_header_font.Text, IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, True, False), txtWeb_header_size_pixels.Text)
            Catch ex As OverflowException
                ' Only OverflowException is caught and logged with the handler's name. Any other
                ' exception from the preview update propagates out of the event handler.
                logg("Errors occurred in txtWeb_header_size_pixels_TextChanged, message : " + ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Toggling bold re-runs the same guard and refresh. CheckedChanged fires on both checking and
    ''' unchecking, so removing bold also redraws the preview.
    ''' </summary>
    Private Sub cbxWeb_header_bold_CheckedChanged(sender As Object, e As EventArgs) Handles cbxWeb_header_bold.CheckedChanged


        If IsNumeric(txtWeb_heading_fontsize.Text) And txtWeb_header.Text <> "" And cbxWeb_header_font.Text <> "" And IsNumeric(txtWeb_header_size_pixels.Text) Then

            Try
                update_header_font_preview(lblWeb_header_preview, txtWeb_heading_fontsize.Text, txtWeb_header.Text, cbxWeb_header_font.Text, IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, True, False), txtWeb_header_size_pixels.Text)
            Catch ex As OverflowException
                logg("Errors occurred in cbxWeb_header_bold_CheckedChanged, message : " + ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Italic toggle, with the same guard and refresh as the bold handler so the preview shows all
    ''' three style flags together.
    ''' </summary>
    Private Sub cbxWeb_header_italics_CheckedChanged(sender As Object, e As EventArgs) Handles cbxWeb_header_italics.CheckedChanged


        If IsNumeric(txtWeb_heading_fontsize.Text) And txtWeb_header.Text <> "" And cbxWeb_header_font.Text <> "" And IsNumeric(txtWeb_header_size_pixels.Text) Then

            Try
                update_header_font_preview(lblWeb_header_preview, txtWeb_heading_fontsize.Text, txtWeb_header.Text, cbxWeb_header_font.Text, IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, True, False), txtWeb_header_size_pixels.Text)
            Catch ex As OverflowException
                logg("Errors occurred in cbxWeb_header_italics_CheckedChanged, message : " + ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Underline toggle, again rebuilding the preview from every web-header control rather than
    ''' only the one that changed.
    ''' </summary>
    Private Sub cbxWeb_header_underline_CheckedChanged(sender As Object, e As EventArgs) Handles cbxWeb_header_underline.CheckedChanged

        If IsNumeric(txtWeb_heading_fontsize.Text) And txtWeb_header.Text <> "" And cbxWeb_header_font.Text <> "" And IsNumeric(txtWeb_header_size_pixels.Text) Then

            Try
                update_header_font_preview(lblWeb_header_preview, txtWeb_heading_fontsize.Text, txtWeb_header.Text, cbxWeb_header_font.Text, IIf(cbxWeb_header_bold.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_italics.CheckState = CheckState.Checked, True, False), IIf(cbxWeb_header_underline.CheckState = CheckState.Checked, True, False), txtWeb_header_size_pixels.Text)
            Catch ex As OverflowException
                logg("Errors occurred in cbxWeb_header_underline_CheckedChanged, message : " + ex.Message)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Gauge-header counterpart of the web refresh, redrawing lblGauge_header_preview. Here the
    ''' text and font name are trimmed before the empty test, so whitespace-only entries block the
    ''' refresh, unlike the web checks.
    ''' </summary>
    Private Sub txtGauge_header_text_TextChanged(sender As Object, e As EventArgs) Handles txtGauge_header_text.TextChanged


        ' The font size, trimmed text, trimmed font name and header size must all pass. For
        ' example, text "   " trims to "" and skips the call, while a size of "" fails IsNumeric.
        If IsNumeric(txtGauge_header_font_size.Text) And Trim(txtGauge_header_text.Text) <> "" And Trim(cbxGauge_header_font.Text) <> "" And IsNumeric(txtGauge_header_font_size.Text) And IsNumeric(txtGauge_header_size.Text) Then

            Try
                ' Same argument order as the web call: label, font size, text, font, the bold,
                ' italic and underline flags from the gauge check boxes, then header size.
                update_header_font_preview(lblGauge_header_preview, txtGauge_header_font_size.Text, txtGauge_header_text.Text, cbxGauge_header_font.Text,
                 IIf(chkGauge_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_underline.CheckState = CheckState.Checked, True, False), txtGauge_header_size.Text)
            Catch ex As OverflowException
                logg("Errors occurred in txtGauge_header_text_TextChanged, message : " + ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Picking a different gauge font refreshes the preview, provided the other gauge inputs are
    ''' already valid.
    ''' </summary>
    Private Sub cbxGauge_header_font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxGauge_header_font.SelectedIndexChanged

        If IsNumeric(txtGauge_header_font_size.Text) And Trim(txtGauge_header_text.Text) <> "" And Trim(cbxGauge_header_font.Text) <> "" And IsNumeric(txtGauge_header_font_size.Text) And IsNumeric(txtGauge_header_size.Text) Then

            Try
                update_header_font_preview(lblGauge_header_preview, txtGauge_header_font_size.Text, txtGauge_header_text.Text, cbxGauge_header_font.Text,
                 IIf(chkGauge_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_underline.CheckState = CheckState.Checked, True, False), txtGauge_header_size.Text)
            Catch ex As OverflowException
                logg("Errors occurred in cbxGauge_header_font_SelectedIndexChanged, message : " + ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Editing the gauge font size refreshes on each keystroke that leaves a numeric value.
    ''' Intermediate text such as "-" fails the guard and leaves the last preview showing.
    ''' </summary>
    Private Sub txtGauge_header_font_size_TextChanged(sender As Object, e As EventArgs) Handles txtGauge_header_font_size.TextChanged

        If IsNumeric(txtGauge_header_font_size.Text) And Trim(txtGauge_header_text.Text) <> "" And Trim(cbxGauge_header_font.Text) <> "" And IsNumeric(txtGauge_header_font_size.Text) And IsNumeric(txtGauge_header_size.Text) Then

            Try
                update_header_font_preview(lblGauge_header_preview, txtGauge_header_font_size.Text, txtGauge_header_text.Text, cbxGauge_header_font.Text,
                 IIf(chkGauge_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_underline.CheckState = CheckState.Checked, True, False), txtGauge_header_size.Text)
            Catch ex As OverflowException
                logg("Errors occurred in txtGauge_header_font_size_TextChanged, message : " + ex.Message)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Bold toggle for the gauge header. Both directions of the change redraw the preview.
    ''' </summary>
    Private Sub chkGauge_header_bold_CheckedChanged(sender As Object, e As EventArgs) Handles chkGauge_header_bold.CheckedChanged

        If IsNumeric(txtGauge_header_font_size.Text) And Trim(txtGauge_header_text.Text) <> "" And Trim(cbxGauge_header_font.Text) <> "" And IsNumeric(txtGauge_header_font_size.Text) And IsNumeric(txtGauge_header_size.Text) Then

            Try
                update_header_font_preview(lblGauge_header_preview, txtGauge_header_font_size.Text, txtGauge_header_text.Text, cbxGauge_header_font.Text,
                 IIf(chkGauge_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_underline.CheckState = CheckState.Checked, True, False), txtGauge_header_size.Text)
            Catch ex As OverflowException
                logg("Errors occurred in chkGauge_header_bold_CheckedChanged, message : " + ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Italic toggle for the gauge header, using the same guard and call.
    ''' </summary>
    Private Sub chkGauge_header_italics_CheckedChanged(sender As Object, e As EventArgs) Handles chkGauge_header_italics.CheckedChanged

        If IsNumeric(txtGauge_header_font_size.Text) And Trim(txtGauge_header_text.Text) <> "" And Trim(cbxGauge_header_font.Text) <> "" And IsNumeric(txtGauge_header_font_size.Text) And IsNumeric(txtGauge_header_size.Text) Then

            Try
                update_header_font_preview(lblGauge_header_preview, txtGauge_header_font_size.Text, txtGauge_header_text.Text, cbxGauge_header_font.Text,
                 IIf(chkGauge_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_underline.CheckState = CheckState.Checked, True, False), txtGauge_header_size.Text)
            Catch ex As OverflowException
                logg("Errors occurred in chkGauge_header_italics_CheckedChanged, message : " + ex.Message)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Underline toggle for the gauge header, using the same guard and call.
    ''' </summary>
    Private Sub chkGauge_header_underline_CheckedChanged(sender As Object, e As EventArgs) Handles chkGauge_header_underline.CheckedChanged

        If IsNumeric(txtGauge_header_font_size.Text) And Trim(txtGauge_header_text.Text) <> "" And Trim(cbxGauge_header_font.Text) <> "" And IsNumeric(txtGauge_header_font_size.Text) And IsNumeric(txtGauge_header_size.Text) Then

            Try
                update_header_font_preview(lblGauge_header_preview, txtGauge_header_font_size.Text, txtGauge_header_text.Text, cbxGauge_header_font.Text,
                 IIf(chkGauge_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_underline.CheckState = CheckState.Checked, True, False), txtGauge_header_size.Text)
            Catch ex As OverflowException
                logg("Errors occurred in chkGauge_header_underline_CheckedChanged, message : " + ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Editing the gauge header size refreshes the preview once the value is numeric and the other
    ''' inputs pass.
    ''' </summary>
    Private Sub txtGauge_header_size_TextChanged(sender As Object, e As EventArgs) Handles txtGauge_header_size.TextChanged

        If IsNumeric(txtGauge_header_font_size.Text) And Trim(txtGauge_header_text.Text) <> "" And Trim(cbxGauge_header_font.Text) <> "" And IsNumeric(txtGauge_header_font_size.Text) And IsNumeric(txtGauge_header_size.Text) Then

            Try
                update_header_font_preview(lblGauge_header_preview, txtGauge_header_font_size.Text, txtGauge_header_text.Text, cbxGauge_header_font.Text,
                 IIf(chkGauge_header_bold.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_italics.CheckState = CheckState.Checked, True, False), IIf(chkGauge_header_underline.CheckState = CheckState.Checked, True, False), txtGauge_header_size.Text)
            Catch ex As OverflowException
                logg("Errors occurred in txtGauge_header_size_TextChanged, message : " + ex.Message)
            End Try

        End If
    End Sub


    ''' <summary>
    ''' Shows the stored picture for the chosen configuration, using the selected item converted to
    ''' String as the key into dictConfig_pictures. The same key is used for both the test and the
    ''' assignment.
    ''' </summary>
    Private Sub cbxFour_pack_config_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxFour_pack_config.SelectedIndexChanged

        Try

            If Not IsNothing(cbxFour_pack_config.SelectedItem) Then

                ' An entry whose value is Nothing hides the picture box. The earlier Image stays
                ' assigned but is not shown.
                If Not IsNothing(dictConfig_pictures(CType(cbxFour_pack_config.SelectedItem, String))) Then

                    Me.pbFour_pack_config.Image = dictConfig_pictures(CType(cbxFour_pack_config.SelectedItem, String))
                    ' Visible is set again here because the Nothing branch or an earlier selection
                    ' may have hidden the box.
                    pbFour_pack_config.Visible = True

                Else

                    pbFour_pack_config.Visible = False

                End If

            Else

                ' With no selection the image is cleared but Visible is not changed, so the box
                ' keeps whatever visibility it had.
                Me.pbFour_pack_config.Image = Nothing

            End If

        Catch ex As Exception

            ' Any exception from the lookup or the cast lands here and clears the image, again
            ' leaving Visible untouched. The handler therefore never raises an error to the form.
            Me.pbFour_pack_config.Image = Nothing

        End Try

    End Sub

End Class
