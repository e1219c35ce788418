Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFCeListaPedidosCancelamento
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnfcenumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colchave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmotivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Operações canceladas no caixa com NFC-e ainda não cancelada na SEFAZ."
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 34)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(844, 300)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigo, Me.coldata, Me.colhora, Me.colvlliquido, Me.colnfcenumero, Me.colchave, Me.colmotivo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcodigo
        '
        Me.colcodigo.Caption = "Lançamento"
        Me.colcodigo.FieldName = "codigo"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.OptionsColumn.AllowEdit = False
        Me.colcodigo.Visible = True
        Me.colcodigo.VisibleIndex = 0
        Me.colcodigo.Width = 80
        '
        'coldata
        '
        Me.coldata.Caption = "Data"
        Me.coldata.DisplayFormat.FormatString = "d"
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 80
        '
        'colhora
        '
        Me.colhora.Caption = "Hora"
        Me.colhora.FieldName = "hora"
        Me.colhora.Name = "colhora"
        Me.colhora.OptionsColumn.AllowEdit = False
        Me.colhora.Visible = True
        Me.colhora.VisibleIndex = 2
        Me.colhora.Width = 65
        '
        'colvlliquido
        '
        Me.colvlliquido.Caption = "Valor"
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.FieldName = "vlliquido"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.OptionsColumn.AllowEdit = False
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 3
        Me.colvlliquido.Width = 85
        '
        'colnfcenumero
        '
        Me.colnfcenumero.Caption = "NFC-e"
        Me.colnfcenumero.FieldName = "nfcenumero"
        Me.colnfcenumero.Name = "colnfcenumero"
        Me.colnfcenumero.OptionsColumn.AllowEdit = False
        Me.colnfcenumero.Visible = True
        Me.colnfcenumero.VisibleIndex = 4
        Me.colnfcenumero.Width = 65
        '
        'colchave
        '
        Me.colchave.Caption = "Chave de Acesso"
        Me.colchave.FieldName = "sat_chaveacesso"
        Me.colchave.Name = "colchave"
        Me.colchave.OptionsColumn.AllowEdit = False
        Me.colchave.Visible = True
        Me.colchave.VisibleIndex = 5
        Me.colchave.Width = 300
        '
        'colmotivo
        '
        Me.colmotivo.Caption = "Motivo"
        Me.colmotivo.FieldName = "motivocancela"
        Me.colmotivo.Name = "colmotivo"
        Me.colmotivo.OptionsColumn.AllowEdit = False
        Me.colmotivo.Visible = True
        Me.colmotivo.VisibleIndex = 6
        Me.colmotivo.Width = 160
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Location = New System.Drawing.Point(8, 342)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(140, 34)
        Me.cmdCancelar.TabIndex = 2
        Me.cmdCancelar.Text = "Cancelar NFC-e"
        '
        'cmdSair
        '
        Me.cmdSair.Location = New System.Drawing.Point(752, 342)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(100, 34)
        Me.cmdSair.TabIndex = 4
        Me.cmdSair.Text = "Sair"
        '
        'frmNFCeListaPedidosCancelamento
        '
        Me.CancelButton = Me.cmdSair
        Me.ClientSize = New System.Drawing.Size(860, 384)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdSair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFCeListaPedidosCancelamento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fechamento do Caixa - NFC-e Pendentes"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnfcenumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colchave As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmotivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
