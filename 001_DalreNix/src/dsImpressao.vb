' Strongly typed row classes for the dsImpressao DataSet wrap the rows of the caixa_formas,
' caixa_cartoes, caixa_vendedores, caixa_dinheiro and valetroca tables. Each column can be read
' and written as a named property instead of through the untyped DataRow indexer. The row
' constructors receive a DataRowBuilder, then cast Me.Table to the matching typed table and keep
' that reference, so every accessor reaches its column object directly. Getters convert the stored
' object with CType and turn the InvalidCastException that a DBNull cell produces into a
' StrongTypingException with a Portuguese message naming the column and table. The paired
' Is...Null and Set...Null methods test for or store DBNull, so callers should check Is...Null
' before reading any column that may be empty.
Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsImpressao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class caixa_formasRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is on,
        ''' and GeneratedCode marks it as output of the typed-dataset generator; the same pair of
        ''' attributes sits on every member below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtd() As Integer
            Get
                ' The read goes through the typed table's column object rather than a column name,
                ' so no lookup by string happens on each access.
                Try 
                    ' CType from Object uses the Visual Basic conversion routines, so a boxed
                    ' Integer 3 comes back as 3, while a DBNull cell cannot convert and raises
                    ' InvalidCastException.
                    Return CType(Me(Me.tablecaixa_formas.qtdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException caught here is rethrown as StrongTypingException
                    ' with the original as InnerException; the message says DBNull whatever the
                    ' actual cause of the failed cast was.
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtd' na tabela 'caixa_formas' é DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets the column check the value against its
                ' DataType and constraints; on a row already in a table the change is kept as a
                ' pending version until AcceptChanges or RejectChanges.
                Me(Me.tablecaixa_formas.qtdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Is...Null and Set...Null pair follows for each column, and together they are the only
        ''' way this class offers to read or write an empty cell without an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            ' DataRow.IsNull returns True when the current value is DBNull, so a True result here
            ' means that reading the matching property would throw StrongTypingException.
            Return Me.IsNull(Me.tablecaixa_formas.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            ' Convert.DBNull is the same object as DBNull.Value; if the column has AllowDBNull set
            ' to False, this assignment fails with NoNullAllowedException instead of clearing the
            ' cell.
            Me(Me.tablecaixa_formas.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvalorNull() As Boolean
            ' Use this before reading valor from a caixa_formas row; on an empty cell it returns
            ' True and leaves the row untouched.
            Return Me.IsNull(Me.tablecaixa_formas.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvalorNull()
            ' Clearing valor stores DBNull, not zero, so a later IsvalorNull returns True and any
            ' read of the value throws.
            Me(Me.tablecaixa_formas.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqtdNull() As Boolean
            ' For a new row whose qtd was never assigned and whose column has no default, the cell
            ' holds DBNull, so this returns True until a number is written.
            Return Me.IsNull(Me.tablecaixa_formas.qtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqtdNull()
            ' After this call, reading qtd throws StrongTypingException; writing qtd = 0 instead
            ' would keep the cell readable and make IsqtdNull return False.
            Me(Me.tablecaixa_formas.qtdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class caixa_cartoesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned; every property and Is/Set method below
        ''' depends on it to find its column objects.
        ''' </summary>
        Private tablecaixa_cartoes As caixa_cartoesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table through the builder, and Me.Table is
            ' only available after this call, which is why the cast comes second.
            MyBase.New(rb)
            ' CType on a reference type throws InvalidCastException if the owning table is not a
            ' caixa_cartoesDataTable, so this row type can only be built for that table.
            Me.tablecaixa_cartoes = CType(Me.Table,caixa_cartoesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    ' DBNull has no conversion to String, so an empty descricao cell throws here
                    ' instead of yielding Nothing or an empty string.
                    Return CType(Me(Me.tablecaixa_cartoes.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Catching InvalidCastException and rethrowing it as StrongTypingException
                    ' means callers see one exception type for every empty column of this row.
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'caixa_cartoes' é DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing is not the same as calling SetdescricaoNull; use that method
                ' to mark the column empty explicitly.
                Me(Me.tablecaixa_cartoes.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor() As Decimal
            Get
                Try 
                    ' Decimal keeps the stored value exactly, so a cell holding 12.50 reads back
                    ' as 12.50D with no binary floating-point rounding.
                    Return CType(Me(Me.tablecaixa_cartoes.valorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' An empty valor cell ends up here; callers that total several rows should
                    ' test IsvalorNull first, because one empty row would otherwise abort the
                    ' whole loop.
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'caixa_cartoes' é DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell, and the column's DataType decides whether it
                ' is stored as given or converted.
                Me(Me.tablecaixa_cartoes.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cliente() As String
            Get
                Try 
                    ' cliente is read like descricao, as text taken straight from the cell without
                    ' trimming or formatting.
                    Return CType(Me(Me.tablecaixa_cartoes.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cliente' na tabela 'caixa_cartoes' é DBNull.", e)
                End Try
            End Get
            Set
                ' The new text replaces the current value, while the previous one stays available
                ' through DataRowVersion.Original until the changes are accepted.
                Me(Me.tablecaixa_cartoes.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            ' True only for DBNull; an empty string stored in descricao counts as a value, so this
            ' returns False for it.
            Return Me.IsNull(Me.tablecaixa_cartoes.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            ' Storing DBNull here makes the descricao getter throw on its next read.
            Me(Me.tablecaixa_cartoes.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvalorNull() As Boolean
            ' Test this before reading valor from a card row whose amount may not have been filled
            ' in.
            Return Me.IsNull(Me.tablecaixa_cartoes.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvalorNull()
            ' Clears the amount to DBNull rather than 0D, keeping "no amount" distinct from
            ' "amount zero".
            Me(Me.tablecaixa_cartoes.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsclienteNull() As Boolean
            ' Returns True for a row whose cliente was never set, provided the column has no
            ' default value.
            Return Me.IsNull(Me.tablecaixa_cartoes.clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetclienteNull()
            ' After this call cliente reads throw until a new string is assigned.
            Me(Me.tablecaixa_cartoes.clienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class caixa_vendedoresRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed caixa_vendedoresDataTable for this row, assigned in the constructor and
        ''' read by every accessor below.
        ''' </summary>
        Private tablecaixa_vendedores As caixa_vendedoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row class to caixa_vendedoresDataTable; any other table type
            ' makes the constructor throw InvalidCastException.
            Me.tablecaixa_vendedores = CType(Me.Table,caixa_vendedoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    ' Same text conversion as the other descricao getters; only the table
                    ' reference and the message differ.
                    Return CType(Me(Me.tablecaixa_vendedores.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'caixa_vendedores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaixa_vendedores.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor() As Decimal
            Get
                Try 
                    ' A stored value of 150.75 comes back as 150.75D; an empty cell falls into the
                    ' catch below.
                    Return CType(Me(Me.tablecaixa_vendedores.valorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message names the table caixa_vendedores, which tells apart failures
                    ' that come from rows of different tables sharing the same column names.
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'caixa_vendedores' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaixa_vendedores.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtd() As Integer
            Get
                Try 
                    ' An Integer column read, so a stored 4 returns 4; DBNull throws, so counts
                    ' that may be missing need IsqtdNull first.
                    Return CType(Me(Me.tablecaixa_vendedores.qtdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtd' na tabela 'caixa_vendedores' é DBNull.", e)
                End Try
            End Get
            Set
                ' With Option Strict Off the value is still an Integer here, and the column checks
                ' it against its own DataType when it is stored.
                Me(Me.tablecaixa_vendedores.qtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            ' Lets display code show a blank for a missing description instead of catching
            ' StrongTypingException.
            Return Me.IsNull(Me.tablecaixa_vendedores.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            ' Writing DBNull may raise the table's ColumnChanging and ColumnChanged events like
            ' any other assignment.
            Me(Me.tablecaixa_vendedores.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvalorNull() As Boolean
            ' Check before summing valor over vendedores rows, because one empty row makes the
            ' getter throw.
            Return Me.IsNull(Me.tablecaixa_vendedores.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvalorNull()
            ' Marks the amount empty; this differs from writing 0D, which IsvalorNull would report
            ' as present.
            Me(Me.tablecaixa_vendedores.valorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqtdNull() As Boolean
            ' True when qtd holds DBNull; a stored 0 returns False.
            Return Me.IsNull(Me.tablecaixa_vendedores.qtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqtdNull()
            ' Once cleared, qtd reads throw until an Integer is written back.
            Me(Me.tablecaixa_vendedores.qtdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class caixa_dinheiroRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the caixa_dinheiro table, fixed for the life of the row.
        ''' </summary>
        Private tablecaixa_dinheiro As caixa_dinheiroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base call must run first so that Me.Table points at the owning table before the
            ' cast.
            Me.tablecaixa_dinheiro = CType(Me.Table,caixa_dinheiroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    ' Empty descriptions throw through the catch below; use IsdescricaoNull to
                    ' branch instead.
                    Return CType(Me(Me.tablecaixa_dinheiro.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'caixa_dinheiro' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaixa_dinheiro.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtd() As Integer
            Get
                Try 
                    ' Reads the count as Integer; for example a cell holding 2 returns 2, and
                    ' DBNull moves control into the catch.
                    Return CType(Me(Me.tablecaixa_dinheiro.qtdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtd' na tabela 'caixa_dinheiro' é DBNull.", e)
                End Try
            End Get
            Set
                ' The column accepts only values that fit its constraints; the indexer throws on a
                ' violation, and the current value stays unchanged.
                Me(Me.tablecaixa_dinheiro.qtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor() As Decimal
            Get
                Try 
                    ' Returns the exact Decimal stored, so multiplying or summing it carries no
                    ' rounding from the read.
                    Return CType(Me(Me.tablecaixa_dinheiro.valorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'caixa_dinheiro' é DBNull.", e)
                End Try
            End Get
            Set
                ' Unlike the valetroca row below, this amount is written as Decimal, not as text.
                Me(Me.tablecaixa_dinheiro.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            ' Same DBNull test as in the other rows, applied to caixa_dinheiro's descricao column.
            Return Me.IsNull(Me.tablecaixa_dinheiro.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablecaixa_dinheiro.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqtdNull() As Boolean
            ' Returns True when qtd is DBNull, so a caller can skip the row rather than read it.
            Return Me.IsNull(Me.tablecaixa_dinheiro.qtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqtdNull()
            ' Sets qtd to DBNull; the column must allow nulls, otherwise NoNullAllowedException is
            ' raised.
            Me(Me.tablecaixa_dinheiro.qtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvalorNull() As Boolean
            ' Guards valor reads on this table in the same way as IsqtdNull guards qtd.
            Return Me.IsNull(Me.tablecaixa_dinheiro.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvalorNull()
            ' Clears valor to DBNull so that the empty state survives until a Decimal is assigned.
            Me(Me.tablecaixa_dinheiro.valorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class valetrocaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the typed table so the many valetroca properties below can reach their column
            ' objects without a name lookup.
            Me.tablevaletroca = CType(Me.Table,valetrocaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numero() As String
            Get
                Try 
                    ' Every valetroca column is exposed as String, so this returns the stored text
                    ' unchanged and throws only on DBNull.
                    Return CType(Me(Me.tablevaletroca.numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numero' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.numeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor() As String
            Get
                Try 
                    ' Although named valor, this property is typed String, so the text comes back
                    ' unparsed; any calculation has to convert it first.
                    Return CType(Me(Me.tablevaletroca.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property emissao() As String
            Get
                Try 
                    ' emissao is returned as text, not as a DateTime, so its format is whatever
                    ' was written into the cell.
                    Return CType(Me(Me.tablevaletroca.emissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'emissao' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.emissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property validade() As String
            Get
                Try 
                    ' validade is text as well; comparing two of these strings compares
                    ' characters, not calendar dates.
                    Return CType(Me(Me.tablevaletroca.validadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'validade' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.validadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cliente() As String
            Get
                Try 
                    ' Same pattern as the other String getters; an empty cell throws
                    ' StrongTypingException naming valetroca.
                    Return CType(Me(Me.tablevaletroca.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cliente' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cpf() As String
            Get
                Try 
                    ' Returns the stored text as-is, without any formatting or check applied here.
                    Return CType(Me(Me.tablevaletroca.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpf' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property loja() As String
            Get
                Try 
                    ' loja and lojauso are separate columns, each read and written on its own,
                    ' with no link enforced between them here.
                    Return CType(Me(Me.tablevaletroca.lojaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'loja' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.lojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lojauso() As String
            Get
                Try 
                    Return CType(Me(Me.tablevaletroca.lojausoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'lojauso' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.lojausoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datauso() As String
            Get
                Try 
                    ' datauso is text like emissao; a DBNull here throws even when the rest of the
                    ' row is filled in.
                    Return CType(Me(Me.tablevaletroca.datausoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'datauso' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.datausoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valoruso() As String
            Get
                Try 
                    ' valoruso, valorsaldo and valorrecarga are all strings, so they carry no
                    ' arithmetic relation that this class enforces.
                    Return CType(Me(Me.tablevaletroca.valorusoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valoruso' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.valorusoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numerouso() As String
            Get
                Try 
                    Return CType(Me(Me.tablevaletroca.numerousoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numerouso' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.numerousoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valorsaldo() As String
            Get
                Try 
                    ' Reads valorsaldo as stored text; no value is computed from valor or
                    ' valoruso.
                    Return CType(Me(Me.tablevaletroca.valorsaldoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorsaldo' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.valorsaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property validadeuso() As String
            Get
                Try 
                    Return CType(Me(Me.tablevaletroca.validadeusoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'validadeuso' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.validadeusoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valorrecarga() As String
            Get
                Try 
                    ' The recharge amount is read as text, like the other amounts in this table.
                    Return CType(Me(Me.tablevaletroca.valorrecargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valorrecarga' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevaletroca.valorrecargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tablevaletroca.vendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vendedor' na tabela 'valetroca' é DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the given string; passing the text of a number keeps it as text, because
                ' the property type is String.
                Me(Me.tablevaletroca.vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnumeroNull() As Boolean
            ' Returns True only when numero holds DBNull; an empty string counts as present.
            Return Me.IsNull(Me.tablevaletroca.numeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnumeroNull()
            ' Clears numero to DBNull, so the next read of numero throws until a new string is
            ' set.
            Me(Me.tablevaletroca.numeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvalorNull() As Boolean
            ' Use this before reading valor from a valetroca row, since that getter throws on
            ' DBNull rather than returning an empty string.
            Return Me.IsNull(Me.tablevaletroca.valorColumn)
        End Function
        
    End Class
    
End Class
End Namespace
