Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsLocal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class parametros_tefRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsadmNull() As Boolean
            Return Me.IsNull(Me.tableparametros_tef.admColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetadmNull()
            Me(Me.tableparametros_tef.admColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class parametros_dimepRow
        Inherits Global.System.Data.DataRow
        
        Private tableparametros_dimep As parametros_dimepDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparametros_dimep = CType(Me.Table,parametros_dimepDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pastasat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.pastasatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pastasat' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.pastasatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numeroserie() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.numeroserieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numeroserie' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.numeroserieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigoativacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.codigoativacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigoativacao' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.codigoativacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cnpjvelmerex() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.cnpjvelmerexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnpjvelmerex' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.cnpjvelmerexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property signac() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.signacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'signac' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.signacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numerocaixa() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.numerocaixaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numerocaixa' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.numerocaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cnpjcliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.cnpjclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnpjcliente' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.cnpjclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.ieclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'iecliente' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.ieclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ultimosat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.ultimosatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ultimosat' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.ultimosatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipoultimosat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.tipoultimosatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipoultimosat' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.tipoultimosatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cpfultimosat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.cpfultimosatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpfultimosat' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.cpfultimosatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property preview() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_dimep.previewColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'preview' na tabela 'parametros_dimep' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_dimep.previewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspastasatNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.pastasatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpastasatNull()
            Me(Me.tableparametros_dimep.pastasatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnumeroserieNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.numeroserieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnumeroserieNull()
            Me(Me.tableparametros_dimep.numeroserieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodigoativacaoNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.codigoativacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodigoativacaoNull()
            Me(Me.tableparametros_dimep.codigoativacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscnpjvelmerexNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.cnpjvelmerexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcnpjvelmerexNull()
            Me(Me.tableparametros_dimep.cnpjvelmerexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssignacNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.signacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsignacNull()
            Me(Me.tableparametros_dimep.signacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnumerocaixaNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.numerocaixaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnumerocaixaNull()
            Me(Me.tableparametros_dimep.numerocaixaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscnpjclienteNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.cnpjclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcnpjclienteNull()
            Me(Me.tableparametros_dimep.cnpjclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsieclienteNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.ieclienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetieclienteNull()
            Me(Me.tableparametros_dimep.ieclienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsultimosatNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.ultimosatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetultimosatNull()
            Me(Me.tableparametros_dimep.ultimosatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstipoultimosatNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.tipoultimosatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettipoultimosatNull()
            Me(Me.tableparametros_dimep.tipoultimosatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscpfultimosatNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.cpfultimosatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcpfultimosatNull()
            Me(Me.tableparametros_dimep.cpfultimosatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspreviewNull() As Boolean
            Return Me.IsNull(Me.tableparametros_dimep.previewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpreviewNull()
            Me(Me.tableparametros_dimep.previewColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class parametros_bemaRow
        Inherits Global.System.Data.DataRow
        
        Private tableparametros_bema As parametros_bemaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparametros_bema = CType(Me.Table,parametros_bemaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pastasat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.pastasatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pastasat' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.pastasatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numeroserie() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.numeroserieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numeroserie' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.numeroserieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigoativacao() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.codigoativacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigoativacao' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.codigoativacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cnpjvelmerex() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.cnpjvelmerexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnpjvelmerex' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.cnpjvelmerexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property signac() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.signacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'signac' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.signacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property numerocaixa() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.numerocaixaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'numerocaixa' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.numerocaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cnpjcliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.cnpjclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cnpjcliente' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.cnpjclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iecliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.ieclienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'iecliente' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.ieclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ultimosat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.ultimosatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ultimosat' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.ultimosatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tipoultimosat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.tipoultimosatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tipoultimosat' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.tipoultimosatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cpfultimosat() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.cpfultimosatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cpfultimosat' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.cpfultimosatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property preview() As String
            Get
                Try 
                    Return CType(Me(Me.tableparametros_bema.previewColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'preview' na tabela 'parametros_bema' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparametros_bema.previewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspastasatNull() As Boolean
            Return Me.IsNull(Me.tableparametros_bema.pastasatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpastasatNull()
            Me(Me.tableparametros_bema.pastasatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnumeroserieNull() As Boolean
            Return Me.IsNull(Me.tableparametros_bema.numeroserieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnumeroserieNull()
            Me(Me.tableparametros_bema.numeroserieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodigoativacaoNull() As Boolean
            Return Me.IsNull(Me.tableparametros_bema.codigoativacaoColumn)
        End Function
        
    End Class
    
End Class
End Namespace
