' Runs the gift-voucher and exchange-voucher database operations, each against the connection
' string that string_conexao returns for wn_registro. The write methods share one pattern: build
' parameterised commands, open the connection, start a transaction, attach it to every command,
' run the statements in order, then commit, or roll back on any error. Each result goes back as a
' small DataTable or Boolean, so callers test a flag or a column count rather than catch
' exceptions. frmValeTrocaEmitir_salvar inserts the exchange voucher, sets its numero from the new
' codigo, and then moves stock for each item row, with every stock row tied back to that codigo.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Records the use of wn_valor from gift voucher wn_codigo: its balance goes down and a history
    ''' row is written, both in one transaction, so a failure leaves neither change in place.
    ''' </summary>
    Public Function frmValePresente_usar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_datadia As DateTime) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' The result always has exactly one row; vf True means committed, mensagem holds the
        ' user-facing error text, and codigo stays 0 on every path.
        Dim wTABELA As New DataTable("retorno")
        wTABELA.Columns.Add("mensagem", GetType(String))
        wTABELA.Columns.Add("codigo", GetType(Integer))
        wTABELA.Columns.Add("vf", GetType(Boolean))
        wTABELA.Rows.Add()
        wTABELA.Rows(0)("codigo") = 0
        wTABELA.Rows(0)("mensagem") = ""
        wTABELA.Rows(0)("vf") = False

        Dim cmm1 As New SqlCommand
        cmm1.Connection = cn
        ' No balance check is made here, so the balance can go below zero; for a balance of 100
        ' and wn_valor 30 the new balance is 70.
        cmm1.CommandText = "update valepresente set valorsaldo=valorsaldo - @pvalor where codigo=@pcodigo"
        cmm1.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmm1.Parameters("pvalor").Value = wn_valor
        cmm1.Parameters("pcodigo").Value = wn_codigo

        Dim cmm2 As New SqlCommand
        cmm2.Connection = cn
        cmm2.CommandText = "insert into valepresentehistorico (cod_vale,cod_operacao,data,cod_loja,cod_usuario,valor) values " &
                           "(@pcod_vale,@pcod_operacao,@pdata,@pcod_loja,@pcod_usuario,@pvalor)"
        cmm2.Parameters.Add("pcod_vale", SqlDbType.Int)
        cmm2.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cmm2.Parameters.Add("pdata", SqlDbType.Date)
        cmm2.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmm2.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmm2.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmm2.Parameters("pcod_vale").Value = wn_codigo
        cmm2.Parameters("pcod_operacao").Value = 3 'usar valor (uso de um vale-presente)
        cmm2.Parameters("pdata").Value = wd_datadia
        cmm2.Parameters("pcod_loja").Value = wn_loja
        cmm2.Parameters("pcod_usuario").Value = wn_usuario
        ' History stores the movement as signed: a use of 30 is written as -30, which matches the
        ' amount taken from valorsaldo.
        cmm2.Parameters("pvalor").Value = -1 * wn_valor

        Dim tran As SqlTransaction
        Dim vtentativas As Integer = 0

        ' SqlCommand refuses to run on a connection that has a pending transaction unless the
        ' command carries that transaction, so every command is given tran before it is used.
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmm1.Transaction = tran
            cmm2.Transaction = tran
        Catch ex As Exception
            Call fechar_cn(cn)

            wTABELA.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wTABELA.Rows(0)("vf") = False
            wTABELA.Rows(0)("codigo") = 0

            frmValePresente_usar = wTABELA

            Exit Function
        End Try

        ' The second Try runs only after the first one set tran, so Rollback in its handler has a
        ' transaction to undo.
        Try
            Call cmm1.ExecuteNonQuery()     'valepresente
            Call cmm2.ExecuteNonQuery()     'valepresentehistorico

            tran.Commit()

            Call fechar_cn(cn)

            wTABELA.Rows(0)("mensagem") = ""
            wTABELA.Rows(0)("vf") = True
            wTABELA.Rows(0)("codigo") = 0
        Catch ex As Exception
            ' Rollback can itself fail, for example if the connection has dropped, so that case is
            ' caught apart and given a different message.
            Try
                tran.Rollback()

                Call fechar_cn(cn)

                wTABELA.Rows(0)("mensagem") = "Não foi possível cadastrar o Vale Presente. Verifique sua conexão e tente novamente."
                wTABELA.Rows(0)("vf") = False
                wTABELA.Rows(0)("codigo") = 0
            Catch exx As Exception
                Call fechar_cn(cn)

                wTABELA.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wTABELA.Rows(0)("vf") = False
                wTABELA.Rows(0)("codigo") = 0
            End Try
        End Try

        frmValePresente_usar = wTABELA
    End Function

    ''' <summary>
    ''' Applies a reversal to gift voucher wn_codigo with the same balance update as
    ''' frmValePresente_usar, but records operation 7 and dates the history row from the database
    ''' server clock instead of a caller-given date.
    ''' </summary>
    Public Function frmValePresente_cancelar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim wTABELA As New DataTable("retorno")
        wTABELA.Columns.Add("mensagem", GetType(String))
        wTABELA.Columns.Add("vf", GetType(Boolean))
        wTABELA.Rows.Add()
        wTABELA.Rows(0)("mensagem") = ""
        wTABELA.Rows(0)("vf") = False

        Dim hoje As Date = Today
        Dim vataualizacao As Date = Today
        Dim vhora As String

        Dim vano As Integer = 0
        Dim vmes As Integer = 0

        Dim cmm As New SqlCommand
        cmm.Connection = cn
        ' Reads the server date inside the same transaction, so the history date does not depend
        ' on the client machine's clock.
        cmm.CommandText = "select getdate()"

        Dim cmm1 As New SqlCommand
        cmm1.Connection = cn
        cmm1.CommandText = "update valepresente set valorsaldo=valorsaldo - @pvalor where codigo=@pcodigo"
        cmm1.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmm1.Parameters("pvalor").Value = wn_valor
        cmm1.Parameters("pcodigo").Value = wn_codigo

        Dim cmm2 As New SqlCommand
        cmm2.Connection = cn
        cmm2.CommandText = "insert into valepresentehistorico (cod_vale,cod_operacao,data,cod_loja,cod_usuario,valor) values " &
                           "(@pcod_vale,@pcod_operacao,@pdata,@pcod_loja,@pcod_usuario,@pvalor)"
        cmm2.Parameters.Add("pcod_vale", SqlDbType.Int)
        cmm2.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cmm2.Parameters.Add("pdata", SqlDbType.Date)
        cmm2.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmm2.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmm2.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmm2.Parameters("pcod_vale").Value = wn_codigo
        cmm2.Parameters("pcod_operacao").Value = 7      'cancelar o uso (quando o valor do vale foi usado [consumido])
        cmm2.Parameters("pcod_loja").Value = wn_loja
        cmm2.Parameters("pcod_usuario").Value = wn_usuario
        ' As in frmValePresente_usar, valorsaldo drops by wn_valor and history stores its
        ' negation; a caller passing -30 raises the balance by 30 and logs +30.
        cmm2.Parameters("pvalor").Value = -1 * wn_valor

        Dim tran As SqlTransaction
        Dim vtentativas As Integer = 0

        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmm.Transaction = tran
            cmm1.Transaction = tran
            cmm2.Transaction = tran
        Catch ex As Exception
            Call fechar_cn(cn)

            wTABELA.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            wTABELA.Rows(0)("vf") = False

            frmValePresente_cancelar = wTABELA

            Exit Function
        End Try

        Try
            ' Runs before cmm1 and cmm2, so pdata is only filled in once the server value is
            ' known; the value passes through data_sem_hora before it is used.
            vataualizacao = CDate(cmm.ExecuteScalar)
            vhora = strzeron(Hour(vataualizacao), 2) + ":" + strzeron(Minute(vataualizacao), 2)
            vataualizacao = data_sem_hora(vataualizacao)

            Call cmm1.ExecuteNonQuery()     'atualiza o saldo do vale presente
            cmm2.Parameters("pdata").Value = vataualizacao      'define a data de atualizacao do historico de cancelamento do uso ao vale presente correspondente

            Call cmm2.ExecuteNonQuery()     'grava o historico de cancelamento do uso ao vale presente correspondente

            tran.Commit()

            Call fechar_cn(cn)

            wTABELA.Rows(0)("mensagem") = ""
            wTABELA.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tran.Rollback()

                Call fechar_cn(cn)

                wTABELA.Rows(0)("mensagem") = "Não foi possível cadastrar o Vale Presente. Verifique sua conexão e tente novamente."
                wTABELA.Rows(0)("vf") = False
            Catch exx As Exception
                Call fechar_cn(cn)

                wTABELA.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                wTABELA.Rows(0)("vf") = False
            End Try
        End Try

        frmValePresente_cancelar = wTABELA
    End Function

    ''' <summary>
    ''' Returns every column of one history row, found by the history row's own codigo, plus the
    ''' voucher numero from valepresente.
    ''' </summary>
    Public Function consultar_um_vale_presente_historico(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim wTabela As New DataTable("retorno")

        Dim cmm As New SqlCommand
        cmm.Connection = cn
        ' The inner join means a history row whose voucher no longer exists in valepresente yields
        ' no rows.
        cmm.CommandText = "select valepresentehistorico.*,valepresente.numero from valepresentehistorico inner join valepresente on valepresentehistorico.cod_vale=valepresente.codigo where valepresentehistorico.codigo=@pcodigo"
        cmm.Parameters.Add("pcodigo", SqlDbType.Int)
        cmm.Parameters("pcodigo").Value = wn_codigo

        ' SqlDataAdapter.Fill opens and closes the connection itself when it is closed, so no
        ' explicit open or close is needed; on error the columns are cleared, so a caller can tell
        ' a failure (no columns) from no match (columns but no rows).
        Try
            Dim adpt As New SqlDataAdapter(cmm)
            adpt.Fill(wTabela)
        Catch ex As Exception
            wTabela.Columns.Clear()
        End Try

        consultar_um_vale_presente_historico = wTabela
    End Function

    ''' <summary>
    ''' Clears one release flag on voucher wn_codigo and returns True only if the update committed.
    ''' </summary>
    Public Function frmValePresente_impressao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_tipo As String) As Boolean
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim cmm As New SqlCommand
        cmm.Connection = cn
        ' Only the exact value "I" selects liberaimp; any other wc_tipo, including an empty
        ' string, clears liberacomp.
        If wc_tipo = "I" Then               'Impressao 
            cmm.CommandText = "update valepresente set liberaimp=0 where codigo=@pcodigo"
        Else                                'Que tipo deu entrada na devolucao
            cmm.CommandText = "update valepresente set liberacomp=0 where codigo=@pcodigo"
        End If
        cmm.Parameters.Add("pcodigo", SqlDbType.Int)
        cmm.Parameters("pcodigo").Value = wn_codigo

        Dim tran As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmm.Transaction = tran
        Catch ex As Exception
            Call fechar_cn(cn)

            frmValePresente_impressao = False

            Exit Function
        End Try

        Try
            Call cmm.ExecuteNonQuery()
            tran.Commit()

            Call fechar_cn(cn)

            frmValePresente_impressao = True
        Catch ex As Exception
            Try
                tran.Rollback()
            Catch exx As Exception
            End Try
            Call fechar_cn(cn)

            frmValePresente_impressao = False
        End Try
    End Function

    ''' <summary>
    ''' Issues an exchange voucher and, in one transaction, takes each product row of tb out of
    ''' stock at the movement store, writing a ledger row for each product row; tb must carry
    ''' cod_produto, qtde and cod_modelo columns.
    ''' </summary>
    Public Function frmValeTrocaEmitir_salvar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wc_cliente As String, ByVal wc_cpf As String, ByVal tb As DataTable, ByVal wn_codstatus As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal wn_pedido As Integer) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' A zero movement store means stock moves at the issuing store wn_loja.
        If wn_LojaMovEstoque = 0 Then wn_LojaMovEstoque = wn_loja

        ' On success one row holds numero, emissao and validade; on any failure all columns are
        ' cleared, so the caller gets an empty schema.
        Dim wTABELA As New DataTable("vale")
        wTABELA.Columns.Add("numero", GetType(Integer))
        wTABELA.Columns.Add("emissao", GetType(DateTime))
        wTABELA.Columns.Add("validade", GetType(DateTime))

        Dim hoje As Date = Today
        Dim vataualizacao As Date = Today
        Dim vhora As String

        Dim vtipoperiodo As Integer = 0
        Dim vperiodo As Integer = 0

        Dim vregistro_estoque As Integer
        Dim vqtde_estoque As Integer

        Dim i As Integer

        Dim cmm1 As New SqlCommand
        cmm1.Connection = cn
        cmm1.CommandText = "select getdate()"

        Dim cmm2 As New SqlCommand
        cmm2.Connection = cn
        ' Only the first row of valetrocaparametros is read; when the table is empty, tipoperiodo
        ' stays 0.
        cmm2.CommandText = "select tipoperiodo,periodo from valetrocaparametros"
        Dim dr2 As SqlDataReader

        Dim cmm3 As New SqlCommand
        cmm3.Connection = cn
        ' The batch returns scope_identity, the codigo produced by this insert inside this scope,
        ' so inserts made by other sessions cannot be picked up by mistake.
        cmm3.CommandText = "insert into valetroca (numero,cod_loja,cod_usuario,cod_status,dtemissao,valor,valorusado,dtvalidade,nomecliente,cpfcliente,liberaimp,liberacomp,pedido) values " &
                           "(@pnumero,@pcod_loja,@pcod_usuario,@pcod_status,@pdtemissao,@pvalor,@pvalorusado,@pdtvalidade,@pnomecliente,@pcpfcliente,0,0,@ppedido); " &
                           "select cast(scope_identity() as int)"
        cmm3.Parameters.Add("pnumero", SqlDbType.Int)
        cmm3.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmm3.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmm3.Parameters.Add("pcod_status", SqlDbType.Int)
        cmm3.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmm3.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmm3.Parameters.Add("pvalorusado", SqlDbType.Decimal)
        cmm3.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cmm3.Parameters.Add("pnomecliente", SqlDbType.VarChar)
        cmm3.Parameters.Add("pcpfcliente", SqlDbType.VarChar)
        cmm3.Parameters.Add("ppedido", SqlDbType.Int)
        cmm3.Parameters("pnumero").Value = 0
        cmm3.Parameters("pcod_loja").Value = wn_loja
        cmm3.Parameters("pcod_usuario").Value = wn_usuario
        cmm3.Parameters("pcod_status").Value = wn_codstatus
        cmm3.Parameters("pvalor").Value = wn_valor
        cmm3.Parameters("pvalorusado").Value = 0
        cmm3.Parameters("pnomecliente").Value = wc_cliente
        cmm3.Parameters("pcpfcliente").Value = wc_cpf
        cmm3.Parameters("ppedido").Value = wn_pedido

        Dim wcodigo As Integer = 0
        Dim wnumero As Integer = 0

        Dim cmm5 As New SqlCommand
        cmm5.Connection = cn
        cmm5.CommandText = "update valetroca set numero=@pnumero where codigo=@pcodigo"
        cmm5.Parameters.Add("pnumero", SqlDbType.Int)
        cmm5.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmm6 As New SqlCommand
        cmm6.Connection = cn
        cmm6.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmm6.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmm6.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim dr6 As SqlDataReader

        Dim cmm7 As New SqlCommand
        cmm7.Connection = cn
        cmm7.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cmm7.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmm7.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmm7.Parameters.Add("pqtde", SqlDbType.Int)
        cmm7.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cmm8 As New SqlCommand
        cmm8.Connection = cn
        cmm8.CommandText = "update estoque set qtde=qtde-@pqtde where codigo=@pcodigo"
        cmm8.Parameters.Add("pqtde", SqlDbType.Int)
        cmm8.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmm9 As New SqlCommand
        cmm9.Connection = cn
        cmm9.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values " &
                           "(@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmm9.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmm9.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmm9.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmm9.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmm9.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmm9.Parameters.Add("pqtde", SqlDbType.Int)
        cmm9.Parameters.Add("pcod_relacao", SqlDbType.Int)      'valetroca

        Dim tran As SqlTransaction

        ' All eight commands share one transaction, so the voucher, its number and every stock
        ' change commit together or not at all.
        Try
            abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cmm1.Transaction = tran
            cmm2.Transaction = tran
            cmm3.Transaction = tran
            cmm5.Transaction = tran
            cmm6.Transaction = tran
            cmm7.Transaction = tran
            cmm8.Transaction = tran
            cmm9.Transaction = tran
        Catch ex As Exception
            Call fechar_cn(cn)

            wTABELA.Columns.Clear()

            frmValeTrocaEmitir_salvar = wTABELA

            Exit Function
        End Try

        Try
            vataualizacao = CDate(cmm1.ExecuteScalar)
            vhora = strzeron(Hour(vataualizacao), 2) + ":" + strzeron(Minute(vataualizacao), 2)
            vataualizacao = data_sem_hora(vataualizacao)

            ' The reader is closed before the next command runs because the connection allows only
            ' one open reader at a time.
            dr2 = cmm2.ExecuteReader
            If dr2.Read Then
                vtipoperiodo = dr2.GetInt32(0)
                vperiodo = dr2.GetInt32(1)
            End If
            dr2.Close()

            ' Validity starts from the server date; for example, tipoperiodo 2 and periodo 3 give
            ' three months later. Any other tipoperiodo, including 0 when no parameter row exists,
            ' leaves hoje at its initial local Today value.
            Select Case vtipoperiodo    'dias, meses ou anos
                Case 1          'dias
                    hoje = vataualizacao.AddDays(vperiodo)
                Case 2          'meses
                    hoje = vataualizacao.AddMonths(vperiodo)
                Case 3          'anos
                    hoje = vataualizacao.AddYears(vperiodo)
            End Select

            cmm3.Parameters("pdtemissao").Value = vataualizacao
            cmm3.Parameters("pdtvalidade").Value = hoje

            ' The number is derived from codigo, which the row has only after this insert. So the
            ' row is written with numero 0 and updated once codigo is known.
            ' The codigo of the row just inserted is returned by the same batch. That codigo, not
            ' numero, is what links the stock ledger rows below.
            wcodigo = CInt(cmm3.ExecuteScalar)     'vale troca
            wnumero = codigocompleto_modulo11(wcodigo)

            ' The second write puts the derived numero on the row found by codigo, inside the same
            ' transaction as the insert.
            cmm5.Parameters("pnumero").Value = wnumero
            cmm5.Parameters("pcodigo").Value = wcodigo
            Call cmm5.ExecuteNonQuery()

            ' An empty tb still issues the voucher, with no stock or ledger changes.
            For i = 0 To tb.Rows.Count - 1
                With tb.Rows(i)
                    vregistro_estoque = 0
                    cmm6.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cmm6.Parameters("pcod_produto").Value = .Item("cod_produto")
                    ' Finds the stock row for this store and product; vregistro_estoque is reset
                    ' to 0 first, so a missing row is not confused with the previous item's row.
                    dr6 = cmm6.ExecuteReader
                    If dr6.Read Then
                        vregistro_estoque = dr6.GetInt32(0)
                    End If
                    dr6.Close()

                    ' When there is no stock row, one is created with negative stock: qtde 2
                    ' inserts qtde -2. Otherwise the existing quantity drops, so 10 becomes 8.
                    If vregistro_estoque = 0 Then
                        cmm7.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                        cmm7.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cmm7.Parameters("pqtde").Value = .Item("qtde") * -1
                        cmm7.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cmm7.ExecuteNonQuery()
                    Else
                        cmm8.Parameters("pqtde").Value = .Item("qtde")
                        cmm8.Parameters("pcodigo").Value = vregistro_estoque
                        cmm8.ExecuteNonQuery()
                    End If

                    ' The ledger date uses the local Today rather than the server date read at the
                    ' start, and is stored as SmallDateTime.
                    cmm9.Parameters("pdtmovimento").Value = Today
                    cmm9.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cmm9.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cmm9.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    cmm9.Parameters("pcod_tipo").Value = 12     'valetroca
                    ' The ledger stores the outgoing quantity as negative, type 12, and links to
                    ' the voucher by its codigo, not by its printed numero.
                    cmm9.Parameters("pqtde").Value = .Item("qtde") * -1
                    cmm9.Parameters("pcod_relacao").Value = wcodigo     'codigo do valetroca
                    Call cmm9.ExecuteNonQuery()
                End With
            Next

            ' The result row is built only after the commit succeeds, so a caller never receives a
            ' numero for a voucher that was rolled back.
            tran.Commit()

            Call fechar_cn(cn)

            wTABELA.Rows.Add()
            With wTABELA.Rows(0)
                .Item("numero") = wnumero
                .Item("emissao") = vataualizacao
                .Item("validade") = hoje
            End With

            frmValeTrocaEmitir_salvar = wTABELA
        Catch ex As Exception
            ' A failed rollback is swallowed here, so whether or not it fails the caller receives
            ' the same empty-schema result.
            Try
                tran.Rollback()
            Catch exx As Exception
            End Try

            Call fechar_cn(cn)

            wTABELA.Columns.Clear()

            frmValeTrocaEmitir_salvar = wTABELA
        End Try
    End Function

    ''' <summary>
    ''' Looks up an exchange voucher by its printed numero, adding the store's fantasia and the
    ''' server's current time; a voucher whose store is missing from loja is not returned.
    ''' </summary>
    Public Function consultar_um_vale_troca(ByVal wn_registro As Integer, ByVal wn_numero As Integer) As DataTable
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim wTabela As New DataTable("retorno")

        Dim cmm As New SqlCommand
        cmm.Connection = cn
        ' diahoje comes from the server clock, so a caller can compare dtvalidade against the
        ' server date rather than the client date.
        cmm.CommandText = "select loja.fantasia,valetroca.*,diahoje=getdate() from valetroca inner join loja on valetroca.cod_loja=loja.codigo where valetroca.numero=@pnumero"
        cmm.Parameters.Add("pnumero", SqlDbType.Int)
        cmm.Parameters("pnumero").Value = wn_numero

        ' Fill manages the connection itself; on error the columns are cleared, so no columns
        ' means failure and no rows means no voucher with that numero.
        Try
            Dim adpt As New SqlDataAdapter(cmm)
            adpt.Fill(wTabela)
        Catch ex As Exception
            wTabela.Columns.Clear()
        End Try

        consultar_um_vale_troca = wTabela
    End Function
End Module
End Namespace
