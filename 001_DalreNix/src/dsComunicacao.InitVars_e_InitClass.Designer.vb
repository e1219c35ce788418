Namespace DalreNix
Partial Public Class dsComunicacao
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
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
        Dim cln As dsComunicacao = CType(MyBase.Clone,dsComunicacao)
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
        Me.tablemarca = CType(MyBase.Tables("marca"),marcaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemarca) Is Nothing) Then
                Me.tablemarca.InitVars
            End If
        End If
        Me.tablegrupo = CType(MyBase.Tables("grupo"),grupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrupo) Is Nothing) Then
                Me.tablegrupo.InitVars
            End If
        End If
        Me.tablegenero = CType(MyBase.Tables("genero"),generoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegenero) Is Nothing) Then
                Me.tablegenero.InitVars
            End If
        End If
        Me.tablecategoria = CType(MyBase.Tables("categoria"),categoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecategoria) Is Nothing) Then
                Me.tablecategoria.InitVars
            End If
        End If
        Me.tablesubcategoria = CType(MyBase.Tables("subcategoria"),subcategoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesubcategoria) Is Nothing) Then
                Me.tablesubcategoria.InitVars
            End If
        End If
        Me.tablecolecao = CType(MyBase.Tables("colecao"),colecaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecolecao) Is Nothing) Then
                Me.tablecolecao.InitVars
            End If
        End If
        Me.tablecor = CType(MyBase.Tables("cor"),corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecor) Is Nothing) Then
                Me.tablecor.InitVars
            End If
        End If
        Me.tabletamanho = CType(MyBase.Tables("tamanho"),tamanhoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletamanho) Is Nothing) Then
                Me.tabletamanho.InitVars
            End If
        End If
        Me.tableunidade = CType(MyBase.Tables("unidade"),unidadeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableunidade) Is Nothing) Then
                Me.tableunidade.InitVars
            End If
        End If
        Me.tablemodelo = CType(MyBase.Tables("modelo"),modeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo) Is Nothing) Then
                Me.tablemodelo.InitVars
            End If
        End If
        Me.tablemodelo_cor = CType(MyBase.Tables("modelo_cor"),modelo_corDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor) Is Nothing) Then
                Me.tablemodelo_cor.InitVars
            End If
        End If
        Me.tableproduto = CType(MyBase.Tables("produto"),produtoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduto) Is Nothing) Then
                Me.tableproduto.InitVars
            End If
        End If
        Me.tableusuario = CType(MyBase.Tables("usuario"),usuarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuario) Is Nothing) Then
                Me.tableusuario.InitVars
            End If
        End If
        Me.tablevendedor = CType(MyBase.Tables("vendedor"),vendedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendedor) Is Nothing) Then
                Me.tablevendedor.InitVars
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
        Me.tablelicenca = CType(MyBase.Tables("licenca"),licencaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelicenca) Is Nothing) Then
                Me.tablelicenca.InitVars
            End If
        End If
        Me.tablearray = CType(MyBase.Tables("array"),arrayDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearray) Is Nothing) Then
                Me.tablearray.InitVars
            End If
        End If
        Me.tabletransferencia_pendente = CType(MyBase.Tables("transferencia_pendente"),transferencia_pendenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferencia_pendente) Is Nothing) Then
                Me.tabletransferencia_pendente.InitVars
            End If
        End If
        Me.tabledelmodelo = CType(MyBase.Tables("delmodelo"),delmodeloDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledelmodelo) Is Nothing) Then
                Me.tabledelmodelo.InitVars
            End If
        End If
        Me.tabledelmodelocor = CType(MyBase.Tables("delmodelocor"),delmodelocorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledelmodelocor) Is Nothing) Then
                Me.tabledelmodelocor.InitVars
            End If
        End If
        Me.tabledelproduto = CType(MyBase.Tables("delproduto"),delprodutoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledelproduto) Is Nothing) Then
                Me.tabledelproduto.InitVars
            End If
        End If
        Me.tableversao_loja = CType(MyBase.Tables("versao_loja"),versao_lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableversao_loja) Is Nothing) Then
                Me.tableversao_loja.InitVars
            End If
        End If
        Me.tableacesso_opcoes = CType(MyBase.Tables("acesso_opcoes"),acesso_opcoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_opcoes) Is Nothing) Then
                Me.tableacesso_opcoes.InitVars
            End If
        End If
        Me.tableacesso_botao = CType(MyBase.Tables("acesso_botao"),acesso_botaoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableacesso_botao) Is Nothing) Then
                Me.tableacesso_botao.InitVars
            End If
        End If
        Me.tablescript = CType(MyBase.Tables("script"),scriptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablescript) Is Nothing) Then
                Me.tablescript.InitVars
            End If
        End If
        Me.tablepr_cabec = CType(MyBase.Tables("pr_cabec"),pr_cabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_cabec) Is Nothing) Then
                Me.tablepr_cabec.InitVars
            End If
        End If
        Me.tablepr_itens = CType(MyBase.Tables("pr_itens"),pr_itensDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_itens) Is Nothing) Then
                Me.tablepr_itens.InitVars
            End If
        End If
        Me.tablepr_modelos = CType(MyBase.Tables("pr_modelos"),pr_modelosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_modelos) Is Nothing) Then
                Me.tablepr_modelos.InitVars
            End If
        End If
        Me.tablepr_cabecbrinde = CType(MyBase.Tables("pr_cabecbrinde"),pr_cabecbrindeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_cabecbrinde) Is Nothing) Then
                Me.tablepr_cabecbrinde.InitVars
            End If
        End If
        Me.tablepr_modelosbrinde = CType(MyBase.Tables("pr_modelosbrinde"),pr_modelosbrindeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_modelosbrinde) Is Nothing) Then
                Me.tablepr_modelosbrinde.InitVars
            End If
        End If
        Me.tableloja = CType(MyBase.Tables("loja"),lojaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloja) Is Nothing) Then
                Me.tableloja.InitVars
            End If
        End If
        Me.tabledelmodelocorfotos = CType(MyBase.Tables("delmodelocorfotos"),delmodelocorfotosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledelmodelocorfotos) Is Nothing) Then
                Me.tabledelmodelocorfotos.InitVars
            End If
        End If
        Me.tablemodelo_cor_fotos = CType(MyBase.Tables("modelo_cor_fotos"),modelo_cor_fotosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodelo_cor_fotos) Is Nothing) Then
                Me.tablemodelo_cor_fotos.InitVars
            End If
        End If
        Me.tablepr_combocabec = CType(MyBase.Tables("pr_combocabec"),pr_combocabecDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_combocabec) Is Nothing) Then
                Me.tablepr_combocabec.InitVars
            End If
        End If
        Me.tablepr_combolista = CType(MyBase.Tables("pr_combolista"),pr_combolistaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_combolista) Is Nothing) Then
                Me.tablepr_combolista.InitVars
            End If
        End If
        Me.tablepr_combomodelos = CType(MyBase.Tables("pr_combomodelos"),pr_combomodelosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepr_combomodelos) Is Nothing) Then
                Me.tablepr_combomodelos.InitVars
            End If
        End If
        Me.tablenfe_pendente = CType(MyBase.Tables("nfe_pendente"),nfe_pendenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenfe_pendente) Is Nothing) Then
                Me.tablenfe_pendente.InitVars
            End If
        End If
        Me.tableatualizar_nfce = CType(MyBase.Tables("atualizar_nfce"),atualizar_nfceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableatualizar_nfce) Is Nothing) Then
                Me.tableatualizar_nfce.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsComunicacao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsComunicacao.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablemarca = New marcaDataTable()
        MyBase.Tables.Add(Me.tablemarca)
        Me.tablegrupo = New grupoDataTable()
        MyBase.Tables.Add(Me.tablegrupo)
        Me.tablegenero = New generoDataTable()
        MyBase.Tables.Add(Me.tablegenero)
        Me.tablecategoria = New categoriaDataTable()
        MyBase.Tables.Add(Me.tablecategoria)
        Me.tablesubcategoria = New subcategoriaDataTable()
        MyBase.Tables.Add(Me.tablesubcategoria)
        Me.tablecolecao = New colecaoDataTable()
        MyBase.Tables.Add(Me.tablecolecao)
        Me.tablecor = New corDataTable()
        MyBase.Tables.Add(Me.tablecor)
        Me.tabletamanho = New tamanhoDataTable()
        MyBase.Tables.Add(Me.tabletamanho)
        Me.tableunidade = New unidadeDataTable()
        MyBase.Tables.Add(Me.tableunidade)
        Me.tablemodelo = New modeloDataTable()
        MyBase.Tables.Add(Me.tablemodelo)
        Me.tablemodelo_cor = New modelo_corDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor)
        Me.tableproduto = New produtoDataTable()
        MyBase.Tables.Add(Me.tableproduto)
        Me.tableusuario = New usuarioDataTable()
        MyBase.Tables.Add(Me.tableusuario)
        Me.tablevendedor = New vendedorDataTable()
        MyBase.Tables.Add(Me.tablevendedor)
        Me.tablevenda_pagto = New venda_pagtoDataTable()
        MyBase.Tables.Add(Me.tablevenda_pagto)
        Me.tablevenda_movimento = New venda_movimentoDataTable()
        MyBase.Tables.Add(Me.tablevenda_movimento)
        Me.tablelicenca = New licencaDataTable()
        MyBase.Tables.Add(Me.tablelicenca)
        Me.tablearray = New arrayDataTable()
        MyBase.Tables.Add(Me.tablearray)
        Me.tabletransferencia_pendente = New transferencia_pendenteDataTable()
        MyBase.Tables.Add(Me.tabletransferencia_pendente)
        Me.tabledelmodelo = New delmodeloDataTable()
        MyBase.Tables.Add(Me.tabledelmodelo)
        Me.tabledelmodelocor = New delmodelocorDataTable()
        MyBase.Tables.Add(Me.tabledelmodelocor)
        Me.tabledelproduto = New delprodutoDataTable()
        MyBase.Tables.Add(Me.tabledelproduto)
        Me.tableversao_loja = New versao_lojaDataTable()
        MyBase.Tables.Add(Me.tableversao_loja)
        Me.tableacesso_opcoes = New acesso_opcoesDataTable()
        MyBase.Tables.Add(Me.tableacesso_opcoes)
        Me.tableacesso_botao = New acesso_botaoDataTable()
        MyBase.Tables.Add(Me.tableacesso_botao)
        Me.tablescript = New scriptDataTable()
        MyBase.Tables.Add(Me.tablescript)
        Me.tablepr_cabec = New pr_cabecDataTable()
        MyBase.Tables.Add(Me.tablepr_cabec)
        Me.tablepr_itens = New pr_itensDataTable()
        MyBase.Tables.Add(Me.tablepr_itens)
        Me.tablepr_modelos = New pr_modelosDataTable()
        MyBase.Tables.Add(Me.tablepr_modelos)
        Me.tablepr_cabecbrinde = New pr_cabecbrindeDataTable()
        MyBase.Tables.Add(Me.tablepr_cabecbrinde)
        Me.tablepr_modelosbrinde = New pr_modelosbrindeDataTable()
        MyBase.Tables.Add(Me.tablepr_modelosbrinde)
        Me.tableloja = New lojaDataTable()
        MyBase.Tables.Add(Me.tableloja)
        Me.tabledelmodelocorfotos = New delmodelocorfotosDataTable()
        MyBase.Tables.Add(Me.tabledelmodelocorfotos)
        Me.tablemodelo_cor_fotos = New modelo_cor_fotosDataTable()
        MyBase.Tables.Add(Me.tablemodelo_cor_fotos)
        Me.tablepr_combocabec = New pr_combocabecDataTable()
        MyBase.Tables.Add(Me.tablepr_combocabec)
        Me.tablepr_combolista = New pr_combolistaDataTable()
        MyBase.Tables.Add(Me.tablepr_combolista)
        Me.tablepr_combomodelos = New pr_combomodelosDataTable()
        MyBase.Tables.Add(Me.tablepr_combomodelos)
        Me.tablenfe_pendente = New nfe_pendenteDataTable()
        MyBase.Tables.Add(Me.tablenfe_pendente)
        Me.tableatualizar_nfce = New atualizar_nfceDataTable()
        MyBase.Tables.Add(Me.tableatualizar_nfce)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemarca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegrupo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializegenero() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecategoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesubcategoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecolecao() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetamanho() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeunidade() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemodelo_cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeproduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeusuario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevendedor() As Boolean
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
    Private Function ShouldSerializelicenca() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializearray() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetransferencia_pendente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedelmodelo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedelmodelocor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedelproduto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeversao_loja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeacesso_opcoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeacesso_botao() As Boolean
        Return false
    End Function
    
End Class
End Namespace
