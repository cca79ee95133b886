' Stand-in for DevExpress (XtraForm, XtraUserControl, SimpleButton, LabelControl, PanelControl, GroupControl,
' SplitContainerControl, ... and look-and-feel values): only what the project's files use.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.LookAndFeel
    ' Skin choices are kept values only.
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()
        Public Property SkinName As String = "Basic"
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property Style As Integer
        Public Property ActiveSkinName As String = "Basic"
        Public Property ActiveSvgPaletteName As String = ""
        ''' <summary>
        ''' Only records the names in this stub. DevExpress also switches every control that follows
        ''' this look and feel to the named skin and palette, and repaints it.
        ''' </summary>
        Public Sub SetSkinStyle(skinName As String, Optional paletteName As String = "")
            ActiveSkinName = If(skinName, "") : SkinName = ActiveSkinName : ActiveSvgPaletteName = If(paletteName, "")
        End Sub
    End Class
End Namespace

Namespace DevExpress.Skins
    Public Class SkinPaddingEdges
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class FormIconOptions
        Public Property Image As Image
        Public Property Icon As Icon
        Public Property SvgImage As Svg.SvgImage
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property IconOptions As New FormIconOptions()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property AllowFormGlass As DefaultBoolean
        ' Mono's forms lack DeviceDpi (the forms scale column widths by it).
        Public Shadows ReadOnly Property DeviceDpi As Integer
            Get
                Using g = CreateGraphics()
                    Return CInt(g.DpiX)
                End Using
            End Get
        End Property
        ' Mono activates an MDI child while making its handle, before its Load: Activated waits for the end of Load, as in .NET.
        Private _loaded, _activatedEarly As Boolean
        Protected Overrides Sub OnActivated(e As EventArgs)
            If Not _loaded Then _activatedEarly = True : Return
            MyBase.OnActivated(e)
        End Sub
        Protected Overrides Sub OnLoad(e As EventArgs)
            If _loaded Then Return ' Load comes once, as in .NET; Mono raises it again for a shown form moved into an MDI parent
            If IconOptions.Icon IsNot Nothing Then
                Icon = IconOptions.Icon
            ElseIf TypeOf IconOptions.Image Is Bitmap Then
                Try
                    Icon = Icon.FromHandle(DirectCast(IconOptions.Image, Bitmap).GetHicon())
                Catch ex As Exception
                End Try
            End If
            MyBase.OnLoad(e)
            _loaded = True
            If _activatedEarly Then _activatedEarly = False : MyBase.OnActivated(EventArgs.Empty)
        End Sub
        ' Mono closes a modal form as soon as DialogResult is set; .NET closes it after the current handler returns.
        Private _pendingResult As DialogResult?
        Public Shadows Property DialogResult As DialogResult
            Get
                Return If(_pendingResult, MyBase.DialogResult)
            End Get
            Set(value As DialogResult)
                If Not (Modal AndAlso Visible AndAlso IsHandleCreated) Then MyBase.DialogResult = value : Return
                If _pendingResult Is Nothing Then BeginInvoke(New MethodInvoker(AddressOf ApplyPendingResult))
                _pendingResult = value
            End Set
        End Property
        Private Sub ApplyPendingResult()
            If _pendingResult Is Nothing Then Return
            Dim value = _pendingResult.Value
            _pendingResult = Nothing
            MyBase.DialogResult = value
        End Sub
        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            ApplyPendingResult()
            MyBase.OnFormClosing(e)
        End Sub
    End Class

    Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class XtraScrollableControl
        Inherits ScrollableControl
        Public Sub New()
            AutoScroll = True
        End Sub
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    ' Kept appearance shared by editors that name it.
    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SimpleButtonImageOptions
        Inherits ImageOptions
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        ''' <summary>
        ''' ToolTip and SuperTip are kept here but never shown, unlike DevExpress, which shows them
        ''' when the pointer rests on the button.
        ''' </summary>
        Public Property ToolTip As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property AllowFocus As Boolean = True
        Public Property PaintStyle As Integer
        Public Property ButtonStyle As Integer
        Public Property StyleController As Object
        Public Sub New()
            AddHandler ImageOptions.Changed, Sub(s, e) ShowImage()
        End Sub
        Private Sub ShowImage()
            Image = ImageOptions.Image
            If Image IsNot Nothing Then
                TextImageRelation = TextImageRelation.ImageBeforeText
                If ImageOptions.Location = ImageLocation.TopCenter Then TextImageRelation = TextImageRelation.ImageAboveText
            End If
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Appearance.ApplyTo(Me)
            If Not AllowFocus Then SetStyle(ControlStyles.Selectable, False)
        End Sub
        ' Mono's button leaves out a caption taller than its face less the border (a designer's 23-pixel button once
        ' scaled): the caption is drawn here, centred and clipped, as DevExpress draws it.
        Private _painting As Boolean
        Public Overrides Property Text As String
            Get
                Return If(_painting, "", MyBase.Text)
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Image IsNot Nothing Then MyBase.OnPaint(e) : Return
            _painting = True
            Try
                MyBase.OnPaint(e)
            Finally
                _painting = False
            End Try
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Private _mode As LabelAutoSizeMode
        Public Sub New()
            AutoSize = True
        End Sub
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                ' Vertical ends up like None in this stub, with automatic sizing off. In
                ' DevExpress, Vertical keeps the width, wraps the text and grows the height to fit
                ' it.
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Appearance.ApplyTo(Me)
            Dim h = Appearance.TextOptions.HAlignment, v = Appearance.TextOptions.VAlignment
            Dim col = If(h = HorzAlignment.Center, 1, If(h = HorzAlignment.Far, 2, 0))
            Dim row = If(v = VertAlignment.Center, 1, If(v = VertAlignment.Bottom, 2, 0))
            TextAlign = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                         ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                         ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}(row * 3 + col)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Private _border As XtraEditors.Controls.BorderStyles
        Public Shadows Property BorderStyle As XtraEditors.Controls.BorderStyles
            Get
                Return _border
            End Get
            Set(value As XtraEditors.Controls.BorderStyles)
                _border = value
                ' Every style other than NoBorder becomes the same single-line WinForms border in
                ' this stub, whereas DevExpress draws each border style in its own way.
                MyBase.BorderStyle = If(value = XtraEditors.Controls.BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub New()
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        ''' <summary>
        ''' ShowCaption and CaptionLocation are kept values only, so the GroupBox caption always
        ''' shows at the top. DevExpress hides the caption when ShowCaption is False and places it
        ''' where CaptionLocation says.
        ''' </summary>
        Public Property ShowCaption As Boolean = True
        Public Property CaptionLocation As Locations
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SidePanel
        Inherits Panel
        ''' <summary>
        ''' AllowResize is a kept value only in this stub. A DevExpress SidePanel with it on shows a
        ''' splitter on its inner edge for the user to drag.
        ''' </summary>
        Public Property AllowResize As Boolean = True
    End Class

    Public Class SplitGroupPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Property ShowCaption As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    ' Two panels and a movable splitter; Horizontal = side by side. SplitterPosition is the fixed panel's size.
    Public Class SplitContainerControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Panel1 As New SplitGroupPanel()
        Public ReadOnly Property Panel2 As New SplitGroupPanel()
        Private ReadOnly _splitter As New Splitter()
        Private _horizontal As Boolean = True
        Private _fixed As SplitFixedPanel = SplitFixedPanel.Panel1
        Private _visibility As SplitPanelVisibility
        Private _position As Integer = 100
        Public Property ShowSplitGlyph As DefaultBoolean
        Public Sub New()
            Controls.Add(Panel1)
            Controls.Add(_splitter)
            Controls.Add(Panel2)
            AddHandler _splitter.SplitterMoved, Sub(s, e) _position = FixedSize()
            Arrange()
        End Sub
        Public Property Horizontal As Boolean
            Get
                Return _horizontal
            End Get
            Set(value As Boolean)
                _horizontal = value : Arrange()
            End Set
        End Property
        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return _visibility
            End Get
            Set(value As SplitPanelVisibility)
                _visibility = value : Arrange()
            End Set
        End Property
        Public Property Collapsed As Boolean
            Get
                Return _visibility <> SplitPanelVisibility.Both
            End Get
            Set(value As Boolean)
                PanelVisibility = If(value, If(_fixed = SplitFixedPanel.Panel2, SplitPanelVisibility.Panel1, SplitPanelVisibility.Panel2), SplitPanelVisibility.Both)
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return _position
            End Get
            Set(value As Integer)
                _position = Math.Max(0, value) : Arrange()
            End Set
        End Property
        Private ReadOnly Property FixedPart As SplitGroupPanel
            Get
                Return If(_fixed = SplitFixedPanel.Panel2, Panel2, Panel1)
            End Get
        End Property
        Private Function FixedSize() As Integer
            Return If(_horizontal, FixedPart.Width, FixedPart.Height)
        End Function
        Private Sub Arrange()
            SuspendLayout()
            Dim fixedP = FixedPart, other = If(fixedP Is Panel1, Panel2, Panel1)
            Dim edge As DockStyle
            If _horizontal Then
                edge = If(fixedP Is Panel1, DockStyle.Left, DockStyle.Right)
                fixedP.Width = _position
            Else
                edge = If(fixedP Is Panel1, DockStyle.Top, DockStyle.Bottom)
                fixedP.Height = _position
            End If
            other.Dock = DockStyle.Fill
            fixedP.Dock = edge
            _splitter.Dock = edge
            ' WinForms docks from the last child to the first: fixed panel, splitter, then the filling panel.
            Controls.SetChildIndex(other, 0)
            Controls.SetChildIndex(_splitter, 1)
            Controls.SetChildIndex(fixedP, 2)
            Panel1.Visible = _visibility <> SplitPanelVisibility.Panel2
            Panel2.Visible = _visibility <> SplitPanelVisibility.Panel1
            _splitter.Visible = _visibility = SplitPanelVisibility.Both
            If Not Panel1.Visible Then Panel2.Dock = DockStyle.Fill
            If Not Panel2.Visible Then Panel1.Dock = DockStyle.Fill
            ResumeLayout()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Arrange()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class ListBoxControl
        Inherits ListBox
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class
End Namespace
