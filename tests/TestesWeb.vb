' 001's tasks that reach outside web services (CEP, message gateways, RPE card API, head office in web access mode)
' and the head-office database script, through the program's own forms and WebServiceLocal functions.
Imports System.IO
Imports DalreNix

' The store database, the head-office database DB<registro> made from Sql/retaguarda.sql, and the web-API stand-in
' on the App.config's port 8732 (tests/run's own when it gives its messages log in WEBAPIS_LOG).
Public Class Retaguarda
    Implements IDisposable
    Public Const Registro As Integer = 1000640, Banco As String = "DB1000640"
    Public ReadOnly L As New BancoDaLoja(), S As Servidores = L.S, Log As String = Environment.GetEnvironmentVariable("WEBAPIS_LOG")
    Private ReadOnly _apis As Process
    ' The head-office rows the customer register reads: its settings and the first row of each list.
    Public Shared ReadOnly CadastroDeClientes As String() = {"a_sexo (descricao) values ('FEMININO')", "a_ecivil (descricao) values ('SOLTEIRO')",
                       "clientes_configura (codsexo,codecivil,nascimento,diames,codgrupo1,codgrupo2,fonecelular,foneres,fonecom,email,endereco,obs,descricaogrupo1,descricaogrupo2) values ('N','N','N','N','N','N','S','N','N','N','S','N','','')",
                       "clientes_grupo1 (descricao) values ('GERAL')", "clientes_grupo2 (descricao) values ('GERAL')", "a_estado (sigla) values ('SP')"}

    Public Sub New()
        S.CriarRetaguarda(Banco)
        ' The head office's stores (codes 1 and 2) and the customer register's settings and lists.
        For Each c In {"loja (fantasia,ativo,siglaloja,usaestoquemp) values ('CENTRO',1,'CEN',0)", "loja (fantasia,ativo,siglaloja,usaestoquemp) values ('NORTE',1,'NOR',0)"}.Concat(CadastroDeClientes).Concat({"a_estado (sigla) values ('RJ')"})
            S.Executar(Banco, "insert into " & c)
        Next
        If String.IsNullOrEmpty(Log) Then
            Log = Path.Combine(S.Pasta, "mensagens.log")
            _apis = Process.Start(New ProcessStartInfo("mono", Path.Combine(Servidores.Raiz, "stubs/WebApis/bin/Debug/net48/WebApis.exe") & " 8732 " & Path.Combine(Servidores.Raiz, "run/rpe.json") & " " & Log) With {.UseShellExecute = False})
            For i = 1 To 50
                Threading.Thread.Sleep(200)
                If _apis.HasExited Then Throw New InvalidOperationException("WebApis could not listen on port 8732 (busy?)")
                Try
                    Using c As New Net.Sockets.TcpClient("127.0.0.1", 8732)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                End Try
            Next
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            _apis?.Kill()
        Catch ex As Exception
        End Try
        L.Dispose()
    End Sub
End Class

Public Class TestesWeb
    Implements IClassFixture(Of Retaguarda)
    Private ReadOnly R As Retaguarda, S As Servidores

    Public Sub New(r As Retaguarda)
        Me.R = r
        S = r.S
        Directory.SetCurrentDirectory(S.Pasta)
    End Sub

    ' The globals frmIncial's Load leaves for a store (code 1, a till) reaching head office by tipo ("D" direct, "W" web).
    Private Sub Loja(tipo As String)
        VariaveisPublicas.cnLoja.ConnectionString = S.Conexao("dalrenix")
        VariaveisPublicas.cnTransmissao.ConnectionString = S.Conexao("dalrenix")
        VariaveisPublicas.wc_ipDataCenter = "127.0.0.1:" & (S.Porta + 1)
        VariaveisPublicas.wc_cnWeb = "http://" & VariaveisPublicas.wc_ipDataCenter & "/LordaNor/ServiceNV.asmx"
        VariaveisPublicas.wc_cnWebVelmerex = "http://" & VariaveisPublicas.wc_ipDataCenter & "/AdmLordaNor/AdmServiceNV.asmx"
        VariaveisPublicas.wc_cnWebDNE = "http://" & VariaveisPublicas.wc_ipDataCenter & "/dne/Service.asmx"
        VariaveisPublicas.wc_cnDireta = S.Conexao(Retaguarda.Banco)
        VariaveisPublicas.wc_tipoacesso = tipo
        VariaveisPublicas.wn_registrocliente = Retaguarda.Registro
        VariaveisPublicas.wn_wregcliente = Retaguarda.Registro + 1357924
        VariaveisPublicas.stLoja.codigo = 1
        VariaveisPublicas.stLoja.tipoestacao = 4
        Global.My.MyProject.Forms.frmIncial.dsInicial = RotinasDados.carrega_tabelas_form_inicial("")
    End Sub

    ' A registered customer with her mobile; returns her code.
    Private Function Cliente(cpf As String, nome As String) As Integer
        S.Executar(Retaguarda.Banco, "insert into clientes (nome,codpessoa,cpf,cnpj,codsexo,codecivil,codgrupo1,codgrupo2,diames,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado," &
                   "fonecelular,foneres,fonecom,email,obs,datacadastro,cod_lojacadastro,exclusaoLGPD) values (@p0,1,@p1,'',1,1,1,1,'','01310-100','AVENIDA','PAULISTA','1000','','BELA VISTA','SAO PAULO','SP'," &
                   "'(11) 98888-7777','','','','',@p2,1,0)", nome, cpf, Today)
        Return S.Tabela(Retaguarda.Banco, "select codigo from clientes where cpf=@p0", cpf).Rows(0)(0)
    End Function

    <Fact>
    Public Sub Cadastro_de_cliente_busca_o_CEP_preenche_o_endereco_e_o_grava()
        Loja("W")
        Dim avisos As New List(Of String), endereco As String() = Nothing, lido As String() = Nothing
        Dim aviso = Sub() AoAbrir(Of frmMensagem)(Sub(m)
                                                      avisos.Add(m.LabelControl1.Text)
                                                      m.SimpleButton1.PerformClick()
                                                  End Sub)
        AoAbrir(Of frmCadastroCliente)(Sub(c)
                                           c.txtCPF.Text = "347.066.048-42"
                                           c.cmdAvancar.PerformClick()
                                           ' An unknown CEP is told; a known one fills the address.
                                           aviso()
                                           c.txtCEP.Text = "99999-999"
                                           c.SimpleButton7.PerformClick()
                                           c.txtCEP.Text = "01310-100"
                                           c.SimpleButton7.PerformClick()
                                           endereco = {c.cmbTipoLogradouro.Text, c.txtLogradouro.Text, c.txtBairro.Text, c.txtCidade.Text, CStr(c.cmbEstado.EditValue)}
                                           c.txtNome.Text = "CARLOS ALVES"
                                           c.txtNumero.Text = "1500"
                                           aviso()
                                           Clicar(c, c.navAtualizar)
                                           c.Dispose()
                                       End Sub)
        chamada_formularios.chamar_formulario(0, 30)
        ' Opened again, the customer comes back with that address.
        AoAbrir(Of frmCadastroCliente)(Sub(c)
                                           c.txtCPF.Text = "347.066.048-42"
                                           c.cmdAvancar.PerformClick()
                                           lido = {c.txtNome.Text, c.txtCEP.Text, c.cmbTipoLogradouro.Text, c.txtLogradouro.Text, c.txtNumero.Text, c.txtBairro.Text, c.txtCidade.Text, CStr(c.cmbEstado.EditValue)}
                                           c.Dispose()
                                       End Sub)
        chamada_formularios.chamar_formulario(0, 30)
        ' Erased under LGPD (as the erasure dialog calls head office), the CPF typed again is refused.
        Dim ws As New webLordaNor.ServiceNVSoapClient
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
        ws.excluir_cliente_LGPD(VariaveisPublicas.wn_wregcliente, S.Tabela(Retaguarda.Banco, "select codigo from clientes where cpf='347.066.048-42'").Rows(0)(0), "347.066.048-42 - EXCLUSÃO LGPD")
        AoAbrir(Of frmCadastroCliente)(Sub(c)
                                           c.txtCPF.Text = "347.066.048-42"
                                           aviso()
                                           c.cmdAvancar.PerformClick()
                                           c.Dispose()
                                       End Sub)
        chamada_formularios.chamar_formulario(0, 30)
        Assert.Equal({"AVENIDA", "PAULISTA", "BELA VISTA", "SÃO PAULO", "SP"}, endereco)
        Assert.Equal({"CEP não encontrado.", "Cadastro efetuado com sucesso.", "Cliente solicitou exclusão de acordo com a LGPD."}, avisos)
        Assert.Equal({"CARLOS ALVES", "01310-100", "AVENIDA", "PAULISTA", "1500", "BELA VISTA", "SÃO PAULO", "SP"}, lido)
    End Sub

    <Fact>
    Public Sub Cashback_do_cliente_e_enviado_por_WhatsApp_com_o_texto_do_programa_e_por_SMS_sem_WhatsApp()
        Loja("W")
        Dim cod = Cliente("111.444.777-35", "JOANA PEREIRA LIMA")
        S.Executar(Retaguarda.Banco, "update cb_parametros set canalpadrao=2,diasvencidoreativa=0,liberausomesmodia=1,usuario='LOJA',senha='TOKEN-Z',enviosmslocal=1")
        S.Executar(Retaguarda.Banco, "update parametros set sms_api=1")
        S.Executar(Retaguarda.Banco, "insert into cb_wa (apikey,fonekey) values ('KEY-WA','5511955554444')")
        S.Executar(Retaguarda.Banco, "update loja set cod_wa=(select max(codigo) from cb_wa)")
        S.Executar(Retaguarda.Banco, "insert into cb_tipomensagem (texto) values ('Ola CBNOME, seu cashback de R$ CBVALOR vale ate CBVALIDADE. Use o codigo CBCODIGO.')")
        Dim msg As Integer = S.Tabela(Retaguarda.Banco, "select max(codigo) from cb_tipomensagem").Rows(0)(0), validade = Today.AddDays(30)
        S.Executar(Retaguarda.Banco, "insert into cb_cabec (cod_tipo,codigocb,celatual,vlemissao,dtvalidade,dtemissao,cod_tipomsg,percentualmincabec,cod_cliente,cod_status) values (1,'CB7781','(11) 98888-7777',25.5,@p0,@p1,@p2,100,@p3,1)",
                   validade, Today, msg, cod)
        Dim avisos As New List(Of String), linhas = If(File.Exists(R.Log), File.ReadAllLines(R.Log).Length, 0)
        AoAbrir(Of frmCadastroCliente)(Sub(c)
                                           c.txtCPF.Text = "111.444.777-35"
                                           c.cmdAvancar.PerformClick()
                                           For Each item In {"navSMS", "navNAOTEMWA"}
                                               AoAbrir(Of frmCB_Exibir)(Sub(e)
                                                                            AoAbrir(Of frmConfirma)(Sub(m) m.cmdSim.PerformClick())
                                                                            AoAbrir(Of frmMensagem)(Sub(m)
                                                                                                        avisos.Add(m.LabelControl1.Text)
                                                                                                        m.SimpleButton1.PerformClick()
                                                                                                    End Sub)
                                                                            Clicar(e, If(item = "navSMS", e.navSMS, e.navNAOTEMWA))
                                                                        End Sub)
                                               c.cmdCashback.PerformClick()
                                           Next
                                           c.Dispose()
                                       End Sub)
        chamada_formularios.chamar_formulario(0, 30)
        Assert.Equal({"Mensagem enviada com sucesso!", "Mensagem enviada com sucesso!"}, avisos)
        Dim enviadas = File.ReadAllLines(R.Log).Skip(linhas).Select(Function(l) Newtonsoft.Json.Linq.JObject.Parse(l)).Select(Function(j) {CStr(j("servico")), CStr(j("de")), CStr(j("para")), CStr(j("texto"))}).ToList()
        Assert.Equal({"whatsgw", "5511955554444", "5511988887777", "Ola JOANA, seu cashback de R$ " & Format(25.5, "n2") & " vale ate " & validade.ToString("dd'/'MM'/'yy") & ". Use o codigo CB7781."},
                     enviadas(0))
        Assert.Equal({"zenvia", "LOJA", "5511988887777", "CODIGO DE RESGATE: CB7781"}, enviadas(1))
        ' Each send is recorded at head office.
        Assert.Equal(2, S.Tabela(Retaguarda.Banco, "select * from cb_mensagem where cod_cabec=(select codigo from cb_cabec where codigocb='CB7781')").Rows.Count)
        ' A message with quotes and a line break reaches WhatsApp as written.
        Assert.Equal("000", WhatsGW.enviar_whatsapp_gwapi("KEY-WA", "5511955554444", "(11) 98888-7777", "Ola JOANA," & vbLf & "use o codigo ""CB7781""."))
        Assert.Equal("Ola JOANA," & vbLf & "use o codigo ""CB7781"".", CStr(Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllLines(R.Log).Last())("texto")))
        ' The purchase that uses the whole cashback, on the register and at the till: 15,10 at 10% is exactly 151,00.
        Using c As New frmCadastroCliente, v As New frmFecharVenda
            Assert.Equal({151.0F, 151.0F}, {c.retorna_valor_minimo_compra_cashback(10, 15.1), v.retorna_valor_minimo_compra_cashback(10, 15.1)})
        End Using
    End Sub

    <Fact>
    Public Sub Fatura_e_limite_do_cartao_RPE_pelo_CPF()
        Loja("W")
        S.Executar(Retaguarda.Banco, "delete from rpe_parametros")
        S.Executar(Retaguarda.Banco, "insert into rpe_parametros (dns,rpe_u,rpe_p,rpe_b) values ('http://127.0.0.1:8732/','loja','rpe123','Basic bG9qYTpycGUxMjM=')")
        S.Executar(Retaguarda.Banco, "insert into rpe_parcelamento (cod_loja,qtdparcelas,cod_rpe) values (1,1,1)")
        Dim avisos As New List(Of String), tela As String() = Nothing
        AoAbrir(Of frmRPE_Fatura)(Sub(f)
                                      ' A CPF with no card is told by the API's message.
                                      AoAbrir(Of frmMensagem)(Sub(m)
                                                                  avisos.Add(m.LabelControl1.Text)
                                                                  m.SimpleButton1.PerformClick()
                                                              End Sub)
                                      f.txtCPF.Text = "111.444.777-35"
                                      f.cmdAvancar.PerformClick()
                                      f.txtCPF.Text = "529.982.247-25"
                                      f.cmdAvancar.PerformClick()
                                      tela = {f.lblCliente.Text, f.lblVenceFechada.Text, f.lblValorFechada.Text, f.lblVenceFutura.Text, f.lblValorFutura.Text, f.lblLimite.Text, f.lblDisponivel.Text, f.lblDevedor.Text}
                                      f.SimpleButton2.PerformClick()
                                  End Sub)
        chamada_formularios.chamar_formulario(10, 66, 1)
        Assert.Equal({"Nenhum cartão encontrado para o CPF informado."}, avisos)
        ' run/rpe.json's holder: closed invoice 250.35, next 120.00, future instalments 80.50, limit 1500.00.
        Assert.Equal({"MARIA DA SILVA", Format(#6/10/2024#, "d"), Format(250.35, "n2"), Format(#7/10/2024#, "d"), Format(120, "n2"), Format(1500, "n2"), Format(1049.15, "n2"), Format(450.85, "n2")}, tela)
    End Sub

    <Fact>
    Public Sub Receber_mercadoria_com_pedido_e_lancar_a_nota_do_recebimento()
        Loja("D")
        VariaveisPublicas.stLoja.usar_codigo_EAN = "N"
        S.Executar("dalrenix", "insert into loja (siglaloja,fantasia) values ('CEN','CENTRO')")
        S.Executar("dalrenix", "update parametros set pausa_comunicacao='N'")
        ' Head office: an approved purchase order 7001 of five jackets, to be received.
        Dim tam = Novo("tamanho", "descricao,ordem", "GG", 4), marca = Novo("marca", "descricao,cnpj", "ATLAS", "11.222.333/0001-81")
        Dim modelo = Novo("modelo", "descricao,cod_marca,cod_genero,cod_categoria,cod_unidade,ativo,ncm,picmscompra", "JAQUETA", marca, Novo("genero", "descricao", "MASCULINO"), Novo("categoria", "descricao", "CASACOS"), 1, 1, "62034200", 0)
        Dim cor = Novo("modelo_cor", "cor_aux,cod_modelo,precovenda,precovendainicial,precoparcelado,precocusto", "VERDE", modelo, 199.9, 199.9, 0, 80)
        Dim produto = Novo("produto", "codbarras,cod_modelocor,cod_tamanho,codproprio,codEAN", "7893000000015", cor, tam, "", "7893000000015")
        Dim fornecedor = Novo("fornecedor", "fantasia,razao,indefinido,usarpedcompra", "ATLAS", "ATLAS MODA LTDA", 0, True)
        Dim pedido = Novo("pedcompra", "cod_fornecedor,codigopedido,dtemissao,dtentrega,cod_status,cod_statusrecebe,qtde,recebido,saldo", fornecedor, "7001", Today, Today, 1, 2, 5, 0, 5)
        Novo("pedcompra_item", "cod_pedcompra,cod_loja,cod_modelo,cod_modelocor,cod_produto,qtde,recebido,saldo,precocusto,precovenda,precocompraparcelado", pedido, 1, modelo, cor, produto, 5, 0, 5, 80, 199.9, 0)
        Dim avisos As New List(Of String), notas = -1, xml = -1
        Dim respostas = Responder(avisos)
        ' Caixa › Receber Mercadoria › com pedido: the order found by its number, all of it received with invoice 5678.
        AoAbrir(Of frmTipoRecebimento2)(Sub(t) t.cmdReceberPedido.PerformClick())
        AoAbrir(Of frmPedidos)(Sub(p)
                                   p.txtpedido.Text = "7001"
                                   p.cmdBuscaNumero.PerformClick()
                                   AoAbrir(Of frmReceber)(Sub(r)
                                                              ' The invoice's XML lists 2 jackets: its key validated twice counts them once.
                                                              stRepositorio.chaveacessonfe = "35" & Today.ToString("yyMM") & "11222333000181550010000056781000056785"
                                                              r.txtChaveAcesso.Text = stRepositorio.chaveacessonfe
                                                              VariaveisPublicas.tbProdutosXML = New DataTable
                                                              VariaveisPublicas.tbProdutosXML.Columns.Add("cEAN")
                                                              VariaveisPublicas.tbProdutosXML.Columns.Add("qCom", GetType(Integer))
                                                              VariaveisPublicas.tbProdutosXML.Rows.Add("7893000000015", 2)
                                                              r.validar_chaveacesso()
                                                              r.validar_chaveacesso()
                                                              xml = r.dsReceber.Tables("pedcompra_receber").Rows(0)("receber")
                                                              VariaveisPublicas.tbProdutosXML = New DataTable
                                                              r.cmdReceberTudo.PerformClick()
                                                              AoAbrir(Of frmReceberDetalhes)(Sub(d)
                                                                                                 d.txtNota.Text = "5678"
                                                                                                 d.CalcEdit1.Value = 999.5D
                                                                                                 d.DateEdit1.EditValue = Today
                                                                                                 Clicar(d, d.tilCConfirmar)
                                                                                             End Sub)
                                                              r.cmdEfetivar.PerformClick()
                                                          End Sub)
                                   p.cmdReceber.PerformClick()
                                   p.cmdSair.PerformClick()
                               End Sub)
        chamada_formularios.chamar_formulario(10, 130)
        ' Caixa › Lançar Nota Fiscal offers that receipt's invoice.
        AoAbrir(Of frmInformarNota)(Sub(n)
                                        n.txtNota.Text = "5678"
                                        n.cmdAvancar.PerformClick()
                                        notas = n.GridView1.RowCount
                                        n.SimpleButton1.PerformClick()
                                    End Sub)
        chamada_formularios.chamar_formulario(10, 140)
        respostas.Dispose()
        Assert.Equal({"Recebimento efetuado com sucesso."}, avisos)
        Assert.Equal(1, notas)
        Assert.Equal(2, xml)
    End Sub

    ' Inserts a head-office row and returns its code.
    Private Function Novo(tabela As String, colunas As String, ParamArray valores() As Object) As Integer
        S.Executar(Retaguarda.Banco, "insert into " & tabela & " (" & colunas & ") values (" & String.Join(",", valores.Select(Function(v, k) "@p" & k)) & ")", valores)
        Return S.Tabela(Retaguarda.Banco, "select max(codigo) from " & tabela).Rows(0)(0)
    End Function

    <Fact>
    Public Sub Consulta_de_estoque_em_acesso_web_mostra_cada_cor_por_loja_e_tamanho()
        Loja("W")
        VariaveisPublicas.stLoja.usar_codigo_proprio = "N"
        VariaveisPublicas.stLoja.usar_codigo_EAN = "N"
        VariaveisPublicas.stLoja.estoquetransferencia = False
        ' Head office: sizes P and M, a model in two colours, and stock in both stores.
        Dim norte = 2
        Dim p = Novo("tamanho", "descricao,ordem", "P", 1), m = Novo("tamanho", "descricao,ordem", "M", 2)
        Dim modelo = Novo("modelo", "descricao,cod_marca,cod_categoria,cod_unidade,ativo", "CAMISA POLO", 1, 1, 1, 1)
        Dim azul = Novo("modelo_cor", "cor_aux,cod_modelo,precovenda", "AZUL", modelo, 89.9), branco = Novo("modelo_cor", "cor_aux,cod_modelo,precovenda", "BRANCO", modelo, 89.9)
        Dim azulP = Novo("produto", "codbarras,cod_modelocor,cod_tamanho", "7891000000017", azul, p), azulM = Novo("produto", "codbarras,cod_modelocor,cod_tamanho", "7891000000024", azul, m)
        Dim brancoM = Novo("produto", "codbarras,cod_modelocor,cod_tamanho", "7891000000031", branco, m)
        For Each e In {({1, azulP, 3}), ({1, azulM, 5}), ({norte, brancoM, 2})}
            Novo("estoque", "cod_modelo,cod_loja,cod_produto,qtde", modelo, e(0), e(1), e(2))
        Next
        S.Executar(Retaguarda.Banco, "update parametros set estoque_geral=1")
        ' The store's copy of the product tables (as the download leaves them).
        For Each c In {"marca (codigo,descricao) values (1,'POLO')", "unidade (codigo,descricao) values (1,'UN')", "categoria (codigo,descricao) values (1,'CAMISA')",
                       "tamanho (codigo,descricao,ordem) values (@p0,'P',1)", "modelo (codigo,descricao,cod_marca,cod_categoria,cod_unidade,ativo) values (@p1,'CAMISA POLO',1,1,1,1)",
                       "modelo_cor (codigo,cod_modelo,cor_aux,precovenda,precovendainicial,precoanterior,precoatacado) values (@p2,@p1,'AZUL',89.9,89.9,0,0)",
                       "produto (codigo,cod_modelocor,cod_tamanho,codbarras,codproprio) values (@p3,@p2,@p0,'7891000000017','')"}
            S.Executar("dalrenix", "insert into " & c, p, modelo, azul, azulP)
        Next
        Dim estoque As DataTable = Nothing, titulo As String = Nothing
        AoAbrir(Of frmSolicitaCodigoProduto)(Sub(f)
                                                 f.txtProduto.Text = "7891000000017"
                                                 f.cmOk.PerformClick()
                                             End Sub)
        AoAbrir(Of frmEstoque)(Sub(f)
                                   titulo = f.LabelControl1.Text
                                   estoque = CType(f.GridControl1.DataSource, DataTable).Copy()
                                   Clicar(f, f.navSair)
                               End Sub)
        chamada_formularios.chamar_formulario(0, 10)
        Assert.Equal("CAMISA POLO", titulo)
        Assert.Equal({"AZUL CENTRO 3 5", "AZUL NORTE 0 0", "BRANCO CENTRO 0 0", "BRANCO NORTE 0 2"},
                     estoque.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("cor_aux") & " " & r("fantasia") & " " & r("COL" & p) & " " & r("COL" & m))).OrderBy(Function(x) x))
    End Sub

    ' The shape the head-office functions return when their SQL failed: no tables, no columns, vf/ok False, False, 0.
    Private Shared Function Falha(r As Object) As String
        If TypeOf r Is DataSet Then Return If(CType(r, DataSet).Tables.Count = 0, "no tables", Nothing)
        Dim t = TryCast(r, DataTable)
        If t IsNot Nothing AndAlso t.Columns.Count = 0 Then Return "no columns"
        For Each c In {"vf", "ok"}
            If t IsNot Nothing AndAlso t.Columns.Contains(c) AndAlso t.Rows.Count > 0 AndAlso Not CBool(t.Rows(0)(c)) Then Return c & " False " & If(t.Columns.Contains("mensagem"), t.Rows(0)("mensagem"), "")
        Next
        Return If(r Is Nothing OrElse r.Equals(False) OrElse r.Equals(0) OrElse (TypeOf r Is String AndAlso r <> ""), "returned " & If(r, "Nothing").ToString(), Nothing)
    End Function

    ' A one-row table of the given columns (typed by the values), as the forms send them.
    Private Shared Function Linha(colunas As String, ParamArray valores() As Object) As DataTable
        Dim t As New DataTable, nomes = colunas.Split(","c)
        For i = 0 To nomes.Length - 1
            t.Columns.Add(nomes(i), valores(i).GetType())
        Next
        t.Rows.Add(valores)
        Return t
    End Function

    <Fact>
    Public Sub Funcoes_da_retaguarda_dos_menus_rodam_no_banco_do_script_sem_erro_de_SQL()
        Loja("D")
        Dim reg = VariaveisPublicas.wn_wregcliente, erros As New List(Of String)
        Dim ok = Function(nome As String, r As Object) As Object
                     Dim f = Falha(r)
                     If f IsNot Nothing Then erros.Add(nome & ": " & f)
                     Return r
                 End Function
        ' A head office with a user, a product in stock, a supplier's purchase order and its invoice, a customer
        ' with cashback and a credit contract, and the settings rows these functions read.
        Dim norte = 2
        Dim usuario = Novo("usuario", "descricao,cod_tipo,cod_loja,ativo", "GERENTE", 50, 1, 1)
        For i = 1 To 30
            Novo("logs_tipo", "ativo", True)
        Next
        For Each d In {"ABERTA", "PENDENTE", "ENVIADA", "RECEBIDA"}
            Novo("transferencia_status", "descricao", d)
            Novo("valetrocastatus", "descricao", d)
        Next
        Novo("transferencia_origem", "descricao", "LOJA")
        Novo("transferencia_motorista", "descricao,ativo", "JOSE", 1)
        S.Executar(Retaguarda.Banco, "insert into valetrocaparametros (tipoperiodo,periodo) values (1,90)")
        Dim tam = Novo("tamanho", "descricao,ordem", "G", 3), marca = Novo("marca", "descricao,cnpj", "POLO", "12.345.678/0001-90")
        Dim modelo = Novo("modelo", "descricao,cod_marca,cod_categoria,cod_unidade,ativo,ncm", "BERMUDA", marca, 1, 1, 1, "62034200")
        Dim cor = Novo("modelo_cor", "cor_aux,cod_modelo,precovenda,precocusto", "PRETO", modelo, 79.9, 35)
        Dim produto = Novo("produto", "codbarras,cod_modelocor,cod_tamanho,codproprio,codEAN", "7892000000016", cor, tam, "", "")
        Novo("estoque", "cod_modelo,cod_loja,cod_produto,qtde", modelo, 1, produto, 10)
        Dim fornecedor = Novo("fornecedor", "fantasia,razao,indefinido,usarpedcompra", "POLO", "POLO CONFECCOES LTDA", 0, True)
        Dim pedido = Novo("pedcompra", "cod_fornecedor,codigopedido,dtemissao,dtentrega,cod_status,cod_statusrecebe,qtde,recebido,saldo", fornecedor, "5001", Today, Today, 1, 1, 12, 0, 12)
        Novo("pedcompra_item", "cod_pedcompra,cod_loja,cod_modelo,cod_modelocor,cod_produto,qtde,recebido,saldo,precocusto,precovenda", pedido, 1, modelo, cor, produto, 12, 0, 12, 35, 79.9)
        Dim chave = "35240612345678000190550010000012341000012345"
        Dim nfe = Novo("repositorio_nfe", "chaveacessonfe,numeronf,serienf,valornf,emissaonf,cnpj,valoricms,xped,vDesc,cod_status,razao", chave, 1234, "1", 420, Today, "12345678000190", 0, "5001", 0, 1, "POLO CONFECCOES LTDA")
        Novo("repositorio_nfe_prod", "cod_cabec,xPed,xProd,cean,ncm,qCom,vUnCom,cProd,uCom", nfe, "5001", "BERMUDA PRETO G", "7892000000016", "62034200", 12, 35, "B1", "UN")
        Dim recebe = Novo("pedcompra_recebecabec", "cod_pedcompra,cod_loja,data,numeronf,valornf,emissaonf,chaveacessonfe,usuario", pedido, 1, Today, 1234, 420, Today, chave, usuario)
        S.Executar(Retaguarda.Banco, "insert into pedcompra_recebeitens (cod_recebecabec,cod_produto,recebido,precocusto,precovenda) values (@p0,@p1,12,35,79.9)", recebe, produto)
        Dim cliente = Me.Cliente("529.982.247-25", "MARIA DA SILVA")
        Dim msg = Novo("cb_tipomensagem", "texto", "CBNOME CBVALOR")
        Dim cashback = Novo("cb_cabec", "cod_tipo,codigocb,celatual,vlemissao,dtvalidade,dtemissao,cod_tipomsg,percentualmincabec,cod_cliente,cod_status,cashbackreativado", 1, "CB9", "(11) 98888-7777", 10, Today.AddDays(-5), Today.AddDays(-40), msg, 100, cliente, 1, 0)
        S.Executar(Retaguarda.Banco, "update cb_parametros set diasvencidoreativa=30,percentualminreativado=50,validadediasreativado=15,liberausomesmodia=1")
        Dim plano = Novo("cred_planos", "descricao", "3X")
        Dim contrato = Novo("cred_contrato", "codplano,codstatus,codusuario,ncontrato,codcli,codloja,tipoacordo,dtemissao,qtdparcelas,vlcompra,vlentrada,vlsaldo,vltotal", plano, 1, usuario, "C-77", cliente, 1, 0, Today.AddMonths(-2), 3, 300, 0, 300, 300)
        Dim parcela = 0
        For n = 1 To 3
            parcela = Novo("cred_parcela", "codcontrato,nparcela,descrparcela,dtvencimento,valor,liberamulta,liberajuros,codstatus,protesto,valorprotesto,codloja", contrato, n, n & "/3", Today.AddMonths(n - 2), 100, False, False, 1, 0, 0, 1)
        Next
        Dim acordo = Novo("cred_contrato", "codplano,codstatus,codusuario,ncontrato,codcli,codloja,tipoacordo,dtemissao,qtdparcelas,vlcompra,vlentrada,vlsaldo,vltotal", plano, 1, usuario, "A-78", cliente, 1, 1, Today, 1, 100, 0, 100, 100)
        S.Executar(Retaguarda.Banco, "insert into cred_acordo (codparcela,codcontratonovo) values (@p0,@p1)", parcela, acordo)

        ' Stock look-up.
        ok("consultar_estoque", WebServiceLocal.consultar_estoque(reg, modelo))
        ok("consultar_estoque_transferencias", WebServiceLocal.consultar_estoque_transferencias(reg, modelo))
        ok("consultar_estoque_produto_loja", WebServiceLocal.consultar_estoque_produto_loja(reg, produto, 1))
        ' Transfers: a store-to-store transfer made, listed and received; a request from the other store shipped.
        ok("carregar_tabelas_basicas_transferencias_servidor", WebServiceLocal.carregar_tabelas_basicas_transferencias_servidor(reg))
        Dim itens = Linha("cod_produto,cod_modelo,transferir,conferido", produto, modelo, 2, 2)
        Dim transf As Integer = ok("efetivar_transferencia_servidor", WebServiceLocal.efetivar_transferencia_servidor(reg, "I", 0, usuario, 1, norte, itens))
        For Each tipo In {0, 1, 2, 3}
            ok("carregar_transferencias_servidor " & tipo, WebServiceLocal.carregar_transferencias_servidor(reg, 1, tipo, transf))
        Next
        ok("carregar_transferencias_pentrada_servidor", WebServiceLocal.carregar_transferencias_pentrada_servidor(reg, norte))
        ok("carregar_itens_transferencia_servidor", WebServiceLocal.carregar_itens_transferencia_servidor(reg, transf))
        ok("carregar_motoristas_servidor", WebServiceLocal.carregar_motoristas_servidor(reg))
        ok("efetivar_entrada_transferencia_servidor", WebServiceLocal.efetivar_entrada_transferencia_servidor(reg, transf, norte, usuario, 1, 1, norte, 1, itens, norte, 0))
        Dim pedidoLoja = Novo("transferencia", "cod_lojasaida,cod_lojaentrada,cod_status,cod_origem,dtemissao,usuario_emissao,qtde_total,cod_pedidomp", 1, norte, 2, 1, Today, usuario, 1, 0)
        S.Executar(Retaguarda.Banco, "insert into transferencia_item (cod_transferencia,cod_produto,qtde_original,qtde) values (@p0,@p1,1,1)", pedidoLoja, produto)
        ok("carregar_transferencias_psaida_servidor", WebServiceLocal.carregar_transferencias_psaida_servidor(reg, 1))
        Dim separados = CType(ok("carregar_itens_transferencia_servidor pedido", WebServiceLocal.carregar_itens_transferencia_servidor(reg, pedidoLoja)), DataTable)
        If Not separados.Columns.Contains("conferido") Then separados.Columns.Add("conferido", GetType(Integer))
        For Each r As DataRow In separados.Rows
            r("conferido") = 1
        Next
        ok("efetivar_saida_transferencia_servidor", WebServiceLocal.efetivar_saida_transferencia_servidor(reg, pedidoLoja, 1, usuario, True, separados, 0, norte))
        ok("excluir_transferencia_servidor", WebServiceLocal.excluir_transferencia_servidor(reg, transf))
        ' A marketplace order's reservations: one accepted by this store, one refused by the other.
        Dim mp = Novo("mp_pedido", "cod_canal,cod_status,dtcompra,vltotal,fnome", 1, 2, Today, 79.9, "MARIA DA SILVA")
        Dim reservas = {1, norte}.Select(Function(l) Novo("transferencia", "cod_lojasaida,cod_lojaentrada,cod_status,cod_origem,dtemissao,usuario_emissao,qtde_total,cod_pedidomp,mpgrupo", l, 3 - l, 2, 1, Today, usuario, 1, mp, 9)).ToList()
        ok("aceitar_reserva_marketplace_servidor", WebServiceLocal.aceitar_reserva_marketplace_servidor(reg, reservas(0), 1, norte, usuario, mp))
        ok("recusar_saida_transferencia_servidor", WebServiceLocal.recusar_saida_transferencia_servidor(reg, reservas(1), usuario, mp, "SEM ESTOQUE", norte))
        ' Receiving: the purchase order found, its items, labels and print, the invoice and the receipt history; goods without an order.
        ok("pedidos_filtro_geral", WebServiceLocal.pedidos_filtro_geral(reg, 1, 1, fornecedor, fornecedor, Today, Today, ""))
        ok("pedidos_filtro_numero", WebServiceLocal.pedidos_filtro_numero(reg, "5001"))
        ok("pedidos_filtro_numero_varios", WebServiceLocal.pedidos_filtro_numero_varios(reg, Linha("codigopedido", "5001")))
        ok("CarregarCoresModelo_Dibs", WebServiceLocal.CarregarCoresModelo_Dibs(reg, Linha("cod_modelo", modelo)))
        ok("carregar_pedido_receber", WebServiceLocal.carregar_pedido_receber(reg, 1, pedido, fornecedor))
        ok("carregar_pedido_receber_consistencia", WebServiceLocal.carregar_pedido_receber_consistencia(reg, 1, pedido))
        ok("carregar_pedido_receber_etiquetas", WebServiceLocal.carregar_pedido_receber_etiquetas(reg, 1, pedido))
        ok("carrega_pedido_compra_impressao", WebServiceLocal.carrega_pedido_compra_impressao(reg, 1, pedido))
        ok("buscar_chaveacesso_repositorio", WebServiceLocal.buscar_chaveacesso_repositorio(reg, chave))
        ok("recebimento_conciliado_select_tabelas", WebServiceLocal.recebimento_conciliado_select_tabelas(reg, chave))
        ok("carregar_pedido_conciliado_etiquetas", WebServiceLocal.carregar_pedido_conciliado_etiquetas(reg, nfe))
        ok("historico_recebimento_pedido_cabec", WebServiceLocal.historico_recebimento_pedido_cabec(reg, 1, pedido))
        ok("historico_recebimento_pedido_itens", WebServiceLocal.historico_recebimento_pedido_itens(reg, recebe))
        ok("web_pegar_data_servidor", WebServiceLocal.web_pegar_data_servidor(reg))
        ' A client date unlike the server's answers 0, whatever its day; day 1 must not read as "equal".
        If WebServiceLocal.data_igual_servidor(reg, 1, 1, 2000) <> 0 Then erros.Add("data_igual_servidor: 01/01/2000 não é divergente")
        ok("recebimento_sem_pedido", WebServiceLocal.recebimento_sem_pedido(reg, Linha("cod_loja,cod_lojafeito,cod_usuario,qtdtotal,dtdocumento,vldocumento,nrdocumento,obsmarca", 1, 1, usuario, 3, Today, 105D, "NF 88", ""),
                                                                       Linha("cod_produto,cod_modelo,qtd", produto, modelo, 3), Linha("cod_modelocor,precocusto,precovenda,novoprecocusto,novoprecovenda", cor, 35D, 79.9D, 36D, 84.9D)))
        ok("dsPagar_InformaNotaFiscal", WebServiceLocal.dsPagar_InformaNotaFiscal(reg, 1234, 1))
        ok("dsPagar_TabelasGerais", WebServiceLocal.dsPagar_TabelasGerais(reg, 1, fornecedor, 1234, 420, Today, chave))
        ' An invoice of 123.456,78 reaches the function as the form's Single; its receipt is still found.
        Novo("pedcompra_recebecabec", "cod_pedcompra,cod_loja,data,numeronf,valornf,emissaonf,usuario", pedido, 1, Today, 1235, 123456.78D, Today, usuario)
        Dim grande = CType(ok("dsPagar_TabelasGerais 123456,78", WebServiceLocal.dsPagar_TabelasGerais(reg, 1, fornecedor, 1235, CSng(123456.78D), Today, "")), DataSet)
        If grande.Tables.Count <> 0 AndAlso grande.Tables("relacao_pedidos").Rows.Count = 0 Then erros.Add("dsPagar_TabelasGerais: nota de 123456,78 sem pedidos")
        ok("dsPagar_VerificarNotaLancada", WebServiceLocal.dsPagar_VerificarNotaLancada(reg, fornecedor, 1234))
        ok("dsPagar_VerificarNotaLancadaPelaChaveAcesso", WebServiceLocal.dsPagar_VerificarNotaLancadaPelaChaveAcesso(reg, chave))
        ' Customer register: saved, found by name, cashback shown, resent and renewed, LGPD check and erasure.
        Dim ficha = Linha("codigo,codpessoa,codsexo,codecivil,codgrupo1,codgrupo2,nome,cpf,cnpj,diames,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,fonecelular,foneres,fonecom,email,obs,nascimento",
                          0, 1, 1, 1, 1, 1, "ANA SOUZA", "390.533.447-05", "", "10/05", "20040-002", "RUA", "DA ASSEMBLEIA", "10", "", "CENTRO", "RIO DE JANEIRO", "RJ", "(21) 97777-6666", "", "", "ana@example.com", "", #5/10/1990#)
        ok("frmClientes_SalvarCadastro", WebServiceLocal.frmClientes_SalvarCadastro(reg, 1, usuario, ficha))
        ok("buscar_cliente_nome", WebServiceLocal.buscar_cliente_nome(reg, "MARIA"))
        ok("buscar_cashback_cliente", WebServiceLocal.buscar_cashback_cliente(reg, cliente))
        ok("buscar_cashback_vencido", WebServiceLocal.buscar_cashback_vencido(reg, cliente, 30))
        ok("CB_RegistrarNovaMensagem", WebServiceLocal.CB_RegistrarNovaMensagem(reg, cashback, "(11) 98888-7777", msg))
        ok("CB_RenegociarCashback", WebServiceLocal.CB_RenegociarCashback(reg, cashback, 15, 50))
        ok("cliente_bloqueio_exclusao_LGPD", WebServiceLocal.cliente_bloqueio_exclusao_LGPD(reg, cliente))
        ok("excluir_cliente_LGPD", WebServiceLocal.excluir_cliente_LGPD(reg, S.Tabela(Retaguarda.Banco, "select codigo from clientes where cpf='390.533.447-05'").Rows(0)(0), "EXCLUIDO"))
        ' Credit: the customer by CPF and by contract, her contracts and open instalments, one paid, an agreement made.
        ok("frmCredBuscarCodigoCliente", WebServiceLocal.frmCredBuscarCodigoCliente(reg, "", "529.982.247-25", False))
        ok("frmCredBuscarCodigoCliente contrato", WebServiceLocal.frmCredBuscarCodigoCliente(reg, "C-77", "", False))
        ok("frmCredCarregaContratosCliente", WebServiceLocal.frmCredCarregaContratosCliente(reg, cliente))
        ok("frmCredContratosDoAcordo", WebServiceLocal.frmCredContratosDoAcordo(reg, acordo))
        ok("frmCredCarregaParcelasAbertoCliente", WebServiceLocal.frmCredCarregaParcelasAbertoCliente(reg, cliente, 1))
        ok("frmCredBaixarParcela", WebServiceLocal.frmCredBaixarParcela(reg, Linha("codigo,codlojapagto,vljuros,vlpago", parcela - 2, 1, 0D, 100D), Linha("codigo", contrato)))
        ok("frmCredAcordosParaEfetivar", WebServiceLocal.frmCredAcordosParaEfetivar(reg, cliente))
        ok("frmCredEfetivarAcordoCaixa", WebServiceLocal.frmCredEfetivarAcordoCaixa(reg, acordo))
        ' Vale-troca: issued for a returned item, found by number and CPF, reprint released.
        Dim vale = CType(ok("frmValeTrocaEmitir_salvar", WebServiceLocal.frmValeTrocaEmitir_salvar(reg, 1, usuario, 79.9, "MARIA DA SILVA", "529.982.247-25", Linha("cod_modelo,cod_produto,qtde", modelo, produto, 1), 1, 1, 0)), DataTable)
        ok("carregar_lojas_resumo_servidor", WebServiceLocal.carregar_lojas_resumo_servidor(reg))
        Dim emitido = CType(ok("carregar_vale_troca", WebServiceLocal.carregar_vale_troca(reg, If(vale.Columns.Count = 0, 0, vale.Rows(0)("numero")), "")), DataTable)
        ok("carregar_vale_troca cpf", WebServiceLocal.carregar_vale_troca(reg, 0, "529.982.247-25"))
        ok("frmValeTroca_impressao", WebServiceLocal.frmValeTroca_impressao(reg, If(emitido.Rows.Count = 0, 0, emitido.Rows(0)("codigo")), "I"))
        Assert.True(erros.Count = 0, String.Join(vbLf, erros))
    End Sub
End Class
