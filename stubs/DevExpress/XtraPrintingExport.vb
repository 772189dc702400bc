' Stands in for the vendor's document exporters: writes a built document's pages of text as PDF, HTML, MHT, RTF, XLS, XLSX, CSV, text or an image, and draws a page for the preview.
Imports System.Collections.Generic
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Text
Imports System.Xml
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting

    ''' <summary>
    ''' Writes a printing system's pages to files. Sizes are in hundredths of an inch: each line of
    ''' a page is ReportRenderer.LineHeight high, the first starts PageTopSpace from the top, and a
    ''' cell starts at the left margin plus its X and may run up to the next cell of its line.
    ''' </summary>
    Friend NotInheritable Class DocumentExport

        Private Const FontPoints As Single = 8.0F

        Private Sub New()
        End Sub

        Private Shared Function AllRows(ps As PrintingSystemBase) As IEnumerable(Of PageCell())
            Return ps.Pages.SelectMany(Function(p) p.Rows)
        End Function

        ''' <summary>Left edge and room (up to the next cell with text) of each cell of a line, in hundredths of an inch from the page's left edge.</summary>
        Private Shared Function CellBoxes(ps As PrintingSystemBase, line As PageCell()) As List(Of KeyValuePair(Of Single, Single))
            Dim boxes As New List(Of KeyValuePair(Of Single, Single))
            For i As Integer = 0 To line.Length - 1
                Dim x As Single = ps.MarginLeft + line(i).X
                Dim nextCell As PageCell = line.Skip(i + 1).FirstOrDefault(Function(c) c.Text.Length > 0)
                Dim right As Single = If(nextCell IsNot Nothing, ps.MarginLeft + nextCell.X, ps.PageWidth - 10)
                boxes.Add(New KeyValuePair(Of Single, Single)(x, Math.Max(20.0F, right - x)))
            Next
            Return boxes
        End Function

        ' ---- drawing (preview and image) ----

        ''' <summary>Draws a page as a white sheet at the origin, one unit a hundredth of an inch.</summary>
        Friend Shared Sub DrawPage(g As Graphics, ps As PrintingSystemBase, page As Page)
            g.FillRectangle(Brushes.White, 0, 0, ps.PageWidth, ps.PageHeight)
            g.DrawRectangle(Pens.Gray, 0, 0, ps.PageWidth, ps.PageHeight)
            Using font As New Font("Arial", FontPoints * 100.0F / 72.0F, GraphicsUnit.Pixel),
                  format As New StringFormat(StringFormatFlags.NoWrap Or StringFormatFlags.NoClip)
                For i As Integer = 0 To page.Rows.Count - 1
                    Dim line As PageCell() = page.Rows(i)
                    Dim y As Single = ReportRenderer.PageTopSpace + i * ReportRenderer.LineHeight
                    Dim boxes = CellBoxes(ps, line)
                    For j As Integer = 0 To line.Length - 1
                        ' Clipped to the cell's room, with space above for accents.
                        Dim state As Drawing2D.GraphicsState = g.Save()
                        g.IntersectClip(New RectangleF(boxes(j).Key, y - 6, boxes(j).Value, ReportRenderer.LineHeight + 6))
                        g.DrawString(line(j).Text, font, Brushes.Black, boxes(j).Key, y, format)
                        g.Restore(state)
                    Next
                Next
            End Using
        End Sub

        Friend Shared Sub WriteImage(ps As PrintingSystemBase, path As String)
            Const scale As Single = 0.96F
            Using bmp As New Bitmap(CInt(ps.PageWidth * scale), CInt(ps.PageHeight * scale))
                bmp.SetResolution(96, 96)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    g.ScaleTransform(scale, scale)
                    If ps.Pages.Count > 0 Then DrawPage(g, ps, ps.Pages(0))
                End Using
                Dim format As ImageFormat = ImageFormat.Png
                Select Case System.IO.Path.GetExtension(path).ToLowerInvariant()
                    Case ".jpg", ".jpeg"
                        format = ImageFormat.Jpeg
                    Case ".bmp"
                        format = ImageFormat.Bmp
                    Case ".gif"
                        format = ImageFormat.Gif
                    Case ".tif", ".tiff"
                        format = ImageFormat.Tiff
                End Select
                ' Written through the framework's file stream: the native image writer takes the path as
                ' given, so a backslash path (the program's) would name a file instead of a folder.
                Using archivo As System.IO.FileStream = System.IO.File.Create(path)
                    bmp.Save(archivo, format)
                End Using
            End Using
        End Sub

        ' ---- PDF ----

        Private Shared Function PdfEncoding() As Encoding
            Try
                Return Encoding.GetEncoding(1252)
            Catch ex As Exception
                Return Encoding.GetEncoding("iso-8859-1")
            End Try
        End Function

        Private Shared Function PdfString(text As String) As String
            Dim sb As New StringBuilder("(")
            For Each ch As Char In text
                Select Case ch
                    Case "\"c, "("c, ")"c
                        sb.Append("\"c).Append(ch)
                    Case Else
                        sb.Append(If(AscW(ch) < 32, " "c, ch))
                End Select
            Next
            Return sb.Append(")").ToString()
        End Function

        ''' <summary>
        ''' A PDF 1.4 file: catalog, page tree, the Helvetica font, then for each page its page object
        ''' and its content stream with one text object placing each cell; the cross-reference table
        ''' holds each object's byte offset.
        ''' </summary>
        Friend Shared Sub WritePdf(ps As PrintingSystemBase, path As String)
            Dim enc As Encoding = PdfEncoding()
            Dim inv As CultureInfo = CultureInfo.InvariantCulture
            Dim pageCount As Integer = Math.Max(1, ps.Pages.Count)
            Dim w As Single = ps.PageWidth * 0.72F
            Dim h As Single = ps.PageHeight * 0.72F
            Dim offsets As New List(Of Long)
            Using ms As New MemoryStream()
                Dim put = Sub(s As String)
                              Dim bytes As Byte() = enc.GetBytes(s)
                              ms.Write(bytes, 0, bytes.Length)
                          End Sub
                Dim obj = Sub(body As String)
                              offsets.Add(ms.Position)
                              put(String.Format(inv, "{0} 0 obj{1}{2}{1}endobj{1}", offsets.Count, vbLf, body))
                          End Sub
                put("%PDF-1.4" & vbLf & "%" & ChrW(226) & ChrW(227) & ChrW(207) & ChrW(211) & vbLf)
                obj("<< /Type /Catalog /Pages 2 0 R >>")
                Dim kids As String = String.Join(" ", Enumerable.Range(0, pageCount).Select(Function(k) String.Format(inv, "{0} 0 R", 4 + 2 * k)))
                obj(String.Format(inv, "<< /Type /Pages /Kids [{0}] /Count {1} >>", kids, pageCount))
                obj("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
                For k As Integer = 0 To pageCount - 1
                    obj(String.Format(inv, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /Font << /F1 3 0 R >> >> /Contents {2} 0 R >>", w, h, 5 + 2 * k))
                    Dim content As New StringBuilder()
                    content.Append(String.Format(inv, "BT /F1 {0:0.##} Tf", FontPoints)).Append(vbLf)
                    If k < ps.Pages.Count Then
                        Dim rows As List(Of PageCell()) = ps.Pages(k).Rows
                        For i As Integer = 0 To rows.Count - 1
                            Dim baseline As Single = ReportRenderer.PageTopSpace + i * ReportRenderer.LineHeight + 11.0F
                            Dim boxes = CellBoxes(ps, rows(i))
                            For j As Integer = 0 To rows(i).Length - 1
                                Dim text As String = rows(i)(j).Text
                                Dim room As Integer = CInt(Math.Floor(boxes(j).Value * 0.72F / (FontPoints * 0.5F)))
                                If text.Length > room Then text = text.Substring(0, Math.Max(1, room))
                                content.Append(String.Format(inv, "1 0 0 1 {0:0.##} {1:0.##} Tm {2} Tj", boxes(j).Key * 0.72F, h - baseline * 0.72F, PdfString(text))).Append(vbLf)
                            Next
                        Next
                    End If
                    content.Append("ET")
                    Dim stream As Byte() = enc.GetBytes(content.ToString())
                    offsets.Add(ms.Position)
                    put(String.Format(inv, "{0} 0 obj{1}<< /Length {2} >>{1}stream{1}", offsets.Count, vbLf, stream.Length))
                    ms.Write(stream, 0, stream.Length)
                    put(vbLf & "endstream" & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = ms.Position
                Dim sb As New StringBuilder()
                sb.Append(String.Format(inv, "xref{0}0 {1}{0}0000000000 65535 f {0}", vbLf, offsets.Count + 1))
                For Each o As Long In offsets
                    sb.Append(o.ToString("0000000000", inv)).Append(" 00000 n ").Append(vbLf)
                Next
                sb.Append(String.Format(inv, "trailer{0}<< /Size {1} /Root 1 0 R >>{0}startxref{0}{2}{0}%%EOF{0}", vbLf, offsets.Count + 1, xref))
                put(sb.ToString())
                File.WriteAllBytes(path, ms.ToArray())
            End Using
        End Sub

        ' ---- HTML, MHT ----

        Private Shared Function Html(ps As PrintingSystemBase) As String
            Dim sb As New StringBuilder()
            sb.AppendLine("<!DOCTYPE html>")
            sb.AppendLine("<html><head><meta charset=""utf-8"">")
            sb.AppendLine("<title>" & WebUtility.HtmlEncode(ps.Title) & "</title>")
            sb.AppendLine("<style>table{border-collapse:collapse;margin:1em 0}td{font:10pt Arial,sans-serif;padding:1px 8px;vertical-align:top}</style>")
            sb.AppendLine("</head><body>")
            For i As Integer = 0 To ps.Pages.Count - 1
                If i > 0 Then sb.AppendLine("<hr>")
                sb.AppendLine("<table class=""page"">")
                For Each line As PageCell() In ps.Pages(i).Rows
                    sb.Append("<tr>")
                    For Each c As PageCell In line
                        sb.Append("<td>").Append(WebUtility.HtmlEncode(c.Text)).Append("</td>")
                    Next
                    sb.AppendLine("</tr>")
                Next
                sb.AppendLine("</table>")
            Next
            sb.AppendLine("</body></html>")
            Return sb.ToString()
        End Function

        Friend Shared Sub WriteHtml(ps As PrintingSystemBase, path As String)
            File.WriteAllText(path, Html(ps), New UTF8Encoding(False))
        End Sub

        Friend Shared Sub WriteMht(ps As PrintingSystemBase, path As String)
            Const boundary As String = "----=_NextPart_Reporte"
            Dim sb As New StringBuilder()
            sb.Append("From: <Guardado por REPORTEADOR>" & vbCrLf)
            sb.Append("Subject: =?utf-8?B?" & Convert.ToBase64String(Encoding.UTF8.GetBytes(ps.Title)) & "?=" & vbCrLf)
            sb.Append("MIME-Version: 1.0" & vbCrLf)
            sb.Append("Content-Type: multipart/related; boundary=""" & boundary & """; type=""text/html""" & vbCrLf & vbCrLf)
            sb.Append("--" & boundary & vbCrLf)
            sb.Append("Content-Type: text/html; charset=""utf-8""" & vbCrLf)
            sb.Append("Content-Transfer-Encoding: base64" & vbCrLf)
            sb.Append("Content-Location: file:///reporte.htm" & vbCrLf & vbCrLf)
            sb.Append(Convert.ToBase64String(Encoding.UTF8.GetBytes(Html(ps)), Base64FormattingOptions.InsertLineBreaks) & vbCrLf & vbCrLf)
            sb.Append("--" & boundary & "--" & vbCrLf)
            File.WriteAllText(path, sb.ToString(), New UTF8Encoding(False))
        End Sub

        ' ---- RTF ----

        Private Shared Function RtfText(text As String) As String
            Dim sb As New StringBuilder()
            For Each ch As Char In text
                Select Case ch
                    Case "\"c, "{"c, "}"c
                        sb.Append("\"c).Append(ch)
                    Case Else
                        If AscW(ch) > 127 Then
                            sb.Append("\u").Append(CShort(AscW(ch) - If(AscW(ch) > 32767, 65536, 0)).ToString(CultureInfo.InvariantCulture)).Append("?")
                        Else
                            sb.Append(ch)
                        End If
                End Select
            Next
            Return sb.ToString()
        End Function

        Friend Shared Sub WriteRtf(ps As PrintingSystemBase, path As String)
            Dim sb As New StringBuilder()
            sb.Append("{\rtf1\ansi\deff0{\fonttbl{\f0\fswiss Arial;}}\f0\fs18" & vbCrLf)
            For i As Integer = 0 To ps.Pages.Count - 1
                If i > 0 Then sb.Append("\page" & vbCrLf)
                For Each line As PageCell() In ps.Pages(i).Rows
                    sb.Append(String.Join("\tab ", line.Select(Function(c) RtfText(c.Text)))).Append("\par" & vbCrLf)
                Next
            Next
            sb.Append("}" & vbCrLf)
            File.WriteAllText(path, sb.ToString(), Encoding.ASCII)
        End Sub

        ' ---- text, CSV ----

        Friend Shared Sub WriteText(ps As PrintingSystemBase, path As String)
            File.WriteAllText(path, String.Join(Environment.NewLine & Environment.NewLine, ps.Pages.Select(Function(p) p.Text)) & Environment.NewLine, New UTF8Encoding(False))
        End Sub

        Private Shared Function CsvField(text As String) As String
            If text.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return text
            Return """" & text.Replace("""", """""") & """"
        End Function

        Friend Shared Sub WriteCsv(ps As PrintingSystemBase, path As String)
            Dim sb As New StringBuilder()
            For Each line As PageCell() In AllRows(ps)
                sb.Append(String.Join(",", line.Select(Function(c) CsvField(c.Text)))).Append(vbCrLf)
            Next
            File.WriteAllText(path, sb.ToString(), New UTF8Encoding(True))
        End Sub

        ' ---- XLS (Excel 2003 XML) ----

        Friend Shared Sub WriteXls(ps As PrintingSystemBase, path As String)
            Dim ns As String = "urn:schemas-microsoft-com:office:spreadsheet"
            Using xw As XmlWriter = XmlWriter.Create(path, New XmlWriterSettings With {.Indent = True, .Encoding = New UTF8Encoding(False)})
                xw.WriteStartDocument()
                xw.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                xw.WriteStartElement("Workbook", ns)
                xw.WriteAttributeString("xmlns", "ss", Nothing, ns)
                xw.WriteStartElement("Worksheet", ns)
                xw.WriteAttributeString("Name", ns, "Hoja1")
                xw.WriteStartElement("Table", ns)
                For Each line As PageCell() In AllRows(ps)
                    xw.WriteStartElement("Row", ns)
                    For Each c As PageCell In line
                        xw.WriteStartElement("Cell", ns)
                        xw.WriteStartElement("Data", ns)
                        xw.WriteAttributeString("Type", ns, "String")
                        xw.WriteString(c.Text)
                        xw.WriteEndElement()
                        xw.WriteEndElement()
                    Next
                    xw.WriteEndElement()
                Next
                xw.WriteEndElement()
                xw.WriteEndElement()
                xw.WriteEndElement()
                xw.WriteEndDocument()
            End Using
        End Sub

        ' ---- XLSX (Office Open XML workbook in a zip) ----

        Private Shared Function ColumnName(index As Integer) As String
            Dim name As String = String.Empty
            Dim n As Integer = index + 1
            While n > 0
                Dim r As Integer = (n - 1) Mod 26
                name = ChrW(AscW("A"c) + r) & name
                n = (n - 1) \ 26
            End While
            Return name
        End Function

        Private Shared Function SheetXml(rows As IEnumerable(Of PageCell()), values As Boolean) As String
            Dim sb As New StringBuilder()
            sb.Append("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>")
            sb.Append("<worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
            Dim r As Integer = 0
            For Each line As PageCell() In rows
                r += 1
                sb.Append("<row r=""").Append(r).Append(""">")
                For c As Integer = 0 To line.Length - 1
                    Dim reference As String = ColumnName(c) & r.ToString(CultureInfo.InvariantCulture)
                    Dim number As Double
                    If values AndAlso Double.TryParse(line(c).Text, NumberStyles.Float, CultureInfo.CurrentCulture, number) Then
                        sb.Append("<c r=""").Append(reference).Append("""><v>").Append(number.ToString("R", CultureInfo.InvariantCulture)).Append("</v></c>")
                    Else
                        sb.Append("<c r=""").Append(reference).Append(""" t=""inlineStr""><is><t xml:space=""preserve"">").Append(WebUtility.HtmlEncode(line(c).Text)).Append("</t></is></c>")
                    End If
                Next
                sb.Append("</row>")
            Next
            sb.Append("</sheetData></worksheet>")
            Return sb.ToString()
        End Function

        Friend Shared Sub WriteXlsx(ps As PrintingSystemBase, path As String, options As XlsxExportOptions)
            Dim values As Boolean = options.TextExportMode = TextExportMode.Value
            Dim sheets As New List(Of KeyValuePair(Of String, String))
            If options.ExportMode = XlsxExportMode.SingleFilePageByPage AndAlso ps.Pages.Count > 1 Then
                For i As Integer = 0 To ps.Pages.Count - 1
                    sheets.Add(New KeyValuePair(Of String, String)("Página " & (i + 1).ToString(CultureInfo.InvariantCulture), SheetXml(ps.Pages(i).Rows, values)))
                Next
            Else
                sheets.Add(New KeyValuePair(Of String, String)("Hoja1", SheetXml(AllRows(ps), values)))
            End If
            Const head As String = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>"
            Dim types As New StringBuilder(head & "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types"">" &
                "<Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/>" &
                "<Default Extension=""xml"" ContentType=""application/xml""/>" &
                "<Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/>")
            Dim book As New StringBuilder(head & "<workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets>")
            Dim bookRels As New StringBuilder(head & "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">")
            For i As Integer = 1 To sheets.Count
                types.Append("<Override PartName=""/xl/worksheets/sheet" & i & ".xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/>")
                book.Append("<sheet name=""" & WebUtility.HtmlEncode(sheets(i - 1).Key) & """ sheetId=""" & i & """ r:id=""rId" & i & """/>")
                bookRels.Append("<Relationship Id=""rId" & i & """ Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet" & i & ".xml""/>")
            Next
            types.Append("</Types>")
            book.Append("</sheets></workbook>")
            bookRels.Append("</Relationships>")
            Dim rels As String = head & "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" &
                "<Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"

            Dim zip As New StoredZip()
            zip.Add("[Content_Types].xml", types.ToString())
            zip.Add("_rels/.rels", rels)
            zip.Add("xl/workbook.xml", book.ToString())
            zip.Add("xl/_rels/workbook.xml.rels", bookRels.ToString())
            For i As Integer = 1 To sheets.Count
                zip.Add("xl/worksheets/sheet" & i & ".xml", sheets(i - 1).Value)
            Next
            File.WriteAllBytes(path, zip.ToArray())
        End Sub

        ''' <summary>A zip archive whose entries are stored uncompressed.</summary>
        Private NotInheritable Class StoredZip

            Private ReadOnly _data As New MemoryStream()
            Private ReadOnly _central As New MemoryStream()
            Private _count As Integer
            Private Shared _crcTable As UInteger()

            Private Shared Function Crc32(bytes As Byte()) As UInteger
                If _crcTable Is Nothing Then
                    Dim table(255) As UInteger
                    For n As UInteger = 0 To 255
                        Dim c As UInteger = n
                        For k As Integer = 0 To 7
                            c = If((c And 1UI) <> 0, &HEDB88320UI Xor (c >> 1), c >> 1)
                        Next
                        table(CInt(n)) = c
                    Next
                    _crcTable = table
                End If
                Dim crc As UInteger = &HFFFFFFFFUI
                For Each b As Byte In bytes
                    crc = _crcTable(CInt((crc Xor b) And &HFFUI)) Xor (crc >> 8)
                Next
                Return crc Xor &HFFFFFFFFUI
            End Function

            Friend Sub Add(name As String, text As String)
                Dim content As Byte() = New UTF8Encoding(False).GetBytes(text)
                Dim nameBytes As Byte() = Encoding.UTF8.GetBytes(name)
                Dim crc As UInteger = Crc32(content)
                Dim offset As UInteger = CUInt(_data.Position)
                Dim dosTime As UShort = 0
                Dim dosDate As UShort = CUShort(((2020 - 1980) << 9) Or (1 << 5) Or 1)
                Using w As New BinaryWriter(_data, Encoding.UTF8, True)
                    w.Write(&H4034B50UI)
                    w.Write(CUShort(20)) : w.Write(CUShort(&H800)) : w.Write(CUShort(0))
                    w.Write(dosTime) : w.Write(dosDate)
                    w.Write(crc) : w.Write(CUInt(content.Length)) : w.Write(CUInt(content.Length))
                    w.Write(CUShort(nameBytes.Length)) : w.Write(CUShort(0))
                    w.Write(nameBytes) : w.Write(content)
                End Using
                Using w As New BinaryWriter(_central, Encoding.UTF8, True)
                    w.Write(&H2014B50UI)
                    w.Write(CUShort(20)) : w.Write(CUShort(20)) : w.Write(CUShort(&H800)) : w.Write(CUShort(0))
                    w.Write(dosTime) : w.Write(dosDate)
                    w.Write(crc) : w.Write(CUInt(content.Length)) : w.Write(CUInt(content.Length))
                    w.Write(CUShort(nameBytes.Length)) : w.Write(CUShort(0)) : w.Write(CUShort(0))
                    w.Write(CUShort(0)) : w.Write(CUShort(0)) : w.Write(0UI) : w.Write(offset)
                    w.Write(nameBytes)
                End Using
                _count += 1
            End Sub

            Friend Function ToArray() As Byte()
                Using result As New MemoryStream()
                    _data.WriteTo(result)
                    Dim centralOffset As UInteger = CUInt(result.Position)
                    _central.WriteTo(result)
                    Using w As New BinaryWriter(result, Encoding.UTF8, True)
                        w.Write(&H6054B50UI)
                        w.Write(CUShort(0)) : w.Write(CUShort(0))
                        w.Write(CUShort(_count)) : w.Write(CUShort(_count))
                        w.Write(CUInt(_central.Length)) : w.Write(centralOffset)
                        w.Write(CUShort(0))
                    End Using
                    Return result.ToArray()
                End Using
            End Function
        End Class

    End Class

End Namespace
