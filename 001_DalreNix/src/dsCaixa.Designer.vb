Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsCaixa
    Inherits Global.System.Data.DataSet
    
    Partial Public Class venda_cabecDataTable
        Inherits Global.System.Data.TypedTableBase(Of venda_cabecRow)
        
        Private columnmarcar As Global.System.Data.DataColumn
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columncod_vendatipo As Global.System.Data.DataColumn
        
        Private columncod_vendamovimento As Global.System.Data.DataColumn
        
        Private columncod_usuario As Global.System.Data.DataColumn
        
        Private columncod_vendedor As Global.System.Data.DataColumn
        
        Private columncod_pedido As Global.System.Data.DataColumn
        
        Private columncod_caixaloja As Global.System.Data.DataColumn
        
        Private columncod_estacao As Global.System.Data.DataColumn
        
        Private columncliente As Global.System.Data.DataColumn
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnhora As Global.System.Data.DataColumn
        
        Private columnvldesconto As Global.System.Data.DataColumn
        
        Private columnvlliquido As Global.System.Data.DataColumn
        
        Private columnobs As Global.System.Data.DataColumn
        
        Private columncod_status As Global.System.Data.DataColumn
        
        Private columnchaveretaguarda As Global.System.Data.DataColumn
        
        Private columntiposn As Global.System.Data.DataColumn
        
        Private columnbccomissao As Global.System.Data.DataColumn
        
        Private columnchaveauxiliar As Global.System.Data.DataColumn
        
        Private columnvalemercadoria As Global.System.Data.DataColumn
        
        Private columncpfcnpj As Global.System.Data.DataColumn
        
        Private columncodcliente As Global.System.Data.DataColumn
        
        Private columnsat_chaveacesso As Global.System.Data.DataColumn
        
        Private columnsat_chaveacessocancela As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event venda_cabecRowDeleted As venda_cabecRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addvenda_cabecRow(ByVal row As venda_cabecRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addvenda_cabecRow( _
                    ByVal marcar As Boolean,  _
                    ByVal cod_vendatipo As Integer,  _
                    ByVal cod_vendamovimento As Integer,  _
                    ByVal cod_usuario As Integer,  _
                    ByVal cod_vendedor As Integer,  _
                    ByVal cod_pedido As Integer,  _
                    ByVal cod_caixaloja As Integer,  _
                    ByVal cod_estacao As String,  _
                    ByVal cliente As String,  _
                    ByVal data As Date,  _
                    ByVal hora As String,  _
                    ByVal vldesconto As Decimal,  _
                    ByVal vlliquido As Decimal,  _
                    ByVal obs As String,  _
                    ByVal cod_status As Integer,  _
                    ByVal chaveretaguarda As Integer,  _
                    ByVal tiposn As Boolean,  _
                    ByVal bccomissao As Decimal,  _
                    ByVal chaveauxiliar As Integer,  _
                    ByVal valemercadoria As Boolean,  _
                    ByVal cpfcnpj As String,  _
                    ByVal codcliente As Integer,  _
                    ByVal sat_chaveacesso As String,  _
                    ByVal sat_chaveacessocancela As String) As venda_cabecRow
            Dim rowvenda_cabecRow As venda_cabecRow = CType(Me.NewRow,venda_cabecRow)
            Dim columnValuesArray() As Object = New Object() {marcar, Nothing, cod_vendatipo, cod_vendamovimento, cod_usuario, cod_vendedor, cod_pedido, cod_caixaloja, cod_estacao, cliente, data, hora, vldesconto, vlliquido, obs, cod_status, chaveretaguarda, tiposn, bccomissao, chaveauxiliar, valemercadoria, cpfcnpj, codcliente, sat_chaveacesso, sat_chaveacessocancela}
            rowvenda_cabecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvenda_cabecRow)
            Return rowvenda_cabecRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As venda_cabecRow
            Return CType(Me.Rows.Find(New Object() {codigo}),venda_cabecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As venda_cabecDataTable = CType(MyBase.Clone,venda_cabecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New venda_cabecDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmarcar = MyBase.Columns("marcar")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columncod_vendatipo = MyBase.Columns("cod_vendatipo")
            Me.columncod_vendamovimento = MyBase.Columns("cod_vendamovimento")
            Me.columncod_usuario = MyBase.Columns("cod_usuario")
            Me.columncod_vendedor = MyBase.Columns("cod_vendedor")
            Me.columncod_pedido = MyBase.Columns("cod_pedido")
            Me.columncod_caixaloja = MyBase.Columns("cod_caixaloja")
            Me.columncod_estacao = MyBase.Columns("cod_estacao")
            Me.columncliente = MyBase.Columns("cliente")
            Me.columndata = MyBase.Columns("data")
            Me.columnhora = MyBase.Columns("hora")
            Me.columnvldesconto = MyBase.Columns("vldesconto")
            Me.columnvlliquido = MyBase.Columns("vlliquido")
            Me.columnobs = MyBase.Columns("obs")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columnchaveretaguarda = MyBase.Columns("chaveretaguarda")
            Me.columntiposn = MyBase.Columns("tiposn")
            Me.columnbccomissao = MyBase.Columns("bccomissao")
            Me.columnchaveauxiliar = MyBase.Columns("chaveauxiliar")
            Me.columnvalemercadoria = MyBase.Columns("valemercadoria")
            Me.columncpfcnpj = MyBase.Columns("cpfcnpj")
            Me.columncodcliente = MyBase.Columns("codcliente")
            Me.columnsat_chaveacesso = MyBase.Columns("sat_chaveacesso")
            Me.columnsat_chaveacessocancela = MyBase.Columns("sat_chaveacessocancela")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmarcar = New Global.System.Data.DataColumn("marcar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columncod_vendatipo = New Global.System.Data.DataColumn("cod_vendatipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_vendatipo)
            Me.columncod_vendamovimento = New Global.System.Data.DataColumn("cod_vendamovimento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_vendamovimento)
            Me.columncod_usuario = New Global.System.Data.DataColumn("cod_usuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_usuario)
            Me.columncod_vendedor = New Global.System.Data.DataColumn("cod_vendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_vendedor)
            Me.columncod_pedido = New Global.System.Data.DataColumn("cod_pedido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pedido)
            Me.columncod_caixaloja = New Global.System.Data.DataColumn("cod_caixaloja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_caixaloja)
            Me.columncod_estacao = New Global.System.Data.DataColumn("cod_estacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_estacao)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnhora = New Global.System.Data.DataColumn("hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhora)
            Me.columnvldesconto = New Global.System.Data.DataColumn("vldesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldesconto)
            Me.columnvlliquido = New Global.System.Data.DataColumn("vlliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlliquido)
            Me.columnobs = New Global.System.Data.DataColumn("obs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobs)
            Me.columncod_status = New Global.System.Data.DataColumn("cod_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_status)
            Me.columnchaveretaguarda = New Global.System.Data.DataColumn("chaveretaguarda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveretaguarda)
            Me.columntiposn = New Global.System.Data.DataColumn("tiposn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntiposn)
            Me.columnbccomissao = New Global.System.Data.DataColumn("bccomissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbccomissao)
            Me.columnchaveauxiliar = New Global.System.Data.DataColumn("chaveauxiliar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaveauxiliar)
            Me.columnvalemercadoria = New Global.System.Data.DataColumn("valemercadoria", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalemercadoria)
            Me.columncpfcnpj = New Global.System.Data.DataColumn("cpfcnpj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpfcnpj)
            Me.columncodcliente = New Global.System.Data.DataColumn("codcliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcliente)
            Me.columnsat_chaveacesso = New Global.System.Data.DataColumn("sat_chaveacesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat_chaveacesso)
            Me.columnsat_chaveacessocancela = New Global.System.Data.DataColumn("sat_chaveacessocancela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat_chaveacessocancela)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
            Me.columncod_estacao.MaxLength = 5
            Me.columncliente.MaxLength = 20
            Me.columnhora.MaxLength = 8
            Me.columnobs.MaxLength = 150
            Me.columncpfcnpj.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newvenda_cabecRow() As venda_cabecRow
            Return CType(Me.NewRow,venda_cabecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New venda_cabecRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(venda_cabecRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.venda_cabecRowChangedEvent) Is Nothing) Then
                RaiseEvent venda_cabecRowChanged(Me, New venda_cabecRowChangeEvent(CType(e.Row,venda_cabecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.venda_cabecRowChangingEvent) Is Nothing) Then
                RaiseEvent venda_cabecRowChanging(Me, New venda_cabecRowChangeEvent(CType(e.Row,venda_cabecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.venda_cabecRowDeletedEvent) Is Nothing) Then
                RaiseEvent venda_cabecRowDeleted(Me, New venda_cabecRowChangeEvent(CType(e.Row,venda_cabecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.venda_cabecRowDeletingEvent) Is Nothing) Then
                RaiseEvent venda_cabecRowDeleting(Me, New venda_cabecRowChangeEvent(CType(e.Row,venda_cabecRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removevenda_cabecRow(ByVal row As venda_cabecRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCaixa = New dsCaixa()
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
            attribute2.FixedValue = "venda_cabecDataTable"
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
    Partial Public Class status_geralDataTable
        Inherits Global.System.Data.TypedTableBase(Of status_geralRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columndescricao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "status_geral"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property descricaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As status_geralRow
            Get
                Return CType(Me.Rows(index),status_geralRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event status_geralRowChanging As status_geralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event status_geralRowChanged As status_geralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event status_geralRowDeleting As status_geralRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event status_geralRowDeleted As status_geralRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addstatus_geralRow(ByVal row As status_geralRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addstatus_geralRow(ByVal codigo As Integer, ByVal descricao As String) As status_geralRow
            Dim rowstatus_geralRow As status_geralRow = CType(Me.NewRow,status_geralRow)
            Dim columnValuesArray() As Object = New Object() {codigo, descricao}
            rowstatus_geralRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowstatus_geralRow)
            Return rowstatus_geralRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As status_geralDataTable = CType(MyBase.Clone,status_geralDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New status_geralDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndescricao = MyBase.Columns("descricao")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndescricao = New Global.System.Data.DataColumn("descricao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescricao)
        End Sub
        
    End Class
    
End Class
End Namespace
