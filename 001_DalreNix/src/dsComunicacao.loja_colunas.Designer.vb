Option Strict Off
Option Explicit On

Namespace DalreNix
Partial Public Class dsComunicacao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of lojaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cofins_cstSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncofins_cstST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cofins_aliquotaSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncofins_aliquotaST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cfopSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfopST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property obsSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobsSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property descontovmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescontovm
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
        Public ReadOnly Property descontosupervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescontosupervisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tamanhomotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamanhomotivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClienteTrocaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteTroca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoValeAutomaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoValeAutomatico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrdemImpressaoCupomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdemImpressaoCupom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AlteraPrecoTrocaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteraPrecoTroca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ObsPedidoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsPedidoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ObsSacolaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsSacolaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsarCodigoEANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsarCodigoEAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tamanhomotivovendaexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamanhomotivovendaex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoValeAutomaticoPromoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoValeAutomaticoPromo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property depositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property impressaogerencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpressaogerencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdDiasRelatorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdDiasRelatorio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AlteracaoPrecoFechaCaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlteracaoPrecoFechaCaixa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property atacado_usarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatacado_usar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property atacado_vlminimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatacado_vlminimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property atacado_qtdminimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatacado_qtdminimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property atacado_descontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatacado_desconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property diretorio_raizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiretorio_raiz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property letra_raizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletra_raiz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property exibirfotopdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexibirfotopdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtddiasmovimentocaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtddiasmovimentocaixa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lojaRow
            Get
                Return CType(Me.Rows(index),lojaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lojaRowChanging As lojaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lojaRowChanged As lojaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lojaRowDeleting As lojaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event lojaRowDeleted As lojaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddlojaRow(ByVal row As lojaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddlojaRow( _
                    ByVal fantasia As String,  _
                    ByVal razao As String,  _
                    ByVal siglaloja As String,  _
                    ByVal nomeetiqueta As String,  _
                    ByVal operacao As String,  _
                    ByVal desconto As Single,  _
                    ByVal titulo_pedido As String,  _
                    ByVal subtitulo_pedido As String,  _
                    ByVal vias_pedido As Integer,  _
                    ByVal banca_autorizacao As String,  _
                    ByVal regime_tributario As String,  _
                    ByVal icms_cst As String,  _
                    ByVal icms_aliquota As Decimal,  _
                    ByVal pis_cst As String,  _
                    ByVal pis_aliquota As Decimal,  _
                    ByVal cofins_cst As String,  _
                    ByVal cofins_aliquota As Decimal,  _
                    ByVal cfop As String,  _
                    ByVal bloqueiavenda As String,  _
                    ByVal icms_cstST As String,  _
                    ByVal icms_aliquotaST As Decimal,  _
                    ByVal pis_cstST As String,  _
                    ByVal pis_aliquotaST As Decimal,  _
                    ByVal cofins_cstST As String,  _
                    ByVal cofins_aliquotaST As Decimal,  _
                    ByVal cfopST As String,  _
                    ByVal obsSAT As String,  _
                    ByVal descontovm As Single,  _
                    ByVal prefixo_parcelamento As String,  _
                    ByVal descontosupervisor As Single,  _
                    ByVal logo() As Byte,  _
                    ByVal tamanhomotivo As Integer,  _
                    ByVal ClienteTroca As Integer,  _
                    ByVal DescontoValeAutomatico As Single,  _
                    ByVal OrdemImpressaoCupom As Integer,  _
                    ByVal AlteraPrecoTroca As Integer,  _
                    ByVal ObsPedidoVenda As String,  _
                    ByVal ObsSacolaCliente As String,  _
                    ByVal UsarCodigoEAN As Integer,  _
                    ByVal tamanhomotivovendaex As Integer,  _
                    ByVal DescontoValeAutomaticoPromo As Integer,  _
                    ByVal deposito As Boolean,  _
                    ByVal impressaogerencial As Boolean,  _
                    ByVal QtdDiasRelatorio As Integer,  _
                    ByVal AlteracaoPrecoFechaCaixa As Integer,  _
                    ByVal atacado_usar As Boolean,  _
                    ByVal atacado_vlminimo As Decimal,  _
                    ByVal atacado_qtdminimo As Integer,  _
                    ByVal atacado_desconto As Boolean,  _
                    ByVal diretorio_raiz As Integer,  _
                    ByVal letra_raiz As String,  _
                    ByVal exibirfotopdv As Boolean,  _
                    ByVal qtddiasmovimentocaixa As Integer) As lojaRow
            Dim rowlojaRow As lojaRow = CType(Me.NewRow,lojaRow)
            Dim columnValuesArray() As Object = New Object() {fantasia, razao, siglaloja, nomeetiqueta, operacao, desconto, titulo_pedido, subtitulo_pedido, vias_pedido, banca_autorizacao, regime_tributario, icms_cst, icms_aliquota, pis_cst, pis_aliquota, cofins_cst, cofins_aliquota, cfop, bloqueiavenda, icms_cstST, icms_aliquotaST, pis_cstST, pis_aliquotaST, cofins_cstST, cofins_aliquotaST, cfopST, obsSAT, descontovm, prefixo_parcelamento, descontosupervisor, logo, tamanhomotivo, ClienteTroca, DescontoValeAutomatico, OrdemImpressaoCupom, AlteraPrecoTroca, ObsPedidoVenda, ObsSacolaCliente, UsarCodigoEAN, tamanhomotivovendaex, DescontoValeAutomaticoPromo, deposito, impressaogerencial, QtdDiasRelatorio, AlteracaoPrecoFechaCaixa, atacado_usar, atacado_vlminimo, atacado_qtdminimo, atacado_desconto, diretorio_raiz, letra_raiz, exibirfotopdv, qtddiasmovimentocaixa}
            rowlojaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlojaRow)
            Return rowlojaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lojaDataTable = CType(MyBase.Clone,lojaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lojaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfantasia = MyBase.Columns("fantasia")
            Me.columnrazao = MyBase.Columns("razao")
            Me.columnsiglaloja = MyBase.Columns("siglaloja")
            Me.columnnomeetiqueta = MyBase.Columns("nomeetiqueta")
            Me.columnoperacao = MyBase.Columns("operacao")
            Me.columndesconto = MyBase.Columns("desconto")
            Me.columntitulo_pedido = MyBase.Columns("titulo_pedido")
            Me.columnsubtitulo_pedido = MyBase.Columns("subtitulo_pedido")
            Me.columnvias_pedido = MyBase.Columns("vias_pedido")
            Me.columnbanca_autorizacao = MyBase.Columns("banca_autorizacao")
            Me.columnregime_tributario = MyBase.Columns("regime_tributario")
            Me.columnicms_cst = MyBase.Columns("icms_cst")
            Me.columnicms_aliquota = MyBase.Columns("icms_aliquota")
            Me.columnpis_cst = MyBase.Columns("pis_cst")
            Me.columnpis_aliquota = MyBase.Columns("pis_aliquota")
            Me.columncofins_cst = MyBase.Columns("cofins_cst")
            Me.columncofins_aliquota = MyBase.Columns("cofins_aliquota")
            Me.columncfop = MyBase.Columns("cfop")
            Me.columnbloqueiavenda = MyBase.Columns("bloqueiavenda")
            Me.columnicms_cstST = MyBase.Columns("icms_cstST")
            Me.columnicms_aliquotaST = MyBase.Columns("icms_aliquotaST")
            Me.columnpis_cstST = MyBase.Columns("pis_cstST")
            Me.columnpis_aliquotaST = MyBase.Columns("pis_aliquotaST")
            Me.columncofins_cstST = MyBase.Columns("cofins_cstST")
            Me.columncofins_aliquotaST = MyBase.Columns("cofins_aliquotaST")
            Me.columncfopST = MyBase.Columns("cfopST")
            Me.columnobsSAT = MyBase.Columns("obsSAT")
            Me.columndescontovm = MyBase.Columns("descontovm")
            Me.columnprefixo_parcelamento = MyBase.Columns("prefixo_parcelamento")
            Me.columndescontosupervisor = MyBase.Columns("descontosupervisor")
            Me.columnlogo = MyBase.Columns("logo")
            Me.columntamanhomotivo = MyBase.Columns("tamanhomotivo")
            Me.columnClienteTroca = MyBase.Columns("ClienteTroca")
            Me.columnDescontoValeAutomatico = MyBase.Columns("DescontoValeAutomatico")
            Me.columnOrdemImpressaoCupom = MyBase.Columns("OrdemImpressaoCupom")
            Me.columnAlteraPrecoTroca = MyBase.Columns("AlteraPrecoTroca")
            Me.columnObsPedidoVenda = MyBase.Columns("ObsPedidoVenda")
            Me.columnObsSacolaCliente = MyBase.Columns("ObsSacolaCliente")
            Me.columnUsarCodigoEAN = MyBase.Columns("UsarCodigoEAN")
            Me.columntamanhomotivovendaex = MyBase.Columns("tamanhomotivovendaex")
            Me.columnDescontoValeAutomaticoPromo = MyBase.Columns("DescontoValeAutomaticoPromo")
            Me.columndeposito = MyBase.Columns("deposito")
            Me.columnimpressaogerencial = MyBase.Columns("ImpressaoGerencial")
            Me.columnQtdDiasRelatorio = MyBase.Columns("QtdDiasRelatorio")
            Me.columnAlteracaoPrecoFechaCaixa = MyBase.Columns("AlteracaoPrecoFechaCaixa")
            Me.columnatacado_usar = MyBase.Columns("atacado_usar")
            Me.columnatacado_vlminimo = MyBase.Columns("atacado_vlminimo")
            Me.columnatacado_qtdminimo = MyBase.Columns("atacado_qtdminimo")
            Me.columnatacado_desconto = MyBase.Columns("atacado_desconto")
            Me.columndiretorio_raiz = MyBase.Columns("diretorio_raiz")
            Me.columnletra_raiz = MyBase.Columns("letra_raiz")
            Me.columnexibirfotopdv = MyBase.Columns("exibirfotopdv")
            Me.columnqtddiasmovimentocaixa = MyBase.Columns("qtddiasmovimentocaixa")
        End Sub
        
    End Class
    
End Class
End Namespace
