Namespace DalreNix
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRecebimento"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsRecebimento
    Inherits Global.System.Data.DataSet
    
    Private tablepedcompra_consulta As pedcompra_consultaDataTable
    
    Private tablepedido_statusrecebe As pedido_statusrecebeDataTable
    
    Private tablefornecedor As fornecedorDataTable
    
    Private tablepedcompra_receber As pedcompra_receberDataTable
    
    Private tablemodelos_ncm As modelos_ncmDataTable
    
    Private tableselecionar_modelos As selecionar_modelosDataTable
    
    Private tablepedcompra_recebecabec As pedcompra_recebecabecDataTable
    
    Private tablepedcompra_recebeitens As pedcompra_recebeitensDataTable
    
    Private tablecnpjfornecedor As cnpjfornecedorDataTable
    
    Private tablesempedido_receber As sempedido_receberDataTable
    
    Private tablesp_cabec As sp_cabecDataTable
    
    Private tablesp_status As sp_statusDataTable
    
    Private tablesp_atualizarpreco As sp_atualizarprecoDataTable
    
    Private tablesp_qtdetiquetas As sp_qtdetiquetasDataTable
    
    Private tablehistorico_xml As historico_xmlDataTable
    
    Private tablerepositorio_nfe_prod As repositorio_nfe_prodDataTable
    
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("pedcompra_consulta")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_consultaDataTable(ds.Tables("pedcompra_consulta")))
            End If
            If (Not (ds.Tables("pedido_statusrecebe")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_statusrecebeDataTable(ds.Tables("pedido_statusrecebe")))
            End If
            If (Not (ds.Tables("fornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New fornecedorDataTable(ds.Tables("fornecedor")))
            End If
            If (Not (ds.Tables("pedcompra_receber")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_receberDataTable(ds.Tables("pedcompra_receber")))
            End If
            If (Not (ds.Tables("modelos_ncm")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_ncmDataTable(ds.Tables("modelos_ncm")))
            End If
            If (Not (ds.Tables("selecionar_modelos")) Is Nothing) Then
                MyBase.Tables.Add(New selecionar_modelosDataTable(ds.Tables("selecionar_modelos")))
            End If
            If (Not (ds.Tables("pedcompra_recebecabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebecabecDataTable(ds.Tables("pedcompra_recebecabec")))
            End If
            If (Not (ds.Tables("pedcompra_recebeitens")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebeitensDataTable(ds.Tables("pedcompra_recebeitens")))
            End If
            If (Not (ds.Tables("cnpjfornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New cnpjfornecedorDataTable(ds.Tables("cnpjfornecedor")))
            End If
            If (Not (ds.Tables("sempedido_receber")) Is Nothing) Then
                MyBase.Tables.Add(New sempedido_receberDataTable(ds.Tables("sempedido_receber")))
            End If
            If (Not (ds.Tables("sp_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New sp_cabecDataTable(ds.Tables("sp_cabec")))
            End If
            If (Not (ds.Tables("sp_status")) Is Nothing) Then
                MyBase.Tables.Add(New sp_statusDataTable(ds.Tables("sp_status")))
            End If
            If (Not (ds.Tables("sp_atualizarpreco")) Is Nothing) Then
                MyBase.Tables.Add(New sp_atualizarprecoDataTable(ds.Tables("sp_atualizarpreco")))
            End If
            If (Not (ds.Tables("sp_qtdetiquetas")) Is Nothing) Then
                MyBase.Tables.Add(New sp_qtdetiquetasDataTable(ds.Tables("sp_qtdetiquetas")))
            End If
            If (Not (ds.Tables("historico_xml")) Is Nothing) Then
                MyBase.Tables.Add(New historico_xmlDataTable(ds.Tables("historico_xml")))
            End If
            If (Not (ds.Tables("repositorio_nfe_prod")) Is Nothing) Then
                MyBase.Tables.Add(New repositorio_nfe_prodDataTable(ds.Tables("repositorio_nfe_prod")))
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
    Public ReadOnly Property pedcompra_consulta() As pedcompra_consultaDataTable
        Get
            Return Me.tablepedcompra_consulta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedido_statusrecebe() As pedido_statusrecebeDataTable
        Get
            Return Me.tablepedido_statusrecebe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property fornecedor() As fornecedorDataTable
        Get
            Return Me.tablefornecedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_receber() As pedcompra_receberDataTable
        Get
            Return Me.tablepedcompra_receber
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelos_ncm() As modelos_ncmDataTable
        Get
            Return Me.tablemodelos_ncm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property selecionar_modelos() As selecionar_modelosDataTable
        Get
            Return Me.tableselecionar_modelos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_recebecabec() As pedcompra_recebecabecDataTable
        Get
            Return Me.tablepedcompra_recebecabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedcompra_recebeitens() As pedcompra_recebeitensDataTable
        Get
            Return Me.tablepedcompra_recebeitens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cnpjfornecedor() As cnpjfornecedorDataTable
        Get
            Return Me.tablecnpjfornecedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sempedido_receber() As sempedido_receberDataTable
        Get
            Return Me.tablesempedido_receber
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_cabec() As sp_cabecDataTable
        Get
            Return Me.tablesp_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_status() As sp_statusDataTable
        Get
            Return Me.tablesp_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_atualizarpreco() As sp_atualizarprecoDataTable
        Get
            Return Me.tablesp_atualizarpreco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_qtdetiquetas() As sp_qtdetiquetasDataTable
        Get
            Return Me.tablesp_qtdetiquetas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property historico_xml() As historico_xmlDataTable
        Get
            Return Me.tablehistorico_xml
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property repositorio_nfe_prod() As repositorio_nfe_prodDataTable
        Get
            Return Me.tablerepositorio_nfe_prod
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
        Dim cln As dsRecebimento = CType(MyBase.Clone,dsRecebimento)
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
            If (Not (ds.Tables("pedcompra_consulta")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_consultaDataTable(ds.Tables("pedcompra_consulta")))
            End If
            If (Not (ds.Tables("pedido_statusrecebe")) Is Nothing) Then
                MyBase.Tables.Add(New pedido_statusrecebeDataTable(ds.Tables("pedido_statusrecebe")))
            End If
            If (Not (ds.Tables("fornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New fornecedorDataTable(ds.Tables("fornecedor")))
            End If
            If (Not (ds.Tables("pedcompra_receber")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_receberDataTable(ds.Tables("pedcompra_receber")))
            End If
            If (Not (ds.Tables("modelos_ncm")) Is Nothing) Then
                MyBase.Tables.Add(New modelos_ncmDataTable(ds.Tables("modelos_ncm")))
            End If
            If (Not (ds.Tables("selecionar_modelos")) Is Nothing) Then
                MyBase.Tables.Add(New selecionar_modelosDataTable(ds.Tables("selecionar_modelos")))
            End If
            If (Not (ds.Tables("pedcompra_recebecabec")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebecabecDataTable(ds.Tables("pedcompra_recebecabec")))
            End If
            If (Not (ds.Tables("pedcompra_recebeitens")) Is Nothing) Then
                MyBase.Tables.Add(New pedcompra_recebeitensDataTable(ds.Tables("pedcompra_recebeitens")))
            End If
            If (Not (ds.Tables("cnpjfornecedor")) Is Nothing) Then
                MyBase.Tables.Add(New cnpjfornecedorDataTable(ds.Tables("cnpjfornecedor")))
            End If
            If (Not (ds.Tables("sempedido_receber")) Is Nothing) Then
                MyBase.Tables.Add(New sempedido_receberDataTable(ds.Tables("sempedido_receber")))
            End If
            If (Not (ds.Tables("sp_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New sp_cabecDataTable(ds.Tables("sp_cabec")))
            End If
            If (Not (ds.Tables("sp_status")) Is Nothing) Then
                MyBase.Tables.Add(New sp_statusDataTable(ds.Tables("sp_status")))
            End If
            If (Not (ds.Tables("sp_atualizarpreco")) Is Nothing) Then
                MyBase.Tables.Add(New sp_atualizarprecoDataTable(ds.Tables("sp_atualizarpreco")))
            End If
            If (Not (ds.Tables("sp_qtdetiquetas")) Is Nothing) Then
                MyBase.Tables.Add(New sp_qtdetiquetasDataTable(ds.Tables("sp_qtdetiquetas")))
            End If
            If (Not (ds.Tables("historico_xml")) Is Nothing) Then
                MyBase.Tables.Add(New historico_xmlDataTable(ds.Tables("historico_xml")))
            End If
            If (Not (ds.Tables("repositorio_nfe_prod")) Is Nothing) Then
                MyBase.Tables.Add(New repositorio_nfe_prodDataTable(ds.Tables("repositorio_nfe_prod")))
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
        Me.tablepedcompra_consulta = CType(MyBase.Tables("pedcompra_consulta"),pedcompra_consultaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_consulta) Is Nothing) Then
                Me.tablepedcompra_consulta.InitVars
            End If
        End If
        Me.tablepedido_statusrecebe = CType(MyBase.Tables("pedido_statusrecebe"),pedido_statusrecebeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedido_statusrecebe) Is Nothing) Then
                Me.tablepedido_statusrecebe.InitVars
            End If
        End If
        Me.tablefornecedor = CType(MyBase.Tables("fornecedor"),fornecedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefornecedor) Is Nothing) Then
                Me.tablefornecedor.InitVars
            End If
        End If
        Me.tablepedcompra_receber = CType(MyBase.Tables("pedcompra_receber"),pedcompra_receberDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_receber) Is Nothing) Then
                Me.tablepedcompra_receber.InitVars
            End If
        End If
        Me.tablemodelos_ncm = CType(MyBase.Tables("modelos_ncm"),modelos_ncmDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelos_ncm) Is Nothing) Then
                Me.tablemodelos_ncm.InitVars
            End If
        End If
        Me.tableselecionar_modelos = CType(MyBase.Tables("selecionar_modelos"),selecionar_modelosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableselecionar_modelos) Is Nothing) Then
                Me.tableselecionar_modelos.InitVars
            End If
        End If
        Me.tablepedcompra_recebecabec = CType(MyBase.Tables("pedcompra_recebecabec"),pedcompra_recebecabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_recebecabec) Is Nothing) Then
                Me.tablepedcompra_recebecabec.InitVars
            End If
        End If
        Me.tablepedcompra_recebeitens = CType(MyBase.Tables("pedcompra_recebeitens"),pedcompra_recebeitensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedcompra_recebeitens) Is Nothing) Then
                Me.tablepedcompra_recebeitens.InitVars
            End If
        End If
        Me.tablecnpjfornecedor = CType(MyBase.Tables("cnpjfornecedor"),cnpjfornecedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecnpjfornecedor) Is Nothing) Then
                Me.tablecnpjfornecedor.InitVars
            End If
        End If
        Me.tablesempedido_receber = CType(MyBase.Tables("sempedido_receber"),sempedido_receberDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesempedido_receber) Is Nothing) Then
                Me.tablesempedido_receber.InitVars
            End If
        End If
        Me.tablesp_cabec = CType(MyBase.Tables("sp_cabec"),sp_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_cabec) Is Nothing) Then
                Me.tablesp_cabec.InitVars
            End If
        End If
        Me.tablesp_status = CType(MyBase.Tables("sp_status"),sp_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_status) Is Nothing) Then
                Me.tablesp_status.InitVars
            End If
        End If
        Me.tablesp_atualizarpreco = CType(MyBase.Tables("sp_atualizarpreco"),sp_atualizarprecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_atualizarpreco) Is Nothing) Then
                Me.tablesp_atualizarpreco.InitVars
            End If
        End If
        Me.tablesp_qtdetiquetas = CType(MyBase.Tables("sp_qtdetiquetas"),sp_qtdetiquetasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_qtdetiquetas) Is Nothing) Then
                Me.tablesp_qtdetiquetas.InitVars
            End If
        End If
        Me.tablehistorico_xml = CType(MyBase.Tables("historico_xml"),historico_xmlDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehistorico_xml) Is Nothing) Then
                Me.tablehistorico_xml.InitVars
            End If
        End If
        Me.tablerepositorio_nfe_prod = CType(MyBase.Tables("repositorio_nfe_prod"),repositorio_nfe_prodDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerepositorio_nfe_prod) Is Nothing) Then
                Me.tablerepositorio_nfe_prod.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRecebimento"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRecebimento.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepedcompra_consulta = New pedcompra_consultaDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_consulta)
        Me.tablepedido_statusrecebe = New pedido_statusrecebeDataTable()
        MyBase.Tables.Add(Me.tablepedido_statusrecebe)
        Me.tablefornecedor = New fornecedorDataTable()
        MyBase.Tables.Add(Me.tablefornecedor)
        Me.tablepedcompra_receber = New pedcompra_receberDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_receber)
        Me.tablemodelos_ncm = New modelos_ncmDataTable()
        MyBase.Tables.Add(Me.tablemodelos_ncm)
        Me.tableselecionar_modelos = New selecionar_modelosDataTable()
        MyBase.Tables.Add(Me.tableselecionar_modelos)
        Me.tablepedcompra_recebecabec = New pedcompra_recebecabecDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_recebecabec)
        Me.tablepedcompra_recebeitens = New pedcompra_recebeitensDataTable()
        MyBase.Tables.Add(Me.tablepedcompra_recebeitens)
        Me.tablecnpjfornecedor = New cnpjfornecedorDataTable()
        MyBase.Tables.Add(Me.tablecnpjfornecedor)
        Me.tablesempedido_receber = New sempedido_receberDataTable()
        MyBase.Tables.Add(Me.tablesempedido_receber)
        Me.tablesp_cabec = New sp_cabecDataTable()
        MyBase.Tables.Add(Me.tablesp_cabec)
        Me.tablesp_status = New sp_statusDataTable()
        MyBase.Tables.Add(Me.tablesp_status)
        Me.tablesp_atualizarpreco = New sp_atualizarprecoDataTable()
        MyBase.Tables.Add(Me.tablesp_atualizarpreco)
        Me.tablesp_qtdetiquetas = New sp_qtdetiquetasDataTable()
        MyBase.Tables.Add(Me.tablesp_qtdetiquetas)
        Me.tablehistorico_xml = New historico_xmlDataTable()
        MyBase.Tables.Add(Me.tablehistorico_xml)
        Me.tablerepositorio_nfe_prod = New repositorio_nfe_prodDataTable()
        MyBase.Tables.Add(Me.tablerepositorio_nfe_prod)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_consulta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedido_statusrecebe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializefornecedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedcompra_receber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelos_ncm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeselecionar_modelos() As Boolean
        Return false
    End Function
    
End Class
End Namespace
