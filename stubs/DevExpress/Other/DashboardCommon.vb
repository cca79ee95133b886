' Stand-in for DevExpress (DevExpress.DashboardCommon): the dashboard model only, as far as the project's files use it.
' A Dashboard keeps its data sources, items, groups, layout and parameters, and saves/loads them as dashboard XML.
Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Linq

Namespace DevExpress.DashboardCommon

    Public Enum DateTimeGroupInterval
        Year = 0
        DayMonthYear = 15
    End Enum
    Public Enum SummaryType
        Sum
        Min
        Max
        Average
        Count
        CountDistinct
    End Enum
    Public Enum DataItemNumericFormatType
        Auto
        Number
        Currency
    End Enum
    Public Enum DataItemNumericUnit
        Auto
        Ones
    End Enum
    Public Enum GridColumnFixedWidthType
        Weight
    End Enum
    Public Enum GridColumnWidthMode
        Manual
        AutoFitToGrid
    End Enum
    Public Enum SimpleSeriesType
        Bar
        Line
    End Enum
    Public Enum PointLabelContentTypeEx
        [Default]
        Value
    End Enum
    Public Enum PointLabelOverlappingMode
        [Default]
        Reposition
    End Enum
    Public Enum DashboardLayoutGroupOrientation
        Horizontal
        Vertical
    End Enum

    ''' <summary>Base of the model objects: the designer code calls BeginInit/EndInit on them.</summary>
    Public MustInherit Class DashboardObject
        Inherits Component
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A collection whose items can also be found by name.</summary>
    Public Class NamedCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private ReadOnly getName As Func(Of T, String)
        Friend Sub New(getName As Func(Of T, String))
            Me.getName = getName
        End Sub
        Public Sub AddRange(items As IEnumerable(Of T))
            For Each i In items : Add(i) : Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each i In Me
                    If String.Equals(getName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
                Next
                Throw New ArgumentException("No item named '" & name & "'.")
            End Get
        End Property
    End Class

    Public Class NumericFormat
        Public Property FormatType As DataItemNumericFormatType
        Public Property IncludeGroupSeparator As Boolean
        Public Property Precision As Integer = 2
        Public Property Unit As DataItemNumericUnit
    End Class

    Public MustInherit Class DataItem
        Inherits DashboardObject
        Public Property DataMember As String
        Public Property Name As String
        Public ReadOnly Property NumericFormat As New NumericFormat
    End Class
    Public Class Dimension
        Inherits DataItem
        Public Property DateTimeGroupInterval As DateTimeGroupInterval
    End Class
    Public Class Measure
        Inherits DataItem
        Public Property SummaryType As SummaryType
    End Class

    Public Class DataItemContainer
        Friend ReadOnly DataItems As New Dictionary(Of String, DataItem)
        Public Sub AddDataItem(name As String, item As DataItem)
            DataItems(name) = item
        End Sub
    End Class
    Public Class NamedDataItemContainer
        Inherits DataItemContainer
        Public Property Name As String
    End Class
    Public MustInherit Class GridColumnBase
        Inherits NamedDataItemContainer
        Public Property Weight As Double
        Public Property WidthType As GridColumnFixedWidthType
    End Class
    Public Class GridDimensionColumn
        Inherits GridColumnBase
    End Class
    Public Class GridMeasureColumn
        Inherits GridColumnBase
    End Class
    Public Class PointLabelOptions
        Public Property ContentType As PointLabelContentTypeEx
        Public Property OverlappingMode As PointLabelOverlappingMode
    End Class
    Public MustInherit Class ChartSeries
        Inherits NamedDataItemContainer
        Public ReadOnly Property PointLabelOptions As New PointLabelOptions
    End Class
    Public Class SimpleSeries
        Inherits ChartSeries
        Public Property SeriesType As SimpleSeriesType
    End Class
    Public Class ChartAxis
        Public Property AlwaysShowZeroLevel As Boolean
        Public Property ShowGridLines As Boolean
        Public Property TitleVisible As Boolean
        Public ReadOnly Property NumericFormat As New NumericFormat
    End Class
    Public Class ChartPane
        Public Property Name As String
        Public ReadOnly Property PrimaryAxisY As New ChartAxis
        Public ReadOnly Property SecondaryAxisY As New ChartAxis
        Public ReadOnly Property Series As New List(Of ChartSeries)
    End Class

    Public Class DashboardItemInteractivityOptions
        Public Property IgnoreMasterFilters As Boolean
        Public Property IsMasterFilter As Boolean
    End Class

    Public MustInherit Class DashboardItem
        Inherits DashboardObject
        Public Property ComponentName As String
        Public Property Name As String
        Public Property ShowCaption As Boolean = True
        Public Property ParentContainer As DashboardItemGroup
        Public ReadOnly Property InteractivityOptions As New DashboardItemInteractivityOptions
        ''' <summary>Element name in the dashboard XML.</summary>
        Friend Overridable ReadOnly Property XmlName As String
            Get
                Return "Item"
            End Get
        End Property
    End Class
    Public Class DashboardItemGroup
        Inherits DashboardItem
        Friend Overrides ReadOnly Property XmlName As String
            Get
                Return "Group"
            End Get
        End Property
    End Class

    Public Class DataItemRepository
        Friend ReadOnly Items As New Dictionary(Of String, DataItem)
        Public Sub Clear()
            Items.Clear()
        End Sub
        Public Sub Add(item As DataItem, id As String)
            Items(id) = item
        End Sub
    End Class

    Public MustInherit Class DataDashboardItem
        Inherits DashboardItem
        Public ReadOnly Property DataItemRepository As New DataItemRepository
        Public Property DataMember As String
        Public Property DataSource As IDashboardDataSource
        Public ReadOnly Property HiddenDimensions As New List(Of Dimension)
        Friend DataSourceRef As String
    End Class
    Public Class ChartAxisX
        Public Property TitleVisible As Boolean = True
    End Class
    Public Class ChartDashboardItem
        Inherits DataDashboardItem
        Public ReadOnly Property Arguments As New List(Of Dimension)
        Public ReadOnly Property AxisX As New ChartAxisX
        Public ReadOnly Property Panes As New List(Of ChartPane)
        Public Property Rotated As Boolean
        Friend Overrides ReadOnly Property XmlName As String
            Get
                Return "Chart"
            End Get
        End Property
    End Class
    Public Class RangeFilterDashboardItem
        Inherits DataDashboardItem
        Public Property Argument As Dimension
        Public ReadOnly Property Series As New List(Of SimpleSeries)
        Friend Overrides ReadOnly Property XmlName As String
            Get
                Return "RangeFilter"
            End Get
        End Property
    End Class
    Public Class GridOptions
        Public Property ColumnWidthMode As GridColumnWidthMode
    End Class
    Public Class GridDashboardItem
        Inherits DataDashboardItem
        Public ReadOnly Property Columns As New List(Of GridColumnBase)
        Public ReadOnly Property GridOptions As New GridOptions
        Friend Overrides ReadOnly Property XmlName As String
            Get
                Return "Grid"
            End Get
        End Property
    End Class
    Public MustInherit Class FilterElementDashboardItem
        Inherits DataDashboardItem
        Public ReadOnly Property FilterDimensions As New List(Of Dimension)
        Public Property IsMasterFilterCrossDataSource As Boolean
    End Class
    Public Class ListBoxDashboardItem
        Inherits FilterElementDashboardItem
        Friend Overrides ReadOnly Property XmlName As String
            Get
                Return "ListBox"
            End Get
        End Property
    End Class
    ''' <summary>An item read from dashboard XML whose kind the stand-in does not model; it keeps its data binding.</summary>
    Friend Class XmlDataDashboardItem
        Inherits DataDashboardItem
        Friend Kind As String
        Friend Overrides ReadOnly Property XmlName As String
            Get
                Return Kind
            End Get
        End Property
    End Class

    Public MustInherit Class DashboardLayoutNode
        Public Property DashboardItem As DashboardItem
        Public Property Weight As Double
    End Class
    Public Class DashboardLayoutItem
        Inherits DashboardLayoutNode
    End Class
    Public Class DashboardLayoutGroup
        Inherits DashboardLayoutNode
        Public ReadOnly Property ChildNodes As New List(Of DashboardLayoutNode)
        Public Property Orientation As DashboardLayoutGroupOrientation
    End Class

    Public Class DashboardParameter
        Public Property Description As String
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
        Public Property Visible As Boolean = True
    End Class

    Public Class DashboardTitle
        Public Property Text As String
    End Class

    ''' <summary>A data source of a dashboard (the stand-in implements it for SQL data sources).</summary>
    Public Interface IDashboardDataSource
        Property ComponentName As String
        Property Name As String
    End Interface

    Public Class DashboardParameterState
        Public Property Name As String
        Public Property Value As Object
    End Class
    Public Class DashboardState
        Public ReadOnly Property Parameters As New List(Of DashboardParameterState)
    End Class

    ''' <summary>Rows behind a dashboard item (or behind the clicked element of it).</summary>
    Public Class DashboardUnderlyingDataSet
        Private ReadOnly rows As DataRow()
        Friend Sub New(rows As DataRow())
            Me.rows = rows
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As DataRow
            Get
                Return rows(index)
            End Get
        End Property
    End Class

    Public Class Dashboard
        Inherits DashboardObject
        Public ReadOnly Property DataSources As New NamedCollection(Of IDashboardDataSource)(Function(d) d.ComponentName)
        Public ReadOnly Property Items As New NamedCollection(Of DashboardItem)(Function(i) i.ComponentName)
        Public ReadOnly Property Groups As New NamedCollection(Of DashboardItemGroup)(Function(i) i.ComponentName)
        Public ReadOnly Property Parameters As New NamedCollection(Of DashboardParameter)(Function(p) p.Name)
        Public Property LayoutRoot As DashboardLayoutGroup
        Public ReadOnly Property Title As New DashboardTitle With {.Text = "Dashboard"}
        ''' <summary>The XML this dashboard was loaded from; saving writes it back with the current title and parameter values.</summary>
        Private loadedXml As XDocument

        ''' <summary>
        ''' Unlike DevExpress, which serializes the whole current model, a dashboard loaded from XML
        ''' is saved as that XML again with only its title and parameter values updated, so changes
        ''' made after loading to items, data sources or layout are not written.
        ''' </summary>
        Public Sub SaveToXml(path As String)
            ToXml().Save(path)
        End Sub
        Public Sub LoadFromXml(stream As Stream)
            FromXml(XDocument.Load(stream))
        End Sub
        Public Sub LoadFromXml(path As String)
            FromXml(XDocument.Load(path))
        End Sub

        Private Function ToXml() As XDocument
            Dim doc As XDocument
            If loadedXml IsNot Nothing Then
                doc = New XDocument(loadedXml)
            Else
                ' Built from scratch, the file holds only SQL data sources and a flat list of
                ' items with their names, data binding and parent group; data items, layout and
                ' item settings, which DevExpress also saves, are left out.
                doc = New XDocument(New XElement("Dashboard"))
                Dim dss As New XElement("DataSources")
                For Each ds In DataSources
                    Dim sql = TryCast(ds, DashboardSqlDataSource)
                    If sql IsNot Nothing Then dss.Add(sql.ToXml())
                Next
                Dim items As New XElement("Items")
                For Each it In Me.Items
                    Dim x As New XElement(it.XmlName, New XAttribute("ComponentName", If(it.ComponentName, "")), New XAttribute("Name", If(it.Name, "")))
                    Dim di = TryCast(it, DataDashboardItem)
                    If di IsNot Nothing AndAlso di.DataSource IsNot Nothing Then x.Add(New XAttribute("DataSource", di.DataSource.ComponentName), New XAttribute("DataMember", If(di.DataMember, "")))
                    If it.ParentContainer IsNot Nothing Then x.Add(New XAttribute("ParentContainer", it.ParentContainer.ComponentName))
                    items.Add(x)
                Next
                doc.Root.Add(dss, items)
            End If
            Dim root = doc.Root
            root.Elements("Title").Remove()
            root.AddFirst(New XElement("Title", New XAttribute("Text", If(Title.Text, ""))))
            Dim ps = root.Element("Parameters")
            If ps Is Nothing AndAlso Parameters.Count > 0 Then
                ps = New XElement("Parameters")
                root.Element("Title").AddAfterSelf(ps)
            End If
            ' Parameters loaded from XML keep their other settings; only their values are written anew.
            For Each p In Parameters
                Dim x = ps.Elements("Parameter").FirstOrDefault(Function(e) CStr(e.Attribute("Name")) = p.Name)
                If x Is Nothing Then
                    x = New XElement("Parameter", New XAttribute("Name", p.Name), New XAttribute("Type", p.Type.FullName))
                    If p.Description IsNot Nothing Then x.Add(New XAttribute("Description", p.Description))
                    If Not p.Visible Then x.Add(New XAttribute("Visible", "false"))
                    ps.Add(x)
                End If
                x.Element("Value")?.Remove()
                x.SetAttributeValue("Value", If(p.Value Is Nothing, Nothing, If(TypeOf p.Value Is Date, CDate(p.Value).ToString("s"), Convert.ToString(p.Value, Globalization.CultureInfo.InvariantCulture))))
            Next
            Return doc
        End Function

        ''' <summary>
        ''' Loading builds no layout here: LayoutRoot is left as it was, and each non-group element
        ''' under Items becomes an item that keeps only its kind, names, data member and data
        ''' source, whereas DevExpress rebuilds every item with its data items and settings.
        ''' </summary>
        Private Sub FromXml(doc As XDocument)
            loadedXml = doc
            DataSources.Clear() : Items.Clear() : Groups.Clear() : Parameters.Clear()
            Dim root = doc.Root
            Dim t = root.Element("Title")
            If t IsNot Nothing Then Title.Text = CStr(t.Attribute("Text"))
            Dim dss = root.Element("DataSources")
            If dss IsNot Nothing Then
                For Each x In dss.Elements("SqlDataSource")
                    DataSources.Add(DashboardSqlDataSource.FromXml(x))
                Next
            End If
            Dim ps = root.Element("Parameters")
            If ps IsNot Nothing Then
                For Each x In ps.Elements("Parameter")
                    Dim p As New DashboardParameter With {.Name = CStr(x.Attribute("Name")), .Description = CStr(x.Attribute("Description"))}
                    Dim tn = If(CStr(x.Attribute("Type")), "System.String")
                    p.Type = If(Type.GetType(tn.Split(","c)(0)), GetType(String))
                    p.Visible = Not String.Equals(CStr(x.Attribute("Visible")), "false", StringComparison.OrdinalIgnoreCase)
                    Dim v = CStr(x.Attribute("Value"))
                    If v Is Nothing Then v = CStr(x.Element("Value"))
                    If v IsNot Nothing Then
                        Try
                            p.Value = Convert.ChangeType(v, p.Type, Globalization.CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            p.Value = v
                        End Try
                    End If
                    Parameters.Add(p)
                Next
            End If
            Dim its = root.Element("Items")
            If its IsNot Nothing Then AddXmlItems(its)
        End Sub

        Private Sub AddXmlItems(parent As XElement)
            For Each x In parent.Elements()
                If x.Attribute("ComponentName") Is Nothing Then Continue For
                ' Tab containers are put into Groups as DashboardItemGroup here, whereas
                ' DevExpress keeps them as separate tab container items; items nested in either
                ' kind get no ParentContainer.
                If x.Name.LocalName = "Group" OrElse x.Name.LocalName = "TabContainer" Then
                    Groups.Add(New DashboardItemGroup With {.ComponentName = CStr(x.Attribute("ComponentName")), .Name = CStr(x.Attribute("Name"))})
                    AddXmlItems(x)
                    Continue For
                End If
                Dim it As New XmlDataDashboardItem With {.Kind = x.Name.LocalName, .ComponentName = CStr(x.Attribute("ComponentName")), .Name = CStr(x.Attribute("Name")), .DataMember = CStr(x.Attribute("DataMember"))}
                Dim dsName = CStr(x.Attribute("DataSource"))
                For Each ds In DataSources
                    If ds.ComponentName = dsName Then it.DataSource = ds
                Next
                Items.Add(it)
            Next
        End Sub
    End Class

    ''' <summary>A dashboard's SQL data source: runs its queries through the stand-in SqlDataSource (MySqlConnector).</summary>
    Public Class DashboardSqlDataSource
        Inherits DevExpress.DataAccess.Sql.SqlDataSource
        Implements IDashboardDataSource, ISupportInitialize
        Public Property ComponentName As String Implements IDashboardDataSource.ComponentName
        Private Property DataSourceName As String Implements IDashboardDataSource.Name
            Get
                Return Name
            End Get
            Set(value As String)
                Name = value
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(name As String, connectionParameters As DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase)
            MyBase.New(connectionParameters)
            Me.Name = name
            ComponentName = "dashboardSqlDataSource1"
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Only custom SQL queries are written, and the provider is always recorded as MySql;
        ''' DevExpress also saves other query kinds and records the actual provider.
        ''' </summary>
        Friend Function ToXml() As XElement
            Dim x As New XElement("SqlDataSource", New XAttribute("Name", If(Name, "")), New XAttribute("ComponentName", If(ComponentName, "")))
            Dim c As New XElement("Connection", New XAttribute("Name", If(ConnectionName, "")), New XAttribute("ProviderKey", "MySql"))
            Dim my = TryCast(ConnectionParameters, DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters)
            If my IsNot Nothing Then
                Dim ps As New XElement("Parameters")
                For Each kv In {({"server", my.ServerName}), ({"port", CStr(my.PortNumber)}), ({"database", my.DatabaseName}), ({"userid", my.UserName}), ({"password", my.Password})}
                    ps.Add(New XElement("Parameter", New XAttribute("Name", kv(0)), New XAttribute("Value", If(kv(1), ""))))
                Next
                c.Add(ps)
            End If
            x.Add(c)
            For Each q In Queries
                Dim cq = TryCast(q, DevExpress.DataAccess.Sql.CustomSqlQuery)
                If cq Is Nothing Then Continue For
                Dim qx As New XElement("Query", New XAttribute("Type", "CustomSqlQuery"), New XAttribute("Name", If(cq.Name, "")))
                For Each p In cq.Parameters
                    Dim ex = TryCast(p.Value, DevExpress.DataAccess.Expression)
                    If ex IsNot Nothing Then
                        qx.Add(New XElement("Parameter", New XAttribute("Name", p.Name), New XAttribute("Type", "DevExpress.DataAccess.Expression"), "(" & If(ex.ResultType, GetType(String)).FullName & ")(" & ex.ExpressionString & ")"))
                    Else
                        qx.Add(New XElement("Parameter", New XAttribute("Name", p.Name), New XAttribute("Type", If(p.Type, GetType(String)).FullName), Convert.ToString(p.Value, Globalization.CultureInfo.InvariantCulture)))
                    End If
                Next
                qx.Add(New XElement("Sql", If(cq.Sql, "")))
                x.Add(qx)
            Next
            Return x
        End Function

        Friend Shared Function FromXml(x As XElement) As DashboardSqlDataSource
            Dim ds As New DashboardSqlDataSource With {.Name = CStr(x.Attribute("Name")), .ComponentName = CStr(x.Attribute("ComponentName"))}
            Dim c = x.Element("Connection")
            If c IsNot Nothing Then
                ds.ConnectionName = CStr(c.Attribute("Name"))
                If c.Attribute("ConnectionString") IsNot Nothing Then
                    ds.ConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters With {.ConnectionString = CStr(c.Attribute("ConnectionString"))}
                ElseIf c.Element("Parameters") IsNot Nothing Then
                    Dim v = Function(n As String) (From p In c.Descendants("Parameter") Where String.Equals(CStr(p.Attribute("Name")), n, StringComparison.OrdinalIgnoreCase) Select CStr(p.Attribute("Value"))).FirstOrDefault()
                    Dim port As Integer
                    Integer.TryParse(v("port"), port)
                    ds.ConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters With {
                        .ServerName = v("server"), .PortNumber = If(port = 0, 3306, port), .DatabaseName = v("database"), .UserName = v("userid"), .Password = v("password")}
                End If
            End If
            For Each qx In x.Elements("Query")
                Dim sql = CStr(qx.Element("Sql"))
                If sql Is Nothing Then
                    ' A table query: all columns of its first table.
                    Dim t = qx.Descendants("Table").FirstOrDefault()
                    If t Is Nothing Then Continue For
                    ' DevExpress keeps a table query as a query object with its chosen columns,
                    ' joins and filters; here it becomes this plain SELECT, so those settings are
                    ' lost when the query runs or is saved.
                    sql = "SELECT * FROM `" & CStr(t.Attribute("Name")).Replace("`", "``") & "`"
                End If
                Dim q As New DevExpress.DataAccess.Sql.CustomSqlQuery(CStr(qx.Attribute("Name")), sql)
                For Each px In qx.Elements("Parameter")
                    Dim p As New DevExpress.DataAccess.Sql.QueryParameter With {.Name = CStr(px.Attribute("Name"))}
                    Dim tn = If(CStr(px.Attribute("Type")), "System.String")
                    If tn = "DevExpress.DataAccess.Expression" Then
                        ' Stored as "(result type)(expression)", e.g. "(System.Int32, mscorlib, ...)(?parName)"; a dashboard
                        ' parameter may also be written [Parameters.parName].
                        Dim m = Text.RegularExpressions.Regex.Match(px.Value.Trim(), "^\(([^()]*)\)\((.*)\)$", Text.RegularExpressions.RegexOptions.Singleline)
                        Dim expr = If(m.Success, m.Groups(2).Value, px.Value)
                        ' DevExpress evaluates the [Parameters.name] form itself; here it is
                        ' rewritten to ?name before the Expression is built, so ExpressionString
                        ' no longer matches the text in the file.
                        expr = Text.RegularExpressions.Regex.Replace(expr, "\[Parameters\.([^\]]+)\]", "?$1")
                        p.Type = GetType(DevExpress.DataAccess.Expression)
                        p.Value = New DevExpress.DataAccess.Expression(expr, If(m.Success, Type.GetType(m.Groups(1).Value), Nothing))
                    Else
                        p.Type = If(Type.GetType(tn), GetType(String))
                        p.Value = px.Value
                    End If
                    q.Parameters.Add(p)
                Next
                ds.Queries.Add(q)
            Next
            Return ds
        End Function
    End Class

End Namespace
