Imports System.Runtime.InteropServices

Namespace DalreNix
Public Class DeclaraSweda

    ''' <summary>
    ''' Consulta o status atual de operação do equipamento SAT
    ''' </summary>
    ''' <param name="sessao">Identificador de um número de sessão qualquer, desde que seja reusado para a mesma sessão de comunicação.
    ''' Por exemplo: O número do Caixa ou um número seqüencial de 6 dígitos gerado pela Automação.</param>
    ''' <param name="cod">Código de Ativação do SAT, normalmente composto de 8 números. Ex: "12345678"</param>
    ''' <returns>
    '''  Lista de pares Chave = Valor, conforme tabela abaixo:
    '''  Chave	|  Informação
    '''  ================================================================
    '''  Status	              -> 0 se o Comando foi executado com sucesso. Demais valores indicam que o comando falhou.
    '''  SEFAZ                -> 1 caso SEFAZ online
    '''  BLOQUEADO	          -> 0 SAT desbloqueado, 1 SAT bloqueado
    '''  PRESENCA	          -> 1 indica equipamento sendo usado na forma de Contingência Off-Line,
    '''                        ausente indica não estar em Contingência Off-Line. não é enviado à impressora.
    '''  
    '''  Em caso de erro, o valor de "Status" poderá conter um dos códigos abaixo:
    '''  Código	|  Significado
    '''  ================================================================
    '''  06	      -> Falha na comunicação com o SAT
    '''  07	      -> SAT bloqueado pela fiscalização
    '''  09	      -> SAT não ativado
    '''  10	      -> Falha na comunicação com o servidor SEFAZ. Favor entrar em contato com o suporte técnico da CIA.
    '''  98	      -> SAT ainda não foi inicializado
    '''  
    ''' </returns>
    <DllImport("SATDLL.dll", EntryPoint:="ConsultarStatusOperacional")>
    Public Shared Function ConsultarStatusOperacional(ByVal sessao As Integer, ByVal cod As String) As IntPtr
    End Function

    ''' <summary>
    ''' Envia dados da venda para o SAT
    ''' </summary>
    ''' <param name="sessao">Identificador de um número de sessão qualquer.</param>
    ''' <param name="cod">Código de Ativação do SAT, normalmente composto de 8 números. Ex: "12345678"</param>
    ''' <param name="dados">XML x0_Perfil.xml correspondente aos Cupons Fiscais da Perfil</param>
    ''' <returns>
    '''  Lista de pares Chave = Valor, conforme tabela abaixo:
    '''  Chave	          |  Informação
    '''  ================================================================
    '''  Status	          -> 0 se o Comando foi executado com sucesso. Demais valores indicam que o comando falhou.
    '''  SEFAZ            -> 1 caso SEFAZ online
    '''  IMPRESSORA       -> 0 sem erro, demais valores indicam falha
    '''  CFe	          -> XML da CF-e 
    '''  GLOBALIZACAO     -> "-" para código FF ou para cupons sem substituição de imagem; 
    '''                    código ESC/POS para cupons com substituição de imagem
    '''   
    '''  Em caso de erro, o valor de "Status" poderá conter um dos códigos abaixo:
    '''  Código	      -> Significado
    '''  ================================================================
    '''  01	          -> Dados inválidos de venda. Envio para SEFAZ rejeitado devido a erro de schema. Verificar dados da venda e reenviar.
    '''  03	          -> Erro interno. Cupom Fiscal de Impossível composição. Reiniciar e reenviar.
    '''  04	          -> SAT bloqueado por comando.
    '''  05	          -> Exaustão. Reinicialização do equipamento necessária.
    '''  06	          -> Falha de comunicação com SAT. Reiniciar a Automação Comercial ou selecionar modo de operação no terminal. Reiniciar o comunicador ZWP.
    '''  08	          -> SAT bloqueado por decurso do prazo de validade do certificado
    '''  09	          -> SAT não ativado
    '''  10	          -> Falha na comunicação com o servidor SEFAZ. Favor entrar em contato com o suporte técnico da CIA.
    '''         
    '''  Em caso de erro, os valores de "Status","SEFAZ" e "IMPRESSORA" poderão conter um dos códigos abaixo:
    '''  Valor	          -> Significado
    '''  ================================================================
    '''  00000	          -> Sem Erro
    '''  99999	          -> Erro não identificado. Reinicializar o SAT.
    '''  
    ''' </returns>
    <DllImport("SATDLL.dll", EntryPoint:="EnviarDadosVenda")>
    Public Shared Function EnviarDadosVenda(ByVal sessao As Integer, ByVal cod As String, ByVal dados As String) As IntPtr
    End Function

    ''' <summary>
    ''' cancela a última element venda ou documento auxiliar de venda que esteja na sessão da corrente.
    ''' </summary>
    ''' <param name="sessao">Identificador de um número de sessão qualquer.</param>
    ''' <param name="cod">Código de Ativação do SAT, normalmente composto de 8 números. Ex: "12345678"</param>
    ''' <param name="chave">chave de acesso do cupom a ser cancelado.</param>
    ''' <param name="dadoscancel">XML de cancelamento, conforme layout definido no Ato Cotepe 08/2011</param>
    ''' <returns>
    '''  Chave	          |  Informação
    '''  ================================================================
    '''  Status	      -> 0 se o Comando foi executado com sucesso. Demais valores indicam que o comando falhou.
    '''  SEFAZ            -> 1 caso SEFAZ online
    '''  IMPRESSORA       -> 0 sem erro, demais valores indicam falha
    '''  CFe	          -> XML da CF-e-SAT Canc
    '''  GLOBALIZACAO     -> "-" para código FF ou para cupons sem substituição de imagem; 
    '''                    código ESC/POS para cupons com substituição de imagem
    '''  ================================================================
    '''  Código	      -> Significado
    '''  ================================================================
    '''  01	          -> Dados inválidos de venda. Envio para SEFAZ rejeitado devido a erro de schema. Verificar dados da venda e reenviar.
    '''  03	          -> Erro interno. Cupom Fiscal de Impossível composição. Reiniciar e reenviar.
    '''  04	          -> SAT bloqueado por comando.
    '''  05	          -> Exaustão. Reinicialização do equipamento necessária.
    '''  06	          -> Falha de comunicação com SAT. Reiniciar a Automação Comercial ou selecionar modo de operação no terminal. Reiniciar o comunicador ZWP.
    '''  08	          -> SAT bloqueado por decurso do prazo de validade do certificado
    '''  09	          -> SAT não ativado
    ''' </returns>
    <DllImport("SATDLL.dll", EntryPoint:="CancelarUltimaVenda")>
    Public Shared Function CancelarUltimaVenda(ByVal sessao As Integer, ByVal cod As String, ByVal chave As String, ByVal dadoscancel As String) As IntPtr
    End Function

    ''' <summary>
    ''' Teste de conexão com o SAT 
    ''' </summary>
    ''' <param name="sessao">Identificador de um número de sessão qualquer. 
    ''' Por exemplo: O número do Caixa ou um número seqüencial de 6 dígitos gerado pela Automação.</param>
    ''' <returns>
    '''  Chave	          |  Informação
    '''  "1234567|00500||""||05||||||99999||||||||||||||||||||||||||||||||"
    '''  Numerofabricacao|tamanhobuffer|TAMANHO_RESULTADO_MENSAGEM|TAMANHO_DADOS_VENDA|TAMANHO_RESPOSTA|TAMANHO_RESPOSTA_FISCO|status|statusFiscal|statusImpressora|observação|serial	              |  Informação
    '''  ================================================================
    '''  "1234567|00500|0|XML|0|-||05||||||29512||||||||||||||||||||||||||||||||"
    '''  Numerofabricacao|tamanhobuffer|TAMANHO_RESULTADO_MENSAGEM|TAMANHO_DADOS_VENDA|TAMANHO_RESPOSTA|TAMANHO_RESPOSTA_FISCO|status|statusFiscal|statusImpressora|observação|serial	              |  Informação
    '''
    '''  Código	          -> Significado
    '''  ================================================================
    '''  01	          -> Dados inválidos de venda. Envio para SEFAZ rejeitado devido a erro de schema. Verificar dados da venda e reenviar.
    '''  03	          -> Erro interno. Cupom Fiscal de Impossível composição. Reiniciar e reenviar.
    '''  04	          -> SAT bloqueado por comando.
    '''  05	          -> Exaustão. Reinicialização do equipamento necessária.
    '''  06	          -> Falha de comunicação com SAT. Reiniciar a Automação Comercial ou selecionar modo de operação no terminal. Reiniciar o comunicador ZWP.
    '''  08	          -> SAT bloqueado por decurso do prazo de validade do certificado
    '''  09	          -> SAT não ativado
    ''' </returns>
    <DllImport("SATDLL.dll", EntryPoint:="ConsultarSAT")>
    Public Shared Function ConsultarSAT(ByVal sessao As Integer) As IntPtr
    End Function
End Class
End Namespace
