' Closes the current sale and returns whether it was recorded. It first checks that an exchange
' has a customer. It then clears the shared VariaveisPublicas structures: stFecharVenda,
' stCupomFiscal and stNFCe are read and written both here and by the dialogs it opens. Next it
' picks the receipt path: print the customer order, confirm directly, or ask in frmCPF. It checks
' that the order is still open, builds a dsCupomFiscal from the order items and payments, and
' emits an NFC-e when tiposn is False. It then calls fechamento_local_pedido_venda once or twice
' in a retry loop, and finally deals with any NFC-e number left from an earlier failed emission.
Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function fechar_venda() As Boolean
        ' With ClienteTroca 3 the exchange-needs-customer rule runs here, before any dialog opens.
        ' With ClienteTroca 2 the same rule runs later, and only when an NFC-e is about to be
        ' emitted.
        If VariaveisPublicas.stLoja.ClienteTroca = 3 Then
            If pedido_tem_troca(tbPedidoItem) Then
                If wn_codigoclienteescolhido = 0 Then
                    mensagem("Atenção!", "Para trocas, preencher o cadastro do cliente.")
                    Return False
                End If
            End If
        End If

        ' Both payment flags are recomputed from the current payments on every call, so nothing
        ' from a previous attempt carries over into the dialogs and closing code that read
        ' stFecharVenda.
        VariaveisPublicas.stFecharVenda.sotemdinheiro = verifica_so_dinheiro_e_funcionario_e_outros()
        VariaveisPublicas.stFecharVenda.sotemdinheiroedebito = verifica_so_dinheiro_debito_funcionario_outros()
        VariaveisPublicas.stFecharVenda.tiposn = False
        VariaveisPublicas.stFecharVenda.valortotal = wn_valorinicial
        VariaveisPublicas.stFecharVenda.confirma = False
        VariaveisPublicas.stFecharVenda.codpessoa = wn_codpessoaescolhido
        ' wn_codpessoaescolhido 1 takes the CPF variable; any other value, including 0, takes the
        ' CNPJ variable.
        If wn_codpessoaescolhido = 1 Then
            VariaveisPublicas.stFecharVenda.cpfcnpj = wc_cpfescolhido
        Else
            VariaveisPublicas.stFecharVenda.cpfcnpj = wc_cnpjescolhido
        End If
        ' Clears the NFC-e key, number, series and XML, so values left by a previous sale cannot
        ' be taken as this sale's.
        VariaveisPublicas.stNFCe.chDfe = ""
        VariaveisPublicas.stNFCe.nfcenumero = 0
        VariaveisPublicas.stNFCe.nfceserie = 0
        VariaveisPublicas.stNFCe.xmlsat = ""
        'verificar se pedido foi entregue em casa
        If tbPedidoCabec.Rows(0).Item("cod_pedidomp") <> 0 Then
            If Not confirma("Fechar", "Confirma fechamento da venda com entrega em casa ?") Then
                Return False
            End If
            VariaveisPublicas.stFecharVenda.tiposn = True
            VariaveisPublicas.stFecharVenda.outrocomprovante = True
            VariaveisPublicas.stCupomFiscal.cpf = ""
            VariaveisPublicas.stCupomFiscal.confirma = True
            VariaveisPublicas.stCupomFiscal.cupomtroca = False
            VariaveisPublicas.stPedidoCliente.numeroimprime = tbPedidoCabec.Rows(0).Item("codigo")
            imprimir_visualizar_pedido_cliente(True)
        Else
            ' On the counter path, the first two characters of wc_diretorioraiz together with
            ' stLoja.diretorio_raiz decide whether to skip the CPF dialog. The first two branches
            ' force confirma True. The last one shows frmCPF modally, and its answer is read back
            ' from stCupomFiscal.confirma just below.
            If Mid(VariaveisPublicas.wc_diretorioraiz, 1, 2) = "01" And VariaveisPublicas.stLoja.diretorio_raiz <> 9 Then
                VariaveisPublicas.stCupomFiscal.confirma = True  'é cupom fiscal
                VariaveisPublicas.stCupomFiscal.cpf = ""   'não tem cpf
            Else
                If VariaveisPublicas.stLoja.diretorio_raiz = 1 Then 'ponta grossa em fevereiro de 2020
                    VariaveisPublicas.stCupomFiscal.confirma = True  'é cupom fiscal
                    VariaveisPublicas.stCupomFiscal.cpf = ""   'não tem cpf
                Else
                    VariaveisPublicas.stCupomFiscal.confirma = False
                    VariaveisPublicas.stCupomFiscal.cpf = ""
                    VariaveisPublicas.stCupomFiscal.naoaceitartecla = False
                    VariaveisPublicas.stCupomFiscal.botaoconfirma = "Fechar Venda"

                    VariaveisPublicas.stCupomFiscal.cupomtroca = False
                    frmCPF.ShowDialog()
                End If
            End If

        End If
        ' Reached on all three paths; only a frmCPF result that leaves confirma False stops here.
        If Not VariaveisPublicas.stCupomFiscal.confirma Then
            Return False
        End If
        If Not pedido_aberto(tbPedidoCabec.Rows(0).Item("codigo")) Then
            ' código foi colocado em 16/02/2015 
            ' para não permitir que 
            ' um pedido em aberto seja fechado duas vezes.
            mensagem("Atenção!", "Este pedido já foi fechado em outro caixa. Não pode ser fechado novamente.")
            Return False
        End If

        ' vltroca adds up qtd × precovenda × -1 over the rows whose operacao is not "S". For
        ' example, a row with qtd -2 and precovenda 30 adds 60. These rows never reach cupom_item.
        Dim vltroca As Single
        vltroca = 0
        ' When wn_valorinicial is negative, the whole receipt and NFC-e block is skipped, and
        ' vltroca reaches the closing calls as 0.
        If wn_valorinicial >= 0 Then
            Dim dsCupomFiscal As New dsCupomFiscal
            dsCupomFiscal.Tables("cupom_cabec").Rows.Add()
            With dsCupomFiscal.Tables("cupom_cabec").Rows(0)
                ' The dataset holds one header row; nome is empty when the order has no customer,
                ' otherwise the name passed through acentos.
                If IsDBNull(tbPedidoCabec.Rows(0).Item("cliente")) Then
                    .Item("nome") = ""  ' cliente da nota tirar
                Else
                    .Item("nome") = acentos(tbPedidoCabec.Rows(0).Item("cliente"), True)  ' cliente da nota tirar
                End If
                .Item("codigopedidovenda") = tbPedidoCabec.Rows(0).Item("codigo")
            End With
            Dim wc_descricaoproduto As String
            wc_descricaoproduto = ""
            Dim li_i As Integer
            With tbPedidoItem
                ' tbPedidoItem and DsVenda.pedidovenda are read at the same index li_i. Both
                ' tables must therefore hold the same rows in the same order, or prices get paired
                ' with the wrong item.
                For li_i = 0 To .Rows.Count - 1
                    With .Rows(li_i)
                        If .Item("operacao") = "S" Then
                            ' With OrdemImpressaoCupom 1, model, color and size are cut to 17, 5
                            ' and 5 characters and the whole to 29. For example, "CAMISETA BASICA
                            ' GOLA V" becomes "CAMISETA BASICA G". Otherwise brand, category and
                            ' model are each cut to 20, with no overall limit.
                            If VariaveisPublicas.stLoja.OrdemImpressaoCupom = 1 Then
                                wc_descricaoproduto = Trim(Mid(.Item("descricao_modelo"), 1, 17)) & " " & Trim(Mid(.Item("cor_aux"), 1, 5)) & " " & Trim(Mid(.Item("descricao_tamanho"), 1, 5))
                                wc_descricaoproduto = Trim(wc_descricaoproduto)
                                wc_descricaoproduto = Mid(wc_descricaoproduto, 1, 29)
                                wc_descricaoproduto = Rotinas.acentos(wc_descricaoproduto, True)
                            Else
                                wc_descricaoproduto = Trim(Mid(.Item("descricao_marca"), 1, 20)) & " " & Trim(Mid(.Item("descricao_categoria"), 1, 20)) & " " & Trim(Mid(.Item("descricao_modelo"), 1, 20))
                                wc_descricaoproduto = Trim(wc_descricaoproduto)
                                wc_descricaoproduto = Rotinas.acentos(wc_descricaoproduto, True)
                            End If
                            ' The prefix is added after truncation, so a description with a prefix
                            ' can run past 29 characters.
                            If Not IsDBNull(.Item("prefixo")) Then
                                If Trim(.Item("prefixo")) <> "" Then
                                    wc_descricaoproduto = Trim(.Item("prefixo")) & " " & wc_descricaoproduto
                                End If
                            End If
                            dsCupomFiscal.Tables("cupom_item").Rows.Add()
                            Dim li_ultimo As Integer
                            ' cupom_item only grows for sale rows, so its last index differs from
                            ' li_i once an exchange row has been skipped.
                            li_ultimo = dsCupomFiscal.Tables("cupom_item").Rows.Count - 1
                            With dsCupomFiscal.Tables("cupom_item").Rows(li_ultimo)
                                .Item("codigo") = tbPedidoItem.Rows(li_i).Item("codbarras")
                                .Item("codEAN") = tbPedidoItem.Rows(li_i).Item("codEAN")
                                .Item("descricao") = wc_descricaoproduto
                                .Item("qtd") = tbPedidoItem.Rows(li_i).Item("qtde")
                                ' Selling price, gross price and discount come from
                                ' DsVenda.pedidovenda, while the other item fields come from
                                ' tbPedidoItem.
                                .Item("preco") = DsVenda.pedidovenda.Rows(li_i).Item("precovenda")
                                .Item("precobruto") = DsVenda.pedidovenda.Rows(li_i).Item("preco")
                                .Item("desconto_v") = DsVenda.pedidovenda.Rows(li_i).Item("desconto")
                                .Item("tributos_aproximados") = tbPedidoItem.Rows(li_i).Item("tributos_aproximados")
                                .Item("ifederal") = tbPedidoItem.Rows(li_i).Item("ifederal")
                                .Item("iestadual") = tbPedidoItem.Rows(li_i).Item("iestadual")
                                Dim wc_ncm As String
                                ' A null or blank ncm falls back to preencher_NCM_produto with the
                                ' item's cod_categoria.
                                If IsDBNull(tbPedidoItem.Rows(li_i).Item("ncm")) Then
                                    wc_ncm = preencher_NCM_produto(tbPedidoItem.Rows(li_i).Item("cod_categoria"))
                                Else
                                    If Trim(tbPedidoItem.Rows(li_i).Item("ncm")) = "" Then
                                        wc_ncm = preencher_NCM_produto(tbPedidoItem.Rows(li_i).Item("cod_categoria"))
                                    Else
                                        wc_ncm = tbPedidoItem.Rows(li_i).Item("ncm")
                                    End If
                                End If
                                .Item("ncm") = wc_ncm
                                .Item("unidade") = tbPedidoItem.Rows(li_i).Item("descricao_unidade")
                                .Item("cod_regimeentrada") = tbPedidoItem.Rows(li_i).Item("cod_regimeentrada")
                            End With
                        Else
                            vltroca = vltroca + (DsVenda.pedidovenda.Rows(li_i).Item("qtd") * DsVenda.pedidovenda.Rows(li_i).Item("precovenda") * -1)
                        End If
                    End With
                Next
            End With
            'colocar todas as formas de pagamento no dataset cupom_formas 
            Dim li_local As Integer
            ' Looks for the first payment whose cod_vendapagtogrupo is 1. That row is written
            ' first in cupom_formas as "Dinheiro" with 1 installment. Any later rows of that group
            ' go through the general loop and keep their own description.
            li_local = -1
            With DsCaixa.pagto_venda
                For li_i = 0 To .Rows.Count - 1
                    With .Rows(li_i)
                        If .Item("cod_vendapagtogrupo") = 1 Then
                            li_local = li_i
                            Exit For
                        End If
                    End With
                Next
            End With
            If li_local <> -1 Then
                dsCupomFiscal.Tables("cupom_formas").Rows.Add()
                dsCupomFiscal.Tables("cupom_formas").Rows(0).Item("descricao") = "Dinheiro"
                dsCupomFiscal.Tables("cupom_formas").Rows(0).Item("valor") = DsCaixa.pagto_venda.Rows(li_local).Item("valor")
                dsCupomFiscal.Tables("cupom_formas").Rows(0).Item("parcelas") = 1
            End If
            With DsCaixa.pagto_venda
                For li_i = 0 To .Rows.Count - 1
                    ' Skips the row already written as "Dinheiro", so it does not appear twice.
                    If li_i = li_local Then
                        Continue For
                    End If
                    With .Rows(li_i)
                        ' GRAVA OS DEPOSITOS VISA E MASTER COMO VISA DEPOSITO E MASTER DEPOSITO NO CUPOM
                        dsCupomFiscal.Tables("cupom_formas").Rows.Add()
                        ' The printed description is the descricao_cupom of the tbVendaPagto row
                        ' whose codigo matches cod_vendapagto; the installment count is the
                        ' payment's qtde.
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = Rotinas.find_dataset(tbVendaPagto, "codigo", "descricao_cupom", .Item("cod_vendapagto"))
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("valor") = .Item("valor")
                        dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = .Item("qtde")

                    End With
                Next
            End With
            ' Returned goods are listed as a final TROCA payment line with the accumulated
            ' vltroca.
            If vltroca <> 0 Then
                dsCupomFiscal.Tables("cupom_formas").Rows.Add()
                dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = "TROCA"
                dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("valor") = vltroca
                dsCupomFiscal.Tables("cupom_formas").Rows(dsCupomFiscal.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = 1
            End If
            ' emitir nota fiscal e o processo é separado em 2 partes
            ' 1) Emitir a nota e guardar em uma tabela do banco de dados.
            ' 2) Importar a nota da tabela do banco para a base de dados do arquivo
            ' em pontagrossa tb inserir aqui.
            ' preencher o modelo do cupom a ser pedido ao operador sobre comprovante (nota, cupom ou nao pede)
            If VariaveisPublicas.stLoja.diretorio_raiz = 9 Then
                VariaveisPublicas.stFecharVenda.tiposn = False
            Else
                Select Case Mid(VariaveisPublicas.wc_diretorioraiz, 1, 2)
                    Case "00"
                        VariaveisPublicas.stFecharVenda.tiposn = False
                    Case "01"
                        VariaveisPublicas.stFecharVenda.tiposn = True
                    Case "02"
                        VariaveisPublicas.stFecharVenda.tiposn = False
                    Case "03"
                        ' não tem sinal passa através de enter
                        ' itabaianinha pede o tipo para sinalizar troca - bolinha
                    Case "04"
                        ' não tem sinal passa através de enter
                    Case "05"
                        ' não tem sinal passa através de enter
                    Case Else
                        Select Case VariaveisPublicas.stLoja.diretorio_raiz
                            Case 0
                                VariaveisPublicas.stFecharVenda.tiposn = False
                            Case 1
                                VariaveisPublicas.stFecharVenda.tiposn = True
                            Case 2
                                VariaveisPublicas.stFecharVenda.tiposn = False
                            Case 3

                            Case 4

                            Case 5

                        End Select
                End Select
            End If
            ' The ClienteTroca 2 customer rule applies only when an NFC-e is about to be emitted.
            If VariaveisPublicas.stFecharVenda.tiposn = False Then
                If VariaveisPublicas.stLoja.ClienteTroca = 2 Then
                    If pedido_tem_troca(tbPedidoItem) Then
                        If wn_codigoclienteescolhido = 0 Then
                            mensagem("Atenção!", "Para trocas, preencher o cadastro do cliente.")
                            Return False
                        End If
                    End If
                End If
                ' The flag is reset so that EmitirNFCe_completo can report that a number was used
                ' even though emission failed. In that case the emitter CNPJ, number and series
                ' are stored on the order header. AcceptChanges leaves the row Unchanged, and the
                ' final block reads these fields on a close that takes the tiposn True path.
                VariaveisPublicas.stNFCe.erroemissaoincluirpedido = False
                If Not EmitirNFCe.EmitirNFCe_completo(dsCupomFiscal) Then
                    If VariaveisPublicas.stNFCe.erroemissaoincluirpedido Then
                        With tbPedidoCabec.Rows(0)
                            .Item("nfce_emissorerro") = VariaveisPublicas.stNFCe.cnpjemissor
                            .Item("nfce_numeroerro") = VariaveisPublicas.stNFCe.nfcenumero
                            .Item("nfce_serieerro") = VariaveisPublicas.stNFCe.nfceserie
                            .AcceptChanges()
                        End With
                    End If

                    Return False
                End If
            End If
        End If
        ' Once the cashback or coupon is validated, wn_tipocashcupomescolhido picks which amount
        ' applies; any other value leaves it at 0. With two orders the amount is split in
        ' proportion to each order's starting value and rounded to cents. For example, orders of
        ' 60 and 40 with a coupon of 10 give 6.00 and 4.00.
        Dim wn_valorcupompedido1 As Single = 0
        Dim wn_valorcupompedido2 As Single = 0
        Dim wn_valorcashbackcupom As Single = 0
        Dim wn_valortotalreais As Single = 0
        If wl_cashbackcupomvalidado Then
            Select Case wn_tipocashcupomescolhido
                Case 1 ' cash 10%
                    wn_valorcashbackcupom = wn_valorcashback
                Case 2 ' cupom 2,5%
                    wn_valorcashbackcupom = wn_valorcupom
                Case 3 ' cupom reais 11 reais
                    wn_valorcashbackcupom = wn_valorcupomreais
            End Select
            If Not VariaveisPublicas.stPedidoCliente.fechamento2pedidos Then
                wn_valorcupompedido1 = wn_valorcashbackcupom
            Else
                wn_valortotalreais = wn_valorinicialpedido1 + wn_valorinicialpedido2
                wn_valorcupompedido1 = Math.Round(wn_valorinicialpedido1 * wn_valorcashbackcupom / wn_valortotalreais, 2)
                wn_valorcupompedido2 = Math.Round(wn_valorinicialpedido2 * wn_valorcashbackcupom / wn_valortotalreais, 2)
            End If
        End If
        Dim wl_venda2pedidos As Boolean
        Dim windex_fechamento As Integer
        windex_fechamento = 0
        ' Closes order 0, then order 1 when fechamento2pedidos is set; both calls receive the same
        ' vltroca. If a close fails after an NFC-e was emitted, frmNFCeEmitidaVendaPendente
        ' decides what happens. procedimento_falha 1 retries and raises the attempt count, 2
        ' abandons, and any other value retries without raising the count. Each retry starts again
        ' from order 0. When tiposn is True, a failure leaves the loop instead.
        Do
            ' no pedido1 o valor da troca é colocado para ser
            ' inserido em um campo dentro da venda para compensar na devolução
            wl_venda2pedidos = fechamento_local_pedido_venda(vltroca, 0, wn_valorcupompedido1)
            If wl_venda2pedidos Then
                If VariaveisPublicas.stPedidoCliente.fechamento2pedidos Then
                    wl_venda2pedidos = fechamento_local_pedido_venda(vltroca, 1, wn_valorcupompedido2)
                End If
            End If
            If VariaveisPublicas.stFecharVenda.tiposn = False And wl_venda2pedidos = False Then
                VariaveisPublicas.stNFCe.tentativas_erro_fechamento = windex_fechamento
                VariaveisPublicas.stNFCe.procedimento_falha = 0
                frmNFCeEmitidaVendaPendente.ShowDialog()
                Select Case VariaveisPublicas.stNFCe.procedimento_falha
                    Case 1
                        windex_fechamento = windex_fechamento + 1

                    Case 2
                        mensagem("Atenção!", "Abandonar o fechamento da Venda. Fechar em outro caixa ou momento. Após o fechamento, vincular a NFC-e Emitida.")
                        Return False
                End Select
            Else
                Exit Do
            End If
        Loop
        If VariaveisPublicas.stFecharVenda.tiposn Then
            ' foi emitido um cupom fiscal com erro na emissão de cupom fiscal.
            ' não pegou a nota
            ' conceitualmente a nota deve ser inutilizada na mesma noturno de emissão
            If Not IsDBNull(tbPedidoCabec.Rows(0).Item("nfce_emissorerro")) Then
                If AtualizarVersaoNFCe.verificar_se_offline() Then
                    With tbPedidoCabec.Rows(0)
                        incluir_nfce_limbo(Today, .Item("nfce_emissorerro"), .Item("nfce_numeroerro"), .Item("nfce_serieerro"), "I", "")
                    End With
                Else
                    ' nota está online - verificar se está nesta condição por enquanto - tentar inutilizar a nota.
                    With tbPedidoCabec.Rows(0)
                        ' Inutilization uses the current year and the stored emitter, series and
                        ' number. Row 0 of the returned table must exist, because its CStat and
                        ' xmlsatcancela are read directly.
                        Dim wn_ano As Integer
                        wn_ano = Today.Year
                        Dim tbInutilizar As New DataTable
                        tbInutilizar = ACBr_Funcoes.ACBr_Inutilizar("on", wn_ano, .Item("nfce_emissorerro"), .Item("nfce_serieerro"), .Item("nfce_numeroerro"))
                        ' A CStat of 102 records the number through
                        ' incluir_nfce_canceladainutilizada_comunicacao with the returned XML; any
                        ' other status sends it to the limbo table instead.
                        If tbInutilizar.Rows(0).Item("CStat") = 102 Then
                            incluir_nfce_canceladainutilizada_comunicacao(Today, .Item("nfce_emissorerro"), .Item("nfce_numeroerro"), .Item("nfce_serieerro"), "I", "", 0, tbInutilizar.Rows(0).Item("xmlsatcancela"))
                        Else
                            ' demais sonei em inutilizadas aqui pois precisa da modificação da tabela notas que esta ocorrendo em pg
                            incluir_nfce_limbo(Today, .Item("nfce_emissorerro"), .Item("nfce_numeroerro"), .Item("nfce_serieerro"), "I", "")
                        End If

                    End With
                End If
            End If
        End If
        ' The result is that of the last closing attempt, whatever the inutilization step above
        ' did.
        Return wl_venda2pedidos
    End Function
End Class
End Namespace
