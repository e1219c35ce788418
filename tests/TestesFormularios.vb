' 001_DalreNix: its forms, each reached from its menu item or caller
' on a started till (frmIncial shown as the program starts, with a GERENTE logged in).
Imports System.IO
Imports System.Text.RegularExpressions
Imports DalreNix
Imports DalreNix.VariaveisPublicas

' The store database of an activated store whose till CX1 is this computer, with an open till, and its
' head-office database (Sql/retaguarda.sql) reached directly.
Public Class LojaComRetaguarda
    Inherits BancoDaLoja
    Public Const Registro As Integer = 1000640
    Public Iniciado As Boolean

    Public Sub New()
        S.CriarRetaguarda("DB" & Registro)
        Dim naLoja = Sub(q As String, v As Object()) S.Executar("dalrenix", q, v)
        naLoja("insert into conexao (tipo_conexao,endereco_banco,porta_banco,nome_banco,usuario_banco,senha_banco) values (0,'127.0.0.1',@p0,@p1,'sa',@p2)", {S.Porta.ToString(), Registro, Senhas.criptografa("sa", "")})
        naLoja("insert into controle (codigocliente,codigoloja,nlicenca) values (77,3,'5550001112')", {})
        naLoja("insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values ('CX1',4,'5550001113',@p0,'N')", {SystemInformation.ComputerName})
        naLoja("insert into loja (siglaloja,fantasia,vias_pedido,qtddiasmovimentocaixa) values ('LJ3','LOJA TRES',1,0)", {})
        naLoja("update parametros set tiposenha='D',fecha_mes=@p0", {Today.ToString("MMyyyy")})
        naLoja("insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (12,10,'GERENTE',@p0,0,1,1,0)", {Senhas.criptografa("4711", "0012")})
        naLoja("insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (99,10,'VELMEREX',@p0,0,1,1,0)", {Senhas.criptografa("9090", "0099")})
        naLoja("insert into venda_caixa (cod_usuario,cod_status,estacao,dtabre,hrabre) values (12,0,'CX1',@p0,'08:00:00')", {Today})
        naLoja("insert into nfce_emissor (codigo,caixaestacao,razaonfe,cnpj,arquivoINI) values (1,'CX1','LOJA TRES LTDA','11222333000181','[NFe]')", {})
        naLoja("insert into vendedor (codigo,descricao,cod_loja,ativo) values (5,'ANA',3,1)", {})
    End Sub
End Class

Public Class TestesFormularios
    Implements IClassFixture(Of LojaComRetaguarda), IDisposable
    Private ReadOnly S As Servidores
    Private ReadOnly Avisos As New List(Of String)

    Public Sub New(b As LojaComRetaguarda)
        S = b.S
        Directory.SetCurrentDirectory(S.Pasta)
        For Each t In {"venda_financeiro", "venda_item", "venda_fila", "venda_cabec", "venda_movimento", "venda_pagto", "pedido_item", "pedido_cabec", "produto", "modelo_cor", "modelo", "marca", "tamanho", "unidade", "categoria"}
            S.Executar("dalrenix", "delete from " & t)
        Next
        If Directory.Exists("Relatorios") Then Directory.Delete("Relatorios", True)
        If b.Iniciado Then Return
        ' More than one mono process runs here (the stand-ins), so the single-instance check is off.
        File.WriteAllText("parametros.xml", File.ReadAllText("parametros.xml").Replace("<duasinstancias>N<", "<duasinstancias>S<"))
        wc_ipDataCenter = "127.0.0.1:" & (S.Porta + 1)
        Senha("4711")
        Dim f = Global.My.MyProject.Forms.frmIncial
        f.Show()
        Application.DoEvents()
        Assert.False(f.IsDisposed)
        b.Iniciado = True
    End Sub

    ' Answers the next password prompt (frmTecladoVirtual, typed password) with the first user listed.
    Private Sub Senha(wc_senha As String)
        AoAbrir(Of frmTecladoVirtual)(Sub(t)
            t.txtSenha.Text = wc_senha
            t.cmdConfirma.PerformClick()
        End Sub)
    End Sub

    ' Every message is answered OK and kept (then the next queued action runs); every confirmation is kept and
    ' answered with the next queued answer (No when none is queued).
    Private WithEvents Vigia As New Timer With {.Interval = 100, .Enabled = True}
    Private ReadOnly AposAviso As New Queue(Of Action), Respostas As New Queue(Of Boolean), Confirmacoes As New List(Of String)

    Private Sub Vigia_Tick(sender As Object, e As EventArgs) Handles Vigia.Tick
        For Each m In Application.OpenForms.OfType(Of frmMensagem)().Where(Function(x) x.Visible).ToList()
            Avisos.Add(m.LabelControl1.Text) : Console.Error.WriteLine("AVISO " & m.LabelControl1.Text)
            m.SimpleButton1.PerformClick()
            If AposAviso.Count > 0 Then Depois(AposAviso.Dequeue())
        Next
        For Each c In Application.OpenForms.OfType(Of frmConfirma)().Where(Function(x) x.Visible).ToList()
            Confirmacoes.Add(c.LabelControl1.Text) : Console.Error.WriteLine("CONF " & c.LabelControl1.Text)
            If Respostas.Count > 0 AndAlso Respostas.Dequeue() Then c.cmdSim.PerformClick() Else c.cmdNao.PerformClick()
        Next
    End Sub

    ' Every form closes the wait screen (frmAguardando) it shows while it loads.
    Public Sub Dispose() Implements IDisposable.Dispose
        Vigia.Dispose()
        Assert.Empty(Application.OpenForms.OfType(Of frmAguardando)())
    End Sub

    ' The rows a grid shows, the given columns joined by spaces.
    Private Shared Function Linhas(g As DevExpress.XtraGrid.Views.Grid.GridView, ParamArray colunas() As String) As String()
        Return Enumerable.Range(0, g.RowCount).Select(Function(i) String.Join(" ", colunas.Select(Function(c) g.GetRowCellValue(i, c) & ""))).ToArray()
    End Function

    ' A sale of today-1 (item and cash payment, seller ANA) and a withdrawal of today, on the open till.
    Private Sub Movimento()
        S.Executar("dalrenix", "insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto) values (1,'DINHEIRO',1,1,'')")
        S.Executar("dalrenix", "insert into venda_cabec (codigo,cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,cliente,data,hora,vldesconto,vlliquido,cod_status,chaveretaguarda,tiposn,cpfcnpj,cod_pedidomp) values (71,1,0,12,5,310,@p0,'CX1','MARIA',@p1,'10:00:00',10,90,2,0,0,'',0)", stLoja.codigocaixa, Today.AddDays(-1))
        S.Executar("dalrenix", "insert into venda_item (cod_venda,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao) values (71,4012,1,100,10,90,90,'S')")
        S.Executar("dalrenix", "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (71,1,90,1,'',0,'')")
        S.Executar("dalrenix", "insert into venda_cabec (codigo,cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,cod_status,chaveretaguarda,tiposn,cpfcnpj,cod_pedidomp) values (72,4,0,12,0,0,@p0,'CX1',@p1,'11:00:00',0,-30,2,0,0,'',0)", stLoja.codigocaixa, Today)
        S.Executar("dalrenix", "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (72,1,-30,1,'',0,'')")
    End Sub

    Private ReadOnly Property Hq As String
        Get
            Return "DB" & LojaComRetaguarda.Registro
        End Get
    End Property

    ' Statements run in order on the head-office database.
    Private Sub Retaguarda(ParamArray sql() As String)
        For Each q In sql
            S.Executar(Hq, q)
        Next
    End Sub

    ' The same products at head office, with model 41 (BERMUDA PRETA, barcode ...4112) beside them.
    Private Sub ProdutosRetaguarda()
        Retaguarda("delete from produto", "delete from modelo_cor", "delete from modelo", "delete from marca", "delete from tamanho", "delete from categoria", "delete from genero", "delete from grupo",
                   "insert into marca (codigo,descricao) values (7,'DALRE')", "insert into tamanho (codigo,descricao) values (2,'M')", "insert into categoria (codigo,descricao) values (1,'CAMISA')",
                   "insert into genero (codigo,descricao) values (1,'MASCULINO')", "insert into grupo (codigo,descricao) values (1,'CAMISARIA')", "insert into grupo (codigo,descricao) values (2,'BERMUDAS')",
                   "insert into modelo (codigo,descricao,cod_marca,cod_categoria,cod_genero,cod_grupo) values (40,'POLO LISA',7,1,1,1)",
                   "insert into modelo (codigo,descricao,cod_marca,cod_categoria,cod_genero,cod_grupo) values (41,'BERMUDA',7,1,1,2)",
                   "insert into modelo_cor (codigo,cod_modelo,cor_aux,precovenda) values (401,40,'AZUL',89.9)", "insert into modelo_cor (codigo,cod_modelo,cor_aux,precovenda) values (411,41,'PRETA',59.9)",
                   "insert into produto (codigo,codbarras,cod_modelocor,cod_tamanho) values (4012,'0000000001234',401,2)",
                   "insert into produto (codigo,codbarras,cod_modelocor,cod_tamanho) values (4112,'0000000004112',411,2)")
    End Sub

    ' Today's sales of store 3 at head office: ANA 3 polos at 80.00 (cash), BETO 5 bermudas at 50.00 (cash); 7 bermudas in stock.
    Private Sub VendasRetaguarda()
        ProdutosRetaguarda()
        Retaguarda("delete from venda_item", "delete from venda_cabec", "delete from venda_financeiro", "delete from vendedor", "delete from venda_pagto", "delete from estoque", "delete from loja",
                   "insert into loja (codigo,fantasia,periodorelatorioloja,exibircasaloja) values (3,'LOJA TRES',12,0)",
                   "insert into vendedor (codigo,cod_tipo,descricao,cod_loja,ativo) values (5,1,'ANA',3,1)", "insert into vendedor (codigo,cod_tipo,descricao,cod_loja,ativo) values (6,1,'BETO',3,1)",
                   "insert into venda_pagto (codigo,cod_grupo,descricao) values (1,1,'DINHEIRO')", "insert into estoque (cod_modelo,cod_loja,qtde,cod_produto) values (41,3,7,4112)")
        For Each v In {New Object() {1, 5, 4012, 3, 80}, New Object() {2, 6, 4112, 5, 50}}
            S.Executar(Hq, "insert into venda_cabec (codigo,dtvenda,cod_loja,tiposn,cod_vendedor,cod_tipo,vlliquido,bccomissao) values (@p0,@p1,3,0,@p2,1,@p3,@p3)", v(0), Today, v(1), v(3) * v(4))
            S.Executar(Hq, "insert into venda_item (cod_venda,cod_produto,qtde,precoliquido,precocusto) values (@p0,@p1,@p2,@p3,30)", v(0), v(2), v(3), v(4))
            S.Executar(Hq, "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas) values (@p0,1,@p1,1)", v(0), v(3) * v(4))
        Next
    End Sub

    ' A product: model 40 (marca, tamanho, unidade, categoria) in two colours, the first with barcode 0000000001234.
    Private Sub Produto()
        For Each q In {"insert into marca (codigo,descricao) values (7,'DALRE')", "insert into tamanho (codigo,descricao) values (2,'M')",
                       "insert into unidade (codigo,descricao) values (1,'UN')", "insert into categoria (codigo,descricao) values (1,'CAMISA')",
                       "insert into modelo (codigo,descricao,cod_marca,cod_categoria,cod_unidade,ativo,tributos_aproximados,ifederal,iestadual,ncm,cod_regimeentrada) values (40,'POLO LISA',7,1,1,1,0,13.45,18,'61051000',0)",
                       "insert into modelo_cor (codigo,cod_modelo,cor_aux,precovenda,precoatacado) values (401,40,'AZUL',89.9,70)",
                       "insert into modelo_cor (codigo,cod_modelo,cor_aux,precovenda,precoatacado) values (402,40,'VERDE',79.9,60)",
                       "insert into produto (codigo,cod_modelocor,cod_tamanho,codbarras) values (4012,401,2,'0000000001234')"}
            S.Executar("dalrenix", q)
        Next
    End Sub

    <Fact>
    Public Sub Consulta_Preco_mostra_as_cores_do_modelo_do_codigo_lido()
        Produto()
        Dim cores As New List(Of String)
        AoAbrir(Of frmSolicitaCodigoProduto)(Sub(p)
            p.txtProduto.Text = "1234"
            AoAbrir(Of frmConsultaPreco)(Sub(c)
                cores.Add(c.lblModelo.Text)
                For i = 0 To c.GridView1.RowCount - 1
                    cores.Add(c.GridView1.GetRowCellValue(i, "cor_aux") & " " & c.GridView1.GetRowCellValue(i, "precovenda"))
                Next
                c.cmdSair.PerformClick()
            End Sub)
            p.cmOk.PerformClick()
        End Sub)
        chamar_formulario(0, 20)
        Assert.Equal({"DALRE - POLO LISA", "AZUL 89,90", "VERDE 79,90"}, cores)
        Assert.Equal(40, stModelo.cod_modelo)
    End Sub

    <Fact>
    Public Sub Outras_Operacoes_sangria_em_dinheiro_grava_a_saida_do_caixa()
        S.Executar("dalrenix", "insert into venda_movimento (codigo,descricao,cod_tipo,ativo,IDmovimento) values (21,'DEPOSITO BANCO',4,1,'')")
        S.Executar("dalrenix", "insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto) values (1,'DINHEIRO',1,1,'')")
        AoAbrir(Of frmOperacoesCaixaTipo)(Sub(t) Clicar(t, t.til1))
        AoAbrir(Of frmOperacoesCaixaDinheiro)(Sub(d)
            d.CalcEdit1.Value = 50.456D
            d.TextEdit1.Text = "Deposito do dia"
            Respostas.Enqueue(True)
            AposAviso.Enqueue(AddressOf d.SimpleButton6.PerformClick)
            d.cmdConfirma.PerformClick()
        End Sub)
        chamar_formulario(10, 40)
        Assert.Equal({"Confirma SANGRIA de R$ 50,46 ?"}, Confirmacoes)
        Assert.Equal({"Lançamento efetuado com sucesso!"}, Avisos)
        Dim v = S.Tabela("dalrenix", "select * from venda_cabec").Rows(0)
        Assert.Equal({4, 21, 12, stLoja.codigocaixa}, {v("cod_vendatipo"), v("cod_vendamovimento"), v("cod_usuario"), v("cod_caixaloja")})
        Assert.Equal(-50.46D, CDec(v("vlliquido")))
        Dim f = S.Tabela("dalrenix", "select * from venda_financeiro where cod_venda=@p0", v("codigo")).Rows(0)
        Assert.Equal({1D, -50.46D}, {CDec(f("cod_vendapagto")), CDec(f("valor"))})
        Assert.Equal(1, S.Tabela("dalrenix", "select * from venda_fila where tiporegistro=3 and chave=@p0", v("codigo")).Rows.Count)
    End Sub

    <Fact>
    Public Sub Movimento_do_Caixa_filtra_o_periodo_mostra_detalhe_e_resumo()
        Produto()
        Movimento()
        Dim vistos As New List(Of String)
        AoAbrir(Of frmMovimentoFinanceiro)(Sub(m)
            vistos.AddRange(Linhas(m.GridView1, "codigo"))
            AoAbrir(Of frmPegaData)(Sub(p)
                p.dtInicio.DateTime = Today.AddDays(-1)
                p.cmdConfirma.PerformClick()
            End Sub)
            m.cmdFiltrar.PerformClick()
            vistos.AddRange(Linhas(m.GridView1, "codigo"))
            m.GridView1.FocusedRowHandle = 0
            AoAbrir(Of frmMovimentoFinanceiroDetalhe)(Sub(d)
                vistos.Add(d.lblCabecalho.Text)
                vistos.AddRange(Linhas(d.GridView1, "codbarras", "descricao_modelo", "cor_aux", "precoliquido"))
                vistos.AddRange(Linhas(d.GridView2, "descricao", "valor"))
                d.cmdSair.PerformClick()
            End Sub)
            m.BarButtonItem2.PerformClick()
            AoAbrir(Of frmResumoVendasMovimento)(Sub(r)
                vistos.AddRange(Linhas(r.GridView1, "descricao", "qtde", "valor"))
                vistos.AddRange(Linhas(r.GridView2, "descricao", "qtde", "valor"))
                r.cmdSair.PerformClick()
            End Sub)
            m.BarButtonItem16.PerformClick()
            m.BarButtonItem12.PerformClick()
        End Sub)
        chamar_formulario(10, 120)
        Assert.Equal({"72", "71", "72"}, vistos.Take(3))
        Assert.Equal("Lançamento nº 71   Data: " & Format(Today.AddDays(-1), "d") & " 10:00:00   Estação: CX1" & vbNewLine &
                     "Operação: VENDA   Pedido nº 310   Vendedor: ANA" & vbNewLine & "Cliente: MARIA   CPF/CNPJ: " & vbNewLine &
                     "Desconto: R$ 10,00   Valor: R$ 90,00   Status: EMITIDO", vistos(3))
        Assert.Equal({"0000000001234 POLO LISA AZUL 90,00", "DINHEIRO 90,00", "VENDA 1 90,00", "SANGRIA 1 -30,00", "DINHEIRO 2 60,00"}, vistos.Skip(4))
        Assert.Empty(Avisos)
    End Sub

    <Fact>
    Public Sub Codigos_de_Cancelamento_marca_a_despesa_na_retaguarda_e_mostra_o_codigo()
        S.Executar(Hq, "delete from func_pdfuncionario")
        S.Executar(Hq, "insert into func_cadastro (nome) values ('JOAO')")
        S.Executar(Hq, "insert into func_pd (descricao) values ('VALE ALMOCO')")
        S.Executar(Hq, "insert into func_pdfuncionario (codfunc,cod_pd,cod_lojalanca,emissao,valor) values ((select max(codigo) from func_cadastro),(select max(codigo) from func_pd),3,@p0,-25)", Today)
        Dim codigo As String = Nothing, lista As String() = Nothing
        AoAbrir(Of frmMovimentoFinanceiro)(Sub(m)
            AoAbrir(Of frmCodigosCancelamentoFuncionario)(Sub(c)
                lista = Linhas(c.GridView1, "nome", "descricao_pd", "valor")
                Respostas.Enqueue(True)
                AoAbrir(Of frmMostrarCodigoCancelamento)(Sub(k)
                    codigo = k.txtCodigo.Text
                    k.cmdOk.PerformClick()
                End Sub)
                Clicar(c, c.navCancelar)
                Clicar(c, c.navSair)
            End Sub)
            Senha("4711")
            m.BarButtonItem15.PerformClick()
            m.BarButtonItem12.PerformClick()
        End Sub)
        chamar_formulario(10, 120)
        Assert.Equal({"JOAO VALE ALMOCO 25,00"}, lista)
        Assert.Equal({"Pode gerar código de cancelamento para o lançamento ?"}, Confirmacoes)
        Assert.Matches("^[1-9][0-9]*$", codigo)
        Assert.Equal(codigo, S.Tabela(Hq, "select codcancela from func_pdfuncionario").Rows(0)(0))
    End Sub

    ' An open order (seller ANA, one product of 120.00) flagged as vale mercadoria or not.
    Private Sub Pedido(codigo As Integer, vale As Boolean)
        S.Executar("dalrenix", "insert into pedido_cabec (codigo,data,horapedido,cliente,cod_vendedor,cod_status,cod_vendatipo,vltotalbruto,vldesconto,vltotal,valemercadoria,cod_sacolagerou,cod_pedidomp,codpessoa,nome) values (@p0,@p1,'09:00',@p3,5,1,1,120,0,120,@p2,0,0,1,@p3)", codigo, Today, vale, "CLIENTE " & codigo)
        S.Executar("dalrenix", "insert into pedido_item (cod_pedido,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,chavebanca) values (@p0,4012,1,120,0,120,120,'V',0)", codigo)
    End Sub

    <Fact>
    Public Sub Efetivar_Vale_Mercadoria_escolhe_o_vale_aberto_lanca_as_parcelas_e_imprime_os_vales()
        Produto()
        Pedido(500, True)
        Pedido(501, False)
        S.Executar("dalrenix", "insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto,pagacomissao) values (9,'VALE MERCADORIA',9,1,'VM','N')")
        S.Executar(Hq, "delete from func_pdfuncionario")
        S.Executar(Hq, "update parametros set maxparcelasvale=3,extensaovale=40")
        S.Executar(Hq, "insert into func_funcao (descricao) values ('VENDEDOR')")
        S.Executar(Hq, "insert into func_cadastro (nome,optBloqueioVM,VMlimite,cod_funcao,cod_lojatrabalho,cod_status) values ('CARLA',0,0,(select max(codigo) from func_funcao),3,1)")
        S.Executar(Hq, "insert into func_pd (descricao,idPD,pd,lojavisualiza) values ('VALE MERCADORIA','VM','D',1)")
        S.Executar(Hq, "insert into venda_pagto (cod_grupo,IDpagto,descricao,ativo,pagacomissao) values (9,'VM','VALE MERCADORIA',1,'N')")
        Dim funcionario = S.Tabela(Hq, "select max(codigo) from func_cadastro").Rows(0)(0)
        Dim vistos As New List(Of String)
        AoAbrir(Of frmSelecionarVMAberto)(Sub(v)
            vistos.AddRange(Linhas(v.GridView1, "codigo", "cliente", "vltotal"))
            v.cmdConfirma.PerformClick()
        End Sub)
        AoAbrir(Of frmEfetivarValeMercadoria)(Sub(e)
            e.cmbFuncionario.EditValue = funcionario
            e.SpinEdit1.EditValue = 2
            Respostas.Enqueue(True)
            Clicar(e, e.navFecharVenda)
        End Sub)
        AoAbrir(Of frmImprimePedidoCliente)(Sub(i)
            vistos.Add(i.GroupControl1.Text)
            i.cmdImprimir.PerformClick()
        End Sub)
        chamar_formulario(10, 110)
        Assert.Equal({"500 CLIENTE 500 120,00", "Pedido nº 500"}, vistos)
        Assert.Equal({"Confirma efetivação do Vale Mercadoria ?"}, Confirmacoes)
        Assert.Empty(Avisos)
        Dim p = S.Tabela("dalrenix", "select * from pedido_cabec where codigo=500").Rows(0)
        Assert.Equal({"2", "True", "CARLA", "2", "60,00"}, {p("cod_status"), p("valemercadoriaefetivado"), p("vale_nome"), p("vale_qtdparcelas"), p("vale_vlparcelas")}.Select(Function(x) x.ToString()))
        Assert.Equal(2, S.Tabela(Hq, "select * from func_pdfuncionario where codfunc=@p0 and valor=60", funcionario).Rows.Count)
        ' One slip a parcel, each with its number.
        Dim vales = Directory.GetFiles("Relatorios", "rptPedidoCliente_*.txt").Select(Function(a) File.ReadAllText(a)).ToList()
        Assert.Equal(2, vales.Count)
        Assert.Contains("1/2", vales(0))
        Assert.Contains("2/2", vales(1))
    End Sub

    <Fact>
    Public Sub Fechar_Caixa_so_segue_sem_NFCe_cancelada_pendente_na_SEFAZ()
        S.Executar("dalrenix", "insert into venda_cabec (codigo,cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,cod_status,chaveretaguarda,tiposn,sat_chaveacesso,nfcenumero,motivocancela) values (81,1,0,12,5,0,@p0,'CX1',@p1,'09:30:00',0,45,3,0,0,'35261211222333000181650010000001231000001234',123,'DESISTENCIA')", stLoja.codigocaixa, Today)
        Dim passos As New List(Of String)
        AoAbrir(Of frmNFCeListaPedidosCancelamento)(Sub(l)
            passos.AddRange(Linhas(l.GridView1, "codigo", "nfcenumero", "motivocancela"))
            l.cmdSair.PerformClick()
        End Sub)
        AoAbrir(Of frmFechaCaixa)(Sub(f)
            passos.Add(f.lblEstacao.Text & " " & f.lblUsuario.Text)
            f.SimpleButton6.PerformClick()
        End Sub)
        chamar_formulario(10, 30)
        passos.Add(stNFCe.permitefecharcaixa.ToString())
        ' Once the NFC-e is cancelled at SEFAZ the list lets the till close at once.
        S.Executar("dalrenix", "update venda_cabec set sat_chaveacessocancela=sat_chaveacesso where codigo=81")
        chamar_formulario(10, 30)
        Assert.Equal({"81 123 DESISTENCIA", "False", "CX1 GERENTE"}, passos)
        Assert.True(stNFCe.permitefecharcaixa)
        Assert.Empty(Avisos)
    End Sub

    <Fact>
    Public Sub Fechar_Venda_para_no_portao_de_NFCe_quando_faltam_os_arquivos_da_biblioteca()
        Dim aviso As String = Nothing
        AoAbrir(Of frmMensagemNFCe)(Sub(m)
            aviso = m.lblTexto.Text
            m.SimpleButton22.PerformClick()
        End Sub)
        stNFCe.cnpj = ""
        chamar_formulario(10, 10)
        Assert.StartsWith("Arquivo DLL de configuração da biblioteca NFC-e não encontrado.", aviso)
        Assert.Contains("Pasta C:\NFCeArquivos não encontrada.", aviso)
        ' The emitter of this till was loaded for the sale.
        Assert.Equal({"11222333000181", "LOJA TRES LTDA", "[NFe]"}, {stNFCe.cnpj, stNFCe.razaonfe, stNFCe.arquivoINI})
    End Sub

    <Fact>
    Public Sub Trocar_de_Usuario_VELMEREX_pede_contra_senha_que_o_servico_do_fornecedor_nao_da()
        Dim desafio As String = Nothing
        AoAbrir(Of frmTecladoVirtual)(Sub(t)
            t.LookUpEdit1.EditValue = 99
            t.txtSenha.Text = "9090"
            AoAbrir(Of frmSenhaVelmerex)(Sub(v)
                desafio = v.lblDesafio.Text
                v.txtSenha.Text = "123456"
                AposAviso.Enqueue(AddressOf v.cmdCancela.PerformClick)
                v.cmdConfirma.PerformClick()
            End Sub)
            t.cmdConfirma.PerformClick()
            ' Refused, the keyboard stays open for another user.
            t.LookUpEdit1.EditValue = 12
            t.txtSenha.Text = "4711"
            t.cmdConfirma.PerformClick()
        End Sub)
        chamar_formulario(0, 80)
        Assert.Matches("^Desafio: [1-9][0-9]{5}$", desafio)
        Assert.Equal({"Contra-senha inválida."}, Avisos)
        Assert.Equal("GERENTE | ADMINISTRADOR MASTER", Global.My.MyProject.Forms.frmIncial.lblUsuario.Text)
        Assert.Equal(12, stUsuario.codigo)
    End Sub

    <Fact>
    Public Sub Transferencias_separa_a_saida_imprime_e_recebe_a_entrada_com_o_motorista()
        ProdutosRetaguarda()
        Retaguarda("delete from transferencia_item", "delete from transferencia", "delete from loja", "delete from transferencia_status", "delete from transferencia_origem", "delete from transferencia_motorista",
                   "update mp_parametros set lojarecusatransferencia=0,motivorecusa=0",
                   "insert into loja (codigo,fantasia,siglaloja,usaestoquemp) values (3,'LOJA TRES','LJ3',0)", "insert into loja (codigo,fantasia,siglaloja,usaestoquemp) values (4,'LOJA QUATRO','LJ4',0)",
                   "insert into transferencia_status (codigo,descricao) values (1,'PENDENTE')", "insert into transferencia_status (codigo,descricao) values (2,'AUTORIZADO')",
                   "insert into transferencia_status (codigo,descricao) values (3,'ENVIADO')", "insert into transferencia_status (codigo,descricao) values (4,'RECEBIDO')",
                   "insert into transferencia_origem (codigo,descricao) values (2,'LOJA')", "insert into transferencia_motorista (descricao,ativo) values ('PEDRO',1)",
                   "insert into transferencia (codigo,cod_lojasaida,cod_lojaentrada,cod_status,cod_origem,qtde_total,mpgrupo) values (1,3,4,2,2,2,0)",
                   "insert into transferencia (codigo,cod_lojasaida,cod_lojaentrada,cod_status,cod_origem,qtde_total,mpgrupo) values (2,4,3,3,2,1,0)",
                   "insert into transferencia_item (cod_transferencia,cod_produto,qtde,qtde_original) values (1,4012,2,2)",
                   "insert into transferencia_item (cod_transferencia,cod_produto,qtde,qtde_original) values (2,4012,1,1)")
        Dim vistos As New List(Of String)
        Dim motorista = S.Tabela(Hq, "select codigo from transferencia_motorista").Rows(0)(0)
        AoAbrir(Of frmTransferencias)(Sub(t)
            vistos.AddRange(Linhas(t.GridView3, "codigo"))
            vistos.AddRange(Linhas(t.GridView5, "codigo"))
            ' Exit of transfer 1: each piece read by its barcode, then printed.
            AoAbrir(Of frmTransferenciaSeparar)(Sub(x)
                vistos.Add(x.Text & ": " & x.LabelControl1.Text & " > " & x.LabelControl2.Text)
                For i = 1 To 2
                    x.txtProduto.Text = "1234"
                    x.cmdIncluirProduto.PerformClick()
                Next
                vistos.AddRange(Linhas(x.GridView1, "codbarras", "transferir", "conferido"))
                Respostas.Enqueue(True)
                Respostas.Enqueue(True)
                Clicar(x, x.navEfetivar)
            End Sub)
            t.GridView3.FocusedRowHandle = 0
            t.BarButtonItem3.PerformClick()
            Dim previa = Application.OpenForms.Cast(Of Form)().First(Function(f) f.Name = "ReportPreview")
            previa.Controls.OfType(Of ToolStrip)().First().Items("btnImprimir").PerformClick()
            previa.Close()
            ' Entry of transfer 2: the driver first, then everything checked at once.
            AoAbrir(Of frmTransferenciaMotorista)(Sub(m)
                m.LookUpEdit1.EditValue = motorista
                m.cmdConfirma.PerformClick()
            End Sub)
            AoAbrir(Of frmTransferenciaSeparar)(Sub(x)
                vistos.Add(x.Text)
                Respostas.Enqueue(True)
                Clicar(x, x.navConferirTudo)
                Respostas.Enqueue(True)
                Clicar(x, x.navEfetivar)
            End Sub)
            t.GridView5.FocusedRowHandle = 0
            t.BarButtonItem39.PerformClick()
            vistos.Add(t.GridView3.RowCount & " " & t.GridView5.RowCount)
            t.cmdSair.PerformClick()
        End Sub)
        chamar_formulario(20, 10)
        Assert.Equal({"1", "2", "Separar Transferência (Saída): LOJA TRES > LOJA QUATRO", "0000000001234 2 2", "Receber Transferência (Entrada)", "0 0"}, vistos)
        Assert.Equal({"Pode efetivar a saída da transferência ?", "Pode imprimir transferência ?", "Marcar todos os itens como conferidos ?", "Pode efetivar a entrada da transferência ?"}, Confirmacoes)
        Assert.Equal({"Transferência efetivada com sucesso.", "Transferência efetivada com sucesso."}, Avisos)
        Dim tr = S.Tabela(Hq, "select codigo,cod_status,cod_motorista from transferencia order by codigo")
        Assert.Equal(3, CInt(tr.Rows(0)("cod_status")))
        Assert.Equal({4, CInt(motorista)}, {CInt(tr.Rows(1)("cod_status")), CInt(tr.Rows(1)("cod_motorista"))})
        Assert.Contains("Transferência nº 1" & vbNewLine & "Origem: LOJA TRES - Destino: LOJA QUATRO", File.ReadAllText(Directory.GetFiles("Relatorios", "*.txt").Single()))
    End Sub

    <Fact>
    Public Sub Log_de_Comunicacao_lista_o_log_local_do_mais_novo_ao_mais_antigo()
        S.Executar("dalrenix", "delete from log_transmissao")
        S.Executar("dalrenix", "insert into log_transmissao (data,hora,evento) values (@p0,'08:00:00','INICIO DA COMUNICACAO')", Today)
        S.Executar("dalrenix", "insert into log_transmissao (data,hora,evento) values (@p0,'08:01:00','VENDAS ENVIADAS: 3')", Today)
        Dim lista As String() = Nothing
        AoAbrir(Of frmLogComunicacao)(Sub(l)
            lista = Linhas(l.GridView1, "hora", "evento")
            Clicar(l, l.navSair)
        End Sub)
        chamar_formulario(40, 40)
        Assert.Equal({"08:01:00 VENDAS ENVIADAS: 3", "08:00:00 INICIO DA COMUNICACAO"}, lista)
    End Sub

    <Fact>
    Public Sub Parametros_Gerais_lista_loja_e_parametros_locais_depois_da_senha()
        Dim lista As String() = Nothing
        Senha("4711")
        AoAbrir(Of frmParametros)(Sub(f)
            lista = Linhas(f.GridView1, "tabela", "parametro", "valor")
            Clicar(f, f.navSair)
        End Sub)
        chamar_formulario(20, 140)
        Assert.Contains("Loja siglaloja LJ3", lista)
        Assert.Contains("Parâmetros tiposenha D", lista)
        Assert.DoesNotContain(lista, Function(x) x.StartsWith("Loja logo "))
    End Sub

    <Fact>
    Public Sub Backup_no_servidor_da_loja_grava_o_arquivo_na_pasta_escolhida()
        Dim pasta = Path.Combine(S.Pasta, "backup")
        Dim arquivo As String = Nothing
        stLoja.comunicador = "S"
        Try
            Senha("4711")
            AoAbrir(Of frmBackup)(Sub(b)
                b.txtPasta.Text = pasta
                arquivo = b.lblArquivo.Text
                Respostas.Enqueue(True)
                b.cmdConfirma.PerformClick()
            End Sub)
            chamar_formulario(40, 110)
        Finally
            stLoja.comunicador = "N"
        End Try
        Assert.Equal({"Confirma o Backup do Banco de Dados ?"}, Confirmacoes)
        Assert.Equal({"Backup efetuado com sucesso." & vbNewLine & arquivo}, Avisos)
        Assert.True(New FileInfo(arquivo).Length > 0)
    End Sub

    <Fact>
    Public Sub Entrada_de_Produto_soma_uma_peca_ao_estoque_da_loja_na_retaguarda()
        Produto()
        Retaguarda("delete from estoque", "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (3,4012,40,2)")
        Dim vistos As New List(Of String)
        AoAbrir(Of frmSolicitaCodigoProduto)(Sub(p)
            p.txtProduto.Text = "1234"
            p.cmOk.PerformClick()
        End Sub)
        AoAbrir(Of frmEntradaProduto)(Sub(e)
            vistos.Add(e.lblModelo.Text)
            vistos.Add(e.lblProduto.Text)
            Respostas.Enqueue(True)
            e.cmdConfirma.PerformClick()
        End Sub)
        chamar_formulario(20, 47)
        Assert.Equal({"DALRE - POLO LISA", "Cor: AZUL     Tamanho: M"}, vistos)
        Assert.Equal({"Entrada efetuada com sucesso."}, Avisos)
        Assert.Equal(3, CInt(S.Tabela(Hq, "select qtde from estoque where cod_loja=3 and cod_produto=4012").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Relacao_de_Vales_Mercadoria_mostra_as_parcelas_do_funcionario_no_periodo()
        Retaguarda("delete from func_pdfuncionario", "insert into func_funcao (descricao) values ('CAIXA')",
                   "insert into func_cadastro (nome,optBloqueioVM,VMlimite,cod_funcao,cod_lojatrabalho,cod_status) values ('DORA',0,0,(select max(codigo) from func_funcao),3,1)",
                   "insert into func_pd (descricao,idPD,pd,lojavisualiza) values ('VALE MERCADORIA','VM','D',1)")
        Dim funcionario = S.Tabela(Hq, "select max(codigo) from func_cadastro").Rows(0)(0)
        For Each m In {1, 2, 9}
            S.Executar(Hq, "insert into func_pdfuncionario (codfunc,cod_pd,cod_lojalanca,emissao,vencimento,valor,obs) values (@p0,(select max(codigo) from func_pd),3,@p1,@p2,40,@p3)", funcionario, Today, Today.AddMonths(m), "VM " & m)
        Next
        Dim lista As String() = Nothing
        Senha("4711")
        AoAbrir(Of frmCR_VerValeMercadoria)(Sub(v)
            v.cmbFuncionario.EditValue = funcionario
            v.SimpleButton5.PerformClick()
            lista = Linhas(v.GridView1, "obs", "valor")
            Clicar(v, v.navSair)
        End Sub)
        chamar_formulario(20, 117)
        ' Due dates from the first day of this month to the end of the sixth month ahead.
        Assert.Equal({"VM 1 40,00", "VM 2 40,00"}, lista)
    End Sub

    <Fact>
    Public Sub Notas_Fiscais_lancadas_mostram_os_titulos_da_nota_escolhida()
        Retaguarda("delete from cp_titulo", "delete from cp_nota", "delete from usuario", "insert into usuario (codigo,descricao,cod_tipo) values (12,'GERENTE',10)",
                   "insert into fornecedor (fantasia,indefinido) values ('TECIDOS SUL',0)")
        S.Executar(Hq, "insert into cp_nota (nota,cod_fornecedor,dtemissao,dtlanca,vlliquido,cod_usuario,cod_lojalanca) values ('4521',(select max(codigo) from fornecedor),@p0,@p0,300,12,3)", Today)
        For i = 1 To 2
            S.Executar(Hq, "insert into cp_titulo (cod_nota,nparcela,titulo,cod_status,dtvencimento,vloriginal) values ((select max(codigo) from cp_nota),@p0,@p1,1,@p2,150)", i, "4521-" & i, Today.AddMonths(i))
        Next
        Dim vistos As New List(Of String)
        AoAbrir(Of frmNotasLancadas)(Sub(n)
            n.SimpleButton5.PerformClick()
            vistos.AddRange(Linhas(n.GridView1, "nota", "fornecedor_descricao", "vlliquido"))
            AoAbrir(Of frmTitulos)(Sub(t)
                vistos.Add(t.lblFornecedor.Text & " | " & t.lblNota.Text)
                vistos.AddRange(Linhas(t.GridView1, "nparcela", "titulo", "vloriginal"))
                t.cmdSair.PerformClick()
            End Sub)
            Clicar(n, n.navParcelas)
            Clicar(n, n.navSair)
        End Sub)
        chamar_formulario(20, 120)
        Assert.Equal({"4521 TECIDOS SUL 300,00", "TECIDOS SUL | Nota Fiscal: 4521     Valor: 300,00", "1 4521-1 150,00", "2 4521-2 150,00"}, vistos)
    End Sub

    <Fact>
    Public Sub Clientes_e_Contratos_mostram_as_parcelas_com_multa_e_juros_do_atraso()
        Retaguarda("delete from cred_parcela", "delete from cred_contrato", "delete from usuario", "delete from cred_planos", "delete from cred_status", "delete from cred_statusparcela", "delete from cred_faixajuros",
                   "insert into usuario (codigo,descricao,cod_tipo) values (12,'GERENTE',10)", "delete from loja", "insert into loja (codigo,fantasia) values (3,'LOJA TRES')",
                   "insert into clientes (nome,codpessoa,cpf) values ('ROSA SILVA',1,'111.444.777-35')", "insert into cred_planos (codigo,descricao) values (1,'2X SEM ENTRADA')",
                   "insert into cred_status (codigo,descricao) values (1,'ABERTO')", "insert into cred_statusparcela (codigo,descricao) values (1,'EM ABERTO')",
                   "update cred_parametros set vlmulta=2,vldiasmulta=0,vliniciocontagem=0", "insert into cred_faixajuros (inicio,final,vjuros) values (1,30,3)",
                   "insert into cred_contrato (codplano,codstatus,codusuario,ncontrato,codcli,codloja,tipoacordo,qtdparcelas,vlcompra,vltotal) values (1,1,12,'3-100',(select max(codigo) from clientes),3,0,2,200,200)")
        For i = 1 To 2
            S.Executar(Hq, "insert into cred_parcela (codcontrato,nparcela,descrparcela,dtvencimento,valor,liberamulta,liberajuros,codstatus) values ((select max(codigo) from cred_contrato),@p0,@p1,@p2,100,0,0,1)", i, i & "/2", Today.AddDays(30 * i - 40))
        Next
        Dim vistos As New List(Of String)
        AoAbrir(Of frmClientesCrediario)(Sub(c)
            c.optFIltro.EditValue = 3
            c.txtNome.Text = "ROSA"
            c.SimpleButton5.PerformClick()
            vistos.AddRange(Linhas(c.GridView1, "nome"))
            AoAbrir(Of frmCredContratosCliente)(Sub(k)
                vistos.Add(k.lblCliente.Text)
                vistos.AddRange(Linhas(k.GridView1, "ncontrato", "plano_descricao", "status_descricao", "loja_descricao"))
                Clicar(k, k.navParcelas)
                vistos.AddRange(Linhas(k.GridView2, "descrparcela", "diasatraso", "valorcorrigido", "status_descricao"))
                Clicar(k, k.navSair)
            End Sub)
            Clicar(c, c.navContratos)
            Clicar(c, c.navSair)
        End Sub)
        chamar_formulario(10, 65, 3)
        ' 10 days late: 2% fine plus 3% a month for 10 days.
        Assert.Equal({"ROSA SILVA", "ROSA SILVA", "3-100 2X SEM ENTRADA ABERTO LOJA TRES", "1/2 10 103 EM ABERTO", "2/2 0 100 EM ABERTO"}, vistos)
        ' Receiving 1/2 while the store database cannot be opened: the server's settlement is undone.
        Retaguarda("update cred_contrato set codstatus=2", "update cred_parcela set protesto=1,valorprotesto=0")
        S.Executar("dalrenix", "insert into venda_movimento (codigo,descricao,cod_tipo,ativo,IDmovimento) values (23,'PARCELA CREDIARIO',5,1,'PC')")
        S.Executar("dalrenix", "insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto) values (1,'DINHEIRO',1,1,'')")
        stCliente.codigo = S.Tabela(Hq, "select max(codigo) from clientes").Rows(0)(0)
        AoAbrir(Of frmCredReceberParcela)(Sub(r)
            r.dsTabelas.Tables("cred_parcelaaberto").Rows(0)("marcar") = True
            Clicar(r, r.navReceber)
            AoAbrir(Of frmEscolherFormaPagto)(Sub(f)
                f.GridView1.FocusedRowHandle = 0
                f.cmdReceber.PerformClick()
            End Sub)
            r.SimpleButton2.PerformClick()
            Respostas.Enqueue(True)
            cnLoja.ConnectionString = S.Conexao("semloja")
            Clicar(r, r.navEfetivar)
            cnLoja.ConnectionString = S.Conexao("dalrenix")
            Clicar(r, r.navSair)
        End Sub)
        Global.My.MyProject.Forms.frmCredReceberParcela.ShowDialog()
        Assert.Equal({"1 2", "1 2"}, S.Tabela(Hq, "select p.codstatus,c.codstatus from cred_parcela p inner join cred_contrato c on p.codcontrato=c.codigo order by p.nparcela").Rows.Cast(Of DataRow).Select(Function(x) x(0) & " " & x(1)))
    End Sub

    <Fact>
    Public Sub Melhores_Modelos_ordena_pelas_pecas_vendidas_com_o_estoque_da_loja()
        VendasRetaguarda()
        Dim lista As String() = Nothing
        Senha("4711")
        AoAbrir(Of frmCR_MelhoresModelos)(Sub(m)
            m.SimpleButton5.PerformClick()
            lista = Linhas(m.GridView1, "modelo_descricao", "total_qtde", "total_venda", "total_estoque")
            Clicar(m, m.navSair)
        End Sub)
        chamar_formulario(20, 115)
        Assert.Equal({"BERMUDA 5 250,00 7", "POLO LISA 3 240,00 0"}, lista)
    End Sub

    <Fact>
    Public Sub Vendas_Acumuladas_por_vendedor_e_por_grupo_de_produtos()
        VendasRetaguarda()
        Dim vistos As New List(Of String)
        AoAbrir(Of frmRelatorioVendas)(Sub(r)
            r.SimpleButton5.PerformClick()
            vistos.AddRange(Linhas(r.GridView1, "vendedor_descricao", "qtde_vendas", "qtde_total", "valor_total", "ticket", "pa", "precomedio", "pgrupo1"))
            vistos.AddRange(Linhas(r.GridView2, "descricao", "valor_total", "pgrupo"))
            Clicar(r, r.navSair)
        End Sub)
        chamar_formulario(20, 90)
        Assert.Equal({"ANA 1 3 240,00 240 3 80 100", "BETO 1 5 250,00 250 5 50 100", "BERMUDAS 250,00 51,02", "CAMISARIA 240,00 48,98"}, vistos)
        Assert.Empty(Avisos)
    End Sub

    <Fact>
    Public Sub Corrigir_Forma_de_Pagamento_refaz_o_pagamento_e_as_parcelas_na_retaguarda_e_na_loja()
        For Each q In {"insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto,pagacomissao,solicitaNSU,descontoforma,descontoacumulado) values (1,'DINHEIRO',1,1,'','S',0,0,0)",
                       "insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto,pagacomissao,solicitaNSU,descontoforma,descontoacumulado) values (3,'VISA CREDITO',3,1,'','S',0,0,0)",
                       "insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto,pagacomissao,solicitaNSU,descontoforma,descontoacumulado) values (4,'ELO DEBITO',4,1,'','S',0,0,0)",
                       "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (73,3,90,2,'',0,'')"}
            If q.StartsWith("insert into venda_financeiro") Then S.Executar("dalrenix", "insert into venda_cabec (codigo,cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,cod_status,chaveretaguarda,tiposn,cpfcnpj,cod_pedidomp,valemercadoria,descontoforma,bccomissao) values (73,1,0,12,5,0,@p0,'CX1',@p1,'10:00:00',0,90,2,900,0,'',0,0,0,90)", stLoja.codigocaixa, Today)
            S.Executar("dalrenix", q)
        Next
        Retaguarda("delete from loja", "delete from venda_cabec", "delete from venda_financeiro", "delete from venda_parcelas", "delete from venda_pagto", "delete from venda_pagtoparcelas",
                   "insert into loja (codigo,fantasia,dias_alteracao,permitetrocadinheiro) values (3,'LOJA TRES',5,0)",
                   "insert into venda_pagto (codigo,cod_grupo,IDpagto,descricao) values (4,4,'','ELO DEBITO')",
                   "insert into venda_pagtoparcelas (cod_vendapagto,periodicidade,controleativo,taxa,tabeladiferenciada,antecipar,qtdparcelas) values (4,1,1,2,0,0,1)")
        S.Executar(Hq, "insert into venda_cabec (codigo,dtvenda,cod_loja,vlliquido,bccomissao,cod_tipo) values (900,@p0,3,90,0,1)", Today)
        S.Executar(Hq, "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas,cod_tipo,data,cod_loja,cod_statusconcilia) values (900,3,90,2,1,@p0,3,1)", Today)
        Dim vistos As New List(Of String)
        AoAbrir(Of frmMovimentoFinanceiro)(Sub(m)
            m.GridView1.FocusedRowHandle = 0
            AoAbrir(Of frmMovimentoFinanceiroCorrigir)(Sub(c)
                ' The card payment is open to correction: its value is received again, in debit.
                vistos.Add(c.LabelControl1.Text & " " & c.GridView2.RowCount)
                AoAbrir(Of frmEscolherFormaPagto)(Sub(f)
                    f.cmdDebito.PerformClick()
                    f.GridView1.FocusedRowHandle = 0
                    f.cmdReceber.PerformClick()
                End Sub)
                c.SimpleButton2.PerformClick()
                Respostas.Enqueue(True)
                c.cmdConfirma.PerformClick()
            End Sub)
            Senha("4711")
            m.BarButtonItem6.PerformClick()
            m.BarButtonItem12.PerformClick()
        End Sub)
        chamar_formulario(10, 120)
        Assert.Equal({"R$ 90,00 0"}, vistos)
        Assert.Equal({"Confirma correção das formas de pagamento ?"}, Confirmacoes)
        Assert.Equal({"Pagamento corrigido com sucesso."}, Avisos)
        Dim fin = S.Tabela(Hq, "select cod_pagto,valor,parcelas from venda_financeiro where cod_origem=900")
        Assert.Equal({"4 90,00 1"}, fin.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        ' One instalment a day later (Monday when it falls on a weekend), less the 2% fee.
        Dim venc = Today.AddDays(1)
        If venc.DayOfWeek = DayOfWeek.Saturday Then venc = venc.AddDays(2)
        If venc.DayOfWeek = DayOfWeek.Sunday Then venc = venc.AddDays(1)
        Dim pc = S.Tabela(Hq, "select * from venda_parcelas where cod_venda=900").Rows.Cast(Of DataRow).Single()
        Assert.Equal({venc, 90D, 88.2D}, {CDate(pc("vencimento")).Date, CDec(pc("valorbruto")), CDec(pc("valorliquido"))})
        Assert.Equal(90D, CDec(S.Tabela(Hq, "select bccomissao from venda_cabec where codigo=900").Rows(0)(0)))
        Assert.Equal({"4 90,00 1"}, S.Tabela("dalrenix", "select cod_vendapagto,valor,parcelas from venda_financeiro where cod_venda=73").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub Corrigir_Forma_de_Pagamento_com_loja_sem_limite_de_dias_na_retaguarda_volta_a_tabela_de_falha()
        Retaguarda("delete from loja", "insert into loja (codigo,fantasia) values (3,'LOJA TRES')")
        Assert.Equal(0, WebServiceLocal.liberar_alteracao_restricao_dinheiro(wn_wregcliente, 3, Today, 900, 1).Columns.Count)
    End Sub

    <Fact>
    Public Sub Cupom_SAT_em_teste_mostra_o_XML_e_fechar_nao_envia_ao_aparelho()
        Produto()
        Movimento()
        Dim xml As String = Nothing
        AoAbrir(Of frmXMLCupomTeste)(Sub(x)
            xml = x.txtXML.Text
            x.cmdFechar.PerformClick()
        End Sub)
        ' A store with a Bematech SAT (the legacy receipt path, reached only through reemitir_cupom_fiscal), whose
        ' SAT tax settings no start-up code loads any more.
        wn_sat = 1
        wn_fabricante = eSAT_fabricante.Bematech
        stLoja.cfop = "5102" : stLoja.cfopST = "" : stLoja.icms_cst = "102" : stLoja.pis_cst = "49" : stLoja.cofins_cst = "49"
        Dim enviado As Boolean
        Try
            enviado = OutrasFuncoes.reemitir_cupom_fiscal(71, True)
        Finally
            wn_sat = 0
            wn_fabricante = 0
        End Try
        Assert.False(enviado)
        Assert.False(stCupomFiscal.xmlcupomtestereinviar)
        Assert.Contains("<CFe>", xml)
        Assert.Contains("0000000001234", xml)
        Assert.Contains("<vMP>90.00</vMP>", xml)
        Assert.Empty(Avisos)
    End Sub

    <Fact>
    Public Sub Defeitos_comprovante_do_cliente_pergunta_como_imprimir_e_imprime_direto()
        ProdutosRetaguarda()
        Retaguarda("delete from defeito_item", "delete from defeito", "delete from defeito_texto", "insert into defeito_texto (texto) values ('Credito valido por 30 dias.')",
                   "insert into clientes (nome,codpessoa,cpf) values ('LUIZA PRADO',1,'')",
                   "insert into defeito (codcliente,cod_lojasaida,cod_status,dtemissao,analisecliente,valorcredito,motivo) values ((select max(codigo) from clientes),3,5,'2026-01-10',1,89.9,'COSTURA')",
                   "insert into defeito_item (qtde,cod_produto,cod_defeito,cod_status) values (1,4012,(select max(codigo) from defeito),1)")
        Dim vistos As New List(Of String)
        AoAbrir(Of frmDefeitos)(Sub(d)
            vistos.AddRange(Linhas(d.GridView1, "nomecliente", "motivo"))
            d.GridView1.FocusedRowHandle = 0
            AoAbrir(Of frmConfirmaOpcoes)(Sub(o)
                vistos.Add(o.LabelControl1.Text.Replace(vbNewLine, " ") & " [" & o.cmdOpcao1.Text & "|" & o.cmdOpcao2.Text & "|" & o.cmdOpcao3.Text & "]")
                o.cmdOpcao1.PerformClick()
            End Sub)
            d.BarButtonItem5.PerformClick()
            d.cmdSair.PerformClick()
        End Sub)
        chamar_formulario(20, 20)
        Assert.Equal({"LUIZA PRADO COSTURA", "Análise de Defeito efetuado com sucesso. Deseja imprimir comprovante do cliente ? [Impressão Direta|Exibir na Tela|Cancelar e Sair]"}, vistos)
        Dim comprovante = File.ReadAllText(Directory.GetFiles("Relatorios", "rptAnaliseDefeito_*.txt").Single())
        Assert.Contains("LUIZA PRADO", comprovante)
        Assert.Contains("POLO LISA", comprovante)
    End Sub

    <Fact>
    Public Sub Troca_no_pedido_pede_o_gerente_e_poe_o_pedido_em_modo_de_troca()
        Dim vistos As New List(Of String)
        AoAbrir(Of frmPedidoCliente)(Sub(p)
            ' A manager who cancels stops the exchange: the receipt key that ClienteTroca 4 asks for is not asked.
            Dim clienteTroca = stLoja.ClienteTroca
            stLoja.ClienteTroca = 4
            AoAbrir(Of frmInformarChaveAcessoTroca)(Sub(k)
                vistos.Add(k.Text)
                k.SimpleButton2.PerformClick()
            End Sub)
            AoAbrir(Of frmSolicitarGerente)(Sub(g) g.cmdCancela.PerformClick())
            p.BarButtonItem2.PerformClick()
            vistos.Add(p.txtProduto.BackColor.Name)
            stLoja.ClienteTroca = clienteTroca
            AoAbrir(Of frmSolicitarGerente)(Sub(g)
                ' The manager's password, then the exchange button's own.
                Senha("4711")
                Senha("4711")
                g.cmdTroca.PerformClick()
            End Sub)
            p.BarButtonItem2.PerformClick()
            vistos.Add(p.txtProduto.BackColor.Name)
            p.BarButtonItem12.PerformClick()
        End Sub)
        chamar_formulario(30, 10)
        Assert.Equal({"White", "Red"}, vistos)
        Assert.Equal({1, 12}, {stUsuario.tipoautorizatroca, stUsuario.codigoultimotroca})
        Assert.Empty(Avisos)
    End Sub

    ' Its caller, Fechar Venda's seller box, needs the NFC-e library (ACBr) loaded, which this system lacks; the
    ' dialog is opened the way that box opens it.
    <Fact>
    Public Sub Venda_de_dois_pedidos_aceita_so_pedidos_abertos_comuns_e_devolve_os_dois_numeros()
        Produto()
        Pedido(12045, False)
        Pedido(500, True)
        Pedido(501, False)
        AoAbrir(Of frmVendaDoisPedidos)(Sub(d)
            d.txtPedido1.Text = "45"
            d.txtPedido2.Text = "500"
            AposAviso.Enqueue(Sub()
                d.txtPedido2.Text = "501"
                d.cmdConfirma.PerformClick()
            End Sub)
            d.cmdConfirma.PerformClick()
        End Sub)
        stPedidoCliente.confirma = False
        Global.My.MyProject.Forms.frmVendaDoisPedidos.ShowDialog()
        Assert.Equal({"Pedido 500 é de Vale Mercadoria."}, Avisos)
        Assert.True(stPedidoCliente.confirma)
        Assert.Equal({12045, 501}, {stPedidoCliente.numero, stPedidoCliente.numerosegundopedido})
    End Sub

    <Fact>
    Public Sub Consulta_Estoque_mostra_o_estoque_e_a_foto_do_marketplace_do_modelo()
        Produto()
        ProdutosRetaguarda()
        Dim foto = Path.Combine(S.Pasta, "polo_azul.png")
        Using b As New Drawing.Bitmap(40, 30)
            b.Save(foto, Drawing.Imaging.ImageFormat.Png)
        End Using
        Retaguarda("delete from loja", "delete from estoque", "delete from digital_parametros", "delete from modelo_cor_fotos", "update parametros set tipofotoproduto=4,estoque_geral=0",
                   "insert into loja (codigo,fantasia,ativo) values (3,'LOJA TRES',1)", "insert into estoque (cod_modelo,cod_loja,qtde,cod_produto) values (40,3,2,4012)",
                   "insert into digital_parametros (pastafotos,flagfotos) values ('',0)")
        S.Executar(Hq, "insert into modelo_cor_fotos (cod_modelocor,linkimg01) values (401,@p0)", foto)
        Dim vistos As New List(Of String)
        AoAbrir(Of frmSolicitaCodigoProduto)(Sub(p)
            p.txtProduto.Text = "1234"
            p.cmOk.PerformClick()
        End Sub)
        AoAbrir(Of frmEstoque)(Sub(e)
            vistos.AddRange(Linhas(e.GridView1, "cor_aux", "fantasia", "COL2"))
            AoAbrir(Of frmDigitalFotosFTP)(Sub(f)
                Dim g = f.GalleryControl1.Gallery.Groups(0)
                vistos.Add(g.Caption & " " & g.Items(0).Caption)
                g.Items(0).Checked = True
                AoAbrir(Of frmMP_FotosCorVerFoto)(Sub(v)
                    vistos.Add(v.Text & " " & v.PictureBox1.Image.Width)
                    v.cmdFechar.PerformClick()
                End Sub)
                Clicar(f, f.navVisualizar)
                Clicar(f, f.navSair)
            End Sub)
            Clicar(e, e.navFotos)
            Clicar(e, e.navSair)
        End Sub)
        chamar_formulario(0, 10)
        Assert.Equal({"AZUL LOJA TRES 2", "AZUL MP0000000101", "Foto - " & foto & " 40"}, vistos)
    End Sub

    <Fact>
    Public Sub Recarregar_Vale_Presente_soma_ao_saldo_na_retaguarda_com_historico_e_venda_na_loja()
        S.Executar("dalrenix", "insert into venda_movimento (codigo,descricao,cod_tipo,ativo,IDmovimento) values (22,'VALE PRESENTE',5,1,'VP')")
        S.Executar("dalrenix", "insert into venda_pagto (codigo,descricao,cod_grupo,ativo,IDpagto) values (1,'DINHEIRO',1,1,'')")
        Retaguarda("delete from loja", "delete from valepresente", "delete from valepresentehistorico", "delete from valepresenteparametros",
                   "insert into loja (codigo,fantasia) values (3,'LOJA TRES')", "insert into valepresenteparametros (tipoperiodo,periodo) values (2,6)")
        S.Executar(Hq, "insert into valepresente (numero,cod_loja,dtemissao,valorinicial,valorsaldo,dtvalidade) values ('7001',3,@p0,50,20,@p1)", Today.AddDays(-9), Today.AddDays(3))
        Dim vistos As New List(Of String)
        AoAbrir(Of frmVP_Recarga)(Sub(r)
            r.txtNumero.Text = "7001"
            r.SimpleButton3.PerformClick()
            r.calValor.Value = 30
            vistos.Add(r.lblLoja.Text & " " & r.lblSaldo.Text & " " & r.lblSaldoFinal.Text)
            AoAbrir(Of frmEscolherFormaPagto)(Sub(f)
                f.GridView1.FocusedRowHandle = 0
                f.cmdReceber.PerformClick()
            End Sub)
            r.SimpleButton2.PerformClick()
            Respostas.Enqueue(True)
            r.cmdConfirma.PerformClick()
        End Sub)
        chamar_formulario(10, 60, 2)
        Assert.Equal({"LOJA TRES 20,00 50,00"}, vistos)
        Assert.Equal({"Confirma recarga do Vale Presente ?"}, Confirmacoes)
        ' The new balance is valid six months from today; the history row is the store's sale key.
        Dim v = S.Tabela(Hq, "select codigo,valorsaldo,dtvalidade from valepresente").Rows(0)
        Assert.Equal({50D, Today.AddMonths(6)}, {CDec(v("valorsaldo")), CDate(v("dtvalidade"))})
        Dim h = S.Tabela(Hq, "select * from valepresentehistorico").Rows.Cast(Of DataRow).Single()
        Assert.Equal({v("codigo"), 2, 3, 12, 30D}, {h("cod_vale"), h("cod_operacao"), h("cod_loja"), h("cod_usuario"), CDec(h("valor"))})
        Dim c = S.Tabela("dalrenix", "select * from venda_cabec").Rows.Cast(Of DataRow).Single()
        Assert.Equal({5, 22, 30D, h("codigo")}, {c("cod_vendatipo"), c("cod_vendamovimento"), CDec(c("vlliquido")), c("chaveauxiliar")})
        Dim pg = S.Tabela("dalrenix", "select * from venda_financeiro where cod_venda=@p0", c("codigo")).Rows.Cast(Of DataRow).Single()
        Assert.Equal({1D, 30D}, {CDec(pg("cod_vendapagto")), CDec(pg("valor"))})
        Assert.Equal(1, S.Tabela("dalrenix", "select * from venda_fila where tiporegistro=3 and chave=@p0", c("codigo")).Rows.Count)
    End Sub

    ' The order's date is the server's dd/MM/yyyy text read back as a date, which the pt_BR locale reads day first.
    <Fact>
    Public Sub Novo_Pedido_grava_o_pedido_de_dois_produtos_com_a_data_de_hoje()
        Produto()
        S.Executar("dalrenix", "insert into produto (codigo,cod_modelocor,cod_tamanho,codbarras) values (4022,402,2,'0000000004022')")
        AoAbrir(Of frmPedidoCliente)(Sub(p)
            p.cmbVendedor.EditValue = 5
            For Each codigo In {"1234", "4022"}
                p.txtProduto.Text = codigo
                p.cmdIncluirProduto.PerformClick()
            Next
            Respostas.Enqueue(True)
            AoAbrir(Of frmImprimePedidoCliente)(Sub(i) i.cmdSair.PerformClick())
            p.BarButtonItem1.PerformClick()
            p.BarButtonItem12.PerformClick()
        End Sub)
        chamar_formulario(30, 10)
        Assert.Equal({"Pode salvar pedido ?"}, Confirmacoes)
        Assert.Empty(Avisos)
        Dim pedido = S.Tabela("dalrenix", "select codigo,data from pedido_cabec").Rows.Cast(Of DataRow).Single()
        Assert.Equal(Today, CDate(pedido("data")))
        Assert.Equal({"4012 89,90", "4022 79,90"}, S.Tabela("dalrenix", "select cod_produto,precototal from pedido_item where cod_pedido=@p0 order by cod_produto", pedido("codigo")).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
    End Sub
End Class
