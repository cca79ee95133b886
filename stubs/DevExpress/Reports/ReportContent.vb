' Stand-in for DevExpress (DevExpress.XtraReports / XtraPrinting output): no renderer, one routine that turns a report
' (or a grid) into lines of text cells; preview, PDF, xlsx, HTML and mail all show or write those lines.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Friend Class Cell
        Public X As Single
        Public Text As String
        Public Size As Single = 9
        Public Bold As Boolean
        Public W As Single
        Public Align As Integer ' 0 left, 1 center, 2 right
        ' Start of the text in layout units, given an estimated width per character.
        Public Function Start(charWidth As Single) As Single
            Return X + Math.Max(0, (W - Text.Length * charWidth) * Align / 2)
        End Function
    End Class

    Friend Class Ctx
        Public Report As XtraReport
        Public Row As Object
        Public Scope As IList(Of Object) = New List(Of Object)
        Public Parent As Ctx
        Public Lookup As Func(Of String, Object)
        Public Function Param(name As String) As Object
            If Lookup IsNot Nothing Then Return Lookup(name)
            Dim p = Report?.Parameters(name)
            If p IsNot Nothing Then Return p.Value
            Return Parent?.Param(name)
        End Function
    End Class

    Friend Module ReportContent
        ' Data sources already filled while building the current report.
        <ThreadStatic> Private filled As HashSet(Of Object)

        ' ---------- data ----------
        Function GetRows(ds As Object, member As String, c As Ctx) As List(Of Object)
            Dim res As New List(Of Object)
            If TypeOf ds Is DataAccess.Sql.SqlDataSource Then
                Dim s = CType(ds, DataAccess.Sql.SqlDataSource)
                If filled Is Nothing OrElse filled.Add(s) Then s.Fill(AddressOf c.Param)
                ds = s.Table(member)
            ElseIf TypeOf ds Is DataAccess.Excel.ExcelDataSource Then
                Dim x = CType(ds, DataAccess.Excel.ExcelDataSource)
                If x.Data Is Nothing Then x.Fill()
                ds = x.Data
            ElseIf TypeOf ds Is DataSet Then
                Dim dset = CType(ds, DataSet)
                Dim t = If(String.IsNullOrEmpty(member), Nothing, dset.Tables(member.Split("."c)(0)))
                ds = If(t, If(dset.Tables.Count > 0, dset.Tables(0), Nothing))
            ElseIf TypeOf ds Is IListSource Then
                ds = CType(ds, IListSource).GetList()
            End If
            If TypeOf ds Is DataTable Then
                For Each r As DataRow In CType(ds, DataTable).Rows
                    If r.RowState <> DataRowState.Deleted Then res.Add(r)
                Next
            ElseIf TypeOf ds Is IEnumerable Then
                For Each o In CType(ds, IEnumerable)
                    res.Add(o)
                Next
            End If
            Return res
        End Function

        Function GetField(row As Object, name As String) As Object
            If row Is Nothing Then Return Nothing
            If TypeOf row Is DataRowView Then row = CType(row, DataRowView).Row
            If TypeOf row Is DataAccess.Native.Excel.ViewRow Then row = CType(row, DataAccess.Native.Excel.ViewRow).Row
            Dim n = name
            Do
                If TypeOf row Is DataRow Then
                    Dim dr = CType(row, DataRow)
                    If dr.Table.Columns.Contains(n) Then Dim v = dr(n) : Return If(IsDBNull(v), Nothing, v)
                Else
                    Dim pd = TypeDescriptor.GetProperties(row).Find(n, True)
                    If pd IsNot Nothing Then Return pd.GetValue(row)
                End If
                Dim i = n.IndexOf("."c)
                If i < 0 Then Return Nothing
                n = n.Substring(i + 1)
            Loop
        End Function

        ' ---------- report → lines ----------
        Function Build(r As XtraReport) As List(Of List(Of Cell))
            filled = New HashSet(Of Object)
            Try
                Return RenderReport(r, r, Nothing)
            Finally
                filled = Nothing
            End Try
        End Function

        Private Function RenderReport(r As XtraReportBase, root As XtraReport, parent As Ctx) As List(Of List(Of Cell))
            Dim lines As New List(Of List(Of Cell))
            If Not r.RaiseBeforePrint() Then Return lines
            Dim c As New Ctx With {.Report = root, .Parent = parent}
            Dim rows As List(Of Object)
            If r.DataSource IsNot Nothing Then
                rows = GetRows(r.DataSource, r.DataMember, c)
            ElseIf TypeOf r Is DetailReportBand AndAlso TypeOf parent?.Row Is DataRow AndAlso Not String.IsNullOrEmpty(r.DataMember) Then
                Dim pr = CType(parent.Row, DataRow)
                Dim rel = r.DataMember.Split("."c).Last()
                rows = If(pr.Table.ChildRelations.Contains(rel), pr.GetChildRows(rel).Cast(Of Object).ToList(), New List(Of Object))
            Else
                rows = New List(Of Object) From {parent?.Row}
            End If
            If Not String.IsNullOrEmpty(r.FilterString) Then
                Dim f = Compile(r.FilterString)
                rows = rows.Where(Function(o) IsTrue(f(New Ctx With {.Report = root, .Parent = parent, .Row = o, .Scope = rows}))).ToList()
            End If
            Dim groups = r.Bands.OfType(Of GroupHeaderBand).OrderByDescending(Function(g) g.Level).ToList()
            Dim detail = TryCast(r.Bands(BandKind.Detail), DetailBand)
            Dim keys = groups.SelectMany(Function(g) g.GroupFields).Concat(If(detail?.SortFields, New List(Of GroupField))).ToList()
            If keys.Count > 0 AndAlso rows.Count > 1 Then
                Dim ordered As IOrderedEnumerable(Of Object) = Nothing
                For Each k In keys.Where(Function(x) x.SortOrder <> XRColumnSortOrder.None)
                    Dim name = k.FieldName
                    Dim sel = Function(o As Object) GetField(o, name)
                    Dim cmp = Comparer(Of Object).Create(Function(a, b) CompareValues(a, b))
                    If ordered Is Nothing Then
                        ordered = If(k.SortOrder = XRColumnSortOrder.Descending, rows.OrderByDescending(sel, cmp), rows.OrderBy(sel, cmp))
                    Else
                        ordered = If(k.SortOrder = XRColumnSortOrder.Descending, ordered.ThenByDescending(sel, cmp), ordered.ThenBy(sel, cmp))
                    End If
                Next
                If ordered IsNot Nothing Then rows = ordered.ToList()
            End If
            c.Scope = rows
            c.Row = rows.FirstOrDefault()
            ' Page header and page footer are each emitted once for the whole report, not repeated
            ' on every page as in DevExpress. The page footer lands after the report footer at the
            ' very end of the lines.
            AddBand(lines, r.Bands(BandKind.ReportHeader), c)
            AddBand(lines, r.Bands(BandKind.PageHeader), c)
            RenderGroups(lines, r, root, groups, 0, rows, c)
            c.Scope = rows : c.Row = rows.LastOrDefault()
            AddBand(lines, r.Bands(BandKind.ReportFooter), c)
            AddBand(lines, r.Bands(BandKind.PageFooter), c)
            Return lines
        End Function

        Private Sub RenderGroups(lines As List(Of List(Of Cell)), r As XtraReportBase, root As XtraReport, groups As List(Of GroupHeaderBand), i As Integer, rows As List(Of Object), c As Ctx)
            If i = groups.Count Then
                For Each o In rows
                    Dim rc As New Ctx With {.Report = root, .Parent = c.Parent, .Row = o, .Scope = rows}
                    AddBand(lines, r.Bands(BandKind.Detail), rc)
                    For Each dr In r.Bands.OfType(Of DetailReportBand).Where(Function(b) b.Visible)
                        lines.AddRange(RenderReport(dr, root, rc))
                    Next
                Next
                Return
            End If
            Dim g = groups(i)
            Dim footer = r.Bands.OfType(Of GroupFooterBand).FirstOrDefault(Function(f) f.Level = g.Level)
            Dim part As New List(Of Object)
            Dim lastKey As String = Nothing
            For n = 0 To rows.Count
                Dim key = If(n < rows.Count, String.Join(ChrW(1), g.GroupFields.Select(Function(f) Convert.ToString(GetField(rows(n), f.FieldName)))), Nothing)
                If part.Count > 0 AndAlso (n = rows.Count OrElse key <> lastKey) Then
                    Dim gc As New Ctx With {.Report = root, .Parent = c.Parent, .Row = part(0), .Scope = part}
                    AddBand(lines, g, gc)
                    RenderGroups(lines, r, root, groups, i + 1, part, gc)
                    gc.Row = part.Last()
                    AddBand(lines, footer, gc)
                    part = New List(Of Object)
                End If
                If n < rows.Count Then part.Add(rows(n)) : lastKey = key
            Next
        End Sub

        Private Sub AddBand(lines As List(Of List(Of Cell)), b As Band, c As Ctx)
            If b Is Nothing OrElse Not b.Visible Then Return
            Dim items As New List(Of Tuple(Of Single, Single, Object))
            CollectControls(b.Controls, 0, 0, c, items)
            For Each sb In b.SubBands.Where(Function(x) x.Visible)
                CollectControls(sb.Controls, 0, 10000, c, items)
            Next
            Dim line As List(Of Cell) = Nothing, lineY As Single = -1
            For Each it In items.OrderBy(Function(t) t.Item1).ThenBy(Function(t) t.Item2)
                If TypeOf it.Item3 Is Cell Then
                    If line Is Nothing OrElse it.Item1 - lineY > 4 Then line = New List(Of Cell) : lines.Add(line) : lineY = it.Item1
                    line.Add(CType(it.Item3, Cell))
                Else
                    For Each sl In CType(it.Item3, List(Of List(Of Cell)))
                        For Each cl In sl : cl.X += it.Item2 : Next
                        lines.Add(sl)
                    Next
                    line = Nothing
                End If
            Next
        End Sub

        Private Sub CollectControls(ctrls As IEnumerable(Of XRControl), dx As Single, dy As Single, c As Ctx, items As List(Of Tuple(Of Single, Single, Object)))
            For Each ctl In ctrls
                If Not ctl.Visible OrElse Hidden(ctl, c) Then Continue For
                Dim x = dx + ctl.LocationFloat.X, y = dy + ctl.LocationFloat.Y
                If TypeOf ctl Is XRSubreport Then
                    Dim sr = CType(ctl, XRSubreport)
                    If sr.ReportSource Is Nothing Then Continue For
                    For Each pb In sr.ParameterBindings
                        Dim p = sr.ReportSource.Parameters(pb.ParameterName)
                        If p Is Nothing Then Continue For
                        If TypeOf pb.DataSource Is DevExpress.XtraReports.Parameters.Parameter Then
                            p.Value = CType(pb.DataSource, DevExpress.XtraReports.Parameters.Parameter).Value
                        ElseIf Not String.IsNullOrEmpty(pb.DataMember) Then
                            p.Value = GetField(c.Row, pb.DataMember)
                        End If
                    Next
                    items.Add(Tuple.Create(y, x, CObj(RenderReport(sr.ReportSource, sr.ReportSource, c))))
                ElseIf TypeOf ctl Is XRTable Then
                    Dim ry = y
                    For Each row In CType(ctl, XRTable).Rows
                        Dim cx = x, tw = row.Cells.Sum(Function(t) t.Weight)
                        For Each cell In row.Cells
                            Dim cw = CSng(If(tw > 0, ctl.WidthF * cell.Weight / tw, cell.WidthF))
                            If cell.Visible Then items.Add(Tuple.Create(ry, cx, CObj(MakeCell(cell, cx, c, cw))))
                            cx += cw
                        Next
                        ry += Math.Max(1, ctl.HeightF / Math.Max(1, CType(ctl, XRTable).Rows.Count))
                    Next
                ElseIf ctl.Controls.Count > 0 Then
                    CollectControls(ctl.Controls, x, y, c, items)
                ElseIf Not (TypeOf ctl Is XRLine OrElse TypeOf ctl Is XRPictureBox OrElse TypeOf ctl Is XRPdfContent) Then
                    Dim cell = MakeCell(ctl, x, c)
                    If cell.Text <> "" Then items.Add(Tuple.Create(y, x, CObj(cell)))
                End If
            Next
        End Sub

        Private Function Hidden(ctl As XRControl, c As Ctx) As Boolean
            For Each rule In ctl.FormattingRules
                ' Only formatting rules that hide a control are honoured. Rules that change
                ' colours, fonts, borders or other appearance are ignored, unlike DevExpress,
                ' which applies every property a matching rule sets.
                If rule.Formatting.Visible = Utils.DefaultBoolean.False AndAlso Not String.IsNullOrEmpty(rule.Condition) AndAlso IsTrue(Compile(rule.Condition)(c)) Then Return True
            Next
            Return False
        End Function

        Private Function MakeCell(ctl As XRControl, x As Single, c As Ctx, Optional w As Single = -1) As Cell
            Dim a = ctl.TextAlignment.ToString()
            Dim cell As New Cell With {.X = x, .Text = ControlText(ctl, c), .W = If(w < 0, ctl.WidthF, w), .Align = If(a.EndsWith("Right"), 2, If(a.EndsWith("Center"), 1, 0))}
            ' Only font size and boldness reach the cell. Colours, borders, padding, word wrap and
            ' CanGrow/CanShrink are not carried over, so DevExpress output can look quite
            ' different.
            If ctl.Font IsNot Nothing Then cell.Size = ctl.Font.Size : cell.Bold = ctl.Font.Bold
            Return cell
        End Function

        Private Function ControlText(ctl As XRControl, c As Ctx) As String
            Dim fmt = ctl.TextFormatString
            If TypeOf ctl Is XRPageInfo Then
                Dim pi = CType(ctl, XRPageInfo)
                fmt = If(pi.Format, fmt)
                Select Case pi.PageInfo
                    Case PageInfo.DateTime : Return FormatValue(Date.Now, fmt)
                    Case PageInfo.UserName : Return FormatValue(Environment.UserName, fmt)
                    Case PageInfo.None : Return ctl.Text
                    ' Page numbers always come out as page 1 of 1, for example "1 / 1" with the
                    ' default format. DevExpress fills in the real page number and page count of
                    ' the printed document.
                    Case Else : Return String.Format(If(fmt, "{0} / {1}"), 1, 1)
                End Select
            End If
            Dim expr As String = Nothing
            Dim eb = ctl.ExpressionBindings.FirstOrDefault(Function(e) e.PropertyName = "Text")
            Dim db = ctl.DataBindings.FirstOrDefault(Function(e) e.PropertyName = "Text")
            If eb IsNot Nothing Then
                expr = eb.Expression
            ElseIf db IsNot Nothing Then
                expr = "[" & db.DataMember & "]" : fmt = If(db.FormatString, fmt)
            End If
            Dim text As String
            Dim sm = TryCast(ctl, XRLabel)?.Summary
            If expr Is Nothing Then
                ' Fields embedded in the text, e.g. "Due: [RfqMaDate!d]".
                text = RegularExpressions.Regex.Replace(If(ctl.Text, ""), "\[[^\[\]]+\]", Function(m) Convert.ToString(Compile(m.Value)(c)))
            ElseIf sm IsNot Nothing AndAlso sm.Running <> SummaryRunning.None AndAlso expr.IndexOf("(") < 0 Then
                text = FormatValue(Aggregate(sm.Func.ToString(), Compile(expr), c, sm.IgnoreNullValues), If(sm.FormatString, fmt))
            Else
                text = FormatValue(Compile(expr)(c), If(sm?.FormatString, fmt))
            End If
            If TypeOf ctl Is XRCheckBox Then
                Dim chk = If(db IsNot Nothing OrElse eb IsNot Nothing, IsTrue(Compile(expr)(c)), CType(ctl, XRCheckBox).Checked)
                ' A check box becomes the text "[X] " or "[ ] ", with its caption only when it has
                ' no binding. DevExpress draws a check glyph and keeps the caption beside it.
                text = If(chk, "[X] ", "[ ] ") & If(expr Is Nothing, ctl.Text, "")
            End If
            Return text
        End Function

        Function FormatValue(v As Object, fmt As String) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If String.IsNullOrEmpty(fmt) Then Return Convert.ToString(v)
            Try
                Return If(fmt.Contains("{0"), String.Format(fmt, v), String.Format("{0:" & fmt & "}", v))
            Catch ex As FormatException
                Return Convert.ToString(v)
            End Try
        End Function

        ' ---------- grids and other components ----------
        Function FromComponent(component As Object) As List(Of List(Of Cell))
            Dim lines As New List(Of List(Of Cell))
            Dim dgv = FindGrid(TryCast(component, Control))
            If dgv IsNot Nothing Then
                Dim cols = dgv.Columns.Cast(Of DataGridViewColumn).Where(Function(col) col.Visible).OrderBy(Function(col) col.DisplayIndex).ToList()
                Dim pos As New List(Of Single) : Dim x As Single = 0
                For Each col In cols : pos.Add(x) : x += col.Width : Next
                lines.Add(cols.Select(Function(col, i) New Cell With {.X = pos(i), .Text = col.HeaderText, .Bold = True}).ToList())
                For Each r As DataGridViewRow In dgv.Rows
                    If r.IsNewRow OrElse Not r.Visible Then Continue For
                    lines.Add(cols.Select(Function(col, i) New Cell With {.X = pos(i), .Text = Convert.ToString(r.Cells(col.Index).FormattedValue)}).ToList())
                Next
                Return lines
            End If
            Dim ds = CallByName(component, "DataSource", CallType.Get)
            Dim dm = TryCast(TypeDescriptor.GetProperties(component).Find("DataMember", False)?.GetValue(component), String)
            Dim rows = GetRows(ds, dm, New Ctx)
            Dim t = TryCast(rows.FirstOrDefault(), DataRow)?.Table
            If t Is Nothing Then Return lines
            lines.Add(t.Columns.Cast(Of DataColumn).Select(Function(col, i) New Cell With {.X = i * 100, .Text = col.Caption, .Bold = True}).ToList())
            For Each r As DataRow In rows
                lines.Add(t.Columns.Cast(Of DataColumn).Select(Function(col, i) New Cell With {.X = i * 100, .Text = Convert.ToString(r(col))}).ToList())
            Next
            Return lines
        End Function

        Private Function FindGrid(c As Control) As DataGridView
            If c Is Nothing Then Return Nothing
            If TypeOf c Is DataGridView Then Return CType(c, DataGridView)
            For Each ch As Control In c.Controls
                Dim g = FindGrid(ch)
                If g IsNot Nothing Then Return g
            Next
            Return Nothing
        End Function

        ' ---------- output ----------
        Function ToText(lines As List(Of List(Of Cell))) As String
            Dim sb As New StringBuilder
            For Each l In lines
                Dim s As New StringBuilder
                For Each c In l.OrderBy(Function(x) x.X)
                    Dim col = CInt(c.Start(7.5F) / 7.5)
                    If s.Length < col Then s.Append(" "c, col - s.Length) Else If s.Length > 0 Then s.Append(" "c)
                    s.Append(c.Text.Replace(vbCrLf, " ").Replace(vbLf, " "))
                Next
                sb.AppendLine(s.ToString())
            Next
            Return sb.ToString()
        End Function

        ' Column index of each distinct X position, so that cells line up in a grid.
        Private Function Columns(lines As List(Of List(Of Cell))) As List(Of Integer)
            Return lines.SelectMany(Function(l) l).Select(Function(c) CInt(Math.Round(c.X / 5))).Distinct().OrderBy(Function(x) x).ToList()
        End Function

        Function ToHtml(lines As List(Of List(Of Cell)), title As String) As String
            Dim cols = Columns(lines)
            Dim sb As New StringBuilder("<html><head><meta charset=""utf-8""><title>" & Net.WebUtility.HtmlEncode(title) & "</title></head><body><table>")
            For Each l In lines
                Dim tds(cols.Count - 1) As String
                For Each c In l
                    Dim i = cols.IndexOf(CInt(Math.Round(c.X / 5)))
                    Dim t = Net.WebUtility.HtmlEncode(c.Text)
                    tds(i) = If(tds(i) Is Nothing, "", tds(i) & " ") & If(c.Bold, "<b>" & t & "</b>", t)
                Next
                sb.Append("<tr>" & String.Concat(tds.Select(Function(t) "<td>" & t & "</td>")) & "</tr>")
            Next
            Return sb.Append("</table></body></html>").ToString()
        End Function

        Sub WriteXlsx(lines As List(Of List(Of Cell)), path As String, options As XlsxExportOptions)
            Dim cols = Columns(lines)
            Using wb As New ClosedXML.Excel.XLWorkbook()
                Dim ws = wb.Worksheets.Add(If(String.IsNullOrEmpty(options?.SheetName), "Sheet1", options.SheetName))
                For r = 0 To lines.Count - 1
                    For Each c In lines(r)
                        Dim cell = ws.Cell(r + 1, cols.IndexOf(CInt(Math.Round(c.X / 5))) + 1)
                        Dim d As Double
                        ' Cells are placed by snapping their X positions into shared columns, and
                        ' text that parses as a number is stored as a number. DevExpress xlsx
                        ' export reproduces the report's layout, merged cells and formatting
                        ' instead.
                        If Double.TryParse(c.Text, NumberStyles.Float, CultureInfo.CurrentCulture, d) Then cell.Value = d Else cell.Value = If(cell.IsEmpty(), c.Text, cell.GetString() & " " & c.Text)
                        If c.Bold Then cell.Style.Font.Bold = True
                    Next
                Next
                Dim ex = TryCast(options, XlsxExportOptionsEx)
                If ex IsNot Nothing AndAlso ex.LayoutMode = DevExpress.Export.LayoutMode.Table AndAlso lines.Count > 0 Then
                    Dim info As New DevExpress.Export.Xl.XlTableInfo With {.Name = "Table1"}
                    ex.RaiseBeforeExportTable(info)
                    ws.Range(1, 1, lines.Count, Math.Max(1, cols.Count)).CreateTable(info.Name)
                End If
                ws.Columns().AdjustToContents()
                wb.SaveAs(path)
            End Using
        End Sub

        ' A plain PDF: Helvetica text at each cell's position, pages as needed.
        Sub WritePdf(lines As List(Of List(Of Cell)), path As String, Optional landscape As Boolean = False)
            ' Every page is US Letter (612 by 792 points, swapped when landscape) with fixed
            ' half-inch margins. The report's paper kind and margins are not used, whereas
            ' DevExpress uses the report's own page settings.
            Dim pw = If(landscape, 792, 612), ph = If(landscape, 612, 792), m = 36
            Dim pages As New List(Of String)
            Dim sb As New StringBuilder, y As Single = ph - m
            For Each l In lines
                Dim h = Math.Max(11, l.Select(Function(c) c.Size * 1.25F).DefaultIfEmpty(11).Max())
                If y - h < m Then pages.Add(sb.ToString()) : sb.Clear() : y = ph - m
                y -= h
                For Each c In l
                    ' Line breaks inside a value are flattened to spaces, and text is never
                    ' wrapped or clipped to its cell width. DevExpress wraps or clips text within
                    ' each control's bounds.
                    Dim t = c.Text.Replace(vbCrLf, " ").Replace(vbLf, " ").Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")
                    sb.AppendFormat(CultureInfo.InvariantCulture, "BT /{0} {1:0.#} Tf {2:0.##} {3:0.##} Td ({4}) Tj ET" & vbLf, If(c.Bold, "F2", "F1"), c.Size, m + c.Start(c.Size * 0.55F / 0.72F) * 0.72F, y, t)
                Next
            Next
            pages.Add(sb.ToString())
            Dim enc = Encoding.GetEncoding(28591)
            Dim objs As New List(Of String) From {"<< /Type /Catalog /Pages 2 0 R >>", Nothing,
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica-Bold /Encoding /WinAnsiEncoding >>"}
            Dim kids As New List(Of String)
            For Each p In pages
                objs.Add("<< /Length " & enc.GetByteCount(p) & " >>" & vbLf & "stream" & vbLf & p & "endstream")
                objs.Add(String.Format("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0} {1}] /Resources << /Font << /F1 3 0 R /F2 4 0 R >> >> /Contents {2} 0 R >>", pw, ph, objs.Count))
                kids.Add(objs.Count & " 0 R")
            Next
            objs(1) = "<< /Type /Pages /Kids [" & String.Join(" ", kids) & "] /Count " & kids.Count & " >>"
            Using fs As New FileStream(path, FileMode.Create)
                Dim offsets As New List(Of Long)
                Dim w = Sub(s As String)
                            Dim b = enc.GetBytes(s)
                            fs.Write(b, 0, b.Length)
                        End Sub
                w("%PDF-1.4" & vbLf)
                For i = 0 To objs.Count - 1
                    offsets.Add(fs.Position)
                    w((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref = fs.Position
                w("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets : w(o.ToString("0000000000") & " 00000 n " & vbLf) : Next
                w("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub

        Sub WritePdf(r As XtraReport, path As String)
            WritePdf(Build(r), path, r.Landscape)
        End Sub

        ' ---------- preview ----------
        Sub ShowPreview(r As XtraReport, modal As Boolean)
            Dim f As New Preview.PrintPreviewRibbonFormEx(r)
            If modal Then f.ShowDialog() Else f.Show()
        End Sub

        Sub ShowLines(lines As List(Of List(Of Cell)), title As String, landscape As Boolean)
            Dim f As New Form With {.Text = title, .Size = New Size(1000, 750)}
            Fill(f, Function() lines, New PrintPreviewOptions, Nothing, landscape)
            f.Show()
        End Sub

        ' The preview: the lines as text, with buttons that export them.
        Sub Fill(host As Control, build As Func(Of List(Of List(Of Cell))), opts As PrintPreviewOptions, r As XtraReport, Optional landscape As Boolean = False)
            Dim lines As List(Of List(Of Cell))
            Try
                lines = build()
            Catch ex As Exception
                lines = New List(Of List(Of Cell)) From {New List(Of Cell) From {New Cell With {.Text = "The report could not be built: " & ex.Message}}}
            End Try
            ' The preview is a read-only monospaced text view of the lines, with only PDF and XLSX
            ' export buttons. The DevExpress preview draws the paginated document and offers its
            ' full set of export and print commands.
            Dim box As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = ToText(lines)}
            Dim bar As New ToolStrip With {.Dock = DockStyle.Top}
            Dim export = Sub(ext As String, write As Action(Of String))
                             Using d As New SaveFileDialog With {.Filter = ext.ToUpper() & "|*." & ext, .InitialDirectory = opts.DefaultDirectory,
                                 .FileName = If(opts.DefaultFileName, If(r?.DisplayName, "Report"))}
                                 If d.ShowDialog() = DialogResult.OK Then write(d.FileName)
                             End Using
                         End Sub
            bar.Items.Add("Export PDF", Nothing, Sub() export("pdf", Sub(p) WritePdf(lines, p, If(r?.Landscape, landscape))))
            bar.Items.Add("Export XLSX", Nothing, Sub() export("xlsx", Sub(p) WriteXlsx(lines, p, Nothing)))
            host.Controls.Add(box)
            host.Controls.Add(bar)
        End Sub

        ' ---------- expressions (criteria language subset) ----------
        Private ReadOnly cache As New Dictionary(Of String, Func(Of Ctx, Object))

        Function EvalExpression(expr As String, param As Func(Of String, Object)) As Object
            Return Compile(expr)(New Ctx With {.Lookup = param})
        End Function

        Function Compile(expr As String) As Func(Of Ctx, Object)
            Dim fn As Func(Of Ctx, Object) = Nothing
            SyncLock cache
                If cache.TryGetValue(expr, fn) Then Return fn
            End SyncLock
            Dim p As New Parser(expr)
            fn = p.ParseOr()
            SyncLock cache
                cache(expr) = fn
            End SyncLock
            Return fn
        End Function

        Function IsTrue(v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            If IsNumber(v) Then Return Convert.ToDecimal(v) <> 0
            Return Boolean.TryParse(Convert.ToString(v), Nothing) AndAlso Boolean.Parse(Convert.ToString(v))
        End Function

        Function IsNumber(v As Object) As Boolean
            Return TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse
                TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is UInteger OrElse TypeOf v Is ULong OrElse TypeOf v Is SByte OrElse TypeOf v Is UShort
        End Function

        Function CompareValues(a As Object, b As Object) As Integer
            If a Is Nothing OrElse IsDBNull(a) Then Return If(b Is Nothing OrElse IsDBNull(b), 0, -1)
            If b Is Nothing OrElse IsDBNull(b) Then Return 1
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
            If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a).CompareTo(CBool(b))
            If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return CDate(a).CompareTo(CDate(b))
            If IsNumber(a) OrElse IsNumber(b) Then
                Dim x, y As Double
                If Double.TryParse(Convert.ToString(a), x) AndAlso Double.TryParse(Convert.ToString(b), y) Then Return x.CompareTo(y)
            End If
            Return String.CompareOrdinal(Convert.ToString(a), Convert.ToString(b))
        End Function

        Function Aggregate(func As String, arg As Func(Of Ctx, Object), c As Ctx, Optional ignoreNull As Boolean = True) As Object
            Dim vals = c.Scope.Select(Function(o) arg(New Ctx With {.Report = c.Report, .Parent = c.Parent, .Row = o, .Scope = c.Scope})).
                Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            Select Case func.ToLowerInvariant()
                Case "count" : Return c.Scope.Count
                Case "recordnumber" : Return c.Scope.IndexOf(c.Row) + 1
                Case "sum" : Return vals.Sum(Function(v) Convert.ToDecimal(v))
                Case "avg" : Return If(vals.Count = 0, Nothing, CObj(vals.Average(Function(v) Convert.ToDecimal(v))))
                Case "min" : Return If(vals.Count = 0, Nothing, vals.Aggregate(Function(a, b) If(CompareValues(a, b) <= 0, a, b)))
                Case "max" : Return If(vals.Count = 0, Nothing, vals.Aggregate(Function(a, b) If(CompareValues(a, b) >= 0, a, b)))
            End Select
            Return Nothing
        End Function

        Private Class Parser
            Private ReadOnly s As String
            Private i As Integer
            Sub New(s As String)
                Me.s = s
            End Sub
            Private Sub Ws()
                While i < s.Length AndAlso Char.IsWhiteSpace(s(i)) : i += 1 : End While
            End Sub
            Private Function Peek(t As String) As Boolean
                Ws()
                If String.Compare(s, i, t, 0, t.Length, StringComparison.OrdinalIgnoreCase) <> 0 Then Return False
                If Char.IsLetter(t(t.Length - 1)) AndAlso i + t.Length < s.Length AndAlso (Char.IsLetterOrDigit(s(i + t.Length)) OrElse s(i + t.Length) = "_"c) Then Return False
                Return True
            End Function
            Private Function Take(ParamArray ts() As String) As String
                For Each t In ts
                    If Peek(t) Then i += t.Length : Return t
                Next
                Return Nothing
            End Function

            Function ParseOr() As Func(Of Ctx, Object)
                Dim l = ParseAnd()
                While Take("OR", "||") IsNot Nothing
                    Dim a = l, b = ParseAnd()
                    l = Function(c) IsTrue(a(c)) OrElse IsTrue(b(c))
                End While
                Return l
            End Function
            Private Function ParseAnd() As Func(Of Ctx, Object)
                Dim l = ParseNot()
                While Take("AND", "&&") IsNot Nothing
                    Dim a = l, b = ParseNot()
                    l = Function(c) IsTrue(a(c)) AndAlso IsTrue(b(c))
                End While
                Return l
            End Function
            Private Function ParseNot() As Func(Of Ctx, Object)
                If Take("NOT") IsNot Nothing OrElse (Peek("!") AndAlso Not Peek("!=") AndAlso Take("!") IsNot Nothing) Then
                    Dim a = ParseNot()
                    Return Function(c) Not IsTrue(a(c))
                End If
                Return ParseCmp()
            End Function
            Private Function ParseCmp() As Func(Of Ctx, Object)
                Dim l = ParseAdd()
                If Take("IS") IsNot Nothing Then
                    Dim neg = Take("NOT") IsNot Nothing
                    Take("NULL")
                    Return Function(c) (l(c) Is Nothing) <> neg
                End If
                Dim op = Take("==", "=", "<>", "!=", "<=", ">=", "<", ">")
                If op Is Nothing Then Return l
                Dim r = ParseAdd()
                Select Case op
                    Case "=", "==" : Return Function(c) CompareValues(l(c), r(c)) = 0
                    Case "<>", "!=" : Return Function(c) CompareValues(l(c), r(c)) <> 0
                    Case "<=" : Return Function(c) CompareValues(l(c), r(c)) <= 0
                    Case ">=" : Return Function(c) CompareValues(l(c), r(c)) >= 0
                    Case "<" : Return Function(c) CompareValues(l(c), r(c)) < 0
                    Case Else : Return Function(c) CompareValues(l(c), r(c)) > 0
                End Select
            End Function
            Private Function ParseAdd() As Func(Of Ctx, Object)
                Dim l = ParseMul()
                Do
                    Dim op = Take("+", "-")
                    If op Is Nothing Then Return l
                    Dim a = l, b = ParseMul()
                    l = Function(c) Arith(op, a(c), b(c))
                Loop
            End Function
            Private Function ParseMul() As Func(Of Ctx, Object)
                Dim l = ParseUnary()
                Do
                    Dim op = Take("*", "/", "%")
                    If op Is Nothing Then Return l
                    Dim a = l, b = ParseUnary()
                    l = Function(c) Arith(op, a(c), b(c))
                Loop
            End Function
            Private Function ParseUnary() As Func(Of Ctx, Object)
                If Take("-") IsNot Nothing Then
                    Dim a = ParseUnary()
                    Return Function(c) Arith("-", 0D, a(c))
                End If
                Return ParsePrimary()
            End Function
            Private Function ParsePrimary() As Func(Of Ctx, Object)
                Ws()
                If i >= s.Length Then Return Function(c) Nothing
                Dim ch = s(i)
                If ch = "("c Then
                    i += 1 : Dim e = ParseOr() : Take(")") : Return e
                ElseIf ch = "["c Then
                    Dim j = s.IndexOf("]"c, i)
                    Dim name = s.Substring(i + 1, j - i - 1) : i = j + 1
                    Dim fmt As String = Nothing
                    If name.Contains("!") Then fmt = name.Substring(name.IndexOf("!"c) + 1) : name = name.Substring(0, name.IndexOf("!"c))
                    If name.StartsWith("Parameters.") Then Dim pn = name.Substring(11) : Return Function(c) FormatValue(c.Param(pn), fmt)
                    If fmt Is Nothing Then Return Function(c) GetField(c.Row, name)
                    Return Function(c) FormatValue(GetField(c.Row, name), fmt)
                ElseIf ch = "'"c Then
                    Dim sb As New StringBuilder : i += 1
                    While i < s.Length
                        If s(i) = "'"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                            i += 1 : Exit While
                        End If
                        sb.Append(s(i)) : i += 1
                    End While
                    Dim v = sb.ToString()
                    Return Function(c) v
                ElseIf ch = "#"c Then
                    Dim j = s.IndexOf("#"c, i + 1)
                    Dim d = Date.Parse(s.Substring(i + 1, j - i - 1), CultureInfo.InvariantCulture) : i = j + 1
                    Return Function(c) d
                ElseIf ch = "?"c Then
                    i += 1 : Dim st = i
                    While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "_"c) : i += 1 : End While
                    Dim name = s.Substring(st, i - st)
                    Return Function(c) c.Param(name)
                ElseIf Char.IsDigit(ch) OrElse ch = "."c Then
                    Dim st = i
                    While i < s.Length AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c) : i += 1 : End While
                    Dim num = Decimal.Parse(s.Substring(st, i - st), CultureInfo.InvariantCulture)
                    While i < s.Length AndAlso "mMdDfFlL".Contains(s(i)) : i += 1 : End While
                    Dim v As Object = If(num = Math.Truncate(num) AndAlso Not s.Substring(st, i - st).Contains("."), CObj(CInt(num)), num)
                    Return Function(c) v
                End If
                Dim st2 = i
                While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "_"c) : i += 1 : End While
                Dim id = s.Substring(st2, i - st2)
                Select Case id.ToLowerInvariant()
                    Case "true" : Return Function(c) True
                    Case "false" : Return Function(c) False
                    Case "null", "" : Return Function(c) Nothing
                End Select
                Dim args As New List(Of Func(Of Ctx, Object))
                If Take("(") IsNot Nothing Then
                    If Take(")") Is Nothing Then
                        Do
                            args.Add(ParseOr())
                        Loop While Take(",") IsNot Nothing
                        Take(")")
                    End If
                End If
                Return MakeFunction(id.ToLowerInvariant(), args)
            End Function

            Private Function MakeFunction(name As String, a As List(Of Func(Of Ctx, Object))) As Func(Of Ctx, Object)
                Dim str = Function(c As Ctx, n As Integer) Convert.ToString(a(n)(c))
                Select Case name
                    Case "sum", "count", "avg", "min", "max"
                        Dim arg = If(a.Count > 0, a(0), Function(c As Ctx) CObj(1))
                        Return Function(c) Aggregate(name, arg, c)
                    Case "iif"
                        Return Function(c)
                                   For n = 0 To a.Count - 2 Step 2
                                       If IsTrue(a(n)(c)) Then Return a(n + 1)(c)
                                   Next
                                   Return If(a.Count Mod 2 = 1, a(a.Count - 1)(c), Nothing)
                               End Function
                    Case "isnull"
                        If a.Count = 1 Then Return Function(c) a(0)(c) Is Nothing
                        Return Function(c) If(a(0)(c), a(1)(c))
                    Case "isnullorempty" : Return Function(c) String.IsNullOrEmpty(str(c, 0))
                    Case "concat" : Return Function(c) String.Concat(a.Select(Function(x) Convert.ToString(x(c))))
                    Case "tostr" : Return Function(c) str(c, 0)
                    Case "upper" : Return Function(c) str(c, 0).ToUpper()
                    Case "lower" : Return Function(c) str(c, 0).ToLower()
                    Case "trim" : Return Function(c) str(c, 0).Trim()
                    Case "len" : Return Function(c) str(c, 0).Length
                    Case "substring"
                        Return Function(c)
                                   Dim t = str(c, 0), st = Math.Min(t.Length, CInt(a(1)(c)))
                                   Return If(a.Count > 2, t.Substring(st, Math.Min(t.Length - st, CInt(a(2)(c)))), t.Substring(st))
                               End Function
                    Case "contains" : Return Function(c) str(c, 0).Contains(str(c, 1))
                    Case "startswith" : Return Function(c) str(c, 0).StartsWith(str(c, 1))
                    Case "round" : Return Function(c) Math.Round(Convert.ToDecimal(a(0)(c)), If(a.Count > 1, CInt(a(1)(c)), 0))
                    Case "abs" : Return Function(c) Math.Abs(Convert.ToDecimal(a(0)(c)))
                    Case "now", "localdatetimenow" : Return Function(c) Date.Now
                    Case "today", "localdatetimetoday" : Return Function(c) Date.Today
                    Case "formatstring" : Return Function(c) String.Format(str(c, 0), a.Skip(1).Select(Function(x) x(c)).ToArray())
                    Case "getyear" : Return Function(c) CDate(a(0)(c)).Year
                    Case "getmonth" : Return Function(c) CDate(a(0)(c)).Month
                    Case "getday" : Return Function(c) CDate(a(0)(c)).Day
                End Select
                ' Any criteria function not handled above throws NotSupportedException when the
                ' expression is compiled. The DevExpress criteria language supports many more
                ' functions, such as date arithmetic, so expressions that work in DevExpress can
                ' fail here.
                Throw New NotSupportedException("Expression function " & name)
            End Function

            Private Shared Function Arith(op As String, x As Object, y As Object) As Object
                If op = "+" AndAlso (TypeOf x Is String OrElse TypeOf y Is String) Then Return Convert.ToString(x) & Convert.ToString(y)
                If x Is Nothing OrElse y Is Nothing Then Return Nothing
                Dim a = Convert.ToDecimal(x), b = Convert.ToDecimal(y)
                Select Case op
                    Case "+" : Return a + b
                    Case "-" : Return a - b
                    Case "*" : Return a * b
                    Case "/" : Return If(b = 0, Nothing, CObj(a / b))
                    Case Else : Return If(b = 0, Nothing, CObj(a Mod b))
                End Select
            End Function
        End Class
    End Module
End Namespace
