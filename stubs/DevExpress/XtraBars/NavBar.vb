' Stand-in for DevExpress WinForms (XtraNavBar): navigation pane as a panel with the active group's header, link buttons and group switch buttons.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Namespace DevExpress.XtraNavBar

    Public Enum NavBarGroupStyle
        [Default]
        ControlContainer
    End Enum

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public ReadOnly Property Link As NavBarItemLink
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
    End Class

    Public Class NavBarImageOptions
        Public Property SmallImage As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    Public Class NavBarItem
        Inherits Component
        Private mCaption As String = "", mEnabled As Boolean = True, mVisible As Boolean = True
        Friend Nav As NavBarControl
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Property Name As String
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New NavBarImageOptions

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = If(value, "") : Nav?.Rebuild()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(value As Boolean)
                mEnabled = value : Nav?.Rebuild()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value : Nav?.Rebuild()
            End Set
        End Property

        Friend Sub OnClick(link As NavBarItemLink)
            If mEnabled Then RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub

    End Class

    Public Class NavBarItemLink
        Public ReadOnly Property Item As NavBarItem
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits Component
        Private mCaption As String = ""
        Friend Nav As NavBarControl
        Public Property Name As String
        Public Property Expanded As Boolean
        Public Property GroupClientHeight As Integer
        Public Property GroupStyle As NavBarGroupStyle
        Public Property ControlContainer As NavBarGroupControlContainer
        Public Property NavigationPaneVisible As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ItemLinks As New BarList(Of NavBarItemLink) With {.Changed = Sub() Nav?.Rebuild()}

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = If(value, "") : Nav?.Rebuild()
            End Set
        End Property
    End Class

    Public Class NavBarGroupControlContainer
        Inherits Panel
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
        Public Property ShowOverflowButton As Boolean = True
        Public Property ShowOverflowPanel As Boolean = True
        Public Property ShowSplitter As Boolean = True
    End Class

    Public Class NavBarAppearances
        Public ReadOnly Property Button As New AppearanceObject
        Public ReadOnly Property GroupHeader As New AppearanceObject
    End Class

    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize
        Private mInit As Boolean, mActive As NavBarGroup
        Private ReadOnly mHead As New Label With {.Dock = DockStyle.Top, .Height = 28, .Padding = New Padding(6, 0, 0, 0), .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ControlDark, .ForeColor = SystemColors.ControlLightLight}
        Private ReadOnly mList As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Private ReadOnly mTabs As New Panel With {.Dock = DockStyle.Bottom, .Height = 0}
        Public ReadOnly Property Groups As New BarList(Of NavBarGroup) With {.Changed = AddressOf Rebuild}
        Public ReadOnly Property Items As New BarList(Of NavBarItem) With {.Changed = AddressOf Rebuild}
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        Public ReadOnly Property Appearance As New NavBarAppearances
        Public Property View As ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator
        Public Property NavigationPaneMaxVisibleGroups As Integer = -1
        Public Property ShowIcons As DefaultBoolean

        Public Sub New()
            Controls.Add(mList)
            Controls.Add(mTabs)
            Controls.Add(mHead)
        End Sub

        Public Property ActiveGroup As NavBarGroup
            Get
                Return If(mActive, Groups.FirstOrDefault())
            End Get
            Set(value As NavBarGroup)
                mActive = value : Rebuild()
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
            Dim g = ActiveGroup
            SuspendLayout()
            For Each it In Items : it.Nav = Me : Next
            For Each c In mList.Controls.Cast(Of Control)().ToList() : c.Dispose() : Next
            For Each c In mTabs.Controls.Cast(Of Control)().ToList() : c.Dispose() : Next
            Dim ap = Appearance.GroupHeader
            mHead.Font = If(g IsNot Nothing AndAlso g.Appearance.Options.UseFont, g.Appearance.Font, If(ap.Options.UseFont, ap.Font, New Font(Font, FontStyle.Bold)))
            mHead.Text = If(g?.Caption, "")
            Dim tabs = Groups.Where(Function(x) x.NavigationPaneVisible AndAlso NavigationPaneMaxVisibleGroups <> 0).ToList()
            If tabs.Count > 1 Then
                For Each x In Enumerable.Reverse(tabs)
                    Dim b As New Button With {.Text = x.Caption, .Dock = DockStyle.Top, .Height = 28, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft}
                    If Appearance.Button.Options.UseFont Then b.Font = Appearance.Button.Font
                    AddHandler b.Click, Sub() ActiveGroup = x
                    mTabs.Controls.Add(b)
                Next
            End If
            mTabs.Height = If(tabs.Count > 1, tabs.Count * 28, 0)
            Dim useList = True
            For Each x In Groups
                x.Nav = Me
                For Each l In x.ItemLinks : l.Item.Nav = Me : Next
                Dim cc = x.ControlContainer
                If cc Is Nothing Then Continue For
                Dim show = x Is g AndAlso x.GroupStyle = NavBarGroupStyle.ControlContainer
                cc.Dock = DockStyle.Fill
                If cc.Appearance.Options.UseBackColor Then cc.BackColor = cc.Appearance.BackColor
                cc.Visible = show
                If show Then useList = False : cc.BringToFront()
            Next
            mList.Visible = useList
            If g IsNot Nothing AndAlso useList Then
                For Each l In Enumerable.Reverse(g.ItemLinks.ToList())
                    Dim it = l.Item
                    If Not it.Visible Then Continue For
                    Dim b As New Button With {.Text = it.Caption.Replace("&", "&&"), .Dock = DockStyle.Top, .Height = 30, .Enabled = it.Enabled,
                        .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .Image = If(ShowIcons = DefaultBoolean.False, Nothing, it.ImageOptions.SmallImage),
                        .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText}
                    b.FlatAppearance.BorderSize = 0
                    If it.Appearance.Options.UseFont Then b.Font = it.Appearance.Font
                    If it.Appearance.Options.UseForeColor Then b.ForeColor = it.Appearance.ForeColor
                    AddHandler b.Click, Sub() it.OnClick(l)
                    mList.Controls.Add(b)
                Next
            End If
            mList.BringToFront()
            ResumeLayout()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo
    Public Class StandardSkinNavigationPaneViewInfoRegistrator
        Public Sub New(skinName As String)
        End Sub
    End Class
End Namespace
