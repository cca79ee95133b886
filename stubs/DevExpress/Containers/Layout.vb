' Stand-in for DevExpress (XtraLayout, XtraDataLayout): only what the project's files use.
' The controls keep the positions the designer gave them; each item's caption is a label beside its control,
' and a tabbed group shows one page's controls at a time.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        Always = 0
        Never = 1
        OnlyInCustomization = 2
        OnlyInRuntime = 3
    End Enum
End Namespace

Namespace DevExpress.XtraLayout
    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property TextVisible As Boolean = True
        Public Property TextSize As Size
        Public Property Location As Point
        Public Property Size As Size
        Public Property CustomizationFormText As String = ""
        Public Property Visibility As Utils.LayoutVisibility
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        ' The controls this item shows (for groups: those of all its items).
        Friend Overridable Function AllControls() As IEnumerable(Of Control)
            Return New Control() {}
        End Function
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Friend Caption As Label
        Friend Overrides Function AllControls() As IEnumerable(Of Control)
            If Control Is Nothing Then Return New Control() {}
            Return If(Caption Is Nothing, New Control() {Control}, New Control() {Control, Caption})
        End Function
    End Class
    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class
    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemCollection
        Inherits Collection(Of BaseLayoutItem)
        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New LayoutItemCollection()
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property AllowDrawBackground As Boolean = True
        Friend Overrides Function AllControls() As IEnumerable(Of Control)
            Return Items.SelectMany(Function(i) i.AllControls()).ToList()
        End Function
        Friend Iterator Function AllItems() As IEnumerable(Of BaseLayoutItem)
            For Each i In Items
                Yield i
                Dim g = TryCast(i, LayoutControlGroup)
                If g IsNot Nothing Then
                    For Each c In g.AllItems()
                        Yield c
                    Next
                End If
                Dim t = TryCast(i, TabbedControlGroup)
                If t IsNot Nothing Then
                    For Each p In t.TabPages
                        Yield p
                        Dim pg = TryCast(p, LayoutControlGroup)
                        If pg IsNot Nothing Then
                            For Each c In pg.AllItems()
                                Yield c
                            Next
                        End If
                    Next
                End If
            Next
        End Function
    End Class

    Public Class TabbedControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property TabPages As New LayoutItemCollection()
        Public Property SelectedTabPage As LayoutControlGroup
        Friend Overrides Function AllControls() As IEnumerable(Of Control)
            Return TabPages.SelectMany(Function(i) i.AllControls()).ToList()
        End Function
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Public Property Root As LayoutControlGroup
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property Appearance As New AppearanceObject()
        ''' <summary>
        ''' Only stored here; in DevExpress, setting this to true lets the user open the
        ''' Customization Form at runtime and rearrange the items, which this stub never offers.
        ''' </summary>
        Public Property AllowCustomization As Boolean
        Private _done As Boolean
        Public Sub New()
            AutoScroll = True
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If _done OrElse Root Is Nothing Then Return
            _done = True
            For Each it In Root.AllItems()
                Dim ci = TryCast(it, LayoutControlItem)
                If ci IsNot Nothing AndAlso ci.Control IsNot Nothing Then
                    ' Only Never hides a control here; in DevExpress an item set to
                    ' OnlyInCustomization is hidden at runtime as well, but this stub still shows
                    ' that item's control and caption.
                    If ci.Visibility = Utils.LayoutVisibility.Never Then ci.Control.Visible = False : Continue For
                    If ci.TextVisible AndAlso ci.Text <> "" Then
                        Dim w = If(ci.TextSize.Width > 0, ci.TextSize.Width, TextRenderer.MeasureText(ci.Text, Font).Width)
                        Dim c = ci.Control
                        ci.Caption = New Label With {.Text = ci.Text, .AutoSize = False, .TextAlign = ContentAlignment.MiddleRight,
                            .Bounds = New Rectangle(Math.Max(0, c.Left - w - 6), c.Top, Math.Min(w + 2, Math.Max(0, c.Left - 2)), Math.Min(c.Height, 24))}
                        If ci.Caption.Width > 0 Then Controls.Add(ci.Caption) Else ci.Caption = Nothing
                    End If
                End If
            Next
            For Each it In Root.AllItems()
                Dim t = TryCast(it, TabbedControlGroup)
                If t IsNot Nothing Then MakeTabs(t)
            Next
        End Sub
        ' A row of buttons above the group's controls; each shows one page's controls.
        Private Sub MakeTabs(t As TabbedControlGroup)
            Dim ctrls = t.AllControls().ToList()
            If ctrls.Count = 0 Then Return
            Dim top = ctrls.Min(Function(c) c.Top), left = ctrls.Min(Function(c) c.Left)
            Dim strip As New FlowLayoutPanel With {.AutoSize = True, .Location = New Point(left, Math.Max(0, top - 28)), .WrapContents = False}
            Dim show = Sub(page As BaseLayoutItem)
                           For Each p In t.TabPages
                               For Each c In p.AllControls()
                                   c.Visible = p Is page
                               Next
                           Next
                           t.SelectedTabPage = TryCast(page, LayoutControlGroup)
                       End Sub
            For Each p In t.TabPages
                Dim page = p
                Dim rb As New RadioButton With {.Text = p.Text, .Appearance = System.Windows.Forms.Appearance.Button, .AutoSize = True, .Checked = p Is t.SelectedTabPage}
                AddHandler rb.CheckedChanged, Sub(s, e) If rb.Checked Then show(page)
                strip.Controls.Add(rb)
            Next
            Controls.Add(strip)
            strip.BringToFront()
            show(If(t.SelectedTabPage, t.TabPages.FirstOrDefault()))
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraDataLayout
    Public Class DataLayoutControl
        Inherits XtraLayout.LayoutControl
        ''' <summary>
        ''' Only stored here; DevExpress can generate the layout's items and editors from the
        ''' source's fields, while this stub neither reads the source nor adds any item for it.
        ''' </summary>
        Public Property DataSource As Object
        Public Property DataMember As String = ""
    End Class
End Namespace
