' Stand-in for DevExpress WinForms (XtraEditors tiles): a tile control that shows its items as flat buttons in a flow.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Enum TileItemSize
        [Default]
        Medium
        Wide
        Large
    End Enum

    Public Enum TileItemContentAlignment
        [Default]
        TopCenter
        MiddleCenter
        BottomCenter
    End Enum

    Public Enum TileItemCheckMode
        None
        [Single]
    End Enum

    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Selected As New AppearanceObject
    End Class

    Public Class TileItemElementImageOptions
        Public Property SvgImage As Svg.SvgImage
        Public Property ImageAlignment As TileItemContentAlignment
    End Class

    Public Class TileItemElement
        Public Property Text As String = ""
        Public Property TextAlignment As TileItemContentAlignment
        Public ReadOnly Property ImageOptions As New TileItemElementImageOptions
    End Class

    Public Class TileItemEventArgs
        Inherits EventArgs
        Public Property Item As TileItem
    End Class

    Public Delegate Sub TileItemClickEventHandler(sender As Object, e As TileItemEventArgs)

    Public Class TileItem
        Inherits Component
        Friend Control As TileControl
        Private _vis As Boolean = True, _chk As Boolean
        Public Event ItemClick As TileItemClickEventHandler
        Public Property Id As Integer
        Public Property Name As String
        Public Property Tag As Object
        Public Property ItemSize As TileItemSize
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public ReadOnly Property Elements As New ItemCollection(Of TileItemElement)(Sub() Control?.Build())

        Public Property Text As String
            Get
                Return If(Elements.Count > 0, Elements(0).Text, "")
            End Get
            Set(value As String)
                If Elements.Count = 0 Then Elements.Add(New TileItemElement)
                Elements(0).Text = value
                Control?.Build()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _vis
            End Get
            Set(value As Boolean)
                _vis = value
                Control?.Build()
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return _chk
            End Get
            Set(value As Boolean)
                _chk = value
                Control?.Build()
            End Set
        End Property

        Friend Sub PerformClick()
            Dim e As New TileItemEventArgs With {.Item = Me}
            RaiseEvent ItemClick(Me, e)
            Control?.RaiseItemClick(e)
        End Sub
    End Class

    Public Class TileGroup
        Inherits Component
        Friend Control As TileControl
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Items As New ItemCollection(Of TileItem)(Sub() Control?.Build())
    End Class

    Public Class TileControlOptionsAdaptiveLayout
        Public Property ItemMinSize As Size
    End Class

    Public Class TileControlOptionsLayout
        Public Property RestoreTileContent As Boolean
    End Class

    Public Class TileControl
        Inherits FlowLayoutPanel
        Public Event ItemClick As TileItemClickEventHandler
        Private _built As Boolean
        Public ReadOnly Property Groups As ItemCollection(Of TileGroup)
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public ReadOnly Property AppearanceText As New AppearanceObject
        Public ReadOnly Property OptionsAdaptiveLayout As New TileControlOptionsAdaptiveLayout
        Public ReadOnly Property OptionsLayout As New TileControlOptionsLayout
        Public Property AllowDrag As Boolean
        Public Property AllowItemHover As Boolean
        Public Property AllowSelectedItem As Boolean
        Public Property ItemCheckMode As TileItemCheckMode
        Public Property ColumnCount As Integer
        Public Property IndentBetweenItems As Integer = 8
        Public Property ItemSize As Integer = 120
        Public Property MaxId As Integer
        Public Property Orientation As Orientation = Orientation.Horizontal

        Public Sub New()
            Groups = New ItemCollection(Of TileGroup)(AddressOf Build)
            AutoScroll = True
        End Sub

        Friend Sub RaiseItemClick(e As TileItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _built = True
            Build()
        End Sub

        ' One flat button per visible item, sized by the item's tile size.
        Friend Sub Build()
            If Not _built Then Return
            SuspendLayout()
            While Controls.Count > 0
                Controls(0).Dispose()
            End While
            FlowDirection = If(Orientation = Orientation.Vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)
            Dim s = ItemSize, gap = IndentBetweenItems
            For Each g In Groups
                g.Control = Me
                For Each it In g.Items
                    it.Control = Me
                    If Not it.Visible Then Continue For
                    Dim w = If(it.ItemSize = TileItemSize.Wide OrElse it.ItemSize = TileItemSize.Large, s * 2 + gap, s)
                    Dim h = If(it.ItemSize = TileItemSize.Large, s * 2 + gap, s)
                    Dim b As New Button With {.Text = String.Join(Environment.NewLine, it.Elements.Select(Function(x) x.Text)), .Size = New Size(w, h),
                        .Margin = New Padding(gap \ 2), .FlatStyle = FlatStyle.Flat, .Tag = it, .TextAlign = ContentAlignment.BottomCenter}
                    Look.Apply(AppearanceText, b, True)
                    Look.Apply(AppearanceItem.Normal, b, True)
                    Look.Apply(it.AppearanceItem.Normal, b, True)
                    If Not AppearanceItem.Normal.BorderColor.IsEmpty Then b.FlatAppearance.BorderColor = AppearanceItem.Normal.BorderColor
                    If it.Checked Then b.FlatAppearance.BorderSize = 3
                    AddHandler b.Click, Sub(o, e) DirectCast(DirectCast(o, Button).Tag, TileItem).PerformClick()
                    Controls.Add(b)
                Next
            Next
            ResumeLayout()
        End Sub
    End Class
End Namespace
