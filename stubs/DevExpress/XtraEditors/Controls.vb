' Stand-in for DevExpress WinForms (XtraEditors.Controls, Mask, ButtonPanel): editor buttons, list items, columns, enums.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    ' A list that tells its owner when it changes.
    Public Class ItemCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly _changed As Action

        Public Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Sub AddRange(list As IEnumerable(Of T))
            For Each i In list
                Items.Add(i)
            Next
            OnChanged()
        End Sub

        Friend Function FindIndex(match As Predicate(Of T)) As Integer
            For i = 0 To Count - 1
                If match(Me(i)) Then Return i
            Next
            Return -1
        End Function

        Protected Sub OnChanged()
            _changed?.Invoke()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
    End Class

    Public Enum ButtonPredefines
        Ellipsis
        Delete
        Plus
        Down
        Up
        Combo
        DropDown
        Clear
        Glyph
        DownFocused
    End Enum

    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
        DarkSkin
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Class EditorButtonImageOptions
        Public Property SvgImage As Svg.SvgImage
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    Public Class EditorButton
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Friend IsLeft As Boolean
        Public Property Tag As Object
        Public Property ToolTip As String
        Public Property ImageOptions As New EditorButtonImageOptions

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As Object, appearance As Object, appearanceHovered As Object,
                       appearancePressed As Object, appearanceDisabled As Object, toolTip As String, tag As Object, superTip As Object, toolTipAnchor As Object)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.IsLeft = isLeft
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.ToolTip = toolTip
            Me.Tag = tag
        End Sub

        ' Text shown on the button when it has no caption.
        Friend ReadOnly Property Symbol As String
            Get
                Select Case Kind
                    Case ButtonPredefines.Ellipsis : Return "..."
                    Case ButtonPredefines.Delete, ButtonPredefines.Clear : Return "X"
                    Case ButtonPredefines.Plus : Return "+"
                    Case ButtonPredefines.Up : Return "^"
                    Case ButtonPredefines.Glyph : Return ""
                    Case Else : Return "v"
                End Select
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits ItemCollection(Of EditorButton)

        Public Sub New()
            MyBase.New(Nothing)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits ItemCollection(Of RadioGroupItem)

        Public Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As Object, formatString As String, visible As Boolean,
                       alignment As Object, Optional sortOrder As Object = Nothing, Optional allowSort As Object = Nothing)
            Me.New(fieldName, caption)
            Me.Width = width
            Me.FormatString = formatString
            Me.Visible = visible
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits ItemCollection(Of LookUpColumnInfo)

        Public Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
    End Class

    Public Class ComboBoxItemCollection
        Inherits ItemCollection(Of Object)

        Public Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
    End Class

    Public Class CheckedListBoxItem
        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState
        Public Property Enabled As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(value As Object, Optional description As String = Nothing, Optional checkState As CheckState = CheckState.Unchecked)
            Me.Value = value
            Me.Description = description
            Me.CheckState = checkState
        End Sub
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits ItemCollection(Of CheckedListBoxItem)

        Public Sub New(changed As Action)
            MyBase.New(changed)
        End Sub

        Public Overloads Sub Add(value As Object)
            If TypeOf value Is CheckedListBoxItem Then MyBase.Add(value) Else MyBase.Add(New CheckedListBoxItem(value))
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.ButtonPanel
    Public Interface IBaseButton
        ReadOnly Property Properties As ButtonProperties
    End Interface

    ' What a header button shows; changes are passed to the control that draws it.
    Public Class ButtonProperties
        Friend Changed As Action
        Private _cap As String, _vis As Boolean = True, _en As Boolean = True
        Public Property Tag As Object
        Public Property Checked As Boolean
        Public Property ToolTip As String
        Public Property ShowFocusRectangle As DefaultBoolean
        Public Property ImageOptions As New ButtonsPanelControl.ButtonImageOptions

        Public Property Caption As String
            Get
                Return _cap
            End Get
            Set(value As String)
                _cap = value
                Changed?.Invoke()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _vis
            End Get
            Set(value As Boolean)
                _vis = value
                Changed?.Invoke()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _en
            End Get
            Set(value As Boolean)
                _en = value
                Changed?.Invoke()
            End Set
        End Property
    End Class

    Public Class BaseButtonCollection
        Inherits Controls.ItemCollection(Of IBaseButton)

        Public Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ButtonsPanelControl
    Public Class ButtonImageOptions
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
    End Class

    Public Class GroupBoxButton
        Implements ButtonPanel.IBaseButton
        Public ReadOnly Property Properties As New ButtonPanel.ButtonProperties Implements ButtonPanel.IBaseButton.Properties

        Public Sub New()
        End Sub

        Public Sub New(caption As String, useCaption As Boolean, imageOptions As ButtonImageOptions, style As Object, toolTip As String, width As Integer,
                       enabled As Boolean, superTip As Object, useImage As Boolean, checked As Boolean, visible As Boolean, tag As Object, groupIndex As Integer)
            With Properties
                .Caption = caption
                If imageOptions IsNot Nothing Then .ImageOptions = imageOptions
                .ToolTip = toolTip
                .Enabled = enabled
                .Checked = checked
                .Visible = visible
                .Tag = tag
            End With
        End Sub

        Public Property Caption As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Public ReadOnly Property ImageOptions As ButtonImageOptions
            Get
                Return Properties.ImageOptions
            End Get
        End Property
    End Class
End Namespace
