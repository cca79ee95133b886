' Stand-in for DevExpress (DevExpress.XtraEditors editors: TextEdit, ButtonEdit, MemoEdit, DateEdit, lookups, ...): only what the project's files use.
' Each editor is a small UserControl over a WinForms control that shows and edits EditValue.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class BaseControl
        Inherits UserControl
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String = ""
        Public Property SuperTip As Utils.SuperToolTip
    End Class

    <DefaultBindingProperty("EditValue"), DefaultEvent("EditValueChanged")>
    Public Class BaseEdit
        Inherits BaseControl
        Implements ISupportInitialize

        Public Event EditValueChanged As EventHandler

        Protected ReadOnly _props As RepositoryItem
        Protected Inner As Control
        Private _value As Object
        Protected Updating As Boolean

        Public Sub New()
            _props = CreateRepositoryItem()
            _props.OwnerEdit = Me
            AddHandler _props.Changed, Sub(s, e) ApplyProperties()
            Inner = CreateInner()
            If Inner IsNot Nothing Then
                Inner.Dock = DockStyle.Fill
                Controls.Add(Inner)
                AddHandler Inner.KeyDown, Sub(s, e) OnKeyDown(e)
                AddHandler Inner.KeyUp, Sub(s, e) OnKeyUp(e)
                AddHandler Inner.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler Inner.Click, Sub(s, e) OnClick(e)
                AddHandler Inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
                AddHandler Inner.MouseDown, Sub(s, e) OnMouseDown(e)
                AddHandler Inner.MouseUp, Sub(s, e) OnMouseUp(e)
            End If
            Size = New Size(100, 20)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem()
        End Function
        Protected Overridable Function CreateInner() As Control
            Return Nothing
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property
        Public Property OldEditValue As Object
        Public Property [ReadOnly] As Boolean
            Get
                Return _props.ReadOnly
            End Get
            Set(value As Boolean)
                _props.ReadOnly = value
            End Set
        End Property

        ' Sets the value; updateDisplay = False when the inner control already shows it (the user typed it).
        Protected Sub SetEditValue(value As Object, updateDisplay As Boolean)
            If SameValue(_value, value) Then
                If updateDisplay Then RefreshDisplay()
                Return
            End If
            OldEditValue = _value
            _value = value
            If updateDisplay Then RefreshDisplay()
            OnEditValueChanged()
        End Sub
        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing Then Return b Is Nothing
            If b Is Nothing Then Return False
            Return a.GetType() Is b.GetType() AndAlso a.Equals(b)
        End Function
        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Sub RefreshDisplay()
            Updating = True
            Try
                UpdateDisplay()
            Finally
                Updating = False
            End Try
        End Sub
        ' Shows EditValue in the inner control.
        Protected Overridable Sub UpdateDisplay()
            If Inner IsNot Nothing Then Inner.Text = DisplayText
        End Sub
        Public Overridable ReadOnly Property DisplayText As String
            Get
                Return _props.GetDisplayText(_value)
            End Get
        End Property
        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        ' Puts the kept Properties (read-only, appearance) on the inner control.
        Protected Overridable Sub ApplyProperties()
            If Inner Is Nothing Then Return
            _props.Appearance.ApplyTo(Inner)
            If Not _props.Appearance.BackColor.IsEmpty Then BackColor = _props.Appearance.BackColor
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyProperties()
            RefreshDisplay()
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _props.RaiseClick(Me, e)
        End Sub
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Inner IsNot Nothing AndAlso Inner.CanFocus Then Inner.Focus()
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            If Not e.Cancel Then _props.RaiseValidating(Me, e)
        End Sub
        Public Sub Reset()
            EditValue = Nothing
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyProperties()
        End Sub

        ' Helpers for editors that parse what the user typed.
        Protected Shared Function IsNumberType(t As Type) As Boolean
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Byte, TypeCode.Decimal, TypeCode.Double, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64,
                     TypeCode.SByte, TypeCode.Single, TypeCode.UInt16, TypeCode.UInt32, TypeCode.UInt64
                    Return True
            End Select
            Return False
        End Function
        Protected Shared Function ParseNumber(text As String, ByRef result As Decimal) As Boolean
            Return Decimal.TryParse(text.Replace("%", "").Trim(), NumberStyles.Any, CultureInfo.CurrentCulture, result)
        End Function
    End Class

    Public Class TextEdit
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(_props, RepositoryItemTextEdit)
            End Get
        End Property
        Protected ReadOnly Property Box As TextBox
            Get
                Return TryCast(Inner, TextBox)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Dim tb As New TextBox With {.BorderStyle = BorderStyle.FixedSingle}
            AddHandler tb.TextChanged, Sub(s, e) If Not Updating Then SetEditValue(ParseText(tb.Text), False)
            AddHandler tb.LostFocus, Sub(s, e) RefreshDisplay()
            Return tb
        End Function
        ' The edit value for a typed text: a number when the editor holds numbers, a date for dates.
        Protected Overridable Function ParseText(text As String) As Object
            Dim old = EditValue
            If text = "" AndAlso (old Is Nothing OrElse TypeOf old Is DBNull) Then Return old
            Dim p = Properties
            Dim numeric = p.NumericValues OrElse p.DisplayFormat.FormatType = Utils.FormatType.Numeric OrElse
                (old IsNot Nothing AndAlso IsNumberType(old.GetType()))
            If numeric Then
                If text.Trim() = "" Then Return Nothing
                Dim d As Decimal
                If ParseNumber(text, d) Then
                    If old IsNot Nothing AndAlso IsNumberType(old.GetType()) Then
                        Try
                            Return Convert.ChangeType(d, old.GetType())
                        Catch ex As OverflowException
                        End Try
                    End If
                    Return d
                End If
                Return text
            End If
            If TypeOf old Is Date OrElse p.DisplayFormat.FormatType = Utils.FormatType.DateTime Then
                If text.Trim() = "" Then Return Nothing
                Dim dt As Date
                If Date.TryParse(text, dt) Then Return dt
            End If
            Return text
        End Function
        Protected Overrides Sub UpdateDisplay()
            If Box Is Nothing Then Return
            Box.Text = If(Box.Focused AndAlso Properties.EditFormat.FormatString <> "",
                          Properties.EditFormat.GetDisplayText(EditValue), Properties.GetDisplayText(EditValue))
        End Sub
        Public Overrides ReadOnly Property DisplayText As String
            Get
                If Box IsNot Nothing AndAlso Box.Focused Then Return Box.Text
                Return MyBase.DisplayText
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Box Is Nothing Then Return
            Dim p = Properties
            Box.ReadOnly = p.ReadOnly
            Box.PasswordChar = p.PasswordChar
            Box.UseSystemPasswordChar = p.UseSystemPasswordChar
            If p.MaxLength > 0 Then Box.MaxLength = p.MaxLength
            Select Case p.Appearance.TextOptions.HAlignment
                Case Utils.HorzAlignment.Center : Box.TextAlign = HorizontalAlignment.Center
                Case Utils.HorzAlignment.Far : Box.TextAlign = HorizontalAlignment.Right
            End Select
        End Sub
        Public Sub SelectAll()
            Box?.SelectAll()
        End Sub
        Public Property SelectionStart As Integer
            Get
                Return If(Box Is Nothing, 0, Box.SelectionStart)
            End Get
            Set(value As Integer)
                If Box IsNot Nothing Then Box.SelectionStart = value
            End Set
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(_props, RepositoryItemMemoEdit)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Dim tb = DirectCast(MyBase.CreateInner(), TextBox)
            tb.Multiline = True : tb.AcceptsReturn = True : tb.ScrollBars = ScrollBars.Vertical : tb.WordWrap = True
            Return tb
        End Function
        Public Sub ScrollToCaret()
            Box?.ScrollToCaret()
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Box Is Nothing Then Return
            Box.WordWrap = Properties.WordWrap : Box.ScrollBars = Properties.ScrollBars
        End Sub
    End Class

    ' A text box with the Properties.Buttons beside it; a click raises ButtonClick with that button.
    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As ButtonPressedEventHandler
        Private ReadOnly _buttons As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
        Public Sub New()
            Controls.Add(_buttons)
            _buttons.SendToBack()
            AddHandler Properties.Buttons.CollectionChanged, Sub(s, e) BuildButtons()
            BuildButtons()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(_props, RepositoryItemButtonEdit)
            End Get
        End Property
        ' Buttons of these kinds are drawn by the inner control itself (drop-down arrow).
        Protected Overridable Function ShowsButton(b As EditorButton) As Boolean
            Return b.Visible
        End Function
        Private Sub BuildButtons()
            _buttons.Controls.Clear()
            For Each b In Properties.Buttons
                If Not ShowsButton(b) Then Continue For
                Dim eb = b
                Dim btn As New Button With {.Text = b.GetText(), .Image = b.ImageOptions.Image, .Enabled = b.Enabled, .Margin = Padding.Empty,
                    .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .MinimumSize = New Size(22, 0), .FlatStyle = FlatStyle.System}
                AddHandler btn.Click, Sub(s, e) OnEditorButtonClick(eb)
                _buttons.Controls.Add(btn)
            Next
            _buttons.Visible = _buttons.Controls.Count > 0
        End Sub
        Protected Overridable Sub OnEditorButtonClick(button As EditorButton)
            PerformClick(button)
        End Sub
        Public Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            BuildButtons()
            If Box Is Nothing Then Return
            Box.Visible = Properties.TextEditStyle <> TextEditStyles.HideTextEditor
            If Properties.TextEditStyle = TextEditStyles.DisableTextEditor Then Box.ReadOnly = True
            If Not Box.Visible Then _buttons.Dock = DockStyle.Fill
        End Sub
    End Class

    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Public Event Popup As EventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(_props, RepositoryItemPopupBase)
            End Get
        End Property
        Protected Overrides Function ShowsButton(b As EditorButton) As Boolean
            Return b.Visible AndAlso b.Kind <> ButtonPredefines.Combo AndAlso b.Kind <> ButtonPredefines.DropDown
        End Function
        Protected Sub OnOpening()
            Properties.RaisePopup(Me)
            RaiseEvent Popup(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' In this stub the body is empty, so CalcEdit, which does not override it, opens no
        ''' calculator, and its Combo and DropDown buttons are hidden by ShowsButton; in DevExpress,
        ''' ShowPopup opens the editor's drop-down, such as the calculator.
        ''' </summary>
        Public Overridable Sub ShowPopup()
        End Sub
    End Class

    ' A one-line text whose drop button opens a larger text window.
    Public Class MemoExEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoExEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return DirectCast(_props, RepositoryItemMemoExEdit)
            End Get
        End Property
        Protected Overrides Function ShowsButton(b As EditorButton) As Boolean
            Return b.Visible
        End Function
        Protected Overrides Sub OnEditorButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.Combo OrElse button.Kind = ButtonPredefines.DropDown Then ShowPopup() Else MyBase.OnEditorButtonClick(button)
        End Sub
        Public Overrides Sub ShowPopup()
            OnOpening()
            Using f As New Form With {.Text = "", .FormBorderStyle = FormBorderStyle.SizableToolWindow, .StartPosition = FormStartPosition.Manual,
                                      .Size = New Size(Math.Max(Width, 300), 200), .ShowInTaskbar = False}
                f.Location = PointToScreen(New Point(0, Height))
                Dim tb As New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill,
                                            .WordWrap = Properties.WordWrap, .ReadOnly = Properties.ReadOnly, .Text = If(EditValue, "").ToString()}
                Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 32, .FlowDirection = FlowDirection.RightToLeft}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}, cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
                bar.Controls.AddRange(New Control() {cancel, ok})
                f.Controls.Add(tb) : f.Controls.Add(bar)
                f.CancelButton = cancel
                Dim accepted = f.ShowDialog(FindForm()) = DialogResult.OK AndAlso Not Properties.ReadOnly
                If accepted Then SetEditValue(tb.Text, False) : RefreshDisplay()
            End Using
        End Sub
    End Class

    Public Class CalcEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCalcEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(_props, RepositoryItemCalcEdit)
            End Get
        End Property
        Protected Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim d As Decimal
            Return If(ParseNumber(text, d), CObj(d), text)
        End Function
        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing OrElse TypeOf EditValue Is DBNull, 0D, CDec(EditValue))
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property
    End Class

    ' A date picker; an empty value is shown unchecked.
    Public Class DateEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(_props, RepositoryItemDateEdit)
            End Get
        End Property
        Protected ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(Inner, DateTimePicker)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Dim p As New DateTimePicker With {.ShowCheckBox = True, .Checked = False, .Format = DateTimePickerFormat.Short}
            AddHandler p.ValueChanged, Sub(s, e) If Not Updating Then SetEditValue(If(p.Checked, CObj(PickedValue(p.Value)), Nothing), False)
            AddHandler p.DropDown, Sub(s, e) OnOpening()
            Return p
        End Function
        ''' <summary>
        ''' Picking keeps only the date part in this stub, even when ApplyProperties has set a time
        ''' format such as g, so a picked value comes back at midnight; DevExpress DateEdit keeps
        ''' the time of day when its mask edits time.
        ''' </summary>
        Protected Overridable Function PickedValue(v As Date) As Date
            Return v.Date
        End Function
        Protected Overrides Sub UpdateDisplay()
            Dim v = EditValue
            If TypeOf v Is Date Then
                Picker.Value = Clamp(CDate(v))
                Picker.Checked = True
            ElseIf v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso IsDate(v) Then
                Picker.Value = Clamp(CDate(v))
                Picker.Checked = True
            Else
                Picker.Checked = False
            End If
        End Sub
        ''' <summary>
        ''' DateTimePicker only accepts dates between its MinDate and MaxDate, so an EditValue
        ''' outside that range is shown as the nearest limit. EditValue itself stays as it was,
        ''' because Updating stops ValueChanged from writing the shown date back.
        ''' </summary>
        Private Function Clamp(d As Date) As Date
            If d < Picker.MinDate Then Return Picker.MinDate
            If d > Picker.MaxDate Then Return Picker.MaxDate
            Return d
        End Function
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Picker.Enabled = Not Properties.ReadOnly
            Dim f = If(Properties.Mask.EditMask <> "", Properties.Mask.EditMask, If(Properties.DisplayFormat.FormatString, ""))
            If f <> "" AndAlso f <> "d" Then
                Picker.Format = DateTimePickerFormat.Custom
                ' Single-letter standard formats other than g, G, t and T, such as D, end up here
                ' as the short date format through the check two lines below; DevExpress formats
                ' the value with that standard pattern instead.
                Picker.CustomFormat = If(f.Length = 1, Nothing, f)
                If f = "g" OrElse f = "G" Then Picker.CustomFormat = CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern
                If f = "t" OrElse f = "T" Then Picker.Format = DateTimePickerFormat.Time
                If Picker.Format = DateTimePickerFormat.Custom AndAlso Picker.CustomFormat Is Nothing Then Picker.Format = DateTimePickerFormat.Short
            End If
        End Sub
        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Public Overrides Sub ShowPopup()
            Picker.Focus()
            SendKeys.Send("%{DOWN}")
        End Sub
    End Class

    Public Class TimeEdit
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(_props, RepositoryItemTimeEdit)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Dim p As New DateTimePicker With {.ShowCheckBox = True, .Checked = False, .Format = DateTimePickerFormat.Time, .ShowUpDown = True}
            AddHandler p.ValueChanged, Sub(s, e) If Not Updating Then SetEditValue(If(p.Checked, CObj(p.Value), Nothing), False)
            Return p
        End Function
        Protected Overrides Sub UpdateDisplay()
            Dim p = DirectCast(Inner, DateTimePicker)
            If TypeOf EditValue Is Date Then
                p.Value = CDate(EditValue) : p.Checked = True
            ElseIf TypeOf EditValue Is TimeSpan Then
                p.Value = Date.Today.Add(CType(EditValue, TimeSpan)) : p.Checked = True
            Else
                p.Checked = False
            End If
        End Sub
        Public Property Time As Date
            Get
                If TypeOf EditValue Is Date Then Return CDate(EditValue)
                If TypeOf EditValue Is TimeSpan Then Return Date.MinValue.Add(CType(EditValue, TimeSpan))
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class SpinEdit
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(_props, RepositoryItemSpinEdit)
            End Get
        End Property
        Private ReadOnly Property Spin As NumericUpDown
            Get
                Return DirectCast(Inner, NumericUpDown)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Dim n As New NumericUpDown With {.Minimum = Decimal.MinValue, .Maximum = Decimal.MaxValue, .DecimalPlaces = 2}
            AddHandler n.ValueChanged, Sub(s, e) If Not Updating Then SetEditValue(n.Value, False)
            Return n
        End Function
        Protected Overrides Sub UpdateDisplay()
            Dim d As Decimal
            ' A null or DBNull EditValue, or one whose text does not parse, leaves d at zero, so
            ' the box shows 0 while EditValue stays unchanged; DevExpress SpinEdit shows an empty
            ' box for a null value.
            If EditValue IsNot Nothing AndAlso Not TypeOf EditValue Is DBNull Then ParseNumber(EditValue.ToString(), d)
            Spin.Value = Math.Min(Spin.Maximum, Math.Max(Spin.Minimum, d))
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = Properties
            If p.MinValue <> 0D OrElse p.MaxValue <> 0D Then Spin.Minimum = p.MinValue : Spin.Maximum = p.MaxValue
            Spin.Increment = p.Increment
            Spin.DecimalPlaces = If(p.IsFloatValue, 2, 0)
            Spin.ReadOnly = p.ReadOnly
        End Sub
        Public Property Value As Decimal
            Get
                Return Spin.Value
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property
    End Class

    ' A drop-down list: ComboBoxEdit lists Properties.Items; the lookups list their DataSource.
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(_props, RepositoryItemComboBox)
            End Get
        End Property
        Protected ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(Inner, ComboBox)
            End Get
        End Property
        Public Sub New()
            Dim p = TryCast(_props, RepositoryItemComboBox)
            If p IsNot Nothing Then AddHandler p.Items.CollectionChanged, Sub(s, e) FillItems()
        End Sub
        Protected Overrides Function CreateInner() As Control
            Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False}
            AddHandler cb.SelectedIndexChanged, Sub(s, e) OnComboSelected()
            AddHandler cb.TextChanged, Sub(s, e) If Not Updating AndAlso cb.DropDownStyle = ComboBoxStyle.DropDown AndAlso cb.SelectedIndex < 0 Then SetEditValue(cb.Text, False)
            AddHandler cb.DropDown, Sub(s, e) OnOpening()
            Return cb
        End Function
        Protected Overridable Sub FillItems()
            Updating = True
            Try
                Combo.Items.Clear()
                For Each i In Properties.Items
                    Combo.Items.Add(i)
                Next
            Finally
                Updating = False
            End Try
            RefreshDisplay()
        End Sub
        Protected Overridable Sub OnComboSelected()
            If Updating Then Return
            Dim i = Combo.SelectedIndex
            SetEditValue(If(i < 0, Nothing, Combo.Items(i)), False)
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub UpdateDisplay()
            Dim idx = -1
            For i = 0 To Combo.Items.Count - 1
                If Repository.RepositoryItemLookUpEditBase.ValuesEqual(Combo.Items(i), EditValue) Then idx = i : Exit For
            Next
            Combo.SelectedIndex = idx
            If idx < 0 AndAlso Combo.DropDownStyle = ComboBoxStyle.DropDown Then Combo.Text = MyBase.DisplayText
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = DirectCast(_props, RepositoryItemButtonEdit)
            Combo.DropDownStyle = If(p.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            Combo.Enabled = Not p.ReadOnly
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(value As Integer)
                Combo.SelectedIndex = value
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Return Combo.SelectedItem
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property
        Public Overrides Sub ShowPopup()
            Combo.DroppedDown = True
        End Sub
    End Class

    ' The lookups: the list shows DisplayMember of each DataSource row; EditValue is its ValueMember.
    Public Class LookUpEditBase
        Inherits ComboBoxEdit
        Private Class Entry
            Public Value As Object
            Public Text As String
            Public Row As Object
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class
        Public Sub New()
            AddHandler Properties.Changed, Sub(s, e) FillItems()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(_props, RepositoryItemLookUpEditBase)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Dim cb = DirectCast(MyBase.CreateInner(), ComboBox)
            cb.DropDownStyle = ComboBoxStyle.DropDownList
            AddHandler cb.DropDown, Sub(s, e) FillItems()
            Return cb
        End Function
        ''' <summary>
        ''' Each data row is listed as a single line of text here; DevExpress LookUpEdit drops down
        ''' a multi-column list and GridLookUpEdit drops down a grid view.
        ''' </summary>
        Protected Overrides Sub FillItems()
            Updating = True
            Try
                Combo.BeginUpdate()
                Combo.Items.Clear()
                Dim p = Properties
                ' Unless null input is switched off, an empty first entry lets the user choose no
                ' value from the list; DevExpress shows no such row and clears the value with the
                ' keyboard instead.
                If p.AllowNullInput <> Utils.DefaultBoolean.False Then Combo.Items.Add(New Entry With {.Value = Nothing, .Text = ""})
                For Each item In p.GetItems()
                    Combo.Items.Add(New Entry With {.Value = p.GetItemValue(item), .Text = p.GetItemText(item), .Row = item})
                Next
                Combo.EndUpdate()
            Finally
                Updating = False
            End Try
            RefreshDisplay()
        End Sub
        Protected Overrides Sub OnComboSelected()
            If Updating Then Return
            Dim en = TryCast(Combo.SelectedItem, Entry)
            SetEditValue(If(en Is Nothing, Nothing, en.Value), False)
        End Sub
        Private _filling As Boolean
        Protected Overrides Sub UpdateDisplay()
            Dim idx = FindEntry()
            If idx < 0 AndAlso Not _filling AndAlso EditValue IsNot Nothing AndAlso Not TypeOf EditValue Is DBNull Then
                ' The value may be new in the data source: list it again once.
                _filling = True
                Try
                    FillItems()
                Finally
                    _filling = False
                End Try
                Return
            End If
            Combo.SelectedIndex = idx
        End Sub
        Private Function FindEntry() As Integer
            For i = 0 To Combo.Items.Count - 1
                Dim en = DirectCast(Combo.Items(i), Entry)
                If en.Value IsNot Nothing AndAlso Repository.RepositoryItemLookUpEditBase.ValuesEqual(en.Value, EditValue) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Combo.DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
        Public Overrides ReadOnly Property DisplayText As String
            Get
                Return Properties.GetDisplayText(EditValue)
            End Get
        End Property
        ' The DataSource row of the current value (DataRowView for tables).
        Public Function GetSelectedDataRow() As Object
            Return Properties.FindItem(EditValue)
        End Function
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(_props, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    Public Class GridLookUpEdit
        Inherits LookUpEditBase
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(_props, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class

    Public Class PictureEdit
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(_props, RepositoryItemPictureEdit)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Return New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
        End Function
        Protected Overrides Sub UpdateDisplay()
            Dim pb = DirectCast(Inner, PictureBox)
            If TypeOf EditValue Is Image Then
                pb.Image = DirectCast(EditValue, Image)
            ElseIf TypeOf EditValue Is Byte() AndAlso DirectCast(EditValue, Byte()).Length > 0 Then
                Try
                    pb.Image = Image.FromStream(New IO.MemoryStream(DirectCast(EditValue, Byte())))
                Catch ex As ArgumentException
                    pb.Image = Nothing
                End Try
            Else
                pb.Image = Nothing
            End If
        End Sub
        ' Lets the user pick a picture file for EditValue.
        Public Sub ShowImageEditorDialog()
            ' This stub only loads a file's bytes as the new EditValue; DevExpress
            ' ShowImageEditorDialog opens its image editor for the current picture.
            Using d As New OpenFileDialog With {.Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif|All files|*.*"}
                If d.ShowDialog(FindForm()) = DialogResult.OK Then EditValue = IO.File.ReadAllBytes(d.FileName)
            End Using
        End Sub
        Public Property Image As Image
            Get
                Return DirectCast(Inner, PictureBox).Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim pb = DirectCast(Inner, PictureBox)
            Select Case Properties.SizeMode
                Case PictureSizeMode.Clip : pb.SizeMode = PictureBoxSizeMode.Normal
                Case PictureSizeMode.Stretch : pb.SizeMode = PictureBoxSizeMode.StretchImage
                ' Squeeze, StretchHorizontal and StretchVertical all fall through to Zoom in this
                ' stub, so a small picture under Squeeze is enlarged; in DevExpress, Squeeze only
                ' shrinks pictures that do not fit.
                Case Else : pb.SizeMode = PictureBoxSizeMode.Zoom
            End Select
        End Sub
    End Class

    ' Radio buttons for Properties.Items; EditValue is the checked item's Value.
    Public Class RadioGroup
        Inherits BaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddHandler Properties.Items.CollectionChanged, Sub(s, e) BuildItems()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(_props, RepositoryItemRadioGroup)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Return New FlowLayoutPanel With {.AutoScroll = True}
        End Function
        Private Sub BuildItems()
            Inner.Controls.Clear()
            For Each it As RadioGroupItem In Properties.Items
                Dim item = it
                Dim rb As New RadioButton With {.Text = it.Description, .AutoSize = True, .Enabled = it.Enabled, .Tag = it}
                AddHandler rb.CheckedChanged, Sub(s, e)
                                                  If rb.Checked AndAlso Not Updating Then
                                                      SetEditValue(item.Value, False)
                                                      RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                                                  End If
                                              End Sub
                Inner.Controls.Add(rb)
            Next
            RefreshDisplay()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            For Each rb As RadioButton In Inner.Controls
                rb.Checked = Repository.RepositoryItemLookUpEditBase.ValuesEqual(DirectCast(rb.Tag, RadioGroupItem).Value, EditValue)
            Next
        End Sub
        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Properties.Items.Count - 1
                    If Repository.RepositoryItemLookUpEditBase.ValuesEqual(Properties.Items(i).Value, EditValue) Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                EditValue = If(value < 0 OrElse value >= Properties.Items.Count, Nothing, Properties.Items(value).Value)
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class
End Namespace
