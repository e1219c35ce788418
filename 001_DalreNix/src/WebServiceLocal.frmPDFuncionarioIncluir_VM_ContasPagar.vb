' Records an employee's entry in func_pdfuncionario as one row per monthly installment and, when
' the entry's code is fully configured, adds a single accounts-payable note (cp_nota) with one
' title (cp_titulo) for the total. A second function removes everything one call of the first
' created. Both use the same key of id_duplicidade, cod_lojalanca and emissao, so a repeated call
' is answered with the stored group instead of new rows. Each function runs all its commands in
' one transaction on a connection opened by abrir_cnSQL and closed by fechar_cn. Each reports its
' outcome as a one-row DataTable rather than by throwing.
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns a one-row table. On success, vf is True and codigo is the group key shared by all
    ''' installment rows, which is the chave of the first installment. On failure, vf is False,
    ''' codigo is 0 and mensagem holds the reason. wn_valor1 is stored on every installment, while
    ''' wn_valortotal is used only for the payable note and title.
    ''' </summary>
    Public Function frmPDFuncionarioIncluir_VM_ContasPagar(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento1 As Date, ByVal wn_valor1 As Single, ByVal wn_qtdparcelas As Integer, ByVal wc_obs As String, ByVal wn_codusuario As Integer, ByVal wn_valortotal As Single, wn_idduplicidade As Integer) As DataTable
        Dim cnSQL As New SqlClient.SqlConnection
        ' string_conexao picks the connection string from wn_registro; nothing is opened until
        ' abrir_cnSQL runs inside the first Try.
        cnSQL.ConnectionString = string_conexao(wn_registro)

        ' The row is filled with failure defaults up front, so any early Return already carries a
        ' complete row.
        Dim dretorno As New DataTable("retorno")
        dretorno.Columns.Add("mensagem", GetType(String))
        dretorno.Columns.Add("codigo", GetType(Integer))
        dretorno.Columns.Add("vf", GetType(Boolean))
        dretorno.Rows.Add()
        dretorno.Rows(0)("mensagem") = ""
        dretorno.Rows(0)("codigo") = 0
        dretorno.Rows(0)("vf") = False

        Dim readFuncPdFuncionario As New SqlClient.SqlCommand
        readFuncPdFuncionario.Connection = cnSQL
        ' This is the duplicate check. Ascending order makes top 1 the smallest chave, which is
        ' the first installment's chave and therefore the group key, so a repeat call returns the
        ' same codigo as the original one.
        readFuncPdFuncionario.CommandText = "select top 1 chave from func_pdfuncionario where id_duplicidade=@pid_duplicidade and cod_lojalanca=@pcod_lojalanca and emissao=@pemissao order by chave"
        readFuncPdFuncionario.Parameters.Add("pid_duplicidade", SqlDbType.Int)
        readFuncPdFuncionario.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        readFuncPdFuncionario.Parameters.Add("pemissao", SqlDbType.Date)
        readFuncPdFuncionario.Parameters("pid_duplicidade").Value = wn_idduplicidade
        readFuncPdFuncionario.Parameters("pcod_lojalanca").Value = wn_lojalanca
        readFuncPdFuncionario.Parameters("pemissao").Value = wd_emissao

        ' Values are set per installment inside the loop, because one command object is reused for
        ' every row.
        Dim insertFuncPdFuncionario As New SqlClient.SqlCommand
        insertFuncPdFuncionario.Connection = cnSQL
        insertFuncPdFuncionario.CommandText = "insert into func_pdfuncionario (codfunc,cod_pd,cod_lojalanca,emissao,vencimento,valor,obs,id_duplicidade) values (@pcodfunc,@pcod_pd,@pcod_lojalanca,@pemissao,@pvencimento,@pvalor,@pobs,@pid_duplicidade)"
        insertFuncPdFuncionario.Parameters.Add("pcodfunc", SqlDbType.Int)
        insertFuncPdFuncionario.Parameters.Add("pcod_pd", SqlDbType.Int)
        insertFuncPdFuncionario.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        insertFuncPdFuncionario.Parameters.Add("pemissao", SqlDbType.Date)
        insertFuncPdFuncionario.Parameters.Add("pvencimento", SqlDbType.Date)
        insertFuncPdFuncionario.Parameters.Add("pvalor", SqlDbType.Decimal)
        insertFuncPdFuncionario.Parameters.Add("pobs", SqlDbType.VarChar)
        insertFuncPdFuncionario.Parameters.Add("pid_duplicidade", SqlDbType.Int)

        Dim maxchaveFuncPdFuncionario As New SqlClient.SqlCommand
        maxchaveFuncPdFuncionario.Connection = cnSQL
        ' The new row's key is read back as the highest chave for this employee, taken right after
        ' each insert within the same transaction. The whole insert path depends on that read
        ' returning the row just written.
        maxchaveFuncPdFuncionario.CommandText = "select top 1 chave from func_pdfuncionario where codfunc=@pcodfunc order by chave desc"
        maxchaveFuncPdFuncionario.Parameters.Add("pcodfunc", SqlDbType.Int)
        maxchaveFuncPdFuncionario.Parameters("pcodfunc").Value = wn_codfunc

        Dim updateGrupoVM As New SqlClient.SqlCommand
        updateGrupoVM.Connection = cnSQL
        ' The second pass stamps every installment with the group key once the first installment's
        ' chave is known.
        updateGrupoVM.CommandText = "update func_pdfuncionario set grupovm=@pgrupovm where chave=@pchave"
        updateGrupoVM.Parameters.Add("pgrupovm", SqlDbType.Int)
        updateGrupoVM.Parameters.Add("pchave", SqlDbType.Int)

        Dim insertCpNota As New SqlCommand
        insertCpNota.Connection = cnSQL
        ' The batch returns scope_identity cast to int, so ExecuteScalar gives the identity of
        ' this insert rather than a separate lookup.
        insertCpNota.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca," + _
                                   "vlbruto,vldesconto,vlliquido,cod_usuario,automatico,obs,chaveacesso,cod_lojalanca,cod_funcpdfuncionario) values (@pnota,@pcod_ccusto," + _
                                    "@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_usuario,@pautomatico,@pobs," + _
                                    "@pchaveacesso,@pcod_lojalanca,@pcod_funcpdfuncionario); select cast(scope_identity() as int)"

        insertCpNota.Parameters.Add("pnota", SqlDbType.VarChar)
        insertCpNota.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        insertCpNota.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        insertCpNota.Parameters.Add("pcod_grupo", SqlDbType.Int)
        insertCpNota.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        insertCpNota.Parameters.Add("pdtemissao", SqlDbType.Date)
        insertCpNota.Parameters.Add("pdtlanca", SqlDbType.Date)
        insertCpNota.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        insertCpNota.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        insertCpNota.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        insertCpNota.Parameters.Add("pcod_usuario", SqlDbType.Int)
        insertCpNota.Parameters.Add("pautomatico", SqlDbType.VarChar)
        insertCpNota.Parameters.Add("pobs", SqlDbType.VarChar)
        insertCpNota.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        insertCpNota.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        insertCpNota.Parameters.Add("pcod_funcpdfuncionario", SqlDbType.Int)

        Dim insertCpTitulo As New SqlClient.SqlCommand
        insertCpTitulo.Connection = cnSQL
        ' The title is inserted with payment and write-off fields already filled, in the same
        ' statement as its due date and amount.
        insertCpTitulo.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,extra,dtvencimento," + _
                                    "vloriginal,vldesconto,vljuros,documento,cod_cc,cod_formapagto,dtpagamento,vlpago,dtbaixa,dtincidencia,cod_usuariobaixa) values (@pcod_nota,@pnparcela,@ptitulo," + _
                                    "@pcod_local,@pcod_status,@pextra,@pdtvencimento,@pvloriginal,@pvldesconto,@pvljuros,@pdocumento,@pcod_cc,@pcod_formapagto,@pdtpagamento,@pvlpago,@pdtbaixa," + _
                                    "@pdtincidencia,@pcod_usuariobaixa)"
        insertCpTitulo.Parameters.Add("pcod_nota", SqlDbType.Int)
        insertCpTitulo.Parameters.Add("pnparcela", SqlDbType.Int)
        insertCpTitulo.Parameters.Add("ptitulo", SqlDbType.VarChar)
        insertCpTitulo.Parameters.Add("pcod_local", SqlDbType.Int)
        insertCpTitulo.Parameters.Add("pcod_status", SqlDbType.Int)
        insertCpTitulo.Parameters.Add("pextra", SqlDbType.VarChar)
        insertCpTitulo.Parameters.Add("pdtvencimento", SqlDbType.Date)
        insertCpTitulo.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        insertCpTitulo.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        insertCpTitulo.Parameters.Add("pvljuros", SqlDbType.Decimal)
        insertCpTitulo.Parameters.Add("pdocumento", SqlDbType.VarChar)
        insertCpTitulo.Parameters.Add("pcod_cc", SqlDbType.Int)
        insertCpTitulo.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        insertCpTitulo.Parameters.Add("pdtpagamento", SqlDbType.Date)
        insertCpTitulo.Parameters.Add("pvlpago", SqlDbType.Decimal)
        insertCpTitulo.Parameters.Add("pdtbaixa", SqlDbType.Date)
        insertCpTitulo.Parameters.Add("pdtincidencia", SqlDbType.Date)
        insertCpTitulo.Parameters.Add("pcod_usuariobaixa", SqlDbType.Int)

        Dim readFornecedorIndefinido As New SqlCommand
        readFornecedorIndefinido.Connection = cnSQL
        ' ExecuteScalar takes the first row's codigo if several suppliers are flagged. This value
        ' is not part of the guard below, so with no flagged supplier the note is written with 0.
        readFornecedorIndefinido.CommandText = "select codigo from fornecedor where indefinido=1"

        Dim readGrupo As New SqlClient.SqlCommand
        readGrupo.Connection = cnSQL
        ' This resolves the subgroup's parent group. A missing subgroup converts to 0, and that
        ' blocks the note.
        readGrupo.CommandText = "select cod_grupo from cp_subgrupo where codigo=@pcodigo"
        readGrupo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim readSubGrupo As New SqlClient.SqlCommand
        readSubGrupo.Connection = cnSQL
        ' The ISNULL here and in the two func_pd reads below maps a NULL column to 0. A missing
        ' func_pd row gives Nothing, which the implicit Integer conversion also turns into 0, so
        ' both cases are treated as "not configured".
        readSubGrupo.CommandText = "select isnull(cod_subgrupo,0) from func_pd where codigo=@pcodigo"
        readSubGrupo.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim readCp_CCusto As New SqlClient.SqlCommand
        readCp_CCusto.Connection = cnSQL
        ' Top 1 has no ORDER BY, so a store with several cost centers gets whichever row the
        ' server returns first.
        readCp_CCusto.CommandText = "select top 1 codigo from cp_ccusto where cod_loja=@pcod_loja"
        readCp_CCusto.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim readCp_CCusto_codccloja As New SqlClient.SqlCommand
        readCp_CCusto_codccloja.Connection = cnSQL
        ' The command has no top 1; ExecuteScalar still reads only the first row. The value feeds
        ' cp_titulo.cod_cc, and a 0 result skips the note.
        readCp_CCusto_codccloja.CommandText = "select ISNULL(cod_ccloja,0) from cp_ccusto where cod_loja=@pcod_loja"
        readCp_CCusto_codccloja.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim readFormaPagto As New SqlClient.SqlCommand
        readFormaPagto.Connection = cnSQL
        readFormaPagto.CommandText = "select isnull(cod_formapagto,0) from func_pd where codigo=@pcodigo"
        readFormaPagto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim readLocal As New SqlClient.SqlCommand
        readLocal.Connection = cnSQL
        readLocal.CommandText = "select isnull(cod_local,0) from func_pd where codigo=@pcodigo"
        readLocal.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim myTrans As SqlClient.SqlTransaction
        ' A value of 0 means "no existing group found". Both the duplicate check and the
        ' zero-installment case leave it at 0.
        Dim wn_grupovm As Integer = 0
        Dim wn_novo_grupovm As Integer = 0
        Dim wn_parcela As Integer
        ' This collects the chave of each inserted installment, so the grouping update can revisit
        ' them after the first key is known.
        Dim dt_codigos As New DataTable("codigos")
        dt_codigos.Columns.Add("chave", GetType(Integer))

        Dim wn_cod_fornecedor As Integer = 0
        Dim wn_codgrupo As Integer = 0
        Dim wn_codsubgrupo As Integer = 0
        Dim wn_codccusto As Integer = 0
        Dim wn_codnota As Integer = 0
        Dim wn_codccloja As Integer = 0
        Dim wn_codformapagto As Integer = 0
        Dim wn_codlocal As Integer = 0

        Dim rstFuncPdFuncionario As SqlClient.SqlDataReader
        ' Opening and starting the transaction are kept in their own Try. If either fails, the
        ' function returns before myTrans is used, which is why the second Try can call Commit and
        ' Rollback without a null check.
        Try
            Call abrir_cnSQL(cnSQL)
            ' Every command must be bound to the transaction. A SqlCommand on a connection with an
            ' open transaction throws if its Transaction property is not set.
            myTrans = cnSQL.BeginTransaction()
            readFuncPdFuncionario.Transaction = myTrans
            insertFuncPdFuncionario.Transaction = myTrans
            maxchaveFuncPdFuncionario.Transaction = myTrans
            updateGrupoVM.Transaction = myTrans
            insertCpNota.Transaction = myTrans
            insertCpTitulo.Transaction = myTrans
            readFornecedorIndefinido.Transaction = myTrans
            readGrupo.Transaction = myTrans
            readSubGrupo.Transaction = myTrans
            readCp_CCusto.Transaction = myTrans
            readCp_CCusto_codccloja.Transaction = myTrans
            readFormaPagto.Transaction = myTrans
            readLocal.Transaction = myTrans
        Catch ex As Exception
            Call fechar_cn(cnSQL)
            dretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dretorno.Rows(0)("codigo") = 0
            dretorno.Rows(0)("vf") = False
            Return dretorno
        End Try
        Try
            rstFuncPdFuncionario = readFuncPdFuncionario.ExecuteReader
            ' With no matching row, Read is False and wn_grupovm stays 0, which selects the insert
            ' path.
            If rstFuncPdFuncionario.Read Then
                wn_grupovm = rstFuncPdFuncionario.GetInt32(0)
            End If
            ' The reader must be closed before any other command runs on this connection, because
            ' only one open reader is allowed per connection.
            rstFuncPdFuncionario.Close()

            ' When a group already exists, nothing is inserted. The transaction is committed empty
            ' and the existing group key is returned with vf True.
            If wn_grupovm = 0 Then

                ' With wn_qtdparcelas below 1, the loop body never runs and wn_grupovm stays 0.
                ' The payable note may still be written with cod_funcpdfuncionario 0, and codigo 0
                ' is returned with vf True.
                For wn_parcela = 1 To wn_qtdparcelas
                    insertFuncPdFuncionario.Parameters("pcodfunc").Value = wn_codfunc
                    insertFuncPdFuncionario.Parameters("pcod_pd").Value = wn_codpd
                    insertFuncPdFuncionario.Parameters("pcod_lojalanca").Value = wn_lojalanca
                    insertFuncPdFuncionario.Parameters("pemissao").Value = wd_emissao
                    ' Installment n is due n-1 months after the first due date. AddMonths clamps
                    ' to the month's end, so a first due date of Jan 31 gives Feb 28 or 29 for
                    ' installment 2 and Mar 31 for installment 3.
                    insertFuncPdFuncionario.Parameters("pvencimento").Value = wd_vencimento1.AddMonths((wn_parcela - 1))
                    insertFuncPdFuncionario.Parameters("pvalor").Value = wn_valor1
                    ' This appends the position to the note. For example, wc_obs "Adiantamento"
                    ' with 3 installments gives "Adiantamento - (2/3)" on the second row.
                    insertFuncPdFuncionario.Parameters("pobs").Value = wc_obs + " - (" + Trim(wn_parcela.ToString) + "/" + Trim(wn_qtdparcelas.ToString) + ")"
                    insertFuncPdFuncionario.Parameters("pid_duplicidade").Value = wn_idduplicidade
                    insertFuncPdFuncionario.ExecuteNonQuery()
                    wn_novo_grupovm = maxchaveFuncPdFuncionario.ExecuteScalar()
                    ' Only the first installment's key becomes the group key. For example, with
                    ' inserted chaves 501, 502 and 503, every row later gets grupovm 501.
                    If wn_parcela = 1 Then
                        wn_grupovm = wn_novo_grupovm
                    End If

                    dt_codigos.Rows.Add()
                    dt_codigos.Rows(dt_codigos.Rows.Count - 1)("chave") = wn_novo_grupovm
                Next

                ' The loop counter is reused here as a 0-based row index. Each stored chave gets
                ' the group key, including the first row, which points to itself.
                For wn_parcela = 0 To dt_codigos.Rows.Count - 1
                    With dt_codigos.Rows(wn_parcela)
                        updateGrupoVM.Parameters("pgrupovm").Value = wn_grupovm
                        updateGrupoVM.Parameters("pchave").Value = .Item("chave")
                        updateGrupoVM.ExecuteNonQuery()
                    End With
                Next

                'criando titulos a pagar
                readSubGrupo.Parameters("pcodigo").Value = wn_codpd
                ' All three func_pd settings are read before deciding, and the note is created
                ' only when the subgroup, payment method and location are all non-zero.
                wn_codsubgrupo = readSubGrupo.ExecuteScalar
                readFormaPagto.Parameters("pcodigo").Value = wn_codpd
                wn_codformapagto = readFormaPagto.ExecuteScalar
                readLocal.Parameters("pcodigo").Value = wn_codpd
                wn_codlocal = readLocal.ExecuteScalar

                ' If any setting is missing, the installment rows are still committed, but no
                ' cp_nota or cp_titulo is written.
                If wn_codsubgrupo <> 0 And wn_codformapagto <> 0 And wn_codlocal <> 0 Then
                    readGrupo.Parameters("pcodigo").Value = wn_codsubgrupo
                    wn_codgrupo = readGrupo.ExecuteScalar
                    wn_cod_fornecedor = readFornecedorIndefinido.ExecuteScalar
                    readCp_CCusto.Parameters("pcod_loja").Value = wn_lojalanca
                    wn_codccusto = readCp_CCusto.ExecuteScalar
                    readCp_CCusto_codccloja.Parameters("pcod_loja").Value = wn_lojalanca
                    wn_codccloja = readCp_CCusto_codccloja.ExecuteScalar
                    ' A subgroup without a group, or a store without a cod_ccloja, also skips the
                    ' note while keeping the installments.
                    If wn_codgrupo <> 0 And wn_codccloja <> 0 Then
                        ' Math.Round works on Double and the result goes back into the Single. For
                        ' example, 150.337 becomes 150.34, and the same rounded value is used for
                        ' gross, net, original and paid amounts.
                        wn_valortotal = Math.Round(wn_valortotal, 2)
                        insertCpNota.Parameters("pnota").Value = ""
                        insertCpNota.Parameters("pcod_ccusto").Value = wn_codccusto
                        insertCpNota.Parameters("pcod_fornecedor").Value = wn_cod_fornecedor
                        insertCpNota.Parameters("pcod_grupo").Value = wn_codgrupo
                        insertCpNota.Parameters("pcod_subgrupo").Value = wn_codsubgrupo
                        insertCpNota.Parameters("pdtemissao").Value = wd_emissao
                        insertCpNota.Parameters("pdtlanca").Value = wd_emissao
                        insertCpNota.Parameters("pvlbruto").Value = wn_valortotal
                        insertCpNota.Parameters("pvldesconto").Value = 0
                        insertCpNota.Parameters("pvlliquido").Value = wn_valortotal
                        insertCpNota.Parameters("pcod_usuario").Value = wn_codusuario
                        insertCpNota.Parameters("pautomatico").Value = "N"
                        ' Mid keeps only the first 300 characters. The installment suffix is not
                        ' included here, because the note covers all installments.
                        insertCpNota.Parameters("pobs").Value = Mid(wc_obs, 1, 300)
                        insertCpNota.Parameters("pchaveacesso").Value = ""
                        insertCpNota.Parameters("pcod_lojalanca").Value = wn_lojalanca
                        ' The note points at the group key. The delete function relies on this
                        ' link when it finds notes through the chave values of the group's rows.
                        insertCpNota.Parameters("pcod_funcpdfuncionario").Value = wn_grupovm
                        ' The new note's code is the identity the insert itself returns.
                        wn_codnota = insertCpNota.ExecuteScalar
                        insertCpTitulo.Parameters("pcod_nota").Value = wn_codnota
                        ' Exactly one title, numbered 1, is written for the full total, whatever
                        ' the number of installments.
                        insertCpTitulo.Parameters("pnparcela").Value = 1
                        insertCpTitulo.Parameters("ptitulo").Value = ""
                        insertCpTitulo.Parameters("pcod_local").Value = wn_codlocal
                        ' The status, the zero discount and interest, and the due, payment,
                        ' write-off and incidence dates all set to wd_emissao record the title as
                        ' settled on the emission date, with vlpago equal to vloriginal.
                        insertCpTitulo.Parameters("pcod_status").Value = 2
                        insertCpTitulo.Parameters("pextra").Value = "N"
                        insertCpTitulo.Parameters("pdtvencimento").Value = wd_emissao
                        insertCpTitulo.Parameters("pvloriginal").Value = wn_valortotal
                        insertCpTitulo.Parameters("pvldesconto").Value = 0
                        insertCpTitulo.Parameters("pvljuros").Value = 0
                        insertCpTitulo.Parameters("pdocumento").Value = ""
                        insertCpTitulo.Parameters("pcod_cc").Value = wn_codccloja
                        insertCpTitulo.Parameters("pcod_formapagto").Value = wn_codformapagto
                        insertCpTitulo.Parameters("pdtpagamento").Value = wd_emissao
                        insertCpTitulo.Parameters("pvlpago").Value = wn_valortotal
                        insertCpTitulo.Parameters("pdtbaixa").Value = wd_emissao
                        insertCpTitulo.Parameters("pdtincidencia").Value = wd_emissao
                        insertCpTitulo.Parameters("pcod_usuariobaixa").Value = wn_codusuario
                        insertCpTitulo.ExecuteNonQuery()
                    End If
                End If
            End If
            ' The commit covers both the installment rows and any note and title. If any earlier
            ' statement fails, control jumps to the Catch and none of them persist.
            myTrans.Commit()
            Call fechar_cn(cnSQL)
            dretorno.Rows(0)("mensagem") = ""
            ' On the duplicate path, this is the stored group key found by the first query, not a
            ' newly created one.
            dretorno.Rows(0)("codigo") = wn_grupovm
            dretorno.Rows(0)("vf") = True
            Return dretorno
        Catch ex As Exception
            Try
                ' Rollback can itself throw if the connection has dropped. The nested Try then
                ' replaces the SQL error text with a generic connection message.
                myTrans.Rollback()
                Call fechar_cn(cnSQL)
                dretorno.Rows(0)("mensagem") = ex.Message
                dretorno.Rows(0)("codigo") = 0
                dretorno.Rows(0)("vf") = False
            Catch excep As Exception
                Call fechar_cn(cnSQL)
                dretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dretorno.Rows(0)("codigo") = 0
                dretorno.Rows(0)("vf") = False
            End Try
        End Try
        Return dretorno
    End Function

    ''' <summary>
    ''' Deletes the titles, notes and installment rows matching one duplicate key and returns a
    ''' one-row table whose vf is True on success. No rows matching is not an error.
    ''' </summary>
    Public Function frmPDFuncionarioExcluirDuplicidade(ByVal wn_registro As Integer, wn_lojalanca As Integer, wd_emissao As Date, wn_idduplicidade As Integer) As DataTable
        Dim cnSQL As New SqlClient.SqlConnection
        cnSQL.ConnectionString = string_conexao(wn_registro)

        Dim dretorno As New DataTable("retorno")
        dretorno.Columns.Add("mensagem", GetType(String))
        dretorno.Columns.Add("vf", GetType(Boolean))
        dretorno.Rows.Add()
        dretorno.Rows(0)("mensagem") = ""
        dretorno.Rows(0)("vf") = False

        ' This removes every installment of the group, not only the first, because all of them
        ' share the same id_duplicidade, store and emission date.
        Dim deleteFuncPdFuncionario As New SqlClient.SqlCommand
        deleteFuncPdFuncionario.Connection = cnSQL
        deleteFuncPdFuncionario.CommandText = "delete from func_pdfuncionario where id_duplicidade=@pid_duplicidade and cod_lojalanca=@pcod_lojalanca and emissao=@pemissao"
        deleteFuncPdFuncionario.Parameters.Add("pid_duplicidade", SqlDbType.Int)
        deleteFuncPdFuncionario.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        deleteFuncPdFuncionario.Parameters.Add("pemissao", SqlDbType.Date)
        deleteFuncPdFuncionario.Parameters("pid_duplicidade").Value = wn_idduplicidade
        deleteFuncPdFuncionario.Parameters("pcod_lojalanca").Value = wn_lojalanca
        deleteFuncPdFuncionario.Parameters("pemissao").Value = wd_emissao

        Dim deleteCpNota As New SqlCommand
        deleteCpNota.Connection = cnSQL
        ' Notes are matched through any chave of the group, and that set includes the group key
        ' stored in cod_funcpdfuncionario.
        deleteCpNota.CommandText = "delete from cp_nota where cod_funcpdfuncionario in (select chave from func_pdfuncionario where id_duplicidade=@pid_duplicidade and cod_lojalanca=@pcod_lojalanca and emissao=@pemissao)"
        deleteCpNota.Parameters.Add("pid_duplicidade", SqlDbType.Int)
        deleteCpNota.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        deleteCpNota.Parameters.Add("pemissao", SqlDbType.Date)
        deleteCpNota.Parameters("pid_duplicidade").Value = wn_idduplicidade
        deleteCpNota.Parameters("pcod_lojalanca").Value = wn_lojalanca
        deleteCpNota.Parameters("pemissao").Value = wd_emissao

        Dim deleteCpTitulo As New SqlClient.SqlCommand
        deleteCpTitulo.Connection = cnSQL
        ' Titles are reached through their note, which is reached through the installment rows, so
        ' this statement depends on both parent tables still holding the matching rows.
        deleteCpTitulo.CommandText = "delete from cp_titulo where cod_nota in (select codigo from cp_nota where cod_funcpdfuncionario in (select chave from func_pdfuncionario where id_duplicidade=@pid_duplicidade and cod_lojalanca=@pcod_lojalanca and emissao=@pemissao))"
        deleteCpTitulo.Parameters.Add("pid_duplicidade", SqlDbType.Int)
        deleteCpTitulo.Parameters.Add("pcod_lojalanca", SqlDbType.Int)
        deleteCpTitulo.Parameters.Add("pemissao", SqlDbType.Date)
        deleteCpTitulo.Parameters("pid_duplicidade").Value = wn_idduplicidade
        deleteCpTitulo.Parameters("pcod_lojalanca").Value = wn_lojalanca
        deleteCpTitulo.Parameters("pemissao").Value = wd_emissao

        Dim myTrans As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnSQL)
            ' As in the insert function, an open or BeginTransaction failure returns before
            ' myTrans is used.
            myTrans = cnSQL.BeginTransaction()
            deleteFuncPdFuncionario.Transaction = myTrans
            deleteCpNota.Transaction = myTrans
            deleteCpTitulo.Transaction = myTrans
        Catch ex As Exception
            Call fechar_cn(cnSQL)
            dretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dretorno.Rows(0)("vf") = False
            Return dretorno
        End Try
        Try
            ' Children are deleted first. If func_pdfuncionario rows went first, the subqueries in
            ' the other two deletes would match nothing and leave orphaned notes and titles.
            ' cp_nota must in turn still exist while cp_titulo is deleted.
            deleteCpTitulo.ExecuteNonQuery()
            deleteCpNota.ExecuteNonQuery()
            deleteFuncPdFuncionario.ExecuteNonQuery()
            ' All three deletes succeed or fail together. A failure in any of them rolls back the
            ' others.
            myTrans.Commit()
            Call fechar_cn(cnSQL)
            dretorno.Rows(0)("mensagem") = ""
            dretorno.Rows(0)("vf") = True
            Return dretorno
        Catch ex As Exception
            Try
                ' As in the insert function, a failed rollback falls through to the generic
                ' connection message.
                myTrans.Rollback()
                Call fechar_cn(cnSQL)
                dretorno.Rows(0)("mensagem") = ex.Message
                dretorno.Rows(0)("vf") = False
            Catch excep As Exception
                Call fechar_cn(cnSQL)
                dretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dretorno.Rows(0)("vf") = False
            End Try
        End Try
        Return dretorno
    End Function

End Module
End Namespace
