' Stand-in for DevExpress (DevExpress.XtraEditors.Repository: the editors' Properties objects): only what the project's files use.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository
    Public Enum CalendarView
        [Default] = 0
        Classic = 1
        Vista = 2
        TouchUI = 3
        Fluent = 4
        Simple = 5
        ClassicNew = 6
    End Enum
    Public Enum TimeEditStyle
        SpinButtons = 0
        TouchUI = 1
    End Enum

    ' The common part of every editor's Properties: kept values, the events an editor raises, and the
    ' value -> text conversion that grids and editors use.
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event Validating As CancelEventHandler
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Event CheckedChanged As EventHandler
        Public Event Changed As EventHandler
        Public Event Click As EventHandler

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowFocused As Boolean = True
        Public Property NullText As String = ""
        Public Property BorderStyle As BorderStyles
        Public Property ExportMode As Integer
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property AllowNullInput As DefaultBoolean
        ' The editor that shows these properties (Nothing for a grid's repository item).
        Public Property OwnerEdit As BaseEdit

        Public Overridable Function GetDisplayText(value As Object) As String
            Return DisplayFormat.GetDisplayText(value)
        End Function
        Public Overridable Sub Assign(item As RepositoryItem)
            If item Is Nothing Then Return
            AutoHeight = item.AutoHeight : [ReadOnly] = item.ReadOnly : NullText = item.NullText : BorderStyle = item.BorderStyle
            Appearance.Assign(item.Appearance)
            DisplayFormat.FormatType = item.DisplayFormat.FormatType : DisplayFormat.FormatString = item.DisplayFormat.FormatString
            EditFormat.FormatType = item.EditFormat.FormatType : EditFormat.FormatString = item.EditFormat.FormatString
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnChanged()
        End Sub
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            OnChanged()
        End Sub
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Public Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Public Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
        Public Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Public Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class MaskProperties
        Public Property MaskType As Mask.MaskType
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)
        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub
        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _values.TryGetValue(name, v)
            Return v
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public ReadOnly Property Mask As New MaskProperties()
        Public ReadOnly Property MaskSettings As New MaskSettings()
        Public Property PasswordChar As Char
        Public Property UseSystemPasswordChar As Boolean
        Public Property MaxLength As Integer
        Public Property CharacterCasing As CharacterCasing
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ValidateOnEnterKey As Boolean
        ' True when the value the editor holds is a number (numeric mask or number format).
        Public ReadOnly Property NumericValues As Boolean
            Get
                Return Mask.MaskType = XtraEditors.Mask.MaskType.Numeric OrElse MaskSettings.Get("MaskManagerType") Is GetType(DevExpress.Data.Mask.NumericMaskManager)
            End Get
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New EditorButtonCollection()
        Public Property TextEditStyle As TextEditStyles
        Public Property ButtonsStyle As BorderStyles
        Public Sub New()
            Buttons.Add(New EditorButton())
        End Sub
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Event Popup As EventHandler
        Public Event BeforePopup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Property PopupFormMinSize As Size
        Public Property PopupFormSize As Size
        Public Property PopupWidthMode As PopupWidthMode
        Public Property ShowPopupShadow As Boolean = True
        Public Property AllowDropDownWhenReadOnly As DefaultBoolean
        Public Property ShowCloseButton As Boolean
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject()
        Public Property ImmediatePopup As Boolean
        Public Sub New()
            Buttons(0).Kind = ButtonPredefines.Combo
        End Sub
        Public Function RaiseQueryPopUp(sender As Object) As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent BeforePopup(sender, EventArgs.Empty)
            RaiseEvent QueryPopUp(sender, e)
            If Not e.Cancel Then RaiseEvent Popup(sender, EventArgs.Empty)
            Return Not e.Cancel
        End Function
        Public Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
    End Class

    ' Lookups: a list (DataSource) whose ValueMember is the edit value and DisplayMember its text.
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _ds As Object
        Private _vm As String = ""
        Private _dm As String = ""
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value : OnChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _vm
            End Get
            Set(value As String)
                _vm = If(value, "") : OnChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _dm
            End Get
            Set(value As String)
                _dm = If(value, "") : OnChanged()
            End Set
        End Property
        Public Property TextEditStyleLookup As Integer
        Public Property SearchMode As SearchMode
        Public Property BestFitMode As BestFitMode
        Public Property AutoComplete As Boolean = True

        ' The data source's rows as items (DataRowView for tables).
        Public Function GetItems() As IList
            If _ds Is Nothing Then Return New Object() {}
            Return ListBindingHelper.GetList(_ds, "")
        End Function
        Public Shared Function GetMember(item As Object, member As String) As Object
            If item Is Nothing Then Return Nothing
            If member = "" Then Return item
            Dim pd = TypeDescriptor.GetProperties(item).Find(member, True)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(item)
        End Function
        Public Function GetItemValue(item As Object) As Object
            Return GetMember(item, _vm)
        End Function
        Public Function GetItemText(item As Object) As String
            Dim v = GetMember(item, If(_dm = "", _vm, _dm))
            Return If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())
        End Function
        Public Function FindItem(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            Dim list = GetItems()
            If list Is Nothing Then Return Nothing
            For Each item In list
                If ValuesEqual(GetItemValue(item), value) Then Return item
            Next
            Return Nothing
        End Function
        Public Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If a.Equals(b) Then Return True
            Try
                If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDec(a) = CDec(b)
            Catch ex As Exception
            End Try
            Return String.Equals(a.ToString(), b.ToString(), StringComparison.Ordinal)
        End Function
        Public Function GetDataSourceRowByKeyValue(value As Object) As Object
            Dim item = FindItem(value)
            If TypeOf item Is DataRowView Then Return DirectCast(item, DataRowView).Row
            Return item
        End Function
        Public Function GetDisplayValueByKeyValue(value As Object) As Object
            Dim item = FindItem(value)
            Return If(item Is Nothing, Nothing, GetMember(item, _dm))
        End Function
        Public Function GetKeyValueByDisplayText(text As String) As Object
            For Each item In GetItems()
                If GetItemText(item) = text Then Return GetItemValue(item)
            Next
            Return Nothing
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return NullText
            Dim item = FindItem(value)
            If item Is Nothing Then Return NullText
            Return GetItemText(item)
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim l = TryCast(item, RepositoryItemLookUpEditBase)
            If l Is Nothing Then Return
            _ds = l._ds : _vm = l._vm : _dm = l._dm
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection()
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property DropDownRows As Integer = 7
        Public Property ShowLines As Boolean = True
        Public Sub PopulateColumns()
            Columns.Clear()
            Dim list = GetItems()
            For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(list)
                Columns.Add(New LookUpColumnInfo(pd.Name, pd.Name))
            Next
        End Sub
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Private _view As XtraGrid.Views.Grid.GridView
        Public Property PopupView As XtraGrid.Views.Grid.GridView
            Get
                If _view Is Nothing Then _view = New XtraGrid.Views.Grid.GridView()
                Return _view
            End Get
            Set(value As XtraGrid.Views.Grid.GridView)
                _view = value
            End Set
        End Property
        Public ReadOnly Property View As XtraGrid.Views.Grid.GridView
            Get
                Return PopupView
            End Get
        End Property
        ' One column per field of the data source, as the popup grid would show.
        Public Sub PopulateViewColumns()
            Dim list = GetItems()
            For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(list)
                If View.Columns.ColumnByFieldName(pd.Name) Is Nothing Then View.Columns.AddVisible(pd.Name)
            Next
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New ComboBoxItemCollection()
        Public Property Sorted As Boolean
        Public Property DropDownRows As Integer = 7
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        Public Property CalendarView As CalendarView
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property MinValue As Date
        Public Property MaxValue As Date
        Public Property NullDateCalendarValue As Date
        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime : DisplayFormat.FormatString = "d"
            EditFormat.FormatType = FormatType.DateTime : EditFormat.FormatString = "d"
        End Sub
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Property TimeEditStyle As TimeEditStyle
        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime : DisplayFormat.FormatString = "t"
            EditFormat.FormatType = FormatType.DateTime : EditFormat.FormatString = "t"
        End Sub
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Property Precision As Integer = 6
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property WordWrap As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property LinesCount As Integer
        Public Property AcceptsTab As Boolean
        Public Property AcceptsReturn As Boolean = True
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemPopupBase
        Public Property ShowIcon As Boolean = True
        Public Property WordWrap As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property Caption As String = ""
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property CheckStyle As Integer
        Public Property NullStyle As Integer
        Public Property GlyphAlignment As HorzAlignment
        ' Checked state for an edit value: Checked, Unchecked or Indeterminate.
        Public Function GetCheckState(value As Object) As CheckState
            If RepositoryItemLookUpEditBase.ValuesEqual(value, ValueChecked) Then Return CheckState.Checked
            If RepositoryItemLookUpEditBase.ValuesEqual(value, ValueUnchecked) Then Return CheckState.Unchecked
            If value IsNot Nothing AndAlso Not TypeOf value Is DBNull Then
                Try
                    Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
                Catch ex As Exception
                End Try
            End If
            Return If(AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
        End Function
        Public Function GetValue(state As CheckState) As Object
            Select Case state
                Case CheckState.Checked : Return ValueChecked
                Case CheckState.Indeterminate : Return ValueGrayed
                Case Else : Return ValueUnchecked
            End Select
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Return If(GetCheckState(value) = CheckState.Checked, "Checked", "Unchecked")
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property SizeMode As PictureSizeMode
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowZoomSubMenu As DefaultBoolean
        Public Property ShowEditMenuItem As DefaultBoolean
        Public Property ShowMenu As Boolean = True
        Public Property PictureStoreMode As Integer
        Public Property CustomHeight As Integer
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPopupBase
        Public Property SizeMode As PictureSizeMode
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Event OpenLink As OpenLinkEventHandler
        Public Property SingleClick As Boolean
        Public Property Caption As String = ""
        Public Sub RaiseOpenLink(sender As Object, e As OpenLinkEventArgs)
            RaiseEvent OpenLink(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection()
        Public Property Columns As Integer
        Public Property ItemsLayout As RadioGroupItemsLayout
        Public Overrides Function GetDisplayText(value As Object) As String
            For Each i As RadioGroupItem In Items
                If RepositoryItemLookUpEditBase.ValuesEqual(i.Value, value) Then Return i.Description
            Next
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemRichTextEdit
        Inherits RepositoryItem
        Public Property DocumentFormat As Integer
        Public Property ShowCaretInReadOnly As Boolean
    End Class

    Public Class RepositoryItemHypertextLabel
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class
End Namespace
