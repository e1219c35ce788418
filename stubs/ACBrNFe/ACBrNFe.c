/* Stand-in for the NFC-e library (ACBrNFe32.dll, ACBrNFe32off.dll) and for SEFAZ behind it.
 * A plain Linux shared object, built with gcc and loaded by Mono under both names the store program gives
 * (ACbrClasse.vb, ACbrClasseOff.vb: Cdecl, strings in, answers in a caller's buffer whose size goes in and out
 * by reference). It exports the functions of those two classes that the program calls. Each loaded copy keeps its own
 * settings, notes and events. It answers as when all goes well: the settings given are kept and read back; a
 * note loaded as INI or XML is turned into the note's XML; sending authorises it with an access key and a
 * protocol made from the note's own fields and saves the authorised XML in the working folder's NFCe folder;
 * the status is "in service"; cancelling, other events and inutilizar are homologated for what they were given.
 * No SEFAZ rules, no certificate (signing changes nothing), no printing of its own (the program prints). */
#include <ctype.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <time.h>
#include <unistd.h>

typedef struct { char *sec, *key, *val; } Entry;
typedef struct { Entry *e; int n, cap; } Ini;
typedef struct { char *s; size_t n, cap; } Buf;
typedef struct { Ini ini; char *xml, key[45], prot[16]; int sent; } Note;

static int started;
static Ini config, events;
static char config_file[4096], *last;
static Note notes[64];
static int note_count;

static char *copy_of(const char *s) { return strdup(s ? s : ""); }

static void put(Buf *b, const char *s) {
    size_t n = strlen(s);
    if (b->n + n + 1 > b->cap) { b->cap = (b->n + n + 1) * 2; b->s = realloc(b->s, b->cap); }
    memcpy(b->s + b->n, s, n + 1);
    b->n += n;
}

static void putf(Buf *b, const char *fmt, const char *a, const char *c) {
    char *t = malloc(strlen(fmt) + strlen(a ? a : "") + strlen(c ? c : "") + 1);
    sprintf(t, fmt, a, c);
    put(b, t);
    free(t);
}

/* --- settings and INI text --- */
static void ini_free(Ini *ini) {
    for (int i = 0; i < ini->n; i++) { free(ini->e[i].sec); free(ini->e[i].key); free(ini->e[i].val); }
    free(ini->e);
    memset(ini, 0, sizeof *ini);
}

static const char *ini_get(const Ini *ini, const char *sec, const char *key) {
    for (int i = 0; i < ini->n; i++)
        if (!strcasecmp(ini->e[i].sec, sec) && !strcasecmp(ini->e[i].key, key)) return ini->e[i].val;
    return NULL;
}

static void ini_set(Ini *ini, const char *sec, const char *key, const char *val) {
    for (int i = 0; i < ini->n; i++)
        if (!strcasecmp(ini->e[i].sec, sec) && !strcasecmp(ini->e[i].key, key)) { free(ini->e[i].val); ini->e[i].val = copy_of(val); return; }
    if (ini->n == ini->cap) { ini->cap = ini->cap ? ini->cap * 2 : 64; ini->e = realloc(ini->e, ini->cap * sizeof(Entry)); }
    ini->e[ini->n++] = (Entry){ copy_of(sec), copy_of(key), copy_of(val) };
}

static char *trim(char *s) {
    while (isspace((unsigned char)*s)) s++;
    char *end = s + strlen(s);
    while (end > s && isspace((unsigned char)end[-1])) *--end = 0;
    return s;
}

static void ini_parse(Ini *ini, const char *text) {
    char *copy = copy_of(text), *line, *rest = copy, sec[256] = "";
    while ((line = strsep(&rest, "\n"))) {
        line = trim(line);
        char *eq = strchr(line, '=');
        if (*line == '[' && line[strlen(line) - 1] == ']') { snprintf(sec, sizeof sec, "%.*s", (int)strlen(line) - 2, line + 1); }
        else if (eq && *sec) { *eq = 0; ini_set(ini, sec, trim(line), trim(eq + 1)); }
    }
    free(copy);
}

static char *read_file(const char *path) {
    FILE *f = fopen(path, "rb");
    if (!f) return NULL;
    Buf b = {0};
    char t[4096];
    size_t n;
    put(&b, "");
    while ((n = fread(t, 1, sizeof t - 1, f)) > 0) { t[n] = 0; put(&b, t); }
    fclose(f);
    return b.s;
}

/* Text or the name of a file holding it: INI text has a section, XML text starts with '<'. */
static char *text_or_file(const char *arg, int xml) {
    const char *p = arg ? arg : "";
    while (isspace((unsigned char)*p)) p++;
    if (xml ? *p == '<' : (*p == '[' || strchr(p, '\n') != NULL)) return copy_of(p);
    return read_file(p);
}

static int write_file(const char *path, const char *text) {
    FILE *f = fopen(path, "wb");
    if (!f) return -10;
    fputs(text, f);
    fclose(f);
    return 0;
}

/* --- answers: copied into the caller's buffer (its size in *len), *len gets the whole length --- */
static intptr_t answer(const char *text, char *buf, int *len) {
    char *old = last;
    last = copy_of(text); /* text may be the last answer itself (UltimoRetorno) */
    free(old);
    size_t n = strlen(last);
    if (buf && len && *len > 0) {
        size_t m = n > (size_t)*len - 1 ? (size_t)*len - 1 : n;
        memcpy(buf, last, m);
        buf[m] = 0;
    }
    if (len) *len = (int)n;
    return 0;
}

/* --- values as the XML writes them --- */
static void digits(char *out, const char *in, size_t max) {
    size_t n = 0;
    for (; in && *in && n < max; in++) if (isdigit((unsigned char)*in)) out[n++] = *in;
    out[n] = 0;
}

/* "1.234,5" or "1234.5" with d decimals: "1234.50". */
static void decimal(char *out, const char *in, int d) {
    char int_part[64] = "", frac_part[64] = "";
    int comma = in && strchr(in, ',') != NULL, neg = in && strchr(in, '-') != NULL, frac = 0;
    size_t int_len = 0, frac_len = 0;
    for (; in && *in; in++) {
        if (isdigit((unsigned char)*in)) { if (frac) { if (frac_len < 60) frac_part[frac_len++] = *in; } else if (int_len < 60) int_part[int_len++] = *in; }
        else if (*in == (comma ? ',' : '.')) frac = 1;
    }
    if (!int_len) int_part[int_len++] = '0';
    while (frac_len < (size_t)d) frac_part[frac_len++] = '0';
    int_part[int_len] = 0;
    frac_part[d] = 0;
    sprintf(out, "%s%s%s%s", neg ? "-" : "", int_part, d ? "." : "", frac_part);
}

static void escape(Buf *b, const char *s) {
    char c[2] = {0};
    for (; *s; s++) {
        if (*s == '&') put(b, "&amp;"); else if (*s == '<') put(b, "&lt;"); else if (*s == '>') put(b, "&gt;");
        else if (*s == '"') put(b, "&quot;"); else { c[0] = *s; put(b, c); }
    }
}

static void tag(Buf *b, const char *name, const char *value) {
    if (!value || !*value) return;
    putf(b, "<%s>", name, "");
    escape(b, value);
    putf(b, "</%s>", name, "");
}

static void tagn(Buf *b, const char *name, const char *value, int d) {
    char t[160];
    if (!value || !*value) return;
    decimal(t, value, d);
    tag(b, name, t);
}

/* Tags of one INI section in the layout's order; a name ending in '#' is a value with 2 decimals, '$' with 4. */
static void tags(Buf *b, const Ini *ini, const char *sec, const char *list) {
    char names[1024], *name, *rest = names;
    snprintf(names, sizeof names, "%s", list);
    while ((name = strsep(&rest, " "))) {
        size_t n = strlen(name);
        char last_char = name[n - 1];
        if (last_char == '#' || last_char == '$') { name[n - 1] = 0; tagn(b, name, ini_get(ini, sec, name), last_char == '#' ? 2 : 4); }
        else tag(b, name, ini_get(ini, sec, name));
    }
}

/* "dd/MM/yyyy HH:mm:ss" (or already "yyyy-MM-ddTHH:mm:ss") as the XML's date-time with this machine's offset. */
static void datetime(char *out, const char *in) {
    int d, m, y, h = 0, mi = 0, s = 0;
    time_t now = time(NULL);
    struct tm t;
    localtime_r(&now, &t);
    if (!in || sscanf(in, "%d/%d/%d %d:%d:%d", &d, &m, &y, &h, &mi, &s) < 3) {
        if (!in || sscanf(in, "%d-%d-%dT%d:%d:%d", &y, &m, &d, &h, &mi, &s) < 3) {
            y = t.tm_year + 1900; m = t.tm_mon + 1; d = t.tm_mday; h = t.tm_hour; mi = t.tm_min; s = t.tm_sec;
        }
    }
    long off = t.tm_gmtoff / 60;
    sprintf(out, "%04d-%02d-%02dT%02d:%02d:%02d%c%02ld:%02ld", y, m, d, h, mi, s, off < 0 ? '-' : '+', labs(off) / 60, labs(off) % 60);
}

static void now_text(char *out) { datetime(out, NULL); }

/* Access key: cUF AAMM CNPJ mod serie nNF tpEmis cNF and the mod-11 check digit. */
static void make_key(char *key, int uf, int yy, int mm, const char *cnpj, int mod, int serie, int nnf, int tpemis, int cnf) {
    char cnpj_digits[32];
    digits(cnpj_digits, cnpj, 14);
    snprintf(key, 45, "%02u%02u%02u%014llu%02u%03u%09u%u%08u", (unsigned)uf % 100, (unsigned)yy % 100, (unsigned)mm % 100, strtoull(cnpj_digits, NULL, 10) % 100000000000000ULL,
             (unsigned)mod % 100, (unsigned)serie % 1000, (unsigned)nnf % 1000000000, (unsigned)tpemis % 10, (unsigned)cnf % 100000000);
    int sum = 0, w = 2;
    for (int i = 42; i >= 0; i--) { sum += (key[i] - '0') * w; w = w == 9 ? 2 : w + 1; }
    int r = sum % 11;
    key[43] = (char)('0' + (r < 2 ? 0 : 11 - r));
    key[44] = 0;
}

/* Protocol: a leading digit for the kind, then the key's cUF, year, series and the end of the number. */
static void make_prot(char *prot, const char *key_given, char kind) {
    char key[45];
    snprintf(key, sizeof key, "%s", key_given);
    snprintf(prot, 16, "%c%.2s%.2s%.3s%.7s", kind, key, key + 2, key + 22, key + 27);
}

/* --- notes --- */
static const char *ide_or_emit(const Ini *ini, const char *key) {
    const char *v = ini_get(ini, "Identificacao", key);
    return v && isdigit((unsigned char)*v) ? v : ini_get(ini, "Emitente", key);
}

/* The NFe XML of a note loaded as INI (the sections and keys the program writes in NFCe_gerar_INI). */
static char *note_xml(Note *nt) {
    const Ini *ini = &nt->ini;
    Buf b = {0};
    char sec[32], sub[32], t[160], dh[40];
    const char *emi = ini_get(ini, "Identificacao", "dhEmi");
    int d = 0, m = 0, y = 0;
    datetime(dh, emi);
    sscanf(dh, "%d-%d-%d", &y, &m, &d);
    const char *v = ide_or_emit(ini, "cUF"), *tpamb = ini_get(ini, "Identificacao", "tpAmb");
    make_key(nt->key, v ? atoi(v) : 0, y, m, ini_get(ini, "Emitente", "CNPJCPF"), atoi(ini_get(ini, "Identificacao", "modelo") ? ini_get(ini, "Identificacao", "modelo") : "65"),
             atoi(ini_get(ini, "Identificacao", "Serie") ? ini_get(ini, "Identificacao", "Serie") : "1"), atoi(ini_get(ini, "Identificacao", "nNF") ? ini_get(ini, "Identificacao", "nNF") : "0"),
             atoi(ini_get(ini, "Identificacao", "tpEmis") ? ini_get(ini, "Identificacao", "tpEmis") : "1"), atoi(ini_get(ini, "Identificacao", "cNF") ? ini_get(ini, "Identificacao", "cNF") : "0"));
    put(&b, "<NFe xmlns=\"http://www.portalfiscal.inf.br/nfe\">");
    putf(&b, "<infNFe versao=\"4.00\" Id=\"NFe%s\"><ide>", nt->key, "");
    sprintf(t, "%d", v ? atoi(v) : 0);
    tag(&b, "cUF", t);
    tags(&b, ini, "Identificacao", "cNF natOp");
    tag(&b, "mod", ini_get(ini, "Identificacao", "modelo"));
    tag(&b, "serie", ini_get(ini, "Identificacao", "Serie"));
    tag(&b, "nNF", ini_get(ini, "Identificacao", "nNF"));
    tag(&b, "dhEmi", dh);
    tags(&b, ini, "Identificacao", "tpNF idDest cMunFG tpImp tpEmis");
    tag(&b, "cDV", nt->key + 43);
    tags(&b, ini, "Identificacao", "tpAmb finNFe indFinal indPres procEmi verProc");
    if (ini_get(ini, "Identificacao", "dhCont")) { datetime(t, ini_get(ini, "Identificacao", "dhCont")); tag(&b, "dhCont", t); }
    tags(&b, ini, "Identificacao", "xJust");
    put(&b, "</ide><emit>");
    tag(&b, "CNPJ", ini_get(ini, "Emitente", "CNPJCPF"));
    tags(&b, ini, "Emitente", "xNome xFant");
    put(&b, "<enderEmit>");
    tags(&b, ini, "Emitente", "xLgr nro xCpl xBairro cMun xMun UF CEP cPais xPais fone");
    put(&b, "</enderEmit>");
    tags(&b, ini, "Emitente", "IE CRT");
    put(&b, "</emit>");
    if ((v = ini_get(ini, "Destinatario", "CNPJCPF")) && *v) {
        digits(t, v, 14);
        put(&b, "<dest>");
        tag(&b, strlen(t) > 11 ? "CNPJ" : "CPF", t);
        tags(&b, ini, "Destinatario", "xNome indIEDest");
        put(&b, "</dest>");
    }
    for (int i = 1; i < 1000; i++) {
        sprintf(sec, "Produto%03d", i);
        if (!ini_get(ini, sec, "cProd")) break;
        sprintf(t, "%d", i);
        putf(&b, "<det nItem=\"%s\"><prod>", t, "");
        tags(&b, ini, sec, "cProd cEAN xProd NCM CFOP uCom qCom$ vUnCom# vProd# cEANTrib uTrib qTrib$ vUnTrib# vDesc# indTot");
        put(&b, "</prod><imposto>");
        sprintf(sec, "ICMS%03d", i);
        const char *cst = ini_get(ini, sec, "CSOSN");
        if (cst) snprintf(sub, sizeof sub, "ICMSSN%s", cst); else snprintf(sub, sizeof sub, "ICMS%s", (cst = ini_get(ini, sec, "CST")) ? cst : "00");
        putf(&b, "<ICMS><%s>", sub, "");
        tags(&b, ini, sec, "orig CST CSOSN modBC vBC# pICMS# vICMS#");
        putf(&b, "</%s></ICMS>", sub, "");
        const char *taxes[] = {"PIS", "COFINS"};
        for (int k = 0; k < 2; k++) {
            sprintf(sec, "%s%03d", taxes[k], i);
            putf(&b, "<%s><%sAliq>", taxes[k], taxes[k]);
            sprintf(t, "CST vBC# p%s# v%s#", taxes[k], taxes[k]);
            tags(&b, ini, sec, t);
            putf(&b, "</%sAliq></%s>", taxes[k], taxes[k]);
        }
        put(&b, "</imposto></det>");
    }
    put(&b, "<total><ICMSTot>");
    tags(&b, ini, "Total", "vBC# vICMS# vProd# vDesc# vPIS# vCOFINS# vNF#");
    put(&b, "</ICMSTot></total><transp>");
    tags(&b, ini, "Transportador", "modFrete");
    put(&b, "</transp><pag>");
    for (int i = 1; i < 1000; i++) {
        sprintf(sec, "pag%03d", i);
        if (!ini_get(ini, sec, "tPag")) break;
        put(&b, "<detPag>");
        tags(&b, ini, sec, "indPag tPag xPag vPag#");
        if (ini_get(ini, sec, "tpIntegra")) { put(&b, "<card>"); tags(&b, ini, sec, "tpIntegra"); put(&b, "</card>"); }
        put(&b, "</detPag>");
    }
    tags(&b, ini, "pag", "vTroco#");
    put(&b, "</pag>");
    if (ini_get(ini, "DadosAdicionais", "infCpl")) { put(&b, "<infAdic>"); tags(&b, ini, "DadosAdicionais", "infCpl"); put(&b, "</infAdic>"); }
    put(&b, "</infNFe><infNFeSupl>");
    putf(&b, "<qrCode>p=%s|2|%s</qrCode>", nt->key, tpamb ? tpamb : "");
    put(&b, "</infNFeSupl></NFe>");
    return b.s;
}

static intptr_t add_note(char *text, int xml) {
    if (!started) { free(text); return -1; }
    if (!text || note_count == 64) { free(text); return -10; }
    Note *nt = &notes[note_count];
    memset(nt, 0, sizeof *nt);
    if (xml) {
        const char *id = strstr(text, "Id=\"NFe");
        if (!id) { free(text); return -10; }
        digits(nt->key, id + 7, 44);
        char *decl = strstr(text, "?>");
        nt->xml = copy_of(decl && decl < id ? decl + 2 : text);
        free(text);
        nt->sent = strstr(nt->xml, "<protNFe") != NULL;
        make_prot(nt->prot, nt->key, '1');
    } else {
        ini_parse(&nt->ini, text);
        free(text);
        if (!ini_get(&nt->ini, "Identificacao", "nNF")) { ini_free(&nt->ini); return -10; }
        nt->xml = note_xml(nt);
    }
    note_count++;
    return 0;
}

/* The note authorised: nfeProc with the note and its protocol. */
static void authorise(Note *nt) {
    if (nt->sent) return;
    char dh[40], *tpamb = strstr(nt->xml, "<tpAmb>");
    Buf b = {0};
    now_text(dh);
    make_prot(nt->prot, nt->key, '1');
    put(&b, "<?xml version=\"1.0\" encoding=\"UTF-8\"?><nfeProc versao=\"4.00\" xmlns=\"http://www.portalfiscal.inf.br/nfe\">");
    put(&b, nt->xml);
    put(&b, "<protNFe versao=\"4.00\"><infProt>");
    if (tpamb) { char t[8]; snprintf(t, sizeof t, "%c", tpamb[7]); tag(&b, "tpAmb", t); }
    tag(&b, "chNFe", nt->key);
    tag(&b, "dhRecbto", dh);
    tag(&b, "nProt", nt->prot);
    put(&b, "<cStat>100</cStat><xMotivo>Autorizado o uso da NF-e</xMotivo></infProt></protNFe></nfeProc>");
    free(nt->xml);
    nt->xml = b.s;
    nt->sent = 1;
}

static void clear_notes(void) {
    for (int i = 0; i < note_count; i++) { ini_free(&notes[i].ini); free(notes[i].xml); }
    note_count = 0;
}

/* A homologated event (cancelling is 110111) as its procEventoNFe, on one line. */
static void event_xml(Buf *b, const char *key, const char *cnpj, const char *type, const char *prot, const char *just, const char *ref, const char *eprot) {
    char dh[40], cnpj_digits[32];
    now_text(dh);
    digits(cnpj_digits, cnpj, 14);
    put(b, "<procEventoNFe versao=\"1.00\" xmlns=\"http://www.portalfiscal.inf.br/nfe\"><evento versao=\"1.00\">");
    putf(b, "<infEvento Id=\"ID%s%s01\">", type, key);
    putf(b, "<cOrgao>%.2s</cOrgao>", key, "");
    tag(b, "CNPJ", cnpj_digits);
    tag(b, "chNFe", key);
    tag(b, "dhEvento", dh);
    tag(b, "tpEvento", type);
    put(b, "<nSeqEvento>1</nSeqEvento><verEvento>1.00</verEvento><detEvento versao=\"1.00\">");
    tag(b, "descEvento", strcmp(type, "110111") ? "Cancelamento por substituicao" : "Cancelamento");
    tag(b, "nProt", prot);
    tag(b, "xJust", just);
    tag(b, "chNFeRef", ref);
    put(b, "</detEvento></infEvento></evento><retEvento versao=\"1.00\"><infEvento><cStat>135</cStat><xMotivo>Evento registrado e vinculado a NF-e</xMotivo>");
    tag(b, "chNFe", key);
    tag(b, "tpEvento", type);
    tag(b, "dhRegEvento", dh);
    tag(b, "nProt", eprot);
    put(b, "</infEvento></retEvento></procEventoNFe>");
}

static void save_dir(char *dir, size_t n) {
    char cwd[3000];
    if (!getcwd(cwd, sizeof cwd)) strcpy(cwd, ".");
    snprintf(dir, n, "%s/NFCe", cwd);
    mkdir(dir, 0777);
}

/* --- exported: ACbrClasse.vb and ACbrClasseOff.vb --- */
intptr_t NFE_Inicializar(const char *eArqConfig, const char *eChaveCrypt) {
    (void)eChaveCrypt;
    ini_free(&config);
    clear_notes();
    ini_free(&events);
    config_file[0] = 0;
    const char *p = eArqConfig ? eArqConfig : "";
    if (*p == '[' || strchr(p, '\n')) ini_parse(&config, p);
    else if (*p) {
        snprintf(config_file, sizeof config_file, "%s", p);
        char *text = read_file(p);
        if (text) { ini_parse(&config, text); free(text); }
    }
    started = 1;
    return 0;
}

intptr_t NFE_Finalizar(void) {
    if (!started) return -2;
    ini_free(&config);
    clear_notes();
    ini_free(&events);
    started = 0;
    return 0;
}

intptr_t NFE_ConfigGravarValor(const char *eSessao, const char *eChave, const char *sValor) {
    if (!started) return -1;
    ini_set(&config, eSessao ? eSessao : "", eChave ? eChave : "", sValor);
    return 0;
}

intptr_t NFE_ConfigGravar(const char *eArqConfig) {
    if (!started) return -1;
    const char *path = eArqConfig && *eArqConfig ? eArqConfig : config_file;
    if (!*path) return 0; /* the settings came as text: they stay in memory */
    Buf b = {0};
    put(&b, "");
    for (int i = 0; i < config.n; i++) {
        if (!i || strcasecmp(config.e[i].sec, config.e[i - 1].sec)) putf(&b, "[%s]\n", config.e[i].sec, "");
        putf(&b, "%s=%s\n", config.e[i].key, config.e[i].val);
    }
    int r = write_file(path, b.s);
    free(b.s);
    return r;
}

intptr_t NFE_StatusServico(char *sResposta, int *bufferLen) {
    if (!started) return -1;
    char dh[40], t[256];
    now_text(dh);
    snprintf(t, sizeof t, "[Status]\nCStat=107\nXMotivo=Servico em Operacao\nDhRecbto=%s\n", dh);
    return answer(t, sResposta, bufferLen);
}

intptr_t NFE_CarregarINI(const char *eArquivoOuINI) { return add_note(text_or_file(eArquivoOuINI, 0), 0); }

intptr_t NFE_CarregarXML(const char *eArquivoOuXML) { return add_note(text_or_file(eArquivoOuXML, 1), 1); }

intptr_t NFE_LimparLista(void) {
    if (!started) return -1;
    clear_notes();
    return 0;
}

intptr_t NFE_Assinar(void) {
    if (!started) return -1;
    return note_count ? 0 : -10;
}

intptr_t NFE_Enviar(int ALote, int AImprimir, int ASincrono, int AZipado, char *sResposta, int *esTamanho) {
    (void)AImprimir; (void)ASincrono; (void)AZipado;
    if (!started) return -1;
    if (!note_count) return -17;
    char dir[3100], file[3200], dh[40], lote[16];
    Buf b = {0};
    save_dir(dir, sizeof dir);
    now_text(dh);
    snprintf(lote, sizeof lote, "%d", ALote);
    for (int i = 0; i < note_count; i++) authorise(&notes[i]);
    putf(&b, "[Envio]\nCStat=100\nXMotivo=Autorizado o uso da NF-e\nNRec=%s\nDhRecbto=%s\n", lote, dh);
    putf(&b, "CUF=%.2s\nNProt=%s\n", notes[0].key, notes[0].prot);
    for (int i = 0; i < note_count; i++) {
        Note *nt = &notes[i];
        snprintf(file, sizeof file, "%s/%s-nfe.xml", dir, nt->key);
        if (write_file(file, nt->xml)) { free(b.s); return -10; }
        /* the note's section is named by its number, as the program asks for it */
        char num[16];
        snprintf(num, 10, "%.9s", nt->key + 25);
        snprintf(num, sizeof num, "%d", atoi(num));
        putf(&b, "\n[NFe%s]\n", num, "");
        putf(&b, "chDFe=%s\nNProt=%s\nCStat=100\nXMotivo=Autorizado o uso da NF-e\n", nt->key, nt->prot);
        putf(&b, "NomeArq=%s\n", file, "");
    }
    intptr_t r = answer(b.s, sResposta, esTamanho);
    free(b.s);
    return r;
}

intptr_t NFE_ObterXml(int AIndex, char *sResposta, int *esTamanho) {
    if (!started) return -1;
    if (AIndex < 0 || AIndex >= note_count) return -13;
    return answer(notes[AIndex].xml, sResposta, esTamanho);
}

intptr_t NFE_GravarXml(int AIndex, const char *eNomeArquivo, const char *ePathArquivo) {
    if (!started) return -1;
    if (AIndex < 0 || AIndex >= note_count) return -13;
    char file[4200];
    snprintf(file, sizeof file, "%s%s%s%s", ePathArquivo && *ePathArquivo ? ePathArquivo : ".", "/",
             eNomeArquivo && *eNomeArquivo ? eNomeArquivo : notes[AIndex].key, eNomeArquivo && *eNomeArquivo ? "" : "-nfe.xml");
    return write_file(file, notes[AIndex].xml);
}

intptr_t NFE_GerarChave(int ACodigoUF, int ACodigoNumerico, int AModelo, int ASerie, int ANumero, int ATpEmi, const char *AEmissao, const char *ACNPJCPF, char *sResposta, int *esTamanho) {
    if (!started) return -1;
    int d = 0, m = 0, y = 0;
    char key[45];
    if (!AEmissao || sscanf(AEmissao, "%d/%d/%d", &d, &m, &y) != 3) return -10;
    make_key(key, ACodigoUF, y, m, ACNPJCPF, AModelo, ASerie, ANumero, ATpEmi, ACodigoNumerico);
    return answer(key, sResposta, esTamanho);
}

intptr_t NFE_Consultar(const char *eChaveOuNFe, int AExtrairEventos, char *sResposta, int *bufferLen) {
    (void)AExtrairEventos;
    if (!started) return -1;
    char key[64], prot[16], t[512];
    const char *id = eChaveOuNFe ? strstr(eChaveOuNFe, "Id=\"NFe") : NULL;
    digits(key, id ? id + 7 : eChaveOuNFe, 60);
    if (strlen(key) != 44) return -12;
    make_prot(prot, key, '1');
    snprintf(t, sizeof t, "[Consulta]\nCStat=100\nXMotivo=Autorizado o uso da NF-e\nchNFe=%s\nNProt=%s\n", key, prot);
    return answer(t, sResposta, bufferLen);
}

intptr_t NFE_Cancelar(const char *eChave, const char *AJustificativa, const char *eCNPJ, int ALote, char *sResposta, int *esTamanho) {
    (void)ALote;
    if (!started) return -1;
    char key[64], prot[16], eprot[16];
    digits(key, eChave, 60);
    if (strlen(key) != 44) return -10;
    make_prot(prot, key, '1');
    make_prot(eprot, key, '2');
    Buf b = {0};
    putf(&b, "[Cancelamento]\nCStat=135\nXMotivo=Evento registrado e vinculado a NF-e\nchNFe=%s\nNProt=%s\nXML=", key, eprot);
    event_xml(&b, key, eCNPJ, "110111", prot, AJustificativa, NULL, eprot);
    put(&b, "\n");
    intptr_t r = answer(b.s, sResposta, esTamanho);
    free(b.s);
    return r;
}

intptr_t NFE_Inutilizar(const char *ACNPJ, const char *AJustificativa, int Ano, int Modelo, int Serie, int NumeroInicial, int NumeroFinal, char *sResposta, int *esTamanho) {
    if (!started) return -1;
    char cnpj_digits[32], prot[16], dh[40], t[512];
    digits(cnpj_digits, ACNPJ, 14);
    now_text(dh);
    snprintf(prot, sizeof prot, "3%02u%03u%09u", (unsigned)Ano % 100, (unsigned)Serie % 1000, (unsigned)NumeroInicial % 1000000000);
    snprintf(t, sizeof t, "<ano>%02d</ano><CNPJ>%s</CNPJ><mod>%d</mod><serie>%d</serie><nNFIni>%d</nNFIni><nNFFin>%d</nNFFin>", Ano % 100, cnpj_digits, Modelo, Serie, NumeroInicial, NumeroFinal);
    Buf b = {0};
    putf(&b, "[Inutilizacao]\nCStat=102\nXMotivo=Inutilizacao de numero homologado\nNProt=%s\nDhRecbto=%s\nXML=", prot, dh);
    put(&b, "<procInutNFe versao=\"4.00\" xmlns=\"http://www.portalfiscal.inf.br/nfe\"><inutNFe versao=\"4.00\"><infInut><xServ>INUTILIZAR</xServ>");
    put(&b, t);
    tag(&b, "xJust", AJustificativa);
    put(&b, "</infInut></inutNFe><retInutNFe versao=\"4.00\"><infInut><cStat>102</cStat><xMotivo>Inutilizacao de numero homologado</xMotivo>");
    put(&b, t);
    tag(&b, "dhRecbto", dh);
    tag(&b, "nProt", prot);
    put(&b, "</infInut></retInutNFe></procInutNFe>\n");
    intptr_t r = answer(b.s, sResposta, esTamanho);
    free(b.s);
    return r;
}

intptr_t NFE_UltimoRetorno(char *buffer, int *bufferLen) { return answer(last ? last : "", buffer, bufferLen); }

intptr_t NFE_LimparListaEventos(void) {
    if (!started) return -1;
    ini_free(&events);
    return 0;
}

intptr_t NFE_CarregarEventoINI(const char *eArquivoOuINI) {
    if (!started) return -1;
    char *text = text_or_file(eArquivoOuINI, 0);
    if (!text) return -10;
    ini_parse(&events, text);
    free(text);
    return 0;
}

intptr_t NFE_EnviarEvento(int ALote, char *sResposta, int *esTamanho) {
    (void)ALote;
    if (!started) return -1;
    char sec[32], key[64], eprot[16];
    Buf b = {0};
    put(&b, "");
    for (int i = 1; i < 1000; i++) {
        sprintf(sec, "EVENTO%03d", i);
        const char *ch = ini_get(&events, sec, "chNFe");
        if (!ch) break;
        digits(key, ch, 60);
        if (strlen(key) != 44) { free(b.s); return -10; }
        make_prot(eprot, key, '2');
        putf(&b, "[%s]\nCStat=135\nXMotivo=Evento registrado e vinculado a NF-e\n", sec, "");
        putf(&b, "chNFe=%s\nNProt=%s\nXML=", key, eprot);
        const char *type = ini_get(&events, sec, "tpEvento");
        event_xml(&b, key, ini_get(&events, sec, "CNPJ"), type ? type : "110111", ini_get(&events, sec, "nProt"), ini_get(&events, sec, "xJust"), ini_get(&events, sec, "chNFeRef"), eprot);
        put(&b, "\n\n");
    }
    if (!b.n) { free(b.s); return -17; }
    intptr_t r = answer(b.s, sResposta, esTamanho);
    free(b.s);
    return r;
}

intptr_t NFE_DistribuicaoDFePorUltNSU(int AcUFAutor, const char *eCNPJCPF, const char *eultNSU, char *sResposta, int *esTamanho) {
    (void)AcUFAutor; (void)eCNPJCPF;
    if (!started) return -1;
    char t[256];
    snprintf(t, sizeof t, "[DistribuicaoDFe]\nCStat=137\nXMotivo=Nenhum documento localizado\nultNSU=%s\nmaxNSU=%s\n", eultNSU ? eultNSU : "", eultNSU ? eultNSU : "");
    return answer(t, sResposta, esTamanho);
}
