' Stands in for the vendor's report layout files (.repx): saves a report's settings, bands, controls and bindings as XML and reads them back.
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Xml
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' The layout file: a root element ReportLayout with the report's settings as attributes, an
    ''' optional DataSchema element (the XML schema of a DataSet data source) and one Control
    ''' element per band; each Control element has Type (the class name), Name, X, Y, Width,
    ''' Height and the values that differ from the defaults as attributes, a Binding element per
    ''' data binding (Property, DataMember, FormatString), and its children (controls, table rows,
    ''' row cells) as nested Control elements. Numbers are written in the invariant culture.
    ''' </summary>
    Friend NotInheritable Class ReportLayout

        Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

        Private Sub New()
        End Sub

        ' ---- save ----

        Friend Shared Sub Save(report As XtraReport, fileName As String)
            Dim settings As New XmlWriterSettings With {.Indent = True, .Encoding = New System.Text.UTF8Encoding(False)}
            Using xw As XmlWriter = XmlWriter.Create(fileName, settings)
                xw.WriteStartDocument()
                ' Layouts are written under this stub's own ReportLayout root, not as the
                ' XtraReportsLayoutSerializer XML of DevExpress .repx files, and Load rejects any
                ' other root, so layout files saved here and by DevExpress cannot be read by each
                ' other.
                xw.WriteStartElement("ReportLayout")
                xw.WriteAttributeString("Name", If(String.IsNullOrEmpty(report.Name), report.GetType().Name, report.Name))
                xw.WriteAttributeString("DataMember", If(report.DataMember, String.Empty))
                xw.WriteAttributeString("Landscape", report.Landscape.ToString())
                xw.WriteAttributeString("PageWidth", report.PageWidth.ToString(Inv))
                xw.WriteAttributeString("PageHeight", report.PageHeight.ToString(Inv))
                xw.WriteAttributeString("PaperKind", report.PaperKind.ToString())
                Dim m As Margins = report.Margins
                xw.WriteAttributeString("Margins", String.Format(Inv, "{0},{1},{2},{3}", m.Left, m.Right, m.Top, m.Bottom))
                If Not String.IsNullOrEmpty(report.PrinterName) Then xw.WriteAttributeString("PrinterName", report.PrinterName)
                If Not String.IsNullOrEmpty(report.Version) Then xw.WriteAttributeString("Version", report.Version)
                WriteFont(xw, report.OwnFont)
                ' Only a DataSet is kept, and only as its schema, never its rows; any other data
                ' source is not written at all, whereas DevExpress layouts also store data source
                ' components such as SqlDataSource.
                Dim ds As DataSet = TryCast(report.DataSource, DataSet)
                If ds IsNot Nothing Then
                    Using sw As New StringWriter(Inv)
                        ds.WriteXmlSchema(sw)
                        xw.WriteStartElement("DataSchema")
                        xw.WriteCData(sw.ToString())
                        xw.WriteEndElement()
                    End Using
                End If
                For Each b As Band In report.Bands
                    WriteControl(xw, b)
                Next
                xw.WriteEndElement()
                xw.WriteEndDocument()
            End Using
        End Sub

        Private Shared Sub WriteFont(xw As XmlWriter, font As Font)
            If font Is Nothing Then Return
            xw.WriteAttributeString("FontName", font.Name)
            xw.WriteAttributeString("FontSize", font.SizeInPoints.ToString("R", Inv))
            If font.Style <> FontStyle.Regular Then xw.WriteAttributeString("FontStyle", font.Style.ToString())
        End Sub

        Private Shared Sub WriteControl(xw As XmlWriter, c As XRControl)
            xw.WriteStartElement("Control")
            xw.WriteAttributeString("Type", c.GetType().Name)
            If Not String.IsNullOrEmpty(c.Name) Then xw.WriteAttributeString("Name", c.Name)
            If c.Text.Length > 0 Then xw.WriteAttributeString("Text", c.Text)
            xw.WriteAttributeString("X", c.LocationFloat.X.ToString("R", Inv))
            xw.WriteAttributeString("Y", c.LocationFloat.Y.ToString("R", Inv))
            xw.WriteAttributeString("Width", c.SizeF.Width.ToString("R", Inv))
            xw.WriteAttributeString("Height", c.SizeF.Height.ToString("R", Inv))
            WriteFont(xw, c.OwnFont)
            If Not c.BackColor.IsEmpty Then xw.WriteAttributeString("BackColor", ColorTranslator.ToHtml(c.BackColor))
            If c.Borders <> BorderSide.None Then xw.WriteAttributeString("Borders", c.Borders.ToString())
            Dim p As PaddingInfo = c.Padding
            If p.Left <> 0 OrElse p.Right <> 0 OrElse p.Top <> 0 OrElse p.Bottom <> 0 OrElse p.Dpi <> 0 Then
                xw.WriteAttributeString("Padding", String.Format(Inv, "{0},{1},{2},{3},{4}", p.Left, p.Right, p.Top, p.Bottom, p.Dpi))
            End If
            If c.TextAlignment <> TextAlignment.TopLeft Then xw.WriteAttributeString("TextAlignment", c.TextAlignment.ToString())
            If Not c.CanGrow Then xw.WriteAttributeString("CanGrow", "False")
            If c.AnchorVertical <> VerticalAnchorStyles.None Then xw.WriteAttributeString("AnchorVertical", c.AnchorVertical.ToString())
            ' StylePriority is neither written here nor read by ReadControl, so every loaded
            ' control has all four flags true, unlike DevExpress layouts, which keep the
            ' StylePriority values set on each control.
            If TypeOf c Is XRLabel Then
                Dim l As XRLabel = DirectCast(c, XRLabel)
                If l.Multiline Then xw.WriteAttributeString("Multiline", "True")
                If l.Angle <> 0 Then xw.WriteAttributeString("Angle", l.Angle.ToString("R", Inv))
            End If
            If TypeOf c Is XRTableCell Then xw.WriteAttributeString("Weight", DirectCast(c, XRTableCell).Weight.ToString("R", Inv))
            If TypeOf c Is XRTableRow Then xw.WriteAttributeString("Weight", DirectCast(c, XRTableRow).Weight.ToString("R", Inv))
            If TypeOf c Is XRLine Then xw.WriteAttributeString("LineDirection", DirectCast(c, XRLine).LineDirection.ToString())
            If TypeOf c Is XRPictureBox Then
                Dim pic As XRPictureBox = DirectCast(c, XRPictureBox)
                xw.WriteAttributeString("Sizing", pic.Sizing.ToString())
                If pic.ImageUrl.Length > 0 Then xw.WriteAttributeString("ImageUrl", pic.ImageUrl)
            End If
            If TypeOf c Is Band AndAlso DirectCast(c, Band).PageBreak <> PageBreak.None Then
                xw.WriteAttributeString("PageBreak", DirectCast(c, Band).PageBreak.ToString())
            End If
            For Each b As XRBinding In c.DataBindings
                xw.WriteStartElement("Binding")
                xw.WriteAttributeString("Property", b.PropertyName)
                xw.WriteAttributeString("DataMember", If(b.DataMember, String.Empty))
                If Not String.IsNullOrEmpty(b.FormatString) Then xw.WriteAttributeString("FormatString", b.FormatString)
                xw.WriteEndElement()
            Next
            For Each child As XRControl In ReportRenderer.ChildrenOf(c)
                WriteControl(xw, child)
            Next
            xw.WriteEndElement()
        End Sub

        ' ---- load ----

        Friend Shared Function Load(path As String) As XtraReport
            Dim doc As New XmlDocument()
            doc.Load(path)
            Dim root As XmlElement = doc.DocumentElement
            If root Is Nothing OrElse root.Name <> "ReportLayout" Then Throw New InvalidDataException("No es un archivo de diseño de reporte: " & path)
            Dim report As New XtraReport()
            report.Name = Attr(root, "Name", Nothing)
            report.DataMember = Attr(root, "DataMember", String.Empty)
            report.Landscape = Boolean.Parse(Attr(root, "Landscape", "False"))
            report.PageWidth = Integer.Parse(Attr(root, "PageWidth", "850"), Inv)
            report.PageHeight = Integer.Parse(Attr(root, "PageHeight", "1100"), Inv)
            report.PaperKind = CType([Enum].Parse(GetType(PaperKind), Attr(root, "PaperKind", "Letter")), PaperKind)
            Dim m As Integer() = Array.ConvertAll(Attr(root, "Margins", "100,100,100,100").Split(","c), Function(s) Integer.Parse(s, Inv))
            report.Margins = New Margins(m(0), m(1), m(2), m(3))
            report.PrinterName = Attr(root, "PrinterName", String.Empty)
            report.Version = Attr(root, "Version", String.Empty)
            ReadFont(root, report)
            For Each e As XmlElement In root.ChildNodes.OfType(Of XmlElement)()
                If e.Name = "DataSchema" Then
                    Try
                        Dim ds As New DataSet()
                        Using sr As New StringReader(e.InnerText)
                            ds.ReadXmlSchema(sr)
                        End Using
                        report.DataSource = ds
                    Catch ex As Exception
                        ' A schema that cannot be read leaves the report without a data source.
                    End Try
                ElseIf e.Name = "Control" Then
                    AddChild(report, ReadControl(e))
                End If
            Next
            Return report
        End Function

        Private Shared Function Attr(e As XmlElement, name As String, fallback As String) As String
            Return If(e.HasAttribute(name), e.GetAttribute(name), fallback)
        End Function

        Private Shared Function Num(e As XmlElement, name As String) As Single
            Return Single.Parse(Attr(e, name, "0"), Inv)
        End Function

        Private Shared Function EnumAttr(Of T As Structure)(e As XmlElement, name As String, fallback As T) As T
            If Not e.HasAttribute(name) Then Return fallback
            Return CType([Enum].Parse(GetType(T), e.GetAttribute(name)), T)
        End Function

        Private Shared Sub ReadFont(e As XmlElement, c As XRControl)
            If Not e.HasAttribute("FontName") Then Return
            c.Font = New Font(e.GetAttribute("FontName"), Num(e, "FontSize"), EnumAttr(e, "FontStyle", FontStyle.Regular), GraphicsUnit.Point)
        End Sub

        Private Shared Function ReadControl(e As XmlElement) As XRControl
            Dim type As Type = GetType(XRControl).Assembly.GetType("DevExpress.XtraReports.UI." & Attr(e, "Type", String.Empty))
            If type Is Nothing OrElse Not GetType(XRControl).IsAssignableFrom(type) OrElse GetType(XtraReport).IsAssignableFrom(type) Then type = GetType(XRLabel)
            Dim c As XRControl = DirectCast(Activator.CreateInstance(type), XRControl)
            c.Name = Attr(e, "Name", Nothing)
            c.Text = Attr(e, "Text", String.Empty)
            c.LocationFloat = New DevExpress.Utils.PointFloat(Num(e, "X"), Num(e, "Y"))
            c.SizeF = New SizeF(Num(e, "Width"), Num(e, "Height"))
            ReadFont(e, c)
            If e.HasAttribute("BackColor") Then c.BackColor = ColorTranslator.FromHtml(e.GetAttribute("BackColor"))
            c.Borders = EnumAttr(e, "Borders", BorderSide.None)
            If e.HasAttribute("Padding") Then
                Dim p As String() = e.GetAttribute("Padding").Split(","c)
                c.Padding = New PaddingInfo(Integer.Parse(p(0), Inv), Integer.Parse(p(1), Inv), Integer.Parse(p(2), Inv), Integer.Parse(p(3), Inv), Single.Parse(p(4), Inv))
            End If
            c.TextAlignment = EnumAttr(e, "TextAlignment", TextAlignment.TopLeft)
            c.CanGrow = Boolean.Parse(Attr(e, "CanGrow", "True"))
            c.AnchorVertical = EnumAttr(e, "AnchorVertical", VerticalAnchorStyles.None)
            If TypeOf c Is XRLabel Then
                DirectCast(c, XRLabel).Multiline = Boolean.Parse(Attr(e, "Multiline", "False"))
                DirectCast(c, XRLabel).Angle = Num(e, "Angle")
            End If
            If TypeOf c Is XRTableCell Then DirectCast(c, XRTableCell).Weight = Double.Parse(Attr(e, "Weight", "1"), Inv)
            If TypeOf c Is XRTableRow Then DirectCast(c, XRTableRow).Weight = Double.Parse(Attr(e, "Weight", "1"), Inv)
            If TypeOf c Is XRLine Then DirectCast(c, XRLine).LineDirection = EnumAttr(e, "LineDirection", LineDirection.Horizontal)
            If TypeOf c Is XRPictureBox Then
                DirectCast(c, XRPictureBox).Sizing = EnumAttr(e, "Sizing", ImageSizeMode.Normal)
                DirectCast(c, XRPictureBox).ImageUrl = Attr(e, "ImageUrl", String.Empty)
            End If
            If TypeOf c Is Band Then DirectCast(c, Band).PageBreak = EnumAttr(e, "PageBreak", PageBreak.None)
            For Each child As XmlElement In e.ChildNodes.OfType(Of XmlElement)()
                If child.Name = "Binding" Then
                    ' Every binding is read back with DataSource Nothing, so it always refers to
                    ' the report's own data source, whatever source it had when it was saved.
                    c.DataBindings.Add(New XRBinding(Attr(child, "Property", "Text"), Nothing, Attr(child, "DataMember", String.Empty), Attr(child, "FormatString", String.Empty)))
                ElseIf child.Name = "Control" Then
                    AddChild(c, ReadControl(child))
                End If
            Next
            Return c
        End Function

        ''' <summary>Puts a read element where it belongs: a band in the report, a row in a table, a cell in a row, otherwise among the parent's controls.</summary>
        Private Shared Sub AddChild(parent As XRControl, child As XRControl)
            If TypeOf parent Is XtraReport AndAlso TypeOf child Is Band Then
                DirectCast(parent, XtraReport).Bands.Add(DirectCast(child, Band))
            ElseIf TypeOf parent Is XRTable AndAlso TypeOf child Is XRTableRow Then
                DirectCast(parent, XRTable).Rows.Add(DirectCast(child, XRTableRow))
            ElseIf TypeOf parent Is XRTableRow AndAlso TypeOf child Is XRTableCell Then
                DirectCast(parent, XRTableRow).Cells.Add(DirectCast(child, XRTableCell))
            ElseIf Not TypeOf parent Is XtraReport Then
                parent.Controls.Add(child)
            End If
        End Sub

    End Class

End Namespace
