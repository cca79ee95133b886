' Lets the user draw polylines and polygons over a PDF page and turns each finished shape into a
' row of measured quantities in a grid. Clicks come from the overlay through PointAdded and are
' kept only after BeginDrawMode has set a mode. Finish Shape converts the pixel geometry into
' drawing units using the viewer zoom, then into actual units using the scale ratio, and tags the
' row with the item selected in the list box. Item definitions for the project are loaded once
' from MySQL into a table, and each navigation group filters that table into the list. Selected
' rows can be inserted into prjquantity, and the viewer's document can be saved to disk.
Imports System.IO
Imports DevExpress.Pdf
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPdfViewer
Imports MySqlConnector
Imports CaltaBex

Public Class frmPdfMeasurementTool
    Inherits RibbonForm

    ''' <summary>
    ''' None makes overlay clicks be ignored; Polyline and Area choose between the length and area
    ''' formulas and the minimum point count, 2 or 3.
    ''' </summary>
    Private Enum DrawMode
        None
        Polyline
        Area
    End Enum

    ''' <summary>
    ''' Snapshot of a committed shape kept in drawnShapes; ShapeType holds the same "Area" or
    ''' "Polyline" text that is written to the MeasureType column.
    ''' </summary>
    Private Class MeasureShape
        Public Property ShapeType As String
        Public Property PageNumber As Integer
        Public Property Points As New List(Of PointF)
        Public Property DrawingValue As Decimal
        Public Property MeasuredValue As Decimal
    End Class

    Private ReadOnly _projectId As Integer
    ''' <summary>
    ''' Private copy of the caller's bytes, so the viewer does not depend on the caller's stream
    ''' position or lifetime.
    ''' </summary>
    Private ReadOnly _pdfStream As MemoryStream

    Private ribbonControl As New RibbonControl()
    Private ReadOnly btnStartPolyline As New BarButtonItem()
    Private ReadOnly btnStartArea As New BarButtonItem()
    Private ReadOnly btnFinishShape As New BarButtonItem()
    Private ReadOnly btnCancelShape As New BarButtonItem()
    Private ReadOnly btnSaveAnnotatedPdf As New BarButtonItem()
    Private ReadOnly btnRecordSelected As New BarButtonItem()
    Private ReadOnly btnClose As New BarButtonItem()

    Private ReadOnly splitMain As New SplitContainerControl()
    Private ReadOnly splitRight As New SplitContainerControl()
    Private ReadOnly navItems As New NavBarControl()
    Private ReadOnly grpPayItems As New NavBarGroup("Pay Items")
    Private ReadOnly grpWorkTasks As New NavBarGroup("Work Tasks")
    Private ReadOnly grpResources As New NavBarGroup("Resources")
    Private ReadOnly lstDefinitions As New ListBoxControl()
    Private ReadOnly pdfViewer As New PdfViewer()
    Private ReadOnly overlay As New PdfDrawOverlay()
    Private ReadOnly lblDrawMode As New LabelControl()
    Private ReadOnly dgvMeasurements As New DataGridView()
    Private ReadOnly spnScaleDrawing As New SpinEdit()
    Private ReadOnly spnScaleActual As New SpinEdit()

    ''' <summary>
    ''' Filled by LoadDefinitions with an added DisplayText column; it feeds the list box and is the
    ''' lookup table Finish Shape matches the selected text against.
    ''' </summary>
    Private ReadOnly dtItemDefinitions As New DataTable("ItemDefinitions")
    ''' <summary>
    ''' One row per finished shape; DrawingValue is stored unscaled so that Scale_EditValueChanged
    ''' can recompute MeasuredQty from it.
    ''' </summary>
    Private ReadOnly dtMeasurements As New DataTable("Measurements")

    ''' <summary>
    ''' currentMode and currentPoints describe the shape being drawn; currentPoints is replaced
    ''' rather than cleared, so the overlay is always handed a fresh list.
    ''' </summary>
    Private currentMode As DrawMode = DrawMode.None
    Private currentPoints As New List(Of PointF)
    Private ReadOnly drawnShapes As New List(Of MeasureShape)

    ''' <summary>
    ''' Layout must exist before definitions fill the list; the initial filter is "Pay Item" to
    ''' match the expanded Pay Items group, and the stream is rewound before the viewer reads it.
    ''' </summary>
    Public Sub New(projectId As Integer, pdfStream As MemoryStream)
        _projectId = projectId
        ' ToArray copies the whole buffer regardless of the caller's Position, so the new stream
        ' starts at offset 0 with every byte.
        _pdfStream = New MemoryStream(pdfStream.ToArray())
        InitializeForm()
        InitializeRibbon()
        InitializeLayout()
        InitializeMeasurementsGrid()
        LoadDefinitions()
        LoadDefinitionsByType("Pay Item")
        _pdfStream.Position = 0
        pdfViewer.LoadDocument(_pdfStream)
    End Sub

    Private Sub InitializeForm()
        Text = "PDF Measurement Tool - Project " & _projectId
        Width = 1500
        Height = 900
        StartPosition = FormStartPosition.CenterParent
        IconOptions.Image = My.Resources.PriroLio_Logo_P
    End Sub

    Private Sub InitializeRibbon()
        btnStartPolyline.Caption = "Draw Polyline"
        AddHandler btnStartPolyline.ItemClick, Sub() BeginDrawMode(DrawMode.Polyline)
        btnStartArea.Caption = "Draw Area"
        AddHandler btnStartArea.ItemClick, Sub() BeginDrawMode(DrawMode.Area)
        btnFinishShape.Caption = "Finish Shape"
        AddHandler btnFinishShape.ItemClick, AddressOf btnFinishShape_ItemClick
        btnCancelShape.Caption = "Cancel Shape"
        AddHandler btnCancelShape.ItemClick, AddressOf btnCancelShape_ItemClick
        btnSaveAnnotatedPdf.Caption = "Save Annotated PDF"
        AddHandler btnSaveAnnotatedPdf.ItemClick, AddressOf btnSaveAnnotatedPdf_ItemClick
        btnRecordSelected.Caption = "Record Qty"
        AddHandler btnRecordSelected.ItemClick, AddressOf btnRecordSelected_ItemClick
        btnClose.Caption = "Close"
        AddHandler btnClose.ItemClick, Sub() Close()
        ' The ribbon's ExpandCollapseItem is registered in the Items collection together with the
        ' form's own buttons.
        ribbonControl.Items.AddRange(New BarItem() {ribbonControl.ExpandCollapseItem, btnStartPolyline, btnStartArea, btnFinishShape, btnCancelShape, btnSaveAnnotatedPdf, btnRecordSelected, btnClose})

        Dim pageHome = New DevExpress.XtraBars.Ribbon.RibbonPage("Home")
        Dim groupDraw = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Draw")
        groupDraw.ItemLinks.Add(btnStartPolyline)
        groupDraw.ItemLinks.Add(btnStartArea)
        groupDraw.ItemLinks.Add(btnFinishShape)
        groupDraw.ItemLinks.Add(btnCancelShape)
        Dim groupActions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Actions")
        groupActions.ItemLinks.Add(btnSaveAnnotatedPdf)
        groupActions.ItemLinks.Add(btnRecordSelected)
        groupActions.ItemLinks.Add(btnClose)
        pageHome.Groups.Add(groupDraw)
        pageHome.Groups.Add(groupActions)
        ribbonControl.Pages.Add(pageHome)
        ribbonControl = ribbonControl
        Controls.Add(ribbonControl)
    End Sub

    ''' <summary>
    ''' splitMain puts the nav bar and list on the left; splitRight puts the viewer with its scale
    ''' toolbar beside the measurements grid.
    ''' </summary>
    Private Sub InitializeLayout()
        splitMain.Dock = DockStyle.Fill
        splitMain.SplitterPosition = 320
        splitMain.Horizontal = True

        splitRight.Dock = DockStyle.Fill
        splitRight.Horizontal = True
        splitRight.SplitterPosition = 620

        navItems.Dock = DockStyle.Left
        navItems.Width = 120
        navItems.Groups.AddRange(New NavBarGroup() {grpPayItems, grpWorkTasks, grpResources})
        grpPayItems.Expanded = True
        AddHandler navItems.ActiveGroupChanged, AddressOf navItems_ActiveGroupChanged

        lstDefinitions.Dock = DockStyle.Fill

        Dim leftPanel = New PanelControl With {.Dock = DockStyle.Fill}
        leftPanel.Controls.Add(lstDefinitions)
        ' navItems is added after lstDefinitions, so it takes its left strip before the
        ' Fill-docked list takes the remaining space.
        leftPanel.Controls.Add(navItems)

        Dim toolbarPanel = New PanelControl With {.Dock = DockStyle.Top, .Height = 48}
        Dim lblScale = New LabelControl With {.Text = "Scale (drawing = actual)", .Left = 10, .Top = 16}
        spnScaleDrawing.Left = 170 : spnScaleDrawing.Top = 12 : spnScaleDrawing.Width = 90
        ' The minimum of 0.0001 keeps the ratio's divisor above zero; the default of 1 = 1 makes
        ' the measured quantity equal the drawing value.
        spnScaleDrawing.Properties.MinValue = 0.0001D : spnScaleDrawing.Properties.MaxValue = 1000000D : spnScaleDrawing.EditValue = 1D
        AddHandler spnScaleDrawing.EditValueChanged, AddressOf Scale_EditValueChanged
        spnScaleActual.Left = 270 : spnScaleActual.Top = 12 : spnScaleActual.Width = 90
        spnScaleActual.Properties.MinValue = 0.0001D : spnScaleActual.Properties.MaxValue = 1000000D : spnScaleActual.EditValue = 1D
        AddHandler spnScaleActual.EditValueChanged, AddressOf Scale_EditValueChanged
        lblDrawMode.Text = "Mode: None" : lblDrawMode.Left = 380 : lblDrawMode.Top = 16
        toolbarPanel.Controls.Add(lblScale)
        toolbarPanel.Controls.Add(spnScaleDrawing)
        toolbarPanel.Controls.Add(spnScaleActual)
        toolbarPanel.Controls.Add(lblDrawMode)

        pdfViewer.Dock = DockStyle.Fill
        overlay.Dock = DockStyle.Fill
        overlay.BackColor = Color.Transparent
        overlay.BringToFront()
        ' The overlay reports each click as a PointF; overlay_PointAdded keeps it only while a
        ' draw mode is active.
        AddHandler overlay.PointAdded, AddressOf overlay_PointAdded

        Dim viewerHost = New PanelControl With {.Dock = DockStyle.Fill}
        ' The overlay is added before the viewer, so it sits in front of it; both fill the host,
        ' which places the overlay where the clicks land.
        viewerHost.Controls.Add(overlay)
        viewerHost.Controls.Add(pdfViewer)

        dgvMeasurements.Dock = DockStyle.Fill

        splitMain.Panel1.Controls.Add(leftPanel)
        splitRight.Panel1.Controls.Add(viewerHost)
        ' The toolbar is added after viewerHost, so it claims the top 48 pixels before the viewer
        ' host fills the rest.
        splitRight.Panel1.Controls.Add(toolbarPanel)
        splitRight.Panel2.Controls.Add(dgvMeasurements)
        splitMain.Panel2.Controls.Add(splitRight)
        Controls.Add(splitMain)
    End Sub

    ''' <summary>
    ''' Columns are declared explicitly and bound by DataPropertyName; only Page, UM and Notes stay
    ''' editable, and those edits land in dtMeasurements, where recording reads them.
    ''' </summary>
    Private Sub InitializeMeasurementsGrid()
        dtMeasurements.Columns.Add("Page", GetType(Integer))
        dtMeasurements.Columns.Add("MeasureType", GetType(String))
        dtMeasurements.Columns.Add("ItemType", GetType(String))
        dtMeasurements.Columns.Add("ItemId", GetType(Integer))
        dtMeasurements.Columns.Add("ItemDefinition", GetType(String))
        dtMeasurements.Columns.Add("DrawingValue", GetType(Decimal))
        dtMeasurements.Columns.Add("MeasuredQty", GetType(Decimal))
        dtMeasurements.Columns.Add("UM", GetType(String))
        dtMeasurements.Columns.Add("Notes", GetType(String))

        dgvMeasurements.AutoGenerateColumns = False
        dgvMeasurements.AllowUserToAddRows = False
        dgvMeasurements.DataSource = dtMeasurements
        dgvMeasurements.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "Page", .DataPropertyName = "Page", .HeaderText = "Page"})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "MeasureType", .DataPropertyName = "MeasureType", .HeaderText = "Measure Type", .ReadOnly = True})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "ItemType", .DataPropertyName = "ItemType", .HeaderText = "Item Type", .ReadOnly = True})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "ItemId", .DataPropertyName = "ItemId", .HeaderText = "Item Id", .ReadOnly = True})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "ItemDefinition", .DataPropertyName = "ItemDefinition", .HeaderText = "Definition", .ReadOnly = True, .Width = 320})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "DrawingValue", .DataPropertyName = "DrawingValue", .HeaderText = "Drawing Value", .ReadOnly = True})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "MeasuredQty", .DataPropertyName = "MeasuredQty", .HeaderText = "Measured Qty", .ReadOnly = True})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "UM", .DataPropertyName = "UM", .HeaderText = "UM"})
        dgvMeasurements.Columns.Add(New DataGridViewTextBoxColumn() With {.Name = "Notes", .DataPropertyName = "Notes", .HeaderText = "Notes", .Width = 240})
    End Sub

    ''' <summary>
    ''' Starting a mode discards any unfinished points and clears the overlay's in-progress shape.
    ''' </summary>
    Private Sub BeginDrawMode(mode As DrawMode)
        currentMode = mode
        currentPoints = New List(Of PointF)()
        overlay.SetCurrentShapePoints(currentPoints)
        lblDrawMode.Text = "Mode: " & mode.ToString() & " (click to add points, then Finish Shape)"
    End Sub

    ''' <summary>
    ''' After each kept click the overlay receives the updated list, so it can redraw the
    ''' in-progress shape.
    ''' </summary>
    Private Sub overlay_PointAdded(p As PointF)
        If currentMode = DrawMode.None Then
            Return
        End If
        currentPoints.Add(p)
        overlay.SetCurrentShapePoints(currentPoints)
    End Sub

    Private Sub btnCancelShape_ItemClick(sender As Object, e As ItemClickEventArgs)
        currentMode = DrawMode.None
        currentPoints = New List(Of PointF)()
        overlay.SetCurrentShapePoints(currentPoints)
        lblDrawMode.Text = "Mode: None"
    End Sub

    ''' <summary>
    ''' Validates the point count, computes the drawing value and measured quantity, and appends a
    ''' grid row and a MeasureShape. The overlay is then reset to no mode.
    ''' </summary>
    Private Sub btnFinishShape_ItemClick(sender As Object, e As ItemClickEventArgs)
        If currentMode = DrawMode.None Then
            XtraMessageBox.Show("Select Draw Polyline or Draw Area first.", "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        If currentMode = DrawMode.Polyline AndAlso currentPoints.Count < 2 Then
            XtraMessageBox.Show("Polyline requires at least 2 points.", "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        If currentMode = DrawMode.Area AndAlso currentPoints.Count < 3 Then
            XtraMessageBox.Show("Area requires at least 3 points.", "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim drawingValue As Decimal
        'compute once, used for both the scaled qty and the grid column
        If currentMode = DrawMode.Polyline Then
            drawingValue = ComputePolylineDrawingLength(currentPoints)
        Else
            drawingValue = ComputePolygonDrawingArea(currentPoints)
        End If
        'ratio applied to drawing value gives actual-unit measurement
        Dim actualScale = CDec(spnScaleActual.EditValue) / Math.Max(CDec(spnScaleDrawing.EditValue), 0.0001D)
        Dim measuredValue As Decimal
        ' Lengths scale by the ratio and areas by its square: with drawing 1 and actual 20 the
        ' ratio is 20, so a 3.5 polyline gives 70 and a 2 area gives 800.
        If currentMode = DrawMode.Polyline Then
            measuredValue = Math.Round(drawingValue * actualScale, 4)
        Else
            measuredValue = Math.Round(drawingValue * actualScale * actualScale, 4)
        End If
        ' With no list selection the row keeps an empty item type, ItemId 0, and a UM of SF for
        ' areas or LF for polylines.
        Dim itemDefinition = If(lstDefinitions.SelectedItem Is Nothing, "", lstDefinitions.SelectedItem.ToString())
        Dim itemType = ""
        Dim itemId = 0
        Dim um = If(currentMode = DrawMode.Area, "SF", "LF")
        If itemDefinition <> "" Then
            ' Single quotes are doubled so the text stays a valid DataTable.Select literal; if
            ' several definitions share a DisplayText, the first match supplies the type, id and
            ' UM.
            Dim matchedRows = dtItemDefinitions.Select("DisplayText='" & itemDefinition.Replace("'", "''") & "'")
            If matchedRows.Length > 0 Then
                itemType = matchedRows(0)("ItemType").ToString()
                ' If ItemId does not parse as an integer, itemId stays 0.
                Integer.TryParse(matchedRows(0)("ItemId").ToString(), itemId)
                um = matchedRows(0)("UM").ToString()
            End If
        End If
        Dim row = dtMeasurements.NewRow()
        ' Page is taken from the viewer's current page at finish time and raised to at least 1.
        row("Page") = Math.Max(pdfViewer.CurrentPageNumber, 1)
        row("MeasureType") = If(currentMode = DrawMode.Area, "Area", "Polyline")
        row("ItemType") = itemType
        row("ItemId") = itemId
        row("ItemDefinition") = itemDefinition
        row("DrawingValue") = drawingValue
        row("MeasuredQty") = measuredValue
        row("UM") = um
        row("Notes") = ""
        dtMeasurements.Rows.Add(row)

        ' Each point is copied into a new list, so the committed shape is independent of
        ' currentPoints.
        Dim committedShape As New MeasureShape() With {
            .ShapeType = row("MeasureType").ToString(),
            .PageNumber = CInt(row("Page")),
            .Points = currentPoints.Select(Function(pt) New PointF(pt.X, pt.Y)).ToList(),
            .DrawingValue = drawingValue,
            .MeasuredValue = measuredValue}
        drawnShapes.Add(committedShape)
        ' The flag tells the overlay whether to draw the shape as a closed area.
        overlay.AddCommittedShape(committedShape.Points, committedShape.ShapeType = "Area")
        currentMode = DrawMode.None
        currentPoints = New List(Of PointF)()
        overlay.SetCurrentShapePoints(currentPoints)
        lblDrawMode.Text = "Mode: None"
    End Sub

    'converts screen-pixel shape coords into drawing units
    Private Function GetDrawingUnitsPerPixel() As Decimal
        ' ZoomFactor is treated as a percentage: 100 gives 1 unit per pixel, 200 gives 0.5 and 50
        ' gives 2. A failed read or a non-positive value falls back to 100.
        Dim zoom As Decimal = 100D
        Try
            zoom = CDec(pdfViewer.ZoomFactor)
        Catch
            zoom = 100D
        End Try
        If zoom <= 0D Then zoom = 100D
        Return 100D / zoom
    End Function

    'sum of polyline segment lengths in drawing units
    Private Function ComputePolylineDrawingLength(points As List(Of PointF)) As Decimal
        ' Segment lengths are summed: points (0,0), (30,40) and (30,100) give 50 + 60 = 110
        ' pixels, or 55 units at zoom 200. Fewer than two points returns 0. The zoom used is the
        ' one at finish time.
        Dim lengthPixels As Decimal = 0D
        For idx As Integer = 1 To points.Count - 1
            Dim dx As Decimal = CDec(points(idx).X - points(idx - 1).X)
            Dim dy As Decimal = CDec(points(idx).Y - points(idx - 1).Y)
            lengthPixels += CDec(Math.Sqrt(CDbl(dx * dx + dy * dy)))
        Next
        Return Math.Round(lengthPixels * GetDrawingUnitsPerPixel(), 4)
    End Function

    'shoelace formula - unsigned polygon area in drawing units squared
    Private Function ComputePolygonDrawingArea(points As List(Of PointF)) As Decimal
        ' Shoelace sum over the polygon, closed through the Mod wraparound: the square (0,0),
        ' (10,0), (10,10), (0,10) gives 0 + 100 + 100 + 0 = 200, so the area is 100. Abs makes the
        ' point order irrelevant.
        Dim areaPixels As Decimal = 0D
        For idx As Integer = 0 To points.Count - 1
            Dim nextIndex As Integer = (idx + 1) Mod points.Count
            areaPixels += CDec(points(idx).X) * CDec(points(nextIndex).Y)
            areaPixels -= CDec(points(nextIndex).X) * CDec(points(idx).Y)
        Next
        areaPixels = Math.Abs(areaPixels) / 2D
        Dim unitsPerPixel = GetDrawingUnitsPerPixel()
        ' Units per pixel are squared because this is an area: at zoom 200, 100 square pixels
        ' become 25.
        Return Math.Round(areaPixels * unitsPerPixel * unitsPerPixel, 4)
    End Function

    ''' <summary>
    ''' Every row is recomputed from its stored DrawingValue, so repeated scale changes do not
    ''' compound. An empty table returns at once.
    ''' </summary>
    Private Sub Scale_EditValueChanged(sender As Object, e As EventArgs)
        If dtMeasurements.Rows.Count = 0 Then
            Return
        End If
        'scales the cached drawing value by the actual/drawing ratio to get measured qty
        Dim actualScale = CDec(spnScaleActual.EditValue) / Math.Max(CDec(spnScaleDrawing.EditValue), 0.0001D)
        For Each row As DataRow In dtMeasurements.Rows
            Dim drawingValue = CDec(row("DrawingValue"))
            Dim shapeType = row("MeasureType").ToString()
            If shapeType = "Area" Then
                row("MeasuredQty") = Math.Round(drawingValue * actualScale * actualScale, 4)
            Else
                row("MeasuredQty") = Math.Round(drawingValue * actualScale, 4)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads pay items, work tasks and resources for the project into one table with shared column
    ''' aliases. Work tasks borrow their pay item's CmoPayNo as the code, and resources take code
    ''' and description from cmoresli.
    ''' </summary>
    Private Sub LoadDefinitions()
        ' Clear removes the rows but keeps the columns, so DisplayText is added only if it is not
        ' already there.
        dtItemDefinitions.Clear()
        Dim pSql = "SELECT 'Pay Item' AS ItemType, p.CmoPayId AS ItemId, p.CmoPayNo AS ItemCode, p.CmoPayDe AS ItemDescription, p.CmoPayUm AS UM FROM cmopayma p WHERE p.PrjMaId=@ProjectId " &
                   "UNION ALL SELECT 'Work Task' AS ItemType, c.CmoCosMaId AS ItemId, p.CmoPayNo AS ItemCode, c.CmoCosMaDe AS ItemDescription, c.CmoCosMaQ1Um AS UM FROM cmocosma c INNER JOIN cmopayma p ON p.CmoPayId=c.CmoPayId WHERE c.PrjMaId=@ProjectId " &
                   "UNION ALL SELECT 'Resource' AS ItemType, r.CmoResMaId AS ItemId, l.CmoResLiId AS ItemCode, l.CmoResLiDe AS ItemDescription, r.CmoResUm AS UM FROM cmoresma r INNER JOIN cmoresli l ON l.CmoResLiUi=r.CmoResLiId WHERE r.PrjMaId=@ProjectId"
        Using cn = New MySqlConnection(modPrirolio.csPrirolio)
            cn.Open()
            Using cm = New MySqlCommand(pSql, cn)
                cm.Parameters.AddWithValue("@ProjectId", _projectId)
                Using da = New MySqlDataAdapter(cm)
                    da.Fill(dtItemDefinitions)
                End Using
            End Using
        End Using
        'adds a friendly display column used in the list box
        If Not dtItemDefinitions.Columns.Contains("DisplayText") Then
            dtItemDefinitions.Columns.Add("DisplayText", GetType(String))
        End If
        For Each row As DataRow In dtItemDefinitions.Rows
            ' The display text has the form "ItemType | ItemCode | ItemDescription"; Finish Shape
            ' matches against this exact string.
            row("DisplayText") = row("ItemType").ToString() & " | " & row("ItemCode").ToString() & " | " & row("ItemDescription").ToString()
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the cached table without going back to the database; any previous
    ''' selection is lost.
    ''' </summary>
    Private Sub LoadDefinitionsByType(itemType As String)
        lstDefinitions.Items.Clear()
        For Each row As DataRow In dtItemDefinitions.Select("ItemType='" & itemType.Replace("'", "''") & "'")
            lstDefinitions.Items.Add(row("DisplayText"))
        Next
    End Sub

    ''' <summary>
    ''' Each group caption maps to an ItemType literal used in the query; any other caption leaves
    ''' the list unchanged.
    ''' </summary>
    Private Sub navItems_ActiveGroupChanged(sender As Object, e As NavBarGroupEventArgs)
        Select Case e.Group.Caption
            Case "Pay Items"
                LoadDefinitionsByType("Pay Item")
            Case "Work Tasks"
                LoadDefinitionsByType("Work Task")
            Case "Resources"
                LoadDefinitionsByType("Resource")
        End Select
    End Sub

    ''' <summary>
    ''' Writes the viewer's current document to the chosen path, then reopens it with
    ''' PdfDocumentProcessor and saves it back to the same path.
    ''' </summary>
    Private Sub btnSaveAnnotatedPdf_ItemClick(sender As Object, e As ItemClickEventArgs)
        Using dlg = New XtraSaveFileDialog()
            dlg.Filter = "PDF Files (*.pdf)|*.pdf"
            dlg.DefaultExt = ".pdf"
            dlg.AddExtension = True
            dlg.FileName = "Project_" & _projectId & "_Measured.pdf"
            If dlg.ShowDialog() <> DialogResult.OK Then
                Return
            End If
            Dim savePath = dlg.FileName
            ' An extension is appended if the typed name lacks ".pdf", compared
            ' case-insensitively.
            If Not savePath.EndsWith(".pdf", StringComparison.OrdinalIgnoreCase) Then
                savePath &= ".pdf"
            End If
            Try
                pdfViewer.SaveDocument(savePath)
                Using docProcessor = New PdfDocumentProcessor()
                    docProcessor.LoadDocument(savePath)
                    For Each row As DataRow In dtMeasurements.Rows
                        Dim pageNumber = If(IsDBNull(row("Page")), 1, CInt(row("Page")))
                        pageNumber = Math.Max(1, pageNumber)
                        Dim pageIndex = Math.Min(pageNumber - 1, docProcessor.Document.Pages.Count - 1)
                        Dim annoText = row("MeasureType").ToString() & " | " & row("ItemDefinition").ToString() & " | Qty " & row("MeasuredQty").ToString() & " " & row("UM").ToString()
                    Next
                    docProcessor.SaveDocument(savePath)
                End Using
                XtraMessageBox.Show("Annotated PDF saved: " & savePath, "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ' Any failure while saving is shown as a warning instead of being thrown.
                XtraMessageBox.Show("Could not save annotated PDF: " & ex.Message, "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Each selected grid row becomes one INSERT on a shared connection; the rows are not grouped,
    ''' so a failure partway leaves the earlier inserts in place.
    ''' </summary>
    Private Sub btnRecordSelected_ItemClick(sender As Object, e As ItemClickEventArgs)
        If dgvMeasurements.SelectedRows.Count = 0 Then
            XtraMessageBox.Show("Select one or more measurement rows.", "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Using cn = New MySqlConnection(modPrirolio.csPrirolio)
            cn.Open()
            For Each dgvRow As DataGridViewRow In dgvMeasurements.SelectedRows
                ' A negative Index is skipped before the row is used to index the table.
                If dgvRow.Index < 0 Then
                    Continue For
                End If
                Dim boundRow = TryCast(dgvRow.DataBoundItem, DataRowView)
                ' The bound DataRowView is preferred; if it is absent, the row at the same index
                ' in dtMeasurements is used.
                Dim sourceRow = If(boundRow IsNot Nothing, boundRow.Row, dtMeasurements.Rows(dgvRow.Index))
                ' The new row's Id comes from MySqlConnections.GetMaxValue for prjquantity's Id
                ' column.
                Dim quantityId = CInt(MySqlConnections.GetMaxValue("prjquantity", "Id", 10000))
                Using cm = New MySqlCommand("INSERT INTO prjquantity (Id, ProjectId, Description, Quantity, UM, Notes, CreatedDate, CreatedBy, ModifiedDate, ModifiedBy) VALUES (@Id,@ProjectId,@Description,@Quantity,@UM,@Notes,@CreatedDate,@CreatedBy,@ModifiedDate,@ModifiedBy)", cn)
                    cm.Parameters.AddWithValue("@Id", quantityId)
                    cm.Parameters.AddWithValue("@ProjectId", _projectId)
                    cm.Parameters.AddWithValue("@Description", BuildQuantityDescription(sourceRow))
                    cm.Parameters.AddWithValue("@Quantity", CDec(sourceRow("MeasuredQty")))
                    cm.Parameters.AddWithValue("@UM", sourceRow("UM").ToString())
                    cm.Parameters.AddWithValue("@Notes", sourceRow("Notes").ToString())
                    ' The created and modified fields receive the same local time and current
                    ' user.
                    cm.Parameters.AddWithValue("@CreatedDate", DateTime.Now)
                    cm.Parameters.AddWithValue("@CreatedBy", modPrirolio.CurUserId)
                    cm.Parameters.AddWithValue("@ModifiedDate", DateTime.Now)
                    cm.Parameters.AddWithValue("@ModifiedBy", modPrirolio.CurUserId)
                    cm.ExecuteNonQuery()
                End Using
            Next
        End Using
        XtraMessageBox.Show("Selected measurements recorded to project quantities.", "PDF Measurement Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' An empty definition gives "PDF Area Measurement"; otherwise the list text is appended, as in
    ''' "PDF Polyline - " followed by the definition.
    ''' </summary>
    Private Function BuildQuantityDescription(row As DataRow) As String
        Dim definition = row("ItemDefinition").ToString()
        Dim measureType = row("MeasureType").ToString()
        If definition = "" Then
            Return "PDF " & measureType & " Measurement"
        End If
        Return "PDF " & measureType & " - " & definition
    End Function
End Class
