Option Strict Off
Option Explicit On

Namespace DalreNix
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsImpressao"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet
    
    Private tablepedidocliente_cabec As pedidocliente_cabecDataTable
    
    Private tablepedidocliente_item As pedidocliente_itemDataTable
    
    Private tablecaixa_cabec As caixa_cabecDataTable
    
    Private tablecaixa_venda As caixa_vendaDataTable
    
    Private tablecaixa_grupos As caixa_gruposDataTable
    
    Private tablecaixa_outrasoperacoes As caixa_outrasoperacoesDataTable
    
    Private tablecaixa_formas As caixa_formasDataTable
    
    Private tablecaixa_cartoes As caixa_cartoesDataTable
    
    Private tablecaixa_vendedores As caixa_vendedoresDataTable
    
    Private tablecaixa_dinheiro As caixa_dinheiroDataTable
    
    Private tablevaletroca As valetrocaDataTable
    
    Private tableetiquetas As etiquetasDataTable
    
    Private tableetiquetas_tipos As etiquetas_tiposDataTable
    
    Private tableetiquetas_outras As etiquetas_outrasDataTable
    
    Private tableetqtextolivre As etqtextolivreDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("pedidocliente_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedidocliente_cabecDataTable(ds.Tables("pedidocliente_cabec")))
            End If
            If (Not (ds.Tables("pedidocliente_item")) Is Nothing) Then
                MyBase.Tables.Add(New pedidocliente_itemDataTable(ds.Tables("pedidocliente_item")))
            End If
            If (Not (ds.Tables("caixa_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_cabecDataTable(ds.Tables("caixa_cabec")))
            End If
            If (Not (ds.Tables("caixa_venda")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_vendaDataTable(ds.Tables("caixa_venda")))
            End If
            If (Not (ds.Tables("caixa_grupos")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_gruposDataTable(ds.Tables("caixa_grupos")))
            End If
            If (Not (ds.Tables("caixa_outrasoperacoes")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_outrasoperacoesDataTable(ds.Tables("caixa_outrasoperacoes")))
            End If
            If (Not (ds.Tables("caixa_formas")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_formasDataTable(ds.Tables("caixa_formas")))
            End If
            If (Not (ds.Tables("caixa_cartoes")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_cartoesDataTable(ds.Tables("caixa_cartoes")))
            End If
            If (Not (ds.Tables("caixa_vendedores")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_vendedoresDataTable(ds.Tables("caixa_vendedores")))
            End If
            If (Not (ds.Tables("caixa_dinheiro")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_dinheiroDataTable(ds.Tables("caixa_dinheiro")))
            End If
            If (Not (ds.Tables("valetroca")) Is Nothing) Then
                MyBase.Tables.Add(New valetrocaDataTable(ds.Tables("valetroca")))
            End If
            If (Not (ds.Tables("etiquetas")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetasDataTable(ds.Tables("etiquetas")))
            End If
            If (Not (ds.Tables("etiquetas_tipos")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetas_tiposDataTable(ds.Tables("etiquetas_tipos")))
            End If
            If (Not (ds.Tables("etiquetas_outras")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetas_outrasDataTable(ds.Tables("etiquetas_outras")))
            End If
            If (Not (ds.Tables("etqtextolivre")) Is Nothing) Then
                MyBase.Tables.Add(New etqtextolivreDataTable(ds.Tables("etqtextolivre")))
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
    Public ReadOnly Property pedidocliente_cabec() As pedidocliente_cabecDataTable
        Get
            Return Me.tablepedidocliente_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedidocliente_item() As pedidocliente_itemDataTable
        Get
            Return Me.tablepedidocliente_item
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_cabec() As caixa_cabecDataTable
        Get
            Return Me.tablecaixa_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_venda() As caixa_vendaDataTable
        Get
            Return Me.tablecaixa_venda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_grupos() As caixa_gruposDataTable
        Get
            Return Me.tablecaixa_grupos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_outrasoperacoes() As caixa_outrasoperacoesDataTable
        Get
            Return Me.tablecaixa_outrasoperacoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_formas() As caixa_formasDataTable
        Get
            Return Me.tablecaixa_formas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_cartoes() As caixa_cartoesDataTable
        Get
            Return Me.tablecaixa_cartoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_vendedores() As caixa_vendedoresDataTable
        Get
            Return Me.tablecaixa_vendedores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caixa_dinheiro() As caixa_dinheiroDataTable
        Get
            Return Me.tablecaixa_dinheiro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property valetroca() As valetrocaDataTable
        Get
            Return Me.tablevaletroca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etiquetas() As etiquetasDataTable
        Get
            Return Me.tableetiquetas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etiquetas_tipos() As etiquetas_tiposDataTable
        Get
            Return Me.tableetiquetas_tipos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etiquetas_outras() As etiquetas_outrasDataTable
        Get
            Return Me.tableetiquetas_outras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etqtextolivre() As etqtextolivreDataTable
        Get
            Return Me.tableetqtextolivre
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
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsImpressao = CType(MyBase.Clone,dsImpressao)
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
            If (Not (ds.Tables("pedidocliente_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedidocliente_cabecDataTable(ds.Tables("pedidocliente_cabec")))
            End If
            If (Not (ds.Tables("pedidocliente_item")) Is Nothing) Then
                MyBase.Tables.Add(New pedidocliente_itemDataTable(ds.Tables("pedidocliente_item")))
            End If
            If (Not (ds.Tables("caixa_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_cabecDataTable(ds.Tables("caixa_cabec")))
            End If
            If (Not (ds.Tables("caixa_venda")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_vendaDataTable(ds.Tables("caixa_venda")))
            End If
            If (Not (ds.Tables("caixa_grupos")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_gruposDataTable(ds.Tables("caixa_grupos")))
            End If
            If (Not (ds.Tables("caixa_outrasoperacoes")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_outrasoperacoesDataTable(ds.Tables("caixa_outrasoperacoes")))
            End If
            If (Not (ds.Tables("caixa_formas")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_formasDataTable(ds.Tables("caixa_formas")))
            End If
            If (Not (ds.Tables("caixa_cartoes")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_cartoesDataTable(ds.Tables("caixa_cartoes")))
            End If
            If (Not (ds.Tables("caixa_vendedores")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_vendedoresDataTable(ds.Tables("caixa_vendedores")))
            End If
            If (Not (ds.Tables("caixa_dinheiro")) Is Nothing) Then
                MyBase.Tables.Add(New caixa_dinheiroDataTable(ds.Tables("caixa_dinheiro")))
            End If
            If (Not (ds.Tables("valetroca")) Is Nothing) Then
                MyBase.Tables.Add(New valetrocaDataTable(ds.Tables("valetroca")))
            End If
            If (Not (ds.Tables("etiquetas")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetasDataTable(ds.Tables("etiquetas")))
            End If
            If (Not (ds.Tables("etiquetas_tipos")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetas_tiposDataTable(ds.Tables("etiquetas_tipos")))
            End If
            If (Not (ds.Tables("etiquetas_outras")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetas_outrasDataTable(ds.Tables("etiquetas_outras")))
            End If
            If (Not (ds.Tables("etqtextolivre")) Is Nothing) Then
                MyBase.Tables.Add(New etqtextolivreDataTable(ds.Tables("etqtextolivre")))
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
        Me.tablepedidocliente_cabec = CType(MyBase.Tables("pedidocliente_cabec"),pedidocliente_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedidocliente_cabec) Is Nothing) Then
                Me.tablepedidocliente_cabec.InitVars
            End If
        End If
        Me.tablepedidocliente_item = CType(MyBase.Tables("pedidocliente_item"),pedidocliente_itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedidocliente_item) Is Nothing) Then
                Me.tablepedidocliente_item.InitVars
            End If
        End If
        Me.tablecaixa_cabec = CType(MyBase.Tables("caixa_cabec"),caixa_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_cabec) Is Nothing) Then
                Me.tablecaixa_cabec.InitVars
            End If
        End If
        Me.tablecaixa_venda = CType(MyBase.Tables("caixa_venda"),caixa_vendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_venda) Is Nothing) Then
                Me.tablecaixa_venda.InitVars
            End If
        End If
        Me.tablecaixa_grupos = CType(MyBase.Tables("caixa_grupos"),caixa_gruposDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_grupos) Is Nothing) Then
                Me.tablecaixa_grupos.InitVars
            End If
        End If
        Me.tablecaixa_outrasoperacoes = CType(MyBase.Tables("caixa_outrasoperacoes"),caixa_outrasoperacoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_outrasoperacoes) Is Nothing) Then
                Me.tablecaixa_outrasoperacoes.InitVars
            End If
        End If
        Me.tablecaixa_formas = CType(MyBase.Tables("caixa_formas"),caixa_formasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_formas) Is Nothing) Then
                Me.tablecaixa_formas.InitVars
            End If
        End If
        Me.tablecaixa_cartoes = CType(MyBase.Tables("caixa_cartoes"),caixa_cartoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_cartoes) Is Nothing) Then
                Me.tablecaixa_cartoes.InitVars
            End If
        End If
        Me.tablecaixa_vendedores = CType(MyBase.Tables("caixa_vendedores"),caixa_vendedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_vendedores) Is Nothing) Then
                Me.tablecaixa_vendedores.InitVars
            End If
        End If
        Me.tablecaixa_dinheiro = CType(MyBase.Tables("caixa_dinheiro"),caixa_dinheiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaixa_dinheiro) Is Nothing) Then
                Me.tablecaixa_dinheiro.InitVars
            End If
        End If
        Me.tablevaletroca = CType(MyBase.Tables("valetroca"),valetrocaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevaletroca) Is Nothing) Then
                Me.tablevaletroca.InitVars
            End If
        End If
        Me.tableetiquetas = CType(MyBase.Tables("etiquetas"),etiquetasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetiquetas) Is Nothing) Then
                Me.tableetiquetas.InitVars
            End If
        End If
        Me.tableetiquetas_tipos = CType(MyBase.Tables("etiquetas_tipos"),etiquetas_tiposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetiquetas_tipos) Is Nothing) Then
                Me.tableetiquetas_tipos.InitVars
            End If
        End If
        Me.tableetiquetas_outras = CType(MyBase.Tables("etiquetas_outras"),etiquetas_outrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetiquetas_outras) Is Nothing) Then
                Me.tableetiquetas_outras.InitVars
            End If
        End If
        Me.tableetqtextolivre = CType(MyBase.Tables("etqtextolivre"),etqtextolivreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetqtextolivre) Is Nothing) Then
                Me.tableetqtextolivre.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsImpressao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsImpressao.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepedidocliente_cabec = New pedidocliente_cabecDataTable()
        MyBase.Tables.Add(Me.tablepedidocliente_cabec)
        Me.tablepedidocliente_item = New pedidocliente_itemDataTable()
        MyBase.Tables.Add(Me.tablepedidocliente_item)
        Me.tablecaixa_cabec = New caixa_cabecDataTable()
        MyBase.Tables.Add(Me.tablecaixa_cabec)
        Me.tablecaixa_venda = New caixa_vendaDataTable()
        MyBase.Tables.Add(Me.tablecaixa_venda)
        Me.tablecaixa_grupos = New caixa_gruposDataTable()
        MyBase.Tables.Add(Me.tablecaixa_grupos)
        Me.tablecaixa_outrasoperacoes = New caixa_outrasoperacoesDataTable()
        MyBase.Tables.Add(Me.tablecaixa_outrasoperacoes)
        Me.tablecaixa_formas = New caixa_formasDataTable()
        MyBase.Tables.Add(Me.tablecaixa_formas)
        Me.tablecaixa_cartoes = New caixa_cartoesDataTable()
        MyBase.Tables.Add(Me.tablecaixa_cartoes)
        Me.tablecaixa_vendedores = New caixa_vendedoresDataTable()
        MyBase.Tables.Add(Me.tablecaixa_vendedores)
        Me.tablecaixa_dinheiro = New caixa_dinheiroDataTable()
        MyBase.Tables.Add(Me.tablecaixa_dinheiro)
        Me.tablevaletroca = New valetrocaDataTable()
        MyBase.Tables.Add(Me.tablevaletroca)
        Me.tableetiquetas = New etiquetasDataTable()
        MyBase.Tables.Add(Me.tableetiquetas)
        Me.tableetiquetas_tipos = New etiquetas_tiposDataTable()
        MyBase.Tables.Add(Me.tableetiquetas_tipos)
        Me.tableetiquetas_outras = New etiquetas_outrasDataTable()
        MyBase.Tables.Add(Me.tableetiquetas_outras)
        Me.tableetqtextolivre = New etqtextolivreDataTable()
        MyBase.Tables.Add(Me.tableetqtextolivre)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedidocliente_cabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedidocliente_item() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_cabec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_venda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_grupos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_outrasoperacoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_formas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_cartoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_vendedores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecaixa_dinheiro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevaletroca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeetiquetas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeetiquetas_tipos() As Boolean
        Return false
    End Function
    
End Class
End Namespace
