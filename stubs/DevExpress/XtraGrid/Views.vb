' Stand-in for DevExpress WinForms (XtraGrid): views that give the GridControl's rows, columns, values, formats and summaries.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowFilterPanelMode
        [Default]
        Never
    End Enum

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle : Me.Row = row
        End Sub
    End Class

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private gc As GridControl
        Friend Initializing As Boolean
        Public Property Name As String = ""
        Public Event DoubleClick As EventHandler
        Public Property GridControl As GridControl
            Get
                Return gc
            End Get
            Set(v As GridControl)
                gc = v
                If v IsNot Nothing AndAlso v.MainView Is Nothing Then v.MainView = Me
            End Set
        End Property
        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub Changed()
            If Not Initializing AndAlso gc IsNot Nothing AndAlso gc.MainView Is Me Then gc.Relayout()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
            If gc IsNot Nothing AndAlso gc.MainView Is Me Then gc.Relayout(True)
        End Sub
        Public Function Focus() As Boolean
            Return gc IsNot Nothing AndAlso gc.Focus()
        End Function
    End Class

    Public MustInherit Class ColumnView
        Inherits BaseView
        Public ReadOnly Property Columns As GridColumnCollection
        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Class GridViewAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
    End Class
    Public Class GridOptionsView
        Friend View As GridView
        Private rah As Boolean
        Public Property RowAutoHeight As Boolean
            Get
                Return rah
            End Get
            Set(v As Boolean)
                rah = v : View.Changed()
            End Set
        End Property
        Public Property AllowCellMerge As Boolean
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowFilterPanelMode As Base.ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
    End Class
    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowSort As Boolean = True
    End Class
    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
    End Class
    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
    End Class
    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class
    Public Class GridOptionsPrint
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
    End Class
    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridView
        Inherits Base.ColumnView
        Private rh As Integer = -1, gcount As Integer, filter As String
        Private ReadOnly evals As New Dictionary(Of String, DataTable)
        Friend AutoFilter As String
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView With {.View = Me}
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property SortInfo As New List(Of GridColumnSortInfo)
        Public ReadOnly Property GroupSummary As New List(Of GridSummaryItem)
        Public ReadOnly Property FormatConditions As New List(Of StyleFormatCondition)
        Public ReadOnly Property FormatRules As New List(Of GridFormatRule)
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property CustomizationFormBounds As Rectangle
        Public Event RowUpdated As EventHandler(Of Base.RowObjectEventArgs)

        Public Property RowHeight As Integer
            Get
                Return rh
            End Get
            Set(v As Integer)
                rh = v : Changed()
            End Set
        End Property
        Public Property GroupCount As Integer
            Get
                Return gcount
            End Get
            Set(v As Integer)
                gcount = v : Changed()
            End Set
        End Property
        Friend Function GroupedColumns() As List(Of GridColumn)
            Return SortInfo.Take(gcount).Select(Function(s) s.Column).ToList()
        End Function
        Public Property ActiveFilterString As String
            Get
                Return If(filter, "")
            End Get
            Set(v As String)
                filter = If(v, "") : ApplySortFilter(False)
            End Set
        End Property

        Private Function Cm() As CurrencyManager
            Return If(GridControl Is Nothing, Nothing, GridControl.Cm())
        End Function
        Private Function Props() As PropertyDescriptorCollection
            Dim m = Cm()
            Return If(m Is Nothing, Nothing, m.GetItemProperties())
        End Function
        Private Function Item(h As Integer) As Object
            Dim m = Cm()
            Return If(m Is Nothing OrElse h < 0 OrElse h >= m.Count, Nothing, m.List(h))
        End Function
        Public ReadOnly Property RowCount As Integer
            Get
                Dim m = Cm()
                Return If(m Is Nothing, 0, m.Count)
            End Get
        End Property
        Public Property FocusedRowHandle As Integer
            Get
                Dim m = Cm()
                Return If(m Is Nothing OrElse m.Count = 0 OrElse m.Position < 0, Integer.MinValue, m.Position)
            End Get
            Set(v As Integer)
                Dim m = Cm()
                If m IsNot Nothing AndAlso v >= 0 AndAlso v < m.Count Then m.Position = v
            End Set
        End Property
        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim it = Item(rowHandle)
            If it Is Nothing Then Return -1
            Dim drv = TryCast(it, DataRowView)
            Dim i = If(drv Is Nothing, -1, drv.Row.Table.Rows.IndexOf(drv.Row))
            Return If(i < 0, rowHandle, i)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            Dim c = TryCast(column, GridColumn)
            Dim f As String = If(c Is Nothing, CStr(column), c.FieldName)
            If c Is Nothing Then c = Columns.ColumnByFieldName(f)
            If c IsNot Nothing AndAlso c.UnboundExpression <> "" Then
                Dim v = Eval(rowHandle, c.UnboundExpression)
                If v Is Nothing OrElse IsDBNull(v) Then Return v
                Select Case c.UnboundType.ToString
                    Case "Integer" : Return CInt(v)
                    Case "Decimal" : Return CDec(v)
                End Select
                Return v
            End If
            Dim it = Item(rowHandle), p = If(it Is Nothing OrElse f = "", Nothing, Props().Find(f, True))
            Return If(p Is Nothing, Nothing, p.GetValue(it))
        End Function
        Friend Function Eval(h As Integer, expr As String) As Object
            Try
                Dim t As DataTable = Nothing
                If Not evals.TryGetValue(expr, t) Then
                    t = New DataTable
                    Dim ps = Props()
                    For Each m As Match In Regex.Matches(expr, "\[([^\]]+)\]|[A-Za-z_]\w*")
                        Dim n = m.Value.Trim("["c, "]"c), p = If(ps Is Nothing, Nothing, ps.Find(n, True))
                        If t.Columns.Contains(n) OrElse (p Is Nothing AndAlso Columns.ColumnByFieldName(n) Is Nothing) Then Continue For
                        t.Columns.Add(n, If(p Is Nothing, GetType(Decimal), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)))
                    Next
                    t.Columns.Add("=", GetType(Object), expr.Replace("==", "="))
                    t.Rows.Add()
                    evals(expr) = t
                End If
                Dim r = t.Rows(0)
                For Each dc As DataColumn In t.Columns
                    If dc.ColumnName <> "=" Then r(dc) = If(GetRowCellValue(h, dc.ColumnName), DBNull.Value)
                Next
                Return r("=")
            Catch
                Return Nothing
            End Try
        End Function

        Public Sub RefreshData()
            evals.Clear()
            Dim m = Cm()
            If m IsNot Nothing Then m.Refresh()
            If GridControl IsNot Nothing Then GridControl.Refresh()
        End Sub
        Public Sub PostEditor()
            If GridControl IsNot Nothing Then GridControl.Grid.EndEdit()
        End Sub
        Public Sub ExpandAllGroups()
        End Sub
        Public Sub CollapseAllGroups()
        End Sub

        Friend Sub PopulateColumns()
            Dim ps = Props()
            If ps Is Nothing Then Return
            For Each p As PropertyDescriptor In ps
                If Not GetType(IList).IsAssignableFrom(p.PropertyType) Then Columns.Add(New GridColumn With {.FieldName = p.Name, .Caption = p.Name, .Name = "col" & p.Name, .VisibleIndex = Columns.Count})
            Next
        End Sub
        Friend Sub ApplySortFilter(sorting As Boolean)
            evals.Clear()
            Dim m = Cm()
            If m Is Nothing Then Return
            Dim ps = m.GetItemProperties()
            Dim s = String.Join(", ", SortInfo.Where(Function(x) x.Column IsNot Nothing AndAlso x.SortOrder <> DevExpress.Data.ColumnSortOrder.None AndAlso ps.Find(x.Column.FieldName, True) IsNot Nothing).
                                      Select(Function(x) ps.Find(x.Column.FieldName, True).Name & If(x.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, " DESC", " ASC")))
            Dim f = If(filter Is Nothing AndAlso AutoFilter Is Nothing, Nothing, String.Join(" AND ", {filter, AutoFilter}.Where(Function(x) x <> "").Select(Function(x) "(" & x.Replace("==", "=") & ")")))
            Try
                If TypeOf m.List Is DataView Then
                    With CType(m.List, DataView)
                        If sorting AndAlso s <> "" AndAlso .Sort <> s Then .Sort = s
                        If f IsNot Nothing AndAlso .RowFilter <> f Then .RowFilter = f
                    End With
                ElseIf TypeOf m.List Is BindingSource Then
                    With CType(m.List, BindingSource)
                        If sorting AndAlso s <> "" AndAlso .Sort <> s Then .Sort = s
                        If f IsNot Nothing AndAlso If(.Filter, "") <> f Then .Filter = If(f = "", Nothing, f)
                    End With
                End If
            Catch
            End Try
        End Sub

        Friend Sub BuildColumns(g As DataGridView)
            g.Columns.Clear()
            Dim ps = Props(), grp = GroupedColumns()
            For Each c In Columns.Where(Function(x) x.Visible OrElse grp.Contains(x)).OrderBy(Function(x) If(grp.Contains(x), grp.IndexOf(x) - 1000, x.VisibleIndex))
                Dim p = If(ps Is Nothing OrElse c.FieldName = "" OrElse c.UnboundExpression <> "", Nothing, ps.Find(c.FieldName, True))
                Dim ty = If(p Is Nothing, If(c.UnboundExpression = "", GetType(Object), GetType(Decimal)), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
                Dim ri = c.ColumnEdit
                Dim dc As DataGridViewColumn = If(TypeOf ri Is RepositoryItemCheckEdit OrElse (ri Is Nothing AndAlso ty Is GetType(Boolean)), New DataGridViewCheckBoxColumn, New DataGridViewTextBoxColumn)
                dc.Tag = c
                dc.Name = c.Name
                If p IsNot Nothing Then dc.DataPropertyName = p.Name
                dc.HeaderText = If(c.Caption = "", c.FieldName, c.Caption)
                dc.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse p Is Nothing OrElse p.IsReadOnly
                dc.Width = Math.Max(c.Width, 5)
                dc.FillWeight = Math.Max(c.Width, 1)
                If c.OptionsColumn.FixedWidth Then dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                dc.SortMode = If(OptionsCustomization.AllowSort AndAlso c.OptionsColumn.AllowSort <> DefaultBoolean.False, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                If TypeOf ri IsNot RepositoryItemLookUpEdit AndAlso Type.GetTypeCode(ty) >= TypeCode.SByte AndAlso Type.GetTypeCode(ty) <= TypeCode.Decimal Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                If TypeOf ri Is RepositoryItemMemoEdit Then dc.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Style(dc.DefaultCellStyle, c.AppearanceCell)
                Style(dc.HeaderCell.Style, c.AppearanceHeader)
                g.Columns.Add(dc)
            Next
            Style(g.ColumnHeadersDefaultCellStyle, Appearance.HeaderPanel)
            If rh > 0 Then g.RowTemplate.Height = rh
            If ColumnPanelRowHeight > 0 Then g.ColumnHeadersHeight = ColumnPanelRowHeight
            g.AutoSizeRowsMode = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
            g.MultiSelect = OptionsSelection.MultiSelect
        End Sub

        Friend Shared Sub Style(s As DataGridViewCellStyle, a As AppearanceObject)
            If a Is Nothing Then Return
            If a.Options.UseFont AndAlso a.Font IsNot Nothing Then s.Font = a.Font
            If Not a.BackColor.IsEmpty Then s.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then s.ForeColor = a.ForeColor
            Dim h = a.TextOptions.HAlignment.ToString, v = a.TextOptions.VAlignment.ToString
            If h <> "Default" Then s.Alignment = CType([Enum].Parse(GetType(DataGridViewContentAlignment), If(v = "Top", "Top", If(v = "Bottom", "Bottom", "Middle")) & If(h = "Center", "Center", If(h = "Far", "Right", "Left"))), DataGridViewContentAlignment)
            If a.TextOptions.WordWrap.ToString = "Wrap" Then s.WrapMode = DataGridViewTriState.True
        End Sub

        Friend Sub FormatCell(g As DataGridView, e As DataGridViewCellFormattingEventArgs)
            Dim c = TryCast(g.Columns(e.ColumnIndex).Tag, GridColumn), h = e.RowIndex
            If c Is Nothing OrElse h < 0 Then Return
            If TypeOf g.Columns(e.ColumnIndex) IsNot DataGridViewCheckBoxColumn Then
                Dim v = If(c.UnboundExpression <> "", GetRowCellValue(h, c), e.Value)
                If TypeOf c.ColumnEdit Is RepositoryItemLookUpEdit Then v = Lookup(c.ColumnEdit, v)
                e.Value = FormatValue(v, c.DisplayFormat.FormatString) : e.FormattingApplied = True
            End If
            For Each fc In FormatConditions
                If fc.Column IsNot Nothing AndAlso (fc.ApplyToRow OrElse fc.Column Is c) AndAlso Match(fc.Condition.ToString, h, GetRowCellValue(h, fc.Column), fc.Value1, "") Then Style(e.CellStyle, fc.Appearance)
            Next
            For Each fr In FormatRules
                Dim r As Object = fr.Rule
                If r Is Nothing OrElse Not (fr.ApplyToRow OrElse If(fr.ColumnApplyTo, fr.Column) Is c) Then Continue For
                Dim ok As Boolean
                If TypeOf r Is DevExpress.XtraEditors.FormatConditionRuleExpression Then
                    ok = Truthy(Eval(h, r.Expression))
                Else
                    ok = Match(r.Condition.ToString, h, If(fr.Column Is Nothing, Nothing, GetRowCellValue(h, fr.Column)), r.Value1, r.Expression)
                End If
                If ok Then Style(e.CellStyle, r.Appearance)
            Next
        End Sub
        Private Shared Function Truthy(v As Object) As Boolean
            Return TypeOf v Is Boolean AndAlso CBool(v)
        End Function
        Private Function Match(cond As String, h As Integer, v As Object, v1 As Object, expr As String) As Boolean
            If cond = "Expression" Then Return Truthy(Eval(h, expr))
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            Dim r = Cmp(v, v1)
            Select Case cond
                Case "Equal" : Return r = 0
                Case "NotEqual" : Return r <> 0
                Case "Less" : Return r < 0
                Case "Greater" : Return r > 0
                Case "LessOrEqual" : Return r <= 0
                Case "GreaterOrEqual" : Return r >= 0
            End Select
            Return False
        End Function
        Friend Shared Function Cmp(a As Object, b As Object) As Integer
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String Then Return CDec(a).CompareTo(CDec(b))
            Return String.Compare(CStr(If(IsDBNull(a), "", a)), CStr(If(IsDBNull(b), "", b)))
        End Function
        Friend Shared Function FormatValue(v As Object, f As String) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            f = If(f, "")
            If f = "" AndAlso TypeOf v Is Date Then f = "d"
            If f.Contains("{") Then Return String.Format(f, v)
            If f <> "" AndAlso TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(f, Nothing)
            Return v.ToString()
        End Function
        Private Shared Function Lookup(ri As Object, v As Object) As Object
            Try
                Dim ps = ListBindingHelper.GetListItemProperties(ri.DataSource)
                Dim pv = ps.Find(ri.ValueMember, True), pd = ps.Find(ri.DisplayMember, True)
                For Each it In CType(ListBindingHelper.GetList(ri.DataSource), IList)
                    If Cmp(pv.GetValue(it), v) = 0 Then Return pd.GetValue(it)
                Next
            Catch
            End Try
            Return Nothing
        End Function

        Friend Function SummaryValue(s As GridSummaryItem, c As GridColumn) As Object
            Dim f = If(s.FieldName <> "", s.FieldName, c.FieldName), n = RowCount, r As Object = Nothing, tot As Decimal, k As Integer
            If s.SummaryType = DevExpress.Data.SummaryItemType.None Then Return Nothing
            For h = 0 To n - 1
                Dim v = GetRowCellValue(h, f)
                If v Is Nothing OrElse IsDBNull(v) Then Continue For
                If IsNumeric(v) AndAlso Not TypeOf v Is String Then tot += CDec(v) : k += 1
                Select Case s.SummaryType
                    Case DevExpress.Data.SummaryItemType.Min : If r Is Nothing OrElse Cmp(v, r) < 0 Then r = v
                    Case DevExpress.Data.SummaryItemType.Max : If r Is Nothing OrElse Cmp(v, r) > 0 Then r = v
                End Select
            Next
            Select Case s.SummaryType
                Case DevExpress.Data.SummaryItemType.Sum : r = tot
                Case DevExpress.Data.SummaryItemType.Count : r = n
                Case DevExpress.Data.SummaryItemType.Average : r = If(k = 0, 0D, tot / k)
            End Select
            Return r
        End Function
        Friend Function SummaryText(s As GridSummaryItem, c As GridColumn) As String
            Dim r = SummaryValue(s, c), fmt = If(s.DisplayFormat <> "", s.DisplayFormat, If(s.ValueFormat <> "", s.ValueFormat, "{0}"))
            Return If(r Is Nothing, "", String.Format(If(fmt.Contains("{"), fmt, "{0:" & fmt & "}"), r))
        End Function

        Friend Sub RaiseRowUpdated(h As Integer)
            RaiseEvent RowUpdated(Me, New Base.RowObjectEventArgs(h, Item(h)))
        End Sub

        Public Sub SaveLayoutToXml(xmlFile As String)
            Dim t As New DataTable("column")
            t.Columns.Add("field") : t.Columns.Add("index", GetType(Integer)) : t.Columns.Add("width", GetType(Integer))
            Dim g = If(GridControl Is Nothing, Nothing, GridControl.Grid)
            For Each c In Columns
                Dim dc = If(g Is Nothing, Nothing, g.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.Tag Is c))
                t.Rows.Add(c.FieldName, If(dc Is Nothing, c.VisibleIndex, dc.DisplayIndex), If(dc Is Nothing, c.Width, dc.Width))
            Next
            t.WriteXml(xmlFile, XmlWriteMode.WriteSchema)
        End Sub
        Public Sub RestoreLayoutFromXml(xmlFile As String)
            Dim t As New DataTable
            t.ReadXml(xmlFile)
            Initializing = True
            For Each r As DataRow In t.Rows
                Dim c = Columns.ColumnByFieldName(CStr(r("field")))
                If c IsNot Nothing Then c.VisibleIndex = CInt(r("index")) : c.Width = CInt(r("width"))
            Next
            Initializing = False : Changed()
        End Sub
    End Class
End Namespace
