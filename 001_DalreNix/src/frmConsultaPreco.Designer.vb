Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaPreco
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
        Me.lblModelo = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecovenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoanterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoparcelado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoatacado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblModelo
        '
        Me.lblModelo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblModelo.Appearance.Options.UseFont = True
        Me.lblModelo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModelo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Padding = New System.Windows.Forms.Padding(6)
        Me.lblModelo.Size = New System.Drawing.Size(620, 34)
        Me.lblModelo.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(0, 34)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(620, 290)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcor_aux, Me.colprecovenda, Me.colprecoanterior, Me.colprecoparcelado, Me.colprecoatacado})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcor_aux
        '
        Me.colcor_aux.Caption = "Cor"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 0
        Me.colcor_aux.Width = 200
        '
        'colprecovenda
        '
        Me.colprecovenda.Caption = "Preço Venda"
        Me.colprecovenda.DisplayFormat.FormatString = "n2"
        Me.colprecovenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecovenda.FieldName = "precovenda"
        Me.colprecovenda.Name = "colprecovenda"
        Me.colprecovenda.OptionsColumn.AllowEdit = False
        Me.colprecovenda.Visible = True
        Me.colprecovenda.VisibleIndex = 1
        Me.colprecovenda.Width = 100
        '
        'colprecoanterior
        '
        Me.colprecoanterior.Caption = "Preço Anterior"
        Me.colprecoanterior.DisplayFormat.FormatString = "n2"
        Me.colprecoanterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoanterior.FieldName = "precoanterior"
        Me.colprecoanterior.Name = "colprecoanterior"
        Me.colprecoanterior.OptionsColumn.AllowEdit = False
        Me.colprecoanterior.Visible = True
        Me.colprecoanterior.VisibleIndex = 2
        Me.colprecoanterior.Width = 100
        '
        'colprecoparcelado
        '
        Me.colprecoparcelado.Caption = "Preço Parcelado"
        Me.colprecoparcelado.DisplayFormat.FormatString = "n2"
        Me.colprecoparcelado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoparcelado.FieldName = "precoparcelado"
        Me.colprecoparcelado.Name = "colprecoparcelado"
        Me.colprecoparcelado.OptionsColumn.AllowEdit = False
        Me.colprecoparcelado.Visible = True
        Me.colprecoparcelado.VisibleIndex = 3
        Me.colprecoparcelado.Width = 100
        '
        'colprecoatacado
        '
        Me.colprecoatacado.Caption = "Preço Atacado"
        Me.colprecoatacado.DisplayFormat.FormatString = "n2"
        Me.colprecoatacado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoatacado.FieldName = "precoatacado"
        Me.colprecoatacado.Name = "colprecoatacado"
        Me.colprecoatacado.OptionsColumn.AllowEdit = False
        Me.colprecoatacado.Visible = True
        Me.colprecoatacado.VisibleIndex = 4
        Me.colprecoatacado.Width = 100
        '
        'cmdSair
        '
        Me.cmdSair.Location = New System.Drawing.Point(522, 330)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(90, 32)
        Me.cmdSair.TabIndex = 2
        Me.cmdSair.Text = "Sair"
        '
        'frmConsultaPreco
        '
        Me.CancelButton = Me.cmdSair
        Me.ClientSize = New System.Drawing.Size(620, 368)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lblModelo)
        Me.Controls.Add(Me.cmdSair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConsultaPreco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Consultar Preço"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblModelo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecovenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoanterior As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoparcelado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoatacado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
