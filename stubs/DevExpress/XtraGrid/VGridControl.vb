' Stand-in for DevExpress WinForms (XtraVerticalGrid): VGridControl shows one row per field and one column per record in a DataGridView.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraVerticalGrid
    Public Class VGridAppearanceCollection
        Public ReadOnly Property RowHeaderPanel As New AppearanceObject
    End Class

    Public Class VGridControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .AllowUserToResizeRows = False,
            .RowHeadersVisible = False, .ColumnHeadersVisible = False, .BackgroundColor = SystemColors.Window, .SelectionMode = DataGridViewSelectionMode.CellSelect}
        Private src As Object, cm As CurrencyManager, initing As Boolean, busy As Boolean
        Public ReadOnly Property Rows As New VGridRows(Me)
        Public ReadOnly Property Appearance As New VGridAppearanceCollection
        Public Property RowHeaderWidth As Integer = 100
        Public Property RecordWidth As Integer = 100

        Public Sub New()
            Controls.Add(grid)
            AddHandler grid.CellFormatting, Sub(s, e)
                                             Dim r = If(e.RowIndex < 0, Nothing, TryCast(grid.Rows(e.RowIndex).Tag, BaseRow))
                                             If e.ColumnIndex > 0 AndAlso r IsNot Nothing Then e.Value = GridView.FormatValue(e.Value, r.Properties.Format.FormatString) : e.FormattingApplied = True
                                         End Sub
            AddHandler grid.CellValueChanged, AddressOf Push
            AddHandler grid.DataError, Sub(s, e) e.ThrowException = False
        End Sub
        Public Property DataSource As Object
            Get
                Return src
            End Get
            Set(v As Object)
                src = v : Relayout()
            End Set
        End Property
        Public Sub PostEditor()
            grid.EndEdit()
        End Sub

        Private Function Prop(r As BaseRow) As PropertyDescriptor
            Return If(cm Is Nothing, Nothing, cm.GetItemProperties().Find(r.Properties.FieldName, True))
        End Function
        Private Sub Push(s As Object, e As DataGridViewCellEventArgs)
            If busy OrElse e.ColumnIndex < 1 OrElse e.RowIndex < 0 Then Return
            Dim p = Prop(CType(grid.Rows(e.RowIndex).Tag, BaseRow))
            If p Is Nothing Then Return
            busy = True
            Try
                Dim v = grid(e.ColumnIndex, e.RowIndex).Value
                p.SetValue(cm.List(e.ColumnIndex - 1), If(v Is Nothing, DBNull.Value, v))
            Catch
            End Try
            busy = False
        End Sub
        Private Sub DataChanged(s As Object, e As EventArgs)
            If Not busy Then Relayout()
        End Sub

        Friend Sub Relayout()
            If initing OrElse BindingContext Is Nothing Then Return
            Dim m = If(src Is Nothing, Nothing, TryCast(BindingContext(src), CurrencyManager))
            If m IsNot cm Then
                If cm IsNot Nothing Then RemoveHandler cm.ListChanged, AddressOf DataChanged
                cm = m
                If m IsNot Nothing Then AddHandler m.ListChanged, AddressOf DataChanged
            End If
            busy = True
            grid.Rows.Clear() : grid.Columns.Clear()
            Dim hc = New DataGridViewTextBoxColumn With {.Width = RowHeaderWidth, .ReadOnly = True, .Frozen = True}
            hc.DefaultCellStyle.BackColor = SystemColors.Control
            GridView.Style(hc.DefaultCellStyle, Appearance.RowHeaderPanel)
            grid.Columns.Add(hc)
            Dim n = If(cm Is Nothing, 0, cm.Count)
            For i = 1 To n
                grid.Columns.Add(New DataGridViewTextBoxColumn With {.Width = RecordWidth, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Next
            For Each r In Rows.Where(Function(x) x.Visible)
                Dim gr = grid.Rows(grid.Rows.Add())
                gr.Tag = r
                If r.Height > 0 Then gr.Height = r.Height
                gr.Cells(0).Value = r.Properties.Caption
                GridView.Style(gr.Cells(0).Style, r.AppearanceHeader)
                Dim p = Prop(r)
                For i = 1 To n
                    Dim c = gr.Cells(i)
                    GridView.Style(c.Style, r.Appearance)
                    GridView.Style(c.Style, r.AppearanceCell)
                    If p Is Nothing Then c.ReadOnly = True : Continue For
                    c.ValueType = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                    c.Value = p.GetValue(cm.List(i - 1))
                    c.ReadOnly = p.IsReadOnly OrElse Not r.Properties.AllowEdit OrElse Not r.OptionsRow.AllowFocus
                Next
            Next
            grid.ClearSelection()
            busy = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initing = False : Relayout()
        End Sub
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Relayout()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class VGridRows
        Inherits List(Of BaseRow)
        Private ReadOnly grid As VGridControl
        Friend Sub New(g As VGridControl)
            grid = g
        End Sub
        Public Overloads Sub AddRange(rows As BaseRow())
            For Each r In rows
                r.Grid = grid : Add(r)
            Next
            grid.Relayout()
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BaseRow
            Get
                Return Find(Function(r) r.Name = name)
            End Get
        End Property
    End Class

    Public Class RowProperties
        Friend Row As BaseRow
        Private cap As String = ""
        Public Property FieldName As String = ""
        Public Property AllowEdit As Boolean = True
        Public ReadOnly Property Format As New FormatInfo
        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(v As String)
                cap = v : Row.Changed()
            End Set
        End Property
    End Class
    Public Class VGridOptionsRow
        Public Property AllowFocus As Boolean = True
    End Class

    Public MustInherit Class BaseRow
        Inherits Component
        Friend Grid As VGridControl
        Private vis As Boolean = True
        Public Property Name As String = ""
        Public Property Height As Integer = -1
        Public ReadOnly Property Properties As New RowProperties With {.Row = Me}
        Public ReadOnly Property OptionsRow As New VGridOptionsRow
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public Property Visible As Boolean
            Get
                Return vis
            End Get
            Set(v As Boolean)
                vis = v : Changed()
            End Set
        End Property
        Friend Sub Changed()
            If Grid IsNot Nothing Then Grid.Relayout()
        End Sub
    End Class
    Public Class EditorRow
        Inherits BaseRow
    End Class
End Namespace
