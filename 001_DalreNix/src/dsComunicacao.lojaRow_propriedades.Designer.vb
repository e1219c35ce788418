Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsComunicacao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lojaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bloqueiavenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.bloqueiavendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'bloqueiavenda' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.bloqueiavendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property icms_cstST() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.icms_cstSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'icms_cstST' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.icms_cstSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property icms_aliquotaST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloja.icms_aliquotaSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'icms_aliquotaST' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.icms_aliquotaSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pis_cstST() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.pis_cstSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pis_cstST' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.pis_cstSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pis_aliquotaST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloja.pis_aliquotaSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pis_aliquotaST' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.pis_aliquotaSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cofins_cstST() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.cofins_cstSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cofins_cstST' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.cofins_cstSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cofins_aliquotaST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloja.cofins_aliquotaSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cofins_aliquotaST' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.cofins_aliquotaSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cfopST() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.cfopSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cfopST' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.cfopSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property obsSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.obsSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'obsSAT' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.obsSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descontovm() As Single
            Get
                Try 
                    Return CType(Me(Me.tableloja.descontovmColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descontovm' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.descontovmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prefixo_parcelamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.prefixo_parcelamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'prefixo_parcelamento' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.prefixo_parcelamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descontosupervisor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableloja.descontosupervisorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descontosupervisor' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.descontosupervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableloja.logoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'logo' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tamanhomotivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.tamanhomotivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tamanhomotivo' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.tamanhomotivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClienteTroca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.ClienteTrocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ClienteTroca' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.ClienteTrocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoValeAutomatico() As Single
            Get
                Try 
                    Return CType(Me(Me.tableloja.DescontoValeAutomaticoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoValeAutomatico' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.DescontoValeAutomaticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrdemImpressaoCupom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.OrdemImpressaoCupomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OrdemImpressaoCupom' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.OrdemImpressaoCupomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlteraPrecoTroca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.AlteraPrecoTrocaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AlteraPrecoTroca' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.AlteraPrecoTrocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsPedidoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.ObsPedidoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsPedidoVenda' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.ObsPedidoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsSacolaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.ObsSacolaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsSacolaCliente' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.ObsSacolaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsarCodigoEAN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.UsarCodigoEANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsarCodigoEAN' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.UsarCodigoEANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tamanhomotivovendaex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.tamanhomotivovendaexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'tamanhomotivovendaex' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.tamanhomotivovendaexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoValeAutomaticoPromo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.DescontoValeAutomaticoPromoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoValeAutomaticoPromo' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.DescontoValeAutomaticoPromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deposito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableloja.depositoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'deposito' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.depositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property impressaogerencial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableloja.impressaogerencialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImpressaoGerencial' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.impressaogerencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdDiasRelatorio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.QtdDiasRelatorioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QtdDiasRelatorio' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.QtdDiasRelatorioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlteracaoPrecoFechaCaixa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.AlteracaoPrecoFechaCaixaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AlteracaoPrecoFechaCaixa' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.AlteracaoPrecoFechaCaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atacado_usar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableloja.atacado_usarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atacado_usar' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.atacado_usarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atacado_vlminimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloja.atacado_vlminimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atacado_vlminimo' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.atacado_vlminimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atacado_qtdminimo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.atacado_qtdminimoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atacado_qtdminimo' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.atacado_qtdminimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property atacado_desconto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableloja.atacado_descontoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'atacado_desconto' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.atacado_descontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property diretorio_raiz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.diretorio_raizColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'diretorio_raiz' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.diretorio_raizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property letra_raiz() As String
            Get
                Try 
                    Return CType(Me(Me.tableloja.letra_raizColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'letra_raiz' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.letra_raizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property exibirfotopdv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableloja.exibirfotopdvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'exibirfotopdv' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.exibirfotopdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtddiasmovimentocaixa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableloja.qtddiasmovimentocaixaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtddiasmovimentocaixa' na tabela 'loja' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloja.qtddiasmovimentocaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfantasiaNull() As Boolean
            Return Me.IsNull(Me.tableloja.fantasiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfantasiaNull()
            Me(Me.tableloja.fantasiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrazaoNull() As Boolean
            Return Me.IsNull(Me.tableloja.razaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrazaoNull()
            Me(Me.tableloja.razaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssiglalojaNull() As Boolean
            Return Me.IsNull(Me.tableloja.siglalojaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsiglalojaNull()
            Me(Me.tableloja.siglalojaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnomeetiquetaNull() As Boolean
            Return Me.IsNull(Me.tableloja.nomeetiquetaColumn)
        End Function
        
    End Class
    
End Class
End Namespace
