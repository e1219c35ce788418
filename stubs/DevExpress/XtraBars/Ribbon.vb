' Stand-in for DevExpress WinForms (XtraBars.Ribbon): ribbon as a ToolStrip toolbar over a TabControl of page groups; gallery of image tiles.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon.Gallery

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Below
        Hidden
    End Enum

    Public Enum SearchItemPosition
        [Default]
        OppositePageLocation
    End Enum

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    Public Class RibbonPageGroup
        Private mEnabled As Boolean = True, mVisible As Boolean = True
        Friend Owner As RibbonPage, View As Control
        Public Property Name As String
        Public Property Text As String = ""
        Public ReadOnly Property ItemLinks As New BarItemLinks With {.Changed = Sub() Owner?.Owner?.Rebuild()}

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(value As Boolean)
                mEnabled = value
                If View IsNot Nothing Then View.Enabled = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                If View IsNot Nothing Then View.Visible = value
            End Set
        End Property
    End Class

    Public Class RibbonPage
        Friend Owner As RibbonControl
        Public Property Name As String
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New BarList(Of RibbonPageGroup) With {.Changed = Sub() Owner?.Rebuild()}
    End Class

    Public Class RibbonControl
        Inherits Panel
        Implements ISupportInitialize
        Private mInit As Boolean, mLocation As RibbonQuickAccessToolbarLocation
        Private ReadOnly mBar As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top}
        Private ReadOnly mTabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly mMade As New List(Of BarItem)
        Public ReadOnly Property Items As New BarList(Of BarItem)
        Public ReadOnly Property Pages As New BarList(Of RibbonPage) With {.Changed = AddressOf Rebuild}
        Public ReadOnly Property QuickToolbarItemLinks As New BarItemLinks With {.Changed = AddressOf Rebuild}
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinks With {.Changed = AddressOf Rebuild}
        Public ReadOnly Property RepositoryItems As New BarList(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property MaxItemId As Integer
        Public Property SearchItemPosition As SearchItemPosition
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DefaultBoolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowMoreCommandsButton As DefaultBoolean
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean
        Public Property ShowQatLocationSelector As Boolean = True
        Public Property ShowToolbarCustomizeItem As Boolean = True

        Public Sub New()
            Dock = DockStyle.Top
            Height = 140
            Controls.Add(mTabs)
            Controls.Add(mBar)
        End Sub

        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
            Get
                Return mLocation
            End Get
            Set(value As RibbonQuickAccessToolbarLocation)
                mLocation = value : Rebuild()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False : Rebuild()
        End Sub

        Friend Sub Rebuild()
            If mInit Then Return
            For Each it In mMade : it.Views.Clear() : Next
            mMade.Clear()
            SuspendLayout()
            mBar.Items.Clear()
            If mLocation <> RibbonQuickAccessToolbarLocation.Hidden Then
                For Each l In QuickToolbarItemLinks : mBar.Items.Add(MakeView(l, False)) : Next
            End If
            For Each l In PageHeaderItemLinks
                Dim v = MakeView(l, False)
                v.Alignment = ToolStripItemAlignment.Right
                mBar.Items.Add(v)
            Next
            mBar.Visible = mBar.Items.Count > 0
            Dim sel = mTabs.SelectedIndex
            Dim old = mTabs.TabPages.Cast(Of TabPage)().ToList()
            mTabs.TabPages.Clear()
            For Each tp In old : tp.Dispose() : Next
            For Each p In Pages
                p.Owner = Me
                Dim tp As New TabPage(p.Text.Replace("&", "&&"))
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                AddHandler flow.Resize, Sub()
                                            For Each c As Control In flow.Controls : c.Height = Math.Max(40, flow.Height - SystemInformation.HorizontalScrollBarHeight - c.Margin.Vertical) : Next
                                        End Sub
                For Each g In p.Groups
                    g.Owner = p
                    flow.Controls.Add(MakeGroup(g))
                Next
                tp.Controls.Add(flow)
                mTabs.TabPages.Add(tp)
            Next
            If sel >= 0 AndAlso sel < mTabs.TabCount Then mTabs.SelectedIndex = sel
            ResumeLayout()
        End Sub

        Private Function MakeGroup(g As RibbonPageGroup) As Control
            Dim ts As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = False, .AutoSize = False}
            For Each l In g.ItemLinks
                If l.BeginGroup AndAlso ts.Items.Count > 0 Then ts.Items.Add(New ToolStripSeparator)
                ts.Items.Add(MakeView(l, True))
            Next
            Dim lb As New Label With {.Text = g.Text.Replace("&", "&&"), .Dock = DockStyle.Bottom, .Height = 16, .TextAlign = ContentAlignment.MiddleCenter, .ForeColor = SystemColors.GrayText}
            Dim pnl As New Panel With {.BorderStyle = BorderStyle.FixedSingle, .Margin = New Padding(1, 1, 3, 1), .Enabled = g.Enabled, .Visible = g.Visible, .Height = 90}
            pnl.Controls.Add(ts)
            pnl.Controls.Add(lb)
            pnl.Width = Math.Max(ts.GetPreferredSize(Size.Empty).Width, TextRenderer.MeasureText(lb.Text, lb.Font).Width + 8) + 4
            g.View = pnl
            Return pnl
        End Function

        Private Function MakeView(l As BarItemLink, inGroup As Boolean) As ToolStripItem
            Dim it = l.Item, v As ToolStripItem
            If TypeOf it Is BarSubItem Then
                Dim dd As New ToolStripDropDownButton
                AddSub(dd.DropDownItems, DirectCast(it, BarSubItem))
                v = dd
            ElseIf TypeOf it Is BarEditItem Then
                v = New ToolStripLabel
            Else
                v = New ToolStripButton
                AddHandler v.Click, Sub() it.OnClick(l)
            End If
            Prepare(v, it, inGroup)
            Return v
        End Function

        Private Sub AddSub(col As ToolStripItemCollection, s As BarSubItem)
            For Each p In s.LinksPersistInfo
                Dim mi As New ToolStripMenuItem, it = p.Item
                If TypeOf it Is BarSubItem Then
                    AddSub(mi.DropDownItems, DirectCast(it, BarSubItem))
                Else
                    AddHandler mi.Click, Sub() it.OnClick(New BarItemLink(it))
                End If
                Prepare(mi, it, False)
                col.Add(mi)
            Next
        End Sub

        Private Sub Prepare(v As ToolStripItem, it As BarItem, inGroup As Boolean)
            v.Image = it.ImageOptions.Image
            v.ToolTipText = it.Caption
            If inGroup AndAlso (it.RibbonStyle And RibbonItemStyles.Large) <> 0 Then
                v.TextImageRelation = TextImageRelation.ImageAboveText
                v.ImageScaling = ToolStripItemImageScaling.None
            ElseIf it.RibbonStyle = RibbonItemStyles.SmallWithoutText AndAlso v.Image IsNot Nothing Then
                v.DisplayStyle = ToolStripItemDisplayStyle.Image
            End If
            it.Views.Add(v)
            If Not mMade.Contains(it) Then mMade.Add(it)
            it.Sync()
        End Sub
    End Class

    Public Delegate Sub GalleryItemClickEventHandler(sender As Object, e As GalleryItemClickEventArgs)

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As GalleryItem
        Public Sub New(item As GalleryItem)
            Me.Item = item
        End Sub
    End Class

    Public Class GalleryItem
        Private mChecked As Boolean
        Friend Tile As Control
        Public Property Image As Image
        Public Property Caption As String
        Public Property Visible As Boolean = True

        Public Sub New(image As Image, caption As String, description As String)
            Me.Image = image : Me.Caption = caption
        End Sub

        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(value As Boolean)
                mChecked = value
                If Tile IsNot Nothing Then Tile.BackColor = If(value, SystemColors.Highlight, Color.Transparent)
            End Set
        End Property
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String = ""
        Public ReadOnly Property Items As New BarList(Of GalleryItem)
    End Class

    Public Class GalleryControl
        Inherits Panel
        Implements ISupportInitialize
        Friend Client As GalleryControlClient
        Friend ReadOnly CaptionLabel As New Label With {.Dock = DockStyle.Top, .Height = 24, .Visible = False}
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Gallery As GalleryControlGallery

        Public Sub New()
            Gallery = New GalleryControlGallery(Me)
            Controls.Add(CaptionLabel)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Gallery.Rebuild()
        End Sub
    End Class

    Public Class GalleryControlClient
        Inherits FlowLayoutPanel
        Private mOwner As GalleryControl

        Public Property GalleryControl As GalleryControl
            Get
                Return mOwner
            End Get
            Set(value As GalleryControl)
                mOwner = value
                If value Is Nothing Then Return
                value.Client = Me
                Dock = DockStyle.Fill : AutoScroll = True
                BringToFront()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon.Gallery

    Public Enum ItemCheckMode
        None
        Multiple
    End Enum

    Public Class GalleryAppearances
        Public ReadOnly Property FilterPanelCaption As New AppearanceObject
    End Class

    Public Class StandaloneGallery
        Private ReadOnly mOwner As GalleryControl
        Private mSize As New Size(120, 90), mShowText As Boolean, mFilter As String = ""
        Public Event ItemDoubleClick As GalleryItemClickEventHandler
        Public ReadOnly Property Groups As New BarList(Of GalleryItemGroup) With {.Changed = AddressOf Rebuild}
        Public ReadOnly Property Appearance As New GalleryAppearances
        Public Property ItemCheckMode As ItemCheckMode
        Public Property ItemImageLayout As DevExpress.Utils.Drawing.ImageLayoutMode

        Friend Sub New(owner As GalleryControl)
            mOwner = owner
        End Sub

        Public Property ImageSize As Size
            Get
                Return mSize
            End Get
            Set(value As Size)
                mSize = value : Rebuild()
            End Set
        End Property

        Public Property ShowItemText As Boolean
            Get
                Return mShowText
            End Get
            Set(value As Boolean)
                mShowText = value : Rebuild()
            End Set
        End Property

        Public Property FilterCaption As String
            Get
                Return mFilter
            End Get
            Set(value As String)
                mFilter = If(value, "")
                Dim lb = mOwner.CaptionLabel, ap = Appearance.FilterPanelCaption
                lb.Text = mFilter
                lb.Visible = mFilter.Trim() <> ""
                If ap.Options.UseFont Then lb.Font = ap.Font
                If ap.Options.UseForeColor Then lb.ForeColor = ap.ForeColor
            End Set
        End Property

        Public Function GetCheckedItems() As List(Of GalleryItem)
            Return Groups.SelectMany(Function(g) g.Items).Where(Function(i) i.Checked).ToList()
        End Function

        Friend Sub Rebuild()
            Dim host = mOwner.Client
            If host Is Nothing Then
                host = New GalleryControlClient
                mOwner.Controls.Add(host)
                host.GalleryControl = mOwner
            End If
            host.SuspendLayout()
            For Each c In host.Controls.Cast(Of Control)().ToList() : c.Dispose() : Next
            For Each g In Groups
                g.Items.Changed = AddressOf Rebuild
                Dim h As New Label With {.Text = g.Caption, .AutoSize = True, .Font = New Font(host.Font, FontStyle.Bold)}
                host.Controls.Add(h)
                host.SetFlowBreak(h, True)
                Dim last As Control = h
                For Each it In g.Items
                    last = MakeTile(it)
                    host.Controls.Add(last)
                Next
                host.SetFlowBreak(last, True)
            Next
            host.ResumeLayout()
        End Sub

        Private Function MakeTile(it As GalleryItem) As Control
            Dim tile As New Panel With {.Size = New Size(mSize.Width + 8, mSize.Height + 8 + If(mShowText, 18, 0)), .Padding = New Padding(4), .Visible = it.Visible}
            Dim pb As New PictureBox With {.Dock = DockStyle.Fill, .Image = it.Image,
                .SizeMode = If(ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Stretch, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Zoom)}
            tile.Controls.Add(pb)
            If mShowText Then tile.Controls.Add(New Label With {.Text = it.Caption, .Dock = DockStyle.Bottom, .Height = 18, .TextAlign = ContentAlignment.MiddleCenter})
            For Each c As Control In tile.Controls.Cast(Of Control)().Concat({tile})
                AddHandler c.Click, Sub() If ItemCheckMode = ItemCheckMode.Multiple Then it.Checked = Not it.Checked
                AddHandler c.DoubleClick, Sub() RaiseEvent ItemDoubleClick(Me, New GalleryItemClickEventArgs(it))
            Next
            it.Tile = tile
            it.Checked = it.Checked
            Return tile
        End Function
    End Class

    Public Class GalleryControlGallery
        Inherits StandaloneGallery
        Friend Sub New(owner As GalleryControl)
            MyBase.New(owner)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon.Internal
    Public Class RepositoryItemRibbonSearchEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
    End Class
End Namespace
