' Stand-in for DevExpress (DevExpress.XtraRichEdit, .API.Native, .Design, .Forms.Design): only what the project's files use.
' RichEditControl is a rich text box: the user edits its text and Text keeps it.
Namespace DevExpress.XtraRichEdit
    Public Enum RichEditRulerVisibility
        Auto
        Hidden
    End Enum
    Public Enum RichEditViewType
        PrintLayout
        Simple
    End Enum

    Public NotInheritable Class DocumentFormat
        Public Shared ReadOnly PlainText As New DocumentFormat
    End Class

    Public Class DocumentSaveOptions
        Public Property CurrentFormat As DocumentFormat
    End Class
    Public Class RulerOptions
        Public Property ShowTabs As Boolean = True
        Public Property Visibility As RichEditRulerVisibility
    End Class
    Public Class RichEditControlOptions
        Public ReadOnly Property DocumentSaveOptions As New DocumentSaveOptions
        Public ReadOnly Property HorizontalRuler As New RulerOptions
        Public ReadOnly Property VerticalRuler As New RulerOptions
    End Class

    Public Class RichEditControl
        Inherits RichTextBox
        Public Sub New()
            Document = New API.Native.Document(Me)
        End Sub
        ''' <summary>
        ''' Options, MenuManager and ActiveViewType are only kept here. The text box draws no rulers
        ''' or page layout, unlike DevExpress, where these settings change the view.
        ''' </summary>
        Public ReadOnly Property Options As New RichEditControlOptions
        Public Property MenuManager As Object
        Public Property ActiveViewType As RichEditViewType
        Public ReadOnly Property Document As API.Native.Document
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.API.Native
    Public Class SectionPage
        Private ReadOnly owner As Control
        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub
        ''' <summary>Page width in document units (1/300 inch): the control's client width at 96 dpi.</summary>
        Public ReadOnly Property Width As Single
            Get
                Return owner.ClientSize.Width * 300.0F / 96.0F
            End Get
        End Property
    End Class
    Public Class Section
        Public ReadOnly Property Page As SectionPage
        Friend Sub New(owner As Control)
            Page = New SectionPage(owner)
        End Sub
    End Class
    Public Class Document
        Public ReadOnly Property Sections As New List(Of Section)
        Friend Sub New(owner As Control)
            Sections.Add(New Section(owner))
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class
    Public Class RepositoryItemBorderLineWeight
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class
    Public Class RepositoryItemFloatingObjectOutlineWeight
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class
End Namespace
