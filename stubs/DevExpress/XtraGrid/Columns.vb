' Stand-in for DevExpress WinForms (XtraGrid): grid columns, their options, summary items, sort info and format rules.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns
    Public Enum FilterPopupMode
        [Default]
        List
        CheckedList
        [Date]
        Excel
    End Enum

    Public Class GridColumn
        Inherits Component
        Friend View As ColumnView
        Private mCaption As String = "", mFieldName As String = "", mVisibleIndex As Integer = -1, mWidth As Integer = 75, mUnboundExpression As String = ""
        Private mColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Name As String = ""
        Public Property UnboundType As UnboundColumnType
        Public Property FilterMode As ColumnFilterMode
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn(Me)
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)

        Friend Sub Changed()
            If View IsNot Nothing Then View.Changed()
        End Sub
        Private Sub SetP(Of T)(ByRef f As T, v As T)
            f = v : Changed()
        End Sub
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(v As String)
                SetP(mCaption, v)
            End Set
        End Property
        Public Property FieldName As String
            Get
                Return mFieldName
            End Get
            Set(v As String)
                SetP(mFieldName, If(v, ""))
            End Set
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return mVisibleIndex
            End Get
            Set(v As Integer)
                SetP(mVisibleIndex, Math.Max(v, -1))
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisibleIndex >= 0
            End Get
            Set(v As Boolean)
                If v = Visible Then Return
                VisibleIndex = If(v, If(View Is Nothing, 0, View.Columns.Max(Function(c) c.mVisibleIndex) + 1), -1)
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(v As Integer)
                SetP(mWidth, v)
            End Set
        End Property
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return mColumnEdit
            End Get
            Set(v As DevExpress.XtraEditors.Repository.RepositoryItem)
                SetP(mColumnEdit, v)
            End Set
        End Property
        Public Property UnboundExpression As String
            Get
                Return mUnboundExpression
            End Get
            Set(v As String)
                SetP(mUnboundExpression, If(v, ""))
            End Set
        End Property
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem(SummaryItemType.None, mFieldName, ""))
                Summary(0).Col = Me
                Return Summary(0)
            End Get
        End Property
        Public Sub Group()
            Dim g = TryCast(View, DevExpress.XtraGrid.Views.Grid.GridView)
            If g Is Nothing OrElse g.GroupedColumns.Contains(Me) Then Return
            g.SortInfo.RemoveAll(Function(s) s.Column Is Me)
            g.SortInfo.Insert(g.GroupCount, New GridColumnSortInfo(Me, ColumnSortOrder.Ascending))
            g.GroupCount += 1
        End Sub
        Public Sub UnGroup()
            Dim g = TryCast(View, DevExpress.XtraGrid.Views.Grid.GridView)
            If g Is Nothing OrElse Not g.GroupedColumns.Contains(Me) Then Return
            g.SortInfo.RemoveAll(Function(s) s.Column Is Me)
            g.GroupCount -= 1
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly view As ColumnView
        Friend Sub New(v As ColumnView)
            view = v
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property
        Friend Function ColumnByFieldName(fieldName As String) As GridColumn
            Return If(Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase)),
                      Me.FirstOrDefault(Function(c) String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase)))
        End Function
        Public Sub AddRange(cols As GridColumn())
            For Each c In cols
                Add(c)
            Next
        End Sub
        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName, .Caption = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function
        Protected Overrides Sub InsertItem(index As Integer, c As GridColumn)
            If Contains(c) Then Return
            c.View = view
            MyBase.InsertItem(index, c)
            view.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            view.Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            view.Changed()
        End Sub
    End Class

    Public Class OptionsColumn
        Private ReadOnly col As GridColumn
        Private ed As Boolean = True, ro As Boolean
        Friend Sub New(c As GridColumn)
            col = c
        End Sub
        Public Property AllowEdit As Boolean
            Get
                Return ed
            End Get
            Set(v As Boolean)
                ed = v : col.Changed()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return ro
            End Get
            Set(v As Boolean)
                ro = v : col.Changed()
            End Set
        End Property
        Public Property AllowFocus As Boolean = True
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property FilterBySortField As DefaultBoolean = DefaultBoolean.Default
        Public Property FilterPopupMode As FilterPopupMode
    End Class

    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum
    Public Enum FormatConditionEnum
        None
        Equal
    End Enum

    Public Class GridSummaryItem
        Friend Col As GridColumn
        Public Property FieldName As String = ""
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property DisplayFormat As String = ""
        Public Property ValueFormat As String = ""
        Public ReadOnly Property SummaryValue As Object
            Get
                Dim v = If(Col Is Nothing, Nothing, TryCast(Col.View, DevExpress.XtraGrid.Views.Grid.GridView))
                Return If(v Is Nothing, Nothing, v.SummaryValue(Me, Col))
            End Get
        End Property
    End Class
    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub
    End Class
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Property ShowInGroupColumnFooter As GridColumn
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.ShowInGroupColumnFooter = showInGroupColumnFooter : Me.DisplayFormat = displayFormat
        End Sub
    End Class

    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
    End Class
    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Rule As Object
    End Class
End Namespace
