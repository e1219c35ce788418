Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContratosClienteCPF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContratosClienteCPF))
        Me.fraBusca = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.fraCliente = New DevExpress.XtraEditors.GroupControl()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContratoscpfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New DalreNix.dsCrediario()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colplano_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colncontrato = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlcompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlentrada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlsaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvltac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvljuros = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvltotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraBusca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBusca.SuspendLayout()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCliente.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContratoscpfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraBusca
        '
        Me.fraBusca.Controls.Add(Me.SimpleButton5)
        Me.fraBusca.Controls.Add(Me.fraCPF)
        Me.fraBusca.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraBusca.Location = New System.Drawing.Point(0, 0)
        Me.fraBusca.Name = "fraBusca"
        Me.fraBusca.Size = New System.Drawing.Size(784, 60)
        Me.fraBusca.TabIndex = 0
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(144, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(56, 56)
        Me.SimpleButton5.TabIndex = 3
        Me.SimpleButton5.Text = "Buscar"
        '
        'fraCPF
        '
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF.Controls.Add(Me.txtCPF)
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF.Location = New System.Drawing.Point(2, 2)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(142, 56)
        Me.fraCPF.TabIndex = 1
        Me.fraCPF.Text = "CPF"
        '
        'txtCPF
        '
        Me.txtCPF.EditValue = ""
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(6, 24)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseBackColor = True
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(130, 28)
        Me.txtCPF.TabIndex = 0
        '
        'fraCliente
        '
        Me.fraCliente.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCliente.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCliente.AppearanceCaption.Options.UseFont = True
        Me.fraCliente.AppearanceCaption.Options.UseForeColor = True
        Me.fraCliente.Controls.Add(Me.lblCliente)
        Me.fraCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCliente.Location = New System.Drawing.Point(0, 60)
        Me.fraCliente.Name = "fraCliente"
        Me.fraCliente.Size = New System.Drawing.Size(784, 60)
        Me.fraCliente.TabIndex = 7
        Me.fraCliente.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Location = New System.Drawing.Point(2, 22)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCliente.Size = New System.Drawing.Size(780, 36)
        Me.lblCliente.TabIndex = 0
        Me.lblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ContratoscpfBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 120)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(784, 278)
        Me.GridControl1.TabIndex = 8
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContratoscpfBindingSource
        '
        Me.ContratoscpfBindingSource.DataMember = "contratos_cpf"
        Me.ContratoscpfBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 45
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colplano_descricao, Me.colncontrato, Me.coldtemissao, Me.colvlcompra, Me.colvlentrada, Me.colvlsaldo, Me.colvltac, Me.colvljuros, Me.colvltotal, Me.colqtdparcelas})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'colplano_descricao
        '
        Me.colplano_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colplano_descricao.AppearanceCell.Options.UseFont = True
        Me.colplano_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colplano_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colplano_descricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colplano_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colplano_descricao.AppearanceHeader.Options.UseFont = True
        Me.colplano_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colplano_descricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colplano_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colplano_descricao.Caption = "Plano"
        Me.colplano_descricao.FieldName = "plano_descricao"
        Me.colplano_descricao.Name = "colplano_descricao"
        Me.colplano_descricao.OptionsColumn.AllowEdit = False
        Me.colplano_descricao.OptionsColumn.AllowFocus = False
        Me.colplano_descricao.OptionsFilter.AllowAutoFilter = False
        Me.colplano_descricao.OptionsFilter.AllowFilter = False
        Me.colplano_descricao.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colplano_descricao.Visible = True
        Me.colplano_descricao.VisibleIndex = 0
        Me.colplano_descricao.Width = 150
        '
        'colncontrato
        '
        Me.colncontrato.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colncontrato.AppearanceCell.Options.UseFont = True
        Me.colncontrato.AppearanceCell.Options.UseTextOptions = True
        Me.colncontrato.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colncontrato.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colncontrato.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colncontrato.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colncontrato.AppearanceHeader.Options.UseFont = True
        Me.colncontrato.AppearanceHeader.Options.UseTextOptions = True
        Me.colncontrato.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colncontrato.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colncontrato.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colncontrato.Caption = "Nº do Contrato"
        Me.colncontrato.FieldName = "ncontrato"
        Me.colncontrato.Name = "colncontrato"
        Me.colncontrato.OptionsColumn.AllowEdit = False
        Me.colncontrato.OptionsColumn.AllowFocus = False
        Me.colncontrato.OptionsFilter.AllowAutoFilter = False
        Me.colncontrato.OptionsFilter.AllowFilter = False
        Me.colncontrato.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colncontrato.Visible = True
        Me.colncontrato.VisibleIndex = 1
        Me.colncontrato.Width = 81
        '
        'coldtemissao
        '
        Me.coldtemissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtemissao.AppearanceCell.Options.UseFont = True
        Me.coldtemissao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtemissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtemissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtemissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtemissao.AppearanceHeader.Options.UseFont = True
        Me.coldtemissao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtemissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtemissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtemissao.Caption = "Data de Emissão"
        Me.coldtemissao.DisplayFormat.FormatString = "d"
        Me.coldtemissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtemissao.FieldName = "dtemissao"
        Me.coldtemissao.Name = "coldtemissao"
        Me.coldtemissao.OptionsColumn.AllowEdit = False
        Me.coldtemissao.OptionsColumn.AllowFocus = False
        Me.coldtemissao.OptionsFilter.AllowAutoFilter = False
        Me.coldtemissao.OptionsFilter.AllowFilter = False
        Me.coldtemissao.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtemissao.Visible = True
        Me.coldtemissao.VisibleIndex = 2
        '
        'colvlcompra
        '
        Me.colvlcompra.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlcompra.AppearanceCell.Options.UseFont = True
        Me.colvlcompra.AppearanceCell.Options.UseTextOptions = True
        Me.colvlcompra.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlcompra.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlcompra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlcompra.AppearanceHeader.Options.UseFont = True
        Me.colvlcompra.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlcompra.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlcompra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlcompra.Caption = "Valor da Compra"
        Me.colvlcompra.DisplayFormat.FormatString = "n2"
        Me.colvlcompra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlcompra.FieldName = "vlcompra"
        Me.colvlcompra.Name = "colvlcompra"
        Me.colvlcompra.OptionsColumn.AllowEdit = False
        Me.colvlcompra.OptionsColumn.AllowFocus = False
        Me.colvlcompra.OptionsFilter.AllowAutoFilter = False
        Me.colvlcompra.OptionsFilter.AllowFilter = False
        Me.colvlcompra.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlcompra.Visible = True
        Me.colvlcompra.VisibleIndex = 3
        Me.colvlcompra.Width = 71
        '
        'colvlentrada
        '
        Me.colvlentrada.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlentrada.AppearanceCell.Options.UseFont = True
        Me.colvlentrada.AppearanceCell.Options.UseTextOptions = True
        Me.colvlentrada.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlentrada.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlentrada.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlentrada.AppearanceHeader.Options.UseFont = True
        Me.colvlentrada.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlentrada.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlentrada.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlentrada.Caption = "Entrada"
        Me.colvlentrada.DisplayFormat.FormatString = "n2"
        Me.colvlentrada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlentrada.FieldName = "vlentrada"
        Me.colvlentrada.Name = "colvlentrada"
        Me.colvlentrada.OptionsColumn.AllowEdit = False
        Me.colvlentrada.OptionsColumn.AllowFocus = False
        Me.colvlentrada.OptionsFilter.AllowAutoFilter = False
        Me.colvlentrada.OptionsFilter.AllowFilter = False
        Me.colvlentrada.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlentrada.Visible = True
        Me.colvlentrada.VisibleIndex = 4
        Me.colvlentrada.Width = 63
        '
        'colvlsaldo
        '
        Me.colvlsaldo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlsaldo.AppearanceCell.Options.UseFont = True
        Me.colvlsaldo.AppearanceCell.Options.UseTextOptions = True
        Me.colvlsaldo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlsaldo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlsaldo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlsaldo.AppearanceHeader.Options.UseFont = True
        Me.colvlsaldo.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlsaldo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlsaldo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlsaldo.Caption = "Saldo Financiado"
        Me.colvlsaldo.DisplayFormat.FormatString = "n2"
        Me.colvlsaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlsaldo.FieldName = "vlsaldo"
        Me.colvlsaldo.Name = "colvlsaldo"
        Me.colvlsaldo.OptionsColumn.AllowEdit = False
        Me.colvlsaldo.OptionsColumn.AllowFocus = False
        Me.colvlsaldo.OptionsFilter.AllowAutoFilter = False
        Me.colvlsaldo.OptionsFilter.AllowFilter = False
        Me.colvlsaldo.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlsaldo.Visible = True
        Me.colvlsaldo.VisibleIndex = 5
        Me.colvlsaldo.Width = 70
        '
        'colvltac
        '
        Me.colvltac.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltac.AppearanceCell.Options.UseFont = True
        Me.colvltac.AppearanceCell.Options.UseTextOptions = True
        Me.colvltac.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvltac.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvltac.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltac.AppearanceHeader.Options.UseFont = True
        Me.colvltac.AppearanceHeader.Options.UseTextOptions = True
        Me.colvltac.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvltac.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvltac.Caption = "TAC"
        Me.colvltac.DisplayFormat.FormatString = "n2"
        Me.colvltac.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvltac.FieldName = "vltac"
        Me.colvltac.Name = "colvltac"
        Me.colvltac.OptionsColumn.AllowEdit = False
        Me.colvltac.OptionsColumn.AllowFocus = False
        Me.colvltac.OptionsFilter.AllowAutoFilter = False
        Me.colvltac.OptionsFilter.AllowFilter = False
        Me.colvltac.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvltac.Visible = True
        Me.colvltac.VisibleIndex = 6
        Me.colvltac.Width = 57
        '
        'colvljuros
        '
        Me.colvljuros.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvljuros.AppearanceCell.Options.UseFont = True
        Me.colvljuros.AppearanceCell.Options.UseTextOptions = True
        Me.colvljuros.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvljuros.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvljuros.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvljuros.AppearanceHeader.Options.UseFont = True
        Me.colvljuros.AppearanceHeader.Options.UseTextOptions = True
        Me.colvljuros.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvljuros.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvljuros.Caption = "Juros"
        Me.colvljuros.DisplayFormat.FormatString = "n2"
        Me.colvljuros.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvljuros.FieldName = "vljuros"
        Me.colvljuros.Name = "colvljuros"
        Me.colvljuros.OptionsColumn.AllowEdit = False
        Me.colvljuros.OptionsColumn.AllowFocus = False
        Me.colvljuros.OptionsFilter.AllowAutoFilter = False
        Me.colvljuros.OptionsFilter.AllowFilter = False
        Me.colvljuros.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvljuros.Visible = True
        Me.colvljuros.VisibleIndex = 7
        Me.colvljuros.Width = 57
        '
        'colvltotal
        '
        Me.colvltotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceCell.Options.UseFont = True
        Me.colvltotal.AppearanceCell.Options.UseTextOptions = True
        Me.colvltotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvltotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvltotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceHeader.Options.UseFont = True
        Me.colvltotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colvltotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvltotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvltotal.Caption = "Total"
        Me.colvltotal.DisplayFormat.FormatString = "n2"
        Me.colvltotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvltotal.FieldName = "vltotal"
        Me.colvltotal.Name = "colvltotal"
        Me.colvltotal.OptionsColumn.AllowEdit = False
        Me.colvltotal.OptionsColumn.AllowFocus = False
        Me.colvltotal.OptionsFilter.AllowAutoFilter = False
        Me.colvltotal.OptionsFilter.AllowFilter = False
        Me.colvltotal.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvltotal.Visible = True
        Me.colvltotal.VisibleIndex = 8
        Me.colvltotal.Width = 69
        '
        'colqtdparcelas
        '
        Me.colqtdparcelas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcelas.AppearanceCell.Options.UseFont = True
        Me.colqtdparcelas.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdparcelas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcelas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcelas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcelas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcelas.AppearanceHeader.Options.UseFont = True
        Me.colqtdparcelas.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdparcelas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcelas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcelas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcelas.Caption = "Qtd. Parcelas"
        Me.colqtdparcelas.DisplayFormat.FormatString = "n0"
        Me.colqtdparcelas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdparcelas.FieldName = "qtdparcelas"
        Me.colqtdparcelas.Name = "colqtdparcelas"
        Me.colqtdparcelas.OptionsColumn.AllowEdit = False
        Me.colqtdparcelas.OptionsColumn.AllowFocus = False
        Me.colqtdparcelas.OptionsFilter.AllowAutoFilter = False
        Me.colqtdparcelas.OptionsFilter.AllowFilter = False
        Me.colqtdparcelas.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdparcelas.Visible = True
        Me.colqtdparcelas.VisibleIndex = 9
        Me.colqtdparcelas.Width = 73
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton6)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 398)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(784, 64)
        Me.PanelControl2.TabIndex = 1
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(722, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(60, 60)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'frmContratosClienteCPF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 462)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraCliente)
        Me.Controls.Add(Me.fraBusca)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContratosClienteCPF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contratos Pendentes do Cliente"
        CType(Me.fraBusca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBusca.ResumeLayout(False)
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCliente.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContratoscpfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraBusca As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCliente As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCliente As Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ContratoscpfBindingSource As BindingSource
    Friend WithEvents DsCrediario As dsCrediario
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlcompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlentrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlsaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvltac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvljuros As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvltotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplano_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colncontrato As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
