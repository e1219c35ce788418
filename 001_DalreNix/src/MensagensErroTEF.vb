' Translates integer return codes from TEF payment calls into Portuguese messages for the
' operator. There are two independent lookups: one for codes returned when the TEF module is
' initialized, and one for codes returned when a transaction function is started or continued.
' Neither keeps any state. Each starts from a fallback text and overwrites it only when a case
' matches, so any integer yields a non-empty string.
Namespace DalreNix
Module MensagensErroTEF

    ''' <summary>
    ''' Only codes 1–3 and 6–13 have specific texts. Zero, 4, 5, negatives and anything above 13
    ''' keep the generic initialization message. For example, wn_codigo = 5 returns "Não foi
    ''' possível inicializar TEF."
    ''' </summary>
    Public Function errosTEF_inicializacao(wn_codigo As Integer) As String
        ' The fallback is returned unchanged whenever no Case below matches.
        Dim rErro As String = "Não foi possível inicializar TEF."


        Select Case wn_codigo
            Case 1
                rErro = "Endereço IP invlárido ou não resolvido."
            Case 2
                rErro = "Código de loja inválido."
            Case 3
                rErro = "Código de terminal inválido."
            Case 6
                rErro = "Erro na inicialização TCP/IP."
            Case 7
                rErro = "Falta de memória."
            Case 8
                rErro = "Não encontrou CliSiTef ou ela está com problemas."
            Case 9
                rErro = "Configuração de servidores SiTef foi excedida."
            Case 10
                rErro = "Erro de acesso na pasta CliSiTef (possível falta de permissão para escrita)."
            Case 11
                rErro = "Dados inválidos passados pela automação."
            Case 12
                rErro = "Modo seguro não ativo (possível falta de configuração no servidor SiTef do arquivo .cha)."
            Case 13
                rErro = "Caminho DLL inválido (o caminho completo das bibliotecas está muito grande)."
        End Select
        Return rErro
    End Function

    ''' <summary>
    ''' Transaction codes use negative values for errors. The listed negatives get fixed texts, and
    ''' codes -7 and -42 map to the literal text "Reservado". Unlisted values are split by sign in
    ''' Case Else.
    ''' </summary>
    Public Function errosTEF_IniciaFuncao(wn_codigo As Integer) As String
        Dim rErro As String = "Não foi possível inicializar transação."


        Select Case wn_codigo
            Case -1
                rErro = "Módulo não inicializado. O PDV tentou chamar alguma rotina sem antes executar a função configura."
            Case -2
                rErro = "Operação cancelada pelo operador."
            Case -3
                rErro = "O parâmetro função / modalidade é inexistente/inválido."
            Case -4
                rErro = "Falta de memória no PDV."
            Case -5
                rErro = "Sem comunicação com o SiTef."
            Case -6
                rErro = "Operação cancelada pelo usuário (no pinpad)."
            Case -7
                rErro = "Reservado"
            Case -8
                rErro = "A CliSiTef não possui a implementação da função necessária, provavelmente está desatualizada (a CliSiTefI é mais recente)."
            Case -9
                rErro = "A automação chamou a rotina ContinuaFuncaoSiTefInterativo sem antes iniciar uma função iterativa."
            Case -10
                rErro = "Algum parâmetro obrigatório não foi passado pela automação comercial."
            Case -12
                rErro = "Erro na execução da rotina iterativa. Provavelmente o processo iterativo anterior não foi executado até o final (enquanto o retorno for igual a 10000)."
            Case -13
                rErro = "Documento fiscal não encontrado nos registros da CliSiTef. Retornado em funções de consulta tais como ObtemQuantidadeTransaçõesPendentes."
            Case -15
                rErro = "Operação cancelada pela automação comercial."
            Case -20
                rErro = "Parâmetro inválido passado para a função."
            Case -21
                rErro = "Utilizada uma palavra proibida, por exemplo SENHA, para coletar dados em aberto no pinpad. Por exemplo na função ObtemDadoPinpadDiretoEx."
            Case -25
                rErro = "Erro no Correspondente Bancário: Deve realizar sangria."
            Case -30
                rErro = "Erro de acesso ao arquivo. Certifique-se que o usuário que roda a aplicação tem direitos de leitura/escrita."
            Case -40
                rErro = "Transação negada pelo servidor SiTef."
            Case -41
                rErro = "Dados inválidos."
            Case -42
                rErro = "Reservado"
            Case -50
                rErro = "Transação não segura."
            Case -100
                rErro = "Erro interno do módulo."
            ' Unlisted negatives get a generic text with the code appended, so -11 returns
            ' "...Código do erro: -11". Zero and every positive value map to the authorizer-denied
            ' text; for example, 5 returns "Negada pelo autorizador."
            Case Else
                If wn_codigo < 0 Then
                    rErro = "Erros detectados internamente pela rotina. - Código do erro: " + wn_codigo.ToString
                Else
                    rErro = "Negada pelo autorizador."
                End If
        End Select
        Return rErro
    End Function

End Module
End Namespace
