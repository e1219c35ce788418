Namespace DalreNix
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsVenda"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsVenda
    Inherits Global.System.Data.DataSet
    
    Private tablevendedor As vendedorDataTable
    
    Private tablepedidovenda As pedidovendaDataTable
    
    Private tableconsulta_pedido As consulta_pedidoDataTable
    
    Private tablevenda_pagto As venda_pagtoDataTable
    
    Private tablevenda_movimento As venda_movimentoDataTable
    
    Private tablecalcular_pagamento As calcular_pagamentoDataTable
    
    Private tablepedido_cabec As pedido_cabecDataTable
    
    Private tablevenda_tipo As venda_tipoDataTable
    
    Private tablevenda_financeiro As venda_financeiroDataTable
    
    Private tablebanca_preco As banca_precoDataTable
    
    Private tablebanca_exibir As banca_exibirDataTable
    
    Private tablebanca_cabec As banca_cabecDataTable
    
    Private tablebanca_status As banca_statusDataTable
    
    Private tablevenda_cabec As venda_cabecDataTable
    
    Private tablesynovo As synovoDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        MyBase.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        MyBase.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New vendedorDataTable(ds.Tables("vendedor")))
            End If
            If (Not (ds.Tables("pedidovenda")) Is Nothing) Then
                MyBase.Tables.Add(New pedidovendaDataTable(ds.Tables("pedidovenda")))
            End If
            If (Not (ds.Tables("consulta_pedido")) Is Nothing) Then
                MyBase.Tables.Add(New consulta_pedidoDataTable(ds.Tables("consulta_pedido")))
            End If
            If (Not (ds.Tables("venda_pagto")) Is Nothing) Then
                MyBase.Tables.Add(New venda_pagtoDataTable(ds.Tables("venda_pagto")))
            End If
            If (Not (ds.Tables("venda_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New venda_movimentoDataTable(ds.Tables("venda_movimento")))
            End If
            If (Not (ds.Tables("calcular_pagamento")) Is Nothing) Then
                MyBase.Tables.Add(New calcular_pagamentoDataTable(ds.Tables("calcular_pagamento")))
            End If
            If (Not (ds.Tables("pedido_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_cabecDataTable(ds.Tables("pedido_cabec")))
            End If
            If (Not (ds.Tables("venda_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New venda_tipoDataTable(ds.Tables("venda_tipo")))
            End If
            If (Not (ds.Tables("venda_financeiro")) Is Nothing) Then
                MyBase.Tables.Add(New venda_financeiroDataTable(ds.Tables("venda_financeiro")))
            End If
            If (Not (ds.Tables("banca_preco")) Is Nothing) Then
                MyBase.Tables.Add(New banca_precoDataTable(ds.Tables("banca_preco")))
            End If
            If (Not (ds.Tables("banca_exibir")) Is Nothing) Then
                MyBase.Tables.Add(New banca_exibirDataTable(ds.Tables("banca_exibir")))
            End If
            If (Not (ds.Tables("banca_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New banca_cabecDataTable(ds.Tables("banca_cabec")))
            End If
            If (Not (ds.Tables("banca_status")) Is Nothing) Then
                MyBase.Tables.Add(New banca_statusDataTable(ds.Tables("banca_status")))
            End If
            If (Not (ds.Tables("venda_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New venda_cabecDataTable(ds.Tables("venda_cabec")))
            End If
            If (Not (ds.Tables("synovo")) Is Nothing) Then
                MyBase.Tables.Add(New synovoDataTable(ds.Tables("synovo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendedor() As vendedorDataTable
        Get
            Return Me.tablevendedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedidovenda() As pedidovendaDataTable
        Get
            Return Me.tablepedidovenda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property consulta_pedido() As consulta_pedidoDataTable
        Get
            Return Me.tableconsulta_pedido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_pagto() As venda_pagtoDataTable
        Get
            Return Me.tablevenda_pagto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_movimento() As venda_movimentoDataTable
        Get
            Return Me.tablevenda_movimento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property calcular_pagamento() As calcular_pagamentoDataTable
        Get
            Return Me.tablecalcular_pagamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedido_cabec() As pedido_cabecDataTable
        Get
            Return Me.tablepedido_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_tipo() As venda_tipoDataTable
        Get
            Return Me.tablevenda_tipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_financeiro() As venda_financeiroDataTable
        Get
            Return Me.tablevenda_financeiro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property banca_preco() As banca_precoDataTable
        Get
            Return Me.tablebanca_preco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property banca_exibir() As banca_exibirDataTable
        Get
            Return Me.tablebanca_exibir
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property banca_cabec() As banca_cabecDataTable
        Get
            Return Me.tablebanca_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property banca_status() As banca_statusDataTable
        Get
            Return Me.tablebanca_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property venda_cabec() As venda_cabecDataTable
        Get
            Return Me.tablevenda_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property synovo() As synovoDataTable
        Get
            Return Me.tablesynovo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        MyBase.BeginInit
        Me.InitClass
        MyBase.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsVenda = CType(MyBase.Clone,dsVenda)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New vendedorDataTable(ds.Tables("vendedor")))
            End If
            If (Not (ds.Tables("pedidovenda")) Is Nothing) Then
                MyBase.Tables.Add(New pedidovendaDataTable(ds.Tables("pedidovenda")))
            End If
            If (Not (ds.Tables("consulta_pedido")) Is Nothing) Then
                MyBase.Tables.Add(New consulta_pedidoDataTable(ds.Tables("consulta_pedido")))
            End If
            If (Not (ds.Tables("venda_pagto")) Is Nothing) Then
                MyBase.Tables.Add(New venda_pagtoDataTable(ds.Tables("venda_pagto")))
            End If
            If (Not (ds.Tables("venda_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New venda_movimentoDataTable(ds.Tables("venda_movimento")))
            End If
            If (Not (ds.Tables("calcular_pagamento")) Is Nothing) Then
                MyBase.Tables.Add(New calcular_pagamentoDataTable(ds.Tables("calcular_pagamento")))
            End If
            If (Not (ds.Tables("pedido_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_cabecDataTable(ds.Tables("pedido_cabec")))
            End If
            If (Not (ds.Tables("venda_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New venda_tipoDataTable(ds.Tables("venda_tipo")))
            End If
            If (Not (ds.Tables("venda_financeiro")) Is Nothing) Then
                MyBase.Tables.Add(New venda_financeiroDataTable(ds.Tables("venda_financeiro")))
            End If
            If (Not (ds.Tables("banca_preco")) Is Nothing) Then
                MyBase.Tables.Add(New banca_precoDataTable(ds.Tables("banca_preco")))
            End If
            If (Not (ds.Tables("banca_exibir")) Is Nothing) Then
                MyBase.Tables.Add(New banca_exibirDataTable(ds.Tables("banca_exibir")))
            End If
            If (Not (ds.Tables("banca_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New banca_cabecDataTable(ds.Tables("banca_cabec")))
            End If
            If (Not (ds.Tables("banca_status")) Is Nothing) Then
                MyBase.Tables.Add(New banca_statusDataTable(ds.Tables("banca_status")))
            End If
            If (Not (ds.Tables("venda_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New venda_cabecDataTable(ds.Tables("venda_cabec")))
            End If
            If (Not (ds.Tables("synovo")) Is Nothing) Then
                MyBase.Tables.Add(New synovoDataTable(ds.Tables("synovo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablevendedor = CType(MyBase.Tables("vendedor"),vendedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendedor) Is Nothing) Then
                Me.tablevendedor.InitVars
            End If
        End If
        Me.tablepedidovenda = CType(MyBase.Tables("pedidovenda"),pedidovendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedidovenda) Is Nothing) Then
                Me.tablepedidovenda.InitVars
            End If
        End If
        Me.tableconsulta_pedido = CType(MyBase.Tables("consulta_pedido"),consulta_pedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconsulta_pedido) Is Nothing) Then
                Me.tableconsulta_pedido.InitVars
            End If
        End If
        Me.tablevenda_pagto = CType(MyBase.Tables("venda_pagto"),venda_pagtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_pagto) Is Nothing) Then
                Me.tablevenda_pagto.InitVars
            End If
        End If
        Me.tablevenda_movimento = CType(MyBase.Tables("venda_movimento"),venda_movimentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_movimento) Is Nothing) Then
                Me.tablevenda_movimento.InitVars
            End If
        End If
        Me.tablecalcular_pagamento = CType(MyBase.Tables("calcular_pagamento"),calcular_pagamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecalcular_pagamento) Is Nothing) Then
                Me.tablecalcular_pagamento.InitVars
            End If
        End If
        Me.tablepedido_cabec = CType(MyBase.Tables("pedido_cabec"),pedido_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedido_cabec) Is Nothing) Then
                Me.tablepedido_cabec.InitVars
            End If
        End If
        Me.tablevenda_tipo = CType(MyBase.Tables("venda_tipo"),venda_tipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_tipo) Is Nothing) Then
                Me.tablevenda_tipo.InitVars
            End If
        End If
        Me.tablevenda_financeiro = CType(MyBase.Tables("venda_financeiro"),venda_financeiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_financeiro) Is Nothing) Then
                Me.tablevenda_financeiro.InitVars
            End If
        End If
        Me.tablebanca_preco = CType(MyBase.Tables("banca_preco"),banca_precoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebanca_preco) Is Nothing) Then
                Me.tablebanca_preco.InitVars
            End If
        End If
        Me.tablebanca_exibir = CType(MyBase.Tables("banca_exibir"),banca_exibirDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebanca_exibir) Is Nothing) Then
                Me.tablebanca_exibir.InitVars
            End If
        End If
        Me.tablebanca_cabec = CType(MyBase.Tables("banca_cabec"),banca_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebanca_cabec) Is Nothing) Then
                Me.tablebanca_cabec.InitVars
            End If
        End If
        Me.tablebanca_status = CType(MyBase.Tables("banca_status"),banca_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebanca_status) Is Nothing) Then
                Me.tablebanca_status.InitVars
            End If
        End If
        Me.tablevenda_cabec = CType(MyBase.Tables("venda_cabec"),venda_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevenda_cabec) Is Nothing) Then
                Me.tablevenda_cabec.InitVars
            End If
        End If
        Me.tablesynovo = CType(MyBase.Tables("synovo"),synovoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesynovo) Is Nothing) Then
                Me.tablesynovo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsVenda"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsVenda.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevendedor = New vendedorDataTable()
        MyBase.Tables.Add(Me.tablevendedor)
        Me.tablepedidovenda = New pedidovendaDataTable()
        MyBase.Tables.Add(Me.tablepedidovenda)
        Me.tableconsulta_pedido = New consulta_pedidoDataTable()
        MyBase.Tables.Add(Me.tableconsulta_pedido)
        Me.tablevenda_pagto = New venda_pagtoDataTable()
        MyBase.Tables.Add(Me.tablevenda_pagto)
        Me.tablevenda_movimento = New venda_movimentoDataTable()
        MyBase.Tables.Add(Me.tablevenda_movimento)
        Me.tablecalcular_pagamento = New calcular_pagamentoDataTable()
        MyBase.Tables.Add(Me.tablecalcular_pagamento)
        Me.tablepedido_cabec = New pedido_cabecDataTable()
        MyBase.Tables.Add(Me.tablepedido_cabec)
        Me.tablevenda_tipo = New venda_tipoDataTable()
        MyBase.Tables.Add(Me.tablevenda_tipo)
        Me.tablevenda_financeiro = New venda_financeiroDataTable()
        MyBase.Tables.Add(Me.tablevenda_financeiro)
        Me.tablebanca_preco = New banca_precoDataTable()
        MyBase.Tables.Add(Me.tablebanca_preco)
        Me.tablebanca_exibir = New banca_exibirDataTable()
        MyBase.Tables.Add(Me.tablebanca_exibir)
        Me.tablebanca_cabec = New banca_cabecDataTable()
        MyBase.Tables.Add(Me.tablebanca_cabec)
        Me.tablebanca_status = New banca_statusDataTable()
        MyBase.Tables.Add(Me.tablebanca_status)
        Me.tablevenda_cabec = New venda_cabecDataTable()
        MyBase.Tables.Add(Me.tablevenda_cabec)
        Me.tablesynovo = New synovoDataTable()
        MyBase.Tables.Add(Me.tablesynovo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedidovenda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeconsulta_pedido() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_pagto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_movimento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecalcular_pagamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedido_cabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_tipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_financeiro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializebanca_preco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializebanca_exibir() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializebanca_cabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializebanca_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevenda_cabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesynovo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
End Class
End Namespace
