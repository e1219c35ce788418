' Saves the customer order on the form to SQL Server as one header row in pedido_cabec and its
' item rows in pedido_item, all inside one transaction on cnLoja. It either inserts a new order or
' rewrites an existing open one by updating the header and replacing all its items. Validation and
' confirmation come first, then all commands are built, then totals and the sale type are computed
' from the grid rows in DsVenda.pedidovenda. Only after that are the connection opened and the
' header, banca marks, items, order counter and queue entry written, in that order, before the
' commit. After the commit, the value stPedidoCliente.numero had before saving decides the
' follow-up: close the form, open the closing or printing dialogs, or reset the form for a new
' order.
Imports Newtonsoft.Json
Imports RestSharp
Imports DevExpress.Utils

Namespace DalreNix
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once the transaction has committed, and False on a failed check, a cancelled
    ''' dialog or an error before commit. A nonzero wn_codigopedidomp skips field validation, the
    ''' save prompt, the comanda dialog and the open-status check, and is stored as cod_pedidomp on
    ''' the header.
    ''' </summary>
    Public Function salvar_pedido(ByVal wn_codigopedidomp As Integer) As Boolean
        ' Refreshes wc_today first, because the order date below is derived from it; if the
        ' refresh fails nothing is validated or written.
        If Not atualizar_wc_today() Then
            Return False
        End If

        ' Set by the item scan further down: operacao "S" rows turn on im_existe_operacao and "E"
        ' rows turn on im_existe_troca.
        Dim im_existe_operacao As Boolean
        Dim im_existe_troca As Boolean
        im_existe_operacao = False
        im_existe_troca = False

        ' Becomes cod_vendatipo: 2 when both S and E rows exist, 3 when only E rows exist, and 1
        ' otherwise, including an empty grid.
        Dim li_salvar As Integer
        li_salvar = 1

        ' The order number used as header codigo, as cod_pedido of every item and as the queue
        ' chave. It comes from the comanda dialog (tipocomanda 1), from parametros.ultimopedido
        ' plus one (tipocomanda 0), or from stPedidoCliente.numero when editing.
        Dim ln_codigocomanda As Integer
        ln_codigocomanda = 0

        Dim wdt_hoje As Date
        ' The time part is stripped, so the stored order date and dataultimopedido carry the day
        ' only; the time goes separately into horapedido.
        wdt_hoje = wc_today
        wdt_hoje = data_sem_hora(wdt_hoje)

        '--------------------------------- Validacao dos campos do pedido ---------------------------------
        If wn_codigopedidomp = 0 Then
            ' Field consistency is checked before any prompt or dialog, so an invalid form never
            ' asks for a comanda number.
            If Not consiste_campos() Then
                Return False
            End If

            '--------------------------------- Tratar se é chamado pelo pdv ---------------------------------
            Select Case stLoja.tipocomanda
                ' tipocomanda 0 asks for confirmation unless the order is a direct sale without an
                ' order step (vendasempedidodireto).
                Case 0
                    If Not stPedidoCliente.vendasempedidodireto Then
                        If Not confirma("Salvar", "Pode salvar pedido ?") Then
                            Return False
                        End If
                    End If
                ' tipocomanda 1 takes the number of a new order (numero 0 or -1) from the comanda
                ' dialog instead of from parametros; an existing order keeps its number.
                Case 1
                    If stPedidoCliente.numero <= 0 Then
                        ' Reset before showing the dialog so that closing it without confirming
                        ' reads as a cancel, not as a stale True from an earlier call.
                        stComanda.confirma = False
                        frmBiparComandaNumerica.ShowDialog()
                        If stComanda.confirma Then
                            ln_codigocomanda = stComanda.numeropedido

                            ' A comanda number that already has an order aborts the save, since
                            ' the insert below would reuse it as codigo.
                            If verifica_pedido_existe(ln_codigocomanda) Then
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    End If
            End Select

            '--------------------------------- Verificando se o pedido já foi salvo ---------------------------------
            If stPedidoCliente.numero <> 0 And stPedidoCliente.numero <> -1 Then
                ' Reached only for an existing order (numero neither 0 nor -1). Status 1 is the
                ' only value allowed through; -1 returns False without a message here.
                Dim li_statuspedido As Integer = verifica_pedido_efetivado(stPedidoCliente.numero)

                If li_statuspedido = -1 Then
                    Return False
                ElseIf li_statuspedido <> 1 Then
                    ' Any other status, such as one already finished, blocks the edit.
                    mensagem("Atenção!", "Este pedido não está ABERTO. Não pode ser alterado.")
                    Return False
                End If
            End If
            '-------------------------------------------------------------------------------------------------
        End If

        '------------------------------ Prepara o comando que grava o cabec --------------------------------
        Dim sqlcomandoinsertcabec As New SqlClient.SqlCommand
        sqlcomandoinsertcabec.Connection = cnLoja
        ' All nine commands are built before the connection is opened and are bound to the
        ' transaction later. Order number, sale type, totals and the discount and exchange user
        ' ids are filled inside the transaction, since they depend on the branch taken there.
        sqlcomandoinsertcabec.CommandText = "insert into pedido_cabec (codigo,data,horapedido,cliente,cod_vendedor,cod_status,cod_vendatipo,vltotalbruto,vldesconto,vltotal,tipoautorizatroca,valemercadoria,trocaconferida,codpessoa,cpf,cnpj,codigocliente,nome,cod_usuario,cod_usuariodesconto,cod_usuariotroca,cod_respositorisattroca,sat_chaveacesstroca,usouatacado,cod_pedidomp) values (@pcodigo,@pdata,@phorapedido,@pcliente,@pcod_vendedor,@pcod_status,@pcod_vendatipo,@pvltotalbruto,@pvldesconto,@pvltotal,@ptipoautorizatroca,@pvalemercadoria,@ptrocaconferida,@pcodpessoa,@pcpf,@pcnpj,@pcodigocliente,@pnome,@pcod_usuario,@pcod_usuariodesconto,@pcod_usuariotroca,@pcod_respositorisattroca,@psat_chaveacesstroca,@pusouatacado,@pcod_pedidomp)"
        sqlcomandoinsertcabec.Parameters.Add("pcodigo", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pdata", SqlDbType.Date)
        sqlcomandoinsertcabec.Parameters.Add("phorapedido", SqlDbType.VarChar)
        sqlcomandoinsertcabec.Parameters.Add("pcliente", SqlDbType.VarChar)
        sqlcomandoinsertcabec.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pcod_status", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pvltotalbruto", SqlDbType.Decimal)
        sqlcomandoinsertcabec.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        sqlcomandoinsertcabec.Parameters.Add("pvltotal", SqlDbType.Decimal)
        sqlcomandoinsertcabec.Parameters.Add("ptipoautorizatroca", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pvalemercadoria", SqlDbType.Bit)
        sqlcomandoinsertcabec.Parameters.Add("ptrocaconferida", SqlDbType.Bit)
        sqlcomandoinsertcabec.Parameters.Add("pcodpessoa", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pcpf", SqlDbType.VarChar)
        sqlcomandoinsertcabec.Parameters.Add("pcnpj", SqlDbType.VarChar)
        sqlcomandoinsertcabec.Parameters.Add("pcodigocliente", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pnome", SqlDbType.VarChar)
        sqlcomandoinsertcabec.Parameters.Add("pcod_usuario", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pcod_usuariodesconto", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pcod_usuariotroca", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("pcod_respositorisattroca", SqlDbType.Int)
        sqlcomandoinsertcabec.Parameters.Add("psat_chaveacesstroca", SqlDbType.VarChar)
        sqlcomandoinsertcabec.Parameters.Add("pusouatacado", SqlDbType.Bit)
        sqlcomandoinsertcabec.Parameters.Add("pcod_pedidomp", SqlDbType.Int)

        sqlcomandoinsertcabec.Parameters("pdata").Value = wdt_hoje
        sqlcomandoinsertcabec.Parameters("phorapedido").Value = hora_minuto()
        sqlcomandoinsertcabec.Parameters("pcliente").Value = Trim(txtCliente.Text)
        sqlcomandoinsertcabec.Parameters("pcod_vendedor").Value = cmbVendedor.EditValue
        ' New orders are stored with status 1, the only status the check above accepts for later
        ' edits.
        sqlcomandoinsertcabec.Parameters("pcod_status").Value = 1 '-- aberto
        sqlcomandoinsertcabec.Parameters("ptipoautorizatroca").Value = wn_tipoautorizacaotroca
        sqlcomandoinsertcabec.Parameters("pvalemercadoria").Value = stPedidoCliente.valemercadoria
        ' trocaconferida is False only when wn_tipoautorizacaotroca is 1; any other value, for
        ' example 0 or 2, stores True.
        sqlcomandoinsertcabec.Parameters("ptrocaconferida").Value = IIf(wn_tipoautorizacaotroca = 1, False, True)
        sqlcomandoinsertcabec.Parameters("pcod_usuario").Value = stUsuario.codigo
        sqlcomandoinsertcabec.Parameters("pcodpessoa").Value = wn_codpessoaescolhido
        sqlcomandoinsertcabec.Parameters("pcpf").Value = wc_cpfescolhido
        sqlcomandoinsertcabec.Parameters("pcnpj").Value = wc_cnpjescolhido
        sqlcomandoinsertcabec.Parameters("pcodigocliente").Value = wn_codigoclienteescolhido
        sqlcomandoinsertcabec.Parameters("pnome").Value = wc_nomeescolhido
        ' verificar_se_usou_atacado is called separately for the insert and the update command,
        ' and only one of them runs.
        sqlcomandoinsertcabec.Parameters("pusouatacado").Value = verificar_se_usou_atacado()
        ' The repository code is stored only for a real access key: "SEMCUPOM" or an empty key
        ' gives NULL, while the key text itself is still stored unchanged below.
        If wc_satchaveacessotroca = "SEMCUPOM" Or wc_satchaveacessotroca = "" Then
            sqlcomandoinsertcabec.Parameters("pcod_respositorisattroca").Value = DBNull.Value
        Else
            If IsDBNull(wn_codrespositorisattroca) Then
                sqlcomandoinsertcabec.Parameters("pcod_respositorisattroca").Value = DBNull.Value
            Else
                sqlcomandoinsertcabec.Parameters("pcod_respositorisattroca").Value = wn_codrespositorisattroca
            End If
        End If
        sqlcomandoinsertcabec.Parameters("psat_chaveacesstroca").Value = wc_satchaveacessotroca
        sqlcomandoinsertcabec.Parameters("pcod_pedidomp").Value = wn_codigopedidomp

        '------------------------------ Prepara o comando que altera o cabec --------------------------------
        Dim sqlcomandoaltcabec As New SqlClient.SqlCommand
        sqlcomandoaltcabec.Connection = cnLoja
        ' The update leaves data, horapedido, cod_status, valemercadoria and cod_usuario
        ' untouched, so an edited order keeps its original date, time, status, voucher flag and
        ' creator.
        sqlcomandoaltcabec.CommandText = "update pedido_cabec set cliente=@pcliente,vltotalbruto=@pvltotalbruto,vldesconto=@pvldesconto,vltotal=@pvltotal,cod_vendedor=@pcod_vendedor,cod_vendatipo=@pcod_vendatipo,tipoautorizatroca=@ptipoautorizatroca,trocaconferida=@ptrocaconferida,codpessoa=@pcodpessoa,cpf=@pcpf,cnpj=@pcnpj,codigocliente=@pcodigocliente,nome=@pnome,cod_usuariodesconto=@pcod_usuariodesconto,cod_usuariotroca=@pcod_usuariotroca,cod_respositorisattroca=@pcod_respositorisattroca,sat_chaveacesstroca=@psat_chaveacesstroca,usouatacado=@pusouatacado,cod_pedidomp=@pcod_pedidomp where codigo=@pcodigo"
        sqlcomandoaltcabec.Parameters.Add("pcliente", SqlDbType.VarChar)
        sqlcomandoaltcabec.Parameters.Add("pvltotalbruto", SqlDbType.Decimal)
        sqlcomandoaltcabec.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        sqlcomandoaltcabec.Parameters.Add("pvltotal", SqlDbType.Decimal)
        sqlcomandoaltcabec.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("ptipoautorizatroca", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("ptrocaconferida", SqlDbType.Bit)
        sqlcomandoaltcabec.Parameters.Add("pcodpessoa", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("pcpf", SqlDbType.VarChar)
        sqlcomandoaltcabec.Parameters.Add("pcnpj", SqlDbType.VarChar)
        sqlcomandoaltcabec.Parameters.Add("pcodigocliente", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("pnome", SqlDbType.VarChar)
        sqlcomandoaltcabec.Parameters.Add("pcod_usuariodesconto", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("pcod_usuariotroca", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("pcod_respositorisattroca", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("psat_chaveacesstroca", SqlDbType.VarChar)
        sqlcomandoaltcabec.Parameters.Add("pusouatacado", SqlDbType.Bit)
        sqlcomandoaltcabec.Parameters.Add("pcod_pedidomp", SqlDbType.Int)
        sqlcomandoaltcabec.Parameters.Add("pcodigo", SqlDbType.Int)

        sqlcomandoaltcabec.Parameters("pcliente").Value = Trim(txtCliente.Text)
        sqlcomandoaltcabec.Parameters("pcod_vendedor").Value = cmbVendedor.EditValue
        sqlcomandoaltcabec.Parameters("ptipoautorizatroca").Value = wn_tipoautorizacaotroca
        sqlcomandoaltcabec.Parameters("ptrocaconferida").Value = IIf(wn_tipoautorizacaotroca = 1, False, True)
        sqlcomandoaltcabec.Parameters("pcodpessoa").Value = wn_codpessoaescolhido
        sqlcomandoaltcabec.Parameters("pcpf").Value = wc_cpfescolhido
        sqlcomandoaltcabec.Parameters("pcnpj").Value = wc_cnpjescolhido
        sqlcomandoaltcabec.Parameters("pcodigocliente").Value = wn_codigoclienteescolhido
        sqlcomandoaltcabec.Parameters("pnome").Value = wc_nomeescolhido
        sqlcomandoaltcabec.Parameters("pusouatacado").Value = verificar_se_usou_atacado()
        sqlcomandoaltcabec.Parameters("pcod_pedidomp").Value = wn_codigopedidomp
        ' Runs only in the Case Else branch below, where numero is the number of the existing
        ' order.
        sqlcomandoaltcabec.Parameters("pcodigo").Value = stPedidoCliente.numero
        If wc_satchaveacessotroca = "SEMCUPOM" Or wc_satchaveacessotroca = "" Then
            sqlcomandoaltcabec.Parameters("pcod_respositorisattroca").Value = DBNull.Value
        Else
            If IsDBNull(wn_codrespositorisattroca) Then
                sqlcomandoaltcabec.Parameters("pcod_respositorisattroca").Value = DBNull.Value
            Else
                sqlcomandoaltcabec.Parameters("pcod_respositorisattroca").Value = wn_codrespositorisattroca
            End If
        End If

        sqlcomandoaltcabec.Parameters("psat_chaveacesstroca").Value = wc_satchaveacessotroca

        '------------------- Prepara o comando que deleta os itens do pedido (quando alterar) ---------------
        Dim sqlcomandodeleteitens As New SqlClient.SqlCommand
        sqlcomandodeleteitens.Connection = cnLoja
        ' Edits replace rather than merge the items: this deletes every item of the order, and the
        ' loop further down re-inserts the grid rows.
        sqlcomandodeleteitens.CommandText = "delete from pedido_item where cod_pedido=@pcod_pedido"
        sqlcomandodeleteitens.Parameters.Add("pcod_pedido", SqlDbType.Int)
        sqlcomandodeleteitens.Parameters("pcod_pedido").Value = stPedidoCliente.numero

        '------------------- Prepara o comando que insere ou altera os itens do pedido ---------------
        Dim sqlcomandoinsertitens As New SqlClient.SqlCommand
        sqlcomandoinsertitens.Connection = cnLoja
        ' One command reused for every grid row; each parameter is reassigned on each pass, so no
        ' value carries over between rows.
        sqlcomandoinsertitens.CommandText = "insert into pedido_item (cod_pedido,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,codigo_digitado,chavebanca,brinde,usouatacado,IDCombo,prefixo) values (@pcod_pedido,@pcod_produto,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecototal,@poperacao,@pcodigo_digitado,@pchavebanca,@pbrinde,@pusouatacado,@pIDCombo,@pprefixo)"
        sqlcomandoinsertitens.Parameters.Add("pcod_pedido", SqlDbType.Int)
        sqlcomandoinsertitens.Parameters.Add("pcod_produto", SqlDbType.Int)
        sqlcomandoinsertitens.Parameters.Add("pqtde", SqlDbType.Int)
        sqlcomandoinsertitens.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        sqlcomandoinsertitens.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        sqlcomandoinsertitens.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        sqlcomandoinsertitens.Parameters.Add("pprecototal", SqlDbType.Decimal)
        sqlcomandoinsertitens.Parameters.Add("poperacao", SqlDbType.VarChar)
        sqlcomandoinsertitens.Parameters.Add("pcodigo_digitado", SqlDbType.VarChar)
        sqlcomandoinsertitens.Parameters.Add("pchavebanca", SqlDbType.Int)
        sqlcomandoinsertitens.Parameters.Add("pbrinde", SqlDbType.Bit)
        sqlcomandoinsertitens.Parameters.Add("pusouatacado", SqlDbType.Bit)
        sqlcomandoinsertitens.Parameters.Add("pIDCombo", SqlDbType.Int)
        sqlcomandoinsertitens.Parameters.Add("pprefixo", SqlDbType.VarChar)

        '------------------------- Prepara o comando que busca o ultimo pedido -----------------------
        Dim sqlcomandoselect As New SqlClient.SqlCommand
        sqlcomandoselect.Connection = cnLoja
        ' The updlock and holdlock hints keep parametros locked until commit or rollback. Two
        ' stations saving at once therefore cannot read the same ultimopedido and build the same
        ' next number.
        sqlcomandoselect.CommandText = "select ultimopedido from parametros with (updlock, holdlock)"

        '------------------------- Prepara o comando que atualiza o ultimo pedido --------------------
        Dim sqlcomandoupdate As New SqlClient.SqlCommand
        sqlcomandoupdate.Connection = cnLoja
        ' No WHERE clause, so every row of parametros receives the new number; it runs only for
        ' new orders.
        sqlcomandoupdate.CommandText = "update parametros set ultimopedido=@pultimopedido,dataultimopedido=@pdataultimopedido"
        sqlcomandoupdate.Parameters.Add("pultimopedido", SqlDbType.Int)
        sqlcomandoupdate.Parameters.Add("pdataultimopedido", SqlDbType.Date)

        '------------------------- Prepara o comando que atualiza a banca --------------------------------
        Dim sqlcomandoupdatebancadesmarca As New SqlClient.SqlCommand
        sqlcomandoupdatebancadesmarca.Connection = cnLoja
        ' Releases a banca entry ('N'); the command below marks one as used ('S').
        sqlcomandoupdatebancadesmarca.CommandText = "update banca_item set utilizado='N' where codigo=@pcodigo"
        sqlcomandoupdatebancadesmarca.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sqlcomandoupdatebancamarca As New SqlClient.SqlCommand
        sqlcomandoupdatebancamarca.Connection = cnLoja
        sqlcomandoupdatebancamarca.CommandText = "update banca_item set utilizado='S' where codigo=@pcodigo"
        sqlcomandoupdatebancamarca.Parameters.Add("pcodigo", SqlDbType.Int)

        '------------------------- Prepara o comando que atualiza a fila ---------------------------------
        Dim sqlcomandoupdatefila As New SqlClient.SqlCommand
        sqlcomandoupdatefila.Connection = cnLoja
        sqlcomandoupdatefila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        sqlcomandoupdatefila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        sqlcomandoupdatefila.Parameters.Add("pchave", SqlDbType.Int)
        ' Record type 6 marks a pedido header in venda_fila. One entry per save is queued, keyed
        ' by the order number, for new and edited orders alike.
        sqlcomandoupdatefila.Parameters("ptiporegistro").Value = 6 '--- PedidoCabec
        '----------------------------------------------------------------------------------------------------------------------------------

        '--- verificando os itens do pedido (operacao E pode indicar que tem troca) --------------------
        Dim vltotalbruto, vldesconto, vltotal As Decimal
        vltotalbruto = 0
        vldesconto = 0
        vltotal = 0

        Dim li_linha As Integer
        Dim lw_linha As System.Data.DataRow

        For li_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
            lw_linha = DsVenda.pedidovenda.Rows(li_linha)
            ' Gross total uses the list price and net total the sale price. Example: qtd 2, preco
            ' 10.00, precovenda 9.50 adds 20.00 to bruto and 19.00 to total, a discount of 1.00.
            vltotalbruto = vltotalbruto + (lw_linha("qtd") * lw_linha("preco"))
            vltotal = vltotal + (lw_linha("qtd") * lw_linha("precovenda"))

            ' Other operacao values count toward the totals but do not affect the sale type.
            If lw_linha("operacao") = "S" Then
                im_existe_operacao = True
            End If

            If lw_linha("operacao") = "E" Then
                im_existe_troca = True
            End If
        Next

        ' Example: a grid with one S row and one E row gives 2; with only E rows it gives 3; with
        ' only S rows, or none, it gives 1.
        If im_existe_operacao And im_existe_troca Then
            li_salvar = 2   '--- em troca

        Else
            If im_existe_troca Then
                li_salvar = 3  '---  troca / devolução
            Else
                li_salvar = 1  '--- dinheiro
            End If
        End If

        ' Discount is derived from the unrounded totals, and each value is then rounded on its
        ' own.
        vldesconto = vltotalbruto - vltotal

        ' Math.Round on Decimal with two places rounds a midpoint to the even digit, so 10.005
        ' becomes 10.00 and 10.015 becomes 10.02.
        vltotalbruto = Math.Round(vltotalbruto, 2)
        vldesconto = Math.Round(vldesconto, 2)
        vltotal = Math.Round(vltotal, 2)

        Dim sqltransaction As SqlClient.SqlTransaction
        Dim wl_gravado As Boolean = False

        Try
            ' Any failure here closes the connection, shows the error and returns False; no
            ' transaction exists yet, so there is nothing to roll back.
            abrir_cnSQL(cnLoja)

            sqltransaction = cnLoja.BeginTransaction

            ' SqlClient refuses to run a command on a connection with a pending transaction unless
            ' that transaction is set on it, so all nine commands are bound before any of them
            ' runs.
            sqlcomandoinsertcabec.Transaction = sqltransaction
            sqlcomandoinsertitens.Transaction = sqltransaction
            sqlcomandoaltcabec.Transaction = sqltransaction
            sqlcomandodeleteitens.Transaction = sqltransaction
            sqlcomandoselect.Transaction = sqltransaction
            sqlcomandoupdate.Transaction = sqltransaction
            sqlcomandoupdatebancadesmarca.Transaction = sqltransaction
            sqlcomandoupdatebancamarca.Transaction = sqltransaction
            sqlcomandoupdatefila.Transaction = sqltransaction

        Catch excecao As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            ' numero -1 (called from the PDV) or 0 (direct sale) inserts a new header; any other
            ' value updates that existing order.
            Select Case stPedidoCliente.numero
                Case -1, 0
                    If stLoja.tipocomanda = 0 Then  '--- é via pdv mesmo
                        ' Reads the last number under the lock taken above and adds one:
                        ' ultimopedido 1523 gives order 1524. With tipocomanda 1 the dialog number
                        ' from the validation step is kept.
                        ln_codigocomanda = sqlcomandoselect.ExecuteScalar
                        ln_codigocomanda = ln_codigocomanda + 1
                    End If

                    sqlcomandoinsertcabec.Parameters("pcod_vendatipo").Value = li_salvar
                    sqlcomandoinsertcabec.Parameters("pvltotalbruto").Value = vltotalbruto
                    sqlcomandoinsertcabec.Parameters("pvldesconto").Value = vldesconto
                    sqlcomandoinsertcabec.Parameters("pvltotal").Value = vltotal
                    ' Both user ids start as NULL. The discount user is stored only when there is
                    ' a discount and codigoultimodesconto is non-null and nonzero. The exchange
                    ' user is stored only for sale type 2, not for 3.
                    sqlcomandoinsertcabec.Parameters("pcod_usuariodesconto").Value = DBNull.Value
                    sqlcomandoinsertcabec.Parameters("pcod_usuariotroca").Value = DBNull.Value
                    If vldesconto <> 0 Then
                        If Not IsDBNull(stUsuario.codigoultimodesconto) Then
                            If stUsuario.codigoultimodesconto <> 0 Then
                                sqlcomandoinsertcabec.Parameters("pcod_usuariodesconto").Value = stUsuario.codigoultimodesconto
                            End If
                        End If
                    End If
                    If li_salvar = 2 Then
                        If Not IsDBNull(stUsuario.codigoultimotroca) Then
                            If stUsuario.codigoultimotroca <> 0 Then
                                sqlcomandoinsertcabec.Parameters("pcod_usuariotroca").Value = stUsuario.codigoultimotroca
                            End If
                        End If
                    End If

                    sqlcomandoinsertcabec.Parameters("pcodigo").Value = ln_codigocomanda

                    sqlcomandoinsertcabec.ExecuteNonQuery()
                Case Else
                    sqlcomandoaltcabec.Parameters("pcod_vendatipo").Value = li_salvar
                    sqlcomandoaltcabec.Parameters("pvltotalbruto").Value = vltotalbruto
                    sqlcomandoaltcabec.Parameters("pvldesconto").Value = vldesconto
                    sqlcomandoaltcabec.Parameters("pvltotal").Value = vltotal
                    ' When editing, the discount approver is recomputed only if the discount was
                    ' touched. Otherwise the value in the first row of tbPedidoCabec is kept.
                    If wl_editoupedido_e_mexeunodesconto Then
                        sqlcomandoaltcabec.Parameters("pcod_usuariodesconto").Value = DBNull.Value
                        If vldesconto <> 0 Then
                            If Not IsDBNull(stUsuario.codigoultimodesconto) Then
                                If stUsuario.codigoultimodesconto <> 0 Then
                                    sqlcomandoaltcabec.Parameters("pcod_usuariodesconto").Value = stUsuario.codigoultimodesconto
                                End If
                            End If
                        End If
                    Else
                        sqlcomandoaltcabec.Parameters("pcod_usuariodesconto").Value = tbPedidoCabec.Rows(0)("cod_usuariodesconto")
                    End If

                    ' For sale type 2 the current exchange user wins when non-null and nonzero,
                    ' else the earlier value from tbPedidoCabec stays; other sale types clear it.
                    If li_salvar = 2 Then
                        If Not IsDBNull(stUsuario.codigoultimotroca) Then
                            If stUsuario.codigoultimotroca <> 0 Then
                                sqlcomandoaltcabec.Parameters("pcod_usuariotroca").Value = stUsuario.codigoultimotroca
                            Else
                                sqlcomandoaltcabec.Parameters("pcod_usuariotroca").Value = tbPedidoCabec.Rows(0)("cod_usuariotroca")
                            End If
                        Else
                            sqlcomandoaltcabec.Parameters("pcod_usuariotroca").Value = tbPedidoCabec.Rows(0)("cod_usuariotroca")
                        End If
                    Else
                        sqlcomandoaltcabec.Parameters("pcod_usuariotroca").Value = DBNull.Value
                    End If

                    ' Header first, then all old items are deleted; the grid rows are inserted
                    ' fresh below.
                    sqlcomandoaltcabec.ExecuteNonQuery()

                    sqlcomandodeleteitens.ExecuteNonQuery()

                    ' Item inserts and the queue entry use the existing number when editing.
                    ln_codigocomanda = stPedidoCliente.numero
            End Select

            '---------------------------------------------------------------------------------
            '--- agora, depois de tudo gravado e apagado os itens,
            '--- pode desafazer a marcação do item da banca
            '---------------------------------------------------------------------------------
            For li_linha = 0 To tbPedidoItem.Rows.Count - 1
                lw_linha = tbPedidoItem.Rows(li_linha)
                ' tbPedidoItem holds the items as loaded before this save. Releasing all their
                ' banca keys before the grid rows re-mark theirs leaves a key that stays in the
                ' order at 'S' and a removed one at 'N'.
                If lw_linha("chavebanca") <> 0 Then
                    sqlcomandoupdatebancadesmarca.Parameters("pcodigo").Value = lw_linha("chavebanca")
                    sqlcomandoupdatebancadesmarca.ExecuteNonQuery()
                End If
            Next
            '---------------------------------------------------------------------------------


            For li_linha = 0 To DsVenda.pedidovenda.Rows.Count - 1
                lw_linha = DsVenda.pedidovenda.Rows(li_linha)
                ' Every row is tied to the same order number chosen in the branch above.
                sqlcomandoinsertitens.Parameters("pcod_pedido").Value = ln_codigocomanda
                sqlcomandoinsertitens.Parameters("pcod_produto").Value = lw_linha("cod_produto")
                sqlcomandoinsertitens.Parameters("pqtde").Value = lw_linha("qtd")
                sqlcomandoinsertitens.Parameters("pprecopadrao").Value = Math.Round(lw_linha("preco"), 2)
                sqlcomandoinsertitens.Parameters("pprecoliquido").Value = Math.Round(lw_linha("precovenda"), 2)
                ' Compared after rounding: preco 10.004 and precovenda 9.996 both become 10.00, so
                ' desconto_v is 0 even if the row's desconto column is not.
                If Math.Round(lw_linha("preco"), 2) = Math.Round(lw_linha("precovenda"), 2) Then
                    sqlcomandoinsertitens.Parameters("pdesconto_v").Value = 0
                Else
                    sqlcomandoinsertitens.Parameters("pdesconto_v").Value = Math.Round(lw_linha("desconto"), 2)
                End If
                ' The product is rounded, not built from rounded parts: qtd 3 at 3.333 stores
                ' 10.00, whereas 3 times 3.33 would be 9.99.
                sqlcomandoinsertitens.Parameters("pprecototal").Value = Math.Round((lw_linha("qtd") * lw_linha("precovenda")), 2)
                sqlcomandoinsertitens.Parameters("poperacao").Value = lw_linha("operacao")
                sqlcomandoinsertitens.Parameters("pcodigo_digitado").Value = lw_linha("codigo")
                sqlcomandoinsertitens.Parameters("pchavebanca").Value = lw_linha("chavebanca")
                sqlcomandoinsertitens.Parameters("pbrinde").Value = lw_linha("brinde")  '--- false ou true
                sqlcomandoinsertitens.Parameters("pusouatacado").Value = lw_linha("usouatacado")  '--- false ou true

                ' A null combo id is stored as 0 and a null prefix as an empty string, so neither
                ' column receives NULL from this insert.
                If IsDBNull(lw_linha("IDCombo")) Then
                    sqlcomandoinsertitens.Parameters("pIDCombo").Value = 0
                Else
                    sqlcomandoinsertitens.Parameters("pIDCombo").Value = lw_linha("IDCombo")  '--- 0 ou ID do Combo
                End If

                If IsDBNull(lw_linha("prefixo")) Then
                    sqlcomandoinsertitens.Parameters("pprefixo").Value = ""
                Else
                    sqlcomandoinsertitens.Parameters("pprefixo").Value = lw_linha("prefixo")
                End If

                sqlcomandoinsertitens.ExecuteNonQuery()

                '-------------------------------------------------------------------------------------------------------------
                '---------------------- atualiza a banca -----------------------------------------------------------------
                '-------------------------------------------------------------------------------------------------------------
                If lw_linha("chavebanca") <> 0 Then
                    sqlcomandoupdatebancamarca.Parameters("pcodigo").Value = lw_linha("chavebanca")
                    sqlcomandoupdatebancamarca.ExecuteNonQuery()
                End If
            Next

            ' Only new orders advance the counter. With tipocomanda 1 the stored value is the
            ' comanda dialog number, not a read-plus-one.
            If stPedidoCliente.numero = 0 Or stPedidoCliente.numero = -1 Then
                sqlcomandoupdate.Parameters("pultimopedido").Value = ln_codigocomanda
                sqlcomandoupdate.Parameters("pdataultimopedido").Value = wdt_hoje
                sqlcomandoupdate.ExecuteNonQuery()
            End If

            sqlcomandoupdatefila.Parameters("pchave").Value = ln_codigocomanda
            ' Queued last, just before commit, so the entry exists only if header and items are
            ' written too.
            sqlcomandoupdatefila.ExecuteNonQuery()

            sqltransaction.Commit()
            ' Set right after commit: the catch then skips the rollback and returns True if a
            ' later dialog or form step throws.
            wl_gravado = True

            ' Closed before any dialog opens, so the forms shown below do not find cnLoja held
            ' open by this method.
            fechar_cn(cnLoja)

            ' numero still holds its value from before the save, since only the cases below
            ' overwrite it.
            Select Case stPedidoCliente.numero
                Case -1 '--- quando é pdv
                    ' The caller gets the new number back together with confirma = True, and this
                    ' form is disposed.
                    stPedidoCliente.numero = ln_codigocomanda
                    stPedidoCliente.confirma = True
                    MyBase.Dispose()
                Case 0  '--- venda direta
                    If stLoja.caixa_sem_pdv = "S" Then
                        ' Without a PDV cashier the number is handed to the closing form right
                        ' away instead of printing.
                        stPedidoCliente.numero = ln_codigocomanda
                        frmFecharVenda.ShowDialog()
                    Else
                        If Not stPedidoCliente.valemercadoria Then
                            If stLoja.tipocomanda = 0 Then '--- só imprime o cupom no caso de ter venda no pdv e não for vale mercadoria
                                ' These fields feed the print form: the number just saved, no
                                ' customer name, the marketplace code and automatic printing off.
                                stPedidoCliente.numeroimprime = ln_codigocomanda
                                stPedidoCliente.nomecliente = ""
                                stPedidoCliente.cod_pedidomp = wn_codigopedidomp
                                stPedidoCliente.imprimirpedidoauto = "N"
                                '-----------------------------------
                                If stLoja.viaspedido = 0 Then
                                Else
                                    ' viaspedido 0 skips printing; any other value opens the print
                                    ' form with values shown (semvalor False).
                                    stPedidoCliente.semvalor = False
                                    frmImprimePedidoCliente.ShowDialog()
                                End If
                            End If
                        End If
                    End If

                    ' Resets the form for the next direct sale after the closing or printing step.
                    inicio_novo_pedido()
                Case Else
                    ' An edited order returns confirma = True to the caller and closes this form.
                    stPedidoCliente.confirma = True
                    MyBase.Dispose()
            End Select

            Return True

        Catch excecao As Exception
            ' Rolls back only if the commit has not happened; the method returns False for a
            ' failed write and True when the error came after the commit.
            If Not wl_gravado Then
                sqltransaction.Rollback()
            End If
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return wl_gravado
        End Try
    End Function

End Class
End Namespace
