' Stand-in for DevExpress (DevExpress.XtraBars.ToolbarForm, FluentDesignSystem, Commands.Ribbon, Ribbon.Internal): only what the project's files use.
Imports System.ComponentModel

Namespace DevExpress.XtraBars.ToolbarForm
    Public Class ToolbarForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property ToolbarFormControl As ToolbarFormControl
    End Class

    Public Class ToolbarFormManager
        Inherits BarManager
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ' The form's title bar items: shown as a strip at the top of the form.
    Public Class ToolbarFormControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _strip As New ToolStrip() With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
        Public Sub New()
            Dock = DockStyle.Top
            TabStop = False
            Controls.Add(_strip)
            Height = _strip.PreferredSize.Height
        End Sub
        Public Property Manager As BarManager
        Public Property ToolbarForm As ToolbarForm
        Public ReadOnly Property TitleItemLinks As New BarItemLinkCollection()
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            BarsUI.FillToolStrip(_strip.Items, TitleItemLinks, False)
            Visible = _strip.Items.Count > 0
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.FluentDesignSystem
    Public Class FluentDesignFormContainer
        Inherits Panel
    End Class
End Namespace

Namespace DevExpress.XtraBars.Commands.Ribbon
    Public Class ControlCommandBasedRibbonPageCategory(Of TControl, TCommandId)
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As TControl
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon.Internal
    Public Class RepositoryItemRibbonSearchEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Public Property AllowFocused As Boolean = True
    End Class
End Namespace
