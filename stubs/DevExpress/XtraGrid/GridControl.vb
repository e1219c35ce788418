' Stand-in for DevExpress WinForms (XtraGrid): GridControl, a panel hosting a DataGridView bound to the data source, with an auto-filter row and a summary footer.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize
        Friend ReadOnly Grid As New GridGrid With {.Dock = DockStyle.Fill}
        Private ReadOnly footer As New Panel With {.Dock = DockStyle.Bottom, .Visible = False}
        Private ReadOnly filterBar As New Panel With {.Dock = DockStyle.Top, .Visible = False}
        Private src As Object, mem As String = "", view As BaseView, initing As Boolean, pending As Boolean, editedRow As Integer = -1
        Private cmHooked As CurrencyManager, lastSig As String
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Public Sub New()
            Controls.Add(Grid) : Controls.Add(footer) : Controls.Add(filterBar)
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Grid.CellFormatting, Sub(s, e) If GV IsNot Nothing Then GV.FormatCell(Grid, e)
            AddHandler Grid.CellValueChanged, Sub(s, e) If e.RowIndex >= 0 Then editedRow = e.RowIndex
            AddHandler Grid.RowLeave, Sub(s, e) If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf RowDone)) Else RowDone()
            AddHandler Grid.CurrentCellDirtyStateChanged, Sub(s, e) If TypeOf Grid.CurrentCell Is DataGridViewCheckBoxCell Then Grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
            AddHandler Grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Grid.Scroll, Sub(s, e) Arrange()
            AddHandler Grid.ColumnWidthChanged, Sub(s, e) Arrange()
            AddHandler Grid.SizeChanged, Sub(s, e) Arrange()
            AddHandler footer.Paint, AddressOf PaintFooter
        End Sub

        Public Property DataSource As Object
            Get
                Return src
            End Get
            Set(v As Object)
                src = If(TypeOf v Is DBNull, Nothing, v) : Relayout(True)
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return mem
            End Get
            Set(v As String)
                mem = If(v, "") : Relayout(True)
            End Set
        End Property
        Public Property MainView As BaseView
            Get
                Return view
            End Get
            Set(v As BaseView)
                view = v
                If v IsNot Nothing AndAlso v.GridControl IsNot Me Then v.GridControl = Me
                Relayout(True)
            End Set
        End Property
        Private ReadOnly Property GV As GridView
            Get
                Return TryCast(view, GridView)
            End Get
        End Property
        Public Shadows Function Focus() As Boolean
            Return Grid.Focus()
        End Function
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If view IsNot Nothing Then view.RaiseDoubleClick(e)
        End Sub

        Friend Function Cm() As CurrencyManager
            Return If(src Is Nothing OrElse BindingContext Is Nothing, Nothing, TryCast(BindingContext(src, mem), CurrencyManager))
        End Function
        Private Function Sig() As String
            Dim m = Cm()
            Return If(m Is Nothing, "", String.Join(",", m.GetItemProperties().Cast(Of PropertyDescriptor).Select(Function(p) p.Name)))
        End Function

        Friend Sub Relayout(Optional populate As Boolean = False)
            If initing OrElse GV Is Nothing OrElse GV.Initializing Then Return
            Dim m = Cm()
            If cmHooked IsNot m Then
                If cmHooked IsNot Nothing Then RemoveHandler cmHooked.ListChanged, AddressOf DataChanged
                cmHooked = m
                If m IsNot Nothing Then AddHandler m.ListChanged, AddressOf DataChanged
            End If
            If populate AndAlso m IsNot Nothing AndAlso GV.Columns.Count = 0 Then
                GV.Initializing = True : GV.PopulateColumns() : GV.Initializing = False
            End If
            GV.ApplySortFilter(True)
            If Not IsHandleCreated Then
                Rebuild()
            ElseIf Not pending Then
                pending = True : BeginInvoke(New MethodInvoker(AddressOf Rebuild))
            End If
        End Sub
        Private Sub Rebuild()
            pending = False
            If GV Is Nothing Then Return
            lastSig = Sig()
            Grid.DataSource = Nothing
            GV.BuildColumns(Grid)
            Grid.DataMember = mem
            Grid.DataSource = src
            Dim a = GV.Appearance.FooterPanel
            footer.Visible = GV.OptionsView.ShowFooter
            footer.Font = If(a.Options.UseFont AndAlso a.Font IsNot Nothing, a.Font, Grid.Font)
            footer.ForeColor = If(a.ForeColor.IsEmpty, Grid.ForeColor, a.ForeColor)
            footer.Height = footer.Font.Height + 10
            Dim old = filterBar.Controls.Cast(Of Control).ToDictionary(Function(x) x.Tag, Function(x) x.Text)
            filterBar.Controls.Clear()
            For Each dc As DataGridViewColumn In Grid.Columns
                Dim c = CType(dc.Tag, GridColumn), tb As New TextBox With {.Tag = c}
                If dc.DataPropertyName = "" OrElse Not c.OptionsFilter.AllowAutoFilter OrElse TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit Then Continue For
                If old.ContainsKey(c) Then tb.Text = old(c)
                AddHandler tb.TextChanged, AddressOf AutoFilter
                filterBar.Controls.Add(tb)
            Next
            filterBar.Height = New TextBox().Height
            filterBar.Visible = GV.OptionsView.ShowAutoFilterRow
            Arrange()
        End Sub
        Private Sub Arrange()
            For Each tb As Control In filterBar.Controls
                Dim dc = Grid.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.Tag Is tb.Tag)
                Dim r = If(dc Is Nothing, Rectangle.Empty, Grid.GetColumnDisplayRectangle(dc.Index, False))
                tb.Visible = r.Width > 0
                tb.SetBounds(r.X, 0, r.Width, filterBar.Height)
            Next
            footer.Invalidate()
        End Sub
        Private Sub AutoFilter(s As Object, e As EventArgs)
            If GV Is Nothing Then Return
            GV.AutoFilter = String.Join(" AND ", filterBar.Controls.Cast(Of Control).Where(Function(x) x.Text <> "").Select(
                Function(x) "Convert([" & CType(x.Tag, GridColumn).FieldName & "], 'System.String') LIKE '%" &
                    x.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]") & "%'"))
            GV.ApplySortFilter(False)
        End Sub
        Private Sub RowDone()
            Dim h = editedRow
            editedRow = -1
            If h >= 0 AndAlso GV IsNot Nothing Then GV.RaiseRowUpdated(h)
        End Sub
        Private Sub DataChanged(s As Object, e As ListChangedEventArgs)
            If (e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType >= ListChangedType.PropertyDescriptorAdded) AndAlso Sig() <> lastSig Then Relayout(True)
            footer.Invalidate()
        End Sub

        Private Sub PaintFooter(s As Object, e As PaintEventArgs)
            If GV Is Nothing Then Return
            Dim h = GV.Appearance.FooterPanel.TextOptions.HAlignment.ToString
            Dim fl = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or If(h = "Center", TextFormatFlags.HorizontalCenter, If(h = "Near", TextFormatFlags.Left, TextFormatFlags.Right))
            For Each dc As DataGridViewColumn In Grid.Columns
                Dim c = CType(dc.Tag, GridColumn), r = Grid.GetColumnDisplayRectangle(dc.Index, False)
                If c.Summary.Count = 0 OrElse r.Width = 0 Then Continue For
                Dim t = String.Join(" ", c.Summary.Select(Function(x) GV.SummaryText(x, c)))
                TextRenderer.DrawText(e.Graphics, t, footer.Font, New Rectangle(r.X + 2, 0, r.Width - 4, footer.Height), footer.ForeColor, fl)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initing = False : Relayout(True)
        End Sub
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Relayout(True)
        End Sub
    End Class

    Friend Class GridGrid
        Inherits DataGridView
        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            BackgroundColor = SystemColors.Window
            RowHeadersWidth = 24
            RowTemplate.Height = 22
        End Sub
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Dim v = TryCast(CType(Parent, GridControl).MainView, GridView)
            If keyData = Keys.Enter AndAlso v IsNot Nothing AndAlso v.OptionsNavigation.EnterMoveNextColumn Then Return ProcessTabKey(keyData)
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class
End Namespace
