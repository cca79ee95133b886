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

    ' The form's title bar: the form keeps its own caption, and no title items are used.
    Public Class ToolbarFormControl
        Inherits Control
        Implements ISupportInitialize
        Public Sub New()
            ' Hidden from the start in this stub, whereas the DevExpress ToolbarFormControl is the
            ' visible bar drawn in the form's title area.
            Visible = False
        End Sub
        Public Property Manager As BarManager
        Public Property ToolbarForm As ToolbarForm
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
