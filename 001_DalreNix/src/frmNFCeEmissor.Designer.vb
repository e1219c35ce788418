Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFCeEmissor
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFCeEmissor))
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.NfceemissorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNFCe = New DalreNix.dsNFCe()
        Me.rowcaixaestacao = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcod_regime = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowrazaonfe = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcnpj = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowie = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcep = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowtipologradouro = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowlogradouro = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rownumero = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcomplemento = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowbairro = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcidade = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowestado = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcidadeibge = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowidcsc = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcsc = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowlinkqrcode = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowibgeUF = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowdadosPFX = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowsenhaPFX = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowvalidadePFX = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowicms_cst = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowicms_aliquota = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpis_cst = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpis_aliquota = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcofins_cst = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcofins_aliquota = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcfop = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowicms_cstST = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowicms_aliquotaST = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpis_cstST = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowpis_aliquotaST = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcofins_cstST = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcofins_aliquotaST = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowcfopST = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowobsSAT = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdSalvar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdHistorico = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTileItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaL = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiL = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCaixa = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.NfceatualizariniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfceemissorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNFCe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfceatualizariniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VGridControl1
        '
        Me.VGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VGridControl1.DataSource = Me.NfceemissorBindingSource
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridControl1.Location = New System.Drawing.Point(0, 127)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.RecordWidth = 400
        Me.VGridControl1.RowHeaderWidth = 120
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowcaixaestacao, Me.rowcod_regime, Me.rowrazaonfe, Me.rowcnpj, Me.rowie, Me.rowcep, Me.rowtipologradouro, Me.rowlogradouro, Me.rownumero, Me.rowcomplemento, Me.rowbairro, Me.rowcidade, Me.rowestado, Me.rowcidadeibge, Me.rowidcsc, Me.rowcsc, Me.rowlinkqrcode, Me.rowibgeUF, Me.rowdadosPFX, Me.rowsenhaPFX, Me.rowvalidadePFX, Me.rowicms_cst, Me.rowicms_aliquota, Me.rowpis_cst, Me.rowpis_aliquota, Me.rowcofins_cst, Me.rowcofins_aliquota, Me.rowcfop, Me.rowicms_cstST, Me.rowicms_aliquotaST, Me.rowpis_cstST, Me.rowpis_aliquotaST, Me.rowcofins_cstST, Me.rowcofins_aliquotaST, Me.rowcfopST, Me.rowobsSAT})
        Me.VGridControl1.Size = New System.Drawing.Size(998, 543)
        Me.VGridControl1.TabIndex = 0
        '
        'NfceemissorBindingSource
        '
        Me.NfceemissorBindingSource.DataMember = "nfce_emissor"
        Me.NfceemissorBindingSource.DataSource = Me.DsNFCe
        '
        'DsNFCe
        '
        Me.DsNFCe.DataSetName = "dsNFCe"
        Me.DsNFCe.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rowcaixaestacao
        '
        Me.rowcaixaestacao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcaixaestacao.AppearanceCell.Options.UseFont = True
        Me.rowcaixaestacao.AppearanceCell.Options.UseTextOptions = True
        Me.rowcaixaestacao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcaixaestacao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcaixaestacao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcaixaestacao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcaixaestacao.AppearanceHeader.Options.UseFont = True
        Me.rowcaixaestacao.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcaixaestacao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcaixaestacao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcaixaestacao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcaixaestacao.Name = "rowcaixaestacao"
        Me.rowcaixaestacao.Properties.AllowEdit = False
        Me.rowcaixaestacao.Properties.Caption = "caixaestacao"
        Me.rowcaixaestacao.Properties.FieldName = "caixaestacao"
        '
        'rowcod_regime
        '
        Me.rowcod_regime.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcod_regime.AppearanceCell.Options.UseFont = True
        Me.rowcod_regime.AppearanceCell.Options.UseTextOptions = True
        Me.rowcod_regime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcod_regime.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcod_regime.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcod_regime.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcod_regime.AppearanceHeader.Options.UseFont = True
        Me.rowcod_regime.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcod_regime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcod_regime.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcod_regime.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcod_regime.Name = "rowcod_regime"
        Me.rowcod_regime.Properties.Caption = "cod_regime"
        Me.rowcod_regime.Properties.FieldName = "cod_regime"
        '
        'rowrazaonfe
        '
        Me.rowrazaonfe.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowrazaonfe.AppearanceCell.Options.UseFont = True
        Me.rowrazaonfe.AppearanceCell.Options.UseTextOptions = True
        Me.rowrazaonfe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowrazaonfe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowrazaonfe.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowrazaonfe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowrazaonfe.AppearanceHeader.Options.UseFont = True
        Me.rowrazaonfe.AppearanceHeader.Options.UseTextOptions = True
        Me.rowrazaonfe.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowrazaonfe.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowrazaonfe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowrazaonfe.Name = "rowrazaonfe"
        Me.rowrazaonfe.Properties.Caption = "razaonfe"
        Me.rowrazaonfe.Properties.FieldName = "razaonfe"
        '
        'rowcnpj
        '
        Me.rowcnpj.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcnpj.AppearanceCell.Options.UseFont = True
        Me.rowcnpj.AppearanceCell.Options.UseTextOptions = True
        Me.rowcnpj.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcnpj.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcnpj.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcnpj.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcnpj.AppearanceHeader.Options.UseFont = True
        Me.rowcnpj.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcnpj.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcnpj.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcnpj.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcnpj.Name = "rowcnpj"
        Me.rowcnpj.Properties.Caption = "cnpj"
        Me.rowcnpj.Properties.FieldName = "cnpj"
        '
        'rowie
        '
        Me.rowie.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowie.AppearanceCell.Options.UseFont = True
        Me.rowie.AppearanceCell.Options.UseTextOptions = True
        Me.rowie.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowie.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowie.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowie.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowie.AppearanceHeader.Options.UseFont = True
        Me.rowie.AppearanceHeader.Options.UseTextOptions = True
        Me.rowie.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowie.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowie.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowie.Name = "rowie"
        Me.rowie.Properties.Caption = "ie"
        Me.rowie.Properties.FieldName = "ie"
        '
        'rowcep
        '
        Me.rowcep.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcep.AppearanceCell.Options.UseFont = True
        Me.rowcep.AppearanceCell.Options.UseTextOptions = True
        Me.rowcep.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcep.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcep.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcep.AppearanceHeader.Options.UseFont = True
        Me.rowcep.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcep.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcep.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcep.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcep.Name = "rowcep"
        Me.rowcep.Properties.Caption = "cep"
        Me.rowcep.Properties.FieldName = "cep"
        '
        'rowtipologradouro
        '
        Me.rowtipologradouro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowtipologradouro.AppearanceCell.Options.UseFont = True
        Me.rowtipologradouro.AppearanceCell.Options.UseTextOptions = True
        Me.rowtipologradouro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowtipologradouro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowtipologradouro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowtipologradouro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowtipologradouro.AppearanceHeader.Options.UseFont = True
        Me.rowtipologradouro.AppearanceHeader.Options.UseTextOptions = True
        Me.rowtipologradouro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowtipologradouro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowtipologradouro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowtipologradouro.Name = "rowtipologradouro"
        Me.rowtipologradouro.Properties.Caption = "tipologradouro"
        Me.rowtipologradouro.Properties.FieldName = "tipologradouro"
        '
        'rowlogradouro
        '
        Me.rowlogradouro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowlogradouro.AppearanceCell.Options.UseFont = True
        Me.rowlogradouro.AppearanceCell.Options.UseTextOptions = True
        Me.rowlogradouro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowlogradouro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowlogradouro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowlogradouro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowlogradouro.AppearanceHeader.Options.UseFont = True
        Me.rowlogradouro.AppearanceHeader.Options.UseTextOptions = True
        Me.rowlogradouro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowlogradouro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowlogradouro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowlogradouro.Name = "rowlogradouro"
        Me.rowlogradouro.Properties.Caption = "logradouro"
        Me.rowlogradouro.Properties.FieldName = "logradouro"
        '
        'rownumero
        '
        Me.rownumero.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rownumero.AppearanceCell.Options.UseFont = True
        Me.rownumero.AppearanceCell.Options.UseTextOptions = True
        Me.rownumero.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rownumero.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rownumero.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rownumero.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rownumero.AppearanceHeader.Options.UseFont = True
        Me.rownumero.AppearanceHeader.Options.UseTextOptions = True
        Me.rownumero.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rownumero.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rownumero.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rownumero.Name = "rownumero"
        Me.rownumero.Properties.Caption = "numero"
        Me.rownumero.Properties.FieldName = "numero"
        '
        'rowcomplemento
        '
        Me.rowcomplemento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcomplemento.AppearanceCell.Options.UseFont = True
        Me.rowcomplemento.AppearanceCell.Options.UseTextOptions = True
        Me.rowcomplemento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcomplemento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcomplemento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcomplemento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcomplemento.AppearanceHeader.Options.UseFont = True
        Me.rowcomplemento.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcomplemento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcomplemento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcomplemento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcomplemento.Name = "rowcomplemento"
        Me.rowcomplemento.Properties.Caption = "complemento"
        Me.rowcomplemento.Properties.FieldName = "complemento"
        '
        'rowbairro
        '
        Me.rowbairro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowbairro.AppearanceCell.Options.UseFont = True
        Me.rowbairro.AppearanceCell.Options.UseTextOptions = True
        Me.rowbairro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowbairro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowbairro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowbairro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowbairro.AppearanceHeader.Options.UseFont = True
        Me.rowbairro.AppearanceHeader.Options.UseTextOptions = True
        Me.rowbairro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowbairro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowbairro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowbairro.Name = "rowbairro"
        Me.rowbairro.Properties.Caption = "bairro"
        Me.rowbairro.Properties.FieldName = "bairro"
        '
        'rowcidade
        '
        Me.rowcidade.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcidade.AppearanceCell.Options.UseFont = True
        Me.rowcidade.AppearanceCell.Options.UseTextOptions = True
        Me.rowcidade.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcidade.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcidade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcidade.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcidade.AppearanceHeader.Options.UseFont = True
        Me.rowcidade.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcidade.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcidade.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcidade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcidade.Name = "rowcidade"
        Me.rowcidade.Properties.Caption = "cidade"
        Me.rowcidade.Properties.FieldName = "cidade"
        '
        'rowestado
        '
        Me.rowestado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowestado.AppearanceCell.Options.UseFont = True
        Me.rowestado.AppearanceCell.Options.UseTextOptions = True
        Me.rowestado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowestado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowestado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowestado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowestado.AppearanceHeader.Options.UseFont = True
        Me.rowestado.AppearanceHeader.Options.UseTextOptions = True
        Me.rowestado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowestado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowestado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowestado.Name = "rowestado"
        Me.rowestado.Properties.Caption = "estado"
        Me.rowestado.Properties.FieldName = "estado"
        '
        'rowcidadeibge
        '
        Me.rowcidadeibge.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcidadeibge.AppearanceCell.Options.UseFont = True
        Me.rowcidadeibge.AppearanceCell.Options.UseTextOptions = True
        Me.rowcidadeibge.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcidadeibge.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcidadeibge.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcidadeibge.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcidadeibge.AppearanceHeader.Options.UseFont = True
        Me.rowcidadeibge.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcidadeibge.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcidadeibge.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcidadeibge.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcidadeibge.Name = "rowcidadeibge"
        Me.rowcidadeibge.Properties.Caption = "cidadeibge"
        Me.rowcidadeibge.Properties.FieldName = "cidadeibge"
        '
        'rowidcsc
        '
        Me.rowidcsc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowidcsc.AppearanceCell.Options.UseFont = True
        Me.rowidcsc.AppearanceCell.Options.UseTextOptions = True
        Me.rowidcsc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowidcsc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowidcsc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowidcsc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowidcsc.AppearanceHeader.Options.UseFont = True
        Me.rowidcsc.AppearanceHeader.Options.UseTextOptions = True
        Me.rowidcsc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowidcsc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowidcsc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowidcsc.Name = "rowidcsc"
        Me.rowidcsc.Properties.Caption = "idcsc"
        Me.rowidcsc.Properties.FieldName = "idcsc"
        '
        'rowcsc
        '
        Me.rowcsc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcsc.AppearanceCell.Options.UseFont = True
        Me.rowcsc.AppearanceCell.Options.UseTextOptions = True
        Me.rowcsc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcsc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcsc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcsc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcsc.AppearanceHeader.Options.UseFont = True
        Me.rowcsc.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcsc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcsc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcsc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcsc.Name = "rowcsc"
        Me.rowcsc.Properties.Caption = "csc"
        Me.rowcsc.Properties.FieldName = "csc"
        '
        'rowlinkqrcode
        '
        Me.rowlinkqrcode.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowlinkqrcode.AppearanceCell.Options.UseFont = True
        Me.rowlinkqrcode.AppearanceCell.Options.UseTextOptions = True
        Me.rowlinkqrcode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowlinkqrcode.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowlinkqrcode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowlinkqrcode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowlinkqrcode.AppearanceHeader.Options.UseFont = True
        Me.rowlinkqrcode.AppearanceHeader.Options.UseTextOptions = True
        Me.rowlinkqrcode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowlinkqrcode.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowlinkqrcode.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowlinkqrcode.Name = "rowlinkqrcode"
        Me.rowlinkqrcode.Properties.Caption = "linkqrcode"
        Me.rowlinkqrcode.Properties.FieldName = "linkqrcode"
        '
        'rowibgeUF
        '
        Me.rowibgeUF.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowibgeUF.AppearanceCell.Options.UseFont = True
        Me.rowibgeUF.AppearanceCell.Options.UseTextOptions = True
        Me.rowibgeUF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowibgeUF.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowibgeUF.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowibgeUF.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowibgeUF.AppearanceHeader.Options.UseFont = True
        Me.rowibgeUF.AppearanceHeader.Options.UseTextOptions = True
        Me.rowibgeUF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowibgeUF.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowibgeUF.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowibgeUF.Name = "rowibgeUF"
        Me.rowibgeUF.Properties.Caption = "ibge UF"
        Me.rowibgeUF.Properties.FieldName = "ibgeUF"
        '
        'rowdadosPFX
        '
        Me.rowdadosPFX.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowdadosPFX.AppearanceCell.Options.UseFont = True
        Me.rowdadosPFX.AppearanceCell.Options.UseTextOptions = True
        Me.rowdadosPFX.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowdadosPFX.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowdadosPFX.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowdadosPFX.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowdadosPFX.AppearanceHeader.Options.UseFont = True
        Me.rowdadosPFX.AppearanceHeader.Options.UseTextOptions = True
        Me.rowdadosPFX.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowdadosPFX.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowdadosPFX.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowdadosPFX.Name = "rowdadosPFX"
        Me.rowdadosPFX.Properties.Caption = "dados PFX"
        Me.rowdadosPFX.Properties.FieldName = "dadosPFX"
        '
        'rowsenhaPFX
        '
        Me.rowsenhaPFX.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowsenhaPFX.AppearanceCell.Options.UseFont = True
        Me.rowsenhaPFX.AppearanceCell.Options.UseTextOptions = True
        Me.rowsenhaPFX.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowsenhaPFX.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowsenhaPFX.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowsenhaPFX.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowsenhaPFX.AppearanceHeader.Options.UseFont = True
        Me.rowsenhaPFX.AppearanceHeader.Options.UseTextOptions = True
        Me.rowsenhaPFX.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowsenhaPFX.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowsenhaPFX.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowsenhaPFX.Name = "rowsenhaPFX"
        Me.rowsenhaPFX.Properties.Caption = "senha PFX"
        Me.rowsenhaPFX.Properties.FieldName = "senhaPFX"
        '
        'rowvalidadePFX
        '
        Me.rowvalidadePFX.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowvalidadePFX.AppearanceCell.Options.UseFont = True
        Me.rowvalidadePFX.AppearanceCell.Options.UseTextOptions = True
        Me.rowvalidadePFX.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowvalidadePFX.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowvalidadePFX.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowvalidadePFX.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowvalidadePFX.AppearanceHeader.Options.UseFont = True
        Me.rowvalidadePFX.AppearanceHeader.Options.UseTextOptions = True
        Me.rowvalidadePFX.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowvalidadePFX.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowvalidadePFX.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowvalidadePFX.Name = "rowvalidadePFX"
        Me.rowvalidadePFX.Properties.Caption = "validade PFX"
        Me.rowvalidadePFX.Properties.FieldName = "validadePFX"
        '
        'rowicms_cst
        '
        Me.rowicms_cst.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_cst.AppearanceCell.Options.UseFont = True
        Me.rowicms_cst.AppearanceCell.Options.UseTextOptions = True
        Me.rowicms_cst.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_cst.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_cst.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_cst.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_cst.AppearanceHeader.Options.UseFont = True
        Me.rowicms_cst.AppearanceHeader.Options.UseTextOptions = True
        Me.rowicms_cst.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_cst.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_cst.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_cst.Name = "rowicms_cst"
        Me.rowicms_cst.Properties.Caption = "icms_cst"
        Me.rowicms_cst.Properties.FieldName = "icms_cst"
        '
        'rowicms_aliquota
        '
        Me.rowicms_aliquota.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_aliquota.AppearanceCell.Options.UseFont = True
        Me.rowicms_aliquota.AppearanceCell.Options.UseTextOptions = True
        Me.rowicms_aliquota.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_aliquota.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_aliquota.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_aliquota.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_aliquota.AppearanceHeader.Options.UseFont = True
        Me.rowicms_aliquota.AppearanceHeader.Options.UseTextOptions = True
        Me.rowicms_aliquota.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_aliquota.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_aliquota.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_aliquota.Name = "rowicms_aliquota"
        Me.rowicms_aliquota.Properties.Caption = "icms_aliquota"
        Me.rowicms_aliquota.Properties.FieldName = "icms_aliquota"
        '
        'rowpis_cst
        '
        Me.rowpis_cst.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_cst.AppearanceCell.Options.UseFont = True
        Me.rowpis_cst.AppearanceCell.Options.UseTextOptions = True
        Me.rowpis_cst.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_cst.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_cst.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_cst.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_cst.AppearanceHeader.Options.UseFont = True
        Me.rowpis_cst.AppearanceHeader.Options.UseTextOptions = True
        Me.rowpis_cst.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_cst.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_cst.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_cst.Name = "rowpis_cst"
        Me.rowpis_cst.Properties.Caption = "pis_cst"
        Me.rowpis_cst.Properties.FieldName = "pis_cst"
        '
        'rowpis_aliquota
        '
        Me.rowpis_aliquota.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_aliquota.AppearanceCell.Options.UseFont = True
        Me.rowpis_aliquota.AppearanceCell.Options.UseTextOptions = True
        Me.rowpis_aliquota.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_aliquota.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_aliquota.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_aliquota.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_aliquota.AppearanceHeader.Options.UseFont = True
        Me.rowpis_aliquota.AppearanceHeader.Options.UseTextOptions = True
        Me.rowpis_aliquota.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_aliquota.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_aliquota.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_aliquota.Name = "rowpis_aliquota"
        Me.rowpis_aliquota.Properties.Caption = "pis_aliquota"
        Me.rowpis_aliquota.Properties.FieldName = "pis_aliquota"
        '
        'rowcofins_cst
        '
        Me.rowcofins_cst.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_cst.AppearanceCell.Options.UseFont = True
        Me.rowcofins_cst.AppearanceCell.Options.UseTextOptions = True
        Me.rowcofins_cst.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_cst.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_cst.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_cst.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_cst.AppearanceHeader.Options.UseFont = True
        Me.rowcofins_cst.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcofins_cst.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_cst.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_cst.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_cst.Name = "rowcofins_cst"
        Me.rowcofins_cst.Properties.Caption = "cofins_cst"
        Me.rowcofins_cst.Properties.FieldName = "cofins_cst"
        '
        'rowcofins_aliquota
        '
        Me.rowcofins_aliquota.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_aliquota.AppearanceCell.Options.UseFont = True
        Me.rowcofins_aliquota.AppearanceCell.Options.UseTextOptions = True
        Me.rowcofins_aliquota.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_aliquota.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_aliquota.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_aliquota.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_aliquota.AppearanceHeader.Options.UseFont = True
        Me.rowcofins_aliquota.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcofins_aliquota.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_aliquota.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_aliquota.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_aliquota.Name = "rowcofins_aliquota"
        Me.rowcofins_aliquota.Properties.Caption = "cofins_aliquota"
        Me.rowcofins_aliquota.Properties.FieldName = "cofins_aliquota"
        '
        'rowcfop
        '
        Me.rowcfop.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcfop.AppearanceCell.Options.UseFont = True
        Me.rowcfop.AppearanceCell.Options.UseTextOptions = True
        Me.rowcfop.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcfop.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcfop.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcfop.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcfop.AppearanceHeader.Options.UseFont = True
        Me.rowcfop.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcfop.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcfop.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcfop.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcfop.Name = "rowcfop"
        Me.rowcfop.Properties.Caption = "cfop"
        Me.rowcfop.Properties.FieldName = "cfop"
        '
        'rowicms_cstST
        '
        Me.rowicms_cstST.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_cstST.AppearanceCell.Options.UseFont = True
        Me.rowicms_cstST.AppearanceCell.Options.UseTextOptions = True
        Me.rowicms_cstST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_cstST.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_cstST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_cstST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_cstST.AppearanceHeader.Options.UseFont = True
        Me.rowicms_cstST.AppearanceHeader.Options.UseTextOptions = True
        Me.rowicms_cstST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_cstST.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_cstST.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_cstST.Name = "rowicms_cstST"
        Me.rowicms_cstST.Properties.Caption = "icms_cst ST"
        Me.rowicms_cstST.Properties.FieldName = "icms_cstST"
        '
        'rowicms_aliquotaST
        '
        Me.rowicms_aliquotaST.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_aliquotaST.AppearanceCell.Options.UseFont = True
        Me.rowicms_aliquotaST.AppearanceCell.Options.UseTextOptions = True
        Me.rowicms_aliquotaST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_aliquotaST.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_aliquotaST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_aliquotaST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowicms_aliquotaST.AppearanceHeader.Options.UseFont = True
        Me.rowicms_aliquotaST.AppearanceHeader.Options.UseTextOptions = True
        Me.rowicms_aliquotaST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowicms_aliquotaST.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowicms_aliquotaST.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowicms_aliquotaST.Name = "rowicms_aliquotaST"
        Me.rowicms_aliquotaST.Properties.Caption = "icms_aliquota ST"
        Me.rowicms_aliquotaST.Properties.FieldName = "icms_aliquotaST"
        '
        'rowpis_cstST
        '
        Me.rowpis_cstST.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_cstST.AppearanceCell.Options.UseFont = True
        Me.rowpis_cstST.AppearanceCell.Options.UseTextOptions = True
        Me.rowpis_cstST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_cstST.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_cstST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_cstST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_cstST.AppearanceHeader.Options.UseFont = True
        Me.rowpis_cstST.AppearanceHeader.Options.UseTextOptions = True
        Me.rowpis_cstST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_cstST.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_cstST.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_cstST.Name = "rowpis_cstST"
        Me.rowpis_cstST.Properties.Caption = "pis_cst ST"
        Me.rowpis_cstST.Properties.FieldName = "pis_cstST"
        '
        'rowpis_aliquotaST
        '
        Me.rowpis_aliquotaST.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_aliquotaST.AppearanceCell.Options.UseFont = True
        Me.rowpis_aliquotaST.AppearanceCell.Options.UseTextOptions = True
        Me.rowpis_aliquotaST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_aliquotaST.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_aliquotaST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_aliquotaST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowpis_aliquotaST.AppearanceHeader.Options.UseFont = True
        Me.rowpis_aliquotaST.AppearanceHeader.Options.UseTextOptions = True
        Me.rowpis_aliquotaST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowpis_aliquotaST.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowpis_aliquotaST.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowpis_aliquotaST.Name = "rowpis_aliquotaST"
        Me.rowpis_aliquotaST.Properties.Caption = "pis_aliquota ST"
        Me.rowpis_aliquotaST.Properties.FieldName = "pis_aliquotaST"
        '
        'rowcofins_cstST
        '
        Me.rowcofins_cstST.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_cstST.AppearanceCell.Options.UseFont = True
        Me.rowcofins_cstST.AppearanceCell.Options.UseTextOptions = True
        Me.rowcofins_cstST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_cstST.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_cstST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_cstST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_cstST.AppearanceHeader.Options.UseFont = True
        Me.rowcofins_cstST.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcofins_cstST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_cstST.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_cstST.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_cstST.Name = "rowcofins_cstST"
        Me.rowcofins_cstST.Properties.Caption = "cofins_cst ST"
        Me.rowcofins_cstST.Properties.FieldName = "cofins_cstST"
        '
        'rowcofins_aliquotaST
        '
        Me.rowcofins_aliquotaST.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_aliquotaST.AppearanceCell.Options.UseFont = True
        Me.rowcofins_aliquotaST.AppearanceCell.Options.UseTextOptions = True
        Me.rowcofins_aliquotaST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_aliquotaST.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_aliquotaST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_aliquotaST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcofins_aliquotaST.AppearanceHeader.Options.UseFont = True
        Me.rowcofins_aliquotaST.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcofins_aliquotaST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcofins_aliquotaST.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcofins_aliquotaST.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcofins_aliquotaST.Name = "rowcofins_aliquotaST"
        Me.rowcofins_aliquotaST.Properties.Caption = "cofins_aliquota ST"
        Me.rowcofins_aliquotaST.Properties.FieldName = "cofins_aliquotaST"
        '
        'rowcfopST
        '
        Me.rowcfopST.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcfopST.AppearanceCell.Options.UseFont = True
        Me.rowcfopST.AppearanceCell.Options.UseTextOptions = True
        Me.rowcfopST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcfopST.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcfopST.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcfopST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowcfopST.AppearanceHeader.Options.UseFont = True
        Me.rowcfopST.AppearanceHeader.Options.UseTextOptions = True
        Me.rowcfopST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowcfopST.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowcfopST.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowcfopST.Name = "rowcfopST"
        Me.rowcfopST.Properties.Caption = "cfop ST"
        Me.rowcfopST.Properties.FieldName = "cfopST"
        '
        'rowobsSAT
        '
        Me.rowobsSAT.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowobsSAT.AppearanceCell.Options.UseFont = True
        Me.rowobsSAT.AppearanceCell.Options.UseTextOptions = True
        Me.rowobsSAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowobsSAT.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowobsSAT.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowobsSAT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowobsSAT.AppearanceHeader.Options.UseFont = True
        Me.rowobsSAT.AppearanceHeader.Options.UseTextOptions = True
        Me.rowobsSAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.rowobsSAT.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rowobsSAT.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.rowobsSAT.Name = "rowobsSAT"
        Me.rowobsSAT.Properties.Caption = "obs SAT"
        Me.rowobsSAT.Properties.FieldName = "obsSAT"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdSalvar, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.cmdEtiquetas, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdImprimirPedido, Me.cmdHistorico, Me.cmdTileItem1, Me.BarSubItem2, Me.cmdSalvaL, Me.cmdExcluiL, Me.cmdCaixa})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 23
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(998, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Caption = "Salvar Alterações"
        Me.cmdSalvar.Id = 3
        Me.cmdSalvar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvar.Name = "cmdSalvar"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Troca"
        Me.BarButtonItem2.Id = 4
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Desconto"
        Me.BarButtonItem3.Id = 5
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdEtiquetas
        '
        Me.cmdEtiquetas.Caption = "Imprimir Etiquetas"
        Me.cmdEtiquetas.Id = 7
        Me.cmdEtiquetas.ImageOptions.SvgImage = CType(resources.GetObject("cmdEtiquetas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEtiquetas.Name = "cmdEtiquetas"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Sair"
        Me.cmdSair.Id = 15
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimirPedido
        '
        Me.cmdImprimirPedido.Caption = "Imprimir Pedido"
        Me.cmdImprimirPedido.Id = 16
        Me.cmdImprimirPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimirPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimirPedido.Name = "cmdImprimirPedido"
        Me.cmdImprimirPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Histórico de Recebimento"
        Me.cmdHistorico.Id = 17
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdTileItem1
        '
        Me.cmdTileItem1.Caption = "Últimas Entradas"
        Me.cmdTileItem1.Id = 18
        Me.cmdTileItem1.ImageOptions.SvgImage = CType(resources.GetObject("cmdTileItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTileItem1.Name = "cmdTileItem1"
        Me.cmdTileItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Layout do Grid"
        Me.BarSubItem2.Id = 19
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaL), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiL)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvaL
        '
        Me.cmdSalvaL.Caption = "Salvar Layout"
        Me.cmdSalvaL.Id = 20
        Me.cmdSalvaL.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvaL.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvaL.Name = "cmdSalvaL"
        '
        'cmdExcluiL
        '
        Me.cmdExcluiL.Caption = "Excluir Layout"
        Me.cmdExcluiL.Id = 21
        Me.cmdExcluiL.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluiL.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluiL.Name = "cmdExcluiL"
        '
        'cmdCaixa
        '
        Me.cmdCaixa.Caption = "Atualizar Caixa Local"
        Me.cmdCaixa.Id = 22
        Me.cmdCaixa.ImageOptions.SvgImage = CType(resources.GetObject("cmdCaixa.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCaixa.Name = "cmdCaixa"
        Me.cmdCaixa.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup6})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdSalvar)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.cmdSair)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        '
        'frmNFCeEmissor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.VGridControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmNFCeEmissor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configurações do Emissor NFC-e"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfceemissorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNFCe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfceatualizariniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents NfceemissorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsNFCe As DalreNix.dsNFCe
    Friend WithEvents rowcaixaestacao As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcod_regime As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowrazaonfe As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcnpj As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowie As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcep As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowtipologradouro As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowlogradouro As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rownumero As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcomplemento As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowbairro As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcidade As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowestado As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcidadeibge As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowidcsc As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcsc As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowlinkqrcode As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowibgeUF As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowdadosPFX As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowsenhaPFX As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowvalidadePFX As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowicms_cst As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowicms_aliquota As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpis_cst As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpis_aliquota As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcofins_cst As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcofins_aliquota As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcfop As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowicms_cstST As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowicms_aliquotaST As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpis_cstST As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpis_aliquotaST As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcofins_cstST As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcofins_aliquotaST As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcfopST As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowobsSAT As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cmdSalvar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHistorico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTileItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents NfceatualizariniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmdCaixa As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
