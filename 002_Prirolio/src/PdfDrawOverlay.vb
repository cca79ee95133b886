' A transparent control laid over other content that turns mouse clicks into points and paints
' shapes from point lists. A click raises PointAdded, the caller builds its in-progress list and
' hands it back through SetCurrentShapePoints, and finished shapes arrive through
' AddCommittedShape. Every change invalidates the control, and painting draws committed shapes in
' green beneath the current shape in red.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Class PdfDrawOverlay
    Inherits Control

    Public Event PointAdded(point As PointF)

    Private currentShape As New List(Of PointF)
    Private ReadOnly committedShapes As New List(Of Tuple(Of List(Of PointF), Boolean))()

    Public Sub New()
        ' Permite que o controle desenhe sobre outros e responda a cliques
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        Me.BackColor = Color.Transparent
        Me.TabStop = False
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H20
            Return cp
        End Get
    End Property

    Public Sub SetCurrentShapePoints(points As List(Of PointF))
        ' Keeps the caller's list itself, so later edits to it show up on the next repaint.
        currentShape = points
        Me.Invalidate()
    End Sub

    Public Sub AddCommittedShape(points As List(Of PointF), isArea As Boolean)
        ' Copies the points, so later changes to the caller's list do not alter a committed shape.
        committedShapes.Add(Tuple.Create(points.Select(Function(p) New PointF(p.X, p.Y)).ToList(), isArea))
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        RaiseEvent PointAdded(New PointF(e.X, e.Y))
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias

        For Each shapeInfo In committedShapes
            DrawShape(g, shapeInfo.Item1, shapeInfo.Item2, Pens.LimeGreen)
        Next

        ' Painted last so it sits on top, and never closed.
        DrawShape(g, currentShape, False, Pens.Red)
    End Sub

    Private Sub DrawShape(g As Graphics, points As List(Of PointF), isArea As Boolean, pen As Pen)
        If points Is Nothing OrElse points.Count = 0 Then Return

        For Each pt In points
            g.FillEllipse(Brushes.Yellow, pt.X - 3, pt.Y - 3, 6, 6)
        Next

        If points.Count > 1 Then
            ' DrawLines needs at least two points.
            g.DrawLines(pen, points.ToArray())
        End If

        ' With three points this adds the third side of a triangle.
        If isArea AndAlso points.Count > 2 Then
            g.DrawLine(pen, points(points.Count - 1), points(0))
        End If
    End Sub
End Class
