' 001_DalreNix start-up: frmIncial's Load and Shown, as the program runs them (its default instance, shown).
Imports System.Drawing
Imports System.IO
Imports DalreNix

' What the 001 test classes share: starting the program, the rows of an activated store, the login.
Public MustInherit Class Inicio001
    ' Shows frmIncial as the program does and pumps messages until its start has finished (shown or closed).
    Protected Shared Function Iniciar() As frmIncial
        Dim f = Global.My.MyProject.Forms.frmIncial
        f.Show()
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        Return f
    End Function

    ' The rows activation and the station registration leave: this machine licensed as station ADM.
    Protected Shared Sub LojaAtivada(S As Servidores, registro As Integer, comunicador As String)
        For Each t In {"conexao", "controle", "estacao", "usuario", "loja", "modelo_cor", "nfce_emissor"}
            S.Executar("dalrenix", "delete from " & t)
        Next
        S.Executar("dalrenix", "insert into conexao (tipo_conexao,endereco_banco,porta_banco,nome_banco,usuario_banco,senha_banco) values (0,'127.0.0.1',@p0,@p1,'sa',@p2)", S.Porta.ToString(), registro, Senhas.criptografa("sa", ""))
        S.Executar("dalrenix", "insert into controle (codigocliente,codigoloja,nlicenca) values (77,3,'5550001112')")
        S.Executar("dalrenix", "insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values ('ADM',3,'5550001114',@p0,@p1)", SystemInformation.ComputerName, comunicador)
        S.Executar("dalrenix", "insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (12,10,'GERENTE',@p0,0,1,1,0)", Senhas.criptografa("4711", "0012"))
        S.Executar("dalrenix", "update parametros set fecha_mes=@p0, versao_servidor='9.40'", Today.ToString("MMyyyy"))
    End Sub

    ' Answers frmTecladoVirtual with the password typed on the keys that show each digit.
    Protected Shared Sub Login(senha As String)
        AoAbrir(Of frmTecladoVirtual)(Sub(t)
                                          For Each d In senha
                                              Dim tecla = Enumerable.Range(0, 5).First(Function(k) t.DsApoio.tecladovirtual.Rows(k)("n1").ToString() = d OrElse t.DsApoio.tecladovirtual.Rows(k)("n2").ToString() = d)
                                              CType(t.Controls.Find("bt0" & (tecla + 1), True)(0), Button).PerformClick()
                                          Next
                                          t.cmdConfirma.PerformClick()
                                      End Sub)
    End Sub

    ' Collects the text of the next frmMensagem the code opens and closes it.
    Protected Shared Sub Mensagens(lista As List(Of String))
        AoAbrir(Of frmMensagem)(Sub(m)
                                    lista.Add(m.LabelControl1.Text)
                                    m.SimpleButton1.PerformClick()
                                End Sub)
    End Sub
End Class

Public Class TestesInicioSemBanco
    Inherits Inicio001
    Implements IClassFixture(Of Servidores)
    Private ReadOnly S As Servidores

    Public Sub New(s As Servidores)
        Me.S = s
        Directory.SetCurrentDirectory(s.Pasta)
    End Sub

    <Fact>
    Public Sub Sem_banco_cria_dalrenix_e_recusa_a_maquina_sem_licenca()
        Dim avisos As New List(Of String)
        Mensagens(avisos)
        Dim f = Iniciar()
        Assert.Equal({"Este computador (" & SystemInformation.ComputerName & ") não possui licença de estação."}, avisos)
        Assert.True(f.IsDisposed)
        Assert.Equal(5, S.Tabela("dalrenix", "select * from licenca_tipo").Rows.Count)
    End Sub

    <Fact>
    Public Sub Sem_banco_local_em_parametros_xml_avisa_e_para()
        Dim arquivo = Path.Combine(S.Pasta, "parametros.xml"), original = File.ReadAllText(arquivo)
        File.WriteAllText(arquivo, original.Replace("<banco_local>127.0.0.1</banco_local>", "<banco_local></banco_local>"))
        Try
            Dim pergunta As String = Nothing
            AoAbrir(Of frmConfirma)(Sub(c)
                                        pergunta = c.LabelControl1.Text
                                        c.cmdNao.PerformClick()
                                    End Sub)
            Dim f = Iniciar()
            Assert.StartsWith("Nome do Banco de Dados Local não foi informado", pergunta)
            Assert.True(f.IsDisposed)
            ' Left out altogether, the element reads as null: the same question.
            File.WriteAllText(arquivo, original.Replace("<banco_local>127.0.0.1</banco_local>", ""))
            pergunta = Nothing
            AoAbrir(Of frmConfirma)(Sub(c)
                                        pergunta = c.LabelControl1.Text
                                        c.cmdNao.PerformClick()
                                    End Sub)
            Assert.True(Iniciar().IsDisposed)
            Assert.StartsWith("Nome do Banco de Dados Local não foi informado", pergunta)
        Finally
            File.WriteAllText(arquivo, original)
        End Try
    End Sub
End Class

Public Class TestesInicio
    Inherits Inicio001
    Implements IClassFixture(Of BancoDaLoja)
    Private ReadOnly S As Servidores

    Public Sub New(b As BancoDaLoja)
        S = b.S
        Directory.SetCurrentDirectory(S.Pasta)
    End Sub

    <Fact>
    Public Sub Estacao_licenciada_faz_login_e_mostra_a_janela_principal()
        LojaAtivada(S, 1000640, "N")
        Using bm As New Bitmap(8, 4), ms As New MemoryStream
            bm.Save(ms, Imaging.ImageFormat.Png)
            S.Executar("dalrenix", "insert into loja (siglaloja,fantasia,logo) values ('LJ1','LOJA UM',@p0)", ms.ToArray())
        End Using
        ' A price change not yet checked raises the notice.
        S.Executar("dalrenix", "insert into modelo_cor (codigo,conferido) values (1,'N')")
        Login("4711")
        Dim f = Iniciar()
        Assert.False(f.IsDisposed)
        Assert.True(f.Visible)
        Assert.Equal("LJ1 | ADM LOJA ADM", f.lblEstacao.Text)
        Assert.Equal("GERENTE | ADMINISTRADOR MASTER", f.lblUsuario.Text)
        Assert.Equal(New Size(8, 4), f.pctLogo710x355.Image.Size)
        Assert.True(f.cmdAvisoPreco.Visible)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Timer1_roda_na_estacao_que_nao_e_o_comunicador_e_mostra_a_alteracao_de_preco_feita_depois_do_login()
        LojaAtivada(S, 1000640, "N")
        Login("4711")
        Dim f = Iniciar()
        Assert.False(f.cmdAvisoPreco.Visible)
        S.Executar("dalrenix", "insert into modelo_cor (codigo,conferido) values (1,'N')")
        f.Timer1.Interval = 50
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        Assert.True(f.cmdAvisoPreco.Visible)
        f.Dispose()
    End Sub

    ' Any station holds the store's NFC-e emitter (one for the store); the comunicador also sends the off-line NFC-e.
    <Theory>
    <InlineData("N", False)>
    <InlineData("S", True)>
    Public Sub Estacao_que_nao_e_caixa_carrega_o_emissor_de_NFCe_e_no_comunicador_envia_as_offline(comunicador As String, envia As Boolean)
        LojaAtivada(S, 1000640, comunicador)
        S.Executar("dalrenix", "insert into loja (siglaloja,fantasia) values ('LJ1','LOJA UM')")
        S.Executar("dalrenix", "insert into nfce_emissor (codigo,caixaestacao,razaonfe,cnpj,arquivoINI) values (1,'CX1','LOJA UM LTDA','11222333000181','[NFe]')")
        VariaveisPublicas.stNFCe.arquivoINI = Nothing
        Login("4711")
        Dim f = Iniciar()
        Assert.Equal("[NFe]", VariaveisPublicas.stNFCe.arquivoINI)
        Assert.Equal({envia, envia}, {f.TimerNFCeRetornaOnLine.Enabled, f.TimerNFCeTransmiteContingencia.Enabled})
        f.Dispose()
    End Sub

    ' An office station with no emitter of its own: the start logs no NFC-e error and VELMEREX's Gerar Chave (Suporte) answers.
    <Fact>
    Public Sub Estacao_sem_emissor_de_NFCe_gera_a_chave_no_suporte_sem_fechar_o_programa()
        LojaAtivada(S, 3000005, "N")   ' above 2999999: VELMEREX needs no counter-password
        S.Executar("dalrenix", "insert into loja (siglaloja,fantasia) values ('LJ1','LOJA UM')")
        S.Executar("dalrenix", "update usuario set descricao='VELMEREX'")
        S.Executar("dalrenix", "delete from log_transmissao")
        Login("4711")
        Dim f = Iniciar()
        Dim avisos As New List(Of String), erro As Exception = Nothing, chave As String = Nothing
        AoAbrir(Of frmSuporte)(Sub(s)
                                   Try
                                       s.SimpleButton8.PerformClick()
                                   Catch ex As Exception
                                       erro = ex
                                   End Try
                                   chave = s.TextEdit1.Text
                                   s.Close()
                               End Sub)
        Using Responder(avisos)
            chamar_formulario(40, 120)
        End Using
        Assert.Null(erro)
        Assert.Equal("", chave)
        Assert.Equal("Não foi possível inicializar", avisos.Last())   ' no library in this folder: the program's own answer
        Assert.False(f.IsDisposed)
        Assert.True(f.Visible)
        Assert.Equal(0, S.Tabela("dalrenix", "select * from log_transmissao where evento like '%Emissor de NFC-e%'").Rows.Count)
        f.Dispose()
    End Sub
End Class
