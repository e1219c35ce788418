' Receives goods against an electronic invoice that has already been reconciled. The user enters
' the access key, and the form loads a DataSet of named tables from the server. It uses
' WebServiceLocal when wc_tipoacesso is "D" and a SOAP client at wc_cnWeb otherwise. It then
' checks the invoice status and store ownership, and fills seven form-level DataTables that
' describe the receipt. Those tables stay in fields between validation and confirmation, so the
' confirm button posts what preparar_tabelas built from the last validated key. The post is
' enabled only by ticking chkAceito, and after it succeeds the label frame appears so the
' receipt's products can be reloaded and labels printed.
Option Strict Off
Option Explicit On
Imports RestSharp
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors


Namespace DalreNix
''' <summary>
''' Screen for one reconciled receipt at a time: a key is validated once, after which the key box
''' and validate button stay disabled until the form is closed.
''' </summary>
Public Class frmReceberConciliado

    ''' <summary>
    ''' Each table that is posted to the server has a TableName set, because a DataTable cannot be
    ''' serialized without one. The columns are added lazily in preparar_tabelas and then reused,
    ''' and only the rows are cleared on a later run.
    ''' </summary>
    Dim tbVarRecebimento As New DataTable("recebimento")
    Dim tbreceber_modelos As New DataTable("receber_modelos")
    Dim tbreceber_itens As New DataTable("receber_itens")
    Dim tbmodelos_ncm As New DataTable("modelos_ncm")
    Dim tbmarcas As New DataTable("marcas")
    Dim tbCabecalho As New DataTable("cabecalho")
    Dim tbTituloIncluir As New DataTable("tituloincluir")
    ''' <summary>
    ''' Replaced as a whole by each server call in validar_chaveacesso. Every other method reads its
    ''' tables by name (repositorio_nfe, listapedidos, prod, lojarecebe, cpnota, parametros and
    ''' others), so those names must match what the server returns.
    ''' </summary>
    Public dsLocal As New DataSet

    ''' <summary>
    ''' Filled by carrega_pedidos_receber_para_etiqueta with the products to print labels for; the
    ''' column names "qtde" and "cod_produto" are passed on to the label routine.
    ''' </summary>
    Dim tbReceber As New DataTable
    ''' <summary>
    ''' Compared with 2 when the current store is a deposit, to decide whether stock enters the
    ''' receiving store or the current one.
    ''' </summary>
    Dim wn_tipoentradaCD As Integer
    ''' <summary>
    ''' Set by validar_chaveacesso to the store the receipt is recorded for.
    ''' </summary>
    Dim wn_lojarecebimento As Integer
    ''' <summary>
    ''' Set by validar_chaveacesso and passed to preparar_tabelas as the store whose stock is
    ''' increased.
    ''' </summary>
    Dim wn_lojaentradaestoque As Integer

    ''' <summary>
    ''' Store register loaded at startup; the form refuses to open if it comes back empty.
    ''' </summary>
    Dim tbLoja As New DataTable

    ''' <summary>
    ''' Win32 class style that disables the window's close box, so the user leaves only through the
    ''' form's own buttons.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Starts from the base parameters and ORs in the extra style, so every other style the
            ' base class sets is kept.
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Refuses to open while the system is paused for database communication, then resets every
    ''' label and frame so only the key entry is active.
    ''' </summary>
    Private Sub frmReceberConciliado_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        If RotinasDados.em_comunicacao_banco Then
            Rotinas.mensagem("Atenção!", "Sistema em PAUSA. Não pode ser feito recebimento neste momento.")
            ' Dispose is used instead of Close because the form is being torn down during its own
            ' Load.
            Me.Dispose()
            Exit Sub
        End If

        ' If the store register cannot be loaded, the form disposes itself; the error message has
        ' already been shown inside carregar_tabelas_locais.
        If Me.carregar_tabelas_locais Then

            Me.chkAceito.Enabled = True
            txtChaveAcesso.Text = ""
            fraDetalhes.Visible = False
            txtChaveAcesso.Enabled = True
            cmdValidarChave.Enabled = True
            lblRazao.Text = ""
            lblNota.Text = ""
            lblEmissao.Text = ""
            lblValor.Text = ""
            lblItens.Text = ""
            lblSucesso.Visible = False
            fraEtiqueta.Visible = False
            lblLojaRecebimento.Visible = False

        Else

            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Loads the store register between the wait indicator calls. It returns False both when the
    ''' table is empty and when loading throws, and each case shows its own message.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean

        tbLoja.Rows.Clear()

        Try
            Call Rotinas.exibir_aguardando()

            ' Replaces the table reference, so the Rows.Clear above only affects the old instance.
            tbLoja = RotinasDados.carrega_cadastro_padrao("loja", "chave", "")

            Call Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbLoja) Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same sequence as pressing Enter in the key box: validate, lock key entry, show details, and
    ''' require a fresh acceptance tick before confirming.
    ''' </summary>
    Private Sub cmdValidarChave_Click(sender As Object, e As EventArgs) Handles cmdValidarChave.Click

        If validar_chaveacesso() Then

            txtChaveAcesso.Enabled = False
            cmdValidarChave.Enabled = False
            fraDetalhes.Visible = True

            ' Unticking fires chkAceito_CheckedChanged, which also disables cmdConfirma; the
            ' explicit disable below covers the case where the box was already unticked and no
            ' event fires.
            chkAceito.Checked = False

            cmdConfirma.Enabled = False

            ' Safe to read row 0 here because validar_chaveacesso returns True only after checking
            ' that repositorio_nfe has at least one row.
            With Me.dsLocal.Tables("repositorio_nfe").Rows(0)
                lblRazao.Text = .Item("razao")
                lblNota.Text = .Item("numeronf")
                ' "d" gives the short date of the current culture, and "n2" gives a grouped number
                ' with two decimals.
                lblEmissao.Text = Format(.Item("emissaonf"), "d")
                lblValor.Text = Format(.Item("valornf"), "n2")
                ' Shows the summed quantity of products, not the number of product rows.
                lblItens.Text = conta_itens()
            End With
        End If

    End Sub

    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        ' Only the Return key triggers validation; every other key is typed normally.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If validar_chaveacesso() Then

                txtChaveAcesso.Enabled = False
                cmdValidarChave.Enabled = False
                fraDetalhes.Visible = True

                chkAceito.Checked = False

                cmdConfirma.Enabled = False

                With Me.dsLocal.Tables("repositorio_nfe").Rows(0)
                    lblRazao.Text = .Item("razao")
                    lblNota.Text = .Item("numeronf")
                    lblEmissao.Text = Format(.Item("emissaonf"), "d")
                    lblValor.Text = Format(.Item("valornf"), "n2")
                    lblItens.Text = conta_itens()
                End With

            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the key locally (length, then check through Rotinas.validachavenfe), fetches the
    ''' invoice data, rejects by status and store, decides the receiving and stock stores, and
    ''' finally builds the posting tables. Any False return leaves the details frame hidden because
    ''' the callers only reveal it on True.
    ''' </summary>
    Function validar_chaveacesso() As Boolean

        ' The spaces are removed and written back into the box before the length test, so a pasted
        ' key with separators still passes if it has 44 significant characters.
        txtChaveAcesso.Text = Rotinas.tira_espacos(txtChaveAcesso.Text)

        If Len(txtChaveAcesso.Text) <> 44 Then
            Rotinas.mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If

        If Not Rotinas.validachavenfe(txtChaveAcesso.Text) Then
            Rotinas.mensagem("Atenção!", "Chave de Acesso inválida.")
            Return False
        End If

        Dim wl_resultado As Boolean = True

        ' These tables are cleared before the fetch, so a failed validation leaves them empty
        ' rather than holding data from a previous key.
        tbProdutosXML.Rows.Clear()
        tbDuplicatasXML.Rows.Clear()

        Rotinas.exibir_aguardando()

        ' "D" selects the in-process WebServiceLocal path; any other value goes through the SOAP
        ' client at the configured endpoint address.
        If wc_tipoacesso = "D" Then

            Try
                dsLocal = WebServiceLocal.recebimento_conciliado_select_tabelas(wn_wregcliente, txtChaveAcesso.Text)
            Catch ex As Exception
                ' Exceptions are swallowed here and turned into one generic database message
                ' below, after the wait indicator is closed.
                wl_resultado = False
            End Try

        Else
            Try

                Dim cnweb As New webLordaNor.ServiceNVSoapClient
                ' The endpoint is overridden at run time, so the address in configuration is not
                ' the one used.
                cnweb.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                dsLocal = cnweb.recebimento_conciliado_select_tabelas(wn_wregcliente, txtChaveAcesso.Text)
                cnweb.Close()

            Catch ex As Exception
                wl_resultado = False
            End Try

        End If
        Rotinas.fechar_aguardando()

        If Not wl_resultado Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' An empty DataSet is treated as a database failure, which is different from a valid
        ' response with no matching invoice.
        If dsLocal.Tables.Count = 0 Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If dsLocal.Tables("repositorio_nfe").Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "XML não encontrado no repositório.")
            Return False
        End If

        ' With Option Strict Off the status object is compared late-bound with the integer cases.
        ' Only status 2 lets validation continue; 1 means not reconciled, 5 means already
        ' received, and every other value is refused.
        Select Case dsLocal.Tables("repositorio_nfe").Rows(0).Item("cod_status")
            Case 1
                Rotinas.mensagem("Atenção!", "XML não está conciliado.")
                Return False
            ' An empty Case in VB does not fall through to the next one, so status 2 just leaves
            ' the Select and goes on.
            Case 2
            Case 5
                Rotinas.mensagem("Atenção!", "Já foi feito recebimento desta nota.")
                Return False
            Case Else
                Rotinas.mensagem("Atenção!", "XML sem permissão para recebimento.")
                Return False
        End Select

        ' Deposit stores may receive invoices reconciled for any store; every other store must
        ' match cod_lojaconcilia exactly.
        If Not stLoja.deposito Then
            If Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("cod_lojaconcilia") <> stLoja.codigo Then
                Rotinas.mensagem("Atenção!", "XML não pertence a essa loja.")
                Return False
            End If
        End If

        ' Any row in avisos opens the message dialog modally. The two stPedido texts are blanked
        ' first so no earlier text is shown.
        If dsLocal.Tables("avisos").Rows.Count <> 0 Then

            stPedido.avisogeral = ""
            stPedido.avisoloja = ""

            frmMensagemPedido.ShowDialog()

        End If


        ' Deposit: the receipt belongs to the store in lojarecebe. With tipo 2 that store also
        ' takes the stock; otherwise the deposit itself does.
        If stLoja.deposito Then

            If wn_tipoentradaCD = 2 Then
                lblLojaRecebimento.Text = "Recebimento para Loja: " & dsLocal.Tables("lojarecebe").Rows(0).Item("fantasia") & " - Entrada de Estoque para Loja: " & dsLocal.Tables("lojarecebe").Rows(0).Item("fantasia")
                lblLojaRecebimento.Visible = True

                wn_lojarecebimento = dsLocal.Tables("lojarecebe").Rows(0).Item("codigo")

                wn_lojaentradaestoque = dsLocal.Tables("lojarecebe").Rows(0).Item("codigo")


            Else
                ' Example: a deposit receiving for store 7 with tipo 0 records the receipt under 7
                ' but adds stock to the deposit's own code.
                lblLojaRecebimento.Text = "Recebimento para Loja: " & dsLocal.Tables("lojarecebe").Rows(0).Item("fantasia") & " - Entrada de Estoque para Loja: " & stLoja.descricao
                lblLojaRecebimento.Visible = True

                wn_lojarecebimento = dsLocal.Tables("lojarecebe").Rows(0).Item("codigo")

                wn_lojaentradaestoque = stLoja.codigo
            End If

        Else

            ' A non-deposit store receives for itself. Stock goes to LojaMovEstoque when that is
            ' non-zero, and to the store itself when it is zero.
            lblLojaRecebimento.Visible = False

            wn_lojarecebimento = stLoja.codigo

            If stLoja.LojaMovEstoque = 0 Then

                wn_lojaentradaestoque = stLoja.codigo

            Else

                wn_lojaentradaestoque = stLoja.LojaMovEstoque

            End If

        End If

        ' The order's store is the lojarecebe store for deposits and the current store otherwise.
        ' It is passed on as wn_codigoloja and is independent of the stock store.
        Dim wn_lojadopedido As Integer = stLoja.codigo
        If stLoja.deposito Then wn_lojadopedido = Me.dsLocal.Tables("lojarecebe").Rows(0).Item("codigo")

        ' The validation result is whatever table building returns, so a failure while filling the
        ' tables also keeps the details hidden.
        Return preparar_tabelas(wn_lojadopedido, wn_lojaentradaestoque)

    End Function

    ''' <summary>
    ''' Sums qcom over every row whose cod_modelocor matches, skipping DBNull and values not above
    ''' zero. Example: rows for color 10 with qcom 4, 0, -1 and null give 4.
    ''' </summary>
    Function retorna_qtd_modelocor(tb As DataTable, wn_codmodelocor As Integer) As Integer

        Dim wn_qtdcor As Integer = 0

        For i As Integer = 0 To tb.Rows.Count - 1

            With tb.Rows(i)

                If .Item("cod_modelocor") = wn_codmodelocor Then

                    If Not IsDBNull(.Item("qcom")) Then
                        If .Item("qcom") > 0 Then
                            wn_qtdcor += .Item("qcom")
                        End If
                    End If

                End If

            End With

        Next

        Return wn_qtdcor

    End Function

    ''' <summary>
    ''' Builds the posting tables from dsLocal. Each table's columns are created only on first use
    ''' and only its rows are cleared on later calls. Any exception closes the wait indicator, shows
    ''' the message and returns False, which can leave the tables partly filled.
    ''' </summary>
    Function preparar_tabelas(wn_lojadopedido As Integer, wn_lojaentraestoque As Integer) As Boolean

        Call Rotinas.exibir_aguardando()

        Try

            ' A filled Columns collection means the schema was built on an earlier validation, so
            ' only the rows are reset.
            If tbVarRecebimento.Columns.Count = 0 Then
                With tbVarRecebimento
                    .Columns.Add("wn_codigoloja", GetType(Integer))
                    .Columns.Add("wn_codigopedido", GetType(Integer))
                    .Columns.Add("wn_codigousuario", GetType(Integer))
                    .Columns.Add("wc_ndocumento", GetType(String))

                    .Columns.Add("wn_numeronf", GetType(Integer))
                    .Columns.Add("wn_valornf", GetType(Single))
                    .Columns.Add("wd_emissaonf", GetType(Date))

                    .Columns.Add("wl_logqtdok", GetType(Boolean))
                    .Columns.Add("wl_outradata", GetType(Boolean))
                    .Columns.Add("wd_outradata", GetType(Date))

                    .Columns.Add("wc_chaveacesso", GetType(String))
                    .Columns.Add("wn_chavefornecedor", GetType(Integer))
                    .Columns.Add("wc_serienf", GetType(String))

                    .Columns.Add("wn_codigolojaentradaestoque", GetType(Integer))

                    .Columns.Add("wn_vicmsnota", GetType(Single))
                    .Columns.Add("wn_vicmspedido", GetType(Single))

                    .Columns.Add("wn_cpnotajalancada", GetType(Integer))

                    .Columns.Add("wl_logforma", GetType(Boolean))

                    .Columns.Add("wc_lancarpagar", GetType(String))

                    .Columns.Add("wc_tiporecebimento", GetType(String))
                    .Columns.Add("wn_codigorepositorio", GetType(Integer))

                End With
            Else
                tbVarRecebimento.Rows.Clear()
            End If

            ' Exactly one row of receipt-level parameters is sent; every field below reads from it
            ' as row 0.
            tbVarRecebimento.Rows.Add()

            With tbVarRecebimento.Rows(0)
                .Item("wn_codigoloja") = wn_lojadopedido
                ' Only the first order in listapedidos supplies the order code and document
                ' number, even when the table holds several orders.
                .Item("wn_codigopedido") = Me.dsLocal.Tables("listapedidos").Rows(0).Item("codigo")
                .Item("wn_codigousuario") = stUsuario.codigo
                .Item("wc_ndocumento") = Me.dsLocal.Tables("listapedidos").Rows(0).Item("codigopedido")

                .Item("wn_numeronf") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("numeronf")
                .Item("wn_valornf") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("valornf")
                ' The emission date goes through Rotinas.data12 before being stored in a Date
                ' column.
                .Item("wd_emissaonf") = Rotinas.data12(Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("emissaonf"))
                .Item("wl_logqtdok") = True
                .Item("wl_outradata") = False
                ' No alternate date is used (wl_outradata is False), yet the column still needs a
                ' value, so today is stored.
                .Item("wd_outradata") = Today

                .Item("wc_chaveacesso") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("chaveacessonfe")
                .Item("wn_chavefornecedor") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("cod_chavefornecedorendereco")
                .Item("wc_serienf") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("serienf")

                .Item("wn_codigolojaentradaestoque") = wn_lojaentraestoque

                .Item("wn_vicmsnota") = Me.dsLocal.Tables("listapedidos").Rows(0).Item("valoricmsitem")
                .Item("wn_vicmspedido") = Me.dsLocal.Tables("listapedidos").Rows(0).Item("valoricmspedido")

                Dim wn_cpJaLancada As Integer
                ' The first cpnota row's code is used when one exists; 0 means no payable has been
                ' recorded for this invoice yet.
                If Me.dsLocal.Tables("cpnota").Rows.Count <> 0 Then
                    wn_cpJaLancada = Me.dsLocal.Tables("cpnota").Rows(0).Item("codigo")
                Else
                    wn_cpJaLancada = 0
                End If
                .Item("wn_cpnotajalancada") = wn_cpJaLancada

                .Item("wl_logforma") = False

                ' The parameter is compared as text: only "F" stops payables from being created
                ' ("N"); any other value, including unexpected ones, gives "S".
                If Me.dsLocal.Tables("parametros").Rows(0).Item("LancaPagarConciliacao") = "F" Then
                    .Item("wc_lancarpagar") = "N"
                Else
                    .Item("wc_lancarpagar") = "S"
                End If

                ' "C" tags the receipt type; the repository code links the posted receipt back to
                ' the stored invoice.
                .Item("wc_tiporecebimento") = "C"
                .Item("wn_codigorepositorio") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("codigo")

            End With

            If tbreceber_modelos.Columns.Count = 0 Then
                With tbreceber_modelos
                    .Columns.Add("codigo", GetType(Integer))
                    .Columns.Add("precovenda", GetType(Single))
                    .Columns.Add("precocusto", GetType(Single))
                    .Columns.Add("precoparcelado", GetType(Single))
                    .Columns.Add("cod_modelo", GetType(Integer))
                    .Columns.Add("cod_pedcompra", GetType(Integer))
                    .Columns.Add("qtdmodelocor", GetType(Integer))
                End With
            Else
                tbreceber_modelos.Rows.Clear()
            End If

            Dim wn_rg, wn_qtdcor As Integer

            ' tbreceber_modelos was emptied above, so each new row's index equals wn_rg; the
            ' direct Rows(wn_rg) indexing depends on that.
            For wn_rg = 0 To Me.dsLocal.Tables("modelorecebidos").Rows.Count - 1

                With Me.dsLocal.Tables("modelorecebidos").Rows(wn_rg)

                    tbreceber_modelos.Rows.Add()

                    tbreceber_modelos.Rows(wn_rg).Item("codigo") = .Item("cod_modelocor")
                    tbreceber_modelos.Rows(wn_rg).Item("precovenda") = .Item("precovenda")
                    tbreceber_modelos.Rows(wn_rg).Item("precocusto") = .Item("precocusto")
                    tbreceber_modelos.Rows(wn_rg).Item("precoparcelado") = .Item("precocompraparcelado")
                    tbreceber_modelos.Rows(wn_rg).Item("cod_modelo") = .Item("cod_modelo")
                    tbreceber_modelos.Rows(wn_rg).Item("cod_pedcompra") = .Item("cod_pedcompra")

                    ' The quantity received per color is summed from the invoice products in prod,
                    ' not taken from modelorecebidos.
                    tbreceber_modelos.Rows(wn_rg).Item("qtdmodelocor") = retorna_qtd_modelocor(Me.dsLocal.Tables("prod"), .Item("cod_modelocor"))

                End With

            Next

            ' Only for these two values of wn_registrocliente are the other colors of each
            ' received model added, with zero quantity.
            If wn_registrocliente = 2054000 Or wn_registrocliente = 5001609 Then
                Call Me.incluir_todas_cores_modelo(Me.dsLocal.Tables("modelostodascores"))
            End If

            If tbreceber_itens.Columns.Count = 0 Then
                With tbreceber_itens
                    .Columns.Add("codigo", GetType(Integer))
                    .Columns.Add("cod_produto", GetType(Integer))
                    .Columns.Add("recebido", GetType(Integer))
                    .Columns.Add("cod_modelo", GetType(Integer))
                    .Columns.Add("qtdepedida", GetType(Integer))
                    .Columns.Add("precocusto_pedido", GetType(Single))
                    .Columns.Add("precovenda_pedido", GetType(Single))
                    .Columns.Add("cod_pedcompra", GetType(Integer))
                End With
            Else
                tbreceber_itens.Rows.Clear()
            End If

            ' One item row per product line in prod. The invoice quantity qcom goes to recebido
            ' and the ordered qtde goes to qtdepedida, so the server receives both.
            For wn_rg = 0 To Me.dsLocal.Tables("prod").Rows.Count - 1

                With Me.dsLocal.Tables("prod").Rows(wn_rg)

                    tbreceber_itens.Rows.Add()

                    tbreceber_itens.Rows(wn_rg).Item("codigo") = .Item("cod_pedcompraitem")
                    tbreceber_itens.Rows(wn_rg).Item("cod_produto") = .Item("cod_produto")
                    tbreceber_itens.Rows(wn_rg).Item("recebido") = .Item("qcom")
                    tbreceber_itens.Rows(wn_rg).Item("cod_modelo") = .Item("cod_modelo")
                    tbreceber_itens.Rows(wn_rg).Item("qtdepedida") = .Item("qtde")
                    tbreceber_itens.Rows(wn_rg).Item("precocusto_pedido") = .Item("precocusto")
                    tbreceber_itens.Rows(wn_rg).Item("precovenda_pedido") = .Item("precovenda")
                    tbreceber_itens.Rows(wn_rg).Item("cod_pedcompra") = .Item("cod_pedcompra")

                End With

            Next

            ' Only the columns of this table are created; no rows are added to it in this form, so
            ' it is posted empty.
            If tbmodelos_ncm.Columns.Count = 0 Then
                With tbmodelos_ncm
                    .Columns.Add("codigo", GetType(Integer))
                    .Columns.Add("descricao", GetType(String))
                    .Columns.Add("ncm", GetType(String))
                    .Columns.Add("itotal", GetType(Single))
                    .Columns.Add("ifederal", GetType(Single))
                    .Columns.Add("iestadual", GetType(Single))
                End With
            Else
                tbmodelos_ncm.Rows.Clear()
            End If

            If tbmarcas.Columns.Count = 0 Then
                With tbmarcas
                    .Columns.Add("codigo", GetType(Integer))
                    .Columns.Add("cnpj", GetType(String))
                End With
            Else
                ' DataTable.Clear removes the rows and keeps the columns, like Rows.Clear on the
                ' other tables.
                tbmarcas.Clear()
            End If

            For wn_rg = 0 To Me.dsLocal.Tables("marcas").Rows.Count - 1

                With Me.dsLocal.Tables("marcas").Rows(wn_rg)

                    tbmarcas.Rows.Add()

                    tbmarcas.Rows(wn_rg).Item("codigo") = .Item("codigo")
                    tbmarcas.Rows(wn_rg).Item("cnpj") = .Item("cnpj")

                End With

            Next

            'codigo marca e cnpj

            If tbCabecalho.Columns.Count = 0 Then

                With tbCabecalho
                    .Columns.Add("nota", GetType(String))
                    .Columns.Add("cod_lojalanca", GetType(Integer))
                    .Columns.Add("cod_ccusto", GetType(Integer))
                    .Columns.Add("cod_fornecedor", GetType(Integer))
                    .Columns.Add("cod_grupo", GetType(Integer))
                    .Columns.Add("cod_subgrupo", GetType(Integer))
                    .Columns.Add("dtemissao", GetType(Date))
                    .Columns.Add("vlbruto", GetType(Single))
                    .Columns.Add("vldesconto", GetType(Single))
                    .Columns.Add("vlliquido", GetType(Single))
                    .Columns.Add("cod_pedido", GetType(Integer))
                    .Columns.Add("cod_usuario", GetType(Integer))
                    .Columns.Add("automatico", GetType(String))
                    .Columns.Add("obs", GetType(String))
                    .Columns.Add("chaveacesso", GetType(String))
                    .Columns.Add("chavecnpj", GetType(String))

                End With

            Else

                tbCabecalho.Rows.Clear()

            End If

            If tbTituloIncluir.Columns.Count = 0 Then
                With tbTituloIncluir
                    .Columns.Add("nparcela", GetType(Integer))
                    .Columns.Add("titulo", GetType(String))
                    .Columns.Add("cod_local", GetType(Integer))
                    .Columns.Add("extra", GetType(String))
                    .Columns.Add("dtvencimento", GetType(Date))
                    .Columns.Add("vloriginal", GetType(Single))
                    .Columns.Add("vldesconto", GetType(Single))
                    .Columns.Add("documento", GetType(String))
                    .Columns.Add("cod_cc", GetType(Integer))
                End With
            Else
                tbTituloIncluir.Rows.Clear()
            End If

            ' A single header row for the payable, built from the invoice plus the first rows of
            ' ccusto, grupoconta and subgrupoconta.
            tbCabecalho.Rows.Add()

            With tbCabecalho.Rows(0)

                .Item("nota") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("numeronf")
                .Item("cod_lojalanca") = stLoja.codigo
                .Item("cod_ccusto") = Me.dsLocal.Tables("ccusto").Rows(0).Item("codigo")
                .Item("cod_fornecedor") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("cod_fornecedor")
                .Item("cod_grupo") = Me.dsLocal.Tables("grupoconta").Rows(0).Item("codigo")
                .Item("cod_subgrupo") = Me.dsLocal.Tables("subgrupoconta").Rows(0).Item("codigo")
                .Item("dtemissao") = Rotinas.data12(Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("emissaonf"))
                ' Gross is rebuilt by adding the discount back. Example: valornf 900 and vDesc 100
                ' give vlbruto 1000, vldesconto 100 and vlliquido 900; with vDesc 0 gross equals
                ' valornf.
                If Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("vDesc") = 0 Then
                    .Item("vlbruto") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("valornf")
                    .Item("vldesconto") = 0
                Else
                    .Item("vlbruto") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("valornf") + Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("vDesc")
                    .Item("vldesconto") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("vDesc")
                End If
                .Item("vlliquido") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("valornf")
                .Item("cod_pedido") = Me.dsLocal.Tables("listapedidos").Rows(0).Item("codigo")
                .Item("cod_usuario") = stUsuario.codigo
                .Item("automatico") = "N"
                .Item("obs") = ""
                .Item("chaveacesso") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("chaveacessonfe")
                .Item("chavecnpj") = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("cod_chavefornecedorendereco")

            End With

            ' One installment per duplicata in the invoice, numbered from 1 in table order. Three
            ' rows give nparcela 1, 2 and 3, and an invoice without duplicatas gives no
            ' installments.
            For wn_rg = 0 To Me.dsLocal.Tables("repositorio_nfe_dup").Rows.Count - 1

                tbTituloIncluir.Rows.Add()

                With tbTituloIncluir.Rows(tbTituloIncluir.Rows.Count - 1)

                    .Item("titulo") = Me.dsLocal.Tables("repositorio_nfe_dup").Rows(wn_rg).Item("nDup")
                    .Item("nparcela") = wn_rg + 1
                    ' Every installment uses the first localtitulo row as its collection place.
                    .Item("cod_local") = Me.dsLocal.Tables("localtitulo").Rows(0).Item("codigo")
                    .Item("extra") = "N"
                    .Item("dtvencimento") = Rotinas.data12(Me.dsLocal.Tables("repositorio_nfe_dup").Rows(wn_rg).Item("dVenc"))
                    .Item("vloriginal") = Me.dsLocal.Tables("repositorio_nfe_dup").Rows(wn_rg).Item("vDup")
                    .Item("vldesconto") = 0
                    .Item("documento") = ""

                    ' A null cost center code in ccusto is sent as 0 rather than DBNull.
                    If IsDBNull(Me.dsLocal.Tables("ccusto").Rows(0).Item("cod_cc")) Then
                        .Item("cod_cc") = 0
                    Else
                        .Item("cod_cc") = Me.dsLocal.Tables("ccusto").Rows(0).Item("cod_cc")
                    End If
                End With

            Next

        Catch ex As Exception
            ' The wait indicator is closed before the message so the error is not hidden behind
            ' it.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

        Rotinas.fechar_aguardando()

        Return True

    End Function

    ''' <summary>
    ''' Sums qCom over all prod rows and skips nulls; negative values are included here, unlike in
    ''' retorna_qtd_modelocor. Example: 3, null and 2 give 5.
    ''' </summary>
    Function conta_itens() As Integer

        Dim wn_qtde As Integer = 0

        For i As Integer = 0 To Me.dsLocal.Tables("prod").Rows.Count - 1
            With Me.dsLocal.Tables("prod").Rows(i)
                If Not IsDBNull(.Item("qCom")) Then wn_qtde += .Item("qCom")
            End With
        Next

        Return wn_qtde

    End Function

    ''' <summary>
    ''' Adds a row to tbreceber_modelos for each color in tbCores whose model and color pair is not
    ''' already there. It always returns True.
    ''' </summary>
    Function incluir_todas_cores_modelo(tbCores As DataTable) As Boolean

        'incluir todas as cores do modelo na outra tabela

        For wn_rgCores As Integer = 0 To tbCores.Rows.Count - 1

            With tbCores.Rows(wn_rgCores)

                Dim wl_novainforcor As Boolean = True

                For wn_rg As Integer = 0 To tbreceber_modelos.Rows.Count - 1
                    ' A color counts as present only when both the model and the color code match
                    ' an existing row; a match on model alone does not count.
                    If tbreceber_modelos.Rows(wn_rg).Item("cod_modelo") = tbCores.Rows(wn_rgCores).Item("cod_modelo") And tbreceber_modelos.Rows(wn_rg).Item("codigo") = .Item("cod_modelocor") Then
                        wl_novainforcor = False
                        Exit For
                    End If
                Next

                ' Colors that are already present keep their received quantity and are not
                ' duplicated.
                If wl_novainforcor = False Then Continue For

                Dim wn_precoVenda As Single = 0
                Dim wn_precoParcelado As Single = 0
                Dim wn_cod_pedcompra As Integer

                ' Sale price, installment price and order code are copied from the first existing
                ' row of the same model. If none exists, the prices stay 0 and cod_pedcompra stays
                ' at the Integer default of 0.
                For wn_rg As Integer = 0 To tbreceber_modelos.Rows.Count - 1
                    If tbreceber_modelos.Rows(wn_rg).Item("cod_modelo") = tbCores.Rows(wn_rgCores).Item("cod_modelo") Then
                        wn_precoVenda = tbreceber_modelos.Rows(wn_rg).Item("precovenda")
                        wn_precoParcelado = tbreceber_modelos.Rows(wn_rg).Item("precoparcelado")
                        wn_cod_pedcompra = tbreceber_modelos.Rows(wn_rg).Item("cod_pedcompra")
                        Exit For
                    End If
                Next

                tbreceber_modelos.Rows.Add()

                With tbreceber_modelos.Rows(tbreceber_modelos.Rows.Count - 1)
                    .Item("codigo") = tbCores.Rows(wn_rgCores).Item("cod_modelocor")
                    .Item("precovenda") = wn_precoVenda
                    ' Cost comes from the color row itself, while the sale prices are inherited
                    ' from the model's received color.
                    .Item("precocusto") = tbCores.Rows(wn_rgCores).Item("precocusto")
                    .Item("precoparcelado") = wn_precoParcelado
                    .Item("cod_modelo") = tbCores.Rows(wn_rgCores).Item("cod_modelo")
                    .Item("cod_pedcompra") = wn_cod_pedcompra
                    ' Zero quantity marks the color as registered for the model without any units
                    ' received.
                    .Item("qtdmodelocor") = 0
                End With

            End With

        Next

        Return True


    End Function

    ''' <summary>
    ''' Posts the order list and every table built by preparar_tabelas in one server call after a
    ''' yes/no confirmation. The result table's first row says whether it succeeded (vf) and carries
    ''' the message otherwise.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not Rotinas.confirma("Receber", "Confirma recebimento dos produtos da Nota nº " & lblNota.Text & " ?") Then Exit Sub

        Dim tbResultado As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                tbResultado = WebServiceLocal.recebimento_pedido_IntegradoConciliado(wn_wregcliente, Me.dsLocal.Tables("listapedidos"), tbVarRecebimento, tbreceber_modelos, tbreceber_itens, tbmodelos_ncm, tbmarcas, tbCabecalho, tbTituloIncluir)
            Catch ex As Exception
                Rotinas.erro_comum(Err.Description)
                Exit Sub
            End Try

        Else
            Try

                Dim cnweb As New webLordaNor.ServiceNVSoapClient
                cnweb.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                tbResultado = cnweb.recebimento_pedido_IntegradoConciliado(wn_wregcliente, Me.dsLocal.Tables("listapedidos"), tbVarRecebimento, tbreceber_modelos, tbreceber_itens, tbmodelos_ncm, tbmarcas, tbCabecalho, tbTituloIncluir)
                cnweb.Close()


            Catch ex As Exception

                Rotinas.erro_comum(Err.Description)
                Exit Sub

            End Try

        End If

        Rotinas.fechar_aguardando()

        ' Row 0 of the result is read directly; vf True locks confirmation and reveals the success
        ' label and the label-printing frame.
        If tbResultado.Rows(0).Item("vf") = True Then

            ' Shared flag that tells code outside this form a receipt was completed.
            stRecebimento.confirma = True
            cmdConfirma.Enabled = False
            chkAceito.Enabled = False

            lblSucesso.Visible = True
            fraEtiqueta.Visible = True

        Else

            ' On failure the server's own message is shown and confirmation stays enabled, so the
            ' user can try again with the same tables.
            Rotinas.erro_comum(tbResultado.Rows(0).Item("mensagem"))

        End If

    End Sub

    ''' <summary>
    ''' The confirm button follows the acceptance box in both directions.
    ''' </summary>
    Private Sub chkAceito_CheckedChanged(sender As Object, e As EventArgs) Handles chkAceito.CheckedChanged
        cmdConfirma.Enabled = chkAceito.Checked
    End Sub

    ''' <summary>
    ''' Reloads the received products from the server, then hands them to the label routine keyed by
    ''' quantity and product code.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If Not carrega_pedidos_receber_para_etiqueta() Then Exit Sub

        ' "qtde" and "cod_produto" name the tbReceber columns the label routine reads for how many
        ' labels and which product.
        Call Impressao.concetrador_rotinas_etiqueta(tbReceber, "qtde", "cod_produto", "P", False, "", "")

    End Sub

    ''' <summary>
    ''' Fetches the products of the received invoice by its repository code, with the same local or
    ''' SOAP switch as the other calls. Both a failed call and an empty result show the database
    ''' message and return False.
    ''' </summary>
    Function carrega_pedidos_receber_para_etiqueta() As Boolean

        Dim wl_resultado As Boolean = True

        ' The repository code is read from the DataSet loaded at validation, so this only works
        ' after a successful validation.
        Dim wn_codigorepositorio As Integer = Me.dsLocal.Tables("repositorio_nfe").Rows(0).Item("codigo")

        ' The reference is replaced by the server result below; clearing first means a failed call
        ' leaves the old instance empty instead of reprinting stale rows.
        tbReceber.Rows.Clear()

        Call Rotinas.exibir_aguardando()

        If wc_tipoacesso = "D" Then

            Try
                tbReceber = WebServiceLocal.carregar_pedido_conciliado_etiquetas(wn_wregcliente, wn_codigorepositorio)
            Catch ex As Exception
                wl_resultado = False
            End Try

        Else
            Try

                Dim cnweb As New webLordaNor.ServiceNVSoapClient
                cnweb.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                tbReceber = cnweb.carregar_pedido_conciliado_etiquetas(wn_wregcliente, wn_codigorepositorio)
                cnweb.Close()

            Catch ex As Exception
                wl_resultado = False
            End Try

        End If

        Call Rotinas.fechar_aguardando()

        If Not wl_resultado Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If Rotinas.tb_Vazia(tbReceber) Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Disposes the form directly; with the close box disabled, this and SimpleButton2 are the ways
    ''' out.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the invoice details dialog modally from the group panel's custom header button.
    ''' </summary>
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick

        frmRepositorioNFE_Detalhes.ShowDialog()

    End Sub


    ''' <summary>
    ''' Second exit button, with the same behavior as SimpleButton3.
    ''' </summary>
    Private Sub SimpleButton2_Click_1(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class


End Namespace
