' Stand-in for DevExpress (DevExpress.XtraReports, .UI, .Parameters, .UserDesigner): only what the project's files use.
' A report keeps what the code and designer files set; ReportContent turns it into lines for preview and export.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports
    Public Interface IReport
    End Interface

    Public Enum ScriptLanguage
        CSharp
        VisualBasic
        JScript
    End Enum
End Namespace

Namespace DevExpress.XtraReports.Parameters
    Public Enum Orientation
        Horizontal
        Vertical
    End Enum

    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Description As String
        Public Property Type As Type = GetType(String)
        Public Property Visible As Boolean = True
        Private _value As Object
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v
            End Set
        End Property
        ' The designer keeps the value as text; it is converted to Type.
        Public Property ValueInfo As String
            Get
                Return Convert.ToString(_value, Globalization.CultureInfo.InvariantCulture)
            End Get
            Set(v As String)
                Try
                    _value = If(Type Is Nothing OrElse Type Is GetType(String), v, Convert.ChangeType(v, Type, Globalization.CultureInfo.InvariantCulture))
                Catch ex As Exception
                    _value = v
                End Try
            End Set
        End Property
    End Class

    Public Class ParameterCollection
        Inherits List(Of Parameter)
        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Find(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class ParameterPanelLayoutItem
    End Class

    Public Class ParameterLayoutItem
        Inherits ParameterPanelLayoutItem
        Public Property Parameter As Parameter
        Public Property Orientation As Orientation
        Public Sub New(parameter As Parameter, orientation As Orientation)
            Me.Parameter = parameter : Me.Orientation = orientation
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum BandKind
        TopMargin
        ReportHeader
        PageHeader
        GroupHeader
        Detail
        DetailReport
        GroupFooter
        ReportFooter
        PageFooter
        BottomMargin
        SubBand
    End Enum
    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum
    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum
    Public Enum SummaryFunc
        Avg
        Count
        Max
        Min
        RecordNumber
        Sum
    End Enum
    Public Enum SnappingMode
        None
        SnapLines
        SnapToGrid
        SnapToGridAndSnapLines
    End Enum
    Public Enum PrintOnPages
        AllPages
        NotWithReportHeader
        NotWithReportFooter
        NotWithReportHeaderAndFooter
    End Enum
    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
        BeforeBandExceptFirstEntry
        AfterBandExceptLastEntry
    End Enum

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseBorderColor As Boolean = True
    End Class

    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
        Public Overloads Function Add(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = Nothing) As XRBinding
            Dim b As New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString}
            MyBase.Add(b)
            Return b
        End Function
    End Class

    Public Class ExpressionBinding
        Public Property EventName As String = "BeforePrint"
        Public Property PropertyName As String
        Public Property Expression As String
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName : Me.PropertyName = propertyName : Me.Expression = expression
        End Sub
        Public Sub New(propertyName As String, expression As String)
            Me.PropertyName = propertyName : Me.Expression = expression
        End Sub
    End Class

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property IgnoreNullValues As Boolean
        Public Property FormatString As String
    End Class

    Public Class GroupField
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, Optional sortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending)
            Me.FieldName = fieldName : Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class XRGroupSortingSummary
        Public Property Enabled As Boolean
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder
    End Class

    Public Class XRFormatting
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Visible As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class FormattingRule
        Inherits Component
        Public Property Name As String
        Public Property Condition As String
        Public Property DataMember As String
        Public Property DataSource As Object
        Public ReadOnly Property Formatting As New XRFormatting
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)
        Default Public Overloads ReadOnly Property Item(name As String) As XRControl
            Get
                Return Find(Function(c) c.Name = name)
            End Get
        End Property
    End Class

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Overridable Property Text As String = ""
        Public Property Dpi As Single = 100
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property Font As DXFont
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single = 1
        Public ReadOnly Property StylePriority As New StylePriority
        Public Property CanGrow As Boolean = True
        Public Property Visible As Boolean = True
        Public Property WordWrap As Boolean = True
        Public Property Multiline As Boolean
        Public Property KeepTogether As Boolean
        Public Property TextFormatString As String
        Public Property NavigateUrl As String
        Public Property Tag As Object
        Public Property LockedInUserDesigner As Boolean
        Public ReadOnly Property Controls As New XRControlCollection
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
        Public ReadOnly Property FormattingRules As New List(Of FormattingRule)
        Public Event BeforePrint As CancelEventHandler
        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(v As Single)
                SizeF = New SizeF(SizeF.Width, v)
            End Set
        End Property
        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(v As Single)
                SizeF = New SizeF(v, SizeF.Height)
            End Set
        End Property
        Friend Function RaiseBeforePrint() As Boolean
            Dim e As New CancelEventArgs
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function
        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, while DevExpress uses them to suspend and
        ''' resume layout work during initialization.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Summary As New XRSummary
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double = 1
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New List(Of XRTableRow)
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Single = 1
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String
    End Class

    Public Class XRCheckBox
        Inherits XRControl
        Public Property Checked As Boolean
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Sizing As ImageSizeMode
        Public Property ImageSource As DevExpress.XtraPrinting.Drawing.ImageSource
        Public Property Image As Image
    End Class

    Public Class XRPdfContent
        Inherits XRControl
    End Class

    Public Class ParameterBinding
        Public Property ParameterName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Sub New(parameterName As String, dataSource As Object, dataMember As String)
            Me.ParameterName = parameterName : Me.DataSource = dataSource : Me.DataMember = dataMember
        End Sub
    End Class

    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
        Public ReadOnly Property ParameterBindings As New List(Of ParameterBinding)
    End Class

    Public Class XRWatermark
        Public Property Id As String
        Public Property Image As Image
        Public Property ImageViewMode As DevExpress.XtraPrinting.Drawing.ImageViewMode
        Public Property ImageTransparency As Integer
    End Class

    Public Class ReportDesignerOptions
        Public Property ShowExportWarnings As Boolean = True
    End Class
    Public Class PrinterSettingsUsing
        Public Property UseLandscape As Boolean
    End Class
    Public Class ReportScripts
        Public Property OnBeforePrint As String
    End Class

    ' Bands
    Public MustInherit Class Band
        Inherits XRControl
        Public ReadOnly Property BandKind As BandKind
        Protected Sub New(kind As BandKind)
            BandKind = kind
        End Sub
        Public Property PageBreak As PageBreak
        Public Property Expanded As Boolean = True
        Public Property SnapLinePadding As PaddingInfo
        Public ReadOnly Property SubBands As New List(Of SubBand)
    End Class

    Public Class TopMarginBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.TopMargin)
        End Sub
    End Class
    Public Class BottomMarginBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.BottomMargin)
        End Sub
    End Class
    Public Class ReportHeaderBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.ReportHeader)
        End Sub
    End Class
    Public Class ReportFooterBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.ReportFooter)
        End Sub
        Public Property PrintAtBottom As Boolean
    End Class
    Public Class PageHeaderBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.PageHeader)
        End Sub
        Public Property PrintOn As PrintOnPages
    End Class
    Public Class PageFooterBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.PageFooter)
        End Sub
        Public Property PrintOn As PrintOnPages
    End Class
    Public Class SubBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.SubBand)
        End Sub
    End Class
    Public Class DetailBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.Detail)
        End Sub
        Public ReadOnly Property SortFields As New List(Of GroupField)
        Public Property DrillDownControl As XRControl
        Public Property DrillDownExpanded As Boolean = True
    End Class
    Public MustInherit Class GroupBand
        Inherits Band
        Protected Sub New(kind As BandKind)
            MyBase.New(kind)
        End Sub
        Public Property Level As Integer
        Public Property RepeatEveryPage As Boolean
        Public Property PrintAtBottom As Boolean
    End Class
    Public Class GroupHeaderBand
        Inherits GroupBand
        Public Sub New()
            MyBase.New(BandKind.GroupHeader)
        End Sub
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property SortingSummary As New XRGroupSortingSummary
        Public Property DrillDownControl As XRControl
        Public Property DrillDownExpanded As Boolean = True
    End Class
    Public Class GroupFooterBand
        Inherits GroupBand
        Public Sub New()
            MyBase.New(BandKind.GroupFooter)
        End Sub
    End Class

    Public Class BandCollection
        Inherits List(Of Band)
        Default Public Overloads ReadOnly Property Item(kind As BandKind) As Band
            Get
                Return Find(Function(b) b.BandKind = kind)
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(name As String) As Band
            Get
                Return Find(Function(b) b.Name = name)
            End Get
        End Property
    End Class

    Public MustInherit Class XtraReportBase
        Inherits Band
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FilterString As String
        Public ReadOnly Property Bands As New BandCollection
        Protected Sub New(kind As BandKind)
            MyBase.New(kind)
        End Sub
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
        Public Sub New()
            MyBase.New(BandKind.DetailReport)
        End Sub
        Public Property Level As Integer
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Implements IReport
        Public Property DisplayName As String
        Public Property Margins As New DXMargins(100, 100, 100, 100)
        Public Property Landscape As Boolean
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property Version As String
        Public Property ScriptLanguage As ScriptLanguage
        Public Property SnappingMode As SnappingMode
        Public Property RequestParameters As Boolean = True
        Public ReadOnly Property Parameters As New DevExpress.XtraReports.Parameters.ParameterCollection
        Public ReadOnly Property ParameterPanelLayoutItems As New List(Of DevExpress.XtraReports.Parameters.ParameterPanelLayoutItem)
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property Watermark As New XRWatermark
        Public ReadOnly Property Watermarks As New List(Of XRWatermark)
        Public Property ShowPrintMarginsWarning As Boolean = True
        Public ReadOnly Property DesignerOptions As New ReportDesignerOptions
        Public ReadOnly Property DefaultPrinterSettingsUsing As New PrinterSettingsUsing
        Public ReadOnly Property Scripts As New ReportScripts
        Public ReadOnly Property ExportOptions As New ExportOptions
        Public Sub New()
            MyBase.New(BandKind.Detail)
        End Sub

        ''' <summary>
        ''' CreateDocument has an empty body in this stub, so nothing is built here, unlike
        ''' DevExpress, where it generates the report's printable document.
        ''' </summary>
        Public Sub CreateDocument()
        End Sub
        Public Sub ShowPreview()
            ReportContent.ShowPreview(Me, False)
        End Sub
        Public Sub ShowPreviewDialog()
            ReportContent.ShowPreview(Me, True)
        End Sub
        Public Sub ShowRibbonPreview()
            ReportContent.ShowPreview(Me, False)
        End Sub
        Public Sub ShowRibbonPreviewDialog()
            ReportContent.ShowPreview(Me, True)
        End Sub
        ''' <summary>
        ''' The options argument is ignored in this stub and in the Xlsx and Html exports below,
        ''' while DevExpress applies the passed export options.
        ''' </summary>
        Public Sub ExportToPdf(path As String, Optional options As PdfExportOptions = Nothing)
            ReportContent.WritePdf(Me, path)
        End Sub
        Public Sub ExportToXlsx(path As String, Optional options As XlsxExportOptions = Nothing)
            ReportContent.WriteXlsx(ReportContent.Build(Me), path, Nothing)
        End Sub
        Public Sub ExportToHtml(stream As Stream, Optional options As HtmlExportOptions = Nothing)
            Dim w As New StreamWriter(stream, New Text.UTF8Encoding(False))
            w.Write(ReportContent.ToHtml(ReportContent.Build(Me), DisplayName))
            w.Flush()
        End Sub
        ' to: a comma-separated list of recipients.
        Public Function ExportToMail(from As String, [to] As String, subject As String) As Net.Mail.MailMessage
            Dim m As New Net.Mail.MailMessage()
            m.From = New Net.Mail.MailAddress(from)
            m.To.Add([to])
            m.Subject = subject
            m.IsBodyHtml = True
            m.Body = ReportContent.ToHtml(ReportContent.Build(Me), DisplayName)
            Return m
        End Function
        ''' <summary>
        ''' loadState is ignored in this stub, so the layout is always read the same way, while
        ''' DevExpress uses it to decide whether the report's saved state is restored.
        ''' </summary>
        Public Shared Function FromXmlStream(stream As Stream, loadState As Boolean) As XtraReport
            Dim r As New XtraReport
            r.LoadLayoutFromXml(stream)
            Return r
        End Function
        Public Sub SaveLayoutToXml(path As String)
            Using fs As New FileStream(path, FileMode.Create)
                SaveLayoutToXml(fs)
            End Using
        End Sub
        Public Sub SaveLayoutToXml(stream As Stream)
            ReportLayout.Save(Me, stream)
        End Sub
        Public Sub LoadLayoutFromXml(path As String)
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                LoadLayoutFromXml(fs)
            End Using
        End Sub
        Public Sub LoadLayoutFromXml(stream As Stream)
            ReportLayout.Load(Me, stream)
        End Sub
    End Class

    Public Class ReportPrintTool
        Implements IDisposable
        Private ReadOnly report As XtraReport
        Private form As Preview.PrintPreviewRibbonFormEx
        ''' <summary>
        ''' The IReport is cast with CType, so anything that is not an XtraReport throws
        ''' InvalidCastException in this stub, while DevExpress accepts any IReport. The
        ''' loadTemplate argument is ignored.
        ''' </summary>
        Public Sub New(report As IReport, Optional loadTemplate As Boolean = True)
            Me.report = CType(report, XtraReport)
        End Sub
        Public ReadOnly Property PreviewRibbonForm As Preview.PrintPreviewRibbonFormEx
            Get
                If form Is Nothing Then form = New Preview.PrintPreviewRibbonFormEx(report)
                Return form
            End Get
        End Property
        ''' <summary>
        ''' ShowPreview and ShowPreviewDialog open the ribbon preview form in this stub, the same as
        ''' the ribbon methods, whereas DevExpress shows its standard non-ribbon preview form for
        ''' these two.
        ''' </summary>
        Public Sub ShowPreview()
            PreviewRibbonForm.Show()
        End Sub
        Public Sub ShowRibbonPreview()
            PreviewRibbonForm.Show()
        End Sub
        Public Sub ShowPreviewDialog()
            PreviewRibbonForm.ShowDialog()
        End Sub
        Public Sub ShowRibbonPreviewDialog()
            PreviewRibbonForm.ShowDialog()
        End Sub
        ''' <summary>
        ''' Dispose has an empty body in this stub, so the preview form created on first access is
        ''' not released, while DevExpress disposes its preview form here.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Module XtraReportPreviewExtensions
        <Runtime.CompilerServices.Extension>
        Public Sub ShowRibbonPreview(report As IReport)
            ReportContent.ShowPreview(CType(report, XtraReport), False)
        End Sub
    End Module
End Namespace

Namespace DevExpress.XtraReports.UserDesigner
    Public Class XRDesignPanel
        Public Property Report As UI.XtraReport
    End Class

    ' Holds the report being designed; the project's designer form edits its parts.
    Public Class XRDesignMdiController
        Inherits Component
        Public ReadOnly Property ActiveDesignPanel As New XRDesignPanel
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        ''' <summary>
        ''' OpenReport only stores the report in ActiveDesignPanel in this stub, while DevExpress
        ''' also opens it in a designer window.
        ''' </summary>
        Public Sub OpenReport(report As UI.XtraReport)
            ActiveDesignPanel.Report = report
        End Sub
    End Class
End Namespace
