Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsComunicacao"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsComunicacao
    Inherits Global.System.Data.DataSet
    
    Private tablemarca As marcaDataTable
    
    Private tablegrupo As grupoDataTable
    
    Private tablegenero As generoDataTable
    
    Private tablecategoria As categoriaDataTable
    
    Private tablesubcategoria As subcategoriaDataTable
    
    Private tablecolecao As colecaoDataTable
    
    Private tablecor As corDataTable
    
    Private tabletamanho As tamanhoDataTable
    
    Private tableunidade As unidadeDataTable
    
    Private tablemodelo As modeloDataTable
    
    Private tablemodelo_cor As modelo_corDataTable
    
    Private tableproduto As produtoDataTable
    
    Private tableusuario As usuarioDataTable
    
    Private tablevendedor As vendedorDataTable
    
    Private tablevenda_pagto As venda_pagtoDataTable
    
    Private tablevenda_movimento As venda_movimentoDataTable
    
    Private tablelicenca As licencaDataTable
    
    Private tablearray As arrayDataTable
    
    Private tabletransferencia_pendente As transferencia_pendenteDataTable
    
    Private tabledelmodelo As delmodeloDataTable
    
    Private tabledelmodelocor As delmodelocorDataTable
    
    Private tabledelproduto As delprodutoDataTable
    
    Private tableversao_loja As versao_lojaDataTable
    
    Private tableacesso_opcoes As acesso_opcoesDataTable
    
    Private tableacesso_botao As acesso_botaoDataTable
    
    Private tablescript As scriptDataTable
    
    Private tablepr_cabec As pr_cabecDataTable
    
    Private tablepr_itens As pr_itensDataTable
    
    Private tablepr_modelos As pr_modelosDataTable
    
    Private tablepr_cabecbrinde As pr_cabecbrindeDataTable
    
    Private tablepr_modelosbrinde As pr_modelosbrindeDataTable
    
    Private tableloja As lojaDataTable
    
    Private tabledelmodelocorfotos As delmodelocorfotosDataTable
    
    Private tablemodelo_cor_fotos As modelo_cor_fotosDataTable
    
    Private tablepr_combocabec As pr_combocabecDataTable
    
    Private tablepr_combolista As pr_combolistaDataTable
    
    Private tablepr_combomodelos As pr_combomodelosDataTable
    
    Private tablenfe_pendente As nfe_pendenteDataTable
    
    Private tableatualizar_nfce As atualizar_nfceDataTable
    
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
            If (Not (ds.Tables("marca")) Is Nothing) Then
                MyBase.Tables.Add(New marcaDataTable(ds.Tables("marca")))
            End If
            If (Not (ds.Tables("grupo")) Is Nothing) Then
                MyBase.Tables.Add(New grupoDataTable(ds.Tables("grupo")))
            End If
            If (Not (ds.Tables("genero")) Is Nothing) Then
                MyBase.Tables.Add(New generoDataTable(ds.Tables("genero")))
            End If
            If (Not (ds.Tables("categoria")) Is Nothing) Then
                MyBase.Tables.Add(New categoriaDataTable(ds.Tables("categoria")))
            End If
            If (Not (ds.Tables("subcategoria")) Is Nothing) Then
                MyBase.Tables.Add(New subcategoriaDataTable(ds.Tables("subcategoria")))
            End If
            If (Not (ds.Tables("colecao")) Is Nothing) Then
                MyBase.Tables.Add(New colecaoDataTable(ds.Tables("colecao")))
            End If
            If (Not (ds.Tables("cor")) Is Nothing) Then
                MyBase.Tables.Add(New corDataTable(ds.Tables("cor")))
            End If
            If (Not (ds.Tables("tamanho")) Is Nothing) Then
                MyBase.Tables.Add(New tamanhoDataTable(ds.Tables("tamanho")))
            End If
            If (Not (ds.Tables("unidade")) Is Nothing) Then
                MyBase.Tables.Add(New unidadeDataTable(ds.Tables("unidade")))
            End If
            If (Not (ds.Tables("modelo")) Is Nothing) Then
                MyBase.Tables.Add(New modeloDataTable(ds.Tables("modelo")))
            End If
            If (Not (ds.Tables("modelo_cor")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_corDataTable(ds.Tables("modelo_cor")))
            End If
            If (Not (ds.Tables("produto")) Is Nothing) Then
                MyBase.Tables.Add(New produtoDataTable(ds.Tables("produto")))
            End If
            If (Not (ds.Tables("usuario")) Is Nothing) Then
                MyBase.Tables.Add(New usuarioDataTable(ds.Tables("usuario")))
            End If
            If (Not (ds.Tables("vendedor")) Is Nothing) Then
                MyBase.Tables.Add(New vendedorDataTable(ds.Tables("vendedor")))
            End If
            If (Not (ds.Tables("venda_pagto")) Is Nothing) Then
                MyBase.Tables.Add(New venda_pagtoDataTable(ds.Tables("venda_pagto")))
            End If
            If (Not (ds.Tables("venda_movimento")) Is Nothing) Then
                MyBase.Tables.Add(New venda_movimentoDataTable(ds.Tables("venda_movimento")))
            End If
            If (Not (ds.Tables("licenca")) Is Nothing) Then
                MyBase.Tables.Add(New licencaDataTable(ds.Tables("licenca")))
            End If
            If (Not (ds.Tables("array")) Is Nothing) Then
                MyBase.Tables.Add(New arrayDataTable(ds.Tables("array")))
            End If
            If (Not (ds.Tables("transferencia_pendente")) Is Nothing) Then
                MyBase.Tables.Add(New transferencia_pendenteDataTable(ds.Tables("transferencia_pendente")))
            End If
            If (Not (ds.Tables("delmodelo")) Is Nothing) Then
                MyBase.Tables.Add(New delmodeloDataTable(ds.Tables("delmodelo")))
            End If
            If (Not (ds.Tables("delmodelocor")) Is Nothing) Then
                MyBase.Tables.Add(New delmodelocorDataTable(ds.Tables("delmodelocor")))
            End If
            If (Not (ds.Tables("delproduto")) Is Nothing) Then
                MyBase.Tables.Add(New delprodutoDataTable(ds.Tables("delproduto")))
            End If
            If (Not (ds.Tables("versao_loja")) Is Nothing) Then
                MyBase.Tables.Add(New versao_lojaDataTable(ds.Tables("versao_loja")))
            End If
            If (Not (ds.Tables("acesso_opcoes")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_opcoesDataTable(ds.Tables("acesso_opcoes")))
            End If
            If (Not (ds.Tables("acesso_botao")) Is Nothing) Then
                MyBase.Tables.Add(New acesso_botaoDataTable(ds.Tables("acesso_botao")))
            End If
            If (Not (ds.Tables("script")) Is Nothing) Then
                MyBase.Tables.Add(New scriptDataTable(ds.Tables("script")))
            End If
            If (Not (ds.Tables("pr_cabec")) Is Nothing) Then
                MyBase.Tables.Add(New pr_cabecDataTable(ds.Tables("pr_cabec")))
            End If
            If (Not (ds.Tables("pr_itens")) Is Nothing) Then
                MyBase.Tables.Add(New pr_itensDataTable(ds.Tables("pr_itens")))
            End If
            If (Not (ds.Tables("pr_modelos")) Is Nothing) Then
                MyBase.Tables.Add(New pr_modelosDataTable(ds.Tables("pr_modelos")))
            End If
            If (Not (ds.Tables("pr_cabecbrinde")) Is Nothing) Then
                MyBase.Tables.Add(New pr_cabecbrindeDataTable(ds.Tables("pr_cabecbrinde")))
            End If
            If (Not (ds.Tables("pr_modelosbrinde")) Is Nothing) Then
                MyBase.Tables.Add(New pr_modelosbrindeDataTable(ds.Tables("pr_modelosbrinde")))
            End If
            If (Not (ds.Tables("loja")) Is Nothing) Then
                MyBase.Tables.Add(New lojaDataTable(ds.Tables("loja")))
            End If
            If (Not (ds.Tables("delmodelocorfotos")) Is Nothing) Then
                MyBase.Tables.Add(New delmodelocorfotosDataTable(ds.Tables("delmodelocorfotos")))
            End If
            If (Not (ds.Tables("modelo_cor_fotos")) Is Nothing) Then
                MyBase.Tables.Add(New modelo_cor_fotosDataTable(ds.Tables("modelo_cor_fotos")))
            End If
            If (Not (ds.Tables("pr_combocabec")) Is Nothing) Then
                MyBase.Tables.Add(New pr_combocabecDataTable(ds.Tables("pr_combocabec")))
            End If
            If (Not (ds.Tables("pr_combolista")) Is Nothing) Then
                MyBase.Tables.Add(New pr_combolistaDataTable(ds.Tables("pr_combolista")))
            End If
            If (Not (ds.Tables("pr_combomodelos")) Is Nothing) Then
                MyBase.Tables.Add(New pr_combomodelosDataTable(ds.Tables("pr_combomodelos")))
            End If
            If (Not (ds.Tables("nfe_pendente")) Is Nothing) Then
                MyBase.Tables.Add(New nfe_pendenteDataTable(ds.Tables("nfe_pendente")))
            End If
            If (Not (ds.Tables("atualizar_nfce")) Is Nothing) Then
                MyBase.Tables.Add(New atualizar_nfceDataTable(ds.Tables("atualizar_nfce")))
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
    Public ReadOnly Property marca() As marcaDataTable
        Get
            Return Me.tablemarca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grupo() As grupoDataTable
        Get
            Return Me.tablegrupo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property genero() As generoDataTable
        Get
            Return Me.tablegenero
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property categoria() As categoriaDataTable
        Get
            Return Me.tablecategoria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property subcategoria() As subcategoriaDataTable
        Get
            Return Me.tablesubcategoria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property colecao() As colecaoDataTable
        Get
            Return Me.tablecolecao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cor() As corDataTable
        Get
            Return Me.tablecor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tamanho() As tamanhoDataTable
        Get
            Return Me.tabletamanho
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property unidade() As unidadeDataTable
        Get
            Return Me.tableunidade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo() As modeloDataTable
        Get
            Return Me.tablemodelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo_cor() As modelo_corDataTable
        Get
            Return Me.tablemodelo_cor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produto() As produtoDataTable
        Get
            Return Me.tableproduto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property usuario() As usuarioDataTable
        Get
            Return Me.tableusuario
        End Get
    End Property
    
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
    Public ReadOnly Property licenca() As licencaDataTable
        Get
            Return Me.tablelicenca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property array() As arrayDataTable
        Get
            Return Me.tablearray
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferencia_pendente() As transferencia_pendenteDataTable
        Get
            Return Me.tabletransferencia_pendente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property delmodelo() As delmodeloDataTable
        Get
            Return Me.tabledelmodelo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property delmodelocor() As delmodelocorDataTable
        Get
            Return Me.tabledelmodelocor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property delproduto() As delprodutoDataTable
        Get
            Return Me.tabledelproduto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property versao_loja() As versao_lojaDataTable
        Get
            Return Me.tableversao_loja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_opcoes() As acesso_opcoesDataTable
        Get
            Return Me.tableacesso_opcoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property acesso_botao() As acesso_botaoDataTable
        Get
            Return Me.tableacesso_botao
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property script() As scriptDataTable
        Get
            Return Me.tablescript
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_cabec() As pr_cabecDataTable
        Get
            Return Me.tablepr_cabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_itens() As pr_itensDataTable
        Get
            Return Me.tablepr_itens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_modelos() As pr_modelosDataTable
        Get
            Return Me.tablepr_modelos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_cabecbrinde() As pr_cabecbrindeDataTable
        Get
            Return Me.tablepr_cabecbrinde
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_modelosbrinde() As pr_modelosbrindeDataTable
        Get
            Return Me.tablepr_modelosbrinde
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property loja() As lojaDataTable
        Get
            Return Me.tableloja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property delmodelocorfotos() As delmodelocorfotosDataTable
        Get
            Return Me.tabledelmodelocorfotos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modelo_cor_fotos() As modelo_cor_fotosDataTable
        Get
            Return Me.tablemodelo_cor_fotos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_combocabec() As pr_combocabecDataTable
        Get
            Return Me.tablepr_combocabec
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_combolista() As pr_combolistaDataTable
        Get
            Return Me.tablepr_combolista
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pr_combomodelos() As pr_combomodelosDataTable
        Get
            Return Me.tablepr_combomodelos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nfe_pendente() As nfe_pendenteDataTable
        Get
            Return Me.tablenfe_pendente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property atualizar_nfce() As atualizar_nfceDataTable
        Get
            Return Me.tableatualizar_nfce
        End Get
    End Property
    
End Class
End Namespace
