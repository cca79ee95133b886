' Stand-in for DevExpress (DevExpress.XtraBars.Docking: DockManager, DockPanel): only what the project's files use.
' A DockPanel is a panel docked to its side of the form, with its caption on top.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking2010

Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum
    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum

    Public Delegate Sub DockPanelEventHandler(sender As Object, e As DockPanelEventArgs)
    Public Class DockPanelEventArgs
        Inherits EventArgs
        Public ReadOnly Property Panel As DockPanel
        Public Sub New(panel As DockPanel)
            Me.Panel = panel
        End Sub
    End Class

    Public Class DockPanelCollection
        Inherits List(Of DockPanel)
        Private ReadOnly _manager As DockManager
        Friend Sub New(manager As DockManager)
            _manager = manager
        End Sub
        Public Overloads Sub AddRange(panels As DockPanel())
            For Each p In panels
                Add(p)
                p.Manager = _manager
                p.Visibility = DockVisibility.Hidden
            Next
        End Sub
    End Class

    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Event Expanded As DockPanelEventHandler
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Form As Control
        Public Property MenuManager As Object
        Public Property AutoHideSpeed As Integer
        Public ReadOnly Property TopZIndexControls As New Specialized.StringCollection()
        Public ReadOnly Property HiddenPanels As DockPanelCollection
        Public Sub New()
            HiddenPanels = New DockPanelCollection(Me)
        End Sub
        Friend Sub RaiseExpanded(p As DockPanel)
            RaiseEvent Expanded(Me, New DockPanelEventArgs(p))
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DockPanelOptions
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowAutoHideButton As Boolean = True
    End Class

    Public Class DockPanel
        Inherits Panel
        Private ReadOnly _caption As New Label() With {.Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
        Private _dock As DockingStyle
        Private _visibility As DockVisibility
        Friend Manager As DockManager
        Public Sub New()
            Controls.Add(_caption)
            ' Double-clicking the caption hides the panel here, while in DevExpress the same
            ' gesture floats a docked panel.
            AddHandler _caption.DoubleClick, Sub() Visibility = DockVisibility.Hidden
        End Sub
        ''' <summary>
        ''' These options and the custom header buttons are only stored, because the caption is a
        ''' plain label with none of the close, auto-hide or custom buttons that DevExpress draws in
        ''' the panel header.
        ''' </summary>
        Public ReadOnly Property Options As New DockPanelOptions()
        Public ReadOnly Property CustomHeaderButtons As New Navigation.ButtonCollection()
        Public Property ID As Guid
        Public Property FloatSize As Size
        Private _originalSize As Size
        ' The docked width or height.
        Public Property OriginalSize As Size
            Get
                Return _originalSize
            End Get
            Set(value As Size)
                _originalSize = value
                ApplySize()
            End Set
        End Property
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            ApplySize()
            MyBase.OnLayout(e)
        End Sub
        Private Sub ApplySize()
            If _originalSize.IsEmpty Then Return
            If (_dock = DockingStyle.Left OrElse _dock = DockingStyle.Right) AndAlso Width <> _originalSize.Width Then Width = _originalSize.Width
            If (_dock = DockingStyle.Top OrElse _dock = DockingStyle.Bottom) AndAlso Height <> _originalSize.Height Then Height = _originalSize.Height
        End Sub
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public Property Tabbed As Boolean
        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                ' Float maps to DockStyle.None, so the panel stays inside its parent with no float
                ' window, unlike DevExpress, which moves a floating panel to its own form.
                MyBase.Dock = If(value = DockingStyle.Top, DockStyle.Top, If(value = DockingStyle.Bottom, DockStyle.Bottom,
                              If(value = DockingStyle.Left, DockStyle.Left, If(value = DockingStyle.Right, DockStyle.Right,
                              If(value = DockingStyle.Fill, DockStyle.Fill, DockStyle.None)))))
            End Set
        End Property
        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                _visibility = value
                ' AutoHide shows the whole panel just as Visible does, whereas DevExpress
                ' collapses an auto-hidden panel to a tab on the form's edge.
                Visible = value <> DockVisibility.Hidden
                ' A hidden panel of the manager is docked on its form when first shown.
                If Visible AndAlso Parent Is Nothing AndAlso Manager?.Form IsNot Nothing Then
                    Manager.Form.Controls.Add(Me)
                    For Each c In Manager.Form.Controls.Cast(Of Control)().Where(Function(x) x.Dock = DockStyle.Fill OrElse TypeOf x Is MdiClient).ToList()
                        c.BringToFront()
                    Next
                End If
                ' Expanded is raised each time Visibility is set to Visible or AutoHide, not only
                ' when an auto-hidden panel slides out as in DevExpress.
                If Visible AndAlso Manager IsNot Nothing Then Manager.RaiseExpanded(Me)
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                _caption.Text = value
            End Set
        End Property
        Public Overloads Sub Hide()
            Visibility = DockVisibility.Hidden
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _caption Then _caption.SendToBack()
        End Sub
    End Class

    Public Class ControlContainer
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    Public Class CustomHeaderButtonImageOptions
        Inherits DevExpress.Utils.ImageOptions
    End Class

    Public Class CustomHeaderButton
        Implements IButton
        Public ReadOnly Property Properties As New ButtonProperties() Implements IButton.Properties
        Public ReadOnly Property ImageOptions As CustomHeaderButtonImageOptions
        Public Sub New(caption As String, enabled As Boolean, imageOptions As CustomHeaderButtonImageOptions, style As ButtonStyle,
                       toolTip As String, groupIndex As Integer, visible As Boolean, superTip As DevExpress.Utils.SuperToolTip,
                       useCaption As Boolean, checked As Boolean, enabled2 As Boolean,
                       appearance As DevExpress.Utils.SerializableAppearanceObject, tag As Object, visibleIndex As Integer)
            Me.ImageOptions = imageOptions
            Properties.Caption = caption
            Properties.ToolTip = toolTip
            Properties.Visible = visible
            Properties.Tag = tag
        End Sub
    End Class
End Namespace
