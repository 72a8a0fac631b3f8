' Stand-in for Microsoft.Reporting.WinForms: the plain renderings of a report's content
' (text lines; a minimal PDF with the standard Helvetica and Courier fonts in WinAnsi encoding;
' a PNG picture; SpreadsheetML XML for "Excel"; UTF-8 text).
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Friend Enum LineKind
        Title
        Heading
        Text
        TableHeader
        TableRow
    End Enum

    Friend NotInheritable Class TextLine
        Public Kind As LineKind
        Public Text As String
        ''' <summary>For table lines: the width of the table in characters.</summary>
        Public TableChars As Integer
    End Class

    Friend NotInheritable Class PlainRenderer

        Private Const WrapChars As Integer = 100
        Private Const MaxCellChars As Integer = 40

        Private Sub New()
        End Sub

        ' ---------------------------------------------------------------------------------------
        ' Lines

        Public Shared Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim text As String
            If TypeOf value Is DateTime Then
                Dim d = DirectCast(value, DateTime)
                text = If(d.TimeOfDay = TimeSpan.Zero, d.ToString("d", CultureInfo.CurrentCulture), d.ToString("g", CultureInfo.CurrentCulture))
            ElseIf TypeOf value Is Byte() Then
                text = "(binary)"
            ElseIf TypeOf value Is IFormattable Then
                text = DirectCast(value, IFormattable).ToString(Nothing, CultureInfo.CurrentCulture)
            Else
                text = value.ToString()
            End If
            Return text.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
        End Function

        Private Shared Function IsNumber(value As Object) As Boolean
            Select Case Type.GetTypeCode(If(value Is Nothing, GetType(Object), value.GetType()))
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function

        Public Shared Function Lines(content As ReportContent) As List(Of TextLine)
            Dim result As New List(Of TextLine)
            Dim add = Sub(kind As LineKind, text As String) result.Add(New TextLine With {.Kind = kind, .Text = text})
            add(LineKind.Title, content.Title)
            If content.Parameters.Count > 0 Then
                add(LineKind.Text, "")
                add(LineKind.Heading, "Parameters")
                For Each p In content.Parameters
                    Dim text = p.Key & " = " & p.Value.Replace(vbCrLf, " ").Replace(vbLf, " ")
                    Do While text.Length > WrapChars
                        Dim cut = text.LastIndexOf(" "c, WrapChars)
                        If cut <= 0 Then cut = WrapChars
                        add(LineKind.Text, text.Substring(0, cut))
                        text = "    " & text.Substring(cut).TrimStart()
                    Loop
                    add(LineKind.Text, text)
                Next
            End If
            For Each table In content.Tables
                add(LineKind.Text, "")
                add(LineKind.Heading, table.Caption)
                If table.Columns.Count = 0 Then Continue For
                Dim cells = table.Rows.Select(Function(r) r.Select(Function(v) Clip(FormatValue(v))).ToArray()).ToList()
                Dim widths(table.Columns.Count - 1) As Integer
                Dim rightAlign(table.Columns.Count - 1) As Boolean
                For c = 0 To table.Columns.Count - 1
                    Dim col = c
                    widths(c) = Math.Max(Clip(table.Columns(c)).Length, If(cells.Count = 0, 0, cells.Max(Function(r) r(col).Length)))
                    Dim present = table.Rows.Where(Function(r) r(col) IsNot Nothing AndAlso Not TypeOf r(col) Is DBNull).ToList()
                    rightAlign(c) = present.Count > 0 AndAlso present.All(Function(r) IsNumber(r(col)))
                Next
                Dim tableChars = widths.Sum() + 2 * (widths.Length - 1)
                Dim joinRow = Function(values As String()) As String
                                  Dim parts(values.Length - 1) As String
                                  For c = 0 To values.Length - 1
                                      parts(c) = If(rightAlign(c), values(c).PadLeft(widths(c)), values(c).PadRight(widths(c)))
                                  Next
                                  Return String.Join("  ", parts).TrimEnd()
                              End Function
                result.Add(New TextLine With {.Kind = LineKind.TableHeader, .TableChars = tableChars,
                           .Text = joinRow(table.Columns.Select(Function(n) Clip(n)).ToArray())})
                result.Add(New TextLine With {.Kind = LineKind.TableRow, .TableChars = tableChars,
                           .Text = String.Join("  ", widths.Select(Function(w) New String("-"c, w)))})
                For Each r In cells
                    result.Add(New TextLine With {.Kind = LineKind.TableRow, .TableChars = tableChars, .Text = joinRow(r)})
                Next
            Next
            Return result
        End Function

        Private Shared Function Clip(text As String) As String
            If text.Length <= MaxCellChars Then Return text
            Return text.Substring(0, MaxCellChars - 3) & "..."
        End Function

        ' ---------------------------------------------------------------------------------------
        ' Text

        Public Shared Function ToText(content As ReportContent) As Byte()
            Dim sb As New StringBuilder()
            For Each line In Lines(content)
                sb.Append(line.Text).Append(vbCrLf)
            Next
            Return New UTF8Encoding(False).GetBytes(sb.ToString())
        End Function

        ' ---------------------------------------------------------------------------------------
        ' PDF: A4 pages, standard fonts (F1 Helvetica, F2 Helvetica-Bold, F3 Courier,
        ' F4 Courier-Bold), WinAnsiEncoding, one content stream per page.

        Private Const PageWidth As Integer = 595
        Private Const PageHeight As Integer = 842
        Private Const Margin As Integer = 40

        Private Shared Sub PdfStyle(line As TextLine, ByRef font As String, ByRef size As Double)
            Select Case line.Kind
                Case LineKind.Title : font = "F2" : size = 14
                Case LineKind.Heading : font = "F2" : size = 11
                Case LineKind.Text : font = "F1" : size = 10
                Case Else
                    font = If(line.Kind = LineKind.TableHeader, "F4", "F3")
                    ' Courier is 0.6 em wide: fit the table to the page, between 5 and 9 points.
                    size = Math.Max(5, Math.Min(9, Math.Floor((PageWidth - 2 * Margin) / (0.6 * Math.Max(1, line.TableChars)) * 10) / 10))
            End Select
        End Sub

        Public Shared Function ToPdf(content As ReportContent) As Byte()
            ' Lay the lines out on pages first, so that each page can say "Page i of n".
            Dim pages As New List(Of StringBuilder)
            Dim page As StringBuilder = Nothing
            Dim y As Double = 0
            For Each line In Lines(content)
                Dim font As String = Nothing, size As Double
                PdfStyle(line, font, size)
                Dim leading = size * 1.25
                If page Is Nothing OrElse y - leading < Margin + 20 Then
                    page = New StringBuilder()
                    pages.Add(page)
                    y = PageHeight - Margin
                End If
                y -= leading
                If line.Text.Length > 0 Then
                    page.AppendFormat(CultureInfo.InvariantCulture, "BT /{0} {1} Tf {2} {3} Td ({4}) Tj ET" & vbLf,
                                      font, size, Margin, Math.Round(y, 2), PdfString(line.Text))
                End If
            Next
            For i = 0 To pages.Count - 1
                pages(i).AppendFormat(CultureInfo.InvariantCulture, "BT /F1 8 Tf {0} {1} Td ({2}) Tj ET" & vbLf,
                                      PageWidth - Margin - 60, Margin - 10, PdfString(String.Format(CultureInfo.InvariantCulture, "Page {0} of {1}", i + 1, pages.Count)))
            Next

            Dim objects As New List(Of String)   ' object i + 1
            Dim firstPage = 8
            Dim kids = String.Join(" ", Enumerable.Range(0, pages.Count).Select(Function(i) (firstPage + 2 * i).ToString(CultureInfo.InvariantCulture) & " 0 R"))
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" & kids & "] /Count " & pages.Count.ToString(CultureInfo.InvariantCulture) & " >>")
            For Each baseFont In {"Helvetica", "Helvetica-Bold", "Courier", "Courier-Bold"}
                objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /" & baseFont & " /Encoding /WinAnsiEncoding >>")
            Next
            objects.Add("<< /Title (" & PdfString(content.Title) & ") /Producer (Microsoft.Reporting.WinForms stand-in) >>")
            For i = 0 To pages.Count - 1
                Dim contentsId = firstPage + 2 * i + 1
                objects.Add(String.Format(CultureInfo.InvariantCulture,
                    "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0} {1}] /Resources << /Font << /F1 3 0 R /F2 4 0 R /F3 5 0 R /F4 6 0 R >> >> /Contents {2} 0 R >>",
                    PageWidth, PageHeight, contentsId))
                Dim stream = pages(i).ToString()
                objects.Add("<< /Length " & stream.Length.ToString(CultureInfo.InvariantCulture) & " >>" & vbLf & "stream" & vbLf & stream & "endstream")
            Next

            ' Everything above is ASCII (PdfString escapes the rest), so one byte per character.
            Using ms As New MemoryStream()
                Dim write = Sub(s As String)
                                Dim b = Encoding.ASCII.GetBytes(s)
                                ms.Write(b, 0, b.Length)
                            End Sub
                write("%PDF-1.4" & vbLf)
                ms.Write(New Byte() {AscW("%"c), &HE2, &HE3, &HCF, &HD3, 10}, 0, 6)
                Dim offsets As New List(Of Long)
                For i = 0 To objects.Count - 1
                    offsets.Add(ms.Position)
                    write((i + 1).ToString(CultureInfo.InvariantCulture) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref = ms.Position
                write("xref" & vbLf & "0 " & (objects.Count + 1).ToString(CultureInfo.InvariantCulture) & vbLf)
                write("0000000000 65535 f" & vbCrLf)
                For Each o In offsets
                    write(o.ToString("0000000000", CultureInfo.InvariantCulture) & " 00000 n" & vbCrLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (objects.Count + 1).ToString(CultureInfo.InvariantCulture) & " /Root 1 0 R /Info 7 0 R >>" & vbLf)
                write("startxref" & vbLf & xref.ToString(CultureInfo.InvariantCulture) & vbLf & "%%EOF" & vbLf)
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>A PDF literal string body in WinAnsi encoding: ASCII as is, ( ) \ escaped,
        ''' other bytes as octal escapes; characters WinAnsi lacks become "?".</summary>
        Private Shared Function PdfString(text As String) As String
            Dim sb As New StringBuilder(text.Length + 8)
            For Each ch In text
                Dim b = WinAnsi(ch)
                If b = AscW("("c) OrElse b = AscW(")"c) OrElse b = AscW("\"c) Then
                    sb.Append("\"c).Append(ChrW(b))
                ElseIf b < 32 OrElse b > 126 Then
                    sb.Append("\"c).Append(Convert.ToString(b, 8).PadLeft(3, "0"c))
                Else
                    sb.Append(ChrW(b))
                End If
            Next
            Return sb.ToString()
        End Function

        ' The WinAnsi (code page 1252) bytes 0x80 - 0x9F; 0 where the code is unused.
        Private Shared ReadOnly WinAnsiHigh As Integer() = {
            &H20AC, 0, &H201A, &H192, &H201E, &H2026, &H2020, &H2021, &H2C6, &H2030, &H160, &H2039, &H152, 0, &H17D, 0,
            0, &H2018, &H2019, &H201C, &H201D, &H2022, &H2013, &H2014, &H2DC, &H2122, &H161, &H203A, &H153, 0, &H17E, &H178}

        Private Shared Function WinAnsi(ch As Char) As Integer
            Dim code = AscW(ch)
            If code = 9 Then Return 32
            If (code >= 32 AndAlso code <= 126) OrElse (code >= &HA0 AndAlso code <= &HFF) Then Return code
            Dim i = Array.IndexOf(WinAnsiHigh, code)
            If code <> 0 AndAlso i >= 0 Then Return &H80 + i
            Return AscW("?"c)
        End Function

        ' ---------------------------------------------------------------------------------------
        ' PNG: the same lines drawn on one white picture.

        Public Shared Function ToPng(content As ReportContent) As Byte()
            ' In this stub, "Image" and "EMF" both give one PNG picture whose height is capped at
            ' 20000 pixels, and any lines that fall below that height are left out. The library
            ' renders Image as TIFF by default and EMF as a metafile, in both cases page by page.
            Const width As Integer = 1000, pad As Integer = 30, maxHeight As Integer = 20000
            Dim all = Lines(content)
            Dim fonts As New Dictionary(Of String, Font)
            Try
                Dim fontFor = Function(line As TextLine) As Font
                                  Dim family As FontFamily, style = FontStyle.Regular, px As Single
                                  Select Case line.Kind
                                      Case LineKind.Title : family = FontFamily.GenericSansSerif : style = FontStyle.Bold : px = 20
                                      Case LineKind.Heading : family = FontFamily.GenericSansSerif : style = FontStyle.Bold : px = 15
                                      Case LineKind.Text : family = FontFamily.GenericSansSerif : px = 13
                                      Case Else
                                          family = FontFamily.GenericMonospace
                                          If line.Kind = LineKind.TableHeader Then style = FontStyle.Bold
                                          px = CSng(Math.Max(8, Math.Min(13, Math.Floor((width - 2 * pad) / (0.6 * Math.Max(1, line.TableChars))))))
                                  End Select
                                  Dim key = family.Name & "|" & style.ToString() & "|" & px.ToString(CultureInfo.InvariantCulture)
                                  Dim f As Font = Nothing
                                  If Not fonts.TryGetValue(key, f) Then
                                      f = New Font(family, px, style, GraphicsUnit.Pixel)
                                      fonts.Add(key, f)
                                  End If
                                  Return f
                              End Function
                Dim height = pad * 2 + CInt(all.Sum(Function(l) Math.Ceiling(fontFor(l).Size * 1.35)))
                height = Math.Min(height, maxHeight)
                Using bmp As New Bitmap(width, height)
                    Using g = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit
                        Dim y As Single = pad
                        For Each line In all
                            Dim f = fontFor(line)
                            If y + f.Size > height - pad Then Exit For
                            g.DrawString(line.Text, f, Brushes.Black, pad, y)
                            y += CSng(Math.Ceiling(f.Size * 1.35))
                        Next
                    End Using
                    Using ms As New MemoryStream()
                        bmp.Save(ms, ImageFormat.Png)
                        Return ms.ToArray()
                    End Using
                End Using
            Finally
                For Each f In fonts.Values
                    f.Dispose()
                Next
            End Try
        End Function

        ' ---------------------------------------------------------------------------------------
        ' Excel: SpreadsheetML 2003 XML, one worksheet with the title, parameters and tables.

        Public Shared Function ToSpreadsheetXml(content As ReportContent) As Byte()
            ' In this stub, "Excel" and "ExcelOpenXml" both give SpreadsheetML 2003 XML text. The
            ' library gives a binary .xls workbook for Excel and an .xlsx package for
            ' ExcelOpenXml.
            Const ns As String = "urn:schemas-microsoft-com:office:spreadsheet"
            Using ms As New MemoryStream()
                Using w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False), .Indent = True})
                    w.WriteStartDocument()
                    w.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                    w.WriteStartElement("", "Workbook", ns)
                    w.WriteAttributeString("xmlns", "ss", Nothing, ns)
                    w.WriteStartElement("", "Worksheet", ns)
                    w.WriteAttributeString("ss", "Name", ns, "Report")
                    w.WriteStartElement("", "Table", ns)
                    Dim row = Sub(values As IEnumerable(Of Object))
                                  w.WriteStartElement("", "Row", ns)
                                  For Each v In values
                                      w.WriteStartElement("", "Cell", ns)
                                      w.WriteStartElement("", "Data", ns)
                                      If IsNumber(v) Then
                                          w.WriteAttributeString("ss", "Type", ns, "Number")
                                          w.WriteString(Convert.ToString(v, CultureInfo.InvariantCulture))
                                      Else
                                          w.WriteAttributeString("ss", "Type", ns, "String")
                                          w.WriteString(If(TypeOf v Is String, DirectCast(v, String), FormatValue(v)))
                                      End If
                                      w.WriteEndElement()
                                      w.WriteEndElement()
                                  Next
                                  w.WriteEndElement()
                              End Sub
                    row({content.Title})
                    For Each p In content.Parameters
                        row({p.Key, p.Value})
                    Next
                    For Each table In content.Tables
                        row({})
                        row({table.Caption})
                        If table.Columns.Count = 0 Then Continue For
                        row(table.Columns)
                        For Each r In table.Rows
                            row(r)
                        Next
                    Next
                    w.WriteEndElement()
                    w.WriteEndElement()
                    w.WriteEndElement()
                    w.WriteEndDocument()
                End Using
                Return ms.ToArray()
            End Using
        End Function

    End Class

End Namespace
