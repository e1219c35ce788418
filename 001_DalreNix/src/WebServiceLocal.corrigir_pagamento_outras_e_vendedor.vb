' Replaces the payment rows of one back-office key, changes the salesperson on a sale, and checks
' whether a sale date may still be corrected. Each function opens its own connection from
' string_conexao(wn_registro), reads the date and time from the server with getdate, and binds
' every command to one transaction. The transaction is committed when all statements succeed. On
' any exception it is rolled back, the connection is closed through fechar_cn, and the function
' returns False. corrigir_pagamento_outras and corrigir_vendedor write an access-log row only when
' logs_tipo marks that log type as active, while liberar_corrigirdata only reads.
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Drawing.Imaging
Imports System.ServiceModel
Imports System.ServiceModel.Description

Imports System.Security.Cryptography

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Deletes and reinserts the venda_financeiro rows of wn_chaveretaguarda from tbFormas, one row
    ''' per payment form. For payment methods whose table has controleativo set, it also regenerates
    ''' the venda_parcelas instalments and stores their average days to receipt. wn_codvendatipo
    ''' splits the rows into two groups, 3 or less and above 3, and only rows of the caller's group
    ''' are touched. Returns False when the connection, the transaction or any statement fails.
    ''' </summary>
    Public Function corrigir_pagamento_outras(wn_registro As Integer, wn_codigoloja As Integer, wn_codigousuario As Integer, wn_chaveretaguarda As Integer, wn_codvendatipo As Integer, wn_codvendamovimento As Integer, wd_datafinanceiro As Date, tbFormas As DataTable) As Boolean
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As Boolean = True
        Dim n_codigousuario As Integer
        ' Overwritten with the server's date before it is used; the local Today is only an initial
        ' value.
        Dim d_hoje As Date = Today
        Dim s_horaagora As String
        Dim n As Integer
        Dim j As Integer

        'cod_tipo 4 = loja financa
        'cod_tipo 5 = loja financa - delete
        'env_tipo 51 = Conta receber
        'cod_tipo 52 = baixa areceber
        'env_tipo 53 = troco do caixa
        'cod_tipo 54 = Financeiro: nova venda a vista e baixa a receber
        'cod_tipo 55 = venda - troca de vendedor - pode alterar comissao
        Dim myd_hoje As New SqlClient.SqlCommand
        myd_hoje.Connection = cn
        myd_hoje.CommandText = "select getdate()"

        ' Both deletes append one of these two fixed fragments. With wn_codvendatipo 2, rows with
        ' cod_tipo 1 to 3 are removed and rows above 3 for the same key are kept.
        Dim s_chaveformapagto As String
        If wn_codvendatipo <= 3 Then
            s_chaveformapagto = " and cod_tipo<=3"
        Else
            s_chaveformapagto = " and cod_tipo>3"
        End If
        Dim my As New SqlClient.SqlCommand
        my.Connection = cn
        my.CommandText = "delete from venda_financeiro where cod_origem=@pcod_origem" + s_chaveformapagto
        my.Parameters.Add("pcod_origem", SqlDbType.Int)
        my.Parameters("pcod_origem").Value = wn_chaveretaguarda

        Dim myp As New SqlClient.SqlCommand
        myp.Connection = cn
        ' One parameter feeds both sides: the instalments' cod_operacao and the financial rows'
        ' cod_origem are matched to the same key.
        myp.CommandText = "delete from venda_parcelas where cod_operacao=@pcod_operacao and cod_financeiro in (select codigo from venda_financeiro where cod_origem=@pcod_operacao" + s_chaveformapagto + ")"
        myp.Parameters.Add("pcod_operacao", SqlDbType.Int)
        myp.Parameters("pcod_operacao").Value = wn_chaveretaguarda

        Dim mi As New SqlClient.SqlCommand
        mi.Connection = cn
        ' The key goes into cod_chavevenda or cod_chaveoperacao according to the type group; the
        ' choice is made per row inside the loop.
        mi.CommandText = "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas,cod_tipo,cod_movimento,data,cod_loja,NSU,cod_chavevenda,cod_chaveoperacao) values (@pcod_origem,@pcod_pagto,@pvalor,@pparcelas,@pcod_tipo,@pcod_movimento,@pdata,@pcod_loja,@pNSU,@pcod_chavevenda,@pcod_chaveoperacao)"
        mi.Parameters.Add("pcod_origem", SqlDbType.Int)
        mi.Parameters.Add("pcod_pagto", SqlDbType.Int)
        mi.Parameters.Add("pvalor", SqlDbType.Decimal)
        mi.Parameters.Add("pparcelas", SqlDbType.Int)
        mi.Parameters.Add("pcod_tipo", SqlDbType.Int)
        mi.Parameters.Add("pcod_movimento", SqlDbType.Int)
        mi.Parameters.Add("pdata", SqlDbType.Date)
        mi.Parameters.Add("pcod_loja", SqlDbType.Int)
        mi.Parameters.Add("pNSU", SqlDbType.VarChar)
        mi.Parameters.Add("pcod_chavevenda", SqlDbType.Int)
        mi.Parameters.Add("pcod_chaveoperacao", SqlDbType.Int)

        'INICIO - LOGS ACESSO
        Dim mylog As New SqlClient.SqlCommand
        mylog.Connection = cn
        mylog.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        mylog.Parameters.Add("pcod_tipo", SqlDbType.Int)
        mylog.Parameters.Add("pcod_origem", SqlDbType.Int)
        mylog.Parameters.Add("pcod_loja", SqlDbType.Int)
        mylog.Parameters.Add("pcod_usuario", SqlDbType.Int)
        mylog.Parameters.Add("pdata", SqlDbType.Date)
        mylog.Parameters.Add("phora", SqlDbType.VarChar)
        mylog.Parameters.Add("pndocumento", SqlDbType.VarChar)
        mylog.Parameters.Add("pchave", SqlDbType.Int)
        ' Returns the ativo flag of a log type, and the log insert runs only when that flag is
        ' True.
        Dim myativacao As New SqlClient.SqlCommand
        myativacao.Connection = cn
        myativacao.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        myativacao.Parameters.Add("pcodigo", SqlDbType.Int)
        'FIM - LOGS ACESSO

        Dim myd2 As New SqlClient.SqlCommand
        myd2.Connection = cn
        ' General instalment table for a payment method and instalment count. It is consulted only
        ' when the store-specific query myd2loja returns no row.
        myd2.CommandText = "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelas on venda_pagto.codigo=venda_pagtoparcelas.cod_vendapagto where venda_pagto.codigo=@pcod_vendapagto and qtdparcelas=@pqtdparcelas"
        myd2.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        myd2.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        Dim myd2r As SqlClient.SqlDataReader

        Dim myd2loja As New SqlClient.SqlCommand
        myd2loja.Connection = cn
        ' Store-specific version of the same lookup. cod_loja is set once here because it does not
        ' change between rows of tbFormas.
        myd2loja.CommandText = "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelasloja on venda_pagto.codigo=venda_pagtoparcelasloja.cod_vendapagto where venda_pagtoparcelasloja.cod_loja=@pcod_loja and venda_pagto.codigo=@pcod_vendapagto and qtdparcelas=@pqtdparcelas"
        myd2loja.Parameters.Add("pcod_loja", SqlDbType.Int)
        myd2loja.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        myd2loja.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        myd2loja.Parameters("pcod_loja").Value = wn_codigoloja
        Dim myd2rloja As SqlClient.SqlDataReader
        ' Settings read for the current payment form: spacing in days, whether instalments are
        ' generated, fee percent, due-date rule and whether everything is paid in one instalment.
        Dim b_encontrou_tabela As Boolean = False
        Dim n_periodicidade As Integer = 0
        Dim b_controleativo As Boolean = 0
        Dim v_taxa As Single = 0
        Dim n_tabdiferenciada As Integer = 0
        Dim b_antecipar As Boolean = False

        Dim myi As New SqlClient.SqlCommand
        myi.Connection = cn
        myi.CommandText = "insert into venda_parcelas (cod_tipooperacao,cod_venda,cod_operacao,cod_financeiro,cod_conta,nparcela,qtdparcelas,vencimento,valorbruto,taxa,valorliquido,NSU) values (@pcod_tipooperacao,@pcod_venda,@pcod_operacao,@pcod_financeiro,@pcod_conta,@pnparcela,@pqtdparcelas,@pvencimento,@pvalorbruto,@ptaxa,@pvalorliquido,@pNSU)"
        myi.Parameters.Add("pcod_tipooperacao", SqlDbType.Int)
        myi.Parameters.Add("pcod_venda", SqlDbType.Int)
        myi.Parameters.Add("pcod_operacao", SqlDbType.Int)
        myi.Parameters.Add("pcod_financeiro", SqlDbType.Int)
        myi.Parameters.Add("pcod_conta", SqlDbType.Int)
        myi.Parameters.Add("pnparcela", SqlDbType.Int)
        myi.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        myi.Parameters.Add("pvencimento", SqlDbType.SmallDateTime)
        myi.Parameters.Add("pvalorbruto", SqlDbType.Decimal)
        myi.Parameters.Add("ptaxa", SqlDbType.Decimal)
        myi.Parameters.Add("pvalorliquido", SqlDbType.Decimal)
        myi.Parameters.Add("pNSU", SqlDbType.VarChar)
        Dim valorparcelabruto As Single = 0
        Dim d_vencimento As Date = Today

        Dim mycodfinan As New SqlClient.SqlCommand
        mycodfinan.Connection = cn
        ' Takes the largest codigo for this type and origin. This is the id of the
        ' venda_financeiro row that mi has just inserted inside the same transaction, and it links
        ' the instalments to that row.
        mycodfinan.CommandText = "select top 1 codigo from venda_financeiro where cod_tipo=@pcod_tipo and cod_origem=@cod_origem order by codigo desc"
        mycodfinan.Parameters.Add("pcod_tipo", SqlDbType.Int)
        mycodfinan.Parameters.Add("cod_origem", SqlDbType.Int)

        Dim n_codfinanceiro As Integer = 0

        Dim mycc As New SqlClient.SqlCommand
        mycc.Connection = cn
        ' Conciliation bank account for the store and payment method. When there is no row, the
        ' instalments get a NULL cod_conta.
        mycc.CommandText = "select cod_conta from cp_contacorrenteconcilia where cod_loja=@pcod_loja and cod_vendapagto=@pcod_vendapagto"
        mycc.Parameters.Add("pcod_loja", SqlDbType.Int)
        mycc.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        Dim mycca As SqlClient.SqlDataReader
        Dim ncodconta_concilia As Integer = 0

        Dim myfinupdate As New SqlClient.SqlCommand
        myfinupdate.Connection = cn
        ' Writes the average number of days between wd_datafinanceiro and the instalment due dates
        ' onto the financial row.
        myfinupdate.CommandText = "update venda_financeiro set mediarecebimento=@pmediarecebimento where codigo=@pcodigo"
        myfinupdate.Parameters.Add("pmediarecebimento", SqlDbType.Decimal)
        myfinupdate.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim mytran As SqlClient.SqlTransaction

        ' Every command shares the one transaction, so the deletes, inserts and log commit or roll
        ' back together. If opening fails, no transaction exists yet and the function returns
        ' False straight away.
        Try
            abrir_cnSQL(cn)
            mytran = cn.BeginTransaction
            myd_hoje.Transaction = mytran
            my.Transaction = mytran
            myp.Transaction = mytran
            mi.Transaction = mytran
            mylog.Transaction = mytran
            myativacao.Transaction = mytran
            myd2.Transaction = mytran
            myd2loja.Transaction = mytran
            myi.Transaction = mytran
            mycodfinan.Transaction = mytran
            mycc.Transaction = mytran
            myfinupdate.Transaction = mytran
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try

        Try
            ' Uses the database server's clock rather than the client's. The hour and minute each
            ' go through strzeron with width 2 to form the hora of the log, and the date is then
            ' cut to midnight.
            d_hoje = CDate(myd_hoje.ExecuteScalar)
            s_horaagora = strzeron(Hour(d_hoje), 2) + ":" + strzeron(Minute(d_hoje), 2)
            d_hoje = data_sem_hora(d_hoje)

            ' The instalments are deleted before the financial rows they point to through
            ' cod_financeiro. venda_parcelas is cleared by cod_operacao, only for the financial
            ' rows of this type group.
            myp.ExecuteNonQuery()
            my.ExecuteNonQuery()

            ' tbFormas must supply the columns cod_vendapagto, valor, qtde and NSU. An empty table
            ' leaves the group with no financial rows after the deletes.
            For n = 0 To tbFormas.Rows.Count - 1
                With tbFormas.Rows(n)
                    mi.Parameters("pcod_origem").Value = wn_chaveretaguarda
                    mi.Parameters("pcod_pagto").Value = .Item("cod_vendapagto")
                    mi.Parameters("pvalor").Value = .Item("valor")
                    mi.Parameters("pparcelas").Value = .Item("qtde")
                    mi.Parameters("pcod_tipo").Value = wn_codvendatipo
                    mi.Parameters("pcod_movimento").Value = wn_codvendamovimento
                    mi.Parameters("pdata").Value = wd_datafinanceiro
                    mi.Parameters("pcod_loja").Value = wn_codigoloja
                    mi.Parameters("pNSU").Value = .Item("NSU")
                    ' For sale types (3 or less) the key is stored as cod_chavevenda; for other
                    ' operations it is stored as cod_chaveoperacao. The unused column is set to
                    ' NULL.
                    If wn_codvendatipo <= 3 Then
                        mi.Parameters("pcod_chavevenda").Value = wn_chaveretaguarda
                        mi.Parameters("pcod_chaveoperacao").Value = DBNull.Value
                    Else
                        mi.Parameters("pcod_chavevenda").Value = DBNull.Value
                        mi.Parameters("pcod_chaveoperacao").Value = wn_chaveretaguarda
                    End If
                    mi.ExecuteNonQuery()

                    'INICIO - corrigir_financeiro

                    b_encontrou_tabela = False
                    b_controleativo = 0
                    v_taxa = 0
                    n_tabdiferenciada = 0
                    b_antecipar = False

                    myd2loja.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                    myd2loja.Parameters("pqtdparcelas").Value = .Item("qtde")
                    ' The store's own table wins. The general table is read only when the store
                    ' query returns no row.
                    myd2rloja = myd2loja.ExecuteReader
                    If myd2rloja.Read Then
                        b_encontrou_tabela = True
                        n_periodicidade = myd2rloja.GetInt32(0)
                        b_controleativo = myd2rloja.GetBoolean(1)
                        v_taxa = myd2rloja.GetDecimal(2)
                        n_tabdiferenciada = myd2rloja.GetInt32(3)
                        b_antecipar = myd2rloja.GetBoolean(4)
                    End If
                    myd2rloja.Close()

                    If Not b_encontrou_tabela Then
                        myd2.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                        myd2.Parameters("pqtdparcelas").Value = .Item("qtde")
                        myd2r = myd2.ExecuteReader
                        If myd2r.Read Then
                            n_periodicidade = myd2r.GetInt32(0)
                            b_controleativo = myd2r.GetBoolean(1)
                            v_taxa = myd2r.GetDecimal(2)
                            n_tabdiferenciada = myd2r.GetInt32(3)
                            b_antecipar = myd2r.GetBoolean(4)
                        End If
                        myd2r.Close()
                    End If

                    ' Instalments are generated only for payment methods with controleativo set.
                    ' Other forms keep only their venda_financeiro row.
                    If b_controleativo Then
                        'gerar direto
                        Dim d_vencimentobase As Date = wd_datafinanceiro
                        Dim nDiaBase As Integer = wd_datafinanceiro.Day
                        Dim dtmp As Date = wd_datafinanceiro.AddMonths(1)
                        Dim s_dia As String = ""
                        Dim n_parcelas As Integer
                        ' Rule 0 adds the periodicity to the financial date. For example, 10 March
                        ' with a periodicity of 30 gives 9 April.
                        If n_tabdiferenciada = 0 Then
                            'fixo
                            d_vencimentobase = d_vencimentobase.AddDays(n_periodicidade)
                        ElseIf n_tabdiferenciada = 1 Then
                            'semana
                            Select Case nDiaBase
                                ' Rule 1 moves to a fixed day of the next month chosen by the day
                                ' of the financial date. Days 1 to 7 go to the 7th, 8 to 15 to the
                                ' 15th, and 16 to 22 to the 22nd, so 12 January gives 15 February.
                                Case 1 To 7
                                    s_dia = "07/" + strzeron(dtmp.Month, 2) + "/" + strzeron(dtmp.Year, 4)
                                    d_vencimentobase = Date.ParseExact(s_dia, "dd/MM/yyyy", Nothing)
                                Case 8 To 15
                                    s_dia = "15/" + strzeron(dtmp.Month, 2) + "/" + strzeron(dtmp.Year, 4)
                                    d_vencimentobase = Date.ParseExact(s_dia, "dd/MM/yyyy", Nothing)
                                Case 16 To 22
                                    s_dia = "22/" + strzeron(dtmp.Month, 2) + "/" + strzeron(dtmp.Year, 4)
                                    d_vencimentobase = Date.ParseExact(s_dia, "dd/MM/yyyy", Nothing)
                                ' Days 23 to 31 aim for the 30th of the next month and fall back
                                ' to the 29th and then the 28th when that date does not exist. For
                                ' 25 January this gives 29 February in a leap year and 28 February
                                ' otherwise.
                                Case 23 To 31
                                    s_dia = "30/" + strzeron(dtmp.Month, 2) + "/" + strzeron(dtmp.Year, 4)
                                    If IsDate(s_dia) Then
                                        d_vencimentobase = Date.ParseExact(s_dia, "dd/MM/yyyy", Nothing)
                                    Else
                                        s_dia = "29/" + strzeron(dtmp.Month, 2) + "/" + strzeron(dtmp.Year, 4)
                                        If IsDate(s_dia) Then
                                            d_vencimentobase = Date.ParseExact(s_dia, "dd/MM/yyyy", Nothing)
                                        Else
                                            s_dia = "28/" + strzeron(dtmp.Month, 2) + "/" + strzeron(dtmp.Year, 4)
                                            d_vencimentobase = Date.ParseExact(s_dia, "dd/MM/yyyy", Nothing)
                                        End If
                                    End If
                            End Select
                        Else
                            'diferenciada
                        End If

                        ' Any other rule value leaves the base at wd_datafinanceiro itself.
                        mycodfinan.Parameters("pcod_tipo").Value = wn_codvendatipo
                        mycodfinan.Parameters("cod_origem").Value = wn_chaveretaguarda
                        n_codfinanceiro = CInt(mycodfinan.ExecuteScalar)

                        ncodconta_concilia = 0
                        mycc.Parameters("pcod_loja").Value = wn_codigoloja
                        mycc.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                        mycca = mycc.ExecuteReader
                        If mycca.Read Then
                            ncodconta_concilia = mycca.GetInt32(0)
                        End If
                        mycca.Close()

                        Dim nsomadias, nqtdparcelas_efetivo, ndiasiof As Integer
                        nsomadias = 0
                        nqtdparcelas_efetivo = 0
                        ndiasiof = 0

                        ' With antecipar set, the whole amount becomes a single instalment due on
                        ' the base date, whatever qtde says.
                        n_parcelas = .Item("qtde")
                        If b_antecipar Then n_parcelas = 1
                        For j = 1 To n_parcelas
                            ' Net value per instalment is valor times (1 minus taxa/100), divided
                            ' by the count and rounded to cents. For valor 300, taxa 3 and 3
                            ' instalments: 300 × 0.97 = 291, then 291 / 3 = 97.00, while the gross
                            ' value at pvalorbruto is 100.00.
                            valorparcelabruto = CSng(.Item("valor") * (1 - v_taxa / 100))
                            valorparcelabruto = valorparcelabruto / n_parcelas
                            valorparcelabruto = Math.Round(valorparcelabruto, 2)

                            If Not b_antecipar Then
                                ' Instalments are spaced by the periodicity from the base date.
                                ' With a periodicity of 30, instalment 1 is due on the base date,
                                ' instalment 2 thirty days later, and so on.
                                d_vencimento = d_vencimentobase.AddDays(n_periodicidade * (j - 1))
                            Else
                                d_vencimento = d_vencimentobase
                            End If

                            ' Weekend due dates move to the following Monday. The shift is applied
                            ' to each date separately, so later instalments are still counted from
                            ' the unshifted base.
                            If d_vencimento.DayOfWeek = DayOfWeek.Saturday Then
                                d_vencimento = d_vencimento.AddDays(2)
                            ElseIf d_vencimento.DayOfWeek = DayOfWeek.Sunday Then
                                d_vencimento = d_vencimento.AddDays(1)
                            End If

                            ' These rows carry operation type 2 with no cod_venda and are tied to
                            ' the key through cod_operacao. That is the same column the earlier
                            ' delete of venda_parcelas matches on.
                            myi.Parameters("pcod_tipooperacao").Value = 2
                            myi.Parameters("pcod_venda").Value = DBNull.Value
                            myi.Parameters("pcod_operacao").Value = wn_chaveretaguarda
                            myi.Parameters("pcod_financeiro").Value = n_codfinanceiro
                            If ncodconta_concilia <> 0 Then
                                myi.Parameters("pcod_conta").Value = ncodconta_concilia
                            Else
                                myi.Parameters("pcod_conta").Value = DBNull.Value
                            End If
                            myi.Parameters("pnparcela").Value = j
                            myi.Parameters("pqtdparcelas").Value = n_parcelas
                            myi.Parameters("pvencimento").Value = d_vencimento
                            myi.Parameters("pvalorbruto").Value = Math.Round(.Item("valor") / n_parcelas, 2)
                            myi.Parameters("ptaxa").Value = v_taxa
                            myi.Parameters("pvalorliquido").Value = valorparcelabruto
                            myi.Parameters("pNSU").Value = .Item("NSU")
                            myi.ExecuteNonQuery()

                            ' Days from the financial date to the shifted due date are summed for
                            ' the average. Due dates 30 and 61 days out give 91 / 2 = 45.5.
                            nqtdparcelas_efetivo += 1
                            ndiasiof = DateDiff(DateInterval.Day, wd_datafinanceiro, d_vencimento)
                            nsomadias += ndiasiof
                        Next j

                        ' The counter is zero only when the loop did not run, for example when
                        ' qtde is 0. In that case no average is written.
                        If nqtdparcelas_efetivo <> 0 Then
                            myfinupdate.Parameters("pmediarecebimento").Value = Math.Round(nsomadias / nqtdparcelas_efetivo, 2)
                            myfinupdate.Parameters("pcodigo").Value = n_codfinanceiro
                            myfinupdate.ExecuteNonQuery()
                        End If

                    End If

                    'FIM - corrigir_financeiro

                End With

            Next n

            ' 54 - Financeiro: nova venda a vista e baixa a receber
            n_codigousuario = 54
            ' n_codigousuario holds the log type code here, not a user. wn_codigousuario is what
            ' goes into cod_usuario.
            myativacao.Parameters("pcodigo").Value = n_codigousuario
            ' A missing logs_tipo row or a false ativo flag makes this comparison False, so no log
            ' is written and the function still succeeds.
            If myativacao.ExecuteScalar = True Then
                mylog.Parameters("pcod_tipo").Value = n_codigousuario
                ' The log uses cod_origem 5, and both ndocumento and chave receive the back-office
                ' key.
                mylog.Parameters("pcod_origem").Value = 5
                mylog.Parameters("pcod_loja").Value = wn_codigoloja
                mylog.Parameters("pcod_usuario").Value = wn_codigousuario
                mylog.Parameters("pdata").Value = d_hoje
                mylog.Parameters("phora").Value = s_horaagora
                mylog.Parameters("pndocumento").Value = wn_chaveretaguarda
                mylog.Parameters("pchave").Value = wn_chaveretaguarda
                mylog.ExecuteNonQuery()
            End If

            ' Committing only after the loop and the log means a failure on any row leaves every
            ' earlier payment row of the group unchanged.
            mytran.Commit()
            fechar_cn(cn)

            retorno = True

        Catch ex As Exception
            ' Rolling back restores the rows deleted at the start, so the old payments survive a
            ' failed correction.
            mytran.Rollback()
            fechar_cn(cn)
            Return False
        End Try
        Return retorno

    End Function

    ''' <summary>
    ''' Reads the commission of salesperson wn_codvendedor and writes both the code and that
    ''' commission to the venda_cabec row whose codigo is wn_chaveretaguarda. It then logs type 55
    ''' when that log type is active. Returns False on any failure, after rollback.
    ''' </summary>
    Public Function corrigir_vendedor(wn_registro As Integer, wn_codigoloja As Integer, wn_codigousuario As Integer, wn_chaveretaguarda As Integer, wn_codvendedor As Integer) As Boolean
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As Boolean = True
        Dim n_codigousuario As Integer
        Dim d_hoje As Date = Today
        Dim s_horaagora As String
        Dim comissao As Single = 0

        'cod_tipo 4 = loja financa
        'cod_tipo 5 = loja financa - delete
        'env_tipo 51 = Conta receber
        'cod_tipo 52 = baixa areceber
        'env_tipo 53 = troco do caixa
        'cod_tipo 54 = Financeiro: nova venda a vista e baixa a receber
        'cod_tipo 55 = venda - troca de vendedor - pode alterar comissao
        Dim myd_hoje As New SqlClient.SqlCommand
        myd_hoje.Connection = cn
        myd_hoje.CommandText = "select getdate()"

        ' The commission is copied from the salesperson at the moment of the change, replacing
        ' whatever the sale header held before.
        Dim mycomissao As New SqlClient.SqlCommand
        mycomissao.Connection = cn
        mycomissao.CommandText = "select comissao from vendedor where codigo=@pcodigo"
        mycomissao.Parameters.Add("pcodigo", SqlDbType.Int)
        mycomissao.Parameters("pcodigo").Value = wn_codvendedor

        Dim mycif As New SqlClient.SqlCommand
        mycif.Connection = cn
        mycif.CommandText = "update venda_cabec set cod_vendedor=@pcod_vendedor,comissao=@pcomissao where codigo=@pcodigo"
        mycif.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        mycif.Parameters.Add("pcomissao", SqlDbType.Decimal)
        mycif.Parameters.Add("pcodigo", SqlDbType.Int)
        mycif.Parameters("pcod_vendedor").Value = wn_codvendedor
        mycif.Parameters("pcodigo").Value = wn_chaveretaguarda

        'INICIO - LOGS ACESSO
        Dim mylog As New SqlClient.SqlCommand
        mylog.Connection = cn
        mylog.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        mylog.Parameters.Add("pcod_tipo", SqlDbType.Int)
        mylog.Parameters.Add("pcod_origem", SqlDbType.Int)
        mylog.Parameters.Add("pcod_loja", SqlDbType.Int)
        mylog.Parameters.Add("pcod_usuario", SqlDbType.Int)
        mylog.Parameters.Add("pdata", SqlDbType.Date)
        mylog.Parameters.Add("phora", SqlDbType.VarChar)
        mylog.Parameters.Add("pndocumento", SqlDbType.VarChar)
        mylog.Parameters.Add("pchave", SqlDbType.Int)

        Dim myativacao As New SqlClient.SqlCommand
        myativacao.Connection = cn
        myativacao.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        myativacao.Parameters.Add("pcodigo", SqlDbType.Int)
        'FIM - LOGS ACESSO

        Dim mytran As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            ' Binding the read, the update and the log to one transaction keeps the header change
            ' and its log entry together.
            mytran = cn.BeginTransaction
            myd_hoje.Transaction = mytran
            mycomissao.Transaction = mytran
            mycif.Transaction = mytran
            mylog.Transaction = mytran
            myativacao.Transaction = mytran
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try

        Try
            ' The server's clock supplies the log date and the hh:mm hour, as in
            ' corrigir_pagamento_outras.
            d_hoje = CDate(myd_hoje.ExecuteScalar)
            s_horaagora = strzeron(Hour(d_hoje), 2) + ":" + strzeron(Minute(d_hoje), 2)
            d_hoje = data_sem_hora(d_hoje)

            ' An unknown salesperson code makes ExecuteScalar return Nothing, which CSng turns
            ' into 0, so the sale is updated with commission 0. A NULL commission raises an
            ' exception instead and leads to rollback.
            comissao = CSng(mycomissao.ExecuteScalar)

            mycif.Parameters("pcomissao").Value = comissao
            ' Matching no header row is not treated as an error, and the function still commits
            ' and returns True.
            mycif.ExecuteNonQuery()

            '55 - venda - troca de vendedor - pode alterar comissao
            n_codigousuario = 55
            myativacao.Parameters("pcodigo").Value = n_codigousuario
            ' Same activation check as before: a missing or inactive log type 55 only skips the
            ' log.
            If myativacao.ExecuteScalar = True Then
                mylog.Parameters("pcod_tipo").Value = n_codigousuario
                mylog.Parameters("pcod_origem").Value = 5
                mylog.Parameters("pcod_loja").Value = wn_codigoloja
                mylog.Parameters("pcod_usuario").Value = wn_codigousuario
                mylog.Parameters("pdata").Value = d_hoje
                mylog.Parameters("phora").Value = s_horaagora
                mylog.Parameters("pndocumento").Value = wn_chaveretaguarda
                mylog.Parameters("pchave").Value = wn_chaveretaguarda
                mylog.ExecuteNonQuery()
            End If

            mytran.Commit()

            fechar_cn(cn)
            retorno = True
        Catch ex As Exception
            ' Any failure undoes the header update, so the previous salesperson and commission
            ' remain.
            mytran.Rollback()
            fechar_cn(cn)
            retorno = False
        End Try
        Return retorno

    End Function

    ''' <summary>
    ''' Returns True when the sale date lies inside the store's correction window of
    ''' dias_corrigirdata days counted back from the server's date. The transaction is used only for
    ''' reads.
    ''' </summary>
    Public Function liberar_corrigirdata(wn_registro As Integer, wn_codigoloja As Integer, wd_datavenda As Date) As Boolean
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim d_hoje As Date = Today
        Dim n_dias_corrigirdata As Integer = 0
        Dim b_permitir_corrigirdata As Boolean = False

        Dim myd_hoje As New SqlClient.SqlCommand
        myd_hoje.Connection = cn
        myd_hoje.CommandText = "select getdate()"

        Dim myp As New SqlClient.SqlCommand
        myp.Connection = cn
        myp.CommandText = "select dias_corrigirdata from loja where codigo=@pcodigo"
        myp.Parameters.Add("pcodigo", SqlDbType.Int)
        myp.Parameters("pcodigo").Value = wn_codigoloja

        Dim mytran As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            mytran = cn.BeginTransaction
            myd_hoje.Transaction = mytran
            myp.Transaction = mytran
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try

        Try
            ' The server date is cut to midnight so that the day count compares calendar days.
            d_hoje = CDate(myd_hoje.ExecuteScalar)
            d_hoje = data_sem_hora(d_hoje)

            ' A store code with no row gives Nothing, which CInt turns into 0, so every date is
            ' refused. A NULL dias_corrigirdata raises an exception and ends in False.
            n_dias_corrigirdata = CInt(myp.ExecuteScalar)

            ' A date is allowed when fewer than dias days have passed. With dias 3, sales from
            ' today, yesterday and two days ago pass, but three days ago fails. With dias 0 even
            ' today fails, because 0 > -1. A future sale date gives a negative difference and
            ' passes.
            If DateDiff(DateInterval.Day, wd_datavenda, d_hoje) > n_dias_corrigirdata - 1 Then
                b_permitir_corrigirdata = False
            Else
                b_permitir_corrigirdata = True
            End If

            mytran.Commit()
            fechar_cn(cn)
        Catch ex As Exception
            mytran.Rollback()
            fechar_cn(cn)
            ' Any error denies the correction rather than allowing it.
            b_permitir_corrigirdata = False

        End Try
        Return b_permitir_corrigirdata

    End Function

End Module
End Namespace
