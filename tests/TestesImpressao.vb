' 001_DalreNix printing and devices: receipts and labels through the XtraReports stand-in, Fechar Venda, and TEF through the SiTef stand-in.
Imports System.IO
Imports DalreNix

' A till station (CX1, type 4) of an activated store with its catalogue, an open till and the head office's databases.
Public Class LojaParaImpressao
    Implements IDisposable
    Public ReadOnly S As New Servidores()
    Private ReadOnly _retaguardas As New HashSet(Of Integer)

    Public Sub New()
        Dim fim = "127.0.0.1," & S.Porta
        Assert.Equal(0, criar_banco_loja.verificar_dalrenixexiste("sa", "sa", fim))
        Assert.Equal(1, criar_banco_loja.criar_banco_de_dados_dalrenix("sa", "sa", fim))
        Assert.Equal(1, criar_banco_loja.criar_tabelas_dalrenix("sa", "sa", fim))
        For Each cmd In {
            "insert into controle (codigocliente,codigoloja,nlicenca) values (77,3,'5550001112')",
            "insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values ('CX1',4,'5550001113',@p0,'N')",
            "insert into loja (siglaloja,nomeetiqueta,fantasia,razao,titulo_pedido,subtitulo_pedido,vias_pedido) values ('LJ7','MODAS','MODAS CENTRO','MODAS CENTRO LTDA','PEDIDO DE VENDA','LOJA CENTRO',1)",
            "update parametros set tiposenha='D',fecha_mes=@p1,pausa_comunicacao='S',nomevendedorpedido='S',senhavaletroca='N'",
            "insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (5,60,'MARIA',@p2,0,1,1,0)",
            "insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (9,10,'VELMEREX',@p3,0,1,1,0)",
            "insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (12,10,'GERENTE',@p5,0,1,1,0)",
            "insert into vendedor (codigo,descricao,cod_loja,ativo) values (4,'JOANA',3,1)",
            "insert into venda_pagto (codigo,descricao,descricao_cupom,cod_grupo,ativo,cod_tef,cod_sistematef) values (1,'DINHEIRO','DINHEIRO',1,1,'',0)",
            "insert into venda_pagto (codigo,descricao,descricao_cupom,cod_grupo,ativo,cod_tef,cod_sistematef) values (5,'CREDITO TEF','CREDITO',3,1,'00001',1)",
            "insert into venda_caixa (cod_usuario,cod_status,estacao,dtabre,hrabre) values (5,0,'CX1',@p4,'08:00')",
            "insert into nfce_emissor (caixaestacao,cod_regime,razaonfe,cnpj,ie,tipologradouro,logradouro,numero,bairro,cidade,cidadeibge,cep,estado,ibgeUF,cfop,icms_cst,pis_cst,cofins_cst,arquivoINI) values ('CX1',1,'MODAS CENTRO LTDA','11222333000181','111222333444','RUA','DAS FLORES','100','CENTRO','SAO PAULO',3550308,'01001-000','SP',35,'5102','102','49','49','[Principal]')",
            "insert into nfce_controle (cnpjesquema,ultimanota,serie) values ('11222333000181',122,1)",
            "insert into marca (codigo,descricao,cnpj) values (1,'SOLARIS','11.222.333/0001-81')",
            "insert into grupo (codigo,descricao) values (1,'CALCADOS')",
            "insert into genero (codigo,descricao) values (1,'FEMININO')",
            "insert into categoria (codigo,descricao) values (1,'SANDALIAS')",
            "insert into subcategoria (codigo,descricao) values (1,'RASTEIRA')",
            "insert into colecao (codigo,descricao) values (1,'VERAO')",
            "insert into tamanho (codigo,descricao,ordem) values (1,'37',1)",
            "insert into unidade (codigo,descricao,fracionado) values (1,'PR',0)",
            "insert into modelo (codigo,descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,ativo,grade_vitrine,ncm,tributos_aproximados,ifederal,iestadual,cod_regimeentrada) values (10,'AURORA 220',1,1,1,1,1,1,1,1,'34/39','64029990',31.4,13.5,18,2)",
            "insert into modelo_cor (codigo,cod_modelo,cod_cor,cor_aux,precovenda,precovendainicial,precoanterior,precoparcelado) values (100,10,1,'CARAMELO',89.9,120,99.9,0)",
            "insert into produto (codigo,cod_modelocor,cod_tamanho,codbarras,codproprio) values (1000,100,1,'7891234567895','AUR37')",
            "insert into etiquetas (codigo,descricao,ativo,outras) values (2,'BLOCO 30X95',1,0)",
            "insert into etiquetas (codigo,descricao,ativo,outras) values (28,'ZALBEMEX',1,0)",
            "insert into venda_movimento (codigo,descricao,cod_tipo,ativo,IDmovimento) values (7,'REFORCO',5,1,'')",
            "insert into pedido_cabec (codigo,data,cliente,cod_vendedor,cod_status,cod_vendatipo,vltotalbruto,vldesconto,vltotal,tipoautorizatroca,cod_pedidomp,horapedido) values (501,@p4,'ANA PAULA',4,1,1,99.8,10,89.8,0,0,'10:15')",
            "insert into pedido_item (cod_pedido,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,chavebanca) values (501,1000,2,49.9,5,44.9,89.8,'S',0)",
            "insert into pedido_cabec (codigo,data,cliente,cod_vendedor,cod_status,cod_vendatipo,vltotalbruto,vldesconto,vltotal,tipoautorizatroca,cod_pedidomp,horapedido) values (502,@p4,'',4,1,2,-49.9,0,-49.9,0,0,'11:30')",
            "insert into pedido_item (cod_pedido,cod_produto,qtde,precopadrao,desconto_v,precoliquido,precototal,operacao,chavebanca) values (502,1000,1,49.9,0,49.9,49.9,'T',0)"}
            S.Executar("dalrenix", cmd, SystemInformation.ComputerName, Today.ToString("MMyyyy"), Senhas.criptografa("4321", "0005"), Senhas.criptografa("8642", "0009"), Today, Senhas.criptografa("4711", "0012"))
        Next
        ' The till's NFC-e library (stubs/ACBrNFe, built by tests/run into run/) and the files and folders its check looks for.
        For Each a In Directory.GetFiles(Path.Combine(Servidores.Raiz, "run"), "*.dll").Where(Function(x) Path.GetFileName(x).StartsWith("ACBrNFe32") OrElse Path.GetFileName(x).StartsWith("lib"))
            File.Copy(a, Path.Combine(S.Pasta, Path.GetFileName(a)))
        Next
        For Each d In {"Schemas", "NFCe", "C:\NFCeArquivos"}
            Directory.CreateDirectory(d)
        Next
    End Sub

    ' The head office's database DB<registro> from its script (once per registration).
    Public Sub Retaguarda(registro As Integer)
        If Not _retaguardas.Add(registro) Then Return
        S.CriarRetaguarda("DB" & registro)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub
End Class

Public Class TestesImpressao
    Implements IClassFixture(Of LojaParaImpressao), IDisposable
    Private ReadOnly L As LojaParaImpressao, S As Servidores
    Private ReadOnly Avisos As New List(Of String)
    Private Const Registro As Integer = 1000640
    Private ReadOnly _respostas As Timer

    Public Sub New(l As LojaParaImpressao)
        Me.L = l : S = l.S
        Directory.SetCurrentDirectory(S.Pasta)
        If Directory.Exists("Relatorios") Then Directory.Delete("Relatorios", True)
        S.Executar("dalrenix", "update pedido_cabec set cod_status=1")
        VariaveisPublicas.wc_ipDataCenter = "127.0.0.1:" & (S.Porta + 1)
        ' The program's messages are read and closed as they come; confirmations are answered Yes.
        _respostas = Responder(Avisos, Avisos)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _respostas.Dispose()
        stNFCe.loginvelmerexpendencias = False
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ' Starts the store program as the user does (frmIncial, login of MARIA) for the store registered as registro.
    Private Function Iniciar(registro As Integer, Optional usaTEF As String = "N") As frmIncial
        S.Executar("dalrenix", "delete from conexao")
        S.Executar("dalrenix", "insert into conexao (tipo_conexao,endereco_banco,porta_banco,nome_banco,usuario_banco,senha_banco) values (0,'127.0.0.1',@p0,@p1,'sa',@p2)", S.Porta.ToString(), registro, Senhas.criptografa("sa", ""))
        Dim px = File.ReadAllText(Path.Combine(S.Pasta, "parametros.xml"))
        px = Text.RegularExpressions.Regex.Replace(px, "<usaTEF>.</usaTEF>", "<usaTEF>" & usaTEF & "</usaTEF>").Replace("<duasinstancias>N<", "<duasinstancias>S<")
        File.WriteAllText(Path.Combine(S.Pasta, "parametros.xml"), px)
        File.WriteAllText(Path.Combine(S.Pasta, "parametros_tef.xml"), "<dsLocal xmlns=""http://tempuri.org/dsLocal.xsd""><parametros_tef><host>127.0.0.1</host><loja>00000000</loja><terminal>SE000001</terminal><cnpjvelmerex>11222333000181</cnpjvelmerex><cnpjcliente>11222333000181</cnpjcliente><tipo>2</tipo><adm>1</adm></parametros_tef></dsLocal>")
        AoAbrir(Of frmTecladoVirtual)(Sub(t)
                                          t.LookUpEdit1.EditValue = 5
                                          t.txtSenha.Text = "4321"
                                          t.cmdConfirma.PerformClick()
                                      End Sub)
        Dim f = Global.My.MyProject.Forms.frmIncial
        f.Show()
        Application.DoEvents()
        Assert.False(f.IsDisposed, String.Join(" | ", Avisos))
        Return f
    End Function

    ' Picks order codigo in the order look-up the program opens next (Selecionar, or Imprimir for a print).
    Private Shared Sub EscolherPedido(codigo As Integer, Optional imprimir As Boolean = False)
        AoAbrir(Of frmConsultaPedidoCliente)(Sub(c)
                                                 c.GridView1.FocusedRowHandle = Enumerable.Range(0, c.GridView1.RowCount).First(Function(r) c.GridView1.GetRowCellValue(r, "codigo") = codigo)
                                                 If Not imprimir Then
                                                     Clicar(c, c.navSelecionar)
                                                     Return
                                                 End If
                                                 AoAbrir(Of frmImprimePedidoCliente)(Sub(i) i.cmdImprimir.PerformClick())
                                                 Clicar(c, c.navImprimir)
                                                 Clicar(c, c.navSair)
                                             End Sub)
    End Sub

    ' The preview the program opened: its Imprimir button writes the pages, then it is closed.
    Private Shared Sub ImprimirVisualizacao()
        Dim v = Application.OpenForms.OfType(Of Form)().Last(Function(x) x.Name = "ReportPreview")
        v.Controls.OfType(Of ToolStrip)().First().Items("btnImprimir").PerformClick()
        v.Dispose()
    End Sub

    ' Text of the last print of a report class (stand-in output: Relatorios\<class>_NNN.txt).
    Private Function Impresso(relatorio As String) As String
        Dim arq = Directory.GetFiles(Path.Combine(S.Pasta, "Relatorios"), relatorio & "_*.txt").OrderBy(Function(x) x).LastOrDefault()
        Assert.True(arq IsNot Nothing, relatorio & " não foi impresso; avisos: " & String.Join(" | ", Avisos))
        Return File.ReadAllText(arq)
    End Function

    <Fact>
    Public Sub Recibos_pedido_de_venda_e_vale_troca_saem_com_os_dados_do_caixa()
        L.Retaguarda(Registro)
        S.Executar("DB" & Registro, "delete from valetrocaparametros")
        S.Executar("DB" & Registro, "insert into valetrocaparametros (tipoperiodo,periodo) values (1,30)")
        Iniciar(Registro)
        ' Pedidos › Consulta: the sale's order is printed (customer's copy).
        EscolherPedido(501, True)
        chamar_formulario(30, 20)
        Dim pedido = Impresso("rptPedidoCliente")
        For Each t In {"LJ7", "PEDIDO DE VENDA", "N. 501", Format(Today, "d"), "ANA PAULA", "JOANA", "AURORA 220", "SOLARIS", "CARAMELO 37", "7891234567895", Format(49.9, "n2"), Format(99.8, "n2"), Format(10, "n2"), Format(89.8, "n2")}
            Assert.Contains(t, pedido)
        Next
        ' Caixa › Vale & Troca › Emitir: the exchange order 502 is picked in the look-up, the customer is typed.
        AoAbrir(Of frmValeTrocaEmitir)(Sub(v)
                                           EscolherPedido(502)
                                           v.SimpleButton1.PerformClick()
                                           v.txtCliente.Text = "CARLA NUNES"
                                           v.txtCPF.Text = "123.456.789-09"
                                           v.cmdConfirma.PerformClick()
                                       End Sub)
        chamar_formulario(10, 50, 1)
        ImprimirVisualizacao()
        Dim vale = Impresso("rptValeTroca")
        Dim numero = S.Tabela("DB" & Registro, "select numero from valetroca").Rows(0)(0)
        For Each t In {"VALE TROCA", "MODAS CENTRO", numero.ToString(), "R$ " & Format(49.9, "n2"), "CARLA NUNES", "123.*****-09", "JOANA", Format(Today.AddDays(30), "d")}
            Assert.Contains(t, vale)
        Next
        Assert.True(2 = CInt(S.Tabela("dalrenix", "select cod_status from pedido_cabec where codigo=502").Rows(0)(0)), String.Join(" | ", Avisos))
    End Sub

    <Fact>
    Public Sub Vale_troca_recusado_sem_saldo_ou_com_CPF_invalido_nao_grava_nem_imprime()
        L.Retaguarda(Registro)
        Dim vales = S.Tabela("DB" & Registro, "select * from valetroca").Rows.Count
        Iniciar(Registro)
        AoAbrir(Of frmValeTrocaEmitir)(Sub(v)
                                           ' A sale (positive total) leaves nothing to exchange; the exchange order then gets a bad CPF.
                                           EscolherPedido(501)
                                           v.SimpleButton1.PerformClick()
                                           EscolherPedido(502)
                                           v.SimpleButton1.PerformClick()
                                           v.txtCliente.Text = "CARLA NUNES"
                                           v.txtCPF.Text = "123.456.789-00"
                                           v.cmdConfirma.PerformClick()
                                           v.SimpleButton6.PerformClick()
                                       End Sub)
        chamar_formulario(10, 50, 1)
        Assert.Equal({"Pedido não tem Saldo para Emitir Vale Troca.", "CPF inválido."}, Avisos)
        Assert.Equal(vales, S.Tabela("DB" & Registro, "select * from valetroca").Rows.Count)
        Assert.True(1 = CInt(S.Tabela("dalrenix", "select cod_status from pedido_cabec where codigo=502").Rows(0)(0)))
        Assert.False(Directory.Exists(Path.Combine(S.Pasta, "Relatorios")))
    End Sub

    ' The label screen the program opens next prints two labels of one product on the label type chosen (the A4 sheet, type 1,
    ' from its third label).
    Private Shared Sub Imprimir(tipo As Integer)
        AoAbrir(Of frmImprimeEtiquetaVariado)(Sub(e)
                                                  e.txtProduto.Text = "7891234567895"
                                                  e.spQtd.Value = 2
                                                  e.cmdIncluirProduto.PerformClick()
                                                  AoAbrir(Of frmSelecionarTipoEtiqueta)(Sub(t)
                                                                                            t.LookUpEdit1.EditValue = tipo
                                                                                            If tipo = 1 Then AoAbrir(Of frmEscolherEtiqueta)(Sub(x) x.SimpleButton1.PerformClick())
                                                                                            t.cmdConfirma.PerformClick()
                                                                                        End Sub)
                                                  Clicar(e, e.navImprimirA4)
                                                  ImprimirVisualizacao()
                                                  Clicar(e, e.navSair)
                                              End Sub)
    End Sub

    <Fact>
    Public Sub Etiquetas_de_duas_lojas_saem_cada_uma_no_seu_layout()
        ' Registration, label type chosen, report class and the store's de/por wording (Impressao.gerar_tabela_etiquetas).
        ' The A4 sheet (type 1) is started at its third label: two blank labels come first.
        S.Executar("dalrenix", "insert into etiquetas (codigo,descricao,ativo,outras) values (1,'A4 3X7',1,1)")
        For Each loja In {Tuple.Create(2073730, 2, "rptEtiquetaBloco30x95", "de R$ ", "por R$ "), Tuple.Create(2054000, 28, "rptZalbemex1", "DE R$ ", "POR R$ "), Tuple.Create(2073730, 1, "rptEtiquetaA4x3x7", "de R$ ", "por R$ ")}
            L.Retaguarda(loja.Item1)
            Dim f = Iniciar(loja.Item1)
            ' Gerencial › Impressão › Etiquetas de Produtos: the store's layout chosen.
            Imprimir(loja.Item2)
            chamar_formulario(20, 60)
            Dim etiquetas = Impresso(loja.Item3)
            For Each t In {"LJ7", "AURORA 220", "SOLARIS", loja.Item4 & Format(120, "n2"), loja.Item5 & Format(89.9, "n2")}
                Assert.Contains(t, etiquetas)
            Next
            Assert.Equal(2, Split(etiquetas, "AURORA 220").Length - 1)
            ' A blank label prints only its empty code's bar code.
            Assert.Equal(If(loja.Item2 = 1, 2, 0), Split(etiquetas, "0000000000000").Length - 1)
            Assert.Equal("Confirma impressão de 2 etiquetas ?", Avisos.Last())
            f.Dispose()
        Next
        ' Gerencial › Impressão › Outras Etiquetas › Vitrine: the same labels from the "outras" list on the A4 sheet, started at its third label.
        Iniciar(2073730)
        Imprimir(1)
        chamar_formulario(20, 70, 1)
        Assert.Equal(2, Split(Impresso("rptEtiquetaA4x3x7"), "34/39").Length - 1)
        ' Two blank labels come first: of the sheet's first row only its third label is printed on.
        Using p As New Drawing.Bitmap(Directory.GetFiles(Path.Combine(S.Pasta, "Relatorios"), "rptEtiquetaA4x3x7_*_p1.png").Max())
            Assert.Equal({False, False, True}, {0, 1, 2}.Select(Function(c) Enumerable.Range(c * p.Width \ 3, p.Width \ 3).Any(Function(x) Enumerable.Range(0, p.Height \ 7).Any(Function(y) p.GetPixel(x, y).R < 128))))
        End Using
    End Sub

    ' Caixa › Fechar Venda: order 501 (89,80) paid 50,00 by card, then 50,00 handed over in cash (change 10,20).
    Private Shared Sub FecharVenda501()
        AoAbrir(Of frmFecharVenda)(Sub(v)
                                       EscolherPedido(501)
                                       v.cmdPedido.PerformClick()
                                       AoAbrir(Of frmEscolherFormaPagto)(Sub(e)
                                                                             e.cmdCredito.PerformClick()
                                                                             e.calValor.Value = 50
                                                                             e.cmdReceber.PerformClick()
                                                                             AoAbrir(Of frmEscolherFormaPagto)(Sub(d)
                                                                                                                   d.cmdTroco.PerformClick()
                                                                                                                   d.calTroco.Value = 50
                                                                                                                   d.cmdConfirmaTroco.PerformClick()
                                                                                                               End Sub)
                                                                         End Sub)
                                       v.cmdReceber.PerformClick()
                                       AoAbrir(Of frmCPF)(Sub(c)
                                                              Clicar(c, c.tilSemCPF)
                                                              Clicar(c, c.tilConfirma)
                                                          End Sub)
                                       v.cmdReceber.PerformClick()
                                       v.cmdSair.PerformClick()
                                   End Sub)
        chamar_formulario(10, 10)
    End Sub

    <Fact>
    Public Sub Fechar_Venda_com_cartao_e_dinheiro_com_troco_emite_a_NFCe_grava_a_venda_e_imprime_o_DANFCE()
        L.Retaguarda(Registro)
        Iniciar(Registro)
        FecharVenda501()
        Assert.True(2 = CInt(S.Tabela("dalrenix", "select cod_status from pedido_cabec where codigo=501").Rows(0)(0)), String.Join(" | ", Avisos))
        Dim venda = S.Tabela("dalrenix", "select * from venda_cabec where cod_pedido=501").Rows(0)
        ' The access key is made from the note: UF 35, year and month, CNPJ, model 65, series 1, number 123, normal emission.
        Dim chave As String = venda("sat_chaveacesso")
        Assert.Matches("^35" & Today.ToString("yyMM") & "11222333000181650010000001231\d{9}$", chave)
        Assert.Equal(1, S.Tabela("dalrenix", "select * from venda_item where cod_venda=@p0", venda("codigo")).Rows.Count)
        Assert.Equal({"1 " & Format(39.8, "n2"), "5 " & Format(50, "n2")}, S.Tabela("dalrenix", "select cod_vendapagto,valor from venda_financeiro where cod_venda=@p0 order by cod_vendapagto", venda("codigo")).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & Format(r(1), "n2")))
        Assert.Equal(1, S.Tabela("dalrenix", "select * from venda_fila where tiporegistro=3 and chave=@p0", venda("codigo")).Rows.Count)
        Dim protocolo = Text.RegularExpressions.Regex.Match(venda("xmlsat"), "<nProt>(\d+)</nProt>").Groups(1).Value
        Dim danfce = Impresso("rptNFCe")
        For Each t In {"MODAS CENTRO LTDA", "AURORA 220", "NFC-e nº 123 Série 1", "Protocolo de Autorização Nº " & protocolo, Mid(chave, 1, 4) & " " & Mid(chave, 5, 4), Format(89.8, "n2")}
            Assert.Contains(t, danfce)
        Next
        ' The same sale of a model with a federal rate and no state rate: the tax estimate takes 18% for the state and note 124 is authorised.
        S.Executar("dalrenix", "update pedido_cabec set cod_status=1 where codigo=501")
        S.Executar("dalrenix", "update modelo set iestadual=null where codigo=10")
        FecharVenda501()
        S.Executar("dalrenix", "update modelo set iestadual=18 where codigo=10")
        Assert.Matches("^35\d{4}11222333000181650010000001241", S.Tabela("dalrenix", "select sat_chaveacesso from venda_cabec where cod_pedido=501 order by codigo desc").Rows(0)(0).ToString())
        ' The same order for home delivery (cod_pedidomp, no freight) loads with its edit and customer buttons off.
        S.Executar("dalrenix", "update pedido_cabec set cod_status=1,cod_pedidomp=7 where codigo=501")
        S.Executar("DB" & Registro, "insert into mp_fretepedidointerno (faixainicio,faixafinal,valorfrete) values (0,1000,0)")
        Dim estado As Boolean() = Nothing
        AoAbrir(Of frmFecharVenda)(Sub(v)
                                       estado = {v.carrega_pedido(501), v.cmdEditarPedido.Enabled, v.fraCliente.CustomHeaderButtons(0).Properties.Visible}
                                       v.cmdSair.PerformClick()
                                   End Sub)
        chamar_formulario(10, 10)
        S.Executar("dalrenix", "update pedido_cabec set cod_pedidomp=0 where codigo=501")
        Assert.Equal({True, False, False}, estado)
    End Sub

    <Fact>
    Public Sub Cancelar_a_venda_no_Movimento_do_Caixa_cancela_a_NFCe_e_reabre_o_pedido()
        L.Retaguarda(Registro)
        S.Executar("DB" & Registro, "delete from loja where codigo=3")
        S.Executar("DB" & Registro, "insert into loja (codigo,fantasia,ativo,dias_cancelamento) values (3,'MODAS CENTRO',1,1)")
        Iniciar(Registro)
        ' Today's sale of order 501 with its authorised NFC-e, as Fechar Venda writes it.
        Dim chave = "35" & Today.ToString("yyMM") & "11222333000181650010000001241123456786"
        S.Executar("dalrenix", "insert into venda_cabec (codigo,cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,cliente,data,hora,vldesconto,vlliquido,tiposn,cod_status,chaveretaguarda,sat_chaveacesso,cod_pedidomp,cnpjemissor,nfcenumero,nfceserie) values (90,1,0,5,4,501,@p0,'CX1','ANA PAULA',@p1,'10:20:00',10,89.8,0,2,0,@p2,0,'11222333000181',124,1)", stLoja.codigocaixa, Today, chave)
        S.Executar("dalrenix", "update pedido_cabec set cod_status=2 where codigo=501")
        ' Caixa › Movimento do Caixa: the manager cancels the sale (Cancelar Operação).
        AoAbrir(Of frmMovimentoFinanceiro)(Sub(m)
                                               m.GridView1.FocusedRowHandle = Enumerable.Range(0, m.GridView1.RowCount).First(Function(r) m.GridView1.GetRowCellValue(r, "codigo") = 90)
                                               AoAbrir(Of frmTecladoVirtual)(Sub(t)
                                                                                 t.LookUpEdit1.EditValue = 12
                                                                                 t.txtSenha.Text = "4711"
                                                                                 t.cmdConfirma.PerformClick()
                                                                             End Sub)
                                               m.BarButtonItem14.PerformClick()
                                               m.BarButtonItem12.PerformClick()
                                           End Sub)
        chamar_formulario(10, 120)
        Dim venda = S.Tabela("dalrenix", "select * from venda_cabec where codigo=90").Rows(0)
        Assert.True(3 = CInt(venda("cod_status")), String.Join(" | ", Avisos))
        Assert.Equal(chave, venda("sat_chaveacessocancela"))
        Assert.Contains("<chNFe>" & chave & "</chNFe>", venda("xmlsatcancela").ToString())
        Assert.Contains("<cStat>135</cStat>", venda("xmlsatcancela").ToString())
        Assert.True(1 = CInt(S.Tabela("dalrenix", "select cod_status from pedido_cabec where codigo=501").Rows(0)(0)))
        Assert.Equal(1, S.Tabela("dalrenix", "select * from venda_fila where tiporegistro=4 and chave=90").Rows.Count)
    End Sub

    ' The address the NFC-e internet check opens: the setting urlVerificaInternet, changed where Mono keeps this process's configuration.
    Private Shared Sub EnderecoVerificacao(url As String)
        Dim sistema = GetType(Configuration.ConfigurationManager).GetField("configSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim cfg As Configuration.Configuration = sistema.GetType().GetProperty("Configuration", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(sistema)
        cfg.AppSettings.Settings("urlVerificaInternet").Value = url
    End Sub

    <Fact>
    Public Sub NFCe_off_line_volta_on_line_pelo_relogio_so_quando_o_endereco_da_verificacao_responde()
        L.Retaguarda(Registro)
        Dim f = Iniciar(Registro), original = Configuration.ConfigurationManager.AppSettings("urlVerificaInternet")
        Dim online As New List(Of Boolean), ticks = 0
        AddHandler f.TimerNFCeRetornaOnLine.Tick, Sub() ticks += 1
        ' Off line for an hour; a tick of the return-on-line timer with nothing answering, then with the data centre answering.
        For Each url In {"http://127.0.0.1:1/", "http://127.0.0.1:" & (S.Porta + 1) & "/LordaNor/ServiceNV.asmx"}
            S.Executar("dalrenix", "update loja set NFCeOffLine=1,NFCeOffLineInicio=@p0", Now.AddHours(-1))
            EnderecoVerificacao(url)
            ticks = 0
            f.TimerNFCeRetornaOnLine.Interval = 10
            f.TimerNFCeRetornaOnLine.Start()
            Do While ticks = 0
                Application.DoEvents()
            Loop
            f.TimerNFCeRetornaOnLine.Stop()
            online.Add(Not AtualizarVersaoNFCe.verificar_se_offline())
        Next
        EnderecoVerificacao(original)
        Assert.Equal({False, True}, online)
    End Sub

    <Fact>
    Public Sub Pagamento_da_Fatura_recusado_sem_cartao_configurado_abre_de_novo_quando_a_retaguarda_o_configura()
        L.Retaguarda(Registro)
        S.Executar("DB" & Registro, "delete from rpe_parametros")
        Iniciar(Registro, "S")
        ' Cartão › Pagamento da Fatura: refused in its Load while head office has no card parameters.
        chamar_formulario(10, 66, 3)
        Assert.Contains("Cartão não configurado.", Avisos)
        ' Once head office has them, the same menu item in the same run opens the form again, and it stays open.
        S.Executar("DB" & Registro, "insert into rpe_parametros (dns,rpe_u,rpe_p,rpe_b) values ('http://127.0.0.1:8732/','loja','rpe123','')")
        Dim aberto As String = Nothing
        AoAbrir(Of frmAdmTEFVelmerex)(Sub(a) Depois(Sub()
                                                        aberto = a.Text & If(a.Visible, "", " fechado")
                                                        a.SimpleButton2.PerformClick()
                                                    End Sub))
        chamar_formulario(10, 66, 3)
        Assert.Equal("Pagamento de Fatura do Cartão", aberto)
    End Sub

    <Fact>
    Public Sub Cartao_pelo_TEF_aprovado_no_SiTef_grava_o_NSU_imprime_o_comprovante_e_o_menu_do_SiTef_o_cancela()
        Iniciar(Registro, "S")
        ' Caixa › Outras Operações › Recebimento of 50,00 paid by credit card through TEF (SiTef), then saved.
        AoAbrir(Of frmOperacoesCaixaTipo)(Sub(t) Clicar(t, t.til2))
        AoAbrir(Of frmOperacoesCaixa)(Sub(o)
                                          o.CalcEdit1.Value = 50
                                          o.TextEdit1.Text = "REFORCO DE CAIXA"
                                          AoAbrir(Of frmEscolherFormaPagto)(Sub(e)
                                                                                AoAbrir(Of frmTEFValoresVelmerex)(Sub(t)
                                                                                                                      t.optDC.EditValue = "C"
                                                                                                                      t.cmdConfirma.PerformClick()
                                                                                                                      If Not t.IsDisposed Then t.SimpleButton1.PerformClick()
                                                                                                                  End Sub)
                                                                                e.cmdTEF.PerformClick()
                                                                                If Not e.IsDisposed Then e.cmdSair.PerformClick()
                                                                            End Sub)
                                          o.SimpleButton2.PerformClick()
                                          o.cmdConfirma.PerformClick()
                                          o.SimpleButton6.PerformClick()
                                      End Sub)
        chamar_formulario(10, 40)
        Dim pago = S.Tabela("dalrenix", "select f.valor, f.NSU, f.TEF, f.codbandeira, f.cod_vendapagto from venda_financeiro f join venda_cabec c on c.codigo=f.cod_venda where c.obs='REFORCO DE CAIXA'")
        Assert.True(1 = pago.Rows.Count, String.Join(" | ", Avisos))
        Dim nsu = pago.Rows(0)("NSU").ToString()
        Assert.Matches("^[0-9]{6}$", nsu)
        Assert.Equal({Format(50, "n2"), "True", "00001", "5"}, {Format(pago.Rows(0)("valor"), "n2"), CBool(pago.Rows(0)("TEF")).ToString(), pago.Rows(0)("codbandeira").ToString(), pago.Rows(0)("cod_vendapagto").ToString()})
        ' The store's copy of the SiTef receipt (the customer's is printed first).
        Dim via = Impresso("rptTEFComprovante")
        For Each t In {"VIA ESTABELECIMENTO", "CREDITO", "VALOR R$ 50,00", "NSU " & nsu, Format(Today, "dd/MM/yyyy"), "TRANSACAO APROVADA"}
            Assert.Contains(t, via)
        Next
        ' Ferramentas › TEF: SiTef's administrative menu cancels that payment by its NSU.
        Dim vias = Function() Directory.GetFiles(Path.Combine(S.Pasta, "Relatorios"), "rptTEFComprovante_*.txt").OrderBy(Function(x) x).ToList()
        Dim antes = vias().Count
        Dim opcoes As String = Nothing
        AoAbrir(Of frmAdmTEFVelmerex)(Sub(a)
                                          AoAbrir(Of frmTEF_Opcoes)(Sub(m)
                                                                        opcoes = String.Join(";", m.optTEF.Properties.Items.Cast(Of DevExpress.XtraEditors.Controls.RadioGroupItem)().Select(Function(i) i.Description))
                                                                        m.optTEF.EditValue = 2
                                                                        AoAbrir(Of frmTEF_Valores)(Sub(v)
                                                                                                       v.txtValor.Text = nsu
                                                                                                       v.cmdConfirma.PerformClick()
                                                                                                   End Sub)
                                                                        m.cmdConfirma.PerformClick()
                                                                    End Sub)
                                          a.cmdOpcoes.PerformClick()
                                          a.SimpleButton2.PerformClick()
                                      End Sub)
        chamar_formulario(10, 92)
        Assert.Contains("Cancelamento", opcoes)
        ' Each receipt once: the customer's, then the store's.
        Assert.Equal({"VIA CLIENTE", "VIA ESTABELECIMENTO"}, vias().Skip(antes).Select(Function(x) If(File.ReadAllText(x).Contains("VIA CLIENTE"), "VIA CLIENTE", "VIA ESTABELECIMENTO")))
        via = Impresso("rptTEFComprovante")
        For Each t In {"VIA ESTABELECIMENTO", "CANCELAMENTO", "VALOR R$ 50,00", "NSU " & nsu, "TRANSACAO CANCELADA"}
            Assert.Contains(t, via)
        Next
    End Sub
End Class
