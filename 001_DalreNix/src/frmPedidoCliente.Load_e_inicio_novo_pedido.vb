' Sets up the customer order form. On load it fetches the vendor, store and parameter tables along
' with the tbPRModelos, tbPRItens and tbPRModelosBrinde tables. It then either resets the screen
' for a new order or loads an existing one, depending on stPedidoCliente.numero. The flags
' stPedidoCliente.valemercadoria and apenasvisualizar choose, through exibir_ocultar_botoes, which
' buttons and frames can be used, and the keyboard handler applies the same view-only rule to the
' function keys. State is shared through module-level structures (stLoja, stUsuario, stDigital,
' stPedidoCliente) and through the wn_/wl_/wc_ variables that inicio_novo_pedido resets, and any
' load failure disposes the form.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

Namespace DalreNix
Partial Public Class frmPedidoCliente
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Takes the base creation parameters and ORs CP_NOCLOSE_BUTTON into the window class style, so
    ''' that bit is applied when the window handle is created while every other base setting is
    ''' kept.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Function keys are routed to toolbar buttons through PerformClick, so a shortcut runs the
    ''' same handler as a click. F2 to F6 are editing actions and are ignored when the order is
    ''' view-only. F7, F8, F9, F11 and F12 only move focus, exit or search, and they work in every
    ''' mode.
    ''' </summary>
    Private Sub frmPedidoCliente_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If stPedidoCliente.apenasvisualizar = True Then
                    Exit Sub
                End If
                BarButtonItem1.PerformClick()
            Case Keys.F3
                If stPedidoCliente.apenasvisualizar = True Then
                    Exit Sub
                End If
                BarButtonItem2.PerformClick()
            Case Keys.F4
                If stPedidoCliente.apenasvisualizar = True Then
                    Exit Sub
                End If
                BarButtonItem3.PerformClick()
            Case Keys.F5
                If stPedidoCliente.apenasvisualizar = True Then
                    Exit Sub
                End If
                BarButtonItem6.PerformClick()
            Case Keys.F6
                If stPedidoCliente.apenasvisualizar = True Then
                    Exit Sub
                End If
                BarButtonItem5.PerformClick()
            Case Keys.F7
                cmbVendedor.Focus()
            Case Keys.F8
                ' F8 toggles focus: while the product editor is being edited it jumps to the
                ' quantity spinner, and otherwise it returns to the product field.
                If txtProduto.IsEditorActive = True Then
                    spQtd.Focus()
                Else
                    txtProduto.Focus()
                End If
            Case Keys.F9
                BarButtonItem12.PerformClick()
            Case Keys.F11
                ' F11 moves into the items grid only when pedidovenda has at least one row; with
                ' an empty order the key does nothing.
                If DsVenda.pedidovenda.Rows.Count = 0 Then
                    Exit Sub
                End If
                GridControl1.Focus()
            Case Keys.F12
                botao_buscar_produto()
        End Select
    End Sub

    Private Sub frmPedidoCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resets the exchange access key and the internal freight value before any later step
        ' reads them.
        stCupomSatTroca.chaveacesso = ""
        wn_valorfretepedidointerno = 0
        Dim wn_tamanhotela As Integer
        wn_tamanhotela = SystemInformation.WorkingArea.Width

        ' On a working area narrower than 1100 pixels the grid fills the form. On wider screens it
        ' is docked left at 834x549, leaving the remaining width free.
        If wn_tamanhotela < 1100 Then
            GridControl1.Dock = DockStyle.Fill
        Else
            GridControl1.Dock = DockStyle.Left
            GridControl1.Size = New System.Drawing.Point(834, 549)
        End If
        nomes_botoes_teclas()
        wl_editoupedido_e_mexeunodesconto = False

        stUsuario.codigoultimodesconto = 0

        wl_trocadevolucao = False
        wl_produtobrinde = False
        txtProduto.BackColor = Color.White
        txtProduto.ForeColor = Color.Black
        chkCompletar.Checked = marca_box_produto()

        chkAtacado.Checked = False

        pctLogo710x355.Image = frmIncial.pctLogo710x355.Image
        '---------Exibir Imagem Personalizada de acordo com o responsavel

        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        Else
            fraFoto.Visible = stDigital.exibirfotopdv

            lblFoto.Text = ""

            stLoja.bloqueiavenda = dsInicial.Tables("loja").Rows(0).Item("bloqueiavenda")

            ' Numbers -1 and 0 mean there is no saved order, so the screen is reset. Any other
            ' number is loaded by carrega_pedido, and a failed load also disposes the form. For a
            ' new order, the vendor preselected by carregar_tabelas_locais is cleared again by
            ' inicio_novo_pedido.
            Select Case stPedidoCliente.numero
                Case -1, 0
                    inicio_novo_pedido()
                Case Else
                    If carrega_pedido() = False Then
                        Me.Dispose()
                        Exit Sub
                    End If
            End Select
        End If

        ' valemercadoria picks the even layout types (2 or 4), and apenasvisualizar picks the
        ' view-only types (3 or 4) over the editable ones (1 or 2).
        If stPedidoCliente.valemercadoria = True Then
            'botoes novos do funcionário

            If stPedidoCliente.apenasvisualizar = True Then
                exibir_ocultar_botoes(4)
            Else
                exibir_ocultar_botoes(2)
            End If

        Else
            If stPedidoCliente.apenasvisualizar = True Then
                exibir_ocultar_botoes(3)
            Else
                exibir_ocultar_botoes(1)
            End If

        End If

        ' Any nonzero usarteclado shows the key hints on the frames and on the F11 label.
        ' nomes_botoes_teclas adds hints to the toolbar captions only when the value is exactly 1.
        If stLoja.usarteclado = 0 Then
            fraVendedor.Text = "Vendedor"
            fraProduto.Text = "Produto"
            lblF11.Visible = False
            fraProduto.CustomHeaderButtons(0).Properties.Caption = "Buscar"
        Else
            fraVendedor.Text = "(F7) Vendedor"
            fraProduto.Text = "(F8) Produto"
            lblF11.Visible = True
            fraProduto.CustomHeaderButtons(0).Properties.Caption = "Buscar (F12)"
        End If

        ' For this one registration value the Buscar header button is hidden, while the F12 key
        ' still calls botao_buscar_produto.
        If wn_registrocliente = 2056720 Then
            fraProduto.CustomHeaderButtons(0).Properties.Visible = False
        End If


        ' chkAtacado is always hidden for vale mercadoria orders. Otherwise its visibility follows
        ' stLoja.atacado_usar, and Load always starts it unchecked.
        If stPedidoCliente.valemercadoria = True Then
            chkAtacado.Visible = False
        Else
            chkAtacado.Visible = stLoja.atacado_usar
        End If


    End Sub

    Function exibir_ocultar_botoes(wn_tipo As Integer) As Boolean
        'Esta função exibe ou oculta os botões de acordo com o status do pedido
        'Tipo 1 pedidoeditavel
        'Tipo 2 pedido editavel vale mercadoria
        'Tipo 3 pedido não editável 
        'Tipo 4 pedido não editável vale mercadoria

        Select Case wn_tipo
            Case 1
                BarButtonItem1.Enabled = True
                BarButtonItem2.Enabled = True
                BarButtonItem3.Enabled = True
                BarButtonItem5.Enabled = True
                BarButtonItem10.Enabled = True
                BarButtonItem11.Enabled = True
                cmdCombo.Enabled = True
                BarSubItem1.Enabled = True
                fraVendedor.Enabled = True
                fraNomeCliente.Enabled = True
                fraProduto.Visible = True
                fraVale.Visible = False
                cmdCadastroCliente.Enabled = True
                cmdRecebaCasa.Enabled = True
            Case 2
                ' Type 2 is the only case that touches BarButtonItem7 and BarButtonItem8, and no
                ' case enables them again, so once this layout is applied they stay disabled for
                ' the life of the form. This case also leaves fraVendedor as it was.
                BarButtonItem7.Enabled = False
                BarButtonItem8.Enabled = False
                BarButtonItem10.Enabled = True
                BarButtonItem11.Enabled = False
                cmdCombo.Enabled = False
                BarButtonItem1.Enabled = True
                BarButtonItem2.Enabled = True
                BarButtonItem3.Enabled = True
                BarButtonItem5.Enabled = True
                BarSubItem1.Enabled = True
                fraNomeCliente.Enabled = True
                fraProduto.Visible = True
                fraVale.Visible = True
                cmdCadastroCliente.Enabled = False
                cmdRecebaCasa.Enabled = False
            Case 3
                BarButtonItem1.Enabled = False
                BarButtonItem2.Enabled = False
                BarButtonItem3.Enabled = False
                BarButtonItem5.Enabled = False
                BarButtonItem10.Enabled = False
                BarButtonItem11.Enabled = False
                cmdCombo.Enabled = False
                BarSubItem1.Enabled = False
                fraVendedor.Enabled = False
                fraNomeCliente.Enabled = False
                fraProduto.Visible = False
                fraVale.Visible = False
                cmdCadastroCliente.Enabled = False
                cmdRecebaCasa.Enabled = False
            Case 4
                BarButtonItem1.Enabled = False
                BarButtonItem2.Enabled = False
                BarButtonItem3.Enabled = False
                BarButtonItem5.Enabled = False
                BarButtonItem10.Enabled = False
                BarButtonItem11.Enabled = False
                cmdCombo.Enabled = False
                BarSubItem1.Enabled = False
                fraVendedor.Enabled = False
                fraNomeCliente.Enabled = False
                fraProduto.Visible = False
                fraVale.Visible = True
                cmdCadastroCliente.Enabled = False
                cmdRecebaCasa.Enabled = False
        End Select

        Return True
    End Function

    Public Function nomes_botoes_teclas() As Boolean
        'Esta função está alterando o nome dos botões e labels para que seja apresentada a tecla de atalho
        If stLoja.usarteclado = 1 Then
            BarButtonItem1.Caption = "Salvar Pedido (F2)"
            BarButtonItem2.Caption = "Troca (F3)"
            BarButtonItem3.Caption = "Desconto (F4)"
            BarButtonItem5.Caption = "Excluir Item (F6)"
            BarButtonItem6.Caption = "Limpar Desconto (F5)"
            BarButtonItem12.Caption = "Sair (F9)"
            fraVendedor.Text = "(F7) Vendedor"
            fraProduto.Text = "(F8) Produto"
        End If

        Return True
    End Function

    ''' <summary>
    ''' Asks the database server for the current date as text in SQL Server style 103 (dd/mm/yyyy)
    ''' and stores it in wc_today, so the date comes from the server and not from the local clock.
    ''' An empty result makes Rows(0) throw, which ends in the Catch and returns False.
    ''' </summary>
    Function atualizar_wc_today() As Boolean
        tbData.Rows.Clear()
        Try
            exibir_aguardando()
            tbData = carrega_cadastro_query("SELECT CONVERT(varchar(10), getdate(), 103) as datasql")
            fechar_aguardando()
            wc_today = tbData.Rows(0).Item("datasql")
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads everything the form needs at start, and any missing piece returns False, which makes
    ''' Load dispose the form. The three requests are queued in dsApoio and fetched together by
    ''' carrega_lista_tabelas into dsInicial, whose tables are then read by name.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean
        tbPRModelos.Rows.Clear()
        tbPRItens.Rows.Clear()
        tbPRModelosBrinde.Rows.Clear()

        Dim dsApoio As New dsApoio.TabelasSelectDataTable

        ' The vendor request passes cod_loja with the current store code and ativo with 1. The
        ' loja and parametros requests pass empty fields and zero values instead.
        inserir_pedido_select(dsApoio, "vendedor", "vendedor", "*", "cod_loja", stLoja.codigo, "ativo", 1, "codigo", "", "")
        inserir_pedido_select(dsApoio, "loja", "loja", "*", "", 0, "", 0, "chave", "", "")
        inserir_pedido_select(dsApoio, "parametros", "parametros", "*", "", 0, "", 0, "id", "", "")

        dsInicial.Tables.Clear()

        ' The Catch also calls fechar_aguardando, because an exception thrown between
        ' exibir_aguardando and fechar_aguardando would otherwise leave the waiting indicator
        ' open.
        Try
            exibir_aguardando()
            dsInicial = carrega_lista_tabelas(dsApoio)
            tbPRModelos = carrega_pr_modelos(stLoja.codigo)
            tbPRItens = carrega_pr_itens(stLoja.codigo)
            tbPRModelosBrinde = carrega_pr_modelosBrinde(stLoja.codigo)
            fechar_aguardando()

            If dsInicial.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            If tb_Vazia(tbPRModelos) Or tb_Vazia(tbPRItens) Or tb_Vazia(tbPRModelos) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            ' Without any vendor row the form is not opened, because the combo below is
            ' preselected from the codigo of the first row.
            If dsInicial.Tables("vendedor").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem vendedores cadastrados.")
                Return False
            End If

            ' Rows(0) of loja assumes that table has at least one row; if it has none, the
            ' exception is reported through the Catch and the load fails.
            VendedorBindingSource.DataSource = dsInicial.Tables("vendedor")
            cmbVendedor.EditValue = dsInicial.Tables("vendedor").Rows(0).Item("codigo")
            stLoja.DescontoValeAutomatico = devolver_dec_valido(dsInicial.Tables("loja").Rows(0).Item("DescontoValeAutomatico"), 0)
            ' The two automatic vale discount settings are converted by helper functions, with 0
            ' and 1 passed as the second argument for the decimal and the integer field
            ' respectively.
            stLoja.DescontoValeAutomaticoPromo = devolver_int_valido(dsInicial.Tables("loja").Rows(0).Item("DescontoValeAutomaticoPromo"), 1)
            stDigital.exibirfotopdv = dsInicial.Tables("loja").Rows(0).Item("exibirfotopdv")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Resets every per-order variable shared with the rest of the form, so nothing from a previous
    ''' or loaded order carries over. This covers exchange authorisation, the exchange and brinde
    ''' flags, the chosen customer (person code 1, empty name, CPF and CNPJ, client code 0) and the
    ''' SAT exchange key and repository code.
    ''' </summary>
    Function inicio_novo_pedido() As Boolean
        stUsuario.codigoultimotroca = 0

        cmbVendedor.Enabled = True

        BarButtonItem9.Enabled = False

        Me.Text = "Pedido de Venda - NOVO PEDIDO"
        txtCliente.Text = ""
        cmbVendedor.EditValue = Nothing

        ' Clearing pedidovenda empties the items grid, which also makes F11 do nothing until an
        ' item is added.
        DsVenda.pedidovenda.Rows.Clear()
        cmbVendedor.Focus()

        wn_tipoautorizacaotroca = 0
        wl_trocadevolucao = False
        wl_produtobrinde = False
        txtProduto.BackColor = Color.White
        txtProduto.ForeColor = Color.Black
        wn_codpessoaescolhido = 1
        wc_nomeescolhido = ""
        wc_cpfescolhido = ""
        wc_cnpjescolhido = ""
        wn_codigoclienteescolhido = 0
        wc_satchaveacessotroca = ""
        wn_codrespositorisattroca = 0
        ' The customer frame is titled Funcionário for vale mercadoria orders and Cliente
        ' otherwise.
        If stPedidoCliente.valemercadoria = True Then
            fraNomeCliente.Text = "Funcionário"
        Else
            fraNomeCliente.Text = "Cliente"
        End If

        ' The customer frame's header button starts hidden on every new order.
        fraNomeCliente.CustomHeaderButtons(0).Properties.Visible = False

        Return True
    End Function
End Class
End Namespace
