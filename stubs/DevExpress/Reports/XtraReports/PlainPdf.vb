' Part of the stand-in for DevExpress XtraReports (not served by any registry): the smallest PDF
' writer the report's (and the grid's) ExportToPdf needs. It writes lines of text, top down, in Helvetica 9 pt
' (Latin-1 characters; others become "?"), as many lines to a page as fit; a PDF 1.4 file with one
' font, a page object and content stream per page, and its cross-reference table.
Imports System.Globalization

<Assembly: Runtime.CompilerServices.InternalsVisibleTo("DevExpress.Grid")>

Namespace Global.DevExpress.XtraReports.UI

    Friend Module PlainPdf

        Private ReadOnly Latin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)

        ''' <summary>Writes the lines as a PDF of pages width x height points.</summary>
        Friend Sub Write(stream As IO.Stream, lines As IEnumerable(Of String), width As Single, height As Single)
            Const margin As Single = 36, size As Integer = 9, leading As Integer = 11
            Dim all = lines.SelectMany(Function(l) l.Split(New String() {vbCrLf, vbLf, vbCr}, StringSplitOptions.None)).ToList()
            Dim perPage = Math.Max(1, CInt(Math.Floor((height - 2 * margin) / leading)))
            Dim pages = Math.Max(1, CInt(Math.Ceiling(all.Count / perPage)))
            Dim n = Function(v As Single) v.ToString("0.##", CultureInfo.InvariantCulture)

            ' Objects 1 catalog, 2 page tree, 3 font, then a page and its contents for each page.
            Dim objects As New List(Of String)
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pages).Select(Function(p) (4 + 2 * p) & " 0 R")) & "] /Count " & pages & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            For p = 0 To pages - 1
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & n(width) & " " & n(height) & "] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                Dim content As New System.Text.StringBuilder()
                content.Append("BT /F1 " & size & " Tf " & leading & " TL " & n(margin) & " " & n(height - margin - size) & " Td")
                For Each line In all.Skip(p * perPage).Take(perPage)
                    content.Append(" (" & Latin1.GetString(Latin1.GetBytes(line)).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*")
                Next
                content.Append(" ET")
                objects.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
            Next

            ' Every character is one byte, so the text's lengths are the byte offsets.
            Dim pdf As New System.Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i = 0 To objects.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                pdf.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Dim bytes = Latin1.GetBytes(pdf.ToString())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

    End Module

End Namespace
