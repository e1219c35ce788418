' 001_DalreNix sync with head office: the Comunicar button on the main window, in direct mode, against DB<registro>.
Imports System.IO
Imports DalreNix

Public Class LojaComunicadora
    Inherits BancoDaLoja
    Public Const Registro As Integer = 1000650
    Public ReadOnly Banco As String = "DB" & Registro

    ' The head-office database as its script makes it, batch by batch.
    Public Sub New()
        S.CriarRetaguarda(Banco)
    End Sub
End Class

Public Class TestesComunicacao
    Inherits Inicio001
    Implements IClassFixture(Of LojaComunicadora)
    Private ReadOnly S As Servidores, HQ As String

    Public Sub New(b As LojaComunicadora)
        S = b.S
        HQ = b.Banco
        Directory.SetCurrentDirectory(S.Pasta)
    End Sub

    ' Starts the program, logs in, runs antes (when given) and presses Comunicar, confirming and collecting the messages.
    Private Shared Function Comunicar(avisos As List(Of String), Optional antes As Action = Nothing) As frmIncial
        Login("4711")
        Dim f = Iniciar()
        antes?.Invoke()
        AoAbrir(Of frmConfirma)(Sub(c) c.cmdSim.PerformClick())
        Mensagens(avisos)
        f.cmdComunicacao.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Comunicar_sobe_a_venda_da_loja_e_baixa_a_alteracao_de_preco_e_o_emissor_de_NFCe()
        LojaAtivada(S, LojaComunicadora.Registro, "S")
        ' Head office: store 3 with this station's licence, and a new price of model/colour 1 queued for it.
        For Each sigla In {"LJA", "LJB", "LJ1"}
            S.Executar(HQ, "insert into loja (fantasia,siglaloja,ativo) values (@p0,@p0,1)", sigla)
        Next
        S.Executar(HQ, "insert into licenca (licenca,serie,cod_loja) values ('5550001114',@p0,3)", Senhas.criptografa("5550001114", "6971"))
        S.Executar(HQ, "insert into modelo_cor (cod_modelo,cod_cor,cor_aux,precovenda,precovendainicial,precoparcelado,precoatacado,precocusto,pontos) values (5,2,'AZUL',129.90,99.90,0,0,40,0)")
        S.Executar(HQ, "insert into produto (cod_modelocor,cod_tamanho,codbarras) values (1,1,'0000000000010')")
        S.Executar(HQ, "insert into modelo_cor_atualiza (loja,cod_modelo_cor,operacao,deletar) values (3,1,'U',0)")
        ' And a new NFC-e emitter for it.
        S.Executar(HQ, "insert into nfce_emissor (cod_loja,caixaestacao,razaonfe,cnpj,arquivoINI) values (3,'CX1','LOJA UM LTDA','11222333000181','[NFe]')")
        S.Executar(HQ, "insert into nfce_atualiza (cod_loja) values (3)")
        ' Cashback messages on for store 3, and the customer register's settings and lists.
        S.Executar(HQ, "update loja set cod_tipomsg=1 where codigo=3")
        For Each c In Retaguarda.CadastroDeClientes
            S.Executar(HQ, "insert into " & c)
        Next
        ' The store: the same product at its old price, a till opened and a sale closed on it, both queued as the till writes them.
        S.Executar("dalrenix", "insert into loja (siglaloja,fantasia) values ('LJ1','LOJA UM')")
        S.Executar("dalrenix", "insert into modelo_cor (codigo,cod_modelo,cod_cor,cor_aux,precovenda,precovendainicial,conferido) values (1,5,2,'AZUL',99.90,99.90,'S')")
        S.Executar("dalrenix", "insert into produto (codigo,cod_modelocor,cod_tamanho,codbarras) values (1,1,1,'0000000000010')")
        S.Executar("dalrenix", "insert into venda_caixa (cod_usuario,cod_status,estacao,dtabre,hrabre,chaveretaguarda) values (12,0,'ADM',@p0,'09:00',0)", Today)
        S.Executar("dalrenix", "insert into venda_fila (tiporegistro,chave) values (1,1)")
        S.Executar("dalrenix", "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,cliente,data,hora,vldesconto,vlliquido,obs,tiposn,cod_status,chaveretaguarda,bccomissao,cpfcnpj,pagocashback,cod_usuariodesconto,cod_usuariotroca,cod_respositorisattroca,usouatacado,cod_pedidomp,cnpjemissor,nfcenumero,nfceserie) " &
                   "values (1,0,12,7,41,1,'ADM','',@p0,'10:15:00',0,199.80,'',0,2,0,199.80,'',0,0,0,0,0,0,'',0,0)", Today)
        S.Executar("dalrenix", "insert into venda_item (cod_venda,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,retornobanca,usouatacado) values (1,1,2,99.90,0,99.90,199.80,'S',0,0)")
        S.Executar("dalrenix", "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (1,1,199.80,1,'',0,'')")
        S.Executar("dalrenix", "insert into venda_fila (tiporegistro,chave) values (3,1)")
        ' The sale is to the customer registered below, by her CPF.
        S.Executar("dalrenix", "update venda_cabec set cpfcnpj='111.444.777-35'")
        S.Executar("dalrenix", "delete from log_transmissao")
        ' A new store starts paused; this one has had its exchange released.
        S.Executar("dalrenix", "update parametros set pausa_comunicacao='N'")

        Dim avisos As New List(Of String)
        ' Before the exchange, Cadastro de Clientes registers her.
        Dim f = Comunicar(avisos, Sub()
                                      AoAbrir(Of frmCadastroCliente)(Sub(c)
                                                                         c.txtCPF.Text = "111.444.777-35"
                                                                         c.cmdAvancar.PerformClick()
                                                                         c.txtNome.Text = "JOANA PEREIRA LIMA"
                                                                         c.txtFoneCel.Text = "(11) 98765-4321"
                                                                         Mensagens(avisos)
                                                                         Clicar(c, c.navAtualizar)
                                                                         c.Dispose()
                                                                     End Sub)
                                      chamada_formularios.chamar_formulario(0, 30)
                                  End Sub)
        f.Dispose()
        Assert.Equal({"Cadastro efetuado com sucesso.", "Comunicação efetuada com sucesso."}, avisos)
        ' Up: the till and the sale reached head office and left the queue.
        Dim venda = S.Tabela(HQ, "select * from venda_cabec").Rows.Cast(Of DataRow).Single()
        Assert.Equal(3, CInt(venda("cod_loja")))
        Assert.Equal(199.8D, CDec(venda("vlliquido")))
        Assert.Equal(41, CInt(venda("pedido")))
        Assert.Equal(S.Tabela(HQ, "select codigo from clientes where cpf='111.444.777-35'").Rows(0)(0), venda("codcliente"))
        ' The sale went up after its till and points at the till's head-office key.
        Dim caixa = S.Tabela("dalrenix", "select chaveretaguarda from venda_caixa where codigo=1").Rows(0)(0)
        Assert.NotEqual(0, CInt(caixa))
        Assert.Equal(caixa, venda("cod_caixa"))
        Assert.Equal(2, CInt(S.Tabela(HQ, "select qtde from venda_item where cod_venda=@p0", venda("codigo")).Rows(0)(0)))
        Assert.Equal(0, S.Tabela("dalrenix", "select * from venda_fila").Rows.Count)
        Assert.Equal(venda("codigo"), S.Tabela("dalrenix", "select chaveretaguarda from venda_cabec where codigo=1").Rows(0)(0))
        ' Down: the new price, with the old one kept and the change to be checked.
        Dim mc = S.Tabela("dalrenix", "select precovenda,precoanterior,conferido from modelo_cor where codigo=1").Rows(0)
        Assert.Equal(129.9D, CDec(mc("precovenda")))
        Assert.Equal(99.9D, CDec(mc("precoanterior")))
        Assert.Equal("N", mc("conferido"))
        Assert.Equal(0, S.Tabela(HQ, "select * from modelo_cor_atualiza").Rows.Count)
        ' The comunicador, not a till, holds the new emitter it sends the off-line NFC-e with.
        Assert.Equal("[NFe]", VariaveisPublicas.stNFCe.arquivoINI)
        Assert.Equal(0, S.Tabela(HQ, "select * from nfce_atualiza").Rows.Count)
        Assert.Equal(1, S.Tabela("dalrenix", "select * from estacao").Rows.Count)
        ' The exchange's own lines (the start also logs that this store has no NFC-e emitter).
        Dim log = S.Tabela("dalrenix", "select evento from log_transmissao where evento not like 'NFC-e:%' order by codigo").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray()
        Assert.Equal({"Início da comunicação (manual).", "Fim da comunicação - envio: OK - recebimento: OK."}, log)
    End Sub

    <Fact>
    Public Sub Sem_o_banco_da_retaguarda_a_comunicacao_avisa_e_registra_o_erro()
        ' The connection names a head-office database that does not exist.
        LojaAtivada(S, 999, "S")
        S.Executar("dalrenix", "update parametros set pausa_comunicacao='N'")
        S.Executar("dalrenix", "delete from log_transmissao")
        Dim avisos As New List(Of String)
        Dim f = Comunicar(avisos)
        Assert.True(f.cmdComunicacao.Enabled)
        f.Dispose()
        Assert.Equal({"Comunicação não foi concluída. Verifique o LOG de comunicação."}, avisos)
        Assert.Contains("Fim da comunicação - envio: OK - recebimento: ERRO.", S.Tabela("dalrenix", "select evento from log_transmissao").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
    End Sub
End Class
