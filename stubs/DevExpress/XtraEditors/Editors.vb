' Stand-in for DevExpress WinForms (XtraEditors): value editors built on a WinForms input control inside a container.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class BaseEdit
        Inherits ContainerControl
        Protected Friend Inner As Control
        Protected Item As RepositoryItem
        Private _editValue As Object
        Protected Busy As Boolean
        Private _fromInner As Boolean
        Public Event EditValueChanged As EventHandler
        Public Property EnterMoveNextControl As Boolean
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property MenuManager As Object

        Public Sub New()
            Item = CreateItem()
            Item.Owners.Add(Me)
            Inner = CreateInner()
            Inner.Dock = DockStyle.Fill
            Controls.Add(Inner)
            Hook(Inner)
            Size = New Size(100, 20)
        End Sub

        Protected Overridable Function CreateItem() As RepositoryItem
            Return New RepositoryItem
        End Function

        Protected Overridable Function CreateInner() As Control
            Return New TextBox
        End Function

        Friend Sub SetItem(item As RepositoryItem)
            Me.Item.Owners.Remove(Me)
            Me.Item = item
            Me.Item.Owners.Add(Me)
            Sync()
        End Sub

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return Item
            End Get
        End Property

        ' Wires the inner control's input events to this editor's own events.
        Protected Sub Hook(c As Control)
            AddHandler c.KeyDown, Sub(s, e)
                                      OnKeyDown(e)
                                  End Sub
            AddHandler c.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler c.KeyPress, Sub(s, e)
                                       OnKeyPress(e)
                                       If Not e.Handled AndAlso e.KeyChar = ChrW(13) AndAlso EnterMoveNextControl AndAlso Parent IsNot Nothing Then
                                           e.Handled = True
                                           Parent.SelectNextControl(Me, True, True, True, True)
                                       End If
                                   End Sub
            AddHandler c.Click, Sub(s, e) OnClick(e)
            AddHandler c.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler c.GotFocus, Sub(s, e) Relay(True, e)
            AddHandler c.LostFocus, Sub(s, e) Relay(False, e)
        End Sub

        Private Sub Relay(got As Boolean, e As EventArgs)
            _fromInner = True
            Try
                If got Then OnGotFocus(e) Else OnLostFocus(e)
            Finally
                _fromInner = False
            End Try
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            If _fromInner Then
                MyBase.OnGotFocus(e)
            ElseIf Inner.CanFocus Then
                Inner.Focus()
            End If
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If _fromInner Then MyBase.OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Item.RaiseKeyDown(Me, e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Item.RaiseKeyPress(Me, e)
        End Sub

        Public Overrides Property Text As String
            Get
                Return If(Inner Is Nothing, MyBase.Text, Inner.Text)
            End Get
            Set(value As String)
                If Inner Is Nothing Then MyBase.Text = value Else Inner.Text = value
            End Set
        End Property

        <Browsable(False)>
        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                value = Coerce(value)
                Dim eq = Same(_editValue, value)
                _editValue = value
                Busy = True
                Try
                    ShowValue()
                Finally
                    Busy = False
                End Try
                If Not eq Then OnEditValueChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Item.ReadOnly
            End Get
            Set(value As Boolean)
                Item.ReadOnly = value
            End Set
        End Property

        Public ReadOnly Property IsEditorActive As Boolean
            Get
                Return Inner.ContainsFocus
            End Get
        End Property

        ' Called when the user changed the inner control: reads the new value from it.
        Protected Sub UserChanged()
            If Busy Then Return
            Dim v = Coerce(ReadValue())
            If Same(_editValue, v) Then Return
            _editValue = v
            OnEditValueChanged()
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Function Coerce(v As Object) As Object
            Return v
        End Function

        Protected Overridable Sub ShowValue()
            Inner.Text = FormatValue(_editValue)
        End Sub

        Protected Overridable Function ReadValue() As Object
            Return Inner.Text
        End Function

        Protected Overridable Function FormatValue(v As Object) As String
            If IsNull(v) Then Return ""
            Dim f = DisplayFormatString()
            If f <> "" AndAlso TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(f, Nothing)
            Return Convert.ToString(v)
        End Function

        Protected Overridable Function DisplayFormatString() As String
            Return ""
        End Function

        Friend Shared Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Friend Shared Function Same(a As Object, b As Object) As Boolean
            If IsNull(a) OrElse IsNull(b) Then Return IsNull(a) AndAlso IsNull(b)
            Return a.Equals(b)
        End Function

        ' Loose key comparison: numbers by value, everything else by text.
        Friend Shared Function KeyEquals(a As Object, b As Object) As Boolean
            If IsNull(a) OrElse IsNull(b) Then Return IsNull(a) AndAlso IsNull(b)
            Dim x, y As Decimal
            If Decimal.TryParse(Convert.ToString(a, CultureInfo.InvariantCulture), NumberStyles.Number, CultureInfo.InvariantCulture, x) AndAlso
               Decimal.TryParse(Convert.ToString(b, CultureInfo.InvariantCulture), NumberStyles.Number, CultureInfo.InvariantCulture, y) Then Return x = y
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function

        Friend Shared Function ToDec(v As Object) As Decimal
            If IsNull(v) Then Return 0D
            If TypeOf v Is String Then
                Dim d As Decimal
                Decimal.TryParse(CStr(v), NumberStyles.Number Or NumberStyles.AllowCurrencySymbol, CultureInfo.CurrentCulture, d)
                Return d
            End If
            Try
                Return Convert.ToDecimal(v)
            Catch
                Return 0D
            End Try
        End Function

        ' Applies the repository item's settings to the inner control.
        Friend Overridable Sub Sync()
            Dim a = If(Item.ReadOnly AndAlso Not Item.AppearanceReadOnly.BackColor.IsEmpty, Item.AppearanceReadOnly, Item.Appearance)
            Look.Apply(Item.Appearance, Me)
            If a.BackColor.IsEmpty Then Inner.ResetBackColor() Else Inner.BackColor = a.BackColor
            If a.ForeColor.IsEmpty Then Inner.ResetForeColor() Else Inner.ForeColor = a.ForeColor
            Look.Align(Item.Appearance, Inner)
            Inner.TabStop = Item.AllowFocused
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Sync()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Item.Owners.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub

        ' Colours set on the editor are its appearance's colours (a parent's colour does not reach the input control).
        Public Overrides Property BackColor As Color
            Get
                Return If(Item Is Nothing OrElse Item.Appearance.BackColor.IsEmpty, MyBase.BackColor, Item.Appearance.BackColor)
            End Get
            Set(value As Color)
                Item.Appearance.BackColor = value
                If Inner IsNot Nothing Then Sync()
            End Set
        End Property

        Public Overrides Property ForeColor As Color
            Get
                Return If(Item Is Nothing OrElse Item.Appearance.ForeColor.IsEmpty, MyBase.ForeColor, Item.Appearance.ForeColor)
            End Get
            Set(value As Color)
                Item.Appearance.ForeColor = value
                If Inner IsNot Nothing Then Sync()
            End Set
        End Property
    End Class

    Public Class TextEdit
        Inherits BaseEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Protected Overrides Function CreateInner() As Control
            Dim t As New TextBox With {.BorderStyle = BorderStyle.FixedSingle}
            AddHandler t.TextChanged, Sub(s, e) UserChanged()
            AddHandler t.Leave, Sub(s, e) If IsNumeric Then EditValue = EditValue
            Return t
        End Function

        Protected ReadOnly Property Box As TextBox
            Get
                Return TryCast(Inner, TextBox)
            End Get
        End Property

        Protected Overridable ReadOnly Property IsNumeric As Boolean
            Get
                Return Properties.Mask.MaskType = Mask.MaskType.Numeric
            End Get
        End Property

        Protected Overrides Function Coerce(v As Object) As Object
            If IsNumeric AndAlso Not IsNull(v) Then Return ToDec(v)
            Return v
        End Function

        Protected Overrides Function ReadValue() As Object
            If IsNumeric Then Return ToDec(Inner.Text)
            Return Inner.Text
        End Function

        ' Masks: numbers take digits, sign and one decimal separator; simple regular expressions take matching
        ' characters and get their literals (".", "-", "/", "(") typed in for the user.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Dim t = Box, c = e.KeyChar
            If e.Handled OrElse t Is Nothing OrElse t.ReadOnly OrElse Char.IsControl(c) Then Return
            If IsNumeric Then
                Dim sep = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
                If c = "."c OrElse c = ","c Then e.KeyChar = sep(0) : c = sep(0)
                e.Handled = Not (Char.IsDigit(c) OrElse c = "-"c OrElse (c = sep(0) AndAlso Not t.Text.Contains(sep)))
                Return
            End If
            Dim tk = MaskTokens()
            If tk Is Nothing OrElse t.SelectionStart < t.TextLength Then Return
            Dim p = t.TextLength, ins = ""
            While p < tk.Count AndAlso tk(p).StartsWith("L") AndAlso tk(p)(1) <> c
                ins &= tk(p)(1)
                p += 1
            End While
            If p >= tk.Count AndAlso tk.Count > 0 AndAlso tk(tk.Count - 1).StartsWith("+") Then p = tk.Count - 1
            e.Handled = True
            If p >= tk.Count Then Return
            Dim pat = tk(p).Substring(1)
            If tk(p).StartsWith("L") Then pat = Regex.Escape(pat)
            If Not Regex.IsMatch(c.ToString(), "^" & pat & "$") Then Return
            t.AppendText(ins & c)
        End Sub

        ' One token per character position: "L" + literal, "C" + one-character pattern, "+" + pattern repeated to the end.
        Private Function MaskTokens() As List(Of String)
            Dim r = Properties, m = r.MaskText()
            If m = "" OrElse Not (r.Mask.MaskType = Mask.MaskType.RegEx OrElse Convert.ToString(r.MaskSettings.Get("MaskManagerType")).Contains("RegExp")) Then Return Nothing
            Dim tk As New List(Of String), i = 0
            While i < m.Length
                Dim ch = m(i), tok As String
                If ch = "\"c AndAlso i + 1 < m.Length Then
                    i += 1
                    tok = If(m(i) = "d"c, "C\d", "L" & m(i))
                ElseIf ch = "["c AndAlso m.IndexOf("]"c, i) > 0 Then
                    Dim j = m.IndexOf("]"c, i)
                    tok = "C" & m.Substring(i, j - i + 1)
                    i = j
                ElseIf "(|)*?.".Contains(ch) Then
                    Return Nothing
                ElseIf ch = "{"c AndAlso tk.Count > 0 AndAlso m.IndexOf("}"c, i) > 0 Then
                    Dim j = m.IndexOf("}"c, i), n As Integer
                    If Not Integer.TryParse(m.Substring(i + 1, j - i - 1), n) Then Return Nothing
                    For k = 2 To n
                        tk.Add(tk(tk.Count - 1))
                    Next
                    i = j + 1
                    Continue While
                ElseIf ch = "+"c AndAlso tk.Count > 0 Then
                    tk(tk.Count - 1) = "+" & tk(tk.Count - 1).Substring(1)
                    i += 1
                    Continue While
                Else
                    tok = "L" & ch
                End If
                tk.Add(tok)
                i += 1
            End While
            Return tk
        End Function

        Protected Overrides Function DisplayFormatString() As String
            Dim f = Properties.DisplayFormat.FormatString
            If f = "" AndAlso IsNumeric Then f = Properties.MaskText()
            Return f
        End Function

        Friend Overrides Sub Sync()
            MyBase.Sync()
            Dim t = Box
            If t Is Nothing Then Return
            Dim r = Properties
            t.MaxLength = If(r.MaxLength > 0, r.MaxLength, 32767)
            t.CharacterCasing = r.CharacterCasing
            t.PasswordChar = r.PasswordChar
            t.ReadOnly = r.ReadOnly
        End Sub

        Public Property SelectionStart As Integer
            Get
                Return Box.SelectionStart
            End Get
            Set(value As Integer)
                Box.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return Box.SelectionLength
            End Get
            Set(value As Integer)
                Box.SelectionLength = value
            End Set
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Protected Overrides Function CreateInner() As Control
            Dim t = DirectCast(MyBase.CreateInner(), TextBox)
            t.Multiline = True
            t.AcceptsReturn = True
            t.ScrollBars = ScrollBars.Vertical
            Return t
        End Function
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As ButtonPressedEventHandler
        Private ReadOnly _btns As New List(Of Button)

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        ' Only the plain ButtonEdit draws its buttons; the others have their own drop-down control.
        Protected Overridable ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overrides Sub Sync()
            MyBase.Sync()
            If Box IsNot Nothing Then Box.ReadOnly = Properties.ReadOnly OrElse Properties.TextEditStyle = TextEditStyles.DisableTextEditor
            If Not ShowsButtons Then Return
            For Each b In _btns
                Controls.Remove(b)
                b.Dispose()
            Next
            _btns.Clear()
            For Each eb In Properties.Buttons
                If Not eb.Visible Then Continue For
                Dim b As New Button With {.Dock = DockStyle.Right, .Width = If(eb.Width > 0, eb.Width, 22), .TabStop = False, .Enabled = eb.Enabled,
                    .Text = If(eb.Caption <> "", eb.Caption, eb.Symbol), .FlatStyle = FlatStyle.Flat, .Tag = eb}
                AddHandler b.Click, Sub(s, e) PerformClick(DirectCast(DirectCast(s, Button).Tag, EditorButton))
                If eb.IsLeft Then b.Dock = DockStyle.Left
                _btns.Add(b)
                Controls.Add(b)
            Next
        End Sub

        Public Overridable Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

    Public Class CalcEdit
        Inherits ButtonEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function

        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides ReadOnly Property IsNumeric As Boolean
            Get
                Return True
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return ToDec(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class SpinEdit
        Inherits ButtonEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function

        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides ReadOnly Property IsNumeric As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Function Coerce(v As Object) As Object
            If IsNull(v) Then Return v
            Dim d = ToDec(v), r = Properties
            If r.MaxValue > r.MinValue Then d = Math.Min(Math.Max(d, r.MinValue), r.MaxValue)
            Return d
        End Function

        Public Property Value As Decimal
            Get
                Return ToDec(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse Properties.ReadOnly Then Return
            If e.KeyCode = Keys.Up Then Value += 1 : e.Handled = True
            If e.KeyCode = Keys.Down Then Value -= 1 : e.Handled = True
        End Sub
    End Class

    Public Class DateEdit
        Inherits ButtonEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property Picker As DateTimePicker
            Get
                Return Inner
            End Get
        End Property

        Protected Overrides Function CreateInner() As Control
            Dim d As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = " "}
            AddHandler d.ValueChanged, Sub(s, e) UserChanged()
            ' Mono's picker raises no CloseUp, nor ValueChanged for the day it already holds (nor repaints on a new CustomFormat): its drop-down calendar's DateSelected tells of every pick
            Dim calendar As MonthCalendar = GetType(DateTimePicker).GetField("month_calendar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
            AddHandler calendar.DateSelected, Sub(s, e) UserChanged()
            AddHandler d.KeyDown, Sub(s, e) If e.KeyCode = Keys.Delete AndAlso Not Properties.ReadOnly Then EditValue = Nothing
            Return d
        End Function

        Private Function Fmt() As String
            Dim f = Properties.DisplayFormat.FormatString
            If f = "" Then f = Properties.Mask.EditMask
            If f = "" OrElse f.Length = 1 Then f = CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
            Return f
        End Function

        Protected Overrides Function Coerce(v As Object) As Object
            If IsNull(v) Then Return Nothing
            If TypeOf v Is Date Then Return v
            Dim d As Date
            If Date.TryParse(Convert.ToString(v), d) Then Return d
            Return Nothing
        End Function

        Protected Overrides Sub ShowValue()
            Dim v = EditValue
            If IsNull(v) OrElse CDate(v) < DateTimePicker.MinimumDateTime OrElse CDate(v) > DateTimePicker.MaximumDateTime Then
                Picker.CustomFormat = " "
            Else
                Picker.CustomFormat = Fmt()
                Picker.Value = CDate(v)
            End If
            Picker.Invalidate()
        End Sub

        Protected Overrides Function ReadValue() As Object
            Picker.CustomFormat = Fmt()
            Picker.Invalidate()
            Return If(Fmt().Contains("H"), Picker.Value, Picker.Value.Date)
        End Function

        Friend Overrides Sub Sync()
            MyBase.Sync()
            Picker.Enabled = Not Properties.ReadOnly
        End Sub

        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = If(value = Date.MinValue, Nothing, CObj(value))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return FormatValue(EditValue)
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function FormatValue(v As Object) As String
            Return If(IsNull(v), "", CDate(v).ToString(Fmt()))
        End Function
    End Class

    Public Class ComboBoxEdit
        Inherits ButtonEdit
        Public Event SelectedIndexChanged As EventHandler

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property Combo As ComboBox
            Get
                Return Inner
            End Get
        End Property

        Protected Overrides Function CreateInner() As Control
            Dim c As New ComboBox
            AddHandler c.TextChanged, Sub(s, e) UserChanged()
            AddHandler c.SelectedIndexChanged, Sub(s, e)
                                                   UserChanged()
                                                   If Not Busy Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                                               End Sub
            AddHandler c.KeyPress, Sub(s, e)
                                       If Properties.CharacterCasing = CharacterCasing.Upper Then e.KeyChar = Char.ToUpper(e.KeyChar)
                                       If Properties.CharacterCasing = CharacterCasing.Lower Then e.KeyChar = Char.ToLower(e.KeyChar)
                                   End Sub
            Return c
        End Function

        Protected Overrides Function ReadValue() As Object
            Return If(Combo.SelectedIndex >= 0 AndAlso Combo.Text = Convert.ToString(Combo.SelectedItem), Combo.SelectedItem, Combo.Text)
        End Function

        Protected Overrides Sub ShowValue()
            Dim i = Properties.Items.IndexOf(EditValue)
            If i < 0 Then i = Properties.Items.FindIndex(Function(x) KeyEquals(x, EditValue))
            If i >= 0 AndAlso i < Combo.Items.Count Then Combo.SelectedIndex = i : Return
            If Combo.DropDownStyle = ComboBoxStyle.DropDownList Then Combo.SelectedIndex = -1 Else Combo.SelectedIndex = -1 : Combo.Text = FormatValue(EditValue)
        End Sub

        Friend Overrides Sub Sync()
            MyBase.Sync()
            Busy = True
            Try
                Combo.DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
                Combo.Items.Clear()
                For Each o In Properties.Items
                    Combo.Items.Add(o)
                Next
                If Properties.DropDownRows > 0 Then Combo.MaxDropDownItems = Properties.DropDownRows
                Combo.MaxLength = Properties.MaxLength
                Combo.Enabled = Not Properties.ReadOnly
                ShowValue()
            Finally
                Busy = False
            End Try
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property
    End Class

    Public Class CheckedComboBoxEdit
        Inherits ButtonEdit
        Private _drop As ToolStripDropDown
        Private _list As CheckedListBox

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit
        End Function

        Friend Overrides Sub Sync()
            MyBase.Sync()
            Box.ReadOnly = True
            If Not Busy Then EditValue = Join()
        End Sub

        Private Function Join() As String
            Return String.Join(", ", Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) Convert.ToString(i.Value)))
        End Function

        ' Any button (and Alt+Down / F4) opens a checked list of the items.
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then ShowPopup()
        End Sub

        Public Overrides Sub PerformClick(button As EditorButton)
            ShowPopup()
        End Sub

        Private Sub ShowPopup()
            If _drop Is Nothing Then
                _list = New CheckedListBox With {.CheckOnClick = True, .BorderStyle = BorderStyle.None}
                _drop = New ToolStripDropDown With {.Padding = Padding.Empty}
                _drop.Items.Add(New ToolStripControlHost(_list) With {.AutoSize = False})
                AddHandler _drop.Closed, Sub(s, e)
                                             For i = 0 To Math.Min(_list.Items.Count, Properties.Items.Count) - 1
                                                 Properties.Items(i).CheckState = _list.GetItemCheckState(i)
                                             Next
                                             EditValue = Join()
                                         End Sub
            End If
            _list.Items.Clear()
            For Each i In Properties.Items
                _list.Items.Add(If(i.Description, Convert.ToString(i.Value)), i.CheckState)
            Next
            _list.Size = New Size(Width, Math.Min(200, Math.Max(1, _list.Items.Count) * _list.ItemHeight + 6))
            _drop.Items(0).Size = _list.Size
            _drop.Show(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class LookUpEdit
        Inherits ButtonEdit
        Private _rows As IList, _ver As Integer = -1

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property Combo As ComboBox
            Get
                Return Inner
            End Get
        End Property

        Protected Overrides Function CreateInner() As Control
            Dim c As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
            AddHandler c.SelectedIndexChanged, Sub(s, e) UserChanged()
            AddHandler c.DropDown, Sub(s, e) If _ver <> Properties.Version Then EditValue = EditValue
            Return c
        End Function

        Friend Overrides Sub Sync()
            MyBase.Sync()
            _ver = -1
            If Properties.DropDownRows > 0 Then Combo.MaxDropDownItems = Properties.DropDownRows
            Combo.Enabled = Not Properties.ReadOnly
            Busy = True
            Try
                ShowValue()
            Finally
                Busy = False
            End Try
        End Sub

        ' The list is refilled from the data source when it has changed since the last fill.
        Protected Overrides Sub ShowValue()
            If _ver <> Properties.Version Then
                _ver = Properties.Version
                _rows = Properties.Rows()
                Combo.Items.Clear()
                If _rows IsNot Nothing Then Combo.Items.AddRange(_rows.Cast(Of Object).Select(Function(r) CObj(Properties.DisplayText(r))).ToArray())
            End If
            Dim i = ItemIndex
            If i < Combo.Items.Count Then Combo.SelectedIndex = i
        End Sub

        Protected Overrides Function ReadValue() As Object
            Dim i = Combo.SelectedIndex
            If _rows Is Nothing OrElse i < 0 OrElse i >= _rows.Count Then Return Nothing
            Return Properties.KeyOf(_rows(i))
        End Function

        Protected Overrides Function Coerce(v As Object) As Object
            Return v
        End Function

        Public Property ItemIndex As Integer
            Get
                Return Properties.IndexOfKey(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(_rows IsNot Nothing AndAlso value >= 0 AndAlso value < _rows.Count, Properties.KeyOf(_rows(value)), Nothing)
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits BaseEdit
        Public Event CheckedChanged As EventHandler

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        Protected Overrides Function CreateInner() As Control
            Dim c As New CheckBox
            AddHandler c.CheckedChanged, Sub(s, e) UserChanged()
            Return c
        End Function

        Protected Overrides Function Coerce(v As Object) As Object
            If IsNull(v) Then Return False
            If TypeOf v Is Boolean Then Return v
            If TypeOf v Is String Then Return CStr(v).Trim().ToUpper() Like "[TS1]*"
            Return ToDec(v) <> 0
        End Function

        Protected Overrides Sub ShowValue()
            DirectCast(Inner, CheckBox).Checked = CBool(EditValue)
        End Sub

        Protected Overrides Function ReadValue() As Object
            Return DirectCast(Inner, CheckBox).Checked
        End Function

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub

        Friend Overrides Sub Sync()
            MyBase.Sync()
            If Properties.Caption IsNot Nothing Then Inner.Text = Properties.Caption
            Inner.Enabled = Not Properties.ReadOnly
        End Sub

        Public Property Checked As Boolean
            Get
                Return CBool(Coerce(EditValue))
            End Get
            Set(value As Boolean)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class RadioGroup
        Inherits BaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Private ReadOnly _rbs As New List(Of RadioButton)
        Private _index As Integer = -1

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function

        Protected Overrides Function CreateInner() As Control
            Dim p As New Panel
            AddHandler p.Resize, Sub(s, e) Arrange()
            Return p
        End Function

        Friend Overrides Sub Sync()
            MyBase.Sync()
            Busy = True
            Try
                For Each rb In _rbs
                    Inner.Controls.Remove(rb)
                    rb.Dispose()
                Next
                _rbs.Clear()
                For Each it In Properties.Items
                    Dim rb As New RadioButton With {.Text = it.Description, .Enabled = it.Enabled AndAlso Not Properties.ReadOnly, .AutoCheck = True}
                    AddHandler rb.CheckedChanged, Sub(s, e) Picked(DirectCast(s, RadioButton))
                    Hook(rb)
                    _rbs.Add(rb)
                    Inner.Controls.Add(rb)
                Next
                Arrange()
                ShowValue()
            Finally
                Busy = False
            End Try
        End Sub

        ' Items go in Properties.Columns columns; without it, side by side when the box is wider than tall.
        Private Sub Arrange()
            If _rbs Is Nothing Then Return
            Dim n = _rbs.Count
            If n = 0 Then Return
            Dim cols = Properties.Columns
            If cols <= 0 Then cols = If(Inner.Height >= n * 20 AndAlso Inner.Width < Inner.Height * n, 1, n)
            Dim rows = CInt(Math.Ceiling(n / cols))
            Dim w = Inner.Width \ cols, h = Inner.Height \ rows
            For i = 0 To n - 1
                _rbs(i).SetBounds((i Mod cols) * w + 2, (i \ cols) * h, w - 2, h)
            Next
        End Sub

        Protected Overrides Sub ShowValue()
            Dim i = SelectedIndex
            For j = 0 To _rbs.Count - 1
                _rbs(j).Checked = (j = i)
            Next
        End Sub

        Protected Overrides Function ReadValue() As Object
            Dim i = _rbs.FindIndex(Function(r) r.Checked)
            Return If(i >= 0 AndAlso i < Properties.Items.Count, Properties.Items(i).Value, Nothing)
        End Function

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Dim rb = _rbs.FirstOrDefault(Function(r) r.Checked)
            If rb IsNot Nothing AndAlso Not rb.Focused Then rb.Focus() Else MyBase.OnGotFocus(e)
        End Sub

        ' The item clicked or set is kept by its place, so items sharing a value stay apart.
        Private Sub Picked(rb As RadioButton)
            If Busy OrElse Not rb.Checked Then Return
            Dim antes = SelectedIndex, v = EditValue
            _index = _rbs.IndexOf(rb)
            UserChanged()
            If Same(v, EditValue) AndAlso antes <> _index Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Private Shared Function Holds(itemValue As Object, v As Object) As Boolean
            Return Same(itemValue, v) OrElse (Not IsNull(v) AndAlso KeyEquals(itemValue, v))
        End Function

        Public Property SelectedIndex As Integer
            Get
                Dim v = EditValue
                If _index >= 0 AndAlso _index < Properties.Items.Count AndAlso Holds(Properties.Items(_index).Value, v) Then Return _index
                Return Properties.Items.FindIndex(Function(it) Holds(it.Value, v))
            End Get
            Set(value As Integer)
                Dim antes = SelectedIndex, v = EditValue
                _index = value
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
                If Same(v, EditValue) AndAlso antes <> SelectedIndex Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class ProgressBarControl
        Inherits BaseEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function CreateItem() As RepositoryItem
            Return New RepositoryItemProgressBar
        End Function

        Protected Overrides Function CreateInner() As Control
            Return New ProgressBar
        End Function

        Private ReadOnly Property Bar As ProgressBar
            Get
                Return Inner
            End Get
        End Property

        Friend Overrides Sub Sync()
            MyBase.Sync()
            Bar.Minimum = Properties.Minimum
            Bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            Bar.Step = Properties.Step
            ShowValue()
        End Sub

        Protected Overrides Function Coerce(v As Object) As Object
            Return CInt(Math.Min(Math.Max(ToDec(v), Properties.Minimum), Math.Max(Properties.Minimum, Properties.Maximum)))
        End Function

        Protected Overrides Sub ShowValue()
            Bar.Value = Math.Min(Math.Max(CInt(EditValue), Bar.Minimum), Bar.Maximum)
        End Sub

        Public Property Position As Integer
            Get
                Return CInt(EditValue)
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property

        Public Sub PerformStep()
            Position += Properties.Step
        End Sub
    End Class
End Namespace
