Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsCR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class grafico_lojaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property meta_estimada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegrafico_loja.meta_estimadaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'meta_estimada' na tabela 'grafico_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_loja.meta_estimadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property meta2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegrafico_loja.meta2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'meta2' na tabela 'grafico_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_loja.meta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property meta3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegrafico_loja.meta3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'meta3' na tabela 'grafico_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_loja.meta3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegrafico_loja.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'grafico_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_loja.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fantasia() As String
            Get
                Try 
                    Return CType(Me(Me.tablegrafico_loja.fantasiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fantasia' na tabela 'grafico_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_loja.fantasiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_loja() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegrafico_loja.cod_lojaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_loja' na tabela 'grafico_loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegrafico_loja.cod_lojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            Me(Me.tablegrafico_loja.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isvenda_mesNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.venda_mesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setvenda_mesNull()
            Me(Me.tablegrafico_loja.venda_mesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmetaNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.metaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmetaNull()
            Me(Me.tablegrafico_loja.metaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismeta_estimadaNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.meta_estimadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmeta_estimadaNull()
            Me(Me.tablegrafico_loja.meta_estimadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismeta2Null() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.meta2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmeta2Null()
            Me(Me.tablegrafico_loja.meta2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismeta3Null() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.meta3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmeta3Null()
            Me(Me.tablegrafico_loja.meta3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.codigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodigoNull()
            Me(Me.tablegrafico_loja.codigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfantasiaNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.fantasiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfantasiaNull()
            Me(Me.tablegrafico_loja.fantasiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_lojaNull() As Boolean
            Return Me.IsNull(Me.tablegrafico_loja.cod_lojaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_lojaNull()
            Me(Me.tablegrafico_loja.cod_lojaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class agrupado_vendedorRow
        Inherits Global.System.Data.DataRow
        
        Private tableagrupado_vendedor As agrupado_vendedorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableagrupado_vendedor = CType(Me.Table,agrupado_vendedorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde_total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.qtde_totalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde_total' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.qtde_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde_vendas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.qtde_vendasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde_vendas' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.qtde_vendasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.valor_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_total' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.valor_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_vendedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.cod_vendedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_vendedor' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.cod_vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_PA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.valor_PAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_PA' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.valor_PAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_TM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.valor_TMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_TM' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.valor_TMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property meta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.metaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'meta' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.metaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde_totalsemtroca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.qtde_totalsemtrocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde_totalsemtroca' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.qtde_totalsemtrocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde_vendassemtroca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.qtde_vendassemtrocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde_vendassemtroca' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.qtde_vendassemtrocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pecas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.pecasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pecas' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.pecasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atendimentos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.atendimentosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atendimentos' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.atendimentosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vendas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.vendasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vendas' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.vendasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property valor_basecalculo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.valor_basecalculoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'valor_basecalculo' na tabela 'agrupado_vendedor' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.valor_basecalculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property salariobase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.salariobaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'salariobase' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.salariobaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property premio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.premioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premio' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.premioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property premioe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.premioeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'premioe' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.premioeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppa' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppae() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppaeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppae' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ptm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ptmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ptm' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ptmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ptme() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ptmeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ptme' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ptmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppecas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppecasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppecas' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppecasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ppecase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.ppecaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ppecase' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.ppecaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property patende() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagrupado_vendedor.patendeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'patende' na tabela 'agrupado_vendedor' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagrupado_vendedor.patendeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
