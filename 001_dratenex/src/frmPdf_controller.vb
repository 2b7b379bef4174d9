' A small remote-control form that drives a PdfViewer and a SplitContainer owned by its caller:
' its buttons change the viewer's zoom and scroll position in steps of 10 and move the splitter. A
' label mirrors the viewer's zoom, kept current by a ZoomChanged subscription that is renewed
' whenever the form is shown. The save button only raises SaveSettingsClicked, so the owner
' decides what is saved.
Imports DevExpress.XtraPdfViewer
Public Class frmPdf_controller
    Public Event SaveSettingsClicked()
    Private WithEvents pdfViewer As PdfViewer
    Private WithEvents scSplit_container As SplitContainer

    ''' <summary>
    ''' Only stores the caller's controls, so every button acts on the caller's live viewer and
    ''' splitter rather than on copies.
    ''' </summary>
    Public Sub New(ByRef pdfViewer As PdfViewer, ByRef scSplit_container As SplitContainer)
        InitializeComponent()
        Me.pdfViewer = pdfViewer
        Me.scSplit_container = scSplit_container
    End Sub

    Private Sub btnZoom_in_Click(sender As Object, e As EventArgs) Handles btnZoom_in.Click
        ' Adds 10 to ZoomFactor, so 100 becomes 110.
        pdfViewer.ZoomFactor += 10
    End Sub

    Private Sub btnZoom_out_Click(sender As Object, e As EventArgs) Handles btnZoom_out.Click
        pdfViewer.ZoomFactor -= 10
    End Sub

    Private Sub btnPane_left_Click(sender As Object, e As EventArgs) Handles btnPane_left.Click
        pdfViewer.ScrollHorizontal(-10)
    End Sub

    Private Sub btnPane_right_Click(sender As Object, e As EventArgs) Handles btnPane_right.Click
        pdfViewer.ScrollHorizontal(10)
    End Sub

    Private Sub btnPane_up_Click(sender As Object, e As EventArgs) Handles btnPane_up.Click
        pdfViewer.ScrollVertical(-10)
    End Sub

    Private Sub btnPane_down_Click(sender As Object, e As EventArgs) Handles btnPane_down.Click
        pdfViewer.ScrollVertical(10)
    End Sub

    ''' <summary>
    ''' Fills the label before any ZoomChanged arrives, then centers the form over its Owner.
    ''' </summary>
    Private Sub frmPdf_controller_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'actualización del zoom
        lblCurrent_zoom.Text = pdfViewer.ZoomFactor.ToString("F0")
        'centrado del form
        CenterForm(Me, Owner)
    End Sub

    ''' <summary>
    ''' "F0" rounds to a whole number, so a zoom of 125.6 shows as "126".
    ''' </summary>
    Private Sub pdfViewer_ZoomChanged(sender As Object, e As PdfZoomChangedEventArgs) Handles pdfViewer.ZoomChanged
        Try
            'actualización del zoom
            lblCurrent_zoom.Text = pdfViewer.ZoomFactor.ToString("F0")
        Catch ex As Exception
            logg("Exception in pdfViewer_ZoomChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmPdf_controller_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Detaches so the viewer no longer updates this form's label after it closes.
        RemoveHandler pdfViewer.ZoomChanged, AddressOf pdfViewer_ZoomChanged
    End Sub

    Private Sub frmPdf_controller_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            ' Removing before adding keeps repeated showings from stacking duplicate
            ' subscriptions.
            RemoveHandler pdfViewer.ZoomChanged, AddressOf pdfViewer_ZoomChanged
            AddHandler pdfViewer.ZoomChanged, AddressOf pdfViewer_ZoomChanged
        End If
    End Sub

    Private Sub btnSave_pdf_settings_Click(sender As Object, e As EventArgs) Handles btnSave_pdf_settings.Click
        'encadenamiento de eventos del tipo evClick_formA -> evClick_FormB
        RaiseEvent SaveSettingsClicked()
    End Sub

    Private Sub btnPanel_left_Click(sender As Object, e As EventArgs) Handles btnPanel_left.Click
        ' Clamps at zero: a distance of 7 becomes 0 rather than -3.
        If scSplit_container.SplitterDistance >= 10 Then
            scSplit_container.SplitterDistance -= 10
        Else
            scSplit_container.SplitterDistance = 0
        End If
    End Sub

    Private Sub btnPanel_right_Click(sender As Object, e As EventArgs) Handles btnPanel_right.Click
        scSplit_container.SplitterDistance += 10
    End Sub

End Class
