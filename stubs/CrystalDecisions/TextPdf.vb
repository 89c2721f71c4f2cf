' Stand-in for Crystal Reports: writes a report's plain-text rendering as a simple PDF (A4 pages
' of 9 pt Courier, long lines wrapped), built by hand: header, objects, xref table, trailer.
Namespace CrystalReports.Engine

    Friend Module TextPdf
        Private Const PageHeight As Integer = 842, Margin As Integer = 40, FontSize As Integer = 9, Leading As Integer = 11
        Private Const CharsPerLine As Integer = 95   ' (595 - 2 * 40) / (0.6 * 9)
        Private Const LinesPerPage As Integer = 69   ' (842 - 2 * 40) / 11

        ''' <summary>
        ''' Crystal Reports' own PDF export reproduces the report's layout, fonts, lines and images.
        ''' This writes only the report's plain text, one Courier line per text line, so anything
        ''' drawn rather than written is lost.
        ''' </summary>
        Friend Function Build(text As String) As Byte()
            Dim lines = Wrap(text)
            Dim pageCount = Math.Max(1, (lines.Count + LinesPerPage - 1) \ LinesPerPage)
            ' Objects 1 catalog, 2 page tree, 3 font, then per page a page object and its content.
            Dim objects As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pageCount).Select(Function(p) (4 + 2 * p) & " 0 R")) & "] /Count " & pageCount & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"}
            For p = 0 To pageCount - 1
                Dim content As New StringBuilder()
                content.Append("BT" & vbLf & "/F1 " & FontSize & " Tf" & vbLf & Leading & " TL" & vbLf)
                content.Append(Margin & " " & (PageHeight - Margin - FontSize) & " Td" & vbLf)
                For Each line In lines.Skip(p * LinesPerPage).Take(LinesPerPage)
                    content.Append("(" & Escape(line) & ") Tj T*" & vbLf)
                Next
                content.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                ' Every character is one byte (see Escape), so the length in characters is the length in bytes.
                objects.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
            Next

            Dim latin1 = Encoding.GetEncoding(28591)
            Using pdf As New MemoryStream()
                Dim write = Sub(s As String)
                                Dim bytes = latin1.GetBytes(s)
                                pdf.Write(bytes, 0, bytes.Length)
                            End Sub
                write("%PDF-1.4" & vbLf & "%" & ChrW(&HE2) & ChrW(&HE3) & ChrW(&HCF) & ChrW(&HD3) & vbLf)
                Dim offsets As New List(Of Long)
                For i = 0 To objects.Count - 1
                    offsets.Add(pdf.Position)
                    write((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref = pdf.Position
                write("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each offset In offsets
                    write(offset.ToString("D10") & " 00000 n " & vbLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                Return pdf.ToArray()
            End Using
        End Function

        ' Splits into lines, expands tabs (stops every 8) and wraps lines longer than a page is wide.
        Private Function Wrap(text As String) As List(Of String)
            Dim lines As New List(Of String)
            Dim rawLines = text.Replace(vbCrLf, vbLf).Split(ChrW(10)).ToList()
            If rawLines.Count > 1 AndAlso rawLines.Last() = "" Then rawLines.RemoveAt(rawLines.Count - 1)
            For Each raw In rawLines
                Dim line As New StringBuilder()
                For Each c In raw
                    If c = vbTab Then
                        line.Append(" "c, 8 - line.Length Mod 8)
                    Else
                        line.Append(c)
                    End If
                Next
                Dim s = line.ToString()
                Do
                    lines.Add(s.Substring(0, Math.Min(s.Length, CharsPerLine)))
                    s = s.Substring(Math.Min(s.Length, CharsPerLine))
                Loop While s.Length > 0
            Next
            Return lines
        End Function

        ' PDF string escapes; characters Courier's WinAnsi encoding can't show become "?".
        Private Function Escape(line As String) As String
            Dim out As New StringBuilder()
            For Each c In line
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    out.Append("\"c).Append(c)
                ElseIf (c >= " "c AndAlso c <= "~"c) OrElse (AscW(c) >= 160 AndAlso AscW(c) <= 255) Then
                    out.Append(c)
                Else
                    out.Append("?"c)
                End If
            Next
            Return out.ToString()
        End Function
    End Module

End Namespace
