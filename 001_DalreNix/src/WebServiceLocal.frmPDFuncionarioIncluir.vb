' Records employee entries in func_pdfuncionario and reads the related data. A single entry can
' also produce a one-installment payable (cp_nota plus cp_titulo) inside the same transaction. A
' multi-installment entry writes one row per month, tied together by the first row's key. Every
' function builds its own connection from wn_registro through string_conexao and prepares
' parameterized commands before opening it. The write functions open the connection, begin one
' transaction, attach it to every command, then commit or roll back, and report the outcome in a
' one-row table with mensagem, codigo and vf columns.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Inserts one employee entry and, when the entry's func_pd and store are fully configured, a
    ''' matching payable note and title. It returns the one-row result table: vf is True only after
    ''' a commit, and codigo carries the func_pdfuncionario key, either the new one or the one found
    ''' by the duplicate check. If a row already exists with the same id_duplicidade, store and
    ''' emission date, nothing is written and that row's key is returned with vf True, so a repeated
    ''' call with the same wn_idduplicidade is harmless.
    ''' </summary>
    Public Function frmPDFuncionarioIncluir(wn_registro As Integer, wn_codfunc As Integer, wn_codpd As Integer, wn_lojalanca As Integer, wd_emissao As Date,
                                            wd_vencimento As Date, wn_valor As Single, wc_obs As String, wn_codusuario As Integer, wn_idduplicidade As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        ' The database is picked per caller: wn_registro selects the connection string, and it is
        ' also the value tested by the Select Case below.
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dtRetorno As New DataTable("retorno")

        ' Callers read these three columns: mensagem holds the error text, codigo holds the
        ' resulting key, and vf is the success flag.
        dtRetorno.Columns.Add("mensagem", GetType(System.String))
        dtRetorno.Columns.Add("codigo", GetType(System.Int32))
        dtRetorno.Columns.Add("vf", GetType(System.Boolean))

        ' Row 0 exists and holds failure defaults before any work begins, so every exit path only
        ' overwrites its fields and never adds a row.
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("mensagem") = ""
        dtRetorno.Rows(0)("codigo") = 0
        dtRetorno.Rows(0)("vf") = False

        ' This runs before any parameter is bound, so the shifted due date is what reaches the
        ' func_pdfuncionario insert.
        Select Case wn_registro
            Case 3399884
                ' Only for wn_registro 3399884, the due date moves one calendar month later, for
                ' example 15/01 becomes 15/02. AddMonths clamps to the month's end, so 31/01
                ' becomes 28/02 or 29/02.
                wd_vencimento = wd_vencimento.AddMonths(1)
        End Select

        Dim cmdExisteLancamentoPagto As New SqlClient.SqlCommand()
        cmdExisteLancamentoPagto.Connection = cn
        ' The duplicate test matches on three values only: duplicate id, launching store and
        ' emission date. Employee, func_pd code and value play no part in it.
        cmdExisteLancamentoPagto.CommandText = "select chave from func_pdfuncionario where id_duplicidade=@pid_duplicidade and cod_lojalanca=@pcod_lojalanca and emissao=@pemissao"
        cmdExisteLancamentoPagto.Parameters.Add("pid_duplicidade", SqlDbType.Int)
        cmdExisteLancamentoPagto.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmdExisteLancamentoPagto.Parameters.Add("pemissao", SqlDbType.Date)
        cmdExisteLancamentoPagto.Parameters("pid_duplicidade").Value = wn_idduplicidade
        cmdExisteLancamentoPagto.Parameters("pcod_lojalanca").Value = wn_lojalanca
        cmdExisteLancamentoPagto.Parameters("pemissao").Value = wd_emissao

        Dim cmdInsertpdfuncionario As New SqlClient.SqlCommand
        cmdInsertpdfuncionario.Connection = cn
        ' This insert carries wc_obs in full and the vencimento date. The payable note further
        ' down gets only the first 300 characters of the observation, and its dates come from
        ' emissao.
        cmdInsertpdfuncionario.CommandText = "insert into func_pdfuncionario (codfunc,cod_pd,cod_lojalanca,emissao,vencimento,valor,obs,id_duplicidade) values (@pcodfunc,@pcod_pd,@pcod_lojalanca,@pemissao,@pvencimento,@pvalor,@pobs,@pid_duplicidade)"
        cmdInsertpdfuncionario.Parameters.Add("pcodfunc", SqlDbType.Int)
        cmdInsertpdfuncionario.Parameters.Add("pcod_pd", SqlDbType.Int)
        cmdInsertpdfuncionario.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmdInsertpdfuncionario.Parameters.Add("pemissao", SqlDbType.Date)
        cmdInsertpdfuncionario.Parameters.Add("pvencimento", SqlDbType.Date)
        cmdInsertpdfuncionario.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdInsertpdfuncionario.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdInsertpdfuncionario.Parameters.Add("pid_duplicidade", SqlDbType.Int)
        cmdInsertpdfuncionario.Parameters("pcodfunc").Value = wn_codfunc
        cmdInsertpdfuncionario.Parameters("pcod_pd").Value = wn_codpd
        cmdInsertpdfuncionario.Parameters("pcod_lojalanca").Value = wn_lojalanca
        cmdInsertpdfuncionario.Parameters("pemissao").Value = wd_emissao
        cmdInsertpdfuncionario.Parameters("pvencimento").Value = wd_vencimento
        cmdInsertpdfuncionario.Parameters("pvalor").Value = wn_valor
        cmdInsertpdfuncionario.Parameters("pobs").Value = wc_obs
        cmdInsertpdfuncionario.Parameters("pid_duplicidade").Value = wn_idduplicidade

        Dim cmdSelectPdFuncionario As New SqlClient.SqlCommand
        cmdSelectPdFuncionario.Connection = cn
        ' The key of the row just inserted is read back as this employee's highest chave. The read
        ' runs inside the same transaction, right after the insert.
        cmdSelectPdFuncionario.CommandText = "select top 1 chave from func_pdfuncionario where codfunc=@pcodfunc order by chave desc"
        cmdSelectPdFuncionario.Parameters.Add("pcodfunc", SqlDbType.Int)
        cmdSelectPdFuncionario.Parameters("pcodfunc").Value = wn_codfunc

        Dim cmdInsertatuliquidacompra As New SqlClient.SqlCommand
        cmdInsertatuliquidacompra.Connection = cn
        ' The trailing select returns the note's new identity, and cod_funcpdfuncionario links the
        ' note back to the employee entry.
        cmdInsertatuliquidacompra.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_usuario,automatico,obs,chaveacesso,cod_lojalanca,cod_funcpdfuncionario) " &
                                                "values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_usuario,@pautomatico,@pobs,@pchaveacesso,@pcod_lojalanca,@pcod_funcpdfuncionario); select cast(scope_identity() as int)"
        cmdInsertatuliquidacompra.Parameters.Add("pnota", SqlDbType.VarChar)
        cmdInsertatuliquidacompra.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cmdInsertatuliquidacompra.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cmdInsertatuliquidacompra.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmdInsertatuliquidacompra.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cmdInsertatuliquidacompra.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdInsertatuliquidacompra.Parameters.Add("pdtlanca", SqlDbType.Date)
        cmdInsertatuliquidacompra.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmdInsertatuliquidacompra.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdInsertatuliquidacompra.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmdInsertatuliquidacompra.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInsertatuliquidacompra.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cmdInsertatuliquidacompra.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdInsertatuliquidacompra.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmdInsertatuliquidacompra.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmdInsertatuliquidacompra.Parameters.Add("pcod_funcpdfuncionario", SqlDbType.Int)

        Dim cmdInsertatuliquidatitulo As New SqlClient.SqlCommand
        cmdInsertatuliquidatitulo.Connection = cn
        ' Each entry produces exactly one title, parcel 1, hanging off the note inserted above.
        cmdInsertatuliquidatitulo.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento,vloriginal,vldesconto,vljuros" _
                                                & ",documento,cod_cc,cod_formapagto,dtpagamento,vlpago" _
                                                & ",dtbaixa,dtincidencia,cod_usuariobaixa) " _
                                                & "values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pvljuros" _
                                                & ",@pdocumento,@pcod_cc,@pcod_formapagto,@pdtpagamento,@pvlpago" _
                                                & ",@pdtbaixa,@pdtincidencia,@pcod_usuariobaixa)"
        cmdInsertatuliquidatitulo.Parameters.Add("pcod_nota", SqlDbType.Int)
        cmdInsertatuliquidatitulo.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdInsertatuliquidatitulo.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cmdInsertatuliquidatitulo.Parameters.Add("pcod_local", SqlDbType.Int)
        cmdInsertatuliquidatitulo.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdInsertatuliquidatitulo.Parameters.Add("pextra", SqlDbType.VarChar)
        cmdInsertatuliquidatitulo.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cmdInsertatuliquidatitulo.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cmdInsertatuliquidatitulo.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdInsertatuliquidatitulo.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cmdInsertatuliquidatitulo.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cmdInsertatuliquidatitulo.Parameters.Add("pcod_cc", SqlDbType.Int)
        cmdInsertatuliquidatitulo.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmdInsertatuliquidatitulo.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cmdInsertatuliquidatitulo.Parameters.Add("pvlpago", SqlDbType.Decimal)
        cmdInsertatuliquidatitulo.Parameters.Add("pdtbaixa", SqlDbType.Date)
        cmdInsertatuliquidatitulo.Parameters.Add("pdtincidencia", SqlDbType.Date)
        cmdInsertatuliquidatitulo.Parameters.Add("pcod_usuariobaixa", SqlDbType.Int)

        Dim cmdSelectFornecedorIgnorado As New SqlClient.SqlCommand
        cmdSelectFornecedorIgnorado.Connection = cn
        ' ExecuteScalar takes the first column of the first row, so if several suppliers are
        ' flagged indefinido=1, an arbitrary one of them is used.
        cmdSelectFornecedorIgnorado.CommandText = "select codigo from fornecedor where indefinido=1"

        Dim cmdSelectGrupo As New SqlClient.SqlCommand
        cmdSelectGrupo.Connection = cn
        cmdSelectGrupo.CommandText = "select cod_grupo from cp_subgrupo where codigo=@pcodigo"
        cmdSelectGrupo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdSelectSubGrupo As New SqlClient.SqlCommand
        cmdSelectSubGrupo.Connection = cn
        ' isnull turns a null column into 0. A missing func_pd row gives Nothing from
        ' ExecuteScalar, and assigning that to an Integer in VB also gives 0, so both cases block
        ' the payable below.
        cmdSelectSubGrupo.CommandText = "select isnull(cod_subgrupo,0) from func_pd where codigo=@pcodigo"
        cmdSelectSubGrupo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdSelectCCusto As New SqlClient.SqlCommand
        cmdSelectCCusto.Connection = cn
        cmdSelectCCusto.CommandText = "select top 1 codigo from cp_ccusto where cod_loja=@pcod_loja"
        cmdSelectCCusto.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim cmdSelectCC As New SqlClient.SqlCommand
        cmdSelectCC.Connection = cn
        ' There is no top 1 here, so the first returned row decides cod_cc. A value of 0 comes
        ' from a null cod_ccloja or from a store with no cp_ccusto row.
        cmdSelectCC.CommandText = "select ISNULL(cod_ccloja,0) from cp_ccusto where cod_loja=@pcod_loja"
        cmdSelectCC.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim cmdFormapagto As New SqlClient.SqlCommand
        cmdFormapagto.Connection = cn
        cmdFormapagto.CommandText = "select isnull(cod_formapagto,0) from func_pd where codigo=@pcodigo"
        cmdFormapagto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdLocal As New SqlClient.SqlCommand
        cmdLocal.Connection = cn
        cmdLocal.CommandText = "select isnull(cod_local,0) from func_pd where codigo=@pcodigo"
        cmdLocal.Parameters.Add("pcodigo", SqlDbType.Int)

        ' tr is declared outside both Try blocks so that the second block's Catch can roll it
        ' back.
        Dim tr As SqlTransaction

        Try
            ' A failure while opening the connection or starting the transaction returns the fixed
            ' connection message at once. No transaction exists yet at that point, so there is
            ' nothing to roll back.
            Rotinas.abrir_cnSQL(cn)
            ' SqlClient rejects any command run on a connection with a pending local transaction
            ' unless that command's Transaction is set. Every command prepared above is therefore
            ' attached, including those only used on some paths.
            tr = cn.BeginTransaction
            cmdExisteLancamentoPagto.Transaction = tr
            cmdInsertpdfuncionario.Transaction = tr
            cmdSelectPdFuncionario.Transaction = tr

            cmdInsertatuliquidacompra.Transaction = tr
            cmdInsertatuliquidatitulo.Transaction = tr
            cmdSelectFornecedorIgnorado.Transaction = tr
            cmdSelectGrupo.Transaction = tr
            cmdSelectSubGrupo.Transaction = tr
            cmdSelectCCusto.Transaction = tr
            cmdSelectCC.Transaction = tr

            cmdFormapagto.Transaction = tr
            cmdLocal.Transaction = tr

        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0)("codigo") = 0
            dtRetorno.Rows(0)("vf") = False

            Return dtRetorno
        End Try

        Try
            Dim reader As SqlDataReader

            Dim chave As Integer = 0


            ' The reader has to be closed before the next command runs on the same connection;
            ' otherwise that command fails because a reader is already open.
            reader = cmdExisteLancamentoPagto.ExecuteReader()
            If reader.Read Then
                chave = reader.GetInt32(0)
            End If
            reader.Close()


            Dim cod_fornecedor As Integer
            Dim cod_grupo As Integer
            Dim ccusto As Integer
            Dim cod_subgrupo As Integer
            Dim cod_nota As Integer
            Dim cod_cc As Integer
            Dim cod_formapagto As Integer
            Dim cod_local As Integer

            ' A chave of 0 means the duplicate check found no row. Only then is the entry inserted
            ' and the payable considered; otherwise chave keeps the existing key.
            If chave = 0 Then
                cmdInsertpdfuncionario.ExecuteNonQuery()
                ' If the read-back finds no row, the resulting Nothing converts to 0, and the
                ' commit below would still report vf True with codigo 0.
                chave = cmdSelectPdFuncionario.ExecuteScalar()


                cmdSelectSubGrupo.Parameters("pcodigo").Value = wn_codpd
                cod_subgrupo = cmdSelectSubGrupo.ExecuteScalar

                cmdFormapagto.Parameters("pcodigo").Value = wn_codpd
                cod_formapagto = cmdFormapagto.ExecuteScalar()

                cmdLocal.Parameters("pcodigo").Value = wn_codpd
                cod_local = cmdLocal.ExecuteScalar()

                ' VB's And evaluates both sides, but all three values have already been fetched,
                ' so this only gates the payable. The func_pd must define a subgroup, a payment
                ' form and a location.
                If cod_subgrupo <> 0 And cod_formapagto <> 0 And cod_local <> 0 Then

                    cmdSelectGrupo.Parameters("pcodigo").Value = cod_subgrupo
                    ' The group is derived from the subgroup configured on the func_pd, not passed
                    ' in by the caller.
                    cod_grupo = cmdSelectGrupo.ExecuteScalar

                    cod_fornecedor = cmdSelectFornecedorIgnorado.ExecuteScalar



                    cmdSelectCCusto.Parameters("pcod_loja").Value = wn_lojalanca
                    ' The cost center is the first cp_ccusto row for the launching store. The top
                    ' 1 has no ordering, so the chosen row is arbitrary when a store has several.
                    ccusto = cmdSelectCCusto.ExecuteScalar()

                    cmdSelectCC.Parameters("pcod_loja").Value = wn_lojalanca
                    cod_cc = cmdSelectCC.ExecuteScalar()

                    ' Without a group or a store account, no note or title is written. The
                    ' employee entry inserted above still commits, so the call reports success
                    ' without a payable.
                    If cod_grupo <> 0 And cod_cc <> 0 Then

                        ' The amount is rounded to two decimals once, for example 10.456 becomes
                        ' 10.46. The note's gross and net values and the title's original and paid
                        ' values all share that rounded figure.
                        wn_valor = Math.Round(wn_valor, 2)

                        cmdInsertatuliquidacompra.Parameters("pnota").Value = ""
                        cmdInsertatuliquidacompra.Parameters("pcod_ccusto").Value = ccusto
                        cmdInsertatuliquidacompra.Parameters("pcod_fornecedor").Value = cod_fornecedor
                        cmdInsertatuliquidacompra.Parameters("pcod_grupo").Value = cod_grupo
                        cmdInsertatuliquidacompra.Parameters("pcod_subgrupo").Value = cod_subgrupo
                        cmdInsertatuliquidacompra.Parameters("pdtemissao").Value = wd_emissao
                        cmdInsertatuliquidacompra.Parameters("pdtlanca").Value = wd_emissao
                        cmdInsertatuliquidacompra.Parameters("pvlbruto").Value = wn_valor
                        cmdInsertatuliquidacompra.Parameters("pvldesconto").Value = 0
                        cmdInsertatuliquidacompra.Parameters("pvlliquido").Value = wn_valor
                        cmdInsertatuliquidacompra.Parameters("pcod_usuario").Value = wn_codusuario
                        cmdInsertatuliquidacompra.Parameters("pautomatico").Value = "N"
                        ' Mid keeps the first 300 characters, and shorter observations pass
                        ' through unchanged.
                        cmdInsertatuliquidacompra.Parameters("pobs").Value = Mid(wc_obs, 1, 300)
                        cmdInsertatuliquidacompra.Parameters("pchaveacesso").Value = ""
                        cmdInsertatuliquidacompra.Parameters("pcod_lojalanca").Value = wn_lojalanca
                        ' The entry's key, new on this path, becomes the note's back-reference, so
                        ' the note can be traced to the employee entry.
                        cmdInsertatuliquidacompra.Parameters("pcod_funcpdfuncionario").Value = chave
                        ' The invoice code is the identity the insert itself returns.
                        cod_nota = cmdInsertatuliquidacompra.ExecuteScalar

                        ' The title is filled as already settled: its due, payment, settlement and
                        ' incidence dates all equal the emission date, and vlpago equals the full
                        ' amount with no discount or interest.
                        cmdInsertatuliquidatitulo.Parameters("pcod_nota").Value = cod_nota
                        cmdInsertatuliquidatitulo.Parameters("pnparcela").Value = 1
                        cmdInsertatuliquidatitulo.Parameters("ptitulo").Value = ""
                        cmdInsertatuliquidatitulo.Parameters("pcod_local").Value = cod_local
                        cmdInsertatuliquidatitulo.Parameters("pcod_status").Value = 2
                        cmdInsertatuliquidatitulo.Parameters("pextra").Value = "N"
                        ' The title falls due on the emission date, not on wd_vencimento, so the
                        ' monthly shift applied above never reaches the payable.
                        cmdInsertatuliquidatitulo.Parameters("pdtvencimento").Value = wd_emissao
                        cmdInsertatuliquidatitulo.Parameters("pvloriginal").Value = wn_valor
                        cmdInsertatuliquidatitulo.Parameters("pvldesconto").Value = 0
                        cmdInsertatuliquidatitulo.Parameters("pvljuros").Value = 0
                        cmdInsertatuliquidatitulo.Parameters("pdocumento").Value = ""
                        cmdInsertatuliquidatitulo.Parameters("pcod_cc").Value = cod_cc
                        cmdInsertatuliquidatitulo.Parameters("pcod_formapagto").Value = cod_formapagto
                        cmdInsertatuliquidatitulo.Parameters("pdtpagamento").Value = wd_emissao
                        cmdInsertatuliquidatitulo.Parameters("pvlpago").Value = wn_valor
                        cmdInsertatuliquidatitulo.Parameters("pdtbaixa").Value = wd_emissao
                        cmdInsertatuliquidatitulo.Parameters("pdtincidencia").Value = wd_emissao
                        cmdInsertatuliquidatitulo.Parameters("pcod_usuariobaixa").Value = wn_codusuario
                        cmdInsertatuliquidatitulo.ExecuteNonQuery()
                    End If
                End If
            End If



            ' One commit covers every path. A duplicate commits an empty transaction, and an
            ' unconfigured func_pd commits just the entry. All of these return vf True with codigo
            ' set to chave.
            tr.Commit()
            Rotinas.fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = ""
            dtRetorno.Rows(0)("codigo") = chave
            dtRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' The rollback undoes the entry, note and title together. If the rollback itself
                ' throws, for example because the connection dropped, the inner Catch replaces the
                ' real error with the generic communication message.
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = ex.Message
                dtRetorno.Rows(0)("codigo") = 0
                dtRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0)("codigo") = 0
                dtRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return dtRetorno
    End Function

    ''' <summary>
    ''' Searches active employees (cod_status=1) whose names contain wc_nome, returning at most 50
    ''' rows in name order. The result table is named "fornecedor". Fill opens and closes the
    ''' connection itself when it finds it closed.
    ''' </summary>
    Public Function buscar_funcionario(wn_registro As Integer, wc_nome As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        Rotinas.criar_tabela("fornecedor", ds, True)
        Dim cmdSelect1 As New SqlClient.SqlCommand
        cmdSelect1.Connection = cn
        ' The wildcards are concatenated inside SQL, so the name stays a parameter. An empty name
        ' matches everyone and returns the first 50 names.
        cmdSelect1.CommandText = "select top 50 func_cadastro.codigo,func_cadastro.nome,func_cadastro.optBloqueioVM,func_cadastro.VMlimite,func_funcao.descricao from func_cadastro inner join func_funcao on func_cadastro.cod_funcao=func_funcao.codigo where func_cadastro.nome LIKE '%' + @pNome + '%' and cod_status=1 order by func_cadastro.nome"
        cmdSelect1.Parameters.Add("pNome", SqlDbType.VarChar)
        cmdSelect1.Parameters("pNome").Value = wc_nome
        Try
            Dim da As New SqlClient.SqlDataAdapter(cmdSelect1)
            da.Fill(ds.Tables("fornecedor"))
        Catch ex As Exception
            ' On failure, the columns are cleared and the table is returned empty rather than as
            ' an exception, so callers must handle a table with no schema.
            ds.Tables("fornecedor").Columns.Clear()
        End Try
        Return ds.Tables("fornecedor")
    End Function

    ''' <summary>
    ''' Loads four tables in one DataSet: the store's active employees, the visible deduction codes,
    ''' the payment method whose IDpagto is 'VM', and the parameter row.
    ''' </summary>
    Public Function dsFuncionario_Verba(wn_registro As Integer, wn_codigoloja As Integer, wc_idPD As String) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        Rotinas.criar_tabela("func_cadastro", ds, True)
        Rotinas.criar_tabela("func_pd", ds, True)
        Rotinas.criar_tabela("venda_pagto", ds, True)
        Rotinas.criar_tabela("parametros", ds, True)
        Dim da As SqlClient.SqlDataAdapter
        Dim cmdSelect1 As New SqlClient.SqlCommand
        cmdSelect1.Connection = cn
        cmdSelect1.CommandText = "select func_cadastro.codigo,func_cadastro.nome,func_cadastro.optBloqueioVM,func_cadastro.VMlimite,func_funcao.descricao from func_cadastro inner join func_funcao on func_cadastro.cod_funcao=func_funcao.codigo where cod_lojatrabalho=@pcod_lojatrabalho and cod_status=1 order by func_cadastro.nome"
        cmdSelect1.Parameters.Add("pcod_lojatrabalho", SqlDbType.Int)
        cmdSelect1.Parameters("pcod_lojatrabalho").Value = wn_codigoloja
        Dim cmdSelect2 As New SqlClient.SqlCommand
        cmdSelect2.Connection = cn
        ' wc_idPD chooses the filter. "TUDO" lists every visible deduction code, an empty string
        ' lists only codes whose idPD is empty, and any other value lists codes whose idPD equals
        ' it.
        Select Case wc_idPD
            Case "TUDO"
                cmdSelect2.CommandText = "select codigo,descricao from func_pd where pd='D' and lojavisualiza=1 order by descricao"
            Case ""
                cmdSelect2.CommandText = "select codigo,descricao from func_pd where pd='D' and lojavisualiza=1 and idPD='' order by descricao"
            Case Else
                cmdSelect2.CommandText = "select codigo,descricao from func_pd where pd='D' and lojavisualiza=1 and idPD=@pidPD order by descricao"
                cmdSelect2.Parameters.Add("pidPD", SqlDbType.VarChar)
                cmdSelect2.Parameters("pidPD").Value = wc_idPD
        End Select
        Dim cmdSelect3 As New SqlClient.SqlCommand
        cmdSelect3.Connection = cn
        'seleciona VM do sistema
        cmdSelect3.CommandText = "select * from venda_pagto where IDpagto = 'VM'"
        Dim cmdSelect4 As New SqlClient.SqlCommand
        cmdSelect4.Connection = cn
        'seleciona o dia do vale, máximo de parcelas vm e extensão do vale
        cmdSelect4.CommandText = "select diavale,maxparcelasvale,extensaovale,ImpComprovanteFunc from parametros"
        Try
            ' The four fills run in order with no transaction. Any failure clears every table, so
            ' the caller never receives a partly filled DataSet.
            da = New SqlClient.SqlDataAdapter(cmdSelect1)
            da.Fill(ds.Tables("func_cadastro"))
            da = New SqlClient.SqlDataAdapter(cmdSelect2)
            da.Fill(ds.Tables("func_pd"))
            da = New SqlClient.SqlDataAdapter(cmdSelect3)
            da.Fill(ds.Tables("venda_pagto"))
            da = New SqlClient.SqlDataAdapter(cmdSelect4)
            da.Fill(ds.Tables("parametros"))
        Catch ex As Exception
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Inserts wn_qtdparcelas monthly employee entries and links them all by setting grupovm to the
    ''' first installment's key. On success that key comes back in codigo. There is no duplicate
    ''' check here and no payable is created.
    ''' </summary>
    Public Function frmPDFuncionarioIncluir_VM(wn_registro As Integer, wn_codfunc As Integer, wn_codpd As Integer, wn_lojalanca As Integer, wd_emissao As Date,
                                            wd_vencimento1 As Date, wn_valor1 As Single, wn_qtdparcelas As Integer, wc_obs As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dtRetorno As New DataTable("retorno")

        dtRetorno.Columns.Add("mensagem", GetType(System.String))
        dtRetorno.Columns.Add("codigo", GetType(System.Int32))
        dtRetorno.Columns.Add("vf", GetType(System.Boolean))

        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("mensagem") = ""
        dtRetorno.Rows(0)("codigo") = 0
        dtRetorno.Rows(0)("vf") = False

        Dim cmdInsertpdfuncionario As New SqlClient.SqlCommand
        cmdInsertpdfuncionario.Connection = cn
        cmdInsertpdfuncionario.CommandText = "insert into func_pdfuncionario (codfunc,cod_pd,cod_lojalanca,emissao,vencimento,valor,obs) values (@pcodfunc,@pcod_pd,@pcod_lojalanca,@pemissao,@pvencimento,@pvalor,@pobs)"
        cmdInsertpdfuncionario.Parameters.Add("pcodfunc", SqlDbType.Int)
        cmdInsertpdfuncionario.Parameters.Add("pcod_pd", SqlDbType.Int)
        cmdInsertpdfuncionario.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        cmdInsertpdfuncionario.Parameters.Add("pemissao", SqlDbType.Date)
        cmdInsertpdfuncionario.Parameters.Add("pvencimento", SqlDbType.Date)
        cmdInsertpdfuncionario.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdInsertpdfuncionario.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cmdSelectPdFuncionario As New SqlClient.SqlCommand
        cmdSelectPdFuncionario.Connection = cn
        cmdSelectPdFuncionario.CommandText = "select top 1 chave from func_pdfuncionario where codfunc=@pcodfunc order by chave desc"
        cmdSelectPdFuncionario.Parameters.Add("pcodfunc", SqlDbType.Int)
        cmdSelectPdFuncionario.Parameters("pcodfunc").Value = wn_codfunc

        Dim cmdSelectPdFuncionario2 As New SqlClient.SqlCommand
        cmdSelectPdFuncionario2.Connection = cn
        cmdSelectPdFuncionario2.CommandText = "update func_pdfuncionario set grupovm=@pgrupovm where chave=@pchave"
        cmdSelectPdFuncionario2.Parameters.Add("pgrupovm", SqlDbType.Int)
        cmdSelectPdFuncionario2.Parameters.Add("pchave", SqlDbType.Int)

        Dim tr As SqlTransaction
        Dim vgrupovm As Integer = 0
        Dim vchave As Integer = 0

        ' dtCodigos collects each inserted key so that the second loop can stamp the group on
        ' every installment.
        Dim dtCodigos As New DataTable("codigos")
        dtCodigos.Columns.Add("chave", GetType(System.Int32))

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmdInsertpdfuncionario.Transaction = tr
            cmdSelectPdFuncionario.Transaction = tr
            cmdSelectPdFuncionario2.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRetorno.Rows(0)("codigo") = 0
            dtRetorno.Rows(0)("vf") = False

            Return dtRetorno
        End Try

        Try
            ' Each installment gets the full wn_valor1, which is not divided by the count. Its due
            ' date is the first due date plus i-1 months, and its observation gets a suffix. For
            ' example, 3 installments from 10/03 fall on 10/03, 10/04 and 10/05, with observations
            ' ending "(1/3)", "(2/3)" and "(3/3)". With a count of 0 or less, nothing is inserted
            ' and the call still commits, returning codigo 0 and vf True.
            For i = 1 To wn_qtdparcelas

                cmdInsertpdfuncionario.Parameters("pcodfunc").Value = wn_codfunc
                cmdInsertpdfuncionario.Parameters("pcod_pd").Value = wn_codpd
                cmdInsertpdfuncionario.Parameters("pcod_lojalanca").Value = wn_lojalanca
                cmdInsertpdfuncionario.Parameters("pemissao").Value = wd_emissao
                cmdInsertpdfuncionario.Parameters("pvencimento").Value = wd_vencimento1.AddMonths(i - 1)
                cmdInsertpdfuncionario.Parameters("pvalor").Value = wn_valor1
                cmdInsertpdfuncionario.Parameters("pobs").Value = wc_obs & " - (" & Trim(i.ToString) & "/" & Trim(wn_qtdparcelas.ToString) & ")"

                cmdInsertpdfuncionario.ExecuteNonQuery()
                ' The key is read back as the employee's highest chave, inside the same
                ' transaction, immediately after each insert.
                vchave = cmdSelectPdFuncionario.ExecuteScalar()
                ' The group id is the first installment's own key, so that row's grupovm points to
                ' itself.
                If i = 1 Then
                    vgrupovm = vchave
                End If
                dtCodigos.Rows.Add()
                dtCodigos.Rows(dtCodigos.Rows.Count - 1)("chave") = vchave
            Next


            ' The second pass updates every collected row, the first included, with the same group
            ' key.
            For i = 0 To dtCodigos.Rows.Count - 1
                With dtCodigos.Rows(i)
                    cmdSelectPdFuncionario2.Parameters("pgrupovm").Value = vgrupovm
                    cmdSelectPdFuncionario2.Parameters("pchave").Value = .Item("chave")
                    cmdSelectPdFuncionario2.ExecuteNonQuery()
                End With
            Next

            ' All installments and their group updates commit together, and any failure rolls back
            ' every one of them.
            tr.Commit()
            Rotinas.fechar_cn(cn)
            dtRetorno.Rows(0)("mensagem") = ""
            dtRetorno.Rows(0)("codigo") = vgrupovm
            dtRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = ex.Message
                dtRetorno.Rows(0)("codigo") = 0
                dtRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                dtRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRetorno.Rows(0)("codigo") = 0
                dtRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return dtRetorno
    End Function

    ''' <summary>
    ''' Returns the codcancela stored for the entry with key wn_chave. Any exception, a failed
    ''' connection included, yields an empty string, so callers cannot tell an error from an empty
    ''' code.
    ''' </summary>
    Public Function pegar_codigo_cancelamento(wn_registro As Integer, wn_chave As Integer) As String
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim vretorno As String = ""
        Dim cmdSelect As New SqlClient.SqlCommand
        cmdSelect.Connection = cn
        cmdSelect.CommandText = "select codcancela from func_pdfuncionario where chave=@pchave"
        cmdSelect.Parameters.Add("pchave", SqlDbType.Int)
        cmdSelect.Parameters("pchave").Value = wn_chave
        Try
            Rotinas.abrir_cnSQL(cn)
            ' ExecuteScalar reads the first column of the first row. The result is converted to
            ' String on assignment, and a conversion that throws is caught below.
            vretorno = cmdSelect.ExecuteScalar
            Rotinas.fechar_cn(cn)
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            vretorno = ""
        End Try
        Return vretorno
    End Function

End Module
End Namespace
