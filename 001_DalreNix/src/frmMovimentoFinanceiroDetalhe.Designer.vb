Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMovimentoFinanceiroDetalhe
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
        Me.lblCabecalho = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodbarras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltamanho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecopadrao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldesconto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colforma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNSU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCabecalho
        '
        Me.lblCabecalho.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblCabecalho.Appearance.Options.UseFont = True
        Me.lblCabecalho.Appearance.Options.UseTextOptions = True
        Me.lblCabecalho.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCabecalho.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCabecalho.Location = New System.Drawing.Point(8, 8)
        Me.lblCabecalho.Name = "lblCabecalho"
        Me.lblCabecalho.Size = New System.Drawing.Size(844, 150)
        Me.lblCabecalho.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 164)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(844, 220)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodbarras, Me.colmarca, Me.colmodelo, Me.colcor, Me.coltamanho, Me.colqtde, Me.colprecopadrao, Me.coldesconto, Me.colprecoliquido})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcodbarras
        '
        Me.colcodbarras.Caption = "Código"
        Me.colcodbarras.FieldName = "codbarras"
        Me.colcodbarras.Name = "colcodbarras"
        Me.colcodbarras.OptionsColumn.AllowEdit = False
        Me.colcodbarras.Visible = True
        Me.colcodbarras.VisibleIndex = 0
        Me.colcodbarras.Width = 100
        '
        'colmarca
        '
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "descricao_marca"
        Me.colmarca.Name = "colmarca"
        Me.colmarca.OptionsColumn.AllowEdit = False
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 1
        Me.colmarca.Width = 130
        '
        'colmodelo
        '
        Me.colmodelo.Caption = "Modelo"
        Me.colmodelo.FieldName = "descricao_modelo"
        Me.colmodelo.Name = "colmodelo"
        Me.colmodelo.OptionsColumn.AllowEdit = False
        Me.colmodelo.Visible = True
        Me.colmodelo.VisibleIndex = 2
        Me.colmodelo.Width = 170
        '
        'colcor
        '
        Me.colcor.Caption = "Cor"
        Me.colcor.FieldName = "cor_aux"
        Me.colcor.Name = "colcor"
        Me.colcor.OptionsColumn.AllowEdit = False
        Me.colcor.Visible = True
        Me.colcor.VisibleIndex = 3
        Me.colcor.Width = 110
        '
        'coltamanho
        '
        Me.coltamanho.Caption = "Tamanho"
        Me.coltamanho.FieldName = "descricao_tamanho"
        Me.coltamanho.Name = "coltamanho"
        Me.coltamanho.OptionsColumn.AllowEdit = False
        Me.coltamanho.Visible = True
        Me.coltamanho.VisibleIndex = 4
        Me.coltamanho.Width = 60
        '
        'colqtde
        '
        Me.colqtde.Caption = "Qtde"
        Me.colqtde.FieldName = "qtde"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 5
        Me.colqtde.Width = 45
        '
        'colprecopadrao
        '
        Me.colprecopadrao.Caption = "Preço"
        Me.colprecopadrao.DisplayFormat.FormatString = "n2"
        Me.colprecopadrao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecopadrao.FieldName = "precopadrao"
        Me.colprecopadrao.Name = "colprecopadrao"
        Me.colprecopadrao.OptionsColumn.AllowEdit = False
        Me.colprecopadrao.Visible = True
        Me.colprecopadrao.VisibleIndex = 6
        Me.colprecopadrao.Width = 75
        '
        'coldesconto
        '
        Me.coldesconto.Caption = "Desconto"
        Me.coldesconto.DisplayFormat.FormatString = "n2"
        Me.coldesconto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldesconto.FieldName = "desconto_v"
        Me.coldesconto.Name = "coldesconto"
        Me.coldesconto.OptionsColumn.AllowEdit = False
        Me.coldesconto.Visible = True
        Me.coldesconto.VisibleIndex = 7
        Me.coldesconto.Width = 75
        '
        'colprecoliquido
        '
        Me.colprecoliquido.Caption = "Preço Líquido"
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "precoliquido"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.OptionsColumn.AllowEdit = False
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 8
        Me.colprecoliquido.Width = 85
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(8, 390)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(844, 130)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colforma, Me.colparcelas, Me.colvalor, Me.colNSU})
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
        'colparcelas
        '
        Me.colparcelas.Caption = "Parcelas"
        Me.colparcelas.FieldName = "parcelas"
        Me.colparcelas.Name = "colparcelas"
        Me.colparcelas.OptionsColumn.AllowEdit = False
        Me.colparcelas.Visible = True
        Me.colparcelas.VisibleIndex = 1
        Me.colparcelas.Width = 70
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
        Me.colvalor.Width = 100
        '
        'colNSU
        '
        Me.colNSU.Caption = "NSU"
        Me.colNSU.FieldName = "NSU"
        Me.colNSU.Name = "colNSU"
        Me.colNSU.OptionsColumn.AllowEdit = False
        Me.colNSU.Visible = True
        Me.colNSU.VisibleIndex = 3
        Me.colNSU.Width = 150
        '
        'cmdSair
        '
        Me.cmdSair.Location = New System.Drawing.Point(762, 528)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(90, 32)
        Me.cmdSair.TabIndex = 3
        Me.cmdSair.Text = "Sair"
        '
        'frmMovimentoFinanceiroDetalhe
        '
        Me.CancelButton = Me.cmdSair
        Me.ClientSize = New System.Drawing.Size(860, 568)
        Me.Controls.Add(Me.lblCabecalho)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.cmdSair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMovimentoFinanceiroDetalhe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detalhe do Lançamento"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblCabecalho As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodbarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltamanho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecopadrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldesconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colforma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNSU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
