''' <summary>
''' A user control that shows a PDF loaded from the database, with an optional styled header label
''' above it. Callers set the public properties (parent, position, size, file ID and header
''' settings) and then call show_me. show_me attaches and places the control, loads the PDF bytes
''' into the viewer, styles the header, then sizes or collapses the header row. Each step logs its
''' own errors instead of throwing them.
''' </summary>
Public Class ucPDF

#Region "class specific variables"
    Property size_control As Size
    Property location_control As Point
    Property parent_control As Control
    ''' <summary>
    ''' Passed as text to the file manager in load_pdf_file, so it must be set before show_me.
    ''' </summary>
    Property DB_file_ID As Integer = -1
    Property header_underline As Boolean = False
    Property header_italics As Boolean = False
    Property header_bold As Boolean = False
    ''' <summary>
    ''' Header row height; for example 30 gives a 30-pixel row with the label shown, while 0 or less
    ''' hides the label and collapses the row.
    ''' </summary>
    Property header_size As Integer = 0
    Property header_fontsize As Integer = 0
    Property header_font As String
    Property object_id As Integer
    Property header As String
    Dim fmFile_manager As File_Manager = New File_Manager("")

#End Region

#Region "form related attributes and methods"
    Private Sub ucPDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub show_me()
        Dim styles As TableLayoutRowStyleCollection = tlpPDF.RowStyles

        Try

            Me.Parent = parent_control
            Me.Location = location_control
            Me.Size = size_control
            load_pdf_file()
            set_header_text()

            If header_size > 0 Then
                styles.Item(0).Height = header_size
                lblPDF_header.Visible = True
            Else
                styles.Item(0).Height = 0
                lblPDF_header.Visible = False
            End If

            ' Switching to Absolute makes the height set above take effect as a fixed size in both
            ' branches.
            tlpPDF.RowStyles.Item(0).SizeType = SizeType.Absolute
            Me.Visible = True
        Catch ex As Exception
            logg("Errors occurred in ucPDF, show_me, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

#End Region

#Region "methods for controls"
    Private Sub load_pdf_file()
        Dim bytes() As Byte
        Dim stream As New System.IO.MemoryStream

        Try
            bytes = fmFile_manager.load_file_path_from_database(CStr(DB_file_ID))
            ' An empty result leaves the viewer as it was.
            If bytes.Length > 0 Then
                stream.SetLength(bytes.Length)
                stream.Write(bytes, 0, bytes.Length)
                ' Write leaves the position at the end, so rewind for the viewer to read from the
                ' first byte.
                stream.Seek(0, System.IO.SeekOrigin.Begin)
                pdfViewer.LoadDocument(stream)
                pdfViewer.Refresh()
            End If
        Catch ex As Exception
            logg("Errors occurred in ucPDF, load_pdf_file, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub set_header_text()
        Try
            ' The helper takes a Control, so the label goes in through a Control variable and is
            ' cast back to Label afterwards.
            Dim ctrl As Control = lblPDF_header
            update_label_with_font(ctrl, header_fontsize, header, header_font, header_bold, header_italics, header_underline, header_size)
            lblPDF_header = CType(ctrl, Label)
        Catch ex As Exception
            logg("Errors occurred in ucPDF, set_header_text, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

End Class
