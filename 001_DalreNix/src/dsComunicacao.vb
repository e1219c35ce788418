' Defines typed tables for a data set: versao_loja holds three string columns, and acesso_opcoes
' holds five integer columns and one string column. Each table builds its columns once in
' InitClass during construction. InitVars binds the cached column fields again by name after
' cloning or deserialization, so the typed accessors point at the table's own live columns. Rows
' are created through NewRowFromBuilder, which is why rows read back from Rows can be cast to the
' typed row classes, and the overridden row-event hooks pass base DataTable notifications on to
' typed events. GetTypedTableSchema supplies the XML schema for a table serialized on its own, and
' adds the data set's schema to the caller's schema set unless a matching one is already there.
Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsComunicacao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class versao_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of versao_lojaRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base DataTable has handled the change, with the row
        ''' already cast to versao_lojaRow so handlers need no cast of their own.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event versao_lojaRowChanged As versao_lojaRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is removed, so handlers still see the row's
        ''' current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event versao_lojaRowDeleting As versao_lojaRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base deletion handling has finished.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event versao_lojaRowDeleted As versao_lojaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addversao_lojaRow(ByVal row As versao_lojaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addversao_lojaRow(ByVal versaoloja As String, ByVal link_atualizacao As String, ByVal stringcodigostef As String) As versao_lojaRow
            Dim rowversao_lojaRow As versao_lojaRow = CType(Me.NewRow,versao_lojaRow)
            ' Values are assigned by position, so this array's order has to match the order in
            ' which InitClass adds the columns: for example ("1.0", "x", "y") puts "1.0" in
            ' versaoloja, "x" in link_atualizacao and "y" in stringcodigostef.
            Dim columnValuesArray() As Object = New Object() {versaoloja, link_atualizacao, stringcodigostef}
            rowversao_lojaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowversao_lojaRow)
            Return rowversao_lojaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the table's schema into a new instance that CreateInstance
            ' provides, so the result can be cast back to the typed class.
            Dim cln As versao_lojaDataTable = CType(MyBase.Clone,versao_lojaDataTable)
            ' Binds the clone's column fields to the clone's own columns, so its typed accessors
            ' do not stay empty or point at this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base DataTable operations such as Clone create the typed class instead of a
            ' plain DataTable.
            Return New versao_lojaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnversaoloja = MyBase.Columns("versaoloja")
            Me.columnlink_atualizacao = MyBase.Columns("link_atualizacao")
            Me.columnstringcodigostef = MyBase.Columns("stringcodigostef")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnversaoloja = New Global.System.Data.DataColumn("versaoloja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversaoloja)
            Me.columnlink_atualizacao = New Global.System.Data.DataColumn("link_atualizacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlink_atualizacao)
            Me.columnstringcodigostef = New Global.System.Data.DataColumn("stringcodigostef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstringcodigostef)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newversao_lojaRow() As versao_lojaRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row
            ' succeeds; the row is detached until it is passed to Addversao_lojaRow.
            Return CType(Me.NewRow,versao_lojaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates comes from here, which is what makes the casts to
            ' versao_lojaRow in the event hooks and in Newversao_lojaRow valid.
            Return New versao_lojaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, so arrays of rows the table builds
            ' use the typed element type.
            Return GetType(versao_lojaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so the untyped RowChanged event fires before the typed
            ' one.
            MyBase.OnRowChanged(e)
            ' The event arguments are built only when a handler is attached, which saves an
            ' allocation on every row change that nobody listens to.
            If (Not (Me.versao_lojaRowChangedEvent) Is Nothing) Then
                RaiseEvent versao_lojaRowChanged(Me, New versao_lojaRowChangeEvent(CType(e.Row,versao_lojaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so an exception thrown by a handler of either
            ' event can stop the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.versao_lojaRowChangingEvent) Is Nothing) Then
                RaiseEvent versao_lojaRowChanging(Me, New versao_lojaRowChangeEvent(CType(e.Row,versao_lojaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first; the typed event then carries the same row and action that
            ' the base event reported.
            MyBase.OnRowDeleted(e)
            If (Not (Me.versao_lojaRowDeletedEvent) Is Nothing) Then
                RaiseEvent versao_lojaRowDeleted(Me, New versao_lojaRowChangeEvent(CType(e.Row,versao_lojaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row is still readable, before its values become unreachable in the
            ' deleted state.
            MyBase.OnRowDeleting(e)
            If (Not (Me.versao_lojaRowDeletingEvent) Is Nothing) Then
                RaiseEvent versao_lojaRowDeleting(Me, New versao_lojaRowChangeEvent(CType(e.Row,versao_lojaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeversao_lojaRow(ByVal row As versao_lojaRow)
            ' Rows.Remove takes the row out of the table completely instead of marking it deleted,
            ' so the removal is not kept as a pending change for later saving.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway data set instance, used only to read its namespace and schema.
            Dim ds As dsComunicacao = New dsComunicacao()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded occurrences, so the inline schema part is optional.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one occurrence is required, so serialized data always carries its diffgram
            ' section.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "versao_lojaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole data set's schema is what the caller's set needs, because this table's
            ' type only refers to it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for this target namespace, each one is checked
            ' against this schema before another copy is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The schema is written once into s1 and serves as the reference for each
                    ' candidate the set holds.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas whose written length is equal are compared byte by byte; a
                        ' length difference skips the candidate at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step, and the loop stops at the end of s1
                            ' or at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the existing schema is
                            ' kept and the type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed even when returning from inside the loop, because the
                    ' Finally block runs on every way out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent, so the data set's
            ' schema is added exactly once per call on these paths.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class acesso_opcoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of acesso_opcoesRow)
        
        ''' <summary>
        ''' Cached references to this table's columns, filled by InitClass when constructed and by
        ''' InitVars after cloning or deserialization; the column properties below return them.
        ''' </summary>
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnguia As Global.System.Data.DataColumn
        
        Private columnopcao As Global.System.Data.DataColumn
        
        Private columntipomaquina As Global.System.Data.DataColumn
        
        Private columntipoacesso As Global.System.Data.DataColumn
        
        Private columnoperacao As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before BeginInit, and the columns are added between BeginInit
            ' and EndInit so the table finishes initializing only once they all exist.
            MyBase.New
            Me.TableName = "acesso_opcoes"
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
            ' Locales are compared through their string form, so two culture objects with the same
            ' name count as equal.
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
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' has to bind the fields to them by name instead of creating them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property guiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnguia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property opcaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopcao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tipomaquinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipomaquina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tipoacessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoacesso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property operacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoperacao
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As acesso_opcoesRow
            Get
                ' Indexes Rows directly, so an index outside zero to Count minus one throws; the
                ' cast holds because every row comes from NewRowFromBuilder.
                Return CType(Me.Rows(index),acesso_opcoesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event acesso_opcoesRowChanging As acesso_opcoesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event acesso_opcoesRowChanged As acesso_opcoesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event acesso_opcoesRowDeleting As acesso_opcoesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event acesso_opcoesRowDeleted As acesso_opcoesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addacesso_opcoesRow(ByVal row As acesso_opcoesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addacesso_opcoesRow(ByVal codigo As Integer, ByVal guia As Integer, ByVal opcao As Integer, ByVal tipomaquina As Integer, ByVal tipoacesso As Integer, ByVal operacao As String) As acesso_opcoesRow
            Dim rowacesso_opcoesRow As acesso_opcoesRow = CType(Me.NewRow,acesso_opcoesRow)
            ' The integers are boxed into an Object array; ItemArray then assigns each value to
            ' the column at the same position.
            Dim columnValuesArray() As Object = New Object() {codigo, guia, opcao, tipomaquina, tipoacesso, operacao}
            rowacesso_opcoesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowacesso_opcoesRow)
            Return rowacesso_opcoesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance from CreateInstance, so this cast
            ' to the typed table succeeds.
            Dim cln As acesso_opcoesDataTable = CType(MyBase.Clone,acesso_opcoesDataTable)
            ' Without this call, the clone's column fields would not refer to the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by base DataTable operations that need a fresh instance of the same typed
            ' table.
            Return New acesso_opcoesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnguia = MyBase.Columns("guia")
            Me.columnopcao = MyBase.Columns("opcao")
            Me.columntipomaquina = MyBase.Columns("tipomaquina")
            Me.columntipoacesso = MyBase.Columns("tipoacesso")
            Me.columnoperacao = MyBase.Columns("operacao")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnguia = New Global.System.Data.DataColumn("guia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnguia)
            Me.columnopcao = New Global.System.Data.DataColumn("opcao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopcao)
            Me.columntipomaquina = New Global.System.Data.DataColumn("tipomaquina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipomaquina)
            Me.columntipoacesso = New Global.System.Data.DataColumn("tipoacesso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoacesso)
            Me.columnoperacao = New Global.System.Data.DataColumn("operacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoperacao)
        End Sub
        
    End Class
    
End Class
End Namespace
