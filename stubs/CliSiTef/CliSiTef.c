/* Stand-in for the SiTef TEF client (CliSiTef32I.dll) and the SiTef server behind it: a plain native library
 * exporting the four functions DeclararSiTef.vb declares. Configure answers OK. A payment (2 debit, 3 credit,
 * 122 PIX, 310 card invoice) is approved for the amount the program passed (asked for when it passed 0) on the
 * pinpad's one test card; the administrative menu (110) offers a communication test and the cancellation of an
 * approved transaction by its NSU. Data goes back through the interactive loop as the program reads it (command 0
 * with the field id: 132 brand, 133 NSU, 134 authorisation, 4249 PIX id, 121/122 customer and store receipts;
 * 21 menu, 30/34 input, 3 message); Finaliza confirms. Transactions live in the process's memory.
 * tests/run builds it: gcc -shared -fPIC -o libCliSiTef32I.so CliSiTef.c; beside App.exe Mono loads it for "CliSiTef32I.dll". */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#ifdef _WIN32
#define SITEF __declspec(dllexport) int __stdcall
#else
#define SITEF int /* Declare's Winapi convention is the platform's C convention here */
#endif

#define CARTAO "************0001"
#define BANDEIRA "00001"
#define NOME_BANDEIRA "VISA"
#define AUTORIZADOR "REDE SITEF"

typedef struct { int nsu; long centavos; int funcao; int confirmada, cancelada; } Transacao;

static int configurada, ativa, funcao, passo, nsus;
static long centavos;
static char loja[16], terminal[16], cupom[32], data[16], hora[16];
static char via_cliente[2048], via_loja[2048], nsu[16], autorizacao[16];
static Transacao transacoes[1000], *atual;

static void copia(char *destino, const char *origem, size_t tamanho) {
    snprintf(destino, tamanho, "%s", origem ? origem : "");
}

/* "50.00" or "50,00" into cents; -1 when it is not an amount. */
static long centavos_de(const char *texto) {
    long inteiro = 0, fracao = 0; int casas = -1; const char *p;
    if (!texto || !*texto) return -1;
    for (p = texto; *p; p++) {
        if (*p >= '0' && *p <= '9') {
            if (casas < 0) inteiro = inteiro * 10 + (*p - '0');
            else if (casas < 2) { fracao = fracao * 10 + (*p - '0'); casas++; }
        } else if ((*p == '.' || *p == ',') && casas < 0) casas = 0;
        else return -1;
    }
    if (casas == 1) fracao *= 10;
    return inteiro * 100 + fracao;
}

/* Both receipts of a transaction (approval or cancellation), dated with the fiscal date and time the program gave. */
static void monta_comprovantes(const char *titulo, Transacao *t) {
    char corpo[1024];
    snprintf(corpo, sizeof corpo,
             "%s\nESTAB %s  TERM %s\n%.2s/%.2s/%.4s %.2s:%.2s:%.2s  CUPOM %s\n%s\n%s\nVALOR R$ %ld,%02ld\nNSU %06d  AUT %s\n%s",
             AUTORIZADOR, loja, terminal, data + 6, data + 4, data, hora, hora + 2, hora + 4, cupom,
             t->funcao == 122 ? "PIX" : NOME_BANDEIRA " " CARTAO, titulo, t->centavos / 100, t->centavos % 100, t->nsu, autorizacao,
             t->cancelada ? "TRANSACAO CANCELADA" : "TRANSACAO APROVADA");
    snprintf(via_cliente, sizeof via_cliente, "VIA CLIENTE\n%s", corpo);
    snprintf(via_loja, sizeof via_loja, "VIA ESTABELECIMENTO\n%s", corpo);
}

/* The server approves: a new NSU, pending until Finaliza confirms it. */
static void aprova(void) {
    static const char *titulos[] = {"DEBITO A VISTA", "CREDITO A VISTA"};
    if (nsus == (int)(sizeof transacoes / sizeof transacoes[0])) nsus = 0;
    atual = &transacoes[nsus];
    memset(atual, 0, sizeof *atual);
    atual->nsu = ++nsus; atual->centavos = centavos; atual->funcao = funcao;
    snprintf(nsu, sizeof nsu, "%06d", atual->nsu);
    snprintf(autorizacao, sizeof autorizacao, "%06ld", (atual->nsu * 7919L + centavos) % 1000000);
    monta_comprovantes(funcao == 2 || funcao == 3 ? titulos[funcao - 2] : funcao == 122 ? "PIX" : "PAGAMENTO DE FATURA", atual);
}

SITEF ConfiguraIntSiTefInterativoEx(const char *IPSiTef, const char *IdLoja, const char *IdTerminal,
                                    const char *Reservado, const char *ParametrosAdicionais) {
    copia(loja, IdLoja, sizeof loja);
    copia(terminal, IdTerminal, sizeof terminal);
    configurada = 1;
    return 0;
}

SITEF IniciaFuncaoSiTefInterativo(int Funcao, const char *Valor, const char *CupomFiscal, const char *DataFiscal,
                                  const char *HoraFiscal, const char *Operador, const char *ParamAdic) {
    if (!configurada) return -1;
    if (Funcao != 2 && Funcao != 3 && Funcao != 122 && Funcao != 310 && Funcao != 110) return -3;
    funcao = Funcao;
    centavos = centavos_de(Valor);
    if (centavos < 0) centavos = 0;
    copia(cupom, CupomFiscal, sizeof cupom);
    copia(data, DataFiscal, sizeof data);
    copia(hora, HoraFiscal, sizeof hora);
    atual = NULL; passo = 0; ativa = 1;
    return 10000;
}

/* One command a call: *Comando 0 hands over field *TipoCampo in Buffer; 21, 30 and 34 ask, the answer comes in
 * Buffer on the next call. Returns 10000 while there is more, 0 when the function ended well. */
SITEF ContinuaFuncaoSiTefInterativo(int *Comando, int *TipoCampo, int *TamMin, int *TamMax, char *Buffer,
                                    int TamBuffer, int Continua) {
    int nsu_pedido;
    if (!ativa) return -9;
    if (Continua == -1) { ativa = 0; atual = NULL; return -2; }
    *TipoCampo = 0; *TamMin = 0; *TamMax = 0;
    #define DEVOLVE(c, campo, ...) do { *Comando = c; *TipoCampo = campo; snprintf(Buffer, TamBuffer, __VA_ARGS__); return 10000; } while (0)
    #define PERGUNTA(c, min, max, texto) do { *TamMin = min; *TamMax = max; DEVOLVE(c, 0, texto); } while (0)
    if (funcao == 110) {
        switch (passo) {
        case 0: passo = 1; PERGUNTA(21, 1, 1, "1:Teste de comunicacao;2:Cancelamento de transacao;");
        case 1:
            if (Continua == 1) { ativa = 0; return -2; }
            if (Buffer[0] == '1' && !Buffer[1]) { passo = 9; DEVOLVE(3, 0, "Teste de comunicacao OK"); }
            if (Buffer[0] != '2' || Buffer[1]) { passo = 0; return ContinuaFuncaoSiTefInterativo(Comando, TipoCampo, TamMin, TamMax, Buffer, TamBuffer, 0); }
            passo = 2; PERGUNTA(30, 1, 6, "Forneca o NSU da transacao");
        case 2:
            if (Continua == 1) { passo = 0; return ContinuaFuncaoSiTefInterativo(Comando, TipoCampo, TamMin, TamMax, Buffer, TamBuffer, 0); }
            nsu_pedido = atoi(Buffer);
            if (nsu_pedido < 1 || nsu_pedido > nsus || !transacoes[nsu_pedido - 1].confirmada || transacoes[nsu_pedido - 1].cancelada) { ativa = 0; return -40; }
            atual = &transacoes[nsu_pedido - 1];
            snprintf(nsu, sizeof nsu, "%06d", atual->nsu);
            snprintf(autorizacao, sizeof autorizacao, "%06ld", (atual->nsu * 7919L + atual->centavos) % 1000000);
            atual->cancelada = 1;
            monta_comprovantes("CANCELAMENTO", atual);
            passo = 3; DEVOLVE(0, 121, "%s", via_cliente);
        case 3: passo = 4; DEVOLVE(0, 122, "%s", via_loja);
        default: ativa = 0; return 0;
        }
    }
    switch (passo) {
    case 0:
        if (centavos > 0) { passo = 2; break; }
        passo = 1; PERGUNTA(34, 1, 12, "Forneca o valor");
    case 1:
        if (Continua == 1 || (centavos = centavos_de(Buffer)) <= 0) { passo = 0; return ContinuaFuncaoSiTefInterativo(Comando, TipoCampo, TamMin, TamMax, Buffer, TamBuffer, 0); }
        passo = 2; break;
    }
    switch (passo) {
    case 2: aprova(); passo = 3;
        if (funcao == 122) DEVOLVE(0, 4249, "PIX%s%s%s", data, hora, nsu);
        DEVOLVE(0, 132, BANDEIRA);
    case 3: passo = 4; if (funcao != 122) DEVOLVE(0, 133, "%s", nsu); /* falls through */
    case 4: passo = 5; if (funcao != 122) DEVOLVE(0, 134, "%s", autorizacao); /* falls through */
    case 5: passo = 6; DEVOLVE(0, 121, "%s", via_cliente);
    case 6: passo = 7; DEVOLVE(0, 122, "%s", via_loja);
    default: ativa = 0; return 0;
    }
}

/* Confirma 1 keeps the transaction the last function approved, 0 undoes it. */
SITEF FinalizaFuncaoSiTefInterativo(int Confirma, const char *CupomFiscal, const char *DataFiscal,
                                    const char *HoraFiscal, const char *ParamAdic) {
    if (atual && !atual->cancelada) atual->confirmada = Confirma == 1;
    if (atual && atual->cancelada && Confirma != 1) atual->cancelada = 0;
    atual = NULL; ativa = 0;
    return 0;
}
