' Stand-in for DevExpress WinForms (DevExpress.Data, DevExpress.Drawing): column/summary enums, mask kinds, fonts and margins.
Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum

    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        [DateTime]
        [String]
        [Boolean]
        [Object]
    End Enum
End Namespace

Namespace DevExpress.Data.Mask
    Public Class RegExpMaskManager
    End Class

    Public Class DateTimeMaskManager
    End Class
End Namespace

Namespace DevExpress.Drawing
    <Flags>
    Public Enum DXFontStyle
        Regular = 0
        Bold = 1
        Italic = 2
        Underline = 4
        Strikeout = 8
    End Enum

    Public Enum DXGraphicsUnit
        World
        Display
        Pixel
        Point
        Inch
        Document
        Millimeter
    End Enum

    Public Class DXFontAdditionalProperty
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
        Public Sub New(name As String, value As Object)
            Me.Name = name : Me.Value = value
        End Sub
    End Class

    Public Class DXFont
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public ReadOnly Property Style As DXFontStyle
        Public ReadOnly Property Unit As DXGraphicsUnit

        Public Sub New(name As String, size As Single, Optional style As DXFontStyle = DXFontStyle.Regular, Optional unit As DXGraphicsUnit = DXGraphicsUnit.Point, Optional additionalProperties As DXFontAdditionalProperty() = Nothing)
            Me.Name = name : Me.Size = size : Me.Style = style : Me.Unit = unit
        End Sub
    End Class

    Public Class DXMargins
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class
End Namespace

Namespace DevExpress.Drawing.Printing
    Public Enum DXPaperKind
        Custom = 0
        Letter = 1
        A4 = 9
    End Enum
End Namespace
