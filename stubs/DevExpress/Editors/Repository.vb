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
        Public Event Validating As CancelEventHandler
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event Changed As EventHandler
        Public Event Click As EventHandler

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Private _readOnly As Boolean
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                If _readOnly = value Then Return
                _readOnly = value : OnChanged()
            End Set
        End Property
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
        ''' <summary>
        ''' Copies only the auto height, read-only flag, null text, border style, main appearance
        ''' and both format infos, and lookups add their data source and members. The DevExpress
        ''' Assign copies the item's other settings as well, such as the disabled, focused and
        ''' read-only appearances and the mask and password settings of text items, which this stub
        ''' leaves as they were.
        ''' </summary>
        Public Overridable Sub Assign(item As RepositoryItem)
            If item Is Nothing Then Return
            AutoHeight = item.AutoHeight : [ReadOnly] = item.ReadOnly : NullText = item.NullText : BorderStyle = item.BorderStyle
            Appearance.Assign(item.Appearance)
            DisplayFormat.FormatType = item.DisplayFormat.FormatType : DisplayFormat.FormatString = item.DisplayFormat.FormatString
            EditFormat.FormatType = item.EditFormat.FormatType : EditFormat.FormatString = item.EditFormat.FormatString
        End Sub
        ''' <summary>
        ''' Empty here, so changes made during initialization raise Changed at once, and EndInit
        ''' raises it once more even without a matching BeginInit. DevExpress holds change
        ''' notifications from BeginInit until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnChanged()
        End Sub
        ''' <summary>
        ''' Empty here, so each property set between BeginUpdate and EndUpdate raises Changed at
        ''' once, and EndUpdate raises it one more time. In DevExpress, BeginUpdate locks change
        ''' notifications until the matching EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            OnChanged()
        End Sub
        Protected Sub OnChanged()
            OnChangedCore()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overridable Sub OnChangedCore()
        End Sub

        Public Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Public Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
        Public Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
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
        Private _passwordChar As Char
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value : OnChanged()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
        Public Property MaxLength As Integer
        Public Property NullValuePrompt As String = ""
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
        Public Property PopupFormMinSize As Size
        Public Property PopupFormSize As Size
        Public Property PopupWidthMode As PopupWidthMode
        Public Property AllowDropDownWhenReadOnly As DefaultBoolean
        Public Property ShowCloseButton As Boolean
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject()
        Public Sub New()
            Buttons(0).Kind = ButtonPredefines.Combo
        End Sub
        Public Sub RaisePopup(sender As Object)
            RaiseEvent BeforePopup(sender, EventArgs.Empty)
            RaiseEvent Popup(sender, EventArgs.Empty)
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
        Public Property BestFitMode As BestFitMode

        ' The data source's rows as items (DataRowView for tables).
        Public Function GetItems() As IList
            If _ds Is Nothing Then Return New Object() {}
            Dim list = ListBindingHelper.GetList(_ds, "")
            Dim bl = TryCast(list, IBindingList)
            If bl IsNot _hooked Then
                If _hooked IsNot Nothing Then RemoveHandler _hooked.ListChanged, AddressOf OnListChanged
                _hooked = bl : _index = Nothing
                If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf OnListChanged
            End If
            Return list
        End Function
        Private _hooked As IBindingList
        Private _index As Dictionary(Of String, Object)
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            _index = Nothing
        End Sub
        Protected Overrides Sub OnChangedCore()
            _index = Nothing
        End Sub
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
        ' Numbers of any type with the same value share a key.
        Private Shared Function KeyOf(v As Object) As String
            If TypeOf v Is String Then Return "s" & CStr(v)
            If Microsoft.VisualBasic.IsNumeric(v) Then
                Try
                    Return "n" & CDec(v).ToString(Globalization.CultureInfo.InvariantCulture)
                Catch ex As OverflowException
                End Try
            End If
            Return "s" & v.ToString()
        End Function
        Public Function FindItem(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            Dim list = GetItems()
            If _index Is Nothing Then
                _index = New Dictionary(Of String, Object)
                For Each item In list
                    Dim v = GetItemValue(item)
                    If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                    Dim k = KeyOf(v)
                    If Not _index.ContainsKey(k) Then _index(k) = item
                Next
            End If
            Dim found As Object = Nothing, d As Decimal
            If _index.TryGetValue(KeyOf(value), found) Then Return found
            ' a value kept in another type than the list's (an id held as text, or the other way round)
            If TypeOf value Is String AndAlso Decimal.TryParse(CStr(value), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) Then
                _index.TryGetValue(KeyOf(d), found)
            ElseIf Not TypeOf value Is String Then
                _index.TryGetValue("s" & value.ToString(), found)
            End If
            Return found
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
        Public Function GetDisplayValueByKeyValue(value As Object) As Object
            Dim item = FindItem(value)
            Return If(item Is Nothing, Nothing, GetMember(item, _dm))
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
        ' The popup view (its columns and options) is copied with the rest.
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim g = TryCast(item, RepositoryItemGridLookUpEdit)
            If g IsNot Nothing Then View.Assign(g.View, False)
        End Sub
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
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        Public Property CalendarView As CalendarView
        Public Property VistaDisplayMode As DefaultBoolean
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
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemPopupBase
        Public Property WordWrap As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property Caption As String = ""
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property SizeMode As PictureSizeMode
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowZoomSubMenu As DefaultBoolean
        Public Property ShowEditMenuItem As DefaultBoolean
        Public Property CustomHeight As Integer
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPopupBase
        Public Property SizeMode As PictureSizeMode
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Property SingleClick As Boolean
        Public Property Caption As String = ""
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
