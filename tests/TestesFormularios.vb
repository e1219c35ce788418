' 001_DalreNix: the forms of the issues "missing forms" parts 1 and 2, each reached from its menu item or caller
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
        S.Executar("master", "create database DB" & Registro)
        Dim sql = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../001_DalreNix/src/Sql/retaguarda.sql"))
        For Each lote In Regex.Split(sql, "^GO\s*$", RegexOptions.Multiline)
            If lote.Trim() <> "" Then S.Executar("DB" & Registro, lote)
        Next
        Dim l = Sub(q As String, v As Object()) S.Executar("dalrenix", q, v)
        l("insert into conexao (tipo_conexao,endereco_banco,porta_banco,nome_banco,usuario_banco,senha_banco) values (0,'127.0.0.1',@p0,@p1,'sa',@p2)", {S.Porta.ToString(), Registro, Senhas.criptografa("sa", "")})
        l("insert into controle (codigocliente,codigoloja,nlicenca) values (77,3,'5550001112')", {})
        l("insert into estacao (estacao,tipo,nlicenca,maquina,comunicador) values ('CX1',4,'5550001113',@p0,'N')", {SystemInformation.ComputerName})
        l("insert into loja (siglaloja,fantasia,vias_pedido,qtddiasmovimentocaixa) values ('LJ3','LOJA TRES',1,0)", {})
        l("update parametros set tiposenha='D',fecha_mes=@p0", {Today.ToString("MMyyyy")})
        l("insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (12,10,'GERENTE',@p0,0,1,1,0)", {Senhas.criptografa("4711", "0012")})
        l("insert into usuario (codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,provisorio) values (99,10,'VELMEREX',@p0,0,1,1,0)", {Senhas.criptografa("9090", "0099")})
        l("insert into venda_caixa (cod_usuario,cod_status,estacao,dtabre,hrabre) values (12,0,'CX1',@p0,'08:00:00')", {Today})
        l("insert into nfce_emissor (codigo,caixaestacao,razaonfe,cnpj,arquivoINI) values (1,'CX1','LOJA TRES LTDA','11222333000181','[NFe]')", {})
        l("insert into vendedor (codigo,descricao,cod_loja,ativo) values (5,'ANA',3,1)", {})
    End Sub
End Class

Public Class TestesFormularios
    Implements IClassFixture(Of LojaComRetaguarda)
    Private ReadOnly S As Servidores
    Private ReadOnly Avisos As New List(Of String)

    Public Sub New(b As LojaComRetaguarda)
        S = b.S
        Directory.SetCurrentDirectory(S.Pasta)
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

    ' Answers the next message (frmMensagem) with OK, keeping its text.
    Private Sub Aviso(Optional apos As Action = Nothing)
        AoAbrir(Of frmMensagem)(Sub(m)
                                    Avisos.Add(m.LabelControl1.Text)
                                    m.SimpleButton1.PerformClick()
                                    If apos IsNot Nothing Then Depois(apos)
                                End Sub)
    End Sub

    ' A product: model 40 (marca, tamanho, unidade, categoria) in two colours, the first with barcode 0000000001234.
    Private Sub Produto()
        For Each q In {"insert into marca (codigo,descricao) values (7,'DALRE')", "insert into tamanho (codigo,descricao) values (2,'M')",
                       "insert into unidade (codigo,descricao) values (1,'UN')", "insert into categoria (codigo,descricao) values (1,'CAMISA')",
                       "insert into modelo (codigo,descricao,cod_marca,cod_categoria,cod_unidade,ativo) values (40,'POLO LISA',7,1,1,1)",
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
        Assert.Equal({"DALRE - POLO LISA", "AZUL 89.90", "VERDE 79.90"}, cores)
        Assert.Equal(40, stModelo.cod_modelo)
    End Sub
End Class
