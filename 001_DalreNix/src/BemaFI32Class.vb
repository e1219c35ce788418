' Binds functions exported by BEMAFI32.DLL for opening, selling on, paying, closing and cancelling
' receipts, for readings and reductions, for managerial reports and for status queries. Every
' member is a Declare, which VB makes Shared, so callers go through the class name and no instance
' state exists. Each function is bound on its first call, so a missing library or export raises an
' exception then rather than at startup. Nothing here enforces a call order.
Namespace DalreNix
Public Class BemaFI32Class

    ''' <summary>
    ''' Ansi converts each String to a null-terminated single-byte string in the system code page,
    ''' so characters outside it are altered before the DLL sees them. The Integer result comes
    ''' straight from the DLL and is never turned into an exception, so callers must check it.
    ''' </summary>
    Public Declare Ansi Function Bematech_FI_AbreCupom Lib "BEMAFI32.DLL" (ByVal CGC_CPF As String) As Integer

    ''' <summary>
    ''' Quantities, prices and discounts travel as text, so formatting them is the caller's job;
    ''' only CasasDecimais is a native Integer here, while VendeItemCompleto passes its decimal
    ''' places as strings.
    ''' </summary>
    Public Declare Ansi Function Bematech_FI_VendeItem Lib "BEMAFI32.DLL" (ByVal Codigo As String, ByVal Descricao As String, ByVal Aliquota As String, ByVal TipoQuantidade As String, ByVal quantidade As String, ByVal CasasDecimais As Integer, ByVal ValorUnitario As String, ByVal TipoDesconto As String, ByVal Desconto As String) As Integer

    Public Declare Ansi Function Bematech_FI_IniciaFechamentoCupom Lib "BEMAFI32.DLL" (ByVal AcrescimoDesconto As String, ByVal TipoAcrescimoDesconto As String, ByVal ValorAcrescimoDesconto As String) As Integer

    Public Declare Ansi Function Bematech_FI_EfetuaFormaPagamento Lib "BEMAFI32.DLL" (ByVal FormaPagamento As String, ByVal ValorFormaPagamento As String) As Integer

    Public Declare Ansi Function Bematech_FI_TerminaFechamentoCupom Lib "BEMAFI32.DLL" (ByVal Mensagem As String) As Integer

    ''' <summary>
    ''' Binding is purely positional: 41 named fields and then Reservado01 to Reservado23 must come
    ''' in exactly this order, and dropping or reordering one shifts every argument after it.
    ''' </summary>
    Public Declare Ansi Function Bematech_FI_VendeItemCompleto Lib "BEMAFI32.DLL" (ByVal Codigo As String, ByVal EAN13 As String, ByVal Descricao As String, ByVal IndiceDepartamento As String, ByVal Aliquota As String, ByVal UnidadeMedida As String, ByVal TipoQuantidade As String, ByVal CasasDecimaisQtde As String, ByVal Quantidade As String, ByVal CasasDecimaisValor As String, ByVal ValorUnitario As String, ByVal TipoDesconto As String, ByVal ValorAcrescimo As String, ByVal ValorDesconto As String, ByVal ArredondaTrunca As String, ByVal NCM As String, ByVal CFOP As String, ByVal InformacaoAdicional As String, ByVal CST_ICMS As String, ByVal OrigemProduto As String, ByVal ItemListaServico As String, ByVal CodigoISS As String, ByVal NaturezaOperacaoISS As String, ByVal IndicadorIncentivoFiscal As String, ByVal CodigoIBGE As String, ByVal CSOSN As String, ByVal ValorBaseCalculoSimples As String, ByVal ValorICMSRetidoSimples As String, ByVal p28 As String, ByVal ModalidadeBaseCalculo As String, ByVal PercentualReducaoBase As String, ByVal ModalidadeBC As String, ByVal PercentualMargemICMS As String, ByVal PercentualBCICMS As String, ByVal ValorReducaoBCICMS As String, ByVal ValorAliquotaICMS As String, ByVal ValorICMS As String, ByVal ValorICMSDesonerado As String, ByVal MotivoDesoneracaoICMS As String, ByVal AliquotaCalculoCredito As String, ByVal ValorCreditoICMS As String, ByVal Reservado01 As String, ByVal Reservado02 As String, ByVal Reservado03 As String, ByVal Reservado04 As String, ByVal Reservado05 As String, ByVal Reservado06 As String, ByVal Reservado07 As String, ByVal Reservado08 As String, ByVal Reservado09 As String, ByVal Reservado10 As String, ByVal Reservado11 As String, ByVal Reservado12 As String, ByVal Reservado13 As String, ByVal Reservado14 As String, ByVal Reservado15 As String, ByVal Reservado16 As String, ByVal Reservado17 As String, ByVal Reservado18 As String, ByVal Reservado19 As String, ByVal Reservado20 As String, ByVal Reservado21 As String, ByVal Reservado22 As String, ByVal Reservado23 As String) As Integer

    Public Declare Ansi Function Bematech_FI_CancelaCupom Lib "BEMAFI32.DLL" () As Integer

    Public Declare Ansi Function Bematech_FI_LeituraX Lib "BEMAFI32.DLL" () As Integer

    Public Declare Ansi Function Bematech_FI_ReducaoZ Lib "BEMAFI32.DLL" (ByVal Data As String, ByVal Hora As String) As Integer

    Public Declare Ansi Function Bematech_FI_LeituraMemoriaFiscalDataMFD Lib "BEMAFI32.DLL" (ByVal DataInicial As String, ByVal DataFinal As String, ByVal FlagLeitura As String) As Integer

    ''' <summary>
    ''' A ByVal String in a VB Declare lets the DLL write into it, and the result is copied back,
    ''' which is how this query and the two after it return data; pass a string already long enough
    ''' for what the DLL writes.
    ''' </summary>
    Public Declare Ansi Function Bematech_FI_DadosUltimaReducao Lib "BEMAFI32.DLL" (ByVal DadosReducao As String) As Integer

    Public Declare Ansi Function Bematech_FI_NumeroCupom Lib "BEMAFI32.DLL" (ByVal NumeroCupom As String) As Integer

    Public Declare Ansi Function Bematech_FI_NumeroSerie Lib "BEMAFI32.DLL" (ByVal NumeroSerie As String) As Integer

    ''' <summary>
    ''' ByRef passes each variable's address, so the DLL fills ACK, ST1 and ST2 in place alongside
    ''' the return value.
    ''' </summary>
    Public Declare Ansi Function Bematech_FI_RetornoImpressora Lib "BEMAFI32.DLL" (ByRef ACK As Integer, ByRef ST1 As Integer, ByRef ST2 As Integer) As Integer

    Public Declare Ansi Function Bematech_FI_AbreRelatorioGerencialMFD Lib "BEMAFI32.DLL" (ByVal Indice As String) As Integer

    Public Declare Ansi Function Bematech_FI_UsaRelatorioGerencialMFD Lib "BEMAFI32.DLL" (ByVal texto As String) As Integer

    Public Declare Ansi Function Bematech_FI_FechaRelatorioGerencial Lib "BEMAFI32.DLL" () As Integer

    Public Declare Ansi Function Bematech_FI_ProgramaHorarioVerao Lib "BEMAFI32.DLL" () As Integer

    Public Declare Ansi Function Bematech_FI_ResetaImpressora Lib "BEMAFI32.DLL" () As Integer

    Public Declare Ansi Function Bematech_FI_EfetuaFormaPagamentoMFD Lib "BEMAFI32.DLL" (ByVal FormaPagamento As String, ByVal ValorFormaPagamento As String, ByVal Parcelas As String, ByVal DescricaoFormaPagto As String) As Integer

    Public Declare Ansi Function Bematech_FI_SubTotalizaCupomMFD Lib "BEMAFI32.DLL" () As Integer

    Public Declare Ansi Function Bematech_FI_TotalizaCupomMFD Lib "BEMAFI32.DLL" () As Integer

    Public Declare Ansi Function Bematech_FI_AbreCupomMFD Lib "BEMAFI32.DLL" (ByVal CGC As String, ByVal Nome As String, ByVal Endereco As String) As Integer

    ''' <summary>
    ''' Payment, adjustment, amount paid and message all go in this one call, unlike the separate
    ''' start, payment and finish functions above.
    ''' </summary>
    Public Declare Ansi Function Bematech_FI_FechaCupom Lib "BEMAFI32.DLL" (ByVal FormaPagamento As String, ByVal DiscontoAcrecimo As String, ByVal TipoDescontoAcrecimo As String, ByVal ValorAcrecimoDesconto As String, ByVal ValorPago As String, ByVal Mensagem As String) As Integer

    Public Declare Ansi Function Bematech_FI_FechaCupomResumido Lib "BEMAFI32.DLL" (ByVal FormaPagamento As String, ByVal Mensagem As String) As Integer

End Class
End Namespace
