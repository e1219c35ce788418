' Sets up a SQL Server database named dalrenix for the store program. One function reports whether
' the database exists, one creates it empty, one fills it with the schema, and one returns the SQL
' text of each numbered schema step. The three functions that connect take the same login,
' password and server name, and each builds its own connection, so they share no state. The caller
' keeps their order: check existence first, create the database only on a result of 0, then build
' the tables. criar_tabelas_dalrenix asks comando_criar_banco for one step at a time and runs each
' step as its own batch inside a single transaction.
Namespace DalreNix
''' <summary>
''' A module exposes its functions without an instance. It declares no fields, so nothing carries
''' over from one call to the next and every call starts from its three arguments alone.
''' </summary>
Module criar_banco_loja

    ''' <summary>
    ''' Checks whether a database named dalrenix exists on the server named by wc_finalconexao.
    ''' Returns 1 if it exists, 0 if not, and -1 if the connection or the query failed, after
    ''' showing the error. A dalrenix database left empty by a failed criar_tabelas_dalrenix also
    ''' returns 1.
    ''' </summary>
    Public Function verificar_dalrenixexiste(ByVal wc_usuariobanco As String, ByVal wn_senhabanco As String, ByVal wc_finalconexao As String) As Integer

        ' Stays 0 unless the count comes back as exactly 1. This covers the case where the query
        ' runs without error and finds no database.
        Dim retorno As Integer = 0

        ' A new connection for each call. It is handed to fechar_cn on every exit path below, the
        ' early error, the success path and the query error.
        Dim cn As New SqlClient.SqlConnection

        ' SQL Server login with the given user and password. Initial Catalog is master because
        ' dalrenix may not exist yet. Connect Timeout=10 gives up opening the connection after 10
        ' seconds.
        cn.ConnectionString = "User ID=" + wc_usuariobanco + ";PWD=" + wn_senhabanco + ";Initial Catalog=master;Connect Timeout=10;Data Source=" + wc_finalconexao

        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn

        ' Database names are unique on a server, so this count is only ever 0 or 1. Whether
        ' 'dalrenix' matches a name in another letter case depends on the server's collation.
        cm.CommandText = "select count(name) as qtd from sys.databases where name='dalrenix'"

        ' Declared outside both Try blocks so the second block can commit or roll back the
        ' transaction that the first block began.
        Dim cmtran As SqlClient.SqlTransaction

        ' Receives the count. ExecuteScalar returns an Object, and this project lets Visual Basic
        ' convert it to Integer on assignment.
        Dim wn_qtd As Integer = 0

        Try

            ' BeginTransaction on the next line needs an open connection, so abrir_cnSQL has to
            ' leave cn open or throw into the Catch below.
            abrir_cnSQL(cn)
            cmtran = cn.BeginTransaction()
            ' SqlClient refuses to run a command on a connection with a pending local transaction
            ' unless the command carries that transaction. Without this assignment, ExecuteScalar
            ' would throw.
            cm.Transaction = cmtran
        Catch ex As Exception
            ' Reached when opening the connection or starting the transaction fails. No query has
            ' run yet, so there is nothing to roll back.
            fechar_cn(cn)
            ' Inside a Catch block the Visual Basic Err object holds the caught exception, so
            ' Err.Description carries the same text as ex.Message. The other functions rely on the
            ' same rule.
            erro_comum(Err.Description)
            ' -1 means the check itself failed. This differs from 0, which means the query ran and
            ' found no database, and a caller must not treat the two alike.
            Return -1
        End Try

        Try
            ' Returns the first column of the first row, here the count. A count of 0 leaves
            ' retorno at 0, and a count of 1 sets it to 1 below.
            wn_qtd = cm.ExecuteScalar
            ' The query changed nothing, so the commit only ends the transaction before the
            ' connection goes to fechar_cn.
            cmtran.Commit()
            fechar_cn(cn)

            ' Tested only after the commit and fechar_cn have both returned. If either throws, the
            ' Catch sets -1 even when the database was found.
            If wn_qtd = 1 Then retorno = 1

        Catch ex As Exception

            ' Comes before fechar_cn because the rollback needs the connection that the
            ' transaction was started on.
            cmtran.Rollback()
            fechar_cn(cn)
            erro_comum(Err.Description)
            ' Overrides the 0 that retorno still holds, so the caller sees a failure rather than a
            ' missing database.
            retorno = -1

        End Try

        ' One of 1, 0 or -1. The early Return -1 above is the only other way out.
        Return retorno

    End Function

    ''' <summary>
    ''' Creates an empty database named dalrenix, using the server's defaults for files and size.
    ''' Returns 1 on success and -1 on failure, after showing the error. The tables are built
    ''' afterwards by criar_tabelas_dalrenix in a separate call.
    ''' </summary>
    Public Function criar_banco_de_dados_dalrenix(ByVal wc_usuariobanco As String, ByVal wn_senhabanco As String, ByVal wc_finalconexao As String) As Integer

        ' Starts at -1 and becomes 1 only after the statement and the close have both succeeded.
        Dim retorno As Integer = -1

        Dim cn As New SqlClient.SqlConnection

        ' Same login and server as the existence check, again against master, because the database
        ' being created cannot be the initial catalog.
        cn.ConnectionString = "User ID=" + wc_usuariobanco + ";PWD=" + wn_senhabanco + ";Initial Catalog=master;Connect Timeout=10;Data Source=" + wc_finalconexao

        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn

        ' SQL Server does not allow CREATE DATABASE inside a user transaction. For that reason
        ' this function, unlike the other two, opens no transaction. The statement fails if a
        ' database named dalrenix already exists on the server.
        cm.CommandText = "CREATE DATABASE dalrenix"

        ' Paired with fechar_aguardando on both the success path and the error path below, so
        ' neither outcome leaves it open.
        exibir_aguardando()

        Try

            ' Opened directly instead of through abrir_cnSQL. A failure to reach the server lands
            ' in the same Catch as a failed CREATE DATABASE and also returns -1.
            cn.Open()

            ' Connect Timeout limits only the opening of the connection. This command runs under
            ' the SqlCommand default timeout of 30 seconds, because CommandTimeout is not set.
            cm.ExecuteNonQuery()

            ' Closed directly on success. fechar_cn is used only on the error path, where the
            ' connection may or may not have opened.
            cn.Close()

            ' Set only when no exception was raised by the open, the statement or the close.
            retorno = 1

            fechar_aguardando()

        Catch ex As Exception
            fechar_aguardando()
            ' The failure may have come after the connection opened, for example when the database
            ' already exists, so the connection is handed to fechar_cn here.
            fechar_cn(cn)
            erro_comum(Err.Description)
            ' Leaves at once with the same -1 that retorno already held.
            Return -1
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Builds the whole schema of the dalrenix database by running every step of
    ''' comando_criar_banco, in number order, inside one transaction. Returns 1 when every step ran
    ''' and the commit succeeded. Returns -1 if the connection fails to open or any step fails. In
    ''' that case the error text is shown and all steps are rolled back together. The database must
    ''' already exist, or opening the connection fails.
    ''' </summary>
    Public Function criar_tabelas_dalrenix(ByVal wc_usuariobanco As String, ByVal wn_senhabanco As String, ByVal wc_finalconexao As String) As Integer

        ' Becomes 1 only after every step and the commit have succeeded.
        Dim retorno As Integer = -1

        Dim cn As New SqlClient.SqlConnection

        ' Initial Catalog=dalrenix: every unqualified table, index and procedure name in the steps
        ' is created in this database. The connection fails to open if the database does not
        ' exist.
        cn.ConnectionString = "User ID=" + wc_usuariobanco + ";PWD=" + wn_senhabanco + ";Initial Catalog=dalrenix;Connect Timeout=10;Data Source=" + wc_finalconexao

        Dim cm As New SqlClient.SqlCommand

        cm.Connection = cn

        ' Step number passed to comando_criar_banco. It runs over a fixed range, whatever numbers
        ' actually have a Case.
        Dim wn_i As Integer

        ' Holds the SQL of the current step. Empty text means the number has no Case and the step
        ' is skipped.
        Dim wc_resultado As String = ""

        ' Shown before connecting and dismissed on every path below, including the early return
        ' when the connection fails.
        exibir_aguardando()

        ' Lives outside both Try blocks so the loop's error handler can roll back the transaction
        ' begun in the first block.
        Dim cmtran As SqlClient.SqlTransaction

        Try

            abrir_cnSQL(cn)
            cmtran = cn.BeginTransaction()
            ' Every step reuses this one command and this one transaction. Each ExecuteNonQuery
            ' therefore adds to the same uncommitted unit of work, and later steps see the tables
            ' and rows of earlier ones.
            cm.Transaction = cmtran

        Catch ex As Exception
            ' The connection or the transaction could not be started, so no step ran and there is
            ' nothing to roll back.
            fechar_aguardando()
            fechar_cn(cn)
            erro_comum(Err.Description)
            Return -1
        End Try

        Try

            ' The loop makes 450 calls. Numbers 434 to 450 have no Case, so those 17 calls return
            ' empty text and run nothing.
            For wn_i = 1 To 450
                ' Each step is fetched and run on its own. An ALTER TABLE that adds a column and
                ' the UPDATE that fills that column are therefore separate batches. SQL Server
                ' compiles a whole batch before running it, so in one batch it would reject the
                ' UPDATE, because the column does not exist yet.
                wc_resultado = comando_criar_banco(wn_i)
                If wc_resultado <> "" Then
                    cm.CommandText = wc_resultado
                    ' A failing step throws here. Every later step is skipped, and control jumps
                    ' to the rollback in the Catch.
                    cm.ExecuteNonQuery()
                End If
            Next

            ' Nothing built by the loop is permanent before this commit. A failure at any step
            ' rolls back every earlier step as well, including tables, indexes, the procedure and
            ' the lookup rows. The database itself was created by a separate call outside this
            ' transaction. After a rollback, an empty dalrenix database is therefore left on the
            ' server, and verificar_dalrenixexiste returns 1 for it.
            cmtran.Commit()

            ' Handed to fechar_cn only after the commit, because the commit needs the open
            ' connection.
            fechar_cn(cn)

            fechar_aguardando()

            retorno = 1

        Catch ex As Exception

            ' Dismissed before the rollback, so it is already gone even if the rollback throws.
            fechar_aguardando()

            ' Undoes every step run in this call, on the connection the transaction was begun on,
            ' before that connection goes to fechar_cn.
            cmtran.Rollback()

            fechar_cn(cn)

            ' Err.Description holds the message from the step that failed, or from the commit.
            erro_comum(Err.Description)
            retorno = -1

        End Try


        Return retorno

    End Function

    ''' <summary>
    ''' Returns the SQL text of schema step wn_valor. Any number without a Case returns an empty
    ''' string, including 0, negatives and everything above 433. The numbers form an ordered
    ''' sequence. Steps 1–40 create the base tables, 41–45 the indexes and 46 the backup procedure.
    ''' Steps 47–111 add the access rules, and 112–189 the lookup values and parametros settings.
    ''' From 190 on come the changes of later schema versions, each version closed by an update of
    ''' versao and versao_servidor. Moving a step earlier can break the dependencies noted at the
    ''' individual steps. New steps go after 433 and must stay within the loop bound in
    ''' criar_tabelas_dalrenix.
    ''' </summary>
    Public Function comando_criar_banco(ByVal wn_valor As Int32) As String

        ' Each Case appends its pieces to this empty string, so a step's text is exactly the
        ' pieces listed under its Case. Most pieces end in a space, which keeps keywords and names
        ' apart when the pieces are joined.
        Dim retorno As String = ""

        ' A pure lookup with no state: the same number always gives the same text. The order of
        ' execution comes only from the ascending loop in criar_tabelas_dalrenix.
        Select Case wn_valor

            ' parametros works as a single settings row. Step 117 inserts it, and every later
            ' "update parametros" has no WHERE clause, so each one changes that single row.
            Case 1

                retorno = retorno + "create table parametros "
                retorno = retorno + "( "
                ' identity(1,1) numbers rows from 1, so the row inserted by step 117 gets id 1 in
                ' a fresh database.
                retorno = retorno + "id                     int identity(1,1) primary key,  "
                retorno = retorno + "tiposenha              varchar(01), "
                retorno = retorno + "ultimopedido           int, "
                retorno = retorno + "dataultimopedido       date, "
                retorno = retorno + "usar_codigo_proprio    varchar(01), "
                retorno = retorno + "etq_codigo_proprio     varchar(01), "
                retorno = retorno + "pausa_comunicacao      varchar(01), "
                retorno = retorno + "aliquotaicms           varchar(04), "
                retorno = retorno + "existe_transferencia   varchar(01), "
                retorno = retorno + "caixa_sem_pdv          varchar(01), "
                retorno = retorno + "versao                 varchar(10), "
                retorno = retorno + "versao_servidor        varchar(10), "
                retorno = retorno + "link_atualizacao       varchar(100), "
                retorno = retorno + "libera_troca           int, "
                retorno = retorno + "libera_troca_caixa     int, "
                retorno = retorno + "caixa_maisdias         varchar(01), "
                retorno = retorno + "fecha_mes              varchar(06), "
                retorno = retorno + "sistema_anterior       int, "
                retorno = retorno + "tipoetiqueta           int, "
                retorno = retorno + "etiquetarecebimento    char(01), "
                retorno = retorno + "senhavaletroca         char(01), "
                retorno = retorno + "vervalorpdv            char(01), "
                retorno = retorno + "diavale                int, "
                ' The only column in this table with a default. Step 117 inserts versao alone, so
                ' every other column starts as NULL until its update step runs.
                retorno = retorno + "maxparcelasvale        int default 1, "
                retorno = retorno + "assina_caixa           varchar(01), "
                retorno = retorno + "diferenca_caixa        varchar(01), "
                retorno = retorno + "caixa_vendas           varchar(01), "
                retorno = retorno + "caixa_operacoes        varchar(01), "
                retorno = retorno + "caixa_grupos           varchar(01), "
                retorno = retorno + "caixa_formas           varchar(01), "
                retorno = retorno + "caixa_dinheiro         varchar(01), "
                retorno = retorno + "caixa_cartoes          varchar(01), "
                retorno = retorno + "caixa_vendedores       varchar(01), "
                retorno = retorno + "recebecaixa1           varchar(01), "
                retorno = retorno + "nomevendedorpedido     varchar(01), "
                retorno = retorno + "valepresentegeranumero varchar(01), "
                retorno = retorno + "mensagemrelatoriocaixa varchar(50), "
                ' A bit column, so step 152 sets it with 0 rather than with a quoted letter like
                ' the varchar(01) flags.
                retorno = retorno + "estoquetransferencia   bit, "
                retorno = retorno + "tempocomunicacao       int, "
                retorno = retorno + "logotipoSAT            char(01), "
                retorno = retorno + "venda2pedidos          char(01), "
                retorno = retorno + "recebimentocompleto    char(01), "
                retorno = retorno + "cancelamentointegrado  char(01), "
                ' Caps the text written by step 158. A longer value makes that update fail under
                ' SQL Server's default truncation check, and the whole build rolls back.
                retorno = retorno + "stringcodigostef       varchar(1000) "
                retorno = retorno + ") "

            ' No step inserts into conexao. The table is created empty, and nome_banco is declared
            ' as int.
            Case 2

                retorno = retorno + "create table conexao "
                retorno = retorno + "( "
                retorno = retorno + "chave                 int identity(1,1) primary key, "
                retorno = retorno + "tipo_conexao          int, "
                retorno = retorno + "endereco_banco        varchar(100), "
                retorno = retorno + "porta_banco           varchar(10), "
                retorno = retorno + "nome_banco            int, "
                retorno = retorno + "usuario_banco         varchar(15), "
                retorno = retorno + "senha_banco           varchar(50) "
                retorno = retorno + ") "

            ' No step adds rows to controle, so it starts empty.
            Case 3

                retorno = retorno + "create table controle "
                retorno = retorno + "( "
                retorno = retorno + "chave                 int identity(1,1) primary key, "
                retorno = retorno + "codigocliente         int, "
                retorno = retorno + "codigoloja            int, "
                retorno = retorno + "nlicenca              varchar(10) "
                retorno = retorno + ") "

            ' Filled by steps 112 to 116. codigo has no identity, so every insert has to supply
            ' it.
            Case 4

                retorno = retorno + "create table licenca_tipo "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15) "
                retorno = retorno + ") "

            Case 5

                ' Created empty. No step inserts an estacao row.
                retorno = retorno + "create table estacao "
                retorno = retorno + "( "
                retorno = retorno + "chave                 int identity(1,1) primary key, "
                retorno = retorno + "estacao               varchar(05), "
                retorno = retorno + "tipo                  int, "
                retorno = retorno + "nlicenca              varchar(10), "
                retorno = retorno + "maquina               varchar(50), "
                retorno = retorno + "comunicador           varchar(01) "
                retorno = retorno + ") "

            ' Created empty. identity(1,1) fills codigo on each insert.
            Case 6

                retorno = retorno + "create table log_transmissao "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key, "
                retorno = retorno + "data                  date, "
                retorno = retorno + "hora                  varchar(08), "
                retorno = retorno + "evento                varchar(150) "
                retorno = retorno + ") "

            ' No step inserts a loja row. The many later "update loja" steps therefore change
            ' nothing in a fresh build, and only the column defaults matter for loja rows added
            ' afterwards.
            Case 7

                retorno = retorno + "create table loja "
                retorno = retorno + "( "
                retorno = retorno + "chave                 int identity(1,1) primary key, "
                retorno = retorno + "siglaloja             varchar(05), "
                retorno = retorno + "nomeetiqueta          varchar(10), "
                retorno = retorno + "fantasia              varchar(12), "
                retorno = retorno + "razao                 varchar(60), "
                retorno = retorno + "desconto              varchar(50), "
                retorno = retorno + "titulo_pedido         varchar(20), "
                retorno = retorno + "subtitulo_pedido      varchar(20), "
                retorno = retorno + "vias_pedido           int, "
                retorno = retorno + "banca_autorizacao     varchar(15), "
                retorno = retorno + "bloqueiavenda         varchar(01)   default 'N', "
                retorno = retorno + "descontovm            decimal(10,2) default 10, "
                retorno = retorno + "prefixo_parcelamento  varchar(08) default '', "
                retorno = retorno + "descontosupervisor    decimal(10,2) default 0, "
                retorno = retorno + "logo                  image "
                retorno = retorno + ") "

            Case 8

                ' Filled with codes 1 to 7 by steps 165 to 171. Steps 353 to 362 later replace
                ' them with codes 10 to 70.
                retorno = retorno + "create table usuario_tipo "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(25) "
                retorno = retorno + ") "

            Case 9

                ' codigo has no identity, so the caller supplies it. The same holds for every
                ' table here declared "int primary key" without identity(1,1).
                retorno = retorno + "create table usuario "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "cod_tipo              int, "
                retorno = retorno + "descricao             varchar(15), "
                retorno = retorno + "senha                 varchar(50), "
                retorno = retorno + "cod_loja              int, "
                retorno = retorno + "ativo                 int, "
                retorno = retorno + "ativoloja             int, "
                retorno = retorno + "provisorio            int "
                retorno = retorno + ") "

            Case 10

                ' ncmpadrao has the same width as modelo.ncm in step 19.
                retorno = retorno + "create table categoria "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15), "
                retorno = retorno + "ncmpadrao             varchar(08) "
                retorno = retorno + ") "

            Case 11

                retorno = retorno + "create table subcategoria "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15) "
                retorno = retorno + ") "

            Case 12

                retorno = retorno + "create table colecao "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15) "
                retorno = retorno + ") "

            Case 13

                retorno = retorno + "create table cor "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(20) "
                retorno = retorno + ") "

            Case 14

                retorno = retorno + "create table genero "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15) "
                retorno = retorno + ") "

            Case 15

                retorno = retorno + "create table grupo "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15) "
                retorno = retorno + ") "

            Case 16

                ' cnpj defaults to an empty string, and has the same width as the cnpj column of
                ' pedido_cabec.
                retorno = retorno + "create table marca "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15), "
                retorno = retorno + "cnpj                   varchar(18) default '' "
                retorno = retorno + ") "

            Case 17

                retorno = retorno + "create table tamanho "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(05), "
                retorno = retorno + "ordem                 int "
                retorno = retorno + ") "

            Case 18

                retorno = retorno + "create table unidade "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(03) "
                retorno = retorno + ") "

            Case 19

                ' The cod_ columns are plain ints with no foreign keys, so nothing in the schema
                ' ties a modelo to existing marca, grupo or categoria rows.
                retorno = retorno + "create table modelo "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(50), "
                retorno = retorno + "cod_marca             int, "
                retorno = retorno + "cod_grupo             int, "
                retorno = retorno + "cod_genero            int, "
                retorno = retorno + "cod_categoria         int, "
                retorno = retorno + "cod_subcategoria      int, "
                retorno = retorno + "cod_colecao           int, "
                retorno = retorno + "cod_unidade           int, "
                retorno = retorno + "ativo                 int, "
                retorno = retorno + "tributos_aproximados  decimal(10,2), "
                retorno = retorno + "ifederal              decimal(6,2), "
                retorno = retorno + "iestadual             decimal(6,2), "
                ' The tab characters are whitespace to SQL Server, so this piece still declares a
                ' column ncm of type varchar(08).
                retorno = retorno + "ncm" + vbTab + vbTab + vbTab + vbTab + "   varchar(08), "
                retorno = retorno + "cod_regimeentrada     int, "
                retorno = retorno + "grade_vitrine         varchar(08) default '' "
                retorno = retorno + ") "

            Case 20

                ' cor_aux starts at 20 characters. Step 239 widens it to 100.
                retorno = retorno + "create table modelo_cor "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "cod_modelo            int, "
                retorno = retorno + "cod_cor               int, "
                retorno = retorno + "cor_aux               varchar(20), "
                retorno = retorno + "precovenda            decimal(10,2), "
                retorno = retorno + "precovendainicial     decimal(10,2), "
                retorno = retorno + "precoanterior         decimal(10,2), "
                retorno = retorno + "ultima_atualizacao    date, "
                retorno = retorno + "conferido             varchar(01), "
                retorno = retorno + "precoparcelado        decimal(10,2) default 0 "
                retorno = retorno + ") "

            Case 21

                ' Must exist before steps 41 and 42 build indexes on codbarras and codproprio.
                retorno = retorno + "create table produto "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "cod_modelocor         int, "
                retorno = retorno + "cod_tamanho           int, "
                retorno = retorno + "codbarras             varchar(13), "
                retorno = retorno + "codproprio            varchar(13) "
                retorno = retorno + ") "

            Case 22

                ' Created empty. codigo is supplied by the caller.
                retorno = retorno + "create table vendedor "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15), "
                retorno = retorno + "cod_loja              int, "
                retorno = retorno + "ativo                 int "
                retorno = retorno + ") "

            Case 23

                ' Filled with codes 1 to 3 by steps 162 to 164.
                retorno = retorno + "create table pedido_statusrecebe "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15) "
                retorno = retorno + ") "

            Case 24

                ' Must run before step 26, whose cod_status references this table. Steps 159 to
                ' 161 fill it with codes 1 to 3.
                retorno = retorno + "create table pedido_status "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(10) "
                retorno = retorno + ") "

            Case 25

                ' Must run before step 26, whose cod_vendatipo references this table. Steps 180 to
                ' 185 fill it with codes 1 to 6.
                retorno = retorno + "create table venda_tipo "
                retorno = retorno + "( "
                retorno = retorno + "codigo               int primary key, "
                retorno = retorno + "descricao            varchar(15), "
                retorno = retorno + "tipovenda            int, "
                retorno = retorno + "tipoes               int, "
                retorno = retorno + ") "

            Case 26

                ' codigo has no identity, so the caller supplies each pedido number. pedido_item
                ' in step 27 references this key.
                retorno = retorno + "create table pedido_cabec "
                retorno = retorno + "( "
                retorno = retorno + "codigo                  int primary key, "
                retorno = retorno + "data                    date, "
                retorno = retorno + "cliente                 varchar(20), "
                retorno = retorno + "cod_vendedor            int, "
                ' A foreign key: every non-NULL cod_status must match a pedido_status codigo,
                ' which means 1, 2 or 3 after steps 159 to 161.
                retorno = retorno + "cod_status              int references pedido_status(codigo), "
                ' Same rule against venda_tipo, so cod_vendatipo can only hold 1 to 6 or NULL.
                retorno = retorno + "cod_vendatipo           int references venda_tipo(codigo), "
                retorno = retorno + "vltotalbruto            decimal(10,2), "
                retorno = retorno + "vldesconto              decimal(10,2), "
                retorno = retorno + "vltotal                 decimal(10,2), "
                retorno = retorno + "tipoautorizatroca       int, "
                retorno = retorno + "datacancela             smalldatetime, "
                retorno = retorno + "usuariocancela          int, "
                retorno = retorno + "valemercadoria          bit default 0, "
                retorno = retorno + "valemercadoriaefetivado bit default 0, "
                retorno = retorno + "vale_nome               varchar(60), "
                retorno = retorno + "vale_qtdparcelas        int, "
                retorno = retorno + "vale_vlparcelas         decimal(10,2),  "
                retorno = retorno + "vale_vencimento         date, "
                retorno = retorno + "trocaconferida          bit default 1, "
                ' Rows inserted without codpessoa get 1, and rows inserted without cpf, cnpj or
                ' nome get an empty string rather than NULL.
                retorno = retorno + "codpessoa               int default 1, "
                retorno = retorno + "cpf                     varchar(14) default '', "
                retorno = retorno + "cnpj                    varchar(18) default '', "
                retorno = retorno + "codigocliente           int default 0, "
                retorno = retorno + "nome                    varchar(60) default '', "
                retorno = retorno + "horapedido              varchar(05) default '' "
                retorno = retorno + ") "

            Case 27

                ' Unlike pedido_cabec, this table lets the server number its rows. cod_pedido must
                ' name an existing pedido_cabec row or be NULL.
                retorno = retorno + "create table pedido_item "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key, "
                retorno = retorno + "cod_pedido            int references pedido_cabec(codigo), "
                retorno = retorno + "cod_produto           int, "
                retorno = retorno + "qtde                  int, "
                retorno = retorno + "precopadrao           decimal(10,2), "
                retorno = retorno + "desconto_v            decimal(10,2), "
                retorno = retorno + "precoliquido          decimal(10,2), "
                retorno = retorno + "precototal            decimal(10,2), "
                retorno = retorno + "operacao              varchar(01), "
                retorno = retorno + "codigo_digitado       varchar(15), "
                retorno = retorno + "chavebanca            int "
                retorno = retorno + ") "

            Case 28

                retorno = retorno + "create table venda_pagtogrupo "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(15) "
                retorno = retorno + ") "

            Case 29

                ' cod_grupo is a plain int with no foreign key to venda_pagtogrupo. Steps 253 and
                ' 254 treat groups 3 and 4 apart from the rest.
                retorno = retorno + "create table venda_pagto "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(20), "
                retorno = retorno + "descricao_cupom       varchar(30), "
                retorno = retorno + "cod_grupo             int, "
                retorno = retorno + "ativo                 int, "
                retorno = retorno + "pagacomissao          varchar(01) default 'S', "
                retorno = retorno + "IDpagto               varchar(02) default '', "
                retorno = retorno + "descontoforma         decimal(6,2) default 0, "
                retorno = retorno + "descontoacumulado     bit default 1, "
                retorno = retorno + "cod_tef               varchar(05) "
                retorno = retorno + ") "

            Case 30

                ' Created empty. IDmovimento defaults to an empty string.
                retorno = retorno + "create table venda_movimento "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(20), "
                retorno = retorno + "cod_tipo              int, "
                retorno = retorno + "ativo                 int, "
                retorno = retorno + "IDmovimento           varchar(02) default '' "
                retorno = retorno + ") "

            Case 31

                ' Filled by steps 172 and 173 with codes 0 and 1.
                retorno = retorno + "create table venda_caixastatus "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(10) "
                retorno = retorno + ") "

            Case 32

                ' identity(1,1) numbers each row. No step adds rows here.
                retorno = retorno + "create table venda_fila "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key, "
                retorno = retorno + "tiporegistro          int, "
                retorno = retorno + "chave                 int "
                retorno = retorno + ") "

            Case 33

                ' Created empty. The identity key is generated by the server.
                retorno = retorno + "create table venda_caixa "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key,  "
                retorno = retorno + "cod_usuario           int, "
                retorno = retorno + "cod_status            int, "
                retorno = retorno + "estacao               varchar(05), "
                retorno = retorno + "dtabre                date, "
                retorno = retorno + "hrabre                varchar(05), "
                retorno = retorno + "dtfecha               date, "
                retorno = retorno + "hrfecha               varchar(05), "
                retorno = retorno + "chaveretaguarda       int "
                retorno = retorno + ") "

            Case 34

                ' Must run before steps 35, 36 and 416, whose cod_venda columns reference this
                ' table's identity key.
                retorno = retorno + "create table venda_cabec "
                retorno = retorno + "( "
                retorno = retorno + "codigo                 int identity(1,1) primary key,  "
                retorno = retorno + "cod_vendatipo          int, "
                retorno = retorno + "cod_vendamovimento     int, "
                retorno = retorno + "cod_usuario            int, "
                retorno = retorno + "cod_vendedor           int, "
                retorno = retorno + "cod_pedido             int, "
                retorno = retorno + "cod_caixaloja          int, "
                retorno = retorno + "cod_estacao            varchar(05), "
                retorno = retorno + "cliente                varchar(20), "
                retorno = retorno + "data                   date, "
                retorno = retorno + "hora                   varchar(08), "
                retorno = retorno + "vldesconto             decimal(10,2), "
                retorno = retorno + "vlliquido              decimal(10,2), "
                retorno = retorno + "obs                    varchar(150), "
                retorno = retorno + "cod_status             int, "
                retorno = retorno + "chaveretaguarda        int, "
                retorno = retorno + "tiposn                 bit default 0, "
                retorno = retorno + "bccomissao             decimal(10,2), "
                retorno = retorno + "chaveauxiliar          int default 0, "
                retorno = retorno + "valemercadoria         bit default 0, "
                retorno = retorno + "cpfcnpj                varchar(20) default '', "
                retorno = retorno + "codcliente             int, "
                retorno = retorno + "descontoforma          bit default 0, "
                retorno = retorno + "sat_chaveacesso        varchar(44) default '', "
                retorno = retorno + "sat_chaveacessocancela varchar(44) default '', "
                retorno = retorno + "sat_extrato            varchar(10) default '', "
                retorno = retorno + "sat_extratocancela     varchar(10) default '', "
                retorno = retorno + "sat_nserie             varchar(12) default '', "
                retorno = retorno + "sat_nseriecancela      varchar(12) default '', "
                ' varchar(max) columns with an empty-string default, so inserts that omit them
                ' store '' rather than NULL.
                retorno = retorno + "xmlsat                 varchar(max) default '', "
                retorno = retorno + "xmlsatcancela          varchar(max) default '' "
                retorno = retorno + ") "

            Case 35

                retorno = retorno + "create table venda_item "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key,  "
                ' References venda_cabec from step 34, so every non-NULL cod_venda must name an
                ' existing sale.
                retorno = retorno + "cod_venda             int references venda_cabec(codigo), "
                retorno = retorno + "cod_produto           int, "
                retorno = retorno + "qtde                  int, "
                retorno = retorno + "precopadrao           decimal(10,2), "
                retorno = retorno + "desconto_v            decimal(10,2), "
                retorno = retorno + "precoliquido          decimal(10,2), "
                retorno = retorno + "precototal            decimal(10,2), "
                retorno = retorno + "operacao              varchar(01), "
                retorno = retorno + "retornobanca          int "
                retorno = retorno + ") "

            Case 36

                retorno = retorno + "create table venda_financeiro "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key,  "
                ' Same reference to venda_cabec as venda_item, so payment rows cannot point at a
                ' missing sale.
                retorno = retorno + "cod_venda             int references venda_cabec(codigo), "
                retorno = retorno + "cod_vendapagto        int, "
                retorno = retorno + "valor                 decimal(10,2), "
                retorno = retorno + "parcelas              int, "
                retorno = retorno + "NSU                   varchar(20) default '', "
                retorno = retorno + "TEF                   bit default 0, "
                retorno = retorno + "codbandeira           varchar(10) default '' "
                retorno = retorno + ") "

            Case 37

                ' Filled with codes 1 to 4 by steps 186 to 189.
                retorno = retorno + "create table banca_status "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int primary key, "
                retorno = retorno + "descricao             varchar(10) "
                retorno = retorno + ") "

            Case 38

                retorno = retorno + "create table banca_cabec "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key, "
                retorno = retorno + "descricao             varchar(30), "
                retorno = retorno + "data                  date, "
                retorno = retorno + "cod_usuario           int, "
                retorno = retorno + "qtde                  int, "
                retorno = retorno + "comautorizacao        varchar(01), "
                retorno = retorno + "confirmauso           varchar(01), "
                retorno = retorno + "status                int, "
                retorno = retorno + "senha                 varchar(20), "
                retorno = retorno + "chaveretaguarda       int "
                retorno = retorno + ") "

            Case 39

                retorno = retorno + "create table banca_item "
                retorno = retorno + "( "
                retorno = retorno + "codigo                int identity(1,1) primary key, "
                ' References banca_cabec from step 38, which must run first.
                retorno = retorno + "cod_banca             int references banca_cabec(codigo), "
                retorno = retorno + "cod_produto           int, "
                retorno = retorno + "precobruto            decimal(10,2), "
                retorno = retorno + "desconto              decimal(10,2), "
                retorno = retorno + "precoliquido          decimal(10,2), "
                retorno = retorno + "utilizado             varchar(01) "
                retorno = retorno + ") "

            Case 40

                ' Two CREATE TABLE statements in one batch. Both are part of the same transaction,
                ' so a failure in either leaves neither table.
                retorno = retorno + "create table funcionario_vale "
                retorno = retorno + "(  "
                retorno = retorno + "codigo int identity(1,1) primary key, "
                retorno = retorno + "nome   varchar(50) "
                retorno = retorno + ") "
                retorno = retorno + "create table etiquetas "
                retorno = retorno + "( "
                retorno = retorno + "codigo    int primary key, "
                retorno = retorno + "descricao varchar(50), "
                retorno = retorno + "ativo     bit, "
                retorno = retorno + "outras    bit, "
                retorno = retorno + ") "

            Case 41

                ' CREATE INDEX builds a nonclustered index unless CLUSTERED is given. The primary
                ' key of produto already holds the table's clustered index.
                retorno = retorno +
                    "CREATE INDEX index_produto_codbarras ON produto(codbarras) "

            Case 42

                retorno = retorno +
                    "CREATE INDEX index_produto_codproprio ON produto(codproprio) "

            Case 43

                ' Index on modelo.descricao, built while the table is still empty in a fresh
                ' build.
                retorno = retorno +
                    "CREATE INDEX index_modelo_descricao ON modelo(descricao) "

            Case 44

                ' Reorganizes every index on produto, including its primary key and the two
                ' indexes from steps 41 and 42. In a fresh build the table is still empty at this
                ' point.
                retorno = retorno +
                    "ALTER INDEX ALL ON produto REORGANIZE "

            Case 45

                ' Same for modelo, covering its primary key and the index from step 43.
                retorno = retorno +
                    "ALTER INDEX ALL ON modelo REORGANIZE "

            Case 46

                ' CREATE PROCEDURE must be the first statement of its batch, which is why this
                ' step holds nothing else. The procedure writes a full backup of dalrenix to the
                ' file named by @wc_nomearquivo. The path is resolved on the SQL Server machine,
                ' not on the client. INIT overwrites the backup sets already in that file, so the
                ' file keeps only the latest backup.
                retorno = retorno + "CREATE PROCEDURE [dbo].[sp_LordaNorBackupLoja] "
                ' Parameters of a stored procedure can follow its name without parentheses in
                ' T-SQL.
                retorno = retorno + "@wc_nomearquivo varchar(100) "
                retorno = retorno + "AS    "
                retorno = retorno + "BEGIN "
                ' Each '''' literal produces one single quote, so the file name ends up quoted
                ' inside the built statement. For example, @wc_nomearquivo = C:\bk\loja.bak runs
                ' BACKUP DATABASE dalrenix TO Disk = 'C:\bk\loja.bak' WITH SKIP, NOUNLOAD,INIT.
                ' Names longer than the parameter's 100 characters are cut off.
                retorno = retorno + "EXECUTE ('BACKUP DATABASE dalrenix TO Disk = ' + '''' + @wc_nomearquivo + '''' + ' WITH SKIP, NOUNLOAD,INIT') "
                retorno = retorno + "END "

            Case 47

                ' acesso_opcoes has no key or unique constraint, so nothing stops the same guia,
                ' opcao and tipomaquina from being inserted twice.
                retorno = retorno + "create table acesso_opcoes "
                retorno = retorno + "(  "
                retorno = retorno + "guia        int, "
                retorno = retorno + "opcao       int, "
                retorno = retorno + "tipomaquina int, "
                retorno = retorno + "tipoacesso  int "
                retorno = retorno + ") "

            Case 48

                ' acesso_botao also has no key. Steps 293 to 298 and 376 therefore check with IF
                ' NOT EXISTS before inserting.
                retorno = retorno + "create table acesso_botao "
                retorno = retorno + "(  "
                retorno = retorno + "guia        int, "
                retorno = retorno + "opcao       int, "
                retorno = retorno + "botao       int, "
                retorno = retorno + "tipoacesso  int "
                retorno = retorno + ") "

            Case 49

                ' Steps 49 to 105 each add one acesso_opcoes row, on the scale used before step
                ' 365. That step multiplies every tipoacesso by 10, so a 5 here ends as 50.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (0,40,5,5) "

            Case 50

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (0,50,5,5) "

            Case 51

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (0,60,5,5) "

            Case 52

                ' tipoacesso 0 stays 0 after step 365 multiplies it by 10.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (0,90,5,0) "

            Case 53

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,10,5,0) "

            Case 54

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,20,5,0) "

            Case 55

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,30,5,0) "

            Case 56

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,40,5,0) "

            Case 57

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,50,5,0) "

            Case 58

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,60,5,0) "

            Case 59

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,70,5,0) "

            Case 60

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,80,5,0) "

            Case 61

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,90,5,0) "

            Case 62

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,100,5,0) "


            Case 63

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,110,5,0) "

            Case 64

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,120,5,5) "

            Case 65

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,130,5,5) "

            Case 66

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,140,5,5) "

            Case 67

                ' Steps 67 to 80 add options 10 to 140 of guia 20 for tipomaquina 5, all with
                ' tipoacesso 5.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,10,5,5) "

            Case 68

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,20,5,5) "

            Case 69

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,30,5,5) "

            Case 70

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,40,5,5) "

            Case 71

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,50,5,5) "

            Case 72

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,60,5,5) "

            Case 73

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,70,5,5) "

            Case 74

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,80,5,5) "

            Case 75

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,90,5,5) "

            Case 76

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,100,5,5) "

            Case 77

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,110,5,5) "

            Case 78

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,120,5,5) "

            Case 79

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,130,5,5) "

            Case 80

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,140,5,5) "

            Case 81

                ' Repeats step 74 (guia 20, opcao 80) for tipomaquina 3. Steps 81 to 86 do the
                ' same for options 80, 110 and 140 on tipomaquina 3 and 4.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,80,3,5) "

            Case 82

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,110,3,5) "

            Case 83

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,140,3,5) "

            Case 84

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,80,4,5) "

            Case 85

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,110,4,5) "

            Case 86

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,140,4,5) "

            Case 87

                ' Rows for guia 40 come in threes, for tipomaquina 3, 4 and 5, except option 40,
                ' which step 90 adds for tipomaquina 5 only.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,20,3,5) "

            Case 88

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,20,4,5) "

            Case 89

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,20,5,5) "

            Case 90

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,40,5,5) "

            Case 91

                ' tipoacesso 6 becomes 60 at step 365.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,50,3,6) "

            Case 92

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,50,4,6) "

            Case 93

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,50,5,6) "

            Case 94

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,60,3,5) "

            Case 95

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,60,4,5) "

            Case 96

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,60,5,5) "

            Case 97

                ' tipoacesso 4 becomes 40 at step 365. Steps 97 to 105 all use 4.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,70,3,4) "

            Case 98

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,70,4,4) "

            Case 99

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,70,5,4) "

            Case 100

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,80,3,4) "

            Case 101

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,80,4,4) "

            Case 102

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,80,5,4) "

            Case 103

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,110,3,4) "

            Case 104

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,110,4,4) "

            Case 105

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (40,110,5,4) "

            Case 106

                ' Steps 106 to 111 add buttons 50 to 100 for guia 10, opcao 120. Step 366 later
                ' scales their tipoacesso from 5 to 50.
                retorno = retorno +
                    "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (10,120,50,5) "

            Case 107

                retorno = retorno +
                    "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (10,120,60,5) "

            Case 108

                retorno = retorno +
                    "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (10,120,70,5) "

            Case 109

                retorno = retorno +
                    "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (10,120,80,5) "

            Case 110

                retorno = retorno +
                    "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (10,120,90,5) "

            Case 111

                retorno = retorno +
                    "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (10,120,100,5) "

            Case 112

                ' licenca_tipo gets codes 1 to 5, and each description must fit its varchar(15).
                retorno = retorno +
                    "insert into licenca_tipo (codigo,descricao) values (1,'RETAGUARDA') "

            Case 113

                retorno = retorno +
                    "insert into licenca_tipo (codigo,descricao) values (2,'LOJA') "

            Case 114

                retorno = retorno +
                    "insert into licenca_tipo (codigo,descricao) values (3,'ADM LOJA') "

            Case 115

                retorno = retorno +
                    "insert into licenca_tipo (codigo,descricao) values (4,'CAIXA') "

            Case 116

                retorno = retorno +
                    "insert into licenca_tipo (codigo,descricao) values (5,'PDV') "

            Case 117

                ' The only insert into parametros. It must come after step 1 and before every
                ' "update parametros" step, which would otherwise change no rows and leave the
                ' settings NULL.
                retorno = retorno +
                    "insert into parametros (versao) values ('5.50') "

            Case 118

                ' Overwritten by step 207 and each later version step, so a fresh build ends with
                ' the value from step 433.
                retorno = retorno +
                    "update parametros set versao_servidor='5.50' "

            Case 119

                retorno = retorno +
                    "update parametros set link_atualizacao='' "

            Case 120

                retorno = retorno +
                    "update parametros set tiposenha='V' "

            Case 121

                retorno = retorno +
                    "update parametros set ultimopedido=0 "

            Case 122

                retorno = retorno +
                    "update parametros set usar_codigo_proprio='S' "

            Case 123

                retorno = retorno +
                    "update parametros set etq_codigo_proprio='N' "

            Case 124

                retorno = retorno +
                    "update parametros set pausa_comunicacao='S' "

            Case 125

                ' The text fills all four characters of aliquotaicms varchar(04). A longer value
                ' would fail the step.
                retorno = retorno +
                    "update parametros set aliquotaicms='1800' "

            Case 126

                retorno = retorno +
                    "update parametros set existe_transferencia='N' "

            Case 127

                retorno = retorno +
                    "update parametros set caixa_sem_pdv='N' "

            Case 128

                retorno = retorno +
                    "update parametros set libera_troca=1 "

            Case 129
                retorno = retorno +
                    "update parametros set libera_troca_caixa=1 "

            Case 130
                retorno = retorno +
                    "update parametros set caixa_maisdias='N' "

            Case 131
                retorno = retorno +
                    "update parametros set fecha_mes='0101' "

            Case 132
                retorno = retorno +
                    "update parametros set sistema_anterior=0 "

            Case 133
                retorno = retorno +
                    "update parametros set tipoetiqueta=1 "

            Case 134
                retorno = retorno +
                    "update parametros set etiquetarecebimento='N' "

            Case 135
                ' Sets diavale, which step 208 drops again later in the same build.
                retorno = retorno +
                    "update parametros set diavale=20 "

            Case 136
                ' Sets 1 explicitly, the same value the column default already gave the row from
                ' step 117.
                retorno = retorno +
                    "update parametros set maxparcelasvale=1 "

            Case 137
                retorno = retorno +
                    "update parametros set assina_caixa='N' "

            Case 138
                retorno = retorno +
                    "update parametros set diferenca_caixa='N' "

            Case 139
                retorno = retorno +
                    "update parametros set caixa_vendas='S' "

            Case 140
                retorno = retorno +
                    "update parametros set caixa_operacoes='S' "

            Case 141
                retorno = retorno +
                    "update parametros set caixa_grupos='S' "

            Case 142
                retorno = retorno +
                    "update parametros set caixa_formas='S' "

            Case 143
                retorno = retorno +
                    "update parametros set caixa_dinheiro='S' "

            Case 144
                retorno = retorno +
                    "update parametros set caixa_cartoes='S' "

            Case 145
                retorno = retorno +
                    "update parametros set caixa_vendedores='S' "

            Case 146
                retorno = retorno +
                    "update parametros set senhavaletroca='S' "

            Case 147
                retorno = retorno +
                    "update parametros set vervalorpdv='N' "

            Case 148
                retorno = retorno +
                    "update parametros set recebecaixa1='N' "

            Case 149
                retorno = retorno +
                    "update parametros set nomevendedorpedido='N' "

            Case 150
                retorno = retorno +
                    "update parametros set valepresentegeranumero='N' "

            Case 151
                retorno = retorno +
                    "update parametros set mensagemrelatoriocaixa='' "

            Case 152
                retorno = retorno +
                    "update parametros set estoquetransferencia=0 "

            Case 153
                ' Stored as a plain int. This step fixes its starting value and nothing else.
                retorno = retorno +
                    "update parametros set tempocomunicacao=300000 "

            Case 154
                retorno = retorno +
                    "update parametros set logotipoSAT='S' "

            Case 155
                retorno = retorno +
                    "update parametros set venda2pedidos='N' "

            Case 156
                retorno = retorno +
                    "update parametros set recebimentocompleto='I' "

            Case 157
                retorno = retorno +
                    "update parametros set cancelamentointegrado='S' "

            Case 158
                ' The value is a list of name:code pairs, each pair set off by a pipe on both
                ' sides. Its full length must stay within varchar(1000).
                retorno = retorno +
                    "update parametros set stringcodigostef='|MAESTRO:20001|CRED-SYSTEM MAIS:00057|ELO DEBITO:20032|VISA CREDITO:00001|VISA ELECTRON:20002|SOROCRED:00015|' "

            Case 159

                ' pedido_cabec.cod_status can hold only these three codes, or NULL, because of its
                ' foreign key.
                retorno = retorno +
                    "insert into pedido_status (codigo,descricao) values (1,'ABERTO') "

            Case 160

                retorno = retorno +
                    "insert into pedido_status (codigo,descricao) values (2,'EFETIVADO') "

            Case 161

                retorno = retorno +
                    "insert into pedido_status (codigo,descricao) values (3,'CANCELADO') "

            Case 162

                ' Codes 1 to 3 for pedido_statusrecebe, which has no foreign keys pointing to it.
                retorno = retorno +
                    "insert into pedido_statusrecebe (codigo,descricao) values (1,'CONSULTAR') "

            Case 163

                retorno = retorno +
                    "insert into pedido_statusrecebe (codigo,descricao) values (2,'RECEBER') "

            Case 164

                retorno = retorno +
                    "insert into pedido_statusrecebe (codigo,descricao) values (3,'N O RECEBER') "

            Case 165

                ' Codes 1 to 7. Step 362 deletes them once steps 354 to 360 have added codes 10 to
                ' 70.
                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (1,'ADMINISTRADOR MASTER') "

            Case 166

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (2,'ADMINISTRADOR') "

            Case 167

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (3,'RETAGUARDA') "

            Case 168

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (4,'SUPERVIDOR DE LOJA') "

            Case 169

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (5,'GERENTE DE LOJA') "

            Case 170

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (6,'CAIXA DE LOJA') "

            Case 171

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (7,'PDV DE LOJA') "

            Case 172

                ' venda_caixastatus starts at 0, unlike the other lookup tables filled here, which
                ' start at 1.
                retorno = retorno +
                    "insert into venda_caixastatus (codigo,descricao) values (0,'ABERTO') "

            Case 173

                retorno = retorno +
                    "insert into venda_caixastatus (codigo,descricao) values (1,'FECHADO') "

            Case 174

                ' Codes 1 to 6 for venda_pagtogrupo. Codes 3 and 4 are the groups that steps 253
                ' and 254 test.
                retorno = retorno +
                    "insert into venda_pagtogrupo (codigo,descricao) values (1,'DINHEIRO') "

            Case 175

                retorno = retorno +
                    "insert into venda_pagtogrupo (codigo,descricao) values (2,'CHEQUE') "

            Case 176

                retorno = retorno +
                    "insert into venda_pagtogrupo (codigo,descricao) values (3,'CART O CR DITO') "

            Case 177

                retorno = retorno +
                    "insert into venda_pagtogrupo (codigo,descricao) values (4,'CART O D BITO') "

            Case 178

                retorno = retorno +
                    "insert into venda_pagtogrupo (codigo,descricao) values (5,'OUTROS') "

            Case 179

                retorno = retorno +
                    "insert into venda_pagtogrupo (codigo,descricao) values (6,'FUNCION RIO') "

            Case 180

                ' These six codes are the only values pedido_cabec.cod_vendatipo can hold. Codes 1
                ' to 3 have tipovenda 1, and 4 to 6 have tipovenda 0.
                retorno = retorno +
                    "insert into venda_tipo (codigo,descricao,tipovenda,tipoes) values (1,'VENDA',1,1) "

            Case 181

                retorno = retorno +
                    "insert into venda_tipo (codigo,descricao,tipovenda,tipoes) values (2,'TROCA',1,1) "

            Case 182

                retorno = retorno +
                    "insert into venda_tipo (codigo,descricao,tipovenda,tipoes) values (3,'DEVOLU  O',1,1) "

            Case 183

                retorno = retorno +
                    "insert into venda_tipo (codigo,descricao,tipovenda,tipoes) values (4,'SANGRIA',0,2) "

            Case 184

                retorno = retorno +
                    "insert into venda_tipo (codigo,descricao,tipovenda,tipoes) values (5,'RECEBIMENTO',0,1) "

            Case 185

                retorno = retorno +
                    "insert into venda_tipo (codigo,descricao,tipovenda,tipoes) values (6,'PAGAMENTO',0,2) "

            Case 186

                ' Codes 1 to 4 for banca_status. banca_cabec.status has no foreign key to this
                ' table.
                retorno = retorno +
                    "insert into banca_status (codigo,descricao) values (1,'PENDENTE') "

            Case 187

                retorno = retorno +
                    "insert into banca_status (codigo,descricao) values (2,'AGUARDANDO') "

            Case 188

                retorno = retorno +
                    "insert into banca_status (codigo,descricao) values (3,'APROVADO') "

            Case 189

                retorno = retorno +
                    "insert into banca_status (codigo,descricao) values (4,'REPROVADO') "

            Case 190

                ' First of the later changes. Steps 190 to 193 create pr_status and fill codes 1
                ' to 3.
                retorno = retorno + "create table pr_status "
                retorno = retorno + "( "
                retorno = retorno + "codigo       int primary key, "
                retorno = retorno + "descricao    varchar(10) "
                retorno = retorno + ") "

            Case 191

                retorno = retorno +
                    "insert into pr_status (codigo,descricao) values (1,'PENDENTE') "

            Case 192

                retorno = retorno +
                    "insert into pr_status (codigo,descricao) values (2,'AUTORIZADO') "

            Case 193

                retorno = retorno +
                    "insert into pr_status (codigo,descricao) values (3,'CANCELADO') "

            Case 194

                ' pr_tipo gets codes 1 and 2 in steps 195 and 196.
                retorno = retorno + "create table pr_tipo "
                retorno = retorno + "( "
                retorno = retorno + "codigo       int primary key, "
                retorno = retorno + "descricao    varchar(20) "
                retorno = retorno + ") "

            Case 195

                retorno = retorno +
                    "insert into pr_tipo (codigo,descricao) values (1,'MARCA/CATEGORIA') "

            Case 196

                retorno = retorno +
                    "insert into pr_tipo (codigo,descricao) values (2,'LISTA DE PRODUTOS') "

            Case 197

                ' cod_status and cod_tipo are plain ints with no foreign key to pr_status or
                ' pr_tipo.
                retorno = retorno + "create table pr_cabec "
                retorno = retorno + "( "
                retorno = retorno + "codigo       int primary key, "
                retorno = retorno + "descricao    varchar(30), "
                retorno = retorno + "dtcriacao    smalldatetime, "
                retorno = retorno + "cod_usuario  int, "
                retorno = retorno + "dtinicio     smalldatetime, "
                retorno = retorno + "dtfinal      smalldatetime, "
                retorno = retorno + "cod_status   int, "
                retorno = retorno + "cod_tipo     int "
                retorno = retorno + ") "

            Case 198

                ' Two tables in one batch, pr_itens and pr_modelos. The tabs in the pr_modelos
                ' pieces are whitespace to SQL Server.
                retorno = retorno + "create table pr_itens "
                retorno = retorno + "( "
                retorno = retorno + "codigo        int primary key, "
                retorno = retorno + "cod_cabec     int, "
                retorno = retorno + "cod_marca     int, "
                retorno = retorno + "cod_categoria int, "
                retorno = retorno + "desconto      decimal(6,2), "
                retorno = retorno + "ordem         int "
                retorno = retorno + ") "
                retorno = retorno + "create table pr_modelos "
                retorno = retorno + "( "
                retorno = retorno + "codigo        int primary key, "
                retorno = retorno + "cod_cabec     int, "
                retorno = retorno + "cod_modelo    int, "
                retorno = retorno + "precopadrao   decimal(10,2)," + vbTab + " "
                retorno = retorno + "desconto_v" + vbTab + "   decimal(10,2), "
                retorno = retorno + "precoliquido  decimal(10,2) "
                retorno = retorno + ") "

            Case 199

                ' Same date columns as pr_cabec, plus vlminimo. Steps 345 and 346 add cod_marca
                ' and cod_categoria later.
                retorno = retorno + "create table pr_cabecbrinde "
                retorno = retorno + "( "
                retorno = retorno + "codigo       int primary key, "
                retorno = retorno + "descricao    varchar(30), "
                retorno = retorno + "dtcriacao    smalldatetime, "
                retorno = retorno + "cod_usuario  int, "
                retorno = retorno + "dtinicio     smalldatetime, "
                retorno = retorno + "dtfinal      smalldatetime, "
                retorno = retorno + "vlminimo     decimal(10,2), "
                retorno = retorno + "cod_status   int "
                retorno = retorno + ") "

            Case 200

                retorno = retorno + "create table pr_modelosbrinde "
                retorno = retorno + "( "
                retorno = retorno + "codigo        int primary key, "
                retorno = retorno + "cod_cabec     int, "
                retorno = retorno + "cod_modelo    int, "
                retorno = retorno + "precopadrao   decimal(10,2)," + vbTab + " "
                retorno = retorno + "desconto_v" + vbTab + "   decimal(10,2), "
                retorno = retorno + "precoliquido  decimal(10,2) "
                retorno = retorno + ") "

            Case 201

                ' Adding a column with a default does not fill rows that already exist; they get
                ' NULL. Step 202 therefore sets brinde to 0 for them. In a fresh build pedido_item
                ' is empty, and the update changes nothing.
                retorno = retorno +
                    "alter table pedido_item add brinde bit default 0 "

            Case 202

                retorno = retorno +
                    "update pedido_item set brinde=0 "

            Case 203

                ' Same add-then-fill pair as steps 201 and 202. Here parametros holds the row from
                ' step 117, so step 204 is what gives that row the value 1.
                retorno = retorno +
                    "alter table parametros add fechacaixaliberado bit default 1 "

            Case 204

                retorno = retorno +
                    "update parametros set fechacaixaliberado=1  "

            Case 205

                ' Step 206 fills the single parametros row, which the default alone would leave
                ' NULL.
                retorno = retorno +
                    "alter table parametros add tipocomanda int default 0 "

            Case 206

                retorno = retorno +
                    "update parametros set tipocomanda=0 "

            Case 207
                ' Closes the changes for 5.60 by setting both version columns of the single
                ' parametros row.
                retorno = retorno +
                    "update parametros set versao='5.60',versao_servidor='5.60' "

            Case 208

                ' The drop succeeds because diavale was created without a default. A column added
                ' with "default" has a constraint bound to it, and that constraint must be dropped
                ' before the column can be.
                retorno = retorno +
                    "alter table parametros drop column diavale "

            Case 209

                retorno = retorno +
                    "alter table venda_cabec add dtcancela date "

            Case 210

                ' Copies data into dtcancela for rows with cod_status 3. In a fresh build
                ' venda_cabec is empty, so no rows change. Step 212 does the same for hrcancela
                ' from hora.
                retorno = retorno +
                    "update venda_cabec set dtcancela=data where cod_status=3 "

            Case 211

                retorno = retorno +
                    "alter table venda_cabec add hrcancela varchar(08) "

            Case 212

                retorno = retorno +
                    "update venda_cabec set hrcancela=hora where cod_status=3 "

            Case 213

                ' Step 214 fills motivocancela for rows that existed before it, and step 216 does
                ' the same on pedido_cabec.
                retorno = retorno +
                    "alter table venda_cabec add motivocancela varchar(50) default '' "

            Case 214

                retorno = retorno +
                    "update venda_cabec set motivocancela='' "

            Case 215

                retorno = retorno +
                    "alter table pedido_cabec add motivocancela varchar(50) default '' "

            Case 216

                retorno = retorno +
                    "update pedido_cabec set motivocancela='' "

            Case 217

                ' Steps 217 to 234 add loja columns in add-then-fill pairs. No step inserts a loja
                ' row, so in a fresh build each fill updates nothing, and only the defaults apply
                ' to rows inserted later.
                retorno = retorno +
                    "alter table loja add tamanhomotivovendaex int default 0 "

            Case 218

                retorno = retorno +
                    "update loja set tamanhomotivovendaex=0 "

            Case 219

                retorno = retorno +
                    "alter table loja add tamanhomotivo int default 0 "

            Case 220

                retorno = retorno +
                    "update loja set tamanhomotivo=0 "

            Case 221

                retorno = retorno +
                    "alter table loja add ClienteTroca int default 1 "

            Case 222

                retorno = retorno +
                    "update loja set ClienteTroca=1 "

            Case 223

                retorno = retorno +
                    "alter table loja add DescontoValeAutomatico decimal(10,2) default 0 "

            Case 224

                retorno = retorno +
                    "update loja set DescontoValeAutomatico=0 "

            Case 225

                retorno = retorno +
                    "alter table loja add DescontoValeAutomaticoPromo int default 1 "

            Case 226

                retorno = retorno +
                    "update loja set DescontoValeAutomaticoPromo=1 "

            Case 227

                retorno = retorno +
                    "alter table loja add OrdemImpressaoCupom int default 1 "

            Case 228

                retorno = retorno +
                    "update loja set OrdemImpressaoCupom=1 "

            Case 229

                retorno = retorno +
                    "alter table loja add AlteraPrecoTroca int default 1 "

            Case 230

                retorno = retorno +
                    "update loja set AlteraPrecoTroca=1 "

            Case 231

                retorno = retorno +
                    "alter table loja add ObsPedidoVenda varchar(200) default '' "

            Case 232

                retorno = retorno +
                    "update loja set ObsPedidoVenda='' "

            Case 233

                retorno = retorno +
                    "alter table loja add UsarCodigoEAN int default 1 "

            Case 234

                retorno = retorno +
                    "update loja set UsarCodigoEAN=1 "

            Case 235

                ' codEAN gets no default and no fill step, so produto rows keep NULL until
                ' something writes it.
                retorno = retorno +
                    "alter table produto add codEAN varchar(13) "

            Case 236

                ' Nullable, with no default or fill step.
                retorno = retorno +
                    "alter table venda_cabec add cod_funcionario int "

            Case 237

                retorno = retorno +
                    "alter table loja add deposito bit default 0 "

            Case 238

                retorno = retorno +
                    "update loja set deposito=0 "

            Case 239

                ' Widens cor_aux from 20 to 100 characters. Widening keeps every stored value as
                ' it was.
                retorno = retorno +
                    "alter table modelo_cor alter column cor_aux varchar(100) "

            Case 240

                retorno = retorno +
                    "alter table parametros add usarteclado int default 0 "

            Case 241

                retorno = retorno +
                    "update parametros set usarteclado=0 "

            Case 242

                ' Closes the changes for 5.70.
                retorno = retorno +
                    "update parametros set versao='5.70',versao_servidor='5.70' "

            Case 243

                ' Step 244 sets the single parametros row to 0, and step 245 moves the version to
                ' 5.75.
                retorno = retorno +
                    "alter table parametros add LojaMovEstoque int default 0 "

            Case 244

                retorno = retorno +
                    "update parametros set LojaMovEstoque=0 "

            Case 245

                retorno = retorno +
                    "update parametros set versao='5.75',versao_servidor='5.75' "

            Case 246

                ' Widens codproprio from 13 to 15 characters. Step 289 widens it again, to 16.
                retorno = retorno +
                    "alter table produto alter column codproprio varchar(15) "

            Case 247

                retorno = retorno +
                    "update parametros set versao='5.80',versao_servidor='5.80' "

            Case 248

                ' Follows step 247 directly, so a fresh build passes from 5.80 to 5.90 with no
                ' change in between.
                retorno = retorno +
                    "update parametros set versao='5.90',versao_servidor='5.90' "

            Case 249

                ' Option 115 of guia 20, for tipomaquina 3, 4 and 5 in steps 249 to 251.
                ' tipoacesso 5 is scaled to 50 at step 365.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,115,3,5) "

            Case 250

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,115,4,5) "

            Case 251

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,115,5,5) "

            Case 252

                retorno = retorno +
                    "alter table venda_pagto add solicitaNSU bit default 0 "

            Case 253

                ' Sets 1 for groups 3 and 4, and step 254 sets 0 for every other group. A row
                ' whose cod_grupo is NULL matches neither WHERE clause, because comparisons with
                ' NULL are never true, so it keeps NULL.
                retorno = retorno +
                    "update venda_pagto set solicitaNSU=1 where cod_grupo=3 or cod_grupo=4 "

            Case 254

                retorno = retorno +
                    "update venda_pagto set solicitaNSU=0 where cod_grupo<>3 and cod_grupo<>4 "

            Case 255

                ' Closes the changes for 5.91.
                retorno = retorno +
                    "update parametros set versao='5.91',versao_servidor='5.91' "

            Case 256

                ' Steps 256 and 257 add nullable ints with no default or fill step.
                retorno = retorno +
                    "alter table pedido_cabec add cod_sacolagerou int "

            Case 257

                retorno = retorno +
                    "alter table pedido_cabec add cod_sacolaefetivou int "

            Case 258

                ' Option 150 of guia 10 for tipomaquina 3 to 5, with tipoacesso 0, which step 365
                ' leaves at 0.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,150,3,0) "

            Case 259

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,150,4,0) "

            Case 260

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (10,150,5,0) "

            Case 261

                retorno = retorno +
                    "alter table loja add ObsSacolaCliente varchar(200) default '' "

            Case 262

                retorno = retorno +
                    "update loja set ObsSacolaCliente='' "

            Case 263

                retorno = retorno +
                    "alter table loja add ImpressaoGerencial bit default 0 "

            Case 264

                retorno = retorno +
                    "update loja set ImpressaoGerencial=0 "

            Case 265

                ' Closes the changes for 6.00.
                retorno = retorno +
                    "update parametros set versao='6.00',versao_servidor='6.00' "

            Case 266

                ' Step 267 fills pagocashback for sales that existed before it.
                retorno = retorno +
                    "alter table venda_cabec add pagocashback int default 0 "

            Case 267

                retorno = retorno +
                    "update venda_cabec set pagocashback=0 "

            Case 268

                ' New loja rows get 60 here unless the insert names the column.
                retorno = retorno +
                    "alter table loja add QtdDiasRelatorio int default 60 "

            Case 269

                retorno = retorno +
                    "update loja set QtdDiasRelatorio=60 "

            Case 270

                retorno = retorno +
                    "update parametros set versao='6.10',versao_servidor='6.10' "

            Case 271

                retorno = retorno +
                    "update parametros set versao='6.20',versao_servidor='6.20' "

            Case 272

                ' Option 117 for tipomaquina 3 to 5. Like steps 249 to 251, these use the scale
                ' from before step 365.
                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,117,3,5) "

            Case 273

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,117,4,5) "

            Case 274

                retorno = retorno +
                    "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (20,117,5,5) "

            Case 275

                ' cod_usuario on pedido_cabec is nullable, with no default or fill step.
                retorno = retorno +
                   "alter table pedido_cabec add cod_usuario int "

            Case 276

                retorno = retorno +
                    "update parametros set versao='6.30',versao_servidor='6.30' "

            Case 277

                retorno = retorno +
                    "update parametros set versao='6.35',versao_servidor='6.35' "

            Case 278

                retorno = retorno +
                    "alter table venda_pagto add cod_adm int "

            Case 279

                ' cod_adm becomes 1 where cod_tef holds text and 0 where it equals ''. SQL Server
                ' ignores trailing spaces when comparing, so a cod_tef of only spaces counts as
                ' ''. Rows with a NULL cod_tef match neither step and keep NULL.
                retorno = retorno +
                    "update venda_pagto set cod_adm=1 where cod_tef<>'' "

            Case 280

                retorno = retorno +
                    "update venda_pagto set cod_adm=0 where cod_tef='' "

            Case 281

                retorno = retorno +
                    "update parametros set versao='6.36',versao_servidor='6.36' "

            Case 282

                retorno = retorno +
                    "alter table venda_pagto add cod_sistematef int "

            Case 283

                ' Sets 0 on every row first, so rows that steps 284 and 285 do not match end with
                ' 0 rather than NULL. For example, a row with cod_adm 1 goes to 0 here and then to
                ' 1 at step 284.
                retorno = retorno +
                    "update venda_pagto set cod_sistematef=0 "

            Case 284

                retorno = retorno +
                    "update venda_pagto set cod_sistematef=1 where cod_adm=1 "

            Case 285

                retorno = retorno +
                    "update venda_pagto set cod_sistematef=4 where cod_adm=4 "

            Case 286
                ' Step 287 fills the new column for any loja rows that existed before it.
                retorno = retorno +
                    "alter table loja add AlteracaoPrecoFechaCaixa int default 1 "

            Case 287

                retorno = retorno +
                    "update loja set AlteracaoPrecoFechaCaixa=1 "

            Case 288

                ' Closes the changes for 6.40.
                retorno = retorno +
                    "update parametros set versao='6.40',versao_servidor='6.40' "

            Case 289

                ' Widens codproprio to 16 characters, the width step 290 gives
                ' pedido_item.codigo_digitado.
                retorno = retorno +
                    "alter table produto alter column codproprio varchar(16) "

            Case 290

                retorno = retorno +
                    "alter table pedido_item alter column codigo_digitado varchar(16) "

            Case 291

                ' Step 292 sets the parametros row to 0, the same value as the default.
                retorno = retorno +
                    "alter table parametros add cdetqdiferenciada bit default 0 "

            Case 292

                retorno = retorno +
                    "update parametros set cdetqdiferenciada=0 "

            Case 293

                ' Each of steps 293 to 298 inserts its row only when acesso_botao has no row with
                ' that guia, opcao and botao. A run against a database that already holds the row
                ' adds no duplicate. tipoacesso 5 becomes 50 at step 366.
                retorno = retorno +
                    "IF not EXISTS (SELECT guia FROM acesso_botao WHERE guia=30 and opcao=10 and botao=20) insert into acesso_botao (guia,opcao,botao,tipoacesso) values (30,10,20,5) "

            Case 294

                retorno = retorno +
                    "IF not EXISTS (SELECT guia FROM acesso_botao WHERE guia=30 and opcao=10 and botao=30) insert into acesso_botao (guia,opcao,botao,tipoacesso) values (30,10,30,5) "

            Case 295

                retorno = retorno +
                    "IF not EXISTS (SELECT guia FROM acesso_botao WHERE guia=30 and opcao=10 and botao=40) insert into acesso_botao (guia,opcao,botao,tipoacesso) values (30,10,40,5) "

            Case 296

                retorno = retorno +
                    "IF not EXISTS (SELECT guia FROM acesso_botao WHERE guia=30 and opcao=10 and botao=50) insert into acesso_botao (guia,opcao,botao,tipoacesso) values (30,10,50,5) "

            Case 297

                retorno = retorno +
                    "IF not EXISTS (SELECT guia FROM acesso_botao WHERE guia=30 and opcao=10 and botao=60) insert into acesso_botao (guia,opcao,botao,tipoacesso) values (30,10,60,5) "

            Case 298

                retorno = retorno +
                    "IF not EXISTS (SELECT guia FROM acesso_botao WHERE guia=30 and opcao=10 and botao=70) insert into acesso_botao (guia,opcao,botao,tipoacesso) values (30,10,70,5) "

            Case 299

                ' Steps 299 to 301 follow one another, so a fresh build passes from 6.45 to 7.00
                ' with no change in between.
                retorno = retorno +
                    "update parametros set versao='6.45',versao_servidor='6.45' "

            Case 300

                retorno = retorno +
                    "update parametros set versao='6.50',versao_servidor='6.50' "

            Case 301

                retorno = retorno +
                    "update parametros set versao='7.00',versao_servidor='7.00' "

            Case 302

                ' Steps 302 and 303 add the same nullable column to pedido_cabec and venda_cabec.
                retorno = retorno +
                    "alter table pedido_cabec add cod_usuariodesconto int "

            Case 303

                retorno = retorno +
                    "alter table venda_cabec add cod_usuariodesconto int "

            Case 304

                retorno = retorno +
                    "alter table pedido_cabec add cod_respositorisattroca int "

            Case 305

                ' 44 characters wide, like sat_chaveacesso in venda_cabec. Step 306 fills existing
                ' rows with ''.
                retorno = retorno +
                    "alter table pedido_cabec add sat_chaveacesstroca varchar(44) default '' "

            Case 306

                retorno = retorno +
                    "update pedido_cabec set sat_chaveacesstroca='' "

            Case 307

                retorno = retorno +
                    "alter table venda_cabec add cod_respositorisattroca int "

            Case 308

                ' Step 309 gives the single parametros row the value 0.
                retorno = retorno +
                    "alter table parametros add solicitar_chave_sat_troca bit default 0 "

            Case 309

                retorno = retorno +
                    "update parametros set solicitar_chave_sat_troca=0 "

            Case 310

                retorno = retorno +
                    "update parametros set versao='7.10',versao_servidor='7.10' "

            Case 311

                ' Steps 310 and 311 move the version to 7.10 and then to 7.20.
                retorno = retorno +
                    "update parametros set versao='7.20',versao_servidor='7.20' "

            Case 312

                ' Steps 312 to 319 add four atacado columns to loja, each followed by its fill
                ' step.
                retorno = retorno +
                    "alter table loja add atacado_usar bit default 0 "

            Case 313

                retorno = retorno +
                    "update loja set atacado_usar=0 "

            Case 314

                retorno = retorno +
                    "alter table loja add atacado_vlminimo decimal(10,2) default 0 "

            Case 315

                retorno = retorno +
                    "update loja set atacado_vlminimo=0 "

            Case 316

                retorno = retorno +
                    "alter table loja add atacado_qtdminimo int default 0 "

            Case 317

                retorno = retorno +
                    "update loja set atacado_qtdminimo=0 "

            Case 318

                retorno = retorno +
                    "alter table loja add atacado_desconto bit default 0 "

            Case 319

                retorno = retorno +
                    "update loja set atacado_desconto=0 "

            Case 320

                ' Step 321 fills precoatacado with 0 for existing modelo_cor rows.
                retorno = retorno +
                    "alter table modelo_cor add precoatacado decimal(10,2) default 0 "

            Case 321

                retorno = retorno +
                    "update modelo_cor set precoatacado=0 "

            Case 322

                ' Steps 322 to 329 add usouatacado to venda_cabec, venda_item, pedido_cabec and
                ' pedido_item, each followed by a fill that sets 0.
                retorno = retorno +
                    "alter table venda_cabec add usouatacado bit default 0  "

            Case 323

                retorno = retorno +
                    "update venda_cabec set usouatacado=0 "

            Case 324

                retorno = retorno +
                    "alter table venda_item add usouatacado bit default 0  "

            Case 325

                retorno = retorno +
                    "update venda_item set usouatacado=0 "

            Case 326

                retorno = retorno +
                    "alter table pedido_cabec add usouatacado bit default 0  "

            Case 327

                retorno = retorno +
                    "update pedido_cabec set usouatacado=0 "

            Case 328

                retorno = retorno +
                    "alter table pedido_item add usouatacado bit default 0  "

            Case 329

                retorno = retorno +
                    "update pedido_item set usouatacado=0 "

            Case 330

                ' Steps 330 to 333 add diretorio_raiz and letra_raiz to loja, with fills of 0 and
                ' ''.
                retorno = retorno +
                    "alter table loja add diretorio_raiz int default 0 "

            Case 331

                retorno = retorno +
                    "update loja set diretorio_raiz=0 "

            Case 332

                retorno = retorno +
                    "alter table loja add letra_raiz varchar(01) default '' "

            Case 333

                retorno = retorno +
                    "update loja set letra_raiz='' "

            Case 334

                ' Closes the changes for 7.30.
                retorno = retorno +
                    "update parametros set versao='7.30',versao_servidor='7.30' "

            Case 335

                ' cod_modelocor is the primary key, so each modelo_cor has at most one row here,
                ' holding one link of up to 750 characters. No foreign key ties it to modelo_cor.
                retorno = retorno + "create   table modelo_cor_fotos "
                retorno = retorno + "( "
                retorno = retorno + "cod_modelocor   int primary key, "
                retorno = retorno + "linkimg01       varchar(750) "
                retorno = retorno + ") "

            Case 336

                retorno = retorno +
                    "alter table loja add exibirfotopdv bit default 0 "

            Case 337

                retorno = retorno +
                    "update loja set exibirfotopdv=0 "

            Case 338

                ' Step 339 fills the new column for any loja rows that existed before it.
                retorno = retorno +
                    "alter table loja add qtddiasmovimentocaixa int default 0 "

            Case 339

                retorno = retorno +
                    "update loja set qtddiasmovimentocaixa=0 "

            Case 340

                ' Closes the changes for 8.00.
                retorno = retorno +
                    "update parametros set versao='8.00',versao_servidor='8.00' "

            Case 341

                ' Steps 341 to 344 add atacado_combo and atacado_multiplos to loja, each followed
                ' by its fill.
                retorno = retorno +
                    "alter table loja add atacado_combo bit default 0 "

            Case 342

                retorno = retorno +
                    "update loja set atacado_combo=0 "

            Case 343

                retorno = retorno +
                    "alter table loja add atacado_multiplos bit default 0 "

            Case 344

                retorno = retorno +
                    "update loja set atacado_multiplos=0 "

            Case 345

                ' Steps 345 and 346 add cod_marca and cod_categoria to pr_cabecbrinde, with no
                ' default and no fill.
                retorno = retorno +
                    "alter table pr_cabecbrinde add cod_marca int "

            Case 346

                retorno = retorno +
                    "alter table pr_cabecbrinde add cod_categoria int "

            Case 347

                retorno = retorno +
                    "update parametros set versao='8.10',versao_servidor='8.10' "

            Case 348

                retorno = retorno +
                    "update parametros set versao='8.15',versao_servidor='8.15' "

            Case 349

                ' Steps 349 to 352 add cod_pedidomp to pedido_cabec and venda_cabec, with fills of
                ' 0.
                retorno = retorno +
                    "alter table pedido_cabec add cod_pedidomp int default 0 "

            Case 350

                retorno = retorno +
                    "update pedido_cabec set cod_pedidomp=0 "

            Case 351

                retorno = retorno +
                    "alter table venda_cabec add cod_pedidomp int default 0 "

            Case 352

                retorno = retorno +
                    "update venda_cabec set cod_pedidomp=0 "

            Case 353

                ' Steps 353 to 362 move usuario_tipo to codes ten times larger. This step first
                ' writes each code into its own descricao as text, so code 3 gets descricao '3'.
                retorno = retorno +
                    "update usuario_tipo set descricao=codigo "

            Case 354

                ' Codes 10 to 70 repeat the seven types at ten times the old code. They must be
                ' inserted before step 362 removes codes 1 to 7.
                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (10,'ADMINISTRADOR MASTER') "

            Case 355

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (20,'ADMINISTRADOR') "

            Case 356

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (30,'RETAGUARDA') "

            Case 357

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (40,'SUPERVISOR DE LOJA') "

            Case 358

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (50,'GERENTE DE LOJA') "

            Case 359

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (60,'CAIXA DE LOJA') "

            Case 360

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (70,'PDV DE LOJA') "

            Case 361

                ' Moves every user to the new code, for example cod_tipo 6 to 60, before step 362
                ' deletes the old codes. A fresh build has no usuario rows, so nothing changes. A
                ' second run would multiply again, giving 600.
                retorno = retorno +
                    "update usuario set cod_tipo=cod_tipo * 10  "

            Case 362

                ' Removes only codes 1 to 7. Codes 10 to 70 from steps 354 to 360 stay.
                retorno = retorno +
                    "delete from usuario_tipo where codigo <= 7 "

            Case 363

                ' Codes 54 and 56 fall between 50 and 60 in the new numbering.
                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (54,'SUBGERENTE DE LOJA') "

            Case 364

                retorno = retorno +
                    "insert into usuario_tipo (codigo,descricao) values (56,'LIDER DE CAIXA') "

            Case 365

                ' Multiplies every tipoacesso in acesso_opcoes by 10. Rows from steps 49 to 105
                ' and 249 to 274 move from 5 to 50, 6 to 60 and 4 to 40, and 0 stays 0. Rows
                ' inserted after this step must already use the new scale.
                retorno = retorno +
                    "update acesso_opcoes set tipoacesso=tipoacesso * 10 "

            Case 366

                ' Same scaling for acesso_botao, covering the rows from steps 106 to 111 and 293
                ' to 298.
                retorno = retorno +
                    "update acesso_botao set tipoacesso=tipoacesso * 10 "

            Case 367

                ' Steps 367 to 370 add codigocashgerado and primeirode2pedidos to venda_cabec,
                ' with fills of 0.
                retorno = retorno +
                    "alter table venda_cabec add codigocashgerado int default 0 "

            Case 368

                retorno = retorno +
                    "update venda_cabec set codigocashgerado=0 "

            Case 369

                retorno = retorno +
                    "alter table venda_cabec add primeirode2pedidos int default 0 "

            Case 370

                retorno = retorno +
                    "update venda_cabec set primeirode2pedidos=0 "

            Case 371

                ' Must run before steps 372 and 373, whose foreign keys reference pr_combocabec.
                retorno = retorno + "create table pr_combocabec "
                retorno = retorno + "( "
                retorno = retorno + "codigo       int primary key, "
                retorno = retorno + "descricao    varchar(50), "
                retorno = retorno + "cod_tipo     int, "
                retorno = retorno + "qtd          int, "
                retorno = retorno + "valortotal   decimal(10,2), "
                retorno = retorno + ") "

            Case 372

                retorno = retorno + "create table pr_combolista "
                retorno = retorno + "( "
                retorno = retorno + "codigo       int primary key, "
                ' A list row must belong to an existing pr_combocabec row.
                retorno = retorno + "cod_cabec    int references pr_combocabec(codigo), "
                retorno = retorno + "descricao    varchar(15), "
                retorno = retorno + "valorlista   decimal(10,2), "
                retorno = retorno + ") "

            Case 373

                retorno = retorno + "create table pr_combomodelos "
                retorno = retorno + "( "
                retorno = retorno + "codigo        int primary key, "
                ' References both pr_combocabec and pr_combolista, so steps 371 and 372 must run
                ' first.
                retorno = retorno + "cod_cabec     int references pr_combocabec(codigo), "
                retorno = retorno + "cod_lista     int references pr_combolista(codigo), "
                retorno = retorno + "cod_modelo    int "
                retorno = retorno + ") "

            Case 374

                ' Step 375 fills IDCombo with 0 for pedido_item rows that existed before it.
                retorno = retorno +
                    "alter table pedido_item add IDCombo int default 0 "

            Case 375

                retorno = retorno +
                    "update pedido_item set IDCombo=0 "

            Case 376

                ' Guarded like steps 293 to 298, but it runs after step 366, so it writes
                ' tipoacesso 50 directly. Step 366 does not run again to scale it.
                retorno = retorno +
                    "IF not EXISTS (SELECT guia FROM acesso_botao WHERE guia=30 and opcao=10 and botao=80) insert into acesso_botao (guia,opcao,botao,tipoacesso) values (30,10,80,50) "

            Case 377

                ' Steps 377 and 378 move the version to 8.50 and then to 8.60.
                retorno = retorno +
                    "update parametros set versao='8.50',versao_servidor='8.50' "

            Case 378

                retorno = retorno +
                    "update parametros set versao='8.60',versao_servidor='8.60' "

            Case 379

                ' Steps 379 to 386 add NFe flags and a note number to pedido_cabec and
                ' venda_cabec, and a letter flag to parametros, each followed by its fill.
                retorno = retorno +
                    "alter table pedido_cabec add nfe_entradaemitida bit default 0 "

            Case 380

                retorno = retorno +
                    "update pedido_cabec set nfe_entradaemitida=0 "

            Case 381

                retorno = retorno +
                    "alter table venda_cabec add nfe_cuponadaemitida bit default 0 "

            Case 382

                retorno = retorno +
                    "update venda_cabec set nfe_cuponadaemitida=0 "

            Case 383

                retorno = retorno +
                    "alter table parametros add existe_nfependente varchar(01) "

            Case 384

                retorno = retorno +
                    "update parametros set existe_nfependente='N' "

            Case 385

                retorno = retorno +
                    "alter table pedido_cabec add nfe_codigonota int default 0 "

            Case 386

                retorno = retorno +
                    "update pedido_cabec set nfe_codigonota=0 "

            Case 387

                ' An unguarded insert after step 366, with tipoacesso 40 already on the new scale.
                retorno = retorno +
                    "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (10,120,110,40) "

            Case 388

                ' Step 389 sets the single parametros row to 'N'.
                retorno = retorno +
                    "alter table parametros add imprimirpedidoauto varchar(01) "

            Case 389

                retorno = retorno +
                    "update parametros set imprimirpedidoauto='N' "

            Case 390

                retorno = retorno +
                    "update parametros set versao='8.70',versao_servidor='8.70' "

            Case 391

                ' This piece ends without a trailing space, which works because it is the whole
                ' text of the step.
                retorno = retorno +
                    "alter table loja add NFCeDetalhada bit default 0"

            Case 392

                retorno = retorno +
                    "update loja set NFCeDetalhada=0"

            Case 393

                ' A multi-line string literal, whose line breaks and indentation reach SQL Server
                ' as whitespace. It assigns retorno instead of appending, which gives the same
                ' text because retorno is still empty here.
                retorno = "
                create table nfce_emissor
                ( 
                 codigo                int identity(1,1) primary key,
                 caixaestacao          varchar(05),
                 cod_regime            int,
                 razaonfe              varchar(60),
                 cnpj                  varchar(18),
                 ie                    varchar(20),
                 cep                   varchar(09),
                 tipologradouro        varchar(10),
                 logradouro            varchar(60),
                 numero                varchar(10),
                 complemento           varchar(20),
                 bairro                varchar(40),
                 cidade                varchar(40),
                 estado                varchar(02),
                 cidadeibge            int,
                 idcsc                 varchar(10),
                 csc                   varchar(50),
                 linkqrcode            varchar(200),
                 ibgeUF                int,
                 dadosPFX              varchar(max),
                 senhaPFX              varchar(50),
                 validadePFX           smalldatetime,
                 icms_cst              varchar(03),
                 icms_aliquota         decimal(10,2),
                 pis_cst               varchar(03),
                 pis_aliquota          decimal(10,2),
                 cofins_cst            varchar(03),
                 cofins_aliquota       decimal(10,2),
                 cfop                  varchar(04),
                 icms_cstST            varchar(03),
                 icms_aliquotaST       decimal(10,2),
                 pis_cstST             varchar(03),
                 pis_aliquotaST        decimal(10,2),
                 cofins_cstST          varchar(03),
                 cofins_aliquotaST     decimal(10,2),
                 cfopST                varchar(04),
                 obsSAT                varchar(500),
                 arquivoINI            varchar(max)
                 )
                "

            Case 394

                ' A single-line statement creating nfce_controle with an identity key.
                retorno = retorno + "create table nfce_controle (codigo int identity(1,1) primary key,cnpjesquema varchar(18),ultimanota int,serie int)"

            Case 395

                ' Steps 395 to 397 add cnpjemissor, nfcenumero and nfceserie to venda_cabec. Steps
                ' 398 to 400 fill them for existing sales.
                retorno = retorno + "alter table venda_cabec add cnpjemissor varchar(18) default ''"

            Case 396

                retorno = retorno + "alter table venda_cabec add nfcenumero int default 0"

            Case 397

                retorno = retorno + "alter table venda_cabec add nfceserie int default 0"

            Case 398

                retorno = retorno + "update venda_cabec set cnpjemissor=''"

            Case 399

                retorno = retorno + "update venda_cabec set nfcenumero=0"

            Case 400

                retorno = retorno + "update venda_cabec set nfceserie=0"

            Case 401

                retorno = retorno + "update venda_cabec set cnpjemissor=''"

            Case 402

                retorno = retorno + "update venda_cabec set nfcenumero=0"

            Case 403

                retorno = retorno + "update venda_cabec set nfceserie=0"

            Case 404

                ' Steps 404 to 406 add nullable columns with no default or fill step.
                retorno = retorno + "alter table pedido_cabec add nfce_numeroerro int"

            Case 405

                retorno = retorno + "alter table pedido_cabec add nfce_serieerro int"

            Case 406

                retorno = retorno + "alter table pedido_cabec add nfce_emissorerro varchar(18)"

            Case 407

                ' Drops the column that step 157 set. It was created with no default, so no
                ' constraint blocks the drop.
                retorno = retorno + "alter table parametros drop column cancelamentointegrado"

            Case 408

                ' tipo is char(01), and valor defaults to 0 when an insert omits it.
                retorno = retorno + "create table nfce_canceladainutilizada (codigo int identity(1,1) primary key,tipo char(01),dtemissao smalldatetime,cnpjemissor varchar(18),nfcenumero int,nfceserie int,chaveacesso varchar(44),valor decimal(10,2) default 0)"

            Case 409

                ' Steps 409 and 410 add NFCeOffLine to loja and fill it with 0. Step 411 adds a
                ' nullable start time with no fill.
                retorno = retorno + "alter table loja add NFCeOffLine bit default 0"

            Case 410

                retorno = retorno + "update loja set NFCeOffLine=0"

            Case 411

                retorno = retorno + "alter table loja add NFCeOffLineInicio smalldatetime"

            Case 412

                ' Steps 412 to 414 each create one table in a single-line statement. Their codigo
                ' values come from identity.
                retorno = retorno + "create table nfce_limbo (codigo int identity(1,1) primary key,tipo char(01),dtemissao smalldatetime,cnpjemissor varchar(18),nfcenumero int,nfceserie int,chaveacesso varchar(44),chaveref varchar(44))"

            Case 413

                retorno = retorno + "create table nfce_offline (codigo int identity(1,1) primary key,dtemissao smalldatetime,cnpjemissor varchar(18),nfcenumero int,nfceserie int,chaveacesso varchar(44),xmlnfe varchar(max))"

            Case 414

                retorno = retorno + "create table nfce_offlineerro (codigo int identity(1,1) primary key,dtemissao smalldatetime,cnpjemissor varchar(18),nfcenumero int,nfceserie int,chaveacesso varchar(44),xorigem varchar(50),xmotivo varchar(200),xmlnfe varchar(max))"

            Case 415

                ' Closes the changes for 9.00.
                retorno = retorno + "update parametros set versao='9.00',versao_servidor='9.00' "

            Case 416

                ' cod_venda references venda_cabec from step 34, so every row must name an
                ' existing sale or be NULL.
                retorno = retorno + "create table venda_baixacrediario (codigo int identity(1,1) primary key,cod_venda int references venda_cabec(codigo),cod_parcela int)"

            Case 417

                ' Step 418 sets the single parametros row to 'N'.
                retorno = retorno + "alter table parametros add ticketparatroca varchar(01)"

            Case 418

                retorno = retorno + "update parametros set ticketparatroca='N'"

            Case 419

                ' Steps 419 and 420 add the same nullable column to pedido_cabec and venda_cabec.
                retorno = retorno + "alter table pedido_cabec add cod_usuariotroca int"

            Case 420

                retorno = retorno + "alter table venda_cabec add cod_usuariotroca int"

            Case 421

                ' Step 422 fills NFCeHomologacao with 0 for existing loja rows.
                retorno = retorno + "alter table loja add NFCeHomologacao bit default 0"

            Case 422

                retorno = retorno + "update loja set NFCeHomologacao=0"

            Case 423

                ' Closes the changes for 9.10.
                retorno = retorno + "update parametros set versao='9.10',versao_servidor='9.10' "

            Case 424

                ' Step 425 sets the single parametros row to 0.
                retorno = retorno + "alter table parametros add fase_reforma_tributaria int default 0"

            Case 425

                retorno = retorno + "update parametros set fase_reforma_tributaria=0"

            Case 426

                ' Adds a varchar(max) column with default '' to nfce_canceladainutilizada. No fill
                ' step follows, so rows that existed before this step keep NULL.
                retorno = retorno + "alter table nfce_canceladainutilizada add xmlsatcancela varchar(max) default ''"

            Case 427

                ' Closes the changes for 9.20.
                retorno = retorno + "update parametros set versao='9.20',versao_servidor='9.20' "

            Case 428

                ' Step 429 sets fracionado to 0 for existing unidade rows.
                retorno = retorno + "alter table unidade add fracionado bit default 0"

            Case 429

                retorno = retorno + "update unidade set fracionado = 0"

            Case 430

                ' Steps 430 to 432 split into three steps what the earlier add-with-default steps
                ' do in one. Step 430 adds prefixo with no default, 431 attaches a default under
                ' the fixed name DF_pedido_item_prefixo, and 432 fills existing rows. With a fixed
                ' name, a later step can drop the constraint by name. The unnamed defaults
                ' elsewhere get names generated by the server.
                retorno = retorno + "alter table pedido_item add prefixo varchar(12)"

            Case 431

                retorno = retorno + "ALTER TABLE pedido_item ADD CONSTRAINT DF_pedido_item_prefixo DEFAULT ('') FOR prefixo"

            Case 432

                retorno = retorno + "update pedido_item set prefixo=''"

            Case 433

                ' Last numbered step. A fresh build ends with versao and versao_servidor both at
                ' '9.40'.
                retorno = retorno + "update parametros set versao='9.40',versao_servidor='9.40' "

            Case Else

                ' Any number without a Case gives an empty string, which criar_tabelas_dalrenix
                ' skips.
                retorno = ""

        End Select

        ' The text of the step, or an empty string for a number that has no Case.
        Return retorno

    End Function

End Module
End Namespace
