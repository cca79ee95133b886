' A DevExpress wait form that puts caption and description text on its progress panel, with every
' update also passed to the base wait form.
Imports DevExpress.XtraWaitForm

Public Class alvariaWaitForm

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.progressPanel1.AutoHeight = True

    End Sub

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.progressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.progressPanel1.Description = description
    End Sub

    ''' <summary>
    ''' No command is handled here; every command is passed to the base class unchanged.
    ''' </summary>
    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub

    Enum WaitFormCommand
        SomeCommandId
    End Enum

End Class
