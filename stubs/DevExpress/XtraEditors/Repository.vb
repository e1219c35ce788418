' Stand-in for DevExpress WinForms (XtraEditors.Repository): editor settings holders, also used as grid/bar column editors.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Friend ReadOnly Owners As New List(Of BaseEdit)
        Private _ro As Boolean
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject

        Public Property [ReadOnly] As Boolean
            Get
                Return _ro
            End Get
            Set(value As Boolean)
                _ro = value
                Changed()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub

        Protected Friend Sub Changed()
            For Each o In Owners.ToArray()
                o.Sync()
            Next
        End Sub

        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub

        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        ' A new editor control working on these settings (for grids and bars that host the item).
        Public Overridable Function CreateEditor() As BaseEdit
            Dim e As New TextEdit
            e.SetItem(Me)
            Return e
        End Function

        Protected Function Bind(e As BaseEdit) As BaseEdit
            e.SetItem(Me)
            Return e
        End Function
    End Class

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As Mask.MaskType
    End Class

    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub

        Friend Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _values.TryGetValue(name, v)
            Return v
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _max As Integer, _case As CharacterCasing, _pwd As Char
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property MaskSettings As New MaskSettings
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property NullText As String = ""

        Public Property MaxLength As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value
                Changed()
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _case
            End Get
            Set(value As CharacterCasing)
                _case = value
                Changed()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _pwd
            End Get
            Set(value As Char)
                _pwd = value
                Changed()
            End Set
        End Property

        ' The edit mask as a .NET format string (from Mask.EditMask or MaskSettings "mask").
        Friend Function MaskText() As String
            Dim m = Mask.EditMask
            If m = "" Then m = Convert.ToString(MaskSettings.Get("mask"))
            Return m
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New TextEdit)
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New MemoEdit)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles
        Public Event ButtonClick As ButtonPressedEventHandler
        Public ReadOnly Property Buttons As New EditorButtonCollection

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value
                Changed()
            End Set
        End Property

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New ButtonEdit)
        End Function
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property DropDownRows As Integer = 7
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New CalcEdit)
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New SpinEdit)
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property AllowNullInput As DefaultBoolean

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New DateEdit)
        End Function
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New ComboBoxItemCollection(AddressOf Changed)

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New ComboBoxEdit)
        End Function
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New CheckedListBoxItemCollection(AddressOf Changed)

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New CheckedComboBoxEdit)
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemPopupBase
        Private _dataSource As Object, _displayMember As String = "", _valueMember As String = ""
        Private _bindingList As IBindingList
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection(Nothing)
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf ListChanged
                _dataSource = value
                _bindingList = TryCast(Rows(), IBindingList)
                If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf ListChanged
                Version += 1
                Changed()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = value
                Version += 1
                Changed()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = value
                Version += 1
                Changed()
            End Set
        End Property

        Friend Version As Integer

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            Version += 1
        End Sub

        Friend Function Rows() As IList
            If _dataSource Is Nothing Then Return Nothing
            Return TryCast(ListBindingHelper.GetList(_dataSource), IList)
        End Function

        Friend Shared Function Field(row As Object, name As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(name) Then Return row
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then Return If(drv.Row.Table.Columns.Contains(name), drv.Row(name), Nothing)
            Dim pd = TypeDescriptor.GetProperties(row).Find(name, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(row))
        End Function

        Friend Function KeyOf(row As Object) As Object
            Return Field(row, If(_valueMember <> "", _valueMember, _displayMember))
        End Function

        Friend Function DisplayText(row As Object) As String
            Dim v = Field(row, If(_displayMember <> "", _displayMember, _valueMember))
            Dim c = Columns.FirstOrDefault(Function(x) String.Equals(x.FieldName, _displayMember, StringComparison.OrdinalIgnoreCase))
            If c IsNot Nothing AndAlso c.FormatString <> "" AndAlso TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(c.FormatString, Nothing)
            Return Convert.ToString(v)
        End Function

        Friend Function IndexOfKey(key As Object) As Integer
            Dim l = Rows()
            If l Is Nothing OrElse BaseEdit.IsNull(key) Then Return -1
            For i = 0 To l.Count - 1
                If BaseEdit.KeyEquals(KeyOf(l(i)), key) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New LookUpEdit)
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _cap As String

        Public Property Caption As String
            Get
                Return _cap
            End Get
            Set(value As String)
                _cap = value
                Changed()
            End Set
        End Property

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New CheckEdit)
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection(AddressOf Changed)
        Public Property Columns As Integer

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New RadioGroup)
        End Function
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True
        Public Property ShowTitle As Boolean
        Public Property BorderStyle As BorderStyles

        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New ProgressBarControl)
        End Function
    End Class
End Namespace
