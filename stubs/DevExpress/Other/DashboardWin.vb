' Stand-in for DevExpress (DevExpress.DashboardWin, .Native, .Commands): only what the project's files use.
' DashboardViewer shows each data item of its dashboard as a tab with a grid of its data source's rows;
' DashboardDesigner shows the same and saves or opens the dashboard XML.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.DashboardCommon

Namespace DevExpress.DashboardCommon
    Public Class DashboardConfigureDataConnectionEventArgs
        Inherits DevExpress.DataAccess.ConfigureDataConnectionEventArgs
        Public Sub New(connectionName As String, connectionParameters As DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase)
            MyBase.New(connectionName, connectionParameters)
        End Sub
    End Class
End Namespace

Namespace DevExpress.DashboardWin.Commands
    Public Enum DashboardCommandId
        None
    End Enum
End Namespace

Namespace DevExpress.DashboardWin
    Public Delegate Sub DashboardConfigureDataConnectionEventHandler(sender As Object, e As DashboardConfigureDataConnectionEventArgs)

    Public Class DashboardItemControlEventArgs
        Inherits EventArgs
        ''' <summary>The stand-in shows items as plain grids, never as pivot grids, so this stays Nothing.</summary>
        Public ReadOnly Property PivotGridControl As DevExpress.XtraPivotGrid.PivotGridControl
    End Class

    Public Class DashboardItemMouseActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property DashboardItemName As String
        Private ReadOnly rows As DataRow()
        Friend Sub New(name As String, rows As DataRow())
            DashboardItemName = name : Me.rows = rows
        End Sub
        ''' <summary>
        ''' GetUnderlyingData gives only the one grid row that was double-clicked, or no rows when
        ''' that row is not bound to a DataRowView. DevExpress instead gives the data beneath the
        ''' clicked visual element.
        ''' </summary>
        Public Function GetUnderlyingData() As DashboardUnderlyingDataSet
            Return New DashboardUnderlyingDataSet(rows)
        End Function
    End Class

    Public Class SetInitialDashboardStateEventArgs
        Inherits EventArgs
        Public Property InitialState As DashboardState
    End Class

    Public Class DataSourceOptions
        Public Property ObjectDataSourceLoadingBehavior As DevExpress.DataAccess.DocumentLoadingBehavior
    End Class

    ''' <summary>A parameter of the shown dashboard; setting SelectedValue sets the dashboard parameter's value.</summary>
    Public Class DashboardParameterDescriptor
        Private ReadOnly p As DashboardParameter
        Friend Sub New(p As DashboardParameter)
            Me.p = p
        End Sub
        Public Property SelectedValue As Object
            Get
                Return p.Value
            End Get
            Set(value As Object)
                p.Value = value
            End Set
        End Property
    End Class
    Public Class DashboardParameters
        Private ReadOnly viewer As DashboardViewer
        Friend Sub New(viewer As DashboardViewer)
            Me.viewer = viewer
        End Sub
        Default Public ReadOnly Property Item(name As String) As DashboardParameterDescriptor
            Get
                Return New DashboardParameterDescriptor(viewer.Dashboard.Parameters(name))
            End Get
        End Property
    End Class

    Public Class DashboardViewer
        Inherits UserControl
        Implements ISupportInitialize
        Public Event ConfigureDataConnection As DashboardConfigureDataConnectionEventHandler
        Public Event DashboardItemControlCreated As EventHandler(Of DashboardItemControlEventArgs)
        Public Event DashboardItemControlUpdated As EventHandler(Of DashboardItemControlEventArgs)
        Public Event DashboardItemDoubleClick As EventHandler(Of DashboardItemMouseActionEventArgs)
        Public Event SetInitialDashboardState As EventHandler(Of SetInitialDashboardStateEventArgs)
        Private _dashboard As Dashboard
        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly grids As New Dictionary(Of DataDashboardItem, DataGridView)

        Public Sub New()
            Controls.Add(tabs)
            Parameters = New DashboardParameters(Me)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public Property AsyncMode As Boolean
        ''' <summary>
        ''' AsyncMode, DashboardSource, DataSourceOptions and Appearance are only kept here. Setting
        ''' DashboardSource loads nothing, unlike DevExpress, where it loads the dashboard it names.
        ''' Data is always loaded at once on the calling thread, whatever AsyncMode holds.
        ''' </summary>
        Public Property DashboardSource As Object
        Public ReadOnly Property DataSourceOptions As New DataSourceOptions
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Parameters As DashboardParameters

        Public Property Dashboard As Dashboard
            Get
                Return _dashboard
            End Get
            Set(value As Dashboard)
                _dashboard = value
                If value IsNot Nothing Then
                    Dim e As New SetInitialDashboardStateEventArgs
                    RaiseEvent SetInitialDashboardState(Me, e)
                    If e.InitialState IsNot Nothing Then
                        For Each ps In e.InitialState.Parameters
                            For Each p In value.Parameters
                                If p.Name = ps.Name Then p.Value = ps.Value
                            Next
                        Next
                    End If
                End If
                BuildTabs()
                Try
                    ReloadData()
                Catch ex As Exception
                    ' Like a viewer that cannot reach its data: the items stay empty and the reason is shown.
                    Dim page As New TabPage("Data error")
                    page.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = ex.Message})
                    tabs.TabPages.Add(page)
                End Try
            End Set
        End Property

        Public Sub LoadDashboard(stream As Stream)
            Dim d As New Dashboard
            d.LoadFromXml(stream)
            Dashboard = d
        End Sub
        Public Sub LoadDashboard(path As String)
            Dim d As New Dashboard
            d.LoadFromXml(path)
            Dashboard = d
        End Sub

        Private Sub BuildTabs()
            tabs.TabPages.Clear()
            grids.Clear()
            If _dashboard Is Nothing Then Return
            For Each it In _dashboard.Items
                Dim di = TryCast(it, DataDashboardItem)
                If di Is Nothing Then Continue For
                Dim g As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells}
                Dim item = di
                AddHandler g.CellDoubleClick, Sub(s, e)
                                                  If e.RowIndex < 0 Then Return
                                                  Dim drv = TryCast(g.Rows(e.RowIndex).DataBoundItem, DataRowView)
                                                  Dim rows = If(drv Is Nothing, New DataRow() {}, {drv.Row})
                                                  RaiseEvent DashboardItemDoubleClick(Me, New DashboardItemMouseActionEventArgs(item.ComponentName, rows))
                                              End Sub
                Dim page As New TabPage(If(it.Name, it.ComponentName))
                page.Controls.Add(g)
                tabs.TabPages.Add(page)
                grids(di) = g
                ' The created and updated events carry arguments with no item name and no control,
                ' unlike DevExpress, which names the item and passes its control.
                RaiseEvent DashboardItemControlCreated(Me, New DashboardItemControlEventArgs())
            Next
        End Sub

        ''' <summary>Runs every SQL data source's queries with the dashboard's parameter values and shows each item's rows.</summary>
        Public Sub ReloadData()
            If _dashboard Is Nothing Then Return
            Dim lookup = Function(n As String) As Object
                             For Each p In _dashboard.Parameters
                                 If String.Equals(p.Name, n, StringComparison.OrdinalIgnoreCase) Then Return p.Value
                             Next
                             Return Nothing
                         End Function
            For Each ds In _dashboard.DataSources
                Dim sql = TryCast(ds, DashboardSqlDataSource)
                If sql Is Nothing Then Continue For
                Dim e As New DashboardConfigureDataConnectionEventArgs(sql.ConnectionName, sql.ConnectionParameters)
                RaiseEvent ConfigureDataConnection(Me, e)
                sql.ConnectionParameters = e.ConnectionParameters
                sql.Fill(lookup)
            Next
            For Each kv In grids
                Dim sql = TryCast(kv.Key.DataSource, DashboardSqlDataSource)
                kv.Value.DataSource = If(sql Is Nothing, Nothing, sql.Table(kv.Key.DataMember))
                RaiseEvent DashboardItemControlUpdated(Me, New DashboardItemControlEventArgs())
            Next
        End Sub

        ''' <summary>Writes the item's rows (as shown) to a plain text PDF; the item is named by component name or caption.</summary>
        Public Sub ExportDashboardItemToPdf(itemName As String, path As String)
            Dim lines As New List(Of String)
            For Each kv In grids
                If kv.Key.ComponentName <> itemName AndAlso kv.Key.Name <> itemName Then Continue For
                lines.Add(If(kv.Key.Name, kv.Key.ComponentName))
                Dim t = TryCast(kv.Value.DataSource, DataTable)
                If t Is Nothing Then Continue For
                lines.Add(String.Join(" | ", t.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
                For Each r As DataRow In t.Rows
                    lines.Add(String.Join(" | ", r.ItemArray.Select(Function(v) Convert.ToString(v))))
                Next
            Next
            DevExpress.Pdf.Native.PlainPdf.Write(path, lines)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The designer: shows the dashboard like the viewer, with buttons to open and save its XML.</summary>
    Public Class DashboardDesigner
        Inherits DashboardViewer
        ''' <summary>
        ''' The designer only adds Open and Save As buttons above the viewer's read-only grids.
        ''' Nothing can be edited here, unlike the DevExpress designer, where items, data sources
        ''' and layout are designed.
        ''' </summary>
        Public Sub New()
            Dim bar As New ToolStrip With {.Dock = DockStyle.Top}
            bar.Items.Add("Open...", Nothing, Sub() ShowOpenDialog())
            bar.Items.Add("Save As...", Nothing, Sub() ShowSaveDialog())
            Controls.Add(bar)
        End Sub
        Friend Sub ShowSaveDialog()
            If Dashboard Is Nothing Then Return
            Using dlg As New SaveFileDialog With {.Filter = "Dashboard files (*.xml)|*.xml|All files (*.*)|*.*", .DefaultExt = ".xml"}
                If dlg.ShowDialog(Me) = DialogResult.OK Then Dashboard.SaveToXml(dlg.FileName)
            End Using
        End Sub
        Friend Sub ShowOpenDialog()
            Using dlg As New OpenFileDialog With {.Filter = "Dashboard files (*.xml)|*.xml|All files (*.*)|*.*"}
                If dlg.ShowDialog(Me) = DialogResult.OK Then LoadDashboard(dlg.FileName)
            End Using
        End Sub
        Friend Sub NewDashboard()
            Dashboard = New Dashboard
        End Sub
    End Class

    Public Class DashboardPopupMenu
        Inherits DevExpress.XtraBars.PopupMenu
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace

Namespace DevExpress.DashboardWin.Native
    Public Class DashboardBarAndDockingController
        Inherits Component
        Implements ISupportInitialize
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.DashboardWin.Bars
    Public Class DashboardBarController
        Inherits CommandBarController
        Public Property Designer As DashboardDesigner
        ''' <summary>The file items of a dashboard designer open, save and renew its dashboard.</summary>
        Public Overrides Sub EndInit()
            Dim d = TryCast(Control, DashboardDesigner)
            If d Is Nothing Then Return
            For Each it In BarItems
                If TypeOf it Is FileSaveBarItem OrElse TypeOf it Is FileSaveAsBarItem Then AddHandler it.ItemClick, Sub() d.ShowSaveDialog()
                If TypeOf it Is FileOpenBarItem Then AddHandler it.ItemClick, Sub() d.ShowOpenDialog()
                If TypeOf it Is FileNewBarItem Then AddHandler it.ItemClick, Sub() d.NewDashboard()
            Next
        End Sub
    End Class

    Public Class DashboardRibbonPageCategory
        Inherits DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DashboardDesigner, DevExpress.DashboardWin.Commands.DashboardCommandId)
    End Class
    Public Class GridToolsRibbonPageCategory
        Inherits DashboardRibbonPageCategory
    End Class
    Public Class PivotToolsRibbonPageCategory
        Inherits DashboardRibbonPageCategory
    End Class

    ' The backstage view (File menu): kept values; the designer's own Open and Save As buttons do the work.
    Public Class DashboardBackstageViewControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub New()
            Visible = False
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class RecentDashboardsControl
        Inherits UserControl
    End Class
    Public Class BackstageItemImage
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property SvgImageSize As Size
    End Class
    Public Class BackstageItemImageOptions
        Public ReadOnly Property ItemNormal As New BackstageItemImage
    End Class
    Public Class DashboardBackstageRecentTab
        Inherits Component
        Public Property Caption As String
        Public Property ContentControl As Control
        Public Property RecentDashboardsControl As RecentDashboardsControl
        Public Property Selected As Boolean
        Public Property Name As String
    End Class
    Public Class DashboardBackstageButton
        Inherits Component
        Public Property Caption As String
        Public Property Name As String
        Public Property ServiceProvider As DashboardDesigner
        Public ReadOnly Property ImageOptions As New BackstageItemImageOptions
    End Class
    Public Class DashboardBackstageNewButton
        Inherits DashboardBackstageButton
    End Class
    Public Class DashboardBackstageOpenButton
        Inherits DashboardBackstageButton
    End Class
    Public Class DashboardBackstageSaveButton
        Inherits DashboardBackstageButton
    End Class
    Public Class DashboardBackstageSaveAsButton
        Inherits DashboardBackstageButton
    End Class
End Namespace
