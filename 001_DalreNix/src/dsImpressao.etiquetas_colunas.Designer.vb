Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class etiquetasDataTable
        Inherits Global.System.Data.TypedTableBase(Of etiquetasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property corColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datastringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatastring
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tamanhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamanho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tamanho2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntamanho2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property siglaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsigla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property preco_deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreco_de
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property preco_porColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreco_por
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property logotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogotipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marca_ref_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca_ref_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cnpjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnpj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property preco_unicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreco_unico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grade_vitrineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrade_vitrine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precoparceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecoparcelado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modelocurtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelocurto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mesanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mesanonumericoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesanonumerico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property somarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsomarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precoatualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecoatual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cor_categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor_categoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codbarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodbarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property anomesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanomes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property categoria_generoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoria_genero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precousarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecousar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tamanhounicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamanhounico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precoavistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecoavista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precousar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecousar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property preco6xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreco6x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property categoria_sub_generoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoria_sub_genero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property categoria_modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategoria_modelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marca_categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca_categoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomeamigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeamiga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dataformatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataformat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precousar3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecousar3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datahojeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatahoje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codEANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodEAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codproprioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodproprio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_modelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property colecaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolecao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cor_completaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor_completa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As etiquetasRow
            Get
                Return CType(Me.Rows(index),etiquetasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetasRowChanging As etiquetasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetasRowChanged As etiquetasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetasRowDeleting As etiquetasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetasRowDeleted As etiquetasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddetiquetasRow(ByVal row As etiquetasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddetiquetasRow( _
                    ByVal modelo As String,  _
                    ByVal marca As String,  _
                    ByVal cor As String,  _
                    ByVal data As String,  _
                    ByVal datastring As String,  _
                    ByVal tamanho As String,  _
                    ByVal tamanho2 As String,  _
                    ByVal sigla As String,  _
                    ByVal preco_de As String,  _
                    ByVal preco_por As String,  _
                    ByVal logotipo As String,  _
                    ByVal codigo As String,  _
                    ByVal marca_ref_grupo As String,  _
                    ByVal cnpj As String,  _
                    ByVal preco_unico As String,  _
                    ByVal grade_vitrine As String,  _
                    ByVal precoparcelado As String,  _
                    ByVal modelocurto As String,  _
                    ByVal mesano As String,  _
                    ByVal mesanonumerico As String,  _
                    ByVal somarca As String,  _
                    ByVal precoatual As String,  _
                    ByVal cor_categoria As String,  _
                    ByVal categoria As String,  _
                    ByVal codbarras As String,  _
                    ByVal anomes As String,  _
                    ByVal categoria_genero As String,  _
                    ByVal precousar As String,  _
                    ByVal tamanhounico As String,  _
                    ByVal precoavista As String,  _
                    ByVal precousar2 As String,  _
                    ByVal preco6x As String,  _
                    ByVal categoria_sub_genero As String,  _
                    ByVal categoria_modelo As String,  _
                    ByVal marca_categoria As String,  _
                    ByVal nomeamiga As String,  _
                    ByVal dataformat As String,  _
                    ByVal precousar3 As String,  _
                    ByVal datahoje As String,  _
                    ByVal codEAN As String,  _
                    ByVal codproprio As String,  _
                    ByVal cod_modelo As Integer,  _
                    ByVal colecao As String,  _
                    ByVal cor_completa As String) As etiquetasRow
            Dim rowetiquetasRow As etiquetasRow = CType(Me.NewRow,etiquetasRow)
            Dim columnValuesArray() As Object = New Object() {modelo, marca, cor, data, datastring, tamanho, tamanho2, sigla, preco_de, preco_por, logotipo, codigo, marca_ref_grupo, cnpj, preco_unico, grade_vitrine, precoparcelado, modelocurto, mesano, mesanonumerico, somarca, precoatual, cor_categoria, categoria, codbarras, anomes, categoria_genero, precousar, tamanhounico, precoavista, precousar2, preco6x, categoria_sub_genero, categoria_modelo, marca_categoria, nomeamiga, dataformat, precousar3, datahoje, codEAN, codproprio, cod_modelo, colecao, cor_completa}
            rowetiquetasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowetiquetasRow)
            Return rowetiquetasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As etiquetasDataTable = CType(MyBase.Clone,etiquetasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New etiquetasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmodelo = MyBase.Columns("modelo")
            Me.columnmarca = MyBase.Columns("marca")
            Me.columncor = MyBase.Columns("cor")
            Me.columndata = MyBase.Columns("data")
            Me.columndatastring = MyBase.Columns("datastring")
            Me.columntamanho = MyBase.Columns("tamanho")
            Me.columntamanho2 = MyBase.Columns("tamanho2")
            Me.columnsigla = MyBase.Columns("sigla")
            Me.columnpreco_de = MyBase.Columns("preco_de")
            Me.columnpreco_por = MyBase.Columns("preco_por")
            Me.columnlogotipo = MyBase.Columns("logotipo")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnmarca_ref_grupo = MyBase.Columns("marca_ref_grupo")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columnpreco_unico = MyBase.Columns("preco_unico")
            Me.columngrade_vitrine = MyBase.Columns("grade_vitrine")
            Me.columnprecoparcelado = MyBase.Columns("precoparcelado")
            Me.columnmodelocurto = MyBase.Columns("modelocurto")
            Me.columnmesano = MyBase.Columns("mesano")
            Me.columnmesanonumerico = MyBase.Columns("mesanonumerico")
            Me.columnsomarca = MyBase.Columns("somarca")
            Me.columnprecoatual = MyBase.Columns("precoatual")
            Me.columncor_categoria = MyBase.Columns("cor_categoria")
            Me.columncategoria = MyBase.Columns("categoria")
            Me.columncodbarras = MyBase.Columns("codbarras")
            Me.columnanomes = MyBase.Columns("anomes")
            Me.columncategoria_genero = MyBase.Columns("categoria_genero")
            Me.columnprecousar = MyBase.Columns("precousar")
            Me.columntamanhounico = MyBase.Columns("tamanhounico")
            Me.columnprecoavista = MyBase.Columns("precoavista")
            Me.columnprecousar2 = MyBase.Columns("precousar2")
            Me.columnpreco6x = MyBase.Columns("preco6x")
            Me.columncategoria_sub_genero = MyBase.Columns("categoria_sub_genero")
            Me.columncategoria_modelo = MyBase.Columns("categoria_modelo")
            Me.columnmarca_categoria = MyBase.Columns("marca_categoria")
            Me.columnnomeamiga = MyBase.Columns("nomeamiga")
            Me.columndataformat = MyBase.Columns("dataformat")
            Me.columnprecousar3 = MyBase.Columns("precousar3")
            Me.columndatahoje = MyBase.Columns("datahoje")
            Me.columncodEAN = MyBase.Columns("codEAN")
            Me.columncodproprio = MyBase.Columns("codproprio")
            Me.columncod_modelo = MyBase.Columns("cod_modelo")
            Me.columncolecao = MyBase.Columns("colecao")
            Me.columncor_completa = MyBase.Columns("cor_completa")
        End Sub
        
    End Class
    
End Class
End Namespace
