' Serves exchange vouchers and discount approval requests, and builds the SQL text used to sync
' store data. The database functions each open their own connection from string_conexao for the
' given registro. The write paths (using a voucher, clearing print flags, registering a discount
' request) open the connection with abrir_cnSQL and bind every command to one transaction. They
' commit on success and roll back on any exception, so callers see either all changes or none. The
' read paths fill a DataTable through a SqlDataAdapter and report failure as a table with no
' columns instead of an exception. The montar_ functions only return strings; the caller runs them
' and must bind @ploja wherever the text names it.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Consumes the voucher whose codigo is wn_codigovaleusado and, when wn_valor is not zero,
    ''' issues a replacement voucher for that value, all in one transaction. The result is a one-row
    ''' table with the new voucher's numero, emission date and validity; numero is 0 when no
    ''' replacement was made. Any failure, including a voucher not in status 1, yields the same
    ''' table with its columns cleared, so the client tells success from failure by the column
    ''' count.
    ''' </summary>
    Public Function frmValeTroca_Usar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wc_cliente As String, ByVal wc_cpf As String, ByVal wn_valorusado As Single, ByVal wn_codigovaleusado As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tbRetorno As New DataTable("vale")
        'tratar no cliente
        tbRetorno.Columns.Add("numero", GetType(Integer))
        tbRetorno.Columns.Add("emissao", GetType(DateTime))
        tbRetorno.Columns.Add("validade", GetType(DateTime))

        ' dt_validade keeps the local machine's date unless a period type of 1, 2 or 3 is read
        ' later. A missing parameter row, or any other type, therefore returns today as the
        ' validity.
        Dim dt_validade As Date = Today
        Dim dt_base As Date = Today
        Dim wc_horaativa As String
        Dim wn_tipoperiodo As Integer = 0
        Dim wn_periodo As Integer = 0

        'VARIAVEIS
        Dim cm_base As New SqlCommand
        cm_base.Connection = cn
        ' Dates come from the database server's clock through this query, not from the machine
        ' running this code.
        cm_base.CommandText = "select getdate()"

        Dim cm_atualiza As New SqlCommand
        cm_atualiza.Connection = cn
        ' The cod_status=1 guard makes the update touch nothing for a voucher already used or in
        ' any other status. The zero row count is turned into an exception below, which rolls the
        ' whole call back.
        cm_atualiza.CommandText = "update valetroca set cod_status=2,dtutiliza=@pdtutiliza,valorusado=@pvalorusado,cod_lojauso=@pcod_lojauso where codigo=@pcodigo and cod_status=1"
        cm_atualiza.Parameters.Add("pdtutiliza", SqlDbType.Date)
        cm_atualiza.Parameters.Add("pvalorusado", SqlDbType.Decimal)
        cm_atualiza.Parameters.Add("pcod_lojauso", SqlDbType.Int)
        cm_atualiza.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_atualiza.Parameters("pvalorusado").Value = wn_valorusado
        cm_atualiza.Parameters("pcod_lojauso").Value = wn_loja
        cm_atualiza.Parameters("pcodigo").Value = wn_codigovaleusado

        Dim dr_ler As SqlDataReader

        Dim cm_parametros As New SqlCommand
        cm_parametros.Connection = cn
        ' Only the first row of valetrocaparametros is read; if the table is empty, both values
        ' stay 0.
        cm_parametros.CommandText = "select tipoperiodo,periodo from valetrocaparametros"

        Dim cm_insert As New SqlCommand
        cm_insert.Connection = cn
        ' numero is inserted as 0 and filled in by cm_codigoauxiliar once the identity is known;
        ' liberaimp and liberacomp start at 0. The trailing select makes ExecuteScalar on this
        ' batch return the new row's codigo.
        cm_insert.CommandText = "insert into valetroca (numero,cod_loja,cod_usuario,cod_status,dtemissao,valor,valorusado,dtvalidade,nomecliente,cpfcliente,liberaimp,liberacomp) " +
                                "values (@pnumero,@pcod_loja,@pcod_usuario,@pcod_status,@pdtemissao,@pvalor,@pvalorusado,@pdtvalidade,@pnomecliente,@pcpfcliente,0,0); select cast(scope_identity() as int)"
        cm_insert.Parameters.Add("pnumero", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_insert.Parameters.Add("pdtemissao", SqlDbType.Date)
        cm_insert.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm_insert.Parameters.Add("pvalorusado", SqlDbType.Decimal)
        cm_insert.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cm_insert.Parameters.Add("pnomecliente", SqlDbType.VarChar)
        cm_insert.Parameters.Add("pcpfcliente", SqlDbType.VarChar)
        cm_insert.Parameters("pnumero").Value = 0
        cm_insert.Parameters("pcod_loja").Value = wn_loja
        cm_insert.Parameters("pcod_usuario").Value = wn_usuario
        cm_insert.Parameters("pcod_status").Value = 1
        cm_insert.Parameters("pvalor").Value = wn_valor
        cm_insert.Parameters("pvalorusado").Value = 0
        cm_insert.Parameters("pnomecliente").Value = wc_cliente
        cm_insert.Parameters("pcpfcliente").Value = wc_cpf

        Dim cm_codigoauxiliar As New SqlCommand
        cm_codigoauxiliar.Connection = cn
        cm_codigoauxiliar.CommandText = "update valetroca set numero=@pnumero where codigo=@pcodigo"
        cm_codigoauxiliar.Parameters.Add("pnumero", SqlDbType.Int)
        cm_codigoauxiliar.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction
        Dim ln_ultimagerada As Integer = 0
        Dim ln_codigogerado As Integer = 0

        ' Opening and beginning the transaction sit in their own Try, so a failure here closes the
        ' connection without ever reaching a Rollback on a transaction that was not created.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' Every command must carry tr: SqlClient refuses to execute a command on a connection
            ' with a pending local transaction unless that transaction is assigned to it.
            cm_atualiza.Transaction = tr
            cm_base.Transaction = tr
            cm_parametros.Transaction = tr
            cm_insert.Transaction = tr
            cm_codigoauxiliar.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Columns.Clear()
            Return tbRetorno
        End Try


        Try
            dt_base = cm_base.ExecuteScalar
            wc_horaativa = strzeron(Hour(dt_base), 2) + ":" + strzeron(Minute(dt_base), 2)
            dt_base = data_sem_hora(dt_base)
            cm_atualiza.Parameters("pdtutiliza").Value = dt_base
            ' A zero count means no row had that codigo with status 1. Throwing sends control to
            ' the Catch, which rolls back and returns the column-less table.
            If cm_atualiza.ExecuteNonQuery() = 0 Then
                Throw New Exception("valetroca")
            End If

            'SE FOR COM VALOR, 
            'SERA PRECISO COLOCAR NA NOVA VALE TROCA
            If wn_valor <> 0 Then
                dr_ler = cm_parametros.ExecuteReader
                If dr_ler.Read Then
                    wn_tipoperiodo = dr_ler.GetInt32(0)
                    wn_periodo = dr_ler.GetInt32(1)
                End If
                dr_ler.Close()
                ' Type 1 counts periodo in days, 2 in months and 3 in years, all from the server
                ' date. With type 2 and periodo 3, the voucher expires three months after dt_base.
                ' AddMonths clamps to the last valid day, so a month-end base can land on a lower
                ' day number.
                Select Case wn_tipoperiodo
                    Case 1
                        dt_validade = dt_base.AddDays(wn_periodo)
                    Case 2
                        dt_validade = dt_base.AddMonths(wn_periodo)
                    Case 3
                        dt_validade = dt_base.AddYears(wn_periodo)
                End Select

                cm_insert.Parameters("pdtemissao").Value = dt_base
                cm_insert.Parameters("pdtvalidade").Value = dt_validade

                'INVENTA UM NUMERO PARA A NOVA
                ln_ultimagerada = cm_insert.ExecuteScalar
                ' The printed numero is derived from the identity by
                ' Rotinas.codigocompleto_modulo11, while codigo stays the identity. The next
                ' statements write the derived value back into the same row.
                ln_codigogerado = Rotinas.codigocompleto_modulo11(ln_ultimagerada)
                'atualiza codigo auxiliar
                cm_codigoauxiliar.Parameters("pnumero").Value = ln_codigogerado
                cm_codigoauxiliar.Parameters("pcodigo").Value = ln_ultimagerada
                cm_codigoauxiliar.ExecuteNonQuery()
            End If

            ' Commit runs before the result table is built, so the returned values describe data
            ' already saved.
            tr.Commit()
            fechar_cn(cn)
            tbRetorno.Rows.Add()
            With tbRetorno.Rows(0)
                ' ln_codigogerado stays 0 when wn_valor is 0, because no replacement was inserted;
                ' validade then holds the initial Today value.
                .Item("numero") = ln_codigogerado
                .Item("emissao") = dt_base
                .Item("validade") = dt_validade
            End With
            Return tbRetorno
        Catch ex As Exception
            ' Rollback undoes the status change as well as any insert, so a failed replacement
            ' never leaves the old voucher marked as used.
            tr.Rollback()
            fechar_cn(cn)
            tbRetorno.Columns.Clear()
            Return tbRetorno
        End Try
    End Function
    ''' <summary>
    ''' Looks up vouchers with their status description. When wn_numero is non-zero it searches by
    ''' numero; otherwise it returns every voucher for the CPF in numero order. The inner join drops
    ''' vouchers whose cod_status has no valetrocastatus row. A query error returns a table with no
    ''' columns, while no match returns the columns with zero rows.
    ''' </summary>
    Public Function carregar_vale_troca(ByVal wn_registro As Integer, ByVal wn_numero As Integer, ByVal wc_cpf As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn
        If wn_numero <> 0 Then
            cm.CommandText = "select valetroca.*,valetrocastatus.descricao as status_descricao from valetroca inner join valetrocastatus on valetroca.cod_status=valetrocastatus.codigo where valetroca.numero=@pnumero"
            cm.Parameters.Add("pnumero", SqlDbType.Int)
            cm.Parameters("pnumero").Value = wn_numero
        Else
            cm.CommandText = "select valetroca.*,valetrocastatus.descricao as status_descricao from valetroca inner join valetrocastatus on valetroca.cod_status=valetrocastatus.codigo where valetroca.cpfcliente=@pcpf order by valetroca.numero"
            cm.Parameters.Add("pcpf", SqlDbType.VarChar)
            cm.Parameters("pcpf").Value = wc_cpf
        End If

        Try
            ' Fill opens the closed connection itself and closes it afterwards, so no abrir_cnSQL
            ' or fechar_cn call is needed here.
            da = New SqlDataAdapter(cm)
            da.Fill(tbRetorno)
        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Clears one of the two release flags of voucher wn_codigo: liberaimp when wc_tipo is exactly
    ''' "I", and liberacomp for any other value. Returns True whenever the update runs without
    ''' error, even if no row has that codigo. Returns False when the connection, the transaction or
    ''' the update fails.
    ''' </summary>
    Public Function frmValeTroca_impressao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_tipo As String) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim cm As New SqlCommand
        cm.Connection = cn
        If wc_tipo = "I" Then
            cm.CommandText = "update valetroca set liberaimp=0 where codigo=@pcodigo"
        Else
            cm.CommandText = "update valetroca set liberacomp=0 where codigo=@pcodigo"
        End If
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo
        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try

        Try
            cm.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            Return True
        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Registers a discount approval request keyed by wc_solicitacao, or reports the state of an
    ''' existing one, and returns a status word. An existing request is never changed: its
    ''' cod_status maps to CADASTRADO (1), the text in its aprovacao column (2), REPROVADO (3) or
    ''' ZERAR (4). Any other status leaves the answer as ERRO. A new request is stored with status 1
    ''' and answered CADASTRADO. ERRO also reports any connection or database failure, after
    ''' rollback.
    ''' </summary>
    Public Function solicita_aprovacao_desconto(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_solicitacao As String, ByVal wn_produto As Integer, ByVal wn_vloriginal As Single, ByVal wn_vldesconto As Single, ByVal wn_vlliquido As Single, ByVal wn_codtipo As Integer, ByVal wl_pedidointeiro As Boolean, ByVal tbProdutosPedido As DataTable) As String
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt_data As Date = Now
        Dim wstatus As String = "ERRO"
        Dim wstatusdescricao As String = ""
        Dim wexiste As Boolean = False
        ' wcodcabec first holds an existing request's status code. For a new request it holds the
        ' identity of the inserted header, which links the item rows.
        Dim wcodcabec As Integer

        Dim cm_base As New SqlCommand
        cm_base.Connection = cn
        cm_base.CommandText = "select getdate()"

        Dim cm_select_existe As New SqlCommand
        cm_select_existe.Connection = cn
        cm_select_existe.CommandText = "select cod_status,aprovacao from desconto_aprovacao where solicitacao=@psolicitacao"
        cm_select_existe.Parameters.Add("psolicitacao", SqlDbType.VarChar)
        cm_select_existe.Parameters("psolicitacao").Value = wc_solicitacao
        Dim dr_existe As SqlDataReader

        Dim cm_insert As New SqlCommand
        cm_insert.Connection = cn
        cm_insert.CommandText = "insert into desconto_aprovacao (data,solicitacao,cod_loja,cod_produto,cod_tipo,cod_status,vloriginal,vldesconto,vlliquido,pedidointeiro) " +
                                "values (@pdata,@psolicitacao,@pcod_loja,@pcod_produto,@pcod_tipo,@pcod_status,@pvloriginal,@pvldesconto,@pvlliquido,@ppedidointeiro); select cast(scope_identity() as int)"
        cm_insert.Parameters.Add("pdata", SqlDbType.Date)
        cm_insert.Parameters.Add("psolicitacao", SqlDbType.VarChar)
        cm_insert.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm_insert.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_insert.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cm_insert.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_insert.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm_insert.Parameters.Add("ppedidointeiro", SqlDbType.Bit)
        cm_insert.Parameters("psolicitacao").Value = wc_solicitacao
        cm_insert.Parameters("pcod_loja").Value = wn_codigoloja
        cm_insert.Parameters("pcod_produto").Value = IIf(wn_produto = 0, DBNull.Value, wn_produto)
        cm_insert.Parameters("pcod_tipo").Value = wn_codtipo
        cm_insert.Parameters("pcod_status").Value = 1
        cm_insert.Parameters("pvloriginal").Value = wn_vloriginal
        cm_insert.Parameters("pvldesconto").Value = wn_vldesconto
        cm_insert.Parameters("pvlliquido").Value = wn_vlliquido
        cm_insert.Parameters("ppedidointeiro").Value = wl_pedidointeiro


        'INSERT NOS ITENS DO PEDIDO
        Dim cm_pedido_itens As New SqlCommand
        cm_pedido_itens.Connection = cn
        cm_pedido_itens.CommandText = "insert into desconto_itens (cod_cabec,cod_produto,qtde,vlliquido) " +
                                      "values (@pcod_cabec,@pcod_produto,@pqtde,@pvlliquido)"
        cm_pedido_itens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_pedido_itens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm_pedido_itens.Parameters.Add("pqtde", SqlDbType.Int)
        cm_pedido_itens.Parameters.Add("pvlliquido", SqlDbType.Decimal)


        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm_base.Transaction = tr
            cm_insert.Transaction = tr
            cm_select_existe.Transaction = tr
            cm_pedido_itens.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return wstatus
        End Try

        Try
            ' The server clock supplies the request date; since pdata is SqlDbType.Date, only its
            ' date part is stored.
            dt_data = cm_base.ExecuteScalar
            ' If several rows share the solicitacao, only the first one read decides the answer.
            dr_existe = cm_select_existe.ExecuteReader
            If dr_existe.Read Then
                wcodcabec = dr_existe.GetInt32(0)
                wstatusdescricao = dr_existe.GetString(1)
                wexiste = True
            End If
            ' Closing here frees the connection for the insert below: an open SqlDataReader blocks
            ' other commands on its connection unless multiple active result sets are enabled.
            dr_existe.Close()

            If wexiste Then
                Select Case wcodcabec
                    Case 1
                        wstatus = "CADASTRADO"
                    Case 2
                        wstatus = wstatusdescricao
                    Case 3
                        wstatus = "REPROVADO"
                    Case 4
                        wstatus = "ZERAR"
                End Select
            Else
                cm_insert.Parameters("pdata").Value = dt_data
                ' The header's codigo is the identity value returned by the insert itself.
                wcodcabec = cm_insert.ExecuteScalar
                wstatus = "CADASTRADO"
                'SE FOR PEDIDO INTEIRO, GRAVA OS ITENS
                If wl_pedidointeiro = True Then
                    Dim produtoitem As Integer

                    ' With three rows the loop runs for indexes 0 to 2. The same command object is
                    ' reused, and only its parameter values change per row.
                    For produtoitem = 0 To tbProdutosPedido.Rows.Count - 1
                        With tbProdutosPedido.Rows(produtoitem)
                            cm_pedido_itens.Parameters("pcod_cabec").Value = wcodcabec
                            cm_pedido_itens.Parameters("pcod_produto").Value = .Item("cod_produto")
                            cm_pedido_itens.Parameters("pqtde").Value = .Item("qtde")
                            cm_pedido_itens.Parameters("pvlliquido").Value = .Item("vlliquido")
                            cm_pedido_itens.ExecuteNonQuery()
                        End With
                    Next
                End If
            End If
            tr.Commit()
            fechar_cn(cn)

        Catch ex As Exception
            ' Closes a reader left open by a failure during Read or the Get calls before the
            ' rollback; Close on an already closed reader does nothing.
            If dr_existe IsNot Nothing Then dr_existe.Close()
            tr.Rollback()
            fechar_cn(cn)
            wstatus = "ERRO"
        End Try
        Return wstatus
    End Function
    ''' <summary>
    ''' Returns the codigo of every desconto_aprovacao row with the given solicitacao, such as the
    ''' header created by solicita_aprovacao_desconto. Zero rows means none exists; a table without
    ''' columns means the query failed.
    ''' </summary>
    Public Function retorna_codigo_autorizacao_desconto(ByVal wn_registro As Integer, ByVal wc_solicitacao As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select codigo from desconto_aprovacao where solicitacao = @psolicitacao"
        cm.Parameters.Add("psolicitacao", SqlDbType.VarChar)
        cm.Parameters("psolicitacao").Value = wc_solicitacao

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tbRetorno)
        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try
        Return tbRetorno
    End Function
    ''' <summary>
    ''' Lists colour models that have a first image link. Rows whose linkimg01 is NULL also drop
    ''' out, because comparing NULL with '' is never true in SQL.
    ''' </summary>
    Public Function carregar_modelo_cor_fotos(ByVal wn_registro As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New DataTable("retorno")

        Dim da As SqlDataAdapter

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select cod_modelocor,linkimg01 from modelo_cor_fotos where linkimg01<>''"


        Try
            da = New SqlDataAdapter(cm)
            da.Fill(tbRetorno)
        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try
        Return tbRetorno
    End Function
    Public Function montar_select_pr_combocabec(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_combocabec where cod_status=2"
        Else
            wc_select = "select pr_combocabec.* from pr_combocabec inner join pr_combocabec_atualiza on pr_combocabec.codigo=pr_combocabec_atualiza.cod_pr_cabec " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' The full load applies the same status 2 header filter as montar_select_pr_combocabec, so
    ''' lists under headers in other statuses are left out. The incremental form joins the queue on
    ''' cod_pr_lista.
    ''' </summary>
    Public Function montar_select_pr_combolista(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_combolista where cod_cabec in (select codigo from pr_combocabec where cod_status=2)"
        Else
            wc_select = "select pr_combolista.* from pr_combolista inner join pr_combolista_atualiza on pr_combolista.codigo=pr_combolista_atualiza.cod_pr_lista " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Same pattern as the combo list query, applied to combo models and joined through
    ''' cod_pr_modelos.
    ''' </summary>
    Public Function montar_select_pr_combomodelos(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_combomodelos where cod_cabec in (select codigo from pr_combocabec where cod_status=2)"
        Else
            wc_select = "select pr_combomodelos.* from pr_combomodelos inner join pr_combomodelos_atualiza on pr_combomodelos.codigo=pr_combomodelos_atualiza.cod_pr_modelos " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    Public Function montar_select_pr_cabec(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_cabec where codigo in (select cod_cabec from pr_lojas where cod_loja=@ploja) and cod_status=2"
        Else
            wc_select = "select pr_cabec.* from pr_cabec inner join pr_cabec_atualiza on pr_cabec.codigo=pr_cabec_atualiza.cod_pr_cabec " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' The full load picks items whose header is linked to the store in pr_lojas and is in status
    ''' 2, matching the header set of montar_select_pr_cabec.
    ''' </summary>
    Public Function montar_select_pr_itens(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_itens where cod_cabec in (select cod_cabec from pr_lojas inner join pr_cabec on pr_cabec.codigo=pr_lojas.cod_cabec where cod_loja=@ploja and cod_status=2)"
        Else
            wc_select = "select pr_itens.* from pr_itens inner join pr_itens_atualiza on pr_itens.codigo=pr_itens_atualiza.cod_pr_itens " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Uses the same header filter as montar_select_pr_itens, applied to pr_modelos.
    ''' </summary>
    Public Function montar_select_pr_modelos(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_modelos where cod_cabec in (select cod_cabec from pr_lojas inner join pr_cabec on pr_cabec.codigo=pr_lojas.cod_cabec where cod_loja=@ploja and cod_status=2)"
        Else
            wc_select = "select pr_modelos.* from pr_modelos inner join pr_modelos_atualiza on pr_modelos.codigo=pr_modelos_atualiza.cod_pr_modelos " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Gift headers follow the pr_cabec pattern but take the store link from pr_lojasbrinde.
    ''' </summary>
    Public Function montar_select_pr_cabecbrinde(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_cabecbrinde where codigo in (select cod_cabec from pr_lojasbrinde where cod_loja=@ploja) and cod_status=2"
        Else
            wc_select = "select pr_cabecbrinde.* from pr_cabecbrinde inner join pr_cabecbrinde_atualiza on pr_cabecbrinde.codigo=pr_cabecbrinde_atualiza.cod_pr_cabecbrinde " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Gift models follow the pr_modelos pattern with the brinde tables in place of the regular
    ''' ones.
    ''' </summary>
    Public Function montar_select_pr_modelosbrinde(ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""

        If wl_cargatotal Then
            wc_select = "select * from pr_modelosbrinde where cod_cabec in (select cod_cabec from pr_lojasbrinde inner join pr_cabecbrinde on pr_cabecbrinde.codigo=pr_lojasbrinde.cod_cabec where cod_loja=@ploja and cod_status=2)"
        Else
            wc_select = "select pr_modelosbrinde.* from pr_modelosbrinde inner join pr_modelosbrinde_atualiza on pr_modelosbrinde.codigo=pr_modelosbrinde_atualiza.cod_pr_modelosbrinde " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    Public Function montar_cm_basicas_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,'I' as operacao from " + wc_tb
        Else
            wc_select = "select codigo,descricao,operacao from " + wc_tb + " inner join " + wc_tb + "_atualiza on " + wc_tb + ".codigo=" + wc_tb + "_atualiza.cod_" + wc_tb + " " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' First half of a mark-and-delete pair with montar_cm_basicas_delete: it flags every queued
    ''' row of the store with deletar=1.
    ''' </summary>
    Public Function montar_cm_basicas_marcar(ByVal wc_tb As String) As String
        Dim wc_select As String = ""
        wc_select = "update " + wc_tb + "_atualiza set deletar=1 where loja=@ploja"
        Return wc_select
    End Function
    ''' <summary>
    ''' Removes only rows flagged by montar_cm_basicas_marcar; queue rows whose deletar is not 1 are
    ''' kept.
    ''' </summary>
    Public Function montar_cm_basicas_delete(ByVal wc_tb As String) As String
        Dim wc_select As String = ""
        wc_select = "delete from " + wc_tb + "_atualiza where loja=@ploja and deletar=1"
        Return wc_select
    End Function
    Public Function montar_cm_script_select() As String
        Dim wc_select As String = ""
        wc_select = "select * from script_atualiza where loja=@ploja order by chave_atualiza"
        Return wc_select
    End Function
    ''' <summary>
    ''' Same shape as montar_cm_basicas_select, with cnpj added to the columns.
    ''' </summary>
    Public Function montar_cm_marca_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,cnpj,'I' as operacao from " + wc_tb
        Else
            wc_select = "select codigo,descricao,cnpj,operacao from " + wc_tb + " inner join " + wc_tb + "_atualiza on " + wc_tb + ".codigo=" + wc_tb + "_atualiza.cod_" + wc_tb + " " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Same shape as montar_cm_basicas_select, with fracionado added to the columns.
    ''' </summary>
    Public Function montar_cm_unidade_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,fracionado,'I' as operacao from " + wc_tb
        Else
            wc_select = "select codigo,descricao,fracionado,operacao from " + wc_tb + " inner join " + wc_tb + "_atualiza on " + wc_tb + ".codigo=" + wc_tb + "_atualiza.cod_" + wc_tb + " " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Same shape as montar_cm_basicas_select, with ncmpadrao added to the columns.
    ''' </summary>
    Public Function montar_cm_categoria_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,ncmpadrao,'I' as operacao from " + wc_tb
        Else
            wc_select = "select codigo,descricao,ncmpadrao,operacao from " + wc_tb + " inner join " + wc_tb + "_atualiza on " + wc_tb + ".codigo=" + wc_tb + "_atualiza.cod_" + wc_tb + " " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' ordem comes after operacao in both forms, so callers reading by position see it last.
    ''' </summary>
    Public Function montar_cm_tamanho_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select codigo,descricao,'I' as operacao,ordem from " + wc_tb
        Else
            wc_select = "select codigo,descricao,operacao,ordem from " + wc_tb + " inner join " + wc_tb + "_atualiza on " + wc_tb + ".codigo=" + wc_tb + "_atualiza.cod_" + wc_tb + " " +
                        "where loja=@ploja order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' The incremental form leaves out queued rows with operacao 'D', so deletions in this queue
    ''' never reach the caller through this query. The full load lists every model as 'I'.
    ''' </summary>
    Public Function montar_cm_modelo_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select codigo,ativo,descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,tributos_aproximados,ncm,cod_regimeentrada,grade_vitrine,ifederal,iestadual,'I' as operacao from " + wc_tb
        Else
            wc_select = "select codigo,ativo,descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,tributos_aproximados,ncm,cod_regimeentrada,grade_vitrine,ifederal,iestadual,operacao from " + wc_tb + " inner join " + wc_tb + "_atualiza on " + wc_tb + ".codigo=" + wc_tb + "_atualiza.cod_" + wc_tb + " " +
                        "where loja=@ploja and operacao<>'D' order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' wc_tb is not used here, because the table names are fixed. The sale price prefers the
    ''' store's preco_loja.precoloja and falls back to modelo_cor.precovenda when precoloja is NULL
    ''' or 0. For example, precoloja NULL with precovenda 89.9 gives 89.9, while precoloja 79.9
    ''' gives 79.9. The left join keeps models that have no store price row.
    ''' </summary>
    Public Function montar_cm_modelo_cor_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select modelo_cor.codigo,modelo_cor.cod_modelo,cod_cor,cor_aux,iif(isnull(preco_loja.precoloja,0)=0,precovenda,isnull(preco_loja.precoloja,0)) as precovenda,precovendainicial,precoparcelado,precoatacado,'I' as operacao from modelo_cor left join preco_loja on (modelo_cor.codigo=preco_loja.cod_modelocor and preco_loja.cod_loja=@ploja)"
        Else
            ' @ploja appears twice, in the price join and in the queue filter; one SqlParameter
            ' named ploja serves both.
            wc_select = "select modelo_cor.codigo,modelo_cor.cod_modelo,cod_cor,cor_aux,iif(isnull(preco_loja.precoloja,0)=0,precovenda,isnull(preco_loja.precoloja,0)) as precovenda,precovendainicial,precoparcelado,precoatacado,operacao from modelo_cor " +
                        "inner join modelo_cor_atualiza on modelo_cor.codigo=modelo_cor_atualiza.cod_modelo_cor " +
                        "left join preco_loja on (modelo_cor.codigo=preco_loja.cod_modelocor and preco_loja.cod_loja=@ploja) " +
                        "where loja=@ploja and operacao<>'D' order by chave_atualiza"
        End If
        Return wc_select
    End Function
    ''' <summary>
    ''' Product rows follow the modelo pattern: the incremental form also skips 'D' operations, and
    ''' the full load marks every row 'I'.
    ''' </summary>
    Public Function montar_cm_produto_select(ByVal wc_tb As String, ByVal wl_cargatotal As Boolean) As String
        Dim wc_select As String = ""
        If wl_cargatotal Then
            wc_select = "select codigo,cod_modelocor,cod_tamanho,codbarras,codproprio,codEAN,'I' as operacao from " + wc_tb
        Else
            wc_select = "select codigo,cod_modelocor,cod_tamanho,codbarras,codproprio,codEAN,operacao from " + wc_tb + " inner join " + wc_tb + "_atualiza on " + wc_tb + ".codigo=" + wc_tb + "_atualiza.cod_" + wc_tb + " " +
                        "where loja=@ploja and operacao<>'D' order by chave_atualiza"
        End If
        Return wc_select
    End Function
End Module
End Namespace
