' Starts the store program when the form loads and closes it if start-up fails. iniciar_sistema
' reads the local settings, builds the SQL Server connection strings and web service addresses,
' and creates or upgrades the local dalrenix database. It then loads the start-up tables into
' dsInicial, checks the station licence and the head-office connection, fills stLoja, reads TEF
' settings and repeats the login until it succeeds. Load stores the outcome in wl_iniciado, and
' Shown draws the logo and notices and starts the timers only when that is True. campo is how
' every start-up value is read from dsInicial.
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Namespace DalreNix
Partial Public Class frmIncial
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set in Load from iniciar_sistema and read in Shown; it stays False when start-up throws, so
    ''' Shown skips the notices and timers.
    ''' </summary>
    Private wl_iniciado As Boolean

    Private Sub frmIncial_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any exception from a start-up step lands here; fechar_aguardando runs before erro_comum
        ' shows the exception text.
        Try
            wl_iniciado = iniciar_sistema()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
        ' Any failed step has already shown its error. The close is posted, because a form disposed
        ' inside its own Load is still shown when Load returns, which throws.
        If Not wl_iniciado Then BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub

    ' The notices read Visible of the panel buttons, which is only true once the form is on screen.
    Private Sub frmIncial_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Not wl_iniciado Then Exit Sub
        carregar_logo(campo("loja", "logo", DBNull.Value))
        acerta_barra_fila()
        exibir_aviso_preco(verifica_alteracao_preco)
        exibir_aviso_transferencia(verifica_transferencia)
        exibir_aviso_pedidocliente(verifica_pedidocliente)
        exibir_aviso_vistartrocas(verifica_vistartrocas)
        exibir_aviso_nfependente(verifica_nfe)
        If stLoja.comunicador = "S" Then exibir_aviso_pausa_comunicacao(stLoja.pausa_comunicacao)
        ' A missing or zero tempocomunicacao keeps Timer1's existing Interval; only a positive
        ' value replaces it.
        If campo("parametros", "tempocomunicacao", 0) > 0 Then Timer1.Interval = campo("parametros", "tempocomunicacao", 0)
        Timer1.Enabled = True
        ' The offline NFC-e library runs on the comunicador, or on each till when every till has its own emitter.
        TimerNFCeRetornaOnLine.Enabled = stNFCe.arquivoINI <> "" And (stLoja.comunicador = "S" Or stNFCe.NFCeDetalhada)
        ' The contingency-sending timer is switched on and off together with the return-online
        ' timer.
        TimerNFCeTransmiteContingencia.Enabled = TimerNFCeRetornaOnLine.Enabled
    End Sub

    ''' <summary>
    ''' The steps depend on their order: DsLocal.parametros must be read before the connection
    ''' strings are built, and the database must exist at the current version before
    ''' carregar_tabelas_locais fills dsInicial, which campo reads. Each failure returns False after
    ''' its message is shown.
    ''' </summary>
    Function iniciar_sistema() As Boolean
        wc_versao = "9.40"
        wc_release = "A"

        If Not verifica_grava_parametros_locais() Then Return False

        ' A wc_duasinstancias of "S" allows a second copy on the same machine.
        If wc_duasinstancias <> "S" AndAlso VerificaInstancia() Then
            erro_comum("O sistema já está aberto neste computador.")
            Return False
        End If

        If wc_verificarSQL = "S" AndAlso Not verifica_SQL() Then Return False

        Dim wc_usuario, wc_senha, wc_fonte As String
        With DsLocal.parametros.Rows(0)
            wc_usuario = Trim(.Item("usuario_banco") & "")
            wc_senha = Senhas.descriptografa(.Item("senha_banco") & "", "")
            wc_fonte = Trim(.Item("banco_local"))
            ' The instance and port are appended only when filled; for example banco_local "SRV",
            ' instancia "SQLEXPRESS" and porta_banco "1433" give Data Source SRV\SQLEXPRESS,1433.
            If Trim(.Item("instancia") & "") <> "" Then wc_fonte = wc_fonte & "\" & Trim(.Item("instancia"))
            If Trim(.Item("porta_banco") & "") <> "" Then wc_fonte = wc_fonte & "," & Trim(.Item("porta_banco"))
        End With
        ' cnLoja, cnTransmissao and cnLog share one connection string to the dalrenix catalog with
        ' a 10-second connect timeout.
        cnLoja.ConnectionString = "User ID=" & wc_usuario & ";PWD=" & wc_senha & ";Initial Catalog=dalrenix;Connect Timeout=10;Data Source=" & wc_fonte
        cnTransmissao.ConnectionString = cnLoja.ConnectionString
        cnLog.ConnectionString = cnLoja.ConnectionString

        wc_caminhonomewebservice = "/LordaNor/ServiceNV.asmx"
        ' wc_protocolo and wc_ipDataCenter must already be set; the address in wc_cnWebVelmerex
        ' always uses http, whatever the protocol.
        wc_cnWeb = wc_protocolo & "://" & wc_ipDataCenter & wc_caminhonomewebservice
        wc_cnWebVelmerex = "http://" & wc_ipDataCenter & "/AdmLordaNor/AdmServiceNV.asmx"
        wc_cnWebDNE = wc_protocolo & "://" & wc_ipDataCenter & "/dne/Service.asmx"

        ' A result of -1 stops start-up. A result of 0 creates the database and then its tables,
        ' and a -1 from either step stops start-up. Any other value goes on with the existing
        ' database.
        Select Case verificar_dalrenixexiste(wc_usuario, wc_senha, wc_fonte)
            Case -1
                Return False
            Case 0
                If criar_banco_de_dados_dalrenix(wc_usuario, wc_senha, wc_fonte) = -1 Then Return False
                If criar_tabelas_dalrenix(wc_usuario, wc_senha, wc_fonte) = -1 Then Return False
        End Select

        Dim tbVersao As DataTable = carrega_cadastro_query("select versao from parametros")
        If tb_Vazia(tbVersao) OrElse tbVersao.Rows.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Return False
        End If
        ' Brings the schema from the version stored in parametros up to wc_versao before any table
        ' is loaded.
        If Not atualizacao_do_sistema(wc_versao, Trim(tbVersao.Rows(0)(0) & "")) Then
            erro_comum("Não foi possível atualizar o banco de dados para a versão " & wc_versao & ".")
            Return False
        End If

        ' Set before the tables are loaded, and used in the licence message.
        stLoja.computador = SystemInformation.ComputerName
        If Not carregar_tabelas_locais() Then Return False

        ' Only a machine holding a licensed estacao row may run the store program.
        If dsInicial.Tables("estacao").Rows.Count = 0 OrElse Trim(campo("estacao", "nlicenca", "")) = "" Then
            erro_comum("Este computador (" & stLoja.computador & ") não possui licença de estação.")
            Return False
        End If
        If dsInicial.Tables("controle").Rows.Count = 0 Then
            erro_comum("Loja não inicializada.")
            Return False
        End If

        ' With no conexao row, frmConexao is shown. Start-up goes on only when wl_confirma comes
        ' back True and the tables reload.
        If dsInicial.Tables("conexao").Rows.Count = 0 Then
            wl_confirma = False
            frmConexao.ShowDialog()
            If Not wl_confirma OrElse Not carregar_tabelas_locais() Then Return False
        End If
        With dsInicial.Tables("conexao").Rows(0)
            ' A tipo_conexao of 0 means direct database access ("D"), and all four fields must be
            ' filled; any other value gives "W" and no direct string. For example, nome_banco
            ' "123" gives Initial Catalog DB123.
            If .Item("tipo_conexao") = 0 Then
                Dim wc_colunas() As String = {"endereco_banco", "nome_banco", "usuario_banco", "senha_banco"}
                Dim wc_nomes() As String = {"Nome do Servidor de Banco de Dados", "Nome do Banco de Dados", "Nome do Usuário do Banco de Dados", "Senha do Banco de Dados"}
                For wn_i As Integer = 0 To 3
                    If Trim(.Item(wc_colunas(wn_i)) & "") = "" Then
                        erro_comum(wc_nomes(wn_i) & " da Retaguarda não foi informado nas configurações.")
                        Return False
                    End If
                Next
                wc_cnDireta = "User ID=" & .Item("usuario_banco") & ";PWD=" & Senhas.descriptografa(.Item("senha_banco"), "") & ";Initial Catalog=DB" &
                              .Item("nome_banco") & ";Connect Timeout=10;Data Source=" & .Item("endereco_banco")
                If Trim(.Item("porta_banco") & "") <> "" Then wc_cnDireta = wc_cnDireta & "," & .Item("porta_banco")
            End If
            wc_tipoacesso = IIf(.Item("tipo_conexao") = 0, "D", "W")
            ' nome_banco is kept as the registration for both connection types.
            wn_registrocliente = .Item("nome_banco")
        End With
        ' The head office receives the registration plus this offset (see frmConexao and retorna_string_conexao).
        wn_wregcliente = wn_registrocliente + 1357924

        ' Each setting takes its default when the table, row or column is missing or holds DBNull.
        ' For example, UsarCodigoEAN 2 becomes "S", while any other value, including the default
        ' 1, becomes "N".
        With stLoja
            .codigo = campo("controle", "codigoloja", 0)
            .estacao = campo("estacao", "estacao", "")
            .tipoestacao = campo("estacao", "tipo", 0)
            .comunicador = campo("estacao", "comunicador", "N")
            .sigla = campo("loja", "siglaloja", "")
            .descricao = campo("loja", "fantasia", "")
            .prefixoparcelamento = campo("loja", "prefixo_parcelamento", "")
            .viaspedido = campo("loja", "vias_pedido", 0)
            .bloqueiavenda = campo("loja", "bloqueiavenda", "N")
            .usar_codigo_EAN = IIf(campo("loja", "UsarCodigoEAN", 1) = 2, "S", "N")
            .ClienteTroca = campo("loja", "ClienteTroca", 1)
            .OrdemImpressaoCupom = campo("loja", "OrdemImpressaoCupom", 1)
            .DescontoValeAutomatico = campo("loja", "DescontoValeAutomatico", 0)
            .DescontoValeAutomaticoPromo = campo("loja", "DescontoValeAutomaticoPromo", 1)
            .deposito = campo("loja", "deposito", False)
            .impressaogerencial = campo("loja", "ImpressaoGerencial", False)
            .QtdDiasRelatorio = campo("loja", "QtdDiasRelatorio", 60)
            .AlteracaoPrecoFechaCaixa = campo("loja", "AlteracaoPrecoFechaCaixa", 1)
            .atacado_usar = campo("loja", "atacado_usar", False)
            .atacado_vlminimo = campo("loja", "atacado_vlminimo", 0)
            .atacado_qtdminimo = campo("loja", "atacado_qtdminimo", 0)
            .atacado_desconto = campo("loja", "atacado_desconto", False)
            .diretorio_raiz = campo("loja", "diretorio_raiz", 0)
            .letra_raiz = campo("loja", "letra_raiz", "")
            .tiposenha = campo("parametros", "tiposenha", "V")
            .usar_codigo_proprio = campo("parametros", "usar_codigo_proprio", "N")
            .pausa_comunicacao = campo("parametros", "pausa_comunicacao", "N")
            .caixa_sem_pdv = campo("parametros", "caixa_sem_pdv", "N")
            .libera_troca = campo("parametros", "libera_troca", 1)
            .libera_troca_caixa = campo("parametros", "libera_troca_caixa", 1)
            .sistema_anterior = campo("parametros", "sistema_anterior", 0)
            .tipoetiqueta = campo("parametros", "tipoetiqueta", 1)
            .EtiquetaRecebimento = campo("parametros", "etiquetarecebimento", "N")
            .senhavaletroca = campo("parametros", "senhavaletroca", "N")
            .vervalorpdv = campo("parametros", "vervalorpdv", "N")
            .nomevendedorpedido = campo("parametros", "nomevendedorpedido", "N")
            .estoquetransferencia = campo("parametros", "estoquetransferencia", False)
            .logotipoSAT = campo("parametros", "logotipoSAT", "N")
            .fechacaixaliberado = campo("parametros", "fechacaixaliberado", True)
            .tipocomanda = campo("parametros", "tipocomanda", 0)
            .usarteclado = campo("parametros", "usarteclado", 0)
            .LojaMovEstoque = campo("parametros", "LojaMovEstoque", 0)
            .cdetqdiferenciada = campo("parametros", "cdetqdiferenciada", False)
            .exigirchavesattroca = campo("parametros", "solicitar_chave_sat_troca", False)
        End With
        wc_stringcodigostef = campo("parametros", "stringcodigostef", "")

        ' TEF settings live beside parametros.xml, as the SAT ones do (parametros_<nome>.xml).
        If wc_usaTEF = "S" Then
            ' A missing file, an empty table or an absent column throws here, and start-up stops
            ' with the TEF message.
            Try
                DsLocal.parametros_tef.Clear()
                DsLocal.parametros_tef.ReadXml(CurDir() & "\parametros_tef.xml")
                With DsLocal.parametros_tef.Rows(0)
                    stParametrosTEF.host = .Item("host") & ""
                    stParametrosTEF.loja = .Item("loja") & ""
                    stParametrosTEF.terminal = .Item("terminal") & ""
                    stParametrosTEF.cnpjvelmerex = .Item("cnpjvelmerex") & ""
                    stParametrosTEF.cnpjcliente = .Item("cnpjcliente") & ""
                    ' tipo and adm fall back to 0 when not valid integers.
                    stParametrosTEF.tipo = devolver_int_valido(.Item("tipo"), 0)
                    stParametrosTEF.adm = devolver_int_valido(.Item("adm"), 0)
                End With
            Catch ex As Exception
                erro_comum("Erro ao ler arquivo de configuração do TEF (parametros_tef.xml).")
                Return False
            End Try
            ' SiTef (type 2) is configured once a start, through the form's TEFClasse; a failure shows its error.
            If stParametrosTEF.tipo = 2 Then TEFClasse.TEF_inicializa()
        End If

        ' Every station keeps the NFC-e emitter (and its library INI) in memory; the Shown timers pick who sends off-line.
        atualizar_ini_e_variaveis(True, False)
        ' Copied only after atualizar_ini_e_variaveis has filled stNFCe.
        stLoja.obsSAT = stNFCe.obsSAT

        ' Runs before the label is built, and the label reads stLoja.caixaaberto for type 4
        ' stations. For example, sigla "LJ1", type "CAIXA", station "02" and an open till read
        ' "LJ1 | CAIXA 02 | ABERTO".
        verifica_caixa_aberto(stLoja.estacao)
        Dim tbTipo As DataTable = carrega_cadastro_query_int("select descricao from licenca_tipo where codigo=@pvalor", stLoja.tipoestacao)
        lblEstacao.Text = stLoja.sigla & " | " & If(tb_Vazia(tbTipo) OrElse tbTipo.Rows.Count = 0, "", tbTipo.Rows(0)(0) & " ") & stLoja.estacao &
                          If(stLoja.tipoestacao = 4, IIf(stLoja.caixaaberto, " | ABERTO", " | FECHADO"), "")

        ' Cancelling is turned off for the start-up login, and the loop has no other exit than
        ' efetuar_login_logout returning True.
        stUsuario.permitecancelar = False
        Do Until efetuar_login_logout(False)
        Loop

        lblVersao.Text = "Versão: " & wc_versao & " " & wc_release
        ' The update prompt runs only when the server check returns True and the version label
        ' reads "DESATUALIZADO". Start-up then ends, after trying to open the link, unless
        ' stUsuario.forcarversao was set True during mensagem_copia. A failure to open the link is
        ' ignored.
        If verifica_servidor_desatualizado() AndAlso lblVersao.Text = "DESATUALIZADO" Then
            Dim wc_link As String = campo("parametros", "link_atualizacao", "")
            stUsuario.forcarversao = False
            mensagem_copia("Atualização", "Existe uma nova versão do sistema. Feche o sistema e faça a atualização.", wc_link)
            If Not stUsuario.forcarversao Then
                Try
                    If wc_link <> "" Then Process.Start(wc_link)
                Catch ex As Exception
                End Try
                Return False
            End If
        End If

        ' fecha_mes is compared with the current two-digit month followed by the four-digit year.
        ' An empty or different value opens the month-closing form, and start-up goes on either
        ' way.
        If campo("parametros", "fecha_mes", "") <> strzeron(Today.Month, 2) & strzeron(Today.Year, 4) Then frmMensagemFechaMes.ShowDialog()

        Return True
    End Function

    ' Value of a column in the first row of a start-up table, or the default when there is none.
    Private Function campo(ByVal wc_tabela As String, ByVal wc_coluna As String, ByVal wo_padrao As Object) As Object
        ' The result is an Object, so callers compare it late-bound, and the type of the default
        ' is what they get back when a value is missing.
        Dim tb As DataTable = dsInicial.Tables(wc_tabela)
        If tb Is Nothing OrElse tb.Rows.Count = 0 OrElse Not tb.Columns.Contains(wc_coluna) OrElse IsDBNull(tb.Rows(0)(wc_coluna)) Then Return wo_padrao
        Return tb.Rows(0)(wc_coluna)
    End Function

End Class
End Namespace
