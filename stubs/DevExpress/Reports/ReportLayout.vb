' Stand-in for DevExpress (XtraReport.SaveLayoutToXml / LoadLayoutFromXml): the report's definition as plain XML of
' this stand-in (bands, controls, bindings, parameters, SQL data source and queries), not the suite's own format.
Imports System.Globalization
Imports System.IO
Imports System.Xml.Linq
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraReports.Parameters
Imports CP = DevExpress.DataAccess.ConnectionParameters

Namespace DevExpress.XtraReports.UI
    Friend Module ReportLayout
        Private ReadOnly Props As String() = {"Name", "Text", "DisplayName", "DataMember", "FilterString", "Landscape", "PageWidth", "PageHeight",
            "Visible", "Level", "TextFormatString", "CanGrow", "WordWrap", "Multiline", "Weight", "PageInfo", "Format", "Checked",
            "LineWidth", "TextAlignment", "Borders", "NavigateUrl", "KeepTogether", "RepeatEveryPage", "PrintAtBottom", "RequestParameters",
            "PageBreak", "PrintOn", "DrillDownExpanded"}
        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

        Sub Save(r As XtraReport, s As Stream)
            Call New XDocument(New XElement("XtraReportsLayout", SaveControl(r, "Report"))).Save(s)
        End Sub

        Sub Load(r As XtraReport, s As Stream)
            r.Bands.Clear() : r.Parameters.Clear()
            LoadControl(r, XDocument.Load(s).Root.Element("Report"))
        End Sub

        Private Function Prop(o As Object, name As String) As Reflection.PropertyInfo
            Try
                Return o.GetType().GetProperty(name)
            Catch ex As Reflection.AmbiguousMatchException
                Return Nothing
            End Try
        End Function

        Private Function KindName(o As Object) As String
            Dim t = o.GetType()
            While t.Namespace <> GetType(XRControl).Namespace
                t = t.BaseType
            End While
            Return t.Name
        End Function

        Private Function SaveControl(c As XRControl, tag As String) As XElement
            Dim e As New XElement(tag, New XAttribute("Type", KindName(c)))
            For Each n In Props
                Dim pi = Prop(c, n)
                If pi Is Nothing OrElse Not pi.CanWrite Then Continue For
                Dim v = pi.GetValue(c)
                If v IsNot Nothing Then e.SetAttributeValue(n, Convert.ToString(v, Inv))
            Next
            e.SetAttributeValue("Bounds", String.Format(Inv, "{0},{1},{2},{3}", c.LocationFloat.X, c.LocationFloat.Y, c.WidthF, c.HeightF))
            If c.Font IsNot Nothing Then e.SetAttributeValue("Font", String.Format(Inv, "{0},{1},{2}", c.Font.Name, c.Font.Size, CInt(c.Font.Style)))
            For Each b In c.DataBindings
                e.Add(New XElement("Binding", New XAttribute("Property", b.PropertyName), New XAttribute("Member", If(b.DataMember, "")), New XAttribute("Format", If(b.FormatString, ""))))
            Next
            For Each b In c.ExpressionBindings
                e.Add(New XElement("Expression", New XAttribute("Event", If(b.EventName, "")), New XAttribute("Property", b.PropertyName), New XAttribute("Text", b.Expression)))
            Next
            Dim sm = TryCast(c, XRLabel)?.Summary
            If sm IsNot Nothing AndAlso sm.Running <> SummaryRunning.None Then
                e.Add(New XElement("Summary", New XAttribute("Func", sm.Func), New XAttribute("Running", sm.Running), New XAttribute("Format", If(sm.FormatString, ""))))
            End If
            For Each ch In c.Controls
                e.Add(SaveControl(ch, "Control"))
            Next
            If TypeOf c Is XRTable Then
                For Each row In CType(c, XRTable).Rows
                    Dim re = SaveControl(row, "Row")
                    For Each cell In row.Cells
                        re.Add(SaveControl(cell, "Cell"))
                    Next
                    e.Add(re)
                Next
            End If
            If TypeOf c Is XRSubreport Then
                Dim sr = CType(c, XRSubreport)
                If sr.ReportSource IsNot Nothing Then e.Add(SaveControl(sr.ReportSource, "Report"))
                For Each pb In sr.ParameterBindings
                    e.Add(New XElement("ParameterBinding", New XAttribute("Parameter", pb.ParameterName), New XAttribute("Member", If(pb.DataMember, ""))))
                Next
            End If
            If TypeOf c Is GroupHeaderBand Then
                For Each g In CType(c, GroupHeaderBand).GroupFields
                    e.Add(New XElement("GroupField", New XAttribute("Field", g.FieldName), New XAttribute("Sort", g.SortOrder)))
                Next
            End If
            If TypeOf c Is DetailBand Then
                For Each g In CType(c, DetailBand).SortFields
                    e.Add(New XElement("SortField", New XAttribute("Field", g.FieldName), New XAttribute("Sort", g.SortOrder)))
                Next
            End If
            If TypeOf c Is Band Then
                For Each sb In CType(c, Band).SubBands
                    e.Add(SaveControl(sb, "SubBand"))
                Next
            End If
            If TypeOf c Is XtraReportBase Then
                For Each b In CType(c, XtraReportBase).Bands
                    e.Add(SaveControl(b, "Band"))
                Next
                e.Add(SaveDataSource(CType(c, XtraReportBase).DataSource))
            End If
            If TypeOf c Is XtraReport Then
                For Each p In CType(c, XtraReport).Parameters
                    e.Add(New XElement("Parameter", New XAttribute("Name", p.Name), New XAttribute("Type", If(p.Type, GetType(String)).FullName),
                        New XAttribute("Value", If(p.ValueInfo, "")), New XAttribute("Description", If(p.Description, "")), New XAttribute("Visible", p.Visible)))
                Next
            End If
            Return e
        End Function

        Private Function SaveDataSource(ds As Object) As XElement
            Dim s = TryCast(ds, SqlDataSource)
            If s Is Nothing Then Return Nothing
            Dim e As New XElement("SqlDataSource", New XAttribute("Name", If(s.Name, "")), New XAttribute("ConnectionName", If(s.ConnectionName, "")))
            Dim my = TryCast(s.ConnectionParameters, CP.MySqlConnectionParameters)
            If my IsNot Nothing Then
                e.Add(New XElement("MySql", New XAttribute("Server", If(my.ServerName, "")), New XAttribute("Port", my.PortNumber),
                    New XAttribute("Database", If(my.DatabaseName, "")), New XAttribute("User", If(my.UserName, ""))))
            End If
            For Each q In s.Queries
                Dim qe As New XElement("Query", New XAttribute("Name", If(q.Name, "")), New XElement("Sql", q.SqlText()))
                For Each p In q.Parameters
                    Dim ex = TryCast(p.Value, DataAccess.Expression)
                    qe.Add(New XElement("Parameter", New XAttribute("Name", p.Name), New XAttribute("Type", If(p.Type, GetType(String)).FullName),
                        New XAttribute(If(ex Is Nothing, "Value", "Expression"), If(ex Is Nothing, Convert.ToString(p.Value, Inv), ex.ExpressionString))))
                Next
                e.Add(qe)
            Next
            Return e
        End Function

        Private Function Make(tag As XElement) As XRControl
            Return CType(Activator.CreateInstance(GetType(XRControl).Assembly.GetType(GetType(XRControl).Namespace & "." & tag.Attribute("Type").Value)), XRControl)
        End Function

        Private Sub LoadControl(c As XRControl, e As XElement)
            For Each a In e.Attributes()
                Dim pi = Prop(c, a.Name.LocalName)
                If pi Is Nothing OrElse Not pi.CanWrite OrElse Array.IndexOf(Props, a.Name.LocalName) < 0 Then Continue For
                pi.SetValue(c, If(pi.PropertyType.IsEnum, [Enum].Parse(pi.PropertyType, a.Value), Convert.ChangeType(a.Value, pi.PropertyType, Inv)))
            Next
            Dim bounds = CStr(e.Attribute("Bounds"))?.Split(","c).Select(Function(v) Single.Parse(v, Inv)).ToArray()
            If bounds IsNot Nothing Then c.LocationFloat = New Utils.PointFloat(bounds(0), bounds(1)) : c.SizeF = New SizeF(bounds(2), bounds(3))
            Dim font = CStr(e.Attribute("Font"))?.Split(","c)
            If font IsNot Nothing Then c.Font = New DevExpress.Drawing.DXFont(font(0), Single.Parse(font(1), Inv), CType(CInt(font(2)), DevExpress.Drawing.DXFontStyle))
            For Each x In e.Elements()
                Select Case x.Name.LocalName
                    Case "Binding" : c.DataBindings.Add(x.@Property, Nothing, x.@Member, If(x.@Format = "", Nothing, x.@Format))
                    Case "Expression" : c.ExpressionBindings.Add(New ExpressionBinding(x.@Event, x.@Property, x.@Text))
                    Case "Summary"
                        Dim sm = CType(c, XRLabel).Summary
                        sm.Func = CType([Enum].Parse(GetType(SummaryFunc), x.@Func), SummaryFunc)
                        sm.Running = CType([Enum].Parse(GetType(SummaryRunning), x.@Running), SummaryRunning)
                        sm.FormatString = If(x.@Format = "", Nothing, x.@Format)
                    Case "Control" : Dim ch = Make(x) : LoadControl(ch, x) : c.Controls.Add(ch)
                    Case "Row" : Dim ch As New XRTableRow : LoadControl(ch, x) : CType(c, XRTable).Rows.Add(ch)
                    Case "Cell" : Dim ch As New XRTableCell : LoadControl(ch, x) : CType(c, XRTableRow).Cells.Add(ch)
                    Case "Report" : Dim ch As New XtraReport : LoadControl(ch, x) : CType(c, XRSubreport).ReportSource = ch
                    Case "ParameterBinding" : CType(c, XRSubreport).ParameterBindings.Add(New ParameterBinding(x.@Parameter, Nothing, x.@Member))
                    Case "GroupField" : CType(c, GroupHeaderBand).GroupFields.Add(New GroupField(x.@Field, CType([Enum].Parse(GetType(XRColumnSortOrder), x.@Sort), XRColumnSortOrder)))
                    Case "SortField" : CType(c, DetailBand).SortFields.Add(New GroupField(x.@Field, CType([Enum].Parse(GetType(XRColumnSortOrder), x.@Sort), XRColumnSortOrder)))
                    Case "SubBand" : Dim ch As New SubBand : LoadControl(ch, x) : CType(c, Band).SubBands.Add(ch)
                    Case "Band"
                        Dim ch = CType(Make(x), Band) : LoadControl(ch, x) : CType(c, XtraReportBase).Bands.Add(ch)
                    Case "Parameter"
                        Dim p As New Parameter With {.Name = x.@Name, .Type = Type.GetType(x.@Type), .Description = x.@Description, .Visible = CBool(x.@Visible)}
                        p.ValueInfo = x.@Value
                        CType(c, XtraReport).Parameters.Add(p)
                    Case "SqlDataSource" : CType(c, XtraReportBase).DataSource = LoadDataSource(x)
                End Select
            Next
        End Sub

        Private Function LoadDataSource(e As XElement) As SqlDataSource
            Dim s As New SqlDataSource With {.Name = e.@Name, .ConnectionName = If(e.@ConnectionName = "", Nothing, e.@ConnectionName)}
            Dim my = e.Element("MySql")
            If my IsNot Nothing Then
                s.ConnectionParameters = New CP.MySqlConnectionParameters With {.ServerName = my.@Server, .PortNumber = CInt(my.@Port), .DatabaseName = my.@Database, .UserName = my.@User}
            End If
            For Each q In e.Elements("Query")
                Dim cq As New CustomSqlQuery(q.@Name, q.Element("Sql").Value)
                For Each p In q.Elements("Parameter")
                    Dim t = Type.GetType(p.@Type)
                    Dim v As Object = If(p.Attribute("Expression") IsNot Nothing, New DataAccess.Expression(p.@Expression), CObj(p.@Value))
                    cq.Parameters.Add(New QueryParameter With {.Name = p.@Name, .Type = t, .Value = v})
                Next
                s.Queries.Add(cq)
            Next
            Return s
        End Function
    End Module
End Namespace
