Namespace DalreNix
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCrediario"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet
    
    Private tablecontratos_cpf As contratos_cpfDataTable
    
    Private tablestatus_geral As status_geralDataTable
    
    Private tablecred_status As cred_statusDataTable
    
    Private tablecred_parcela As cred_parcelaDataTable
    
    Private tablecred_statusparcela As cred_statusparcelaDataTable
    
    Private tablecred_contrato As cred_contratoDataTable
    
    Private tablecontratos_do_acordo As contratos_do_acordoDataTable
    
    Private tablecred_planos As cred_planosDataTable
    
    Private tableparcelas_aberto As parcelas_abertoDataTable
    
    Private tablecarne01 As carne01DataTable
    
    Private tableformaspagamento As formaspagamentoDataTable
    
    Private tablecapaparcela As capaparcelaDataTable
    
    Private tableefetivar_acordo As efetivar_acordoDataTable
    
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
            If (Not (ds.Tables("contratos_cpf")) Is Nothing) Then
                MyBase.Tables.Add(New contratos_cpfDataTable(ds.Tables("contratos_cpf")))
            End If
            If (Not (ds.Tables("status_geral")) Is Nothing) Then
                MyBase.Tables.Add(New status_geralDataTable(ds.Tables("status_geral")))
            End If
            If (Not (ds.Tables("cred_status")) Is Nothing) Then
                MyBase.Tables.Add(New cred_statusDataTable(ds.Tables("cred_status")))
            End If
            If (Not (ds.Tables("cred_parcela")) Is Nothing) Then
                MyBase.Tables.Add(New cred_parcelaDataTable(ds.Tables("cred_parcela")))
            End If
            If (Not (ds.Tables("cred_statusparcela")) Is Nothing) Then
                MyBase.Tables.Add(New cred_statusparcelaDataTable(ds.Tables("cred_statusparcela")))
            End If
            If (Not (ds.Tables("cred_contrato")) Is Nothing) Then
                MyBase.Tables.Add(New cred_contratoDataTable(ds.Tables("cred_contrato")))
            End If
            If (Not (ds.Tables("contratos_do_acordo")) Is Nothing) Then
                MyBase.Tables.Add(New contratos_do_acordoDataTable(ds.Tables("contratos_do_acordo")))
            End If
            If (Not (ds.Tables("cred_planos")) Is Nothing) Then
                MyBase.Tables.Add(New cred_planosDataTable(ds.Tables("cred_planos")))
            End If
            If (Not (ds.Tables("parcelas_aberto")) Is Nothing) Then
                MyBase.Tables.Add(New parcelas_abertoDataTable(ds.Tables("parcelas_aberto")))
            End If
            If (Not (ds.Tables("carne01")) Is Nothing) Then
                MyBase.Tables.Add(New carne01DataTable(ds.Tables("carne01")))
            End If
            If (Not (ds.Tables("formaspagamento")) Is Nothing) Then
                MyBase.Tables.Add(New formaspagamentoDataTable(ds.Tables("formaspagamento")))
            End If
            If (Not (ds.Tables("capaparcela")) Is Nothing) Then
                MyBase.Tables.Add(New capaparcelaDataTable(ds.Tables("capaparcela")))
            End If
            If (Not (ds.Tables("efetivar_acordo")) Is Nothing) Then
                MyBase.Tables.Add(New efetivar_acordoDataTable(ds.Tables("efetivar_acordo")))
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
    Public ReadOnly Property contratos_cpf() As contratos_cpfDataTable
        Get
            Return Me.tablecontratos_cpf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property status_geral() As status_geralDataTable
        Get
            Return Me.tablestatus_geral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_status() As cred_statusDataTable
        Get
            Return Me.tablecred_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_parcela() As cred_parcelaDataTable
        Get
            Return Me.tablecred_parcela
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_statusparcela() As cred_statusparcelaDataTable
        Get
            Return Me.tablecred_statusparcela
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_contrato() As cred_contratoDataTable
        Get
            Return Me.tablecred_contrato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contratos_do_acordo() As contratos_do_acordoDataTable
        Get
            Return Me.tablecontratos_do_acordo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cred_planos() As cred_planosDataTable
        Get
            Return Me.tablecred_planos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parcelas_aberto() As parcelas_abertoDataTable
        Get
            Return Me.tableparcelas_aberto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property carne01() As carne01DataTable
        Get
            Return Me.tablecarne01
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property formaspagamento() As formaspagamentoDataTable
        Get
            Return Me.tableformaspagamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property capaparcela() As capaparcelaDataTable
        Get
            Return Me.tablecapaparcela
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property efetivar_acordo() As efetivar_acordoDataTable
        Get
            Return Me.tableefetivar_acordo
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
        Dim cln As dsCrediario = CType(MyBase.Clone,dsCrediario)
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
            If (Not (ds.Tables("contratos_cpf")) Is Nothing) Then
                MyBase.Tables.Add(New contratos_cpfDataTable(ds.Tables("contratos_cpf")))
            End If
            If (Not (ds.Tables("status_geral")) Is Nothing) Then
                MyBase.Tables.Add(New status_geralDataTable(ds.Tables("status_geral")))
            End If
            If (Not (ds.Tables("cred_status")) Is Nothing) Then
                MyBase.Tables.Add(New cred_statusDataTable(ds.Tables("cred_status")))
            End If
            If (Not (ds.Tables("cred_parcela")) Is Nothing) Then
                MyBase.Tables.Add(New cred_parcelaDataTable(ds.Tables("cred_parcela")))
            End If
            If (Not (ds.Tables("cred_statusparcela")) Is Nothing) Then
                MyBase.Tables.Add(New cred_statusparcelaDataTable(ds.Tables("cred_statusparcela")))
            End If
            If (Not (ds.Tables("cred_contrato")) Is Nothing) Then
                MyBase.Tables.Add(New cred_contratoDataTable(ds.Tables("cred_contrato")))
            End If
            If (Not (ds.Tables("contratos_do_acordo")) Is Nothing) Then
                MyBase.Tables.Add(New contratos_do_acordoDataTable(ds.Tables("contratos_do_acordo")))
            End If
            If (Not (ds.Tables("cred_planos")) Is Nothing) Then
                MyBase.Tables.Add(New cred_planosDataTable(ds.Tables("cred_planos")))
            End If
            If (Not (ds.Tables("parcelas_aberto")) Is Nothing) Then
                MyBase.Tables.Add(New parcelas_abertoDataTable(ds.Tables("parcelas_aberto")))
            End If
            If (Not (ds.Tables("carne01")) Is Nothing) Then
                MyBase.Tables.Add(New carne01DataTable(ds.Tables("carne01")))
            End If
            If (Not (ds.Tables("formaspagamento")) Is Nothing) Then
                MyBase.Tables.Add(New formaspagamentoDataTable(ds.Tables("formaspagamento")))
            End If
            If (Not (ds.Tables("capaparcela")) Is Nothing) Then
                MyBase.Tables.Add(New capaparcelaDataTable(ds.Tables("capaparcela")))
            End If
            If (Not (ds.Tables("efetivar_acordo")) Is Nothing) Then
                MyBase.Tables.Add(New efetivar_acordoDataTable(ds.Tables("efetivar_acordo")))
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
        Me.tablecontratos_cpf = CType(MyBase.Tables("contratos_cpf"),contratos_cpfDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontratos_cpf) Is Nothing) Then
                Me.tablecontratos_cpf.InitVars
            End If
        End If
        Me.tablestatus_geral = CType(MyBase.Tables("status_geral"),status_geralDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestatus_geral) Is Nothing) Then
                Me.tablestatus_geral.InitVars
            End If
        End If
        Me.tablecred_status = CType(MyBase.Tables("cred_status"),cred_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_status) Is Nothing) Then
                Me.tablecred_status.InitVars
            End If
        End If
        Me.tablecred_parcela = CType(MyBase.Tables("cred_parcela"),cred_parcelaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_parcela) Is Nothing) Then
                Me.tablecred_parcela.InitVars
            End If
        End If
        Me.tablecred_statusparcela = CType(MyBase.Tables("cred_statusparcela"),cred_statusparcelaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_statusparcela) Is Nothing) Then
                Me.tablecred_statusparcela.InitVars
            End If
        End If
        Me.tablecred_contrato = CType(MyBase.Tables("cred_contrato"),cred_contratoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_contrato) Is Nothing) Then
                Me.tablecred_contrato.InitVars
            End If
        End If
        Me.tablecontratos_do_acordo = CType(MyBase.Tables("contratos_do_acordo"),contratos_do_acordoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontratos_do_acordo) Is Nothing) Then
                Me.tablecontratos_do_acordo.InitVars
            End If
        End If
        Me.tablecred_planos = CType(MyBase.Tables("cred_planos"),cred_planosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecred_planos) Is Nothing) Then
                Me.tablecred_planos.InitVars
            End If
        End If
        Me.tableparcelas_aberto = CType(MyBase.Tables("parcelas_aberto"),parcelas_abertoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparcelas_aberto) Is Nothing) Then
                Me.tableparcelas_aberto.InitVars
            End If
        End If
        Me.tablecarne01 = CType(MyBase.Tables("carne01"),carne01DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecarne01) Is Nothing) Then
                Me.tablecarne01.InitVars
            End If
        End If
        Me.tableformaspagamento = CType(MyBase.Tables("formaspagamento"),formaspagamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformaspagamento) Is Nothing) Then
                Me.tableformaspagamento.InitVars
            End If
        End If
        Me.tablecapaparcela = CType(MyBase.Tables("capaparcela"),capaparcelaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecapaparcela) Is Nothing) Then
                Me.tablecapaparcela.InitVars
            End If
        End If
        Me.tableefetivar_acordo = CType(MyBase.Tables("efetivar_acordo"),efetivar_acordoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableefetivar_acordo) Is Nothing) Then
                Me.tableefetivar_acordo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCrediario"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCrediario.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecontratos_cpf = New contratos_cpfDataTable()
        MyBase.Tables.Add(Me.tablecontratos_cpf)
        Me.tablestatus_geral = New status_geralDataTable()
        MyBase.Tables.Add(Me.tablestatus_geral)
        Me.tablecred_status = New cred_statusDataTable()
        MyBase.Tables.Add(Me.tablecred_status)
        Me.tablecred_parcela = New cred_parcelaDataTable()
        MyBase.Tables.Add(Me.tablecred_parcela)
        Me.tablecred_statusparcela = New cred_statusparcelaDataTable()
        MyBase.Tables.Add(Me.tablecred_statusparcela)
        Me.tablecred_contrato = New cred_contratoDataTable()
        MyBase.Tables.Add(Me.tablecred_contrato)
        Me.tablecontratos_do_acordo = New contratos_do_acordoDataTable()
        MyBase.Tables.Add(Me.tablecontratos_do_acordo)
        Me.tablecred_planos = New cred_planosDataTable()
        MyBase.Tables.Add(Me.tablecred_planos)
        Me.tableparcelas_aberto = New parcelas_abertoDataTable()
        MyBase.Tables.Add(Me.tableparcelas_aberto)
        Me.tablecarne01 = New carne01DataTable()
        MyBase.Tables.Add(Me.tablecarne01)
        Me.tableformaspagamento = New formaspagamentoDataTable()
        MyBase.Tables.Add(Me.tableformaspagamento)
        Me.tablecapaparcela = New capaparcelaDataTable()
        MyBase.Tables.Add(Me.tablecapaparcela)
        Me.tableefetivar_acordo = New efetivar_acordoDataTable()
        MyBase.Tables.Add(Me.tableefetivar_acordo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecontratos_cpf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializestatus_geral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecred_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecred_parcela() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecred_statusparcela() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecred_contrato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecontratos_do_acordo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecred_planos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeparcelas_aberto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecarne01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeformaspagamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecapaparcela() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeefetivar_acordo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCrediario = New dsCrediario()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
End Namespace
