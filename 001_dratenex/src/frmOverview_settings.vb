''' <summary>
''' Dialog for choosing a font size from 5 to 30 inclusive. On Load it seeds the text box and the
''' stored size from usFensavo.character_size and translates its captions through tlFensavo.Tl. Save
''' validates the typed value and closes; Cancel closes without changing the stored size. The caller
''' reads font_size once the form has closed.
''' </summary>
Public Class frmOverview_settings
#Region "variables"
    ''' <summary>
    ''' Load overwrites this default with usFensavo.character_size, so Cancel returns the loaded
    ''' value rather than 8.25.
    ''' </summary>
    Private sngFont_size As Single = 8.25

#End Region

#Region "Public Properties"
    Public ReadOnly Property font_size As Single
        Get
            Return sngFont_size
        End Get
    End Property
#End Region

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_settings_Click(sender As Object, e As EventArgs) Handles btnSave_settings.Click
        Try
            Dim sngNew_size As Single = CSng(tbxFont_size.Text)
            ' Both bounds are accepted: 5 and 30 pass, while 4.9 or 30.5 show the message and
            ' leave the form open.
            If sngNew_size >= 5 And sngNew_size <= 30 Then
                sngFont_size = sngNew_size
                Me.Close()
            Else
                MsgBox(tlFensavo.Tl(2167) + "." + tlFensavo.Tl(2168) + ".", MsgBoxStyle.Information, tlFensavo.Tl(2167))
            End If
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(2167) + "." + tlFensavo.Tl(2168) + ".", MsgBoxStyle.Information, tlFensavo.Tl(2167))
        End Try
    End Sub

    Private Sub translate()
        lblFont_size.Text = tlFensavo.Tl(1604)
        Me.Text = tlFensavo.Tl(2166)
        btnCancel.Text = tlFensavo.Tl(484)
        btnSave_settings.Text = tlFensavo.Tl(707)
    End Sub

    Private Sub frmOverview_settings_Load(sender As Object, e As EventArgs) Handles Me.Load
        tbxFont_size.Text = usFensavo.character_size.ToString
        sngFont_size = usFensavo.character_size

        translate()
    End Sub
End Class
