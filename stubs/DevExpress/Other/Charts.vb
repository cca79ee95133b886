' Stand-in for DevExpress (DevExpress.XtraCharts): only what the project's files use.
' ChartControl shows its series' points plainly: one grid row per point (series, argument, value) from its DataSource.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts
    Public Enum LegendAlignmentHorizontal
        Left
        Right
    End Enum
    Public Enum LegendDirection
        TopToBottom
        LeftToRight
    End Enum
    Public Enum BarSeriesLabelPosition
        Auto
        Top
    End Enum

    Public MustInherit Class ChartElement
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Axis
        Public Property VisibleInPanesSerializable As String
    End Class
    Public Class XYDiagram
        Inherits ChartElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class LegendBorder
        Public Property Visibility As DefaultBoolean
    End Class
    Public Class LegendTitle
        Public Property Text As String
        Public Property Visible As Boolean
    End Class
    Public Class Legend
        Public Property AlignmentHorizontal As LegendAlignmentHorizontal
        Public Property Direction As LegendDirection
        Public Property TextVisible As Boolean = True
        Public Property Visibility As DefaultBoolean
        Public ReadOnly Property Border As New LegendBorder
        Public ReadOnly Property Title As New LegendTitle
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
        Public Property TextPattern As String
    End Class
    Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
        Public Property Position As BarSeriesLabelPosition
        Public Property ShowForZeroValues As Boolean
    End Class
    Public Class SeriesViewBase
        Inherits ChartElement
    End Class
    Public Class DoughnutSeriesView
        Inherits SeriesViewBase
        Public Property InnerDiameterFactor As Double
    End Class

    Public Class SeriesBase
        Inherits ChartElement
        Public Property ArgumentDataMember As String
        Public Property ValueDataMembersSerializable As String
        Public Property LegendTextPattern As String
        Public Property LabelsVisibility As DefaultBoolean
        Public Property Label As SeriesLabelBase
        Public Property View As SeriesViewBase
    End Class
    Public Enum ViewType
        Bar
        Pie
    End Enum
    Public Class Series
        Inherits SeriesBase
        Public Property Name As String
        Public Property SeriesID As Integer
        Public Sub New()
        End Sub
        ''' <summary>The view type only changes how a real chart draws; the point list here is the same.</summary>
        Public Sub New(name As String, viewType As ViewType)
            ' The viewType argument is ignored and View stays Nothing, whereas the DevExpress
            ' constructor creates a view of that type.
            Me.Name = name
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the DevExpress ChartControl, which draws its series, this one is a read-only
    ''' DataGridView that lists one text row per point.
    ''' </summary>
    Public Class ChartControl
        Inherits DataGridView
        Private _dataSource As Object
        Private _series As Series() = {}
        Public Sub New()
            [ReadOnly] = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            RowHeadersVisible = False
        End Sub
        Public Property Diagram As XYDiagram
        Public ReadOnly Property Legend As New Legend
        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public Property SeriesSerializable As Series()
            Get
                Return _series
            End Get
            Set(value As Series())
                _series = If(value, {})
                ShowPoints()
            End Set
        End Property
        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                ShowPoints()
            End Set
        End Property

        ''' <summary>
        ''' Only DataTable and DataView sources give rows here, unlike DevExpress charts, which also
        ''' bind to lists and other objects; ValueDataMembersSerializable is matched as one column
        ''' name rather than split into several value members.
        ''' </summary>
        Private Sub ShowPoints()
            Dim t As New DataTable
            t.Columns.Add("Series") : t.Columns.Add("Argument") : t.Columns.Add("Value")
            Dim rows As IEnumerable = Nothing
            If TypeOf _dataSource Is DataTable Then rows = CType(_dataSource, DataTable).DefaultView
            If TypeOf _dataSource Is DataView Then rows = CType(_dataSource, DataView)
            If rows IsNot Nothing Then
                For Each s In _series
                    For Each r As DataRowView In rows
                        Dim arg = If(String.IsNullOrEmpty(s.ArgumentDataMember) OrElse Not r.Row.Table.Columns.Contains(s.ArgumentDataMember), Nothing, r(s.ArgumentDataMember))
                        Dim vm = s.ValueDataMembersSerializable
                        Dim v = If(String.IsNullOrEmpty(vm) OrElse Not r.Row.Table.Columns.Contains(vm), Nothing, r(vm))
                        t.Rows.Add(s.Name, Convert.ToString(arg), Convert.ToString(v))
                    Next
                Next
            End If
            MyBase.DataSource = t
        End Sub
    End Class
End Namespace
