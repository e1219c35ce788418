' Opens a new cash register session for the current station. On load, it reads the 'SC' movement,
' the station's latest venda_caixa row and the sum of payment-code-1 financial lines from that
' session's status 2 sales. It then asks a web service for the server date and locks the date
' field to it. On confirm, one transaction inserts the session, reads back its code and queues it
' in venda_fila. If there is a carried-over amount, the same transaction also posts an automatic
' sale, its financial line and a second queue entry. The load step must run first, because confirm
' uses wn_valorultimocaixa, tbSobraCaixa and tbVendaPagto filled there.
Imports System.Data.SqlClient
Imports System.ServiceModel
Namespace DalreNix
Public Class frmAbreCaixa
    ''' <summary>
    ''' Filled by carregar_tabelas_locais and read again by cmdConfirma_Click, so the values must
    ''' not change between opening the form and confirming.
    ''' </summary>
    Dim tbSobraCaixa, tbUltimoCaixa, tbValorSobraCaixa, tbVendaPagto As New DataTable
    ''' <summary>
    ''' Stays 0 when there is no 'SC' movement, no earlier session for this station, or no matching
    ''' sales.
    ''' </summary>
    Dim wn_valorultimocaixa As Decimal
    Private Sub frmAbreCaixa_Load(sender As Object, e As EventArgs) Handles Me.Load
        wn_valorultimocaixa = 0
        ' A failed load closes the form at once, so the user can never reach the confirm button
        ' without the lookup tables.
        If carregar_tabelas_locais() = False Then
            Dispose() : Return
        End If
        If tbSobraCaixa.Rows.Count <> 0 Then
            ' Only a positive amount is shown, but cmdConfirma_Click tests for non-zero, so a
            ' negative sum is hidden here and still posted.
            If wn_valorultimocaixa <= 0 Then
                lblSobraCaixa.Text = ""
            Else
                lblSobraCaixa.Text = "Valor inicial em Dinheiro: R$ " & Format(wn_valorultimocaixa, "n2")
            End If
        Else
            lblSobraCaixa.Text = ""
        End If
        dteAbre.Enabled = True
        cmdConfirma.Enabled = True

        lblEstacao.Text = stLoja.estacao
        lblUsuario.Text = stUsuario.descricao

        ' Left empty so the date comes either from the server or from the user; confirm refuses an
        ' empty value.
        dteAbre.EditValue = Nothing

        ' When the server date is unavailable, the field stays enabled and the user must type
        ' today's date.
        If tentar_data_Servidor() = False Then
            Rotinas.mensagem("Atenção!", "Informe a data de HOJE para abrir o caixa.")
        End If
    End Sub
    Public Function carregar_tabelas_locais() As Boolean
        tbSobraCaixa.Rows.Clear()
        tbUltimoCaixa.Rows.Clear()
        tbValorSobraCaixa.Rows.Clear()
        tbVendaPagto.Rows.Clear()
        Try
            exibir_aguardando()
            tbSobraCaixa = carrega_cadastro_query("select * from venda_movimento where IDmovimento = 'SC'")
            If tbSobraCaixa.Rows.Count <> 0 Then
                ' The station name is concatenated into the SQL, so single quotes are doubled to
                ' keep the literal intact.
                tbUltimoCaixa = carrega_cadastro_query("select top 1 * from venda_caixa where estacao='" & Replace(stLoja.estacao, "'", "''") & "' order by codigo desc")
                If tbUltimoCaixa.Rows.Count <> 0 Then
                    ' Example: if the latest session has codigo 57, this sums valor over financial
                    ' lines with cod_vendapagto 1 whose sale has status 2 and cod_caixaloja 57;
                    ' isnull turns no matching rows into 0.
                    tbValorSobraCaixa = carrega_cadastro_query_int("select isnull(sum(venda_financeiro.valor),0) as valor from venda_cabec inner join venda_financeiro on venda_cabec.codigo=venda_financeiro.cod_venda where venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.cod_caixaloja=@pvalor", tbUltimoCaixa.Rows(0).Item("codigo"))
                    If tbValorSobraCaixa.Rows.Count <> 0 Then
                        wn_valorultimocaixa = tbValorSobraCaixa.Rows(0).Item("valor")
                    End If
                End If

                ' Loaded only when the 'SC' movement exists, which is the same condition under
                ' which confirm reads its first row.
                tbVendaPagto = carrega_cadastro_padrao_int("venda_pagto", "cod_grupo", 1, "codigo", "")

            End If
            fechar_aguardando()
            ' Success depends only on the 'SC' movement being found; a missing previous session or
            ' a zero sum still returns True.
            If tb_Vazia(tbSobraCaixa) = True Then
                erro_comum("Não foi possível carregar tabelas locais.") : Return False
            Else
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns True only when the service replied with ok and a valid date. A date mismatch still
    ''' returns True, but it disables confirm.
    ''' </summary>
    Public Function tentar_data_Servidor() As Boolean
        Dim tb As New DataTable("retorno")
        exibir_aguardando()
        ' Access type "D" calls the local service object; any other type builds a SOAP client
        ' pointed at wc_cnWeb. Both paths swallow errors and leave tb without columns.
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.web_pegar_data_servidor(wn_wregcliente)
            Catch ex As Exception

            End Try
        Else
            Try
                Dim wsvc As New webLordaNor.ServiceNVSoapClient
                Try
                    wsvc.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tb = wsvc.web_pegar_data_servidor(wn_wregcliente)
                Finally
                    ' Abort in Finally releases the client whether the call succeeded or threw.
                    wsvc.Abort()
                End Try
            Catch ex As Exception

            End Try
        End If
        fechar_aguardando()

        ' A table with no columns means neither call returned data.
        If tb.Columns.Count = 0 Then
            Return False
        End If
        If tb.Rows.Count = 0 Then
            Return False
        End If
        With tb.Rows(0)
            If .Item("ok") = False Then
                Return False
            End If
            If IsDate(.Item("data")) = False Then
                Return False
            End If
            ' The time part is dropped so the comparison with Today is by calendar day only.
            Dim wdata As Date = data_sem_hora(.Item("data"))
            dteAbre.EditValue = wdata
            dteAbre.Enabled = False
            ' Example: server date 10/03 and PC date 09/03 fills the field with 10/03, warns, and
            ' blocks confirmation until the PC clock is corrected.
            If Today <> wdata Then
                Rotinas.mensagem("Atenção!", "A data do computador está diferente da data do Servidor. Acerte a data deste computador antes de abrir o caixa.")
                cmdConfirma.Enabled = False
            End If

        End With
        Return True
    End Function
    ''' <summary>
    ''' Cancel just disposes the form; nothing has been written at this point.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If dteAbre.EditValue = Nothing Then
            mensagem("Atenção!", "Informe a data de abertura do caixa.") : Return
        End If
        ' Applies to typed dates as well as server dates, so the session is always opened on the
        ' PC's current day.
        If dteAbre.DateTime <> Today Then
            mensagem("Atenção!", "Data informada não corresponde a data do computador. Digite novamente a data ou ajuste a data do computador.") : Return
        End If
        If confirma("Caixa", "Confirma abertura do caixa ?") = False Then Return

        ' All commands are built before the transaction starts, so a parameter error cannot leave
        ' a transaction open.
        Dim comm, commcod, commfila As New SqlCommand
        comm.Connection = cnLoja
        comm.CommandText = "insert into venda_caixa (cod_usuario,cod_status,estacao,dtabre,hrabre,chaveretaguarda) values (@pcod_usuario,@pcod_status,@pestacao,@pdtabre,@phrabre,0)"
        comm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        comm.Parameters.Add("pcod_status", SqlDbType.Int)
        comm.Parameters.Add("pestacao", SqlDbType.VarChar)
        comm.Parameters.Add("pdtabre", SqlDbType.Date)
        comm.Parameters.Add("phrabre", SqlDbType.VarChar)
        comm.Parameters("pcod_usuario").Value = stUsuario.codigo
        comm.Parameters("pcod_status").Value = 0
        comm.Parameters("pestacao").Value = stLoja.estacao
        comm.Parameters("pdtabre").Value = dteAbre.DateTime
        comm.Parameters("phrabre").Value = hora_minuto()

        commcod.Connection = cnLoja
        ' Reads back the new session's code as the highest status 0 code for this station. This
        ' works because it runs on the same transaction right after the insert.
        commcod.CommandText = "select top 1 codigo from venda_caixa where estacao=@pestacao and cod_status=0 order by codigo desc"
        commcod.Parameters.Add("pestacao", SqlDbType.VarChar)
        commcod.Parameters("pestacao").Value = stLoja.estacao

        commfila.Connection = cnLoja
        commfila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        commfila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        commfila.Parameters.Add("pchave", SqlDbType.Int)
        ' Queue rows for sessions use type 1, and rows for sales use type 3 (set below).
        commfila.Parameters("ptiporegistro").Value = 1

        Dim commVenda As New SqlCommand
        commVenda.Connection = cnLoja
        ' Status 2 is fixed here, which is the same status the leftover sum filters on. An
        ' automatic sale posted now can therefore be counted when the next session opens.
        commVenda.CommandText = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,2,0,0)"
        commVenda.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        commVenda.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        commVenda.Parameters.Add("pcod_usuario", SqlDbType.Int)
        commVenda.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        commVenda.Parameters.Add("pcod_pedido", SqlDbType.Int)
        commVenda.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        commVenda.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        commVenda.Parameters.Add("pdata", SqlDbType.Date)
        commVenda.Parameters.Add("phora", SqlDbType.VarChar)
        commVenda.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        commVenda.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        commVenda.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim commCodVenda As New SqlCommand
        commCodVenda.Connection = cnLoja
        commCodVenda.CommandText = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
        commCodVenda.Parameters.Add("pcod_caixaloja", SqlDbType.Int)

        Dim commFinCnt As New SqlCommand
        commFinCnt.Connection = cnLoja
        commFinCnt.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"
        commFinCnt.Parameters.Add("pcod_venda", SqlDbType.Int)
        commFinCnt.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        commFinCnt.Parameters.Add("pvalor", SqlDbType.Decimal)
        commFinCnt.Parameters.Add("pparcelas", SqlDbType.Int)
        commFinCnt.Parameters.Add("pNSU", SqlDbType.VarChar)
        commFinCnt.Parameters.Add("pTEF", SqlDbType.Bit)
        commFinCnt.Parameters.Add("pcodbandeira", SqlDbType.VarChar)

        Dim commFilaVenda As New SqlCommand
        commFilaVenda.Connection = cnLoja
        commFilaVenda.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        commFilaVenda.Parameters.Add("ptiporegistro", SqlDbType.Int)
        commFilaVenda.Parameters.Add("pchave", SqlDbType.Int)
        commFilaVenda.Parameters("ptiporegistro").Value = 3

        Dim wtra As SqlTransaction
        Dim wncodcaixa, wncodvenda As Integer
        Try
            abrir_cnSQL(cnLoja)
            ' If opening the connection or the transaction fails, the connection is closed and
            ' nothing has been inserted.
            wtra = cnLoja.BeginTransaction
            comm.Transaction = wtra
            commcod.Transaction = wtra
            commfila.Transaction = wtra
            commVenda.Transaction = wtra
            commCodVenda.Transaction = wtra
            commFinCnt.Transaction = wtra
            commFilaVenda.Transaction = wtra
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description) : Return
        End Try
        Try
            comm.ExecuteNonQuery()
            wncodcaixa = commcod.ExecuteScalar
            ' Stored globally before the sale inserts because they reference it as cod_caixaloja.
            stLoja.codigocaixa = wncodcaixa
            commfila.Parameters("pchave").Value = wncodcaixa
            commfila.ExecuteNonQuery()
            'insere sobra de caixa
            If wn_valorultimocaixa <> 0 And tbSobraCaixa.Rows.Count <> 0 Then
                commVenda.Parameters("pcod_vendatipo").Value = tbSobraCaixa.Rows(0).Item("cod_tipo")
                commVenda.Parameters("pcod_vendamovimento").Value = tbSobraCaixa.Rows(0).Item("codigo")
                commVenda.Parameters("pcod_usuario").Value = stUsuario.codigo
                commVenda.Parameters("pcod_vendedor").Value = 0
                commVenda.Parameters("pcod_pedido").Value = 0
                commVenda.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
                commVenda.Parameters("pcod_estacao").Value = stLoja.estacao
                commVenda.Parameters("pdata").Value = dteAbre.DateTime
                commVenda.Parameters("phora").Value = hora_minuto_segundo()
                commVenda.Parameters("pvldesconto").Value = 0
                commVenda.Parameters("pvlliquido").Value = wn_valorultimocaixa
                commVenda.Parameters("pobs").Value = "LANÇAMENTO AUTOMÁTICO SOBRA DE CAIXA"
                commVenda.ExecuteNonQuery()
                commCodVenda.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
                ' The new sale's code is read back the same way as the session code, taking the
                ' highest codigo for this session.
                wncodvenda = commCodVenda.ExecuteScalar

                commFinCnt.Parameters("pcod_venda").Value = wncodvenda
                ' The financial line takes the first payment row loaded for group 1, with the full
                ' amount in a single installment.
                commFinCnt.Parameters("pcod_vendapagto").Value = tbVendaPagto.Rows(0).Item("codigo")
                commFinCnt.Parameters("pvalor").Value = wn_valorultimocaixa
                commFinCnt.Parameters("pparcelas").Value = 1
                commFinCnt.Parameters("pNSU").Value = ""
                commFinCnt.Parameters("pTEF").Value = False
                commFinCnt.Parameters("pcodbandeira").Value = ""
                commFinCnt.ExecuteNonQuery()

                commFilaVenda.Parameters("pchave").Value = wncodvenda
                commFilaVenda.ExecuteNonQuery()

            End If
            ' The state flags, the main form label and the queue bar change only after a
            ' successful commit.
            wtra.Commit()
            fechar_cn(cnLoja)
            stLoja.caixaaberto = True
            ' Updates the station label on the main form by swapping the word FECHADO for ABERTO.
            frmIncial.lblEstacao.Text = frmIncial.lblEstacao.Text.Replace("FECHADO", "ABERTO")
            acerta_barra_fila()
            Dispose()
        Catch ex As Exception
            ' Rolls back every insert in this block. The form stays open so the user can retry.
            wtra.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub
End Class
End Namespace
