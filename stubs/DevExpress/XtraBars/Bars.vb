' Stand-in for DevExpress WinForms (XtraBars): bar items, links and click events shown through ToolStrip items.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
    End Class

    ' Collection that tells its owner when its contents change.
    Public Class BarList(Of T)
        Inherits ObjectModel.Collection(Of T)
        Friend Changed As Action
        Public Sub AddRange(items As T())
            For Each i In items : Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : Changed?.Invoke()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : Changed?.Invoke()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : Changed?.Invoke()
        End Sub
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    Public Class BarItem
        Inherits Component
        Private mCaption As String = "", mEnabled As Boolean = True, mVis As BarItemVisibility
        Friend ReadOnly Views As New List(Of ToolStripItem)
        Public Event ItemClick As ItemClickEventHandler
        Public Property Id As Integer
        Public Property Name As String
        Public Property Tag As Object
        Public Property RibbonStyle As RibbonItemStyles
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = If(value, "") : Sync()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(value As Boolean)
                mEnabled = value : Sync()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return mVis
            End Get
            Set(value As BarItemVisibility)
                mVis = value : Sync()
            End Set
        End Property

        Friend Sub Sync()
            Dim t = mCaption.Replace("&", "&&"), breakAt = -1
            For i = 0 To t.Length - 1
                If t(i) = " "c AndAlso (breakAt < 0 OrElse Math.Abs(2 * i - t.Length) < Math.Abs(2 * breakAt - t.Length)) Then breakAt = i
            Next
            For Each v In Views
                ' Large ribbon buttons show their caption on two lines.
                v.Text = If(breakAt >= 0 AndAlso v.TextImageRelation = TextImageRelation.ImageAboveText, t.Substring(0, breakAt) & vbLf & t.Substring(breakAt + 1), t)
                v.Enabled = mEnabled : v.Available = mVis = BarItemVisibility.Always
            Next
        End Sub

        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub

        Friend Sub OnClick(link As BarItemLink)
            If mEnabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property ActAsDropDown As Boolean
    End Class

    Public Class BarButtonGroup
        Inherits BarItem
    End Class

    Public Class BarToggleSwitchItem
        Inherits BarItem
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property CaptionAlignment As DevExpress.Utils.HorzAlignment
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New BarList(Of LinkPersistInfo)
    End Class

    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class BarItemLinks
        Inherits BarList(Of BarItemLink)
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l As New BarItemLink(item) With {.BeginGroup = beginGroup}
            Add(l) : Return l
        End Function
    End Class

    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property Ribbon As RibbonControl
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010
    Public Enum ButtonStyle
        PushButton
    End Enum

    Public Delegate Sub BaseButtonEventHandler(sender As Object, e As BaseButtonEventArgs)

    Public Class BaseButtonEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As DevExpress.XtraEditors.ButtonPanel.IBaseButton
        Public Sub New(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionControlElement
        Inherits Component
    End Class
End Namespace
