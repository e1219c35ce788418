' 002_DrariTra (licence manager): its start and each task, through its own forms and routines.
Imports System.Data.SqlClient
Imports System.IO
Imports DrariTra

Public Class BancoDaLoja
    Implements IDisposable
    Public ReadOnly S As New Servidores()

    ' The store database as 001's start creates it (criar_banco_loja).
    Public Sub New()
        Dim fim = "127.0.0.1," & S.Porta
        Assert.Equal(0, DalreNix.criar_banco_loja.verificar_dalrenixexiste("sa", "sa", fim))
        Assert.Equal(1, DalreNix.criar_banco_loja.criar_banco_de_dados_dalrenix("sa", "sa", fim))
        Assert.Equal(1, DalreNix.criar_banco_loja.criar_tabelas_dalrenix("sa", "sa", fim))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub
End Class

Public Class Testes002
    Implements IClassFixture(Of BancoDaLoja)
    Private ReadOnly S As Servidores
    ' A registration number with its check digits (Valida_Modulo_11_Geral(x, 4, 3)) and its head-office database.
    Private Const Registro As Integer = 1000640

    Public Sub New(b As BancoDaLoja)
        S = b.S
        Directory.SetCurrentDirectory(S.Pasta)
        VariaveisPublicas.wc_ipDataCenter = "127.0.0.1:" & (S.Porta + 1)
        For Each t In {"conexao", "controle", "estacao", "usuario", "loja"}
            S.Executar("dalrenix", "delete from " & t)
        Next
    End Sub

    ' The rows a store activation and the station registrations leave behind.
    Private Sub LojaAtivada()
        S.Executar("dalrenix", "insert into conexao (tipo_conexao,endereco_banco,porta_banco,nome_banco,usuario_banco,senha_banco) values (0,'127.0.0.1',@p0,@p1,'sa',@p2)", S.Porta.ToString(), Registro, Senhas.criptografa("sa", ""))
        S.Executar("dalrenix", "insert into controle (codigocliente,codigoloja,nlicenca) values (77,3,'5550001112')")
        S.Executar("dalrenix", "insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values ('CX1',4,'5550001113','MAQ1','S')")
        S.Executar("dalrenix", "insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values ('ADM',3,'5550001114','MAQ2','N')")
        S.Executar("dalrenix", "insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values ('',5,'5550001115','','N')")
    End Sub

    ' frmLicencas as the program runs it: its default instance, shown.
    Private Function Iniciar() As frmLicencas
        Dim f = DrariTra.My.MyProject.Forms.frmLicencas
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Function Estacoes() As DataTable
        Return S.Tabela("dalrenix", "select * from estacao order by chave")
    End Function

    <Fact>
    Public Sub Criacao_do_banco_tem_as_tabelas_que_o_gerenciador_le()
        For Each t In {"conexao", "estacao", "controle", "licenca_tipo", "parametros", "usuario"}
            Assert.NotNull(S.Tabela("dalrenix", "select * from " & t))
        Next
        Assert.Equal(5, S.Tabela("dalrenix", "select * from licenca_tipo").Rows.Count)
    End Sub

    <Fact>
    Public Sub Sem_conexao_abre_frmConexao_que_testa_e_grava_conexao_direta()
        S.Executar("master", "create database DB" & Registro)
        Dim avisos As New List(Of String)
        AoAbrir(Of frmConexao)(Sub(c)
                                   c.radioTipo.EditValue = 0
                                   c.txtRegistro.Text = "1000641"
                                   c.txtServidor.Text = "127.0.0.1"
                                   c.txtPorta.Text = S.Porta.ToString()
                                   c.txtUsuario.Text = "sa"
                                   c.txtSenha.Text = "errada"
                                   ' A wrong check digit is refused, then the wrong password; then the right values are saved.
                                   Dim aviso As Action(Of Global.DrariTra.DalreNix.frmMensagem) = Nothing
                                   aviso = Sub(m)
                                               avisos.Add(m.LabelControl1.Text)
                                               m.SimpleButton1.PerformClick()
                                               If avisos.Count = 1 Then AoAbrir(aviso)
                                               Depois(Sub()
                                                          If avisos.Count = 1 Then c.txtRegistro.Text = Registro.ToString() Else c.txtSenha.Text = "sa"
                                                          c.cmdSalvar.PerformClick()
                                                      End Sub)
                                           End Sub
                                   AoAbrir(aviso)
                                   c.cmdSalvar.PerformClick()
                               End Sub)
        ' Then the never-activated store asks to be initialized: answered No, the program ends.
        AoAbrir(Of Global.DrariTra.DalreNix.frmConfirma)(Sub(m) m.cmdNao.PerformClick())
        Dim f = Iniciar()
        Assert.Equal({"Número de Registro do Cliente inválido.", "Os dados informados são inválidos para conexão."}, avisos)
        Dim cx = S.Tabela("dalrenix", "select * from conexao").Rows(0)
        Assert.Equal(0, CInt(cx("tipo_conexao")))
        Assert.Equal(Registro, CInt(cx("nome_banco")))
        Assert.Equal("sa", Senhas.descriptografa(cx("senha_banco"), ""))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Loja_nunca_ativada_tem_a_ativacao_recusada_e_o_programa_termina()
        LojaAtivada()
        S.Executar("dalrenix", "delete from controle")
        Dim aviso As String = Nothing
        AoAbrir(Of Global.DrariTra.DalreNix.frmConfirma)(Sub(m) m.cmdSim.PerformClick())
        AoAbrir(Of frmInicializaLoja)(Sub(i)
                                          i.TextEdit1.Text = "LJ1"
                                          i.TextEdit2.Text = "1234567891"
                                          AoAbrir(Of Global.DrariTra.DalreNix.frmMensagem)(Sub(m)
                                                                               aviso = m.LabelControl1.Text
                                                                               m.SimpleButton1.PerformClick()
                                                                               Depois(AddressOf i.SimpleButton2.PerformClick)
                                                                           End Sub)
                                          i.SimpleButton1.PerformClick()
                                      End Sub)
        Dim f = Iniciar()
        Assert.Equal("Número de Licença inválido.", aviso)
        Assert.True(f.IsDisposed)
        Assert.Equal(0, S.Tabela("dalrenix", "select * from controle").Rows.Count)
    End Sub

    <Fact>
    Public Sub Login_pelo_teclado_virtual_e_a_lista_de_licencas()
        LojaAtivada()
        S.Executar("dalrenix", "insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (12,10,'GERENTE',@p0,0,1,1,0)", Senhas.criptografa("4711", "0012"))
        ' A store user (cod_loja 3, the store's code) with the same password: first by name, the one picked.
        S.Executar("dalrenix", "insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (13,40,'CAIXA LOJA',@p0,3,1,1,0)", Senhas.criptografa("4711", "0013"))
        Dim oferecidos As New List(Of String)
        AoAbrir(Of frmTecladoVirtual)(Sub(t)
                                          oferecidos.AddRange(t.UsuarioBindingSource.List.Cast(Of DataRowView)().Select(Function(r) r("descricao").ToString()))
                                          ' Each digit is typed with the key that shows it.
                                          For Each d In "4711"
                                              Dim tecla = Enumerable.Range(0, 5).First(Function(k) t.DsCadastros.tecladovirtual.Rows(k)("n1").ToString() = d OrElse t.DsCadastros.tecladovirtual.Rows(k)("n2").ToString() = d)
                                              CType(t.Controls.Find("bt0" & (tecla + 1), True)(0), Button).PerformClick()
                                          Next
                                          t.cmdConfirma.PerformClick()
                                      End Sub)
        Dim f = Iniciar()
        Assert.False(f.IsDisposed)
        Assert.True(stUsuario.confirma)
        Assert.Equal({"CAIXA LOJA", "GERENTE"}, oferecidos)
        Assert.Equal(13, stUsuario.codigoultimaautorizacao)
        Assert.Equal("77", f.lblCodigoCliente.Text)
        Assert.Equal("5550001112", f.lblnlicenca.Text)
        Assert.Equal(3, f.GridView1.RowCount)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Nova_licenca_de_estacao_recusada_nao_grava_nada()
        LojaAtivada()
        Dim f = Iniciar()
        Dim aviso As String = Nothing
        AoAbrir(Of frmInicializarEstacao)(Sub(i)
                                              i.TextEdit1.Text = "CX2"
                                              i.TextEdit2.Text = "1234567891"
                                              AoAbrir(Of Global.DrariTra.DalreNix.frmMensagem)(Sub(m)
                                                                                   aviso = m.LabelControl1.Text
                                                                                   m.SimpleButton1.PerformClick()
                                                                                   Depois(AddressOf i.SimpleButton4.PerformClick)
                                                                               End Sub)
                                              i.SimpleButton3.PerformClick()
                                          End Sub)
        f.SimpleButton1.PerformClick()
        Assert.Equal("Número de Licença inválido.", aviso)
        Assert.Equal(3, Estacoes().Rows.Count)
        f.Dispose()
    End Sub

    ' The station type the form saves (tipo = SelectedIndex + 3) is the item picked, though the three items share the
    ' value Nothing: "Caixa" clicked in Nova Licença is 4, the stored PDV (5) in Usar Licença is 5. No new station row
    ' is written here, as the licence server stand-in refuses every licence.
    <Fact>
    Public Sub Tipo_da_estacao_e_o_item_escolhido()
        LojaAtivada()
        Dim f = Iniciar()
        Dim tipos As New List(Of Integer)
        AoAbrir(Of frmInicializarEstacao)(Sub(i)
                                              i.RadioGroup1.Controls(0).Controls.OfType(Of RadioButton)().First(Function(r) r.Text = "Caixa").PerformClick()
                                              tipos.Add(i.RadioGroup1.SelectedIndex + 3)
                                              i.SimpleButton4.PerformClick()
                                          End Sub)
        f.SimpleButton1.PerformClick()
        f.GridView1.FocusedRowHandle = Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) f.GridView1.GetRowCellValue(i, "nlicenca") = "5550001115")
        AoAbrir(Of frmInicializarEstacao)(Sub(i)
                                              tipos.Add(i.RadioGroup1.SelectedIndex + 3)
                                              i.SimpleButton4.PerformClick()
                                          End Sub)
        f.SimpleButton3.PerformClick()
        Assert.Equal({4, 5}, tipos)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Liberar_licenca_limpa_a_estacao()
        LojaAtivada()
        Dim f = Iniciar()
        f.GridView1.FocusedRowHandle = Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) f.GridView1.GetRowCellValue(i, "estacao") = "ADM")
        AoAbrir(Of Global.DrariTra.DalreNix.frmConfirma)(Sub(m) m.cmdSim.PerformClick())
        f.SimpleButton2.PerformClick()
        Dim adm = Estacoes().Select("nlicenca='5550001114'")(0)
        Assert.Equal("", adm("estacao"))
        Assert.Equal("", adm("maquina"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Usar_licenca_liberada_e_recusada_pelo_servidor_de_licencas()
        LojaAtivada()
        Dim f = Iniciar()
        f.GridView1.FocusedRowHandle = Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) f.GridView1.GetRowCellValue(i, "nlicenca") = "5550001115")
        Dim aberto = False
        AoAbrir(Of frmInicializarEstacao)(Sub(i)
                                              Assert.Equal("5550001115", i.TextEdit2.Text)
                                              i.TextEdit1.Text = "PDV1"
                                              i.TextEdit3.Text = "MAQ3"
                                              AoAbrir(Of Global.DrariTra.DalreNix.frmConfirma)(Sub(m) m.cmdSim.PerformClick())
                                              i.SimpleButton3.PerformClick()
                                              aberto = Not i.IsDisposed
                                              i.SimpleButton4.PerformClick()
                                          End Sub)
        f.SimpleButton3.PerformClick()
        Assert.True(aberto)
        Assert.Equal("", Estacoes().Select("nlicenca='5550001115'")(0)("estacao"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Definir_comunicador_deixa_um_so()
        LojaAtivada()
        Dim f = Iniciar()
        f.GridView1.FocusedRowHandle = Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) f.GridView1.GetRowCellValue(i, "estacao") = "ADM")
        AoAbrir(Of Global.DrariTra.DalreNix.frmConfirma)(Sub(m) m.cmdSim.PerformClick())
        f.SimpleButton5.PerformClick()
        Dim tb = Estacoes()
        Assert.Equal("S", tb.Select("estacao='ADM'")(0)("comunicador"))
        Assert.Equal("N", tb.Select("estacao='CX1'")(0)("comunicador"))
        ' Sair ends the program.
        f.SimpleButton4.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
