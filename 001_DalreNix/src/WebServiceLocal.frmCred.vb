' Loads and updates credit contracts (cred_contrato) and their installments (cred_parcela) for a
' screen, using a connection built by string_conexao from the wn_registro argument. The loaders
' create each named table with Rotinas.criar_tabela, then fill it through a SqlDataAdapter. On any
' failure they return an emptied DataSet, or a DataTable with no columns. The writers open the
' connection with Rotinas.abrir_cnSQL, run every command inside one SqlTransaction, and close it
' with Rotinas.fechar_cn. They report the outcome in a one-row "retorno" table whose vf column is
' True only after a commit and whose mensagem column carries any error text.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Gathers everything the contract view of one client needs in one DataSet: the client's
    ''' contracts, the installments of open and of settled contracts, the lookup tables and the
    ''' server's current time. The fills run one after another, and the first one that fails stops
    ''' the rest.
    ''' </summary>
    Function frmCredCarregaContratosCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        ' Every table is created by name before any query runs, so each Fill below can address its
        ' target with ds.Tables(name).
        Rotinas.criar_tabela("cred_contrato", ds, True)
        Rotinas.criar_tabela("cred_parcelaaberto", ds, True)
        Rotinas.criar_tabela("cred_parcelaliquidado", ds, True)
        Rotinas.criar_tabela("cred_parametros", ds, True)
        Rotinas.criar_tabela("cred_planos", ds, True)
        Rotinas.criar_tabela("cred_planosacordo", ds, True)
        Rotinas.criar_tabela("loja", ds, True)
        Rotinas.criar_tabela("datahoje", ds, True)
        Rotinas.criar_tabela("cred_faixajuros", ds, True)
        Rotinas.criar_tabela("cred_status", ds, True)
        Rotinas.criar_tabela("cred_statusparcela", ds, True)
        Rotinas.criar_tabela("status_geral", ds, True)

        Dim da As SqlDataAdapter
        Dim cm1 As New SqlCommand
        cm1.Connection = cnSQL
        ' The inner join drops any contract whose codusuario has no row in usuario, so such
        ' contracts never reach the result.
        cm1.CommandText = "select cred_contrato.*,usuario.descricao as nome_usuario from cred_contrato inner join usuario on cred_contrato.codusuario=usuario.codigo where codcli=@pcodcli order by codigo"
        cm1.Parameters.Add("pcodcli", SqlDbType.Int)
        cm1.Parameters("pcodcli").Value = wn_codcli

        Dim cm_abertos As New SqlCommand
        cm_abertos.Connection = cnSQL
        ' diasatraso and valorcorrigido are returned as zero columns; nothing in this function
        ' fills them. ncontrato is selected twice, the second time as ncontratopuro, so both
        ' columns start with the same value.
        cm_abertos.CommandText = "select cast(0 as int) as diasatraso,cast(0 as decimal) as valorcorrigido,cred_parcela.*,cred_contrato.ncontrato,cred_contrato.ncontrato as ncontratopuro from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_contrato.codcli=@pcodcli and cred_contrato.codstatus<=2 order by cred_contrato.codigo,cred_parcela.nparcela"
        cm_abertos.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_abertos.Parameters("pcodcli").Value = wn_codcli

        Dim cm_liquidados As New SqlCommand
        cm_liquidados.Connection = cnSQL
        ' The split on cred_contrato.codstatus (<=2 here, >=3 above) puts each contract with a
        ' status into exactly one of the two tables. For example, a contract with status 2 goes to
        ' cred_parcelaaberto and one with status 3 goes to cred_parcelaliquidado.
        cm_liquidados.CommandText = "select cast(0 as int) as diasatraso,cast(0 as decimal) as valorcorrigido,cred_parcela.*,cred_contrato.ncontrato,cred_contrato.ncontrato as ncontratopuro from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_contrato.codcli=@pcodcli and cred_contrato.codstatus>=3 order by cred_contrato.codigo,cred_parcela.nparcela"
        cm_liquidados.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_liquidados.Parameters("pcodcli").Value = wn_codcli

        Dim cm2 As New SqlCommand
        cm2.Connection = cnSQL
        cm2.CommandText = "select * from cred_parametros"

        Dim cm3 As New SqlCommand
        cm3.Connection = cnSQL
        cm3.CommandText = "select codigo,descricao from cred_planos"

        Dim cm4 As New SqlCommand
        cm4.Connection = cnSQL
        cm4.CommandText = "select codigo,descricao from cred_planosacordo"

        Dim cm5 As New SqlCommand
        cm5.Connection = cnSQL
        cm5.CommandText = "select codigo,fantasia,siglaloja,razaonfe,cnpj,ie,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,fone from loja"

        Dim cm6 As New SqlCommand
        cm6.Connection = cnSQL
        ' The rows come back sorted by inicio, so a caller scanning the interest ranges sees them
        ' in ascending order of their start.
        cm6.CommandText = "select * from cred_faixajuros order by inicio"

        Dim cm7 As New SqlCommand
        cm7.Connection = cnSQL
        cm7.CommandText = "select * from cred_status"

        Dim cm8 As New SqlCommand
        cm8.Connection = cnSQL
        cm8.CommandText = "select * from cred_statusparcela"

        Dim cm9 As New SqlCommand
        cm9.Connection = cnSQL
        cm9.CommandText = "select * from status_geral"

        Dim cm10 As New SqlCommand
        cm10.Connection = cnSQL
        ' "Today" is read from the database server's clock, not the client's, so every client that
        ' uses this table sees the same date.
        cm10.CommandText = "select getdate() as hoje"

        Try

            ' The connection is never opened here, so each adapter opens it for its own Fill and
            ' closes it afterwards. The twelve queries therefore do not share a transaction or a
            ' snapshot.
            da = New SqlDataAdapter(cm1)
            da.Fill(ds.Tables("cred_contrato"))

            da = New SqlDataAdapter(cm_abertos)
            da.Fill(ds.Tables("cred_parcelaaberto"))

            da = New SqlDataAdapter(cm_liquidados)
            da.Fill(ds.Tables("cred_parcelaliquidado"))

            da = New SqlDataAdapter(cm2)
            da.Fill(ds.Tables("cred_parametros"))

            da = New SqlDataAdapter(cm3)
            da.Fill(ds.Tables("cred_planos"))

            da = New SqlDataAdapter(cm4)
            da.Fill(ds.Tables("cred_planosacordo"))

            da = New SqlDataAdapter(cm5)
            da.Fill(ds.Tables("loja"))

            da = New SqlDataAdapter(cm6)
            da.Fill(ds.Tables("cred_faixajuros"))

            da = New SqlDataAdapter(cm7)
            da.Fill(ds.Tables("cred_status"))

            da = New SqlDataAdapter(cm8)
            da.Fill(ds.Tables("cred_statusparcela"))

            da = New SqlDataAdapter(cm9)
            da.Fill(ds.Tables("status_geral"))

            da = New SqlDataAdapter(cm10)
            da.Fill(ds.Tables("datahoje"))

        Catch ex As Exception

            ' Any failure removes every table, so the caller receives a DataSet with no tables
            ' instead of partial data, and the exception itself is discarded.
            ds.Tables.Clear()

        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Lists the installments that were folded into an agreement: cred_acordo links each original
    ''' installment (codparcela) to the new contract given as wn_codigo. Rows are ordered by
    ''' original contract and then installment number.
    ''' </summary>
    Function frmCredContratosDoAcordo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim da As SqlDataAdapter
        Dim cm_documentos As New SqlCommand
        cm_documentos.Connection = cnSQL
        cm_documentos.CommandText = "select cred_contrato.ncontrato,cred_parcela.descrparcela,cred_parcela.dtvencimento,cred_parcela.valor from cred_acordo inner join cred_parcela on cred_acordo.codparcela=cred_parcela.codigo inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_acordo.codcontratonovo=@pcodcontratonovo order by cred_contrato.codigo,cred_parcela.nparcela"
        cm_documentos.Parameters.Add("pcodcontratonovo", SqlDbType.Int)
        cm_documentos.Parameters("pcodcontratonovo").Value = wn_codigo

        Try

            da = New SqlDataAdapter(cm_documentos)
            da.Fill(dt)

        Catch ex As Exception

            ' On failure the columns are cleared, so a caller can tell an error (zero columns)
            ' apart from an agreement with no installments (columns present, zero rows).
            dt.Columns.Clear()

        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Loads one client's payable installments together with the data needed to charge and print
    ''' them. That data covers interest parameters and ranges, the client's name and CPF, the store
    ''' given by wn_codigoloja, the store that issued the contract and the server date.
    ''' </summary>
    Function frmCredCarregaParcelasAbertoCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataSet

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Rotinas.criar_tabela("cred_parcelaaberto", ds, True)
        Rotinas.criar_tabela("cred_parametros", ds, True)
        Rotinas.criar_tabela("datahoje", ds, True)
        Rotinas.criar_tabela("cred_faixajuros", ds, True)
        Rotinas.criar_tabela("clientes", ds, True)
        Rotinas.criar_tabela("loja", ds, True)
        Rotinas.criar_tabela("lojaemissao", ds, True)

        Dim da As SqlDataAdapter
        Dim cm1 As New SqlCommand
        cm1.Connection = cnSQL
        ' Only installments with codstatus 1 on contracts with codstatus 2 are returned, oldest
        ' due date first. descricaoprotesto, marcar, diasatraso and valorcorrigido are fixed
        ' initial values added as extra columns for the caller to use.
        cm1.CommandText = "select cred_parcela.codigo as codigo_parcela,cred_parcela.descrparcela,cred_parcela.dtvencimento,cred_parcela.valor,cred_parcela.liberamulta,cred_parcela.liberajuros,cred_parcela.codstatus,cred_parcela.protesto,cred_parcela.valorprotesto,cred_contrato.codigo as codigo_contrato,cred_contrato.ncontrato,cred_contrato.codloja,cast('' as varchar) as descricaoprotesto,cast(0 as bit) as marcar,cast(0 as int) as diasatraso,cast(0 as decimal) as valorcorrigido from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_contrato.codcli=@pcodcli and cred_parcela.codstatus=1 and cred_contrato.codstatus=2 order by cred_parcela.dtvencimento,cred_contrato.ncontrato"
        cm1.Parameters.Add("pcodcli", SqlDbType.Int)
        cm1.Parameters("pcodcli").Value = wn_codcli

        Dim cm2 As New SqlCommand
        cm2.Connection = cnSQL
        cm2.CommandText = "select * from cred_parametros"

        Dim cm3 As New SqlCommand
        cm3.Connection = cnSQL
        cm3.CommandText = "select * from cred_faixajuros order by inicio"

        Dim cm4 As New SqlCommand
        cm4.Connection = cnSQL
        cm4.CommandText = "select nome,cpf from clientes where codigo=@pcodigo"
        cm4.Parameters.Add("pcodigo", SqlDbType.Int)
        cm4.Parameters("pcodigo").Value = wn_codcli

        Dim cm5 As New SqlCommand
        cm5.Connection = cnSQL
        cm5.CommandText = "select razaonfe,cnpj,ie,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,fone from loja where codigo=@pcodigo"
        cm5.Parameters.Add("pcodigo", SqlDbType.Int)
        cm5.Parameters("pcodigo").Value = wn_codigoloja

        Dim cm6 As New SqlCommand
        cm6.Connection = cnSQL
        cm6.CommandText = "select siglaloja from loja where codigo=@pcodigo"
        ' This parameter gets no value yet; it is set inside the Try, after the installments have
        ' been read.
        cm6.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm7 As New SqlCommand
        cm7.Connection = cnSQL
        cm7.CommandText = "select getdate() as hoje"

        Try

            da = New SqlDataAdapter(cm1)
            da.Fill(ds.Tables("cred_parcelaaberto"))

            da = New SqlDataAdapter(cm2)
            da.Fill(ds.Tables("cred_parametros"))

            da = New SqlDataAdapter(cm3)
            da.Fill(ds.Tables("cred_faixajuros"))

            da = New SqlDataAdapter(cm4)
            da.Fill(ds.Tables("clientes"))

            da = New SqlDataAdapter(cm5)
            da.Fill(ds.Tables("loja"))

            ' The issuing store is the codloja of the first installment row, which is the one with
            ' the earliest due date, so cm1 must be filled before this point. If that row belongs
            ' to store 3, lojaemissao holds store 3 even when other rows come from other stores.
            ' With no open installments, it falls back to wn_codigoloja.
            If ds.Tables("cred_parcelaaberto").Rows.Count <> 0 Then
                cm6.Parameters("pcodigo").Value = ds.Tables("cred_parcelaaberto").Rows(0).Item("codloja")
            Else
                cm6.Parameters("pcodigo").Value = wn_codigoloja
            End If

            da = New SqlDataAdapter(cm6)
            da.Fill(ds.Tables("lojaemissao"))

            da = New SqlDataAdapter(cm7)
            da.Fill(ds.Tables("datahoje"))

        Catch ex As Exception

            ' As in the other loaders, a failure leaves the caller with no tables at all.
            ds.Tables.Clear()

        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Resolves a client code either from a contract number or from a CPF. All branches alias the
    ''' result as codigocliente, so the caller reads the same column whichever branch ran. A miss
    ''' gives zero rows, not an error.
    ''' </summary>
    Function frmCredBuscarCodigoCliente(ByVal wn_registro As Integer, ByVal wc_ncontrato As String, ByVal wc_cpf As String, ByVal wl_acordo As Boolean) As System.Data.DataTable

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")

        Dim da As SqlDataAdapter
        Dim cm1 As New SqlCommand
        cm1.Connection = cnSQL

        ' A contract number takes precedence over the CPF. An empty or Nothing contract number,
        ' which Visual Basic compares as equal, uses the CPF branch instead. wl_acordo selects
        ' contracts with codstatus 1 when True and 2 otherwise.
        If wc_ncontrato <> "" Then
            If wl_acordo = True Then
                cm1.CommandText = "select codcli as codigocliente from cred_contrato where ncontrato=@pncontrato and codstatus=1"
                cm1.Parameters.Add("pncontrato", SqlDbType.VarChar)
                cm1.Parameters("pncontrato").Value = wc_ncontrato
            Else
                cm1.CommandText = "select codcli as codigocliente from cred_contrato where ncontrato=@pncontrato and codstatus=2"
                cm1.Parameters.Add("pncontrato", SqlDbType.VarChar)
                cm1.Parameters("pncontrato").Value = wc_ncontrato
            End If
        Else
            cm1.CommandText = "select codigo as codigocliente from clientes where cpf=@pcpf"
            cm1.Parameters.Add("pcpf", SqlDbType.VarChar)
            cm1.Parameters("pcpf").Value = wc_cpf
        End If

        Try

            da = New SqlDataAdapter(cm1)
            da.Fill(dt)

        Catch ex As Exception

            dt.Columns.Clear()

        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Records payment of the installments in tbParcela and then closes the contracts in tbContrato
    ''' that have no installment left with codstatus 1. Both steps run in one transaction, so either
    ''' all updates apply or none do.
    ''' </summary>
    Function frmCredBaixarParcela(ByVal wn_registro As Integer, ByVal tbParcela As DataTable, ByVal tbContrato As System.Data.DataTable) As System.Data.DataTable

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")
        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("vf", GetType(Boolean))
        ' The single result row starts as a failure; only a successful commit switches vf to True.
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False

        Dim cm1 As New SqlCommand
        cm1.Connection = cnSQL
        cm1.CommandText = "update cred_parcela set codstatus=2,dtpagamento=@pdtpagamento,hrpagamento=@phrpagamento,vljuros=@pvljuros,vlpago=@pvlpago,codlojapagto=@pcodlojapagto where codigo=@pcodigo"
        cm1.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cm1.Parameters.Add("phrpagamento", SqlDbType.Time)
        cm1.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cm1.Parameters.Add("pvlpago", SqlDbType.Decimal)
        cm1.Parameters.Add("pcodlojapagto", SqlDbType.Int)
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm2 As New SqlCommand
        cm2.Connection = cnSQL
        ' The subquery returns the contract's code while any of its installments still has
        ' codstatus 1, which blocks the update. Otherwise the contract moves to status 4.
        cm2.CommandText = "update cred_contrato set codstatus=4 where codigo=@pcodigo and codigo not in (select top 1 codcontrato from cred_parcela where codcontrato=@pcodigo and codstatus=1)"
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction
        Dim i As Integer
        ' The clock is read once, so every installment in this call gets the same payment date and
        ' time string.
        Dim agora As Date = Now
        Dim hora As String = Rotinas.strzeron(Hour(agora), 2) & ":" & Rotinas.strzeron(Minute(agora), 2) & ":" & Rotinas.strzeron(Second(agora), 2)
        Dim hoje As Date = agora.Date

        ' If opening the connection or starting the transaction fails, the function returns at
        ' once with the connection message and nothing has been written.
        Try
            Rotinas.abrir_cnSQL(cnSQL)
            tr = cnSQL.BeginTransaction
            cm1.Transaction = tr
            cm2.Transaction = tr

        Catch ex As Exception
            Rotinas.fechar_cn(cnSQL)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Try

            ' Each tbParcela row must supply vljuros, vlpago, codlojapagto and codigo. Each update
            ' sets that installment's codstatus to 2. A codigo that matches no row updates nothing
            ' and raises no error.
            For i = 0 To tbParcela.Rows.Count - 1

                With tbParcela.Rows(i)
                    cm1.Parameters("pdtpagamento").Value = hoje
                    cm1.Parameters("phrpagamento").Value = hora
                    cm1.Parameters("pvljuros").Value = .Item("vljuros")
                    cm1.Parameters("pvlpago").Value = .Item("vlpago")
                    cm1.Parameters("pcodlojapagto").Value = .Item("codlojapagto")
                    cm1.Parameters("pcodigo").Value = .Item("codigo")
                    cm1.ExecuteNonQuery()
                End With

            Next

            ' This loop must follow the installment loop, because cm2 runs in the same transaction
            ' and must see those updates. For example, if the last open installment of a contract
            ' was just paid, the contract closes. If one of its two open installments is still
            ' unpaid, the contract stays as it is.
            For i = 0 To tbContrato.Rows.Count - 1

                With tbContrato.Rows(i)
                    cm2.Parameters("pcodigo").Value = .Item("codigo")
                    cm2.ExecuteNonQuery()
                End With

            Next

            ' The connection is closed only after the commit; vf becomes True only once both steps
            ' have committed.
            tr.Commit()
            Rotinas.fechar_cn(cnSQL)

            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try
                ' A failed rollback, such as on a broken connection, falls through to the generic
                ' communication message instead of the error text.
                tr.Rollback()
                Rotinas.fechar_cn(cnSQL)
                dt.Rows(0).Item("mensagem") = Err.Description
                dt.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cnSQL)
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try

        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Lists the client's agreements still waiting to take effect (tipoacordo 1 with codstatus 1),
    ''' each with its plan description, plus the client's name.
    ''' </summary>
    Function frmCredAcordosParaEfetivar(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        Rotinas.criar_tabela("cred_contrato", ds, True)
        Rotinas.criar_tabela("clientes", ds, True)

        Dim da As SqlDataAdapter
        Dim cm1 As New SqlCommand
        cm1.Connection = cnSQL
        ' The inner join with cred_planos drops any agreement whose codplano has no plan row.
        cm1.CommandText = "select cred_contrato.*,cred_planos.descricao from cred_contrato inner join cred_planos on cred_contrato.codplano=cred_planos.codigo where cred_contrato.codcli=@pcodcli and cred_contrato.tipoacordo=1 and cred_contrato.codstatus=1 order by cred_contrato.codigo"
        cm1.Parameters.Add("pcodcli", SqlDbType.Int)
        cm1.Parameters("pcodcli").Value = wn_codcli

        Dim cm2 As New SqlCommand
        cm2.Connection = cnSQL
        cm2.CommandText = "select nome from clientes where codigo=@pcodigo"
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)
        cm2.Parameters("pcodigo").Value = wn_codcli

        Try

            da = New SqlDataAdapter(cm1)
            da.Fill(ds.Tables("cred_contrato"))

            da = New SqlDataAdapter(cm2)
            da.Fill(ds.Tables("clientes"))

        Catch ex As Exception

            ds.Tables.Clear()

        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Puts an agreement contract into effect at the till. The contract gets status 4 when nothing
    ''' is left open on it and status 2 otherwise; the balance is read and the status written within
    ''' the same transaction.
    ''' </summary>
    Function frmCredEfetivarAcordoCaixa(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer) As System.Data.DataTable

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")
        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("vf", GetType(Boolean))
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False

        Dim cm1 As New SqlCommand
        cm1.Connection = cnSQL
        cm1.CommandText = "update cred_contrato set codstatus=@pcodstatus where codigo=@pcodigo"
        cm1.Parameters.Add("pcodstatus", SqlDbType.Int)
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cm1.Parameters("pcodigo").Value = wn_codigocontrato

        Dim cm2 As New SqlCommand
        cm2.Connection = cnSQL
        ' isnull turns the sum over no matching installments into 0, so a contract with nothing
        ' open reads as a zero balance, not a null.
        cm2.CommandText = "select isnull(sum(valor),0) from cred_parcela where codcontrato=@pcodigo and codstatus=1"
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)
        cm2.Parameters("pcodigo").Value = wn_codigocontrato

        Dim tr As SqlTransaction
        Dim vn_valoraberto As Single = 0

        Try
            Rotinas.abrir_cnSQL(cnSQL)
            tr = cnSQL.BeginTransaction
            cm1.Transaction = tr
            cm2.Transaction = tr

        Catch ex As Exception
            Rotinas.fechar_cn(cnSQL)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Try

            ' The scalar sum is converted to Single before being rounded and compared.
            vn_valoraberto = CSng(cm2.ExecuteScalar)

            ' The balance is rounded to cents, half to even, before the zero test. For example
            ' 0.40 and 0.50 stay non-zero, giving status 2. Only a balance of 0 gives status 4.
            vn_valoraberto = Math.Round(vn_valoraberto, 2)

            ' For example, open installments of 100.00 and 50.00 sum to 150, which gives status 2,
            ' while a contract with no open installment gives status 4.
            If vn_valoraberto = 0 Then
                cm1.Parameters("pcodstatus").Value = 4
            Else
                cm1.Parameters("pcodstatus").Value = 2
            End If

            cm1.ExecuteNonQuery()

            tr.Commit()
            Rotinas.fechar_cn(cnSQL)

            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try
                tr.Rollback()
                Rotinas.fechar_cn(cnSQL)
                dt.Rows(0).Item("mensagem") = Err.Description
                dt.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cnSQL)
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try

        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Sets a contract's status and store directly to the given values, with no check on either
    ''' value, inside a transaction.
    ''' </summary>
    Function frmCredStatusContrato_novo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable

        Dim cnSQL As New SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dt As New DataTable("retorno")
        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("vf", GetType(Boolean))
        dt.Rows.Add()
        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cnSQL
        cm.CommandText = "update cred_contrato set codstatus=@pcodstatus,codloja=@pcodloja where codigo=@pcodigo"
        cm.Parameters.Add("pcodstatus", SqlDbType.Int)
        cm.Parameters.Add("pcodloja", SqlDbType.Int)
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodstatus").Value = wn_status
        cm.Parameters("pcodloja").Value = wn_codloja
        cm.Parameters("pcodigo").Value = wn_codigo

        Dim tr As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cnSQL)
            tr = cnSQL.BeginTransaction
            cm.Transaction = tr

        Catch ex As Exception
            Rotinas.fechar_cn(cnSQL)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Try

            ' The number of affected rows is not checked, so a wn_codigo that matches no contract
            ' still commits and reports success.
            cm.ExecuteNonQuery()

            tr.Commit()
            Rotinas.fechar_cn(cnSQL)

            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try
                tr.Rollback()
                Rotinas.fechar_cn(cnSQL)
                ' Here the error text comes from the caught exception's Message.
                dt.Rows(0).Item("mensagem") = ex.Message
                dt.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cnSQL)
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try

        End Try

        Return dt

    End Function

End Module
End Namespace
