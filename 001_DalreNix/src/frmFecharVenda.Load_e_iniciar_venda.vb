' Prepares the sale-closing screen: on load it starts the ACBr NFe library from the NFCe ini file,
' sets button visibility and layout, loads lookup tables, and resets the sale state before an
' order is entered. Each load step runs only if the one before it succeeded. On any failure the
' library is finalized and the form disposed. An order is then picked either by typing its number
' and pressing Enter or through the order consultation dialog, and both routes end in
' carrega_pedido. Many form-level fields reset in iniciar_venda, such as the cashback, coupon,
' discount and balance fields, are shared with the rest of the class.
Imports ACBrLib.NFe
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.ServiceProcess
Imports System.Timers
Imports System.Xml.Serialization
Imports ACBrLib.Core.NFe
Imports DalreNix.SynovoConsultas
Imports Newtonsoft.Json
Imports RestSharp
Imports Newtonsoft.Json.Linq


Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Win32 CS_NOCLOSE class style, combined into the window class style when the handle is
    ''' created.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    'Disable the X Close button in the form
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Or keeps every class style the base form already set and only adds the no-close bit.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmFecharVenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' lMensagem carries success through the chain: ACBr start, then buttons and tables, then
        ' the logo and sale reset, each skipped once a step returns False.
        Dim lMensagem As Boolean = True
        lMensagem = ACBr_Funcoes.ACBr_Inicializar("on", VariaveisPublicas.stNFCe.arquivoINI, True)
        If lMensagem = True Then
            nomes_botoes_teclas()
            lMensagem = carregar_tabelas_locais()
        End If
        If lMensagem = True Then
            pctLogo710x355.Image = frmIncial.pctLogo710x355.Image
            iniciar_venda()
        End If

        ' Failure at any stage releases the ACBr library before the form is disposed, so a failed
        ' open does not leave the library initialized.
        If lMensagem = False Then
            ACBr_Funcoes.ACBr_Finalizar("on", VariaveisPublicas.stNFCe.exibirmensagens)
            Me.Dispose()


        End If

        ' Runs whatever the outcome above, clearing any difference value left from a previous
        ' payment choice.
        VariaveisPublicas.stEscolherForma.valordiferenteinformado = 0

    End Sub
#Region "carregar botoes"
    Function nomes_botoes_teclas() As Boolean
        ' cmdSynovo is shown only for this registration value or for the VELMEREX user; everyone
        ' else has it hidden.
        If VariaveisPublicas.wn_registrocliente = 2078880 Then
            cmdSynovo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
                cmdSynovo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                cmdSynovo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

        End If
        ' Same rule as cmdSynovo, keyed to a different registration value.
        If VariaveisPublicas.wn_registrocliente = 2041960 Then
            cmdRPE.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
                cmdRPE.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                cmdRPE.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        End If

        ' Per-session flags are cleared here at load, and again in iniciar_venda for each new
        ' sale.
        wl_avisosaidacomnfeemitida = False
        wn_valorfretepedidointerno = 0
        wl_usocashbackparcial = False

        Dim wn_largura As Integer
        Dim wp As New Point
        wn_largura = SystemInformation.WorkingArea.Width
        ' On a working area narrower than 1100 pixels the panel fills the form; otherwise it is
        ' docked left at a fixed 830 by 539 size.
        If wn_largura < 1100 Then
            PanelControl3.Dock = DockStyle.Fill
        Else
            PanelControl3.Dock = DockStyle.Left
            wp.X = 830
            wp.Y = 539
            PanelControl3.Size = wp
        End If
        ' Only the captions change here; the key handler below reacts to F2, F4 and F9 whether or
        ' not the hints are shown.
        If VariaveisPublicas.stLoja.usarteclado = 1 Then
            cmdReceber.Caption = "Receber (F2)"
            cmdVendaSemPedido.Caption = "Venda sem Pedido (F4)"
            cmdSair.Caption = "Sair (F9)"
        End If
        Return True
    End Function
#End Region

#Region "teclas"
    Private Sub frmFecharVenda_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' F2 is gated by tilFechamento rather than the button itself, and iniciar_venda
                ' disables tilFechamento for each new sale.
                If tilFechamento.Enabled = True Then
                    cmdReceber.PerformClick()
                End If
            Case Keys.F4
                If cmdVendaSemPedido.Enabled = True Then
                    cmdVendaSemPedido.PerformClick()
                End If
            Case Keys.F9
                ' F9 always fires, with no enabled check.
                cmdSair.PerformClick()
        End Select
    End Sub
#End Region

#Region "iniciar venda"
    Function carregar_tabelas_locais() As Boolean
        ' Only five tables are cleared; tbLoja is simply replaced by the new load below.
        tbVendaPagto.Rows.Clear()
        tbVendaPagtoGrupo.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbMarca.Rows.Clear()
        tbParametros.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            tbVendaPagto = RotinasDados.carrega_cadastro_padrao("venda_pagto", "codigo", "")
            tbVendaPagtoGrupo = RotinasDados.carrega_cadastro_padrao("venda_pagtogrupo", "codigo", "")
            tbCategoria = RotinasDados.carrega_cadastro_padrao("categoria", "codigo", "")
            tbMarca = RotinasDados.carrega_cadastro_padrao("marca", "codigo", "")
            tbParametros = RotinasDados.carrega_cadastro_padrao_campos("parametros", "venda2pedidos,imprimirpedidoauto", "id", "")
            tbLoja = RotinasDados.carrega_cadastro_padrao_campos("loja", "diretorio_raiz,letra_raiz", "chave", "")
            ' The waiting indicator is closed on both the normal path and the exception path.
            Rotinas.fechar_aguardando()
            ' Or does not short-circuit, so all six checks run, and any single empty table rejects
            ' the load.
            If Rotinas.tb_Vazia(tbVendaPagto) Or
                    Rotinas.tb_Vazia(tbVendaPagtoGrupo) Or
                    Rotinas.tb_Vazia(tbCategoria) Or
                    Rotinas.tb_Vazia(tbParametros) Or
                    Rotinas.tb_Vazia(tbMarca) Or
                    Rotinas.tb_Vazia(tbLoja) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                VendapagtoBindingSource.DataSource = tbVendaPagto
                ' Only diretorio_raiz is tested for DBNull; when it is null, both it and
                ' letra_raiz fall back to 0 and an empty string, and first-row values are used
                ' otherwise.
                If IsDBNull(tbLoja.Rows(0).Item("diretorio_raiz")) Then
                    VariaveisPublicas.stLoja.diretorio_raiz = 0
                    VariaveisPublicas.stLoja.letra_raiz = ""
                Else
                    VariaveisPublicas.stLoja.diretorio_raiz = tbLoja.Rows(0).Item("diretorio_raiz")
                    VariaveisPublicas.stLoja.letra_raiz = tbLoja.Rows(0).Item("letra_raiz")
                End If

                Return True
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Function iniciar_venda() As Boolean
        wl_cashbackutilizado = False
        wn_valorcashback = 0
        wn_descontocashback = 0
        wl_cupomutilizado = False
        wn_valorcupom = 0
        wn_descontocupom = 0
        wl_cupomutilizadoreais = False
        wn_valorcupomreais = 0
        wn_descontocupomreais = 0
        cmdCashback.Visible = False
        bloqueio_tela_cashcupom(False)
        wl_cashbackcupomvalidado = False

        ' The parameters row must exist, which the empty check above ensures. The value "N" hides
        ' the vendor frame's first header button.
        If tbParametros.Rows(0).Item("venda2pedidos") = "N" Then
            fraVendedor.CustomHeaderButtons(0).Properties.Visible = False
        End If
        VariaveisPublicas.stPedidoCliente.fechamento2pedidos = False
        wn_saldo = 0
        wn_valorinicial = 0
        wn_valorpago = 0
        txtPedido.Text = ""
        txtPedido.Enabled = True
        ' Enabling does not undo the hiding above, so the button stays invisible when
        ' venda2pedidos is "N".
        fraVendedor.CustomHeaderButtons(0).Properties.Enabled = True
        cmdPedido.Enabled = True
        lblVendedor.Text = ""
        lblCliente.Text = ""
        lblNomeCliente.Text = ""
        lblCPF.Text = ""
        lblInicial.Text = ""
        lblTotalBruto.Text = "R$ 0,00"
        lblValorPago.Text = "R$ 0,00"
        lblSaldoPagar.Text = "R$ 0,00"
        DsVenda.pedidovenda.Rows.Clear()
        DsCaixa.pagto_venda.Rows.Clear()

        ' Sale actions and the payment group stay disabled until an order is loaded.
        cmdIniciarVenda.Enabled = False
        cmdEditarPedido.Enabled = False
        tilFechamento.Enabled = False
        GroupControl2.Enabled = False
        fraTotalPedido.Text = "Total do Pedido"
        lblTotalBruto.Appearance.BackColor = Color.Transparent
        lblTotalBruto.Appearance.ForeColor = Color.Black
        wn_descontopedido = 0
        wl_pedidooriginaltemdesconto = False
        ' Client fields return to their defaults: person code 1 and client code 0.
        limpar_dados_cliente()
        wn_descontoforma = 0
        lblPedidoEntregaEmCasa.Visible = False
        txtPedido.Focus()
        wl_usocashbackparcial = False
        wl_avisosaidacomnfeemitida = False
        Return True
    End Function
    Function limpar_dados_cliente() As Boolean
        lblNomeCliente.Text = ""
        lblCPF.Text = ""
        fraCliente.CustomHeaderButtons(0).Properties.Visible = False
        fraCliente.CustomHeaderButtons(1).Properties.Visible = False
        wn_codpessoaescolhido = 1
        wc_nomeescolhido = ""
        wc_cpfescolhido = ""
        wc_cnpjescolhido = ""
        wn_codigoclienteescolhido = 0
        Return True
    End Function
    Private Sub txtPedido_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPedido.KeyPress
        ' so_numeros_dev decides whether the key is swallowed, which filters keystrokes to numeric
        ' input.
        e.Handled = Rotinas.so_numeros_dev(e, txtPedido, False)

        ' On Enter the text is trimmed. An empty value, or one that does not parse as an Integer
        ' (for example one too large), exits silently; otherwise the order is loaded.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Dim wn_pedido As Integer
            txtPedido.Text = Trim(txtPedido.Text)
            If txtPedido.Text = "" Then Exit Sub
            If Not Integer.TryParse(txtPedido.Text, wn_pedido) Then Exit Sub
            carrega_pedido(wn_pedido)
        End If

    End Sub
    Private Sub cmdPedido_Click(sender As Object, e As EventArgs) Handles cmdPedido.Click
        With VariaveisPublicas.stPedidoCliente
            ' Query type 4 and a False confirm flag are set before the modal dialog opens, so a
            ' stale confirmation from an earlier search is never reused.
            .tipodeconsulta = 4
            .confirma = False
        End With
        frmConsultaPedidoCliente.ShowDialog()

        ' The order is loaded only when the dialog returns with confirma set True, using the
        ' number it left in stPedidoCliente.
        If VariaveisPublicas.stPedidoCliente.confirma = True Then
            txtPedido.Text = VariaveisPublicas.stPedidoCliente.numero
            carrega_pedido(VariaveisPublicas.stPedidoCliente.numero)
        End If

    End Sub
#End Region


End Class
End Namespace
