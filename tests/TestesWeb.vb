' 001's jobs that reach outside web services (CEP, message gateways, RPE card API, head office in web access mode)
' and the head-office database script, through the program's own forms and WebServiceLocal functions.
Imports System.IO
Imports DalreNix

' The store database, the head-office database DB<registro> made from Sql/retaguarda.sql, and the web-API stand-in
' on the App.config's port 8732 (tests/run's own when it gives its messages log in WEBAPIS_LOG).
Public Class Retaguarda
    Implements IDisposable
    Public Const Registro As Integer = 1000640, Banco As String = "DB1000640"
    Public Shared ReadOnly Raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
    Public ReadOnly L As New BancoDaLoja(), S As Servidores = L.S, Log As String = Environment.GetEnvironmentVariable("WEBAPIS_LOG")
    Private ReadOnly _apis As Process

    Public Sub New()
        ' As the programs' My.Application does: no WinForms synchronization context (Mono's SOAP calls hang under it).
        WindowsFormsSynchronizationContext.AutoInstall = False
        S.Executar("master", "create database " & Banco)
        Dim lote As New Text.StringBuilder
        For Each linha In File.ReadAllLines(Path.Combine(Raiz, "001_DalreNix/src/Sql/retaguarda.sql"))
            If linha.Trim().ToUpper() <> "GO" Then
                lote.AppendLine(linha)
            ElseIf lote.ToString().Trim() <> "" Then
                S.Executar(Banco, lote.ToString())
                lote.Clear()
            End If
        Next
        If String.IsNullOrEmpty(Log) Then
            Log = Path.Combine(S.Pasta, "mensagens.log")
            _apis = Process.Start(New ProcessStartInfo("mono", Path.Combine(Raiz, "stubs/WebApis/bin/Debug/net48/WebApis.exe") & " 8732 " & Path.Combine(Raiz, "run/rpe.json") & " " & Log) With {.UseShellExecute = False})
            For i = 1 To 50
                Try
                    Using c As New Net.Sockets.TcpClient("127.0.0.1", 8732)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                    Threading.Thread.Sleep(200)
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
        If S.Tabela(Retaguarda.Banco, "select * from loja").Rows.Count = 0 Then
            S.Executar(Retaguarda.Banco, "insert into loja (fantasia,ativo,siglaloja) values ('CENTRO',1,'CEN')")
        End If
    End Sub

    <Fact>
    Public Sub J1_cadastro_de_cliente_busca_o_CEP_e_preenche_o_endereco()
        Loja("W")
        For Each c In {"clientes_configura (codsexo,codecivil,nascimento,diames,codgrupo1,codgrupo2,fonecelular,foneres,fonecom,email,endereco,obs,descricaogrupo1,descricaogrupo2) values ('N','N','N','N','N','N','S','N','N','N','S','N','','')",
                       "a_sexo (descricao) values ('FEMININO')", "a_ecivil (descricao) values ('SOLTEIRO')", "clientes_grupo1 (descricao) values ('GERAL')",
                       "clientes_grupo2 (descricao) values ('GERAL')", "a_estado (sigla) values ('SP')", "a_estado (sigla) values ('RJ')"}
            S.Executar(Retaguarda.Banco, "insert into " & c)
        Next
        Dim avisos As New List(Of String), endereco As String() = Nothing
        AoAbrir(Of frmCadastroCliente)(Sub(c)
                                           c.txtCPF.Text = "529.982.247-25"
                                           c.cmdAvancar.PerformClick()
                                           c.txtCEP.Text = "01310-100"
                                           c.SimpleButton7.PerformClick()
                                           endereco = {c.cmbTipoLogradouro.Text, c.txtLogradouro.Text, c.txtBairro.Text, c.txtCidade.Text, c.cmbEstado.EditValue}
                                           ' An unknown CEP is told.
                                           AoAbrir(Of frmMensagem)(Sub(m)
                                                                       avisos.Add(m.LabelControl1.Text)
                                                                       m.SimpleButton1.PerformClick()
                                                                       Depois(AddressOf c.Dispose)
                                                                   End Sub)
                                           c.txtCEP.Text = "99999-999"
                                           c.SimpleButton7.PerformClick()
                                       End Sub)
        chamada_formularios.chamar_formulario(0, 30)
        Assert.Equal({"AVENIDA", "PAULISTA", "BELA VISTA", "SÃO PAULO", "SP"}, endereco)
        Assert.Equal({"CEP não encontrado."}, avisos)
    End Sub
End Class
