' Stand-in for DevExpress WinForms (XtraSplashScreen, XtraWaitForm, XtraTab, XtraTabbedMdi): wait forms, tab control and MDI manager on WinForms.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraWaitForm
    Public Class WaitForm
        Inherits Form
        Public Sub New()
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            TopMost = True
        End Sub
        Public Overridable Sub SetCaption(caption As String)
        End Sub
        Public Overridable Sub SetDescription(description As String)
        End Sub
    End Class

    Public Class ProgressPanel
        Inherits Control
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property AppearanceDescription As New AppearanceObject
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property ImageHorzOffset As Integer

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x = ImageHorzOffset + 40, fc = AppearanceCaption.Font, fd = AppearanceDescription.Font
            Using p As New Pen(Color.SteelBlue, 3)
                e.Graphics.DrawArc(p, ImageHorzOffset, Height \ 2 - 12, 24, 24, 0, 270)
            End Using
            Dim h = fc.Height + fd.Height, y = (Height - h) \ 2
            TextRenderer.DrawText(e.Graphics, Caption, fc, New Point(x, y), ForeColor)
            TextRenderer.DrawText(e.Graphics, Description, fd, New Point(x, y + fc.Height), ForeColor)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits Component
        Private Shared frm As Form
        Private Shared fio As Threading.Thread

        ' The wait form lives on its own thread with its own message loop, so it paints while the caller is busy.
        ' Returns once the form is on screen.
        Public Shared Sub ShowForm(formType As Type)
            If fio IsNot Nothing Then Throw New InvalidOperationException("Splash form is already displayed.")
            Dim pronto As New Threading.ManualResetEvent(False), erro As Exception = Nothing
            fio = New Threading.Thread(Sub()
                                           Try
                                               frm = CType(Activator.CreateInstance(formType), Form)
                                               AddHandler frm.Shown, Sub() pronto.Set()
                                               Application.Run(frm)
                                           Catch ex As Exception
                                               erro = ex
                                           Finally
                                               pronto.Set()
                                           End Try
                                       End Sub) With {.IsBackground = True}
            fio.SetApartmentState(Threading.ApartmentState.STA)
            fio.Start()
            pronto.WaitOne()
            If erro IsNot Nothing Then CloseForm() : Throw erro
        End Sub

        ' Closes the form on its own thread and returns once that thread has ended (at once if the form was closed already).
        Public Shared Sub CloseForm()
            Dim f = frm, t = fio
            If t Is Nothing Then Return
            Try
                If f IsNot Nothing AndAlso Not f.IsDisposed AndAlso f.IsHandleCreated Then f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
            Catch ex As ObjectDisposedException
            End Try
            t.Join()
            frm = Nothing
            fio = Nothing
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class TabPageImageOptions
        Public Property Image As Image
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private mVisible As Boolean = True
        Friend Owner As XtraTabControl
        Public ReadOnly Property ImageOptions As New TabPageImageOptions

        Public Property PageVisible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                If Owner IsNot Nothing Then Owner.SyncPages()
            End Set
        End Property
    End Class

    Public Class XtraTabPageCollection
        Inherits ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly owner As XtraTabControl

        Friend Sub New(owner As XtraTabControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.Owner = owner
            owner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Item(index).Owner = Nothing
            MyBase.RemoveItem(index)
            owner.SyncPages()
        End Sub
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private wanted As XtraTabPage
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                wanted = value
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value : wanted = Nothing
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                SelectedTabPage = TabPages(value)
            End Set
        End Property

        Friend Sub SyncPages()
            Dim cur = If(wanted, SelectedTabPage)
            MyBase.TabPages.Clear()
            For Each p In TabPages
                If p.PageVisible Then MyBase.TabPages.Add(p)
            Next
            If cur IsNot Nothing AndAlso MyBase.TabPages.Contains(cur) Then SelectedTab = cur : wanted = Nothing
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim h = AppearancePage.Header
            If Not (h.Options.UseFont OrElse h.Options.UseForeColor) Then Return
            DrawMode = TabDrawMode.OwnerDrawFixed
            SizeMode = TabSizeMode.Fixed
            Dim w = 60
            For Each p In TabPages
                w = Math.Max(w, TextRenderer.MeasureText(p.Text, h.Font).Width + 16)
            Next
            ItemSize = New Size(w, h.Font.Height + 8)
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim h = AppearancePage.Header
            TextRenderer.DrawText(e.Graphics, MyBase.TabPages(e.Index).Text, h.Font, e.Bounds, If(h.Options.UseForeColor, h.ForeColor, ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            MyBase.OnDrawItem(e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTabbedMdi
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize
        Private mParent As Form

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property MdiParent As Form
            Get
                Return mParent
            End Get
            Set(value As Form)
                mParent = value
                If value IsNot Nothing Then value.IsMdiContainer = True
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
