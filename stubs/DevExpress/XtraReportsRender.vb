' Stands in for the vendor's report document builder: turns a report and its data into pages of text lines.
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Linq
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' Builds a report's document. Each band becomes lines of text: its controls sorted top to
    ''' bottom, those whose tops lie within LineTolerance of each other on one line, left to right.
    ''' A table gives one line per row, one cell per table cell. Top margin and page header bands
    ''' start every page, page footer and bottom margin bands end it; the report header comes once
    ''' before the first detail; the detail band is printed once per data row. A page holds as many
    ''' lines as fit its height at LineHeight; PageBreak on a band also starts a new page.
    ''' </summary>
    Friend NotInheritable Class ReportRenderer

        ''' <summary>Height of one printed line, in hundredths of an inch.</summary>
        Friend Const LineHeight As Single = 16.0F
        ''' <summary>Blank space above the first line and below the last one.</summary>
        Friend Const PageTopSpace As Single = 40.0F
        Private Const LineTolerance As Single = 8.0F
        Private Const PageNumberMark As String = ChrW(&HE000)

        Private ReadOnly _report As XtraReport
        Private ReadOnly _master As DataTable

        Private Sub New(report As XtraReport)
            _report = report
            _master = MasterTable(report)
        End Sub

        Friend Shared Sub Render(report As XtraReport, ps As PrintingSystemBase)
            Dim width As Single = report.PageWidth
            Dim height As Single = report.PageHeight
            If report.Landscape AndAlso width < height Then
                Dim t As Single = width
                width = height
                height = t
            End If
            Dim pages As New List(Of List(Of PageCell()))
            Dim e As New PrintEventArgs()
            report.RaiseBeforePrint(e)
            If Not e.Cancel Then pages = New ReportRenderer(report).Paginate(LinesPerPage(height))
            Dim title As String = report.Name
            If String.IsNullOrEmpty(title) Then title = report.GetType().Name
            ps.SetDocument(pages.Select(Function(p) New Page(p)).ToList(), width, height, report.Margins.Left, title)
        End Sub

        Friend Shared Function LinesPerPage(pageHeight As Single) As Integer
            Return Math.Max(5, CInt(Math.Floor((pageHeight - 2 * PageTopSpace) / LineHeight)))
        End Function

        ' ---- pages ----

        Private Class Chunk
            Public Lines As List(Of PageCell())
            Public Row As DataRow
            Public BreakBefore As Boolean
            Public BreakAfter As Boolean
        End Class

        ''' <summary>
        ''' Only report header, detail and page-level bands (top and bottom margin, page header and
        ''' footer) are placed on the pages here. A report footer, group header or group footer band
        ''' in the report is never printed, while the library prints those bands.
        ''' </summary>
        Private Function Paginate(capacity As Integer) As List(Of List(Of PageCell()))
            Dim rows As List(Of DataRow) = DetailRows()
            Dim firstRow As DataRow = If(rows.Count > 0, rows(0), Nothing)
            Dim chunks As New List(Of Chunk)
            For Each b As Band In BandsOf(Of ReportHeaderBand)()
                chunks.Add(MakeChunk(b, firstRow))
            Next
            For Each row As DataRow In rows
                For Each b As Band In BandsOf(Of DetailBand)()
                    chunks.Add(MakeChunk(b, row))
                Next
            Next

            Dim pages As New List(Of List(Of PageCell()))
            Dim header As List(Of PageCell()) = Nothing
            Dim footer As List(Of PageCell()) = Nothing
            Dim body As List(Of PageCell()) = Nothing
            Dim room As Integer = 0

            Dim startPage = Sub(row As DataRow)
                                header = PageBandLines(Of TopMarginBand)(row)
                                header.AddRange(PageBandLines(Of PageHeaderBand)(row))
                                footer = PageBandLines(Of PageFooterBand)(row)
                                footer.AddRange(PageBandLines(Of BottomMarginBand)(row))
                                body = New List(Of PageCell())
                                room = Math.Max(1, capacity - header.Count - footer.Count)
                            End Sub
            Dim endPage = Sub()
                              Dim number As String = (pages.Count + 1).ToString(CultureInfo.CurrentCulture)
                              Dim all As New List(Of PageCell())
                              For Each line As PageCell() In header.Concat(body).Concat(footer)
                                  all.Add(line.Select(Function(c) c.WithPageNumber(PageNumberMark, number)).ToArray())
                              Next
                              pages.Add(all)
                              body = Nothing
                          End Sub

            For i As Integer = 0 To chunks.Count - 1
                Dim chunk As Chunk = chunks(i)
                If body Is Nothing Then
                    startPage(chunk.Row)
                ElseIf body.Count > 0 AndAlso (chunk.BreakBefore OrElse (body.Count + chunk.Lines.Count > room AndAlso chunk.Lines.Count <= room)) Then
                    endPage()
                    startPage(chunk.Row)
                End If
                For Each line As PageCell() In chunk.Lines
                    If body.Count >= room Then
                        endPage()
                        startPage(chunk.Row)
                    End If
                    body.Add(line)
                Next
                If chunk.BreakAfter AndAlso i < chunks.Count - 1 Then endPage()
            Next
            If body IsNot Nothing Then endPage()
            If pages.Count = 0 Then
                startPage(firstRow)
                endPage()
            End If
            Return pages
        End Function

        Private Function BandsOf(Of T As Band)() As IEnumerable(Of Band)
            Return _report.Bands.Where(Function(b) TypeOf b Is T)
        End Function

        Private Function MakeChunk(b As Band, row As DataRow) As Chunk
            Return New Chunk With {
                .Lines = BandLines(b, row),
                .Row = row,
                .BreakBefore = b.PageBreak = PageBreak.BeforeBand,
                .BreakAfter = b.PageBreak = PageBreak.AfterBand}
        End Function

        Private Function PageBandLines(Of T As Band)(row As DataRow) As List(Of PageCell())
            Dim lines As New List(Of PageCell())
            For Each b As Band In BandsOf(Of T)()
                lines.AddRange(BandLines(b, row))
            Next
            Return lines
        End Function

        ' ---- one band ----

        Private Class Item
            Public Top As Single
            Public Cells As List(Of PageCell)
        End Class

        Private Function BandLines(b As Band, row As DataRow) As List(Of PageCell())
            Dim items As New List(Of Item)
            CollectItems(b.Controls, 0, 0, row, items)
            Dim lines As New List(Of PageCell())
            Dim top As Single = 0
            Dim current As List(Of PageCell) = Nothing
            For Each it As Item In items.OrderBy(Function(x) x.Top).ThenBy(Function(x) x.Cells(0).X)
                If current Is Nothing OrElse it.Top - top >= LineTolerance Then
                    If current IsNot Nothing Then lines.Add(current.OrderBy(Function(c) c.X).ToArray())
                    current = New List(Of PageCell)
                    top = it.Top
                End If
                current.AddRange(it.Cells)
            Next
            If current IsNot Nothing Then lines.Add(current.OrderBy(Function(c) c.X).ToArray())
            Return lines
        End Function

        ''' <summary>
        ''' Here XRLine and XRPictureBox controls leave nothing on the page, while the library draws
        ''' them. Every XRPageInfo becomes the page number whatever its PageInfo setting, while the
        ''' library can also show such things as the date or the user name.
        ''' </summary>
        Private Sub CollectItems(controls As IEnumerable(Of XRControl), offX As Single, offY As Single, row As DataRow, items As List(Of Item))
            For Each c As XRControl In controls
                Dim x As Single = offX + c.LocationFloat.X
                Dim y As Single = offY + c.LocationFloat.Y
                If TypeOf c Is XRTable Then
                    AddTable(DirectCast(c, XRTable), x, y, row, items)
                ElseIf TypeOf c Is XRLine OrElse TypeOf c Is XRPictureBox Then
                    ' no text
                Else
                    Dim text As String = If(TypeOf c Is XRPageInfo, PageNumberMark, ControlText(c, row))
                    If text.Length > 0 Then
                        items.Add(New Item With {.Top = y, .Cells = New List(Of PageCell) From {New PageCell(x, c.SizeF.Width, text)}})
                    End If
                    CollectItems(c.Controls, x, y, row, items)
                End If
            Next
        End Sub

        Private Sub AddTable(table As XRTable, x As Single, y As Single, row As DataRow, items As List(Of Item))
            Dim rowWeights As Double = table.Rows.Sum(Function(r) r.Weight)
            Dim top As Single = y
            For Each r As XRTableRow In table.Rows
                Dim cellWeights As Double = r.Cells.Sum(Function(c) c.Weight)
                Dim left As Single = x
                Dim cells As New List(Of PageCell)
                For Each cell As XRTableCell In r.Cells
                    Dim w As Single = If(cellWeights > 0, CSng(table.SizeF.Width * cell.Weight / cellWeights), table.SizeF.Width / r.Cells.Count)
                    cells.Add(New PageCell(left, w, ControlText(cell, row)))
                    left += w
                Next
                If cells.Any(Function(c) c.Text.Length > 0) Then items.Add(New Item With {.Top = top, .Cells = cells})
                top += If(rowWeights > 0, CSng(table.SizeF.Height * r.Weight / rowWeights), table.SizeF.Height / table.Rows.Count)
            Next
        End Sub

        ''' <summary>The control's Text, or the value of its Text binding for the row, formatted.</summary>
        Private Function ControlText(c As XRControl, row As DataRow) As String
            Dim text As String = c.Text
            Dim binding As XRBinding = c.DataBindings.FirstOrDefault(Function(b) String.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase))
            If binding IsNot Nothing Then text = FormatValue(Resolve(binding.DataMember, row), binding.FormatString)
            ' Line breaks and tabs turn into spaces, so a multiline control prints as one line
            ' here; the library keeps its line breaks.
            Return text.Replace(vbCr & vbLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ").Trim()
        End Function

        Private Shared Function FormatValue(value As Object, format As String) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return String.Empty
            If String.IsNullOrEmpty(format) Then Return Convert.ToString(value, CultureInfo.CurrentCulture)
            Try
                If format.Contains("{") Then Return String.Format(CultureInfo.CurrentCulture, format, value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(format, CultureInfo.CurrentCulture)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ' ---- data ----

        ''' <summary>The table the detail band runs over, or Nothing when the data source gives none.</summary>
        Private Shared Function MasterTable(report As XtraReport) As DataTable
            Dim src As Object = report.DataSource
            If TypeOf src Is DataView Then Return DirectCast(src, DataView).Table
            If TypeOf src Is DataTable Then Return DirectCast(src, DataTable)
            Dim ds As DataSet = TryCast(src, DataSet)
            If ds Is Nothing Then Return Nothing
            Dim member As String = If(report.DataMember, String.Empty).Split("."c)(0)
            If member.Length > 0 AndAlso ds.Tables.Contains(member) Then Return ds.Tables(member)
            ' A DataMember the data set lacks: the table most detail bindings start with.
            Dim paths As New List(Of String)
            For Each b As Band In report.Bands
                If TypeOf b Is DetailBand Then CollectBindingTables(b, ds, paths)
            Next
            Dim best As String = paths.GroupBy(Function(p) p, StringComparer.OrdinalIgnoreCase).OrderByDescending(Function(g) g.Count()).Select(Function(g) g.Key).FirstOrDefault()
            If best IsNot Nothing Then Return ds.Tables(best)
            If ds.Tables.Count > 0 Then Return ds.Tables(0)
            Return Nothing
        End Function

        Private Shared Sub CollectBindingTables(c As XRControl, ds As DataSet, names As List(Of String))
            For Each b As XRBinding In c.DataBindings
                Dim first As String = If(b.DataMember, String.Empty).Split("."c)(0)
                If first.Length > 0 AndAlso ds.Tables.Contains(first) Then names.Add(first)
            Next
            For Each child As XRControl In ChildrenOf(c)
                CollectBindingTables(child, ds, names)
            Next
        End Sub

        Friend Shared Function ChildrenOf(c As XRControl) As IEnumerable(Of XRControl)
            If TypeOf c Is XRTable Then Return DirectCast(c, XRTable).Rows.Cast(Of XRControl)()
            If TypeOf c Is XRTableRow Then Return DirectCast(c, XRTableRow).Cells.Cast(Of XRControl)()
            If TypeOf c Is XtraReport Then Return DirectCast(c, XtraReport).Bands.Cast(Of XRControl)()
            Return c.Controls
        End Function

        ''' <summary>The rows the detail band is printed for; one Nothing entry when there is no data source.</summary>
        Private Function DetailRows() As List(Of DataRow)
            If _report.DataSource Is Nothing Then Return New List(Of DataRow) From {Nothing}
            Dim view As DataView = TryCast(_report.DataSource, DataView)
            If view Is Nothing AndAlso _master IsNot Nothing Then view = _master.DefaultView
            If view Is Nothing Then Return New List(Of DataRow)
            Return view.Cast(Of DataRowView)().Select(Function(v) v.Row).ToList()
        End Function

        ''' <summary>
        ''' The value a data member names for the current row: "COLUMN", "TABLE.COLUMN" or a path
        ''' through relations ("TABLE.RELATION.COLUMN"). A table other than the row's is reached
        ''' through a relation between them, or is its first row when none relates them. Parts
        ''' that name nothing in the data set are skipped; a column missing from the row's table is
        ''' looked up in its parent rows.
        ''' </summary>
        Private Function Resolve(path As String, row As DataRow) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(path) Then Return Nothing
            Dim parts As String() = path.Split("."c)
            Dim ds As DataSet = row.Table.DataSet
            Dim current As DataRow = row
            For i As Integer = 0 To parts.Length - 2
                Dim part As String = parts(i)
                If String.Equals(part, current.Table.TableName, StringComparison.OrdinalIgnoreCase) Then Continue For
                If i = 0 AndAlso String.Equals(part, _report.DataMember, StringComparison.OrdinalIgnoreCase) Then Continue For
                If ds Is Nothing Then Continue For
                If ds.Relations.Contains(part) Then
                    Dim rel As DataRelation = ds.Relations(part)
                    If rel.ParentTable Is current.Table Then
                        current = current.GetChildRows(rel).FirstOrDefault()
                    ElseIf rel.ChildTable Is current.Table Then
                        current = current.GetParentRow(rel)
                    End If
                ElseIf ds.Tables.Contains(part) Then
                    current = RelatedRow(current, ds.Tables(part))
                End If
                If current Is Nothing Then Return Nothing
            Next
            Dim column As String = parts(parts.Length - 1)
            If current.Table.Columns.Contains(column) Then Return current(column)
            For Each rel As DataRelation In current.Table.ParentRelations
                Dim parent As DataRow = current.GetParentRow(rel)
                If parent IsNot Nothing AndAlso parent.Table.Columns.Contains(column) Then Return parent(column)
            Next
            Return Nothing
        End Function

        Private Shared Function RelatedRow(row As DataRow, target As DataTable) As DataRow
            For Each rel As DataRelation In row.Table.ParentRelations
                If rel.ParentTable Is target Then Return row.GetParentRow(rel)
            Next
            For Each rel As DataRelation In row.Table.ChildRelations
                If rel.ChildTable Is target Then Return row.GetChildRows(rel).FirstOrDefault()
            Next
            Return target.DefaultView.Cast(Of DataRowView)().Select(Function(v) v.Row).FirstOrDefault()
        End Function

    End Class

End Namespace
