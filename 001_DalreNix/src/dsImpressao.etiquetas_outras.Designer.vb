Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class etiquetas_tiposDataTable
        Inherits Global.System.Data.TypedTableBase(Of etiquetas_tiposRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent etiquetas_tiposRowChanged(Me, New etiquetas_tiposRowChangeEvent(CType(e.Row,etiquetas_tiposRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent etiquetas_tiposRowChanging(Me, New etiquetas_tiposRowChangeEvent(CType(e.Row,etiquetas_tiposRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent etiquetas_tiposRowDeleted(Me, New etiquetas_tiposRowChangeEvent(CType(e.Row,etiquetas_tiposRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent etiquetas_tiposRowDeleting(Me, New etiquetas_tiposRowChangeEvent(CType(e.Row,etiquetas_tiposRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeetiquetas_tiposRow(ByVal row As etiquetas_tiposRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsImpressao = New dsImpressao()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "etiquetas_tiposDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class etiquetas_outrasDataTable
        Inherits Global.System.Data.TypedTableBase(Of etiquetas_outrasRow)
        
        Private columnmodelo As Global.System.Data.DataColumn
        
        Private columnmarca As Global.System.Data.DataColumn
        
        Private columnpreco_de As Global.System.Data.DataColumn
        
        Private columnpreco_por As Global.System.Data.DataColumn
        
        Private columngrade_vitrine As Global.System.Data.DataColumn
        
        Private columnprecoparcelado As Global.System.Data.DataColumn
        
        Private columnprecoatual As Global.System.Data.DataColumn
        
        Private columnmodelocurto As Global.System.Data.DataColumn
        
        Private columncor_aux As Global.System.Data.DataColumn
        
        Private columnprefixo_parcelamento As Global.System.Data.DataColumn
        
        Private columnprecoreais As Global.System.Data.DataColumn
        
        Private columnparcela_zalbemex As Global.System.Data.DataColumn
        
        Private columnmarca_modelo As Global.System.Data.DataColumn
        
        Private columnr_atual As Global.System.Data.DataColumn
        
        Private columnp_avista As Global.System.Data.DataColumn
        
        Private columnr_avista As Global.System.Data.DataColumn
        
        Private columnp_parcelado As Global.System.Data.DataColumn
        
        Private columnr_parcelado As Global.System.Data.DataColumn
        
        Private columnmarca_modelo_drameto As Global.System.Data.DataColumn
        
        Private columncor As Global.System.Data.DataColumn
        
        Private columnmarca_modelo_norvalor As Global.System.Data.DataColumn
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnsomarca As Global.System.Data.DataColumn
        
        Private columnmarca_ref_grupo As Global.System.Data.DataColumn
        
        Private columncor_categoria As Global.System.Data.DataColumn
        
        Private columncategoria As Global.System.Data.DataColumn
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnmesano As Global.System.Data.DataColumn
        
        Private columntamanhounico As Global.System.Data.DataColumn
        
        Private columntamanho As Global.System.Data.DataColumn
        
        Private columntamanho2 As Global.System.Data.DataColumn
        
        Private columnsigla As Global.System.Data.DataColumn
        
        Private columnlogotipo As Global.System.Data.DataColumn
        
        Private columnpreco_unico As Global.System.Data.DataColumn
        
        Private columncnpj As Global.System.Data.DataColumn
        
        Private columncor_completa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "etiquetas_outras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property precoatualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecoatual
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
        Public ReadOnly Property cor_auxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncor_aux
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property prefixo_parcelamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprefixo_parcelamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property precoreaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprecoreais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property parcela_zalbemexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcela_zalbemex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marca_modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca_modelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property r_atualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr_atual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p_avistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_avista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property r_avistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr_avista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property p_parceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_parcelado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property r_parceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr_parcelado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property marca_modelo_drametoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca_modelo_drameto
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
        Public ReadOnly Property marca_modelo_norvalorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca_modelo_norvalor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As etiquetas_outrasRow
            Get
                Return CType(Me.Rows(index),etiquetas_outrasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetas_outrasRowChanging As etiquetas_outrasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetas_outrasRowChanged As etiquetas_outrasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetas_outrasRowDeleting As etiquetas_outrasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event etiquetas_outrasRowDeleted As etiquetas_outrasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addetiquetas_outrasRow(ByVal row As etiquetas_outrasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addetiquetas_outrasRow( _
                    ByVal modelo As String,  _
                    ByVal marca As String,  _
                    ByVal preco_de As String,  _
                    ByVal preco_por As String,  _
                    ByVal grade_vitrine As String,  _
                    ByVal precoparcelado As String,  _
                    ByVal precoatual As String,  _
                    ByVal modelocurto As String,  _
                    ByVal cor_aux As String,  _
                    ByVal prefixo_parcelamento As String,  _
                    ByVal precoreais As String,  _
                    ByVal parcela_zalbemex As String,  _
                    ByVal marca_modelo As String,  _
                    ByVal r_atual As String,  _
                    ByVal p_avista As String,  _
                    ByVal r_avista As String,  _
                    ByVal p_parcelado As String,  _
                    ByVal r_parcelado As String,  _
                    ByVal marca_modelo_drameto As String,  _
                    ByVal cor As String,  _
                    ByVal marca_modelo_norvalor As String) As etiquetas_outrasRow
            Dim rowetiquetas_outrasRow As etiquetas_outrasRow = CType(Me.NewRow,etiquetas_outrasRow)
            Dim columnValuesArray() As Object = New Object() {modelo, marca, preco_de, preco_por, grade_vitrine, precoparcelado, precoatual, modelocurto, cor_aux, prefixo_parcelamento, precoreais, parcela_zalbemex, marca_modelo, r_atual, p_avista, r_avista, p_parcelado, r_parcelado, marca_modelo_drameto, cor, marca_modelo_norvalor}
            rowetiquetas_outrasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowetiquetas_outrasRow)
            Return rowetiquetas_outrasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As etiquetas_outrasDataTable = CType(MyBase.Clone,etiquetas_outrasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New etiquetas_outrasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmodelo = MyBase.Columns("modelo")
            Me.columnmarca = MyBase.Columns("marca")
            Me.columnpreco_de = MyBase.Columns("preco_de")
            Me.columnpreco_por = MyBase.Columns("preco_por")
            Me.columngrade_vitrine = MyBase.Columns("grade_vitrine")
            Me.columnprecoparcelado = MyBase.Columns("precoparcelado")
            Me.columnprecoatual = MyBase.Columns("precoatual")
            Me.columnmodelocurto = MyBase.Columns("modelocurto")
            Me.columncor_aux = MyBase.Columns("cor_aux")
            Me.columnprefixo_parcelamento = MyBase.Columns("prefixo_parcelamento")
            Me.columnprecoreais = MyBase.Columns("precoreais")
            Me.columnparcela_zalbemex = MyBase.Columns("parcela_zalbemex")
            Me.columnmarca_modelo = MyBase.Columns("marca_modelo")
            Me.columnr_atual = MyBase.Columns("r_atual")
            Me.columnp_avista = MyBase.Columns("p_avista")
            Me.columnr_avista = MyBase.Columns("r_avista")
            Me.columnp_parcelado = MyBase.Columns("p_parcelado")
            Me.columnr_parcelado = MyBase.Columns("r_parcelado")
            Me.columnmarca_modelo_drameto = MyBase.Columns("marca_modelo_drameto")
            Me.columncor = MyBase.Columns("cor")
            Me.columnmarca_modelo_norvalor = MyBase.Columns("marca_modelo_norvalor")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnsomarca = MyBase.Columns("somarca")
            Me.columnmarca_ref_grupo = MyBase.Columns("marca_ref_grupo")
            Me.columncor_categoria = MyBase.Columns("cor_categoria")
            Me.columncategoria = MyBase.Columns("categoria")
            Me.columndata = MyBase.Columns("data")
            Me.columnmesano = MyBase.Columns("mesano")
            Me.columntamanhounico = MyBase.Columns("tamanhounico")
            Me.columntamanho = MyBase.Columns("tamanho")
            Me.columntamanho2 = MyBase.Columns("tamanho2")
            Me.columnsigla = MyBase.Columns("sigla")
            Me.columnlogotipo = MyBase.Columns("logotipo")
            Me.columnpreco_unico = MyBase.Columns("preco_unico")
            Me.columncnpj = MyBase.Columns("cnpj")
            Me.columncor_completa = MyBase.Columns("cor_completa")
        End Sub
        
    End Class
    
End Class
End Namespace
