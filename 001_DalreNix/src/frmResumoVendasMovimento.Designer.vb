Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResumoVendasMovimento
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPeriodo = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colforma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdeforma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorforma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPeriodo
        '
        Me.lblPeriodo.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPeriodo.Appearance.Options.UseFont = True
        Me.lblPeriodo.Location = New System.Drawing.Point(8, 8)
        Me.lblPeriodo.Name = "lblPeriodo"
        Me.lblPeriodo.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 36)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(484, 200)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltipo, Me.colqtde, Me.colvalor})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coltipo
        '
        Me.coltipo.Caption = "Operação"
        Me.coltipo.FieldName = "descricao"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.OptionsColumn.AllowEdit = False
        Me.coltipo.Visible = True
        Me.coltipo.VisibleIndex = 0
        Me.coltipo.Width = 250
        '
        'colqtde
        '
        Me.colqtde.Caption = "Quantidade"
        Me.colqtde.FieldName = "qtde"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 1
        Me.colqtde.Width = 90
        '
        'colvalor
        '
        Me.colvalor.Caption = "Valor"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 2
        Me.colvalor.Width = 120
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(8, 244)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(484, 200)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colforma, Me.colqtdeforma, Me.colvalorforma})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colforma
        '
        Me.colforma.Caption = "Forma de Pagamento"
        Me.colforma.FieldName = "descricao"
        Me.colforma.Name = "colforma"
        Me.colforma.OptionsColumn.AllowEdit = False
        Me.colforma.Visible = True
        Me.colforma.VisibleIndex = 0
        Me.colforma.Width = 250
        '
        'colqtdeforma
        '
        Me.colqtdeforma.Caption = "Quantidade"
        Me.colqtdeforma.FieldName = "qtde"
        Me.colqtdeforma.Name = "colqtdeforma"
        Me.colqtdeforma.OptionsColumn.AllowEdit = False
        Me.colqtdeforma.Visible = True
        Me.colqtdeforma.VisibleIndex = 1
        Me.colqtdeforma.Width = 90
        '
        'colvalorforma
        '
        Me.colvalorforma.Caption = "Valor"
        Me.colvalorforma.DisplayFormat.FormatString = "n2"
        Me.colvalorforma.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorforma.FieldName = "valor"
        Me.colvalorforma.Name = "colvalorforma"
        Me.colvalorforma.OptionsColumn.AllowEdit = False
        Me.colvalorforma.Visible = True
        Me.colvalorforma.VisibleIndex = 2
        Me.colvalorforma.Width = 120
        '
        'cmdSair
        '
        Me.cmdSair.Location = New System.Drawing.Point(402, 452)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(90, 32)
        Me.cmdSair.TabIndex = 3
        Me.cmdSair.Text = "Sair"
        '
        'frmResumoVendasMovimento
        '
        Me.CancelButton = Me.cmdSair
        Me.ClientSize = New System.Drawing.Size(500, 492)
        Me.Controls.Add(Me.lblPeriodo)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.cmdSair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmResumoVendasMovimento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resumo do Movimento"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblPeriodo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colforma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdeforma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorforma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
