' A Windows Forms screen for creating, editing or viewing a stock transfer from an origin to a
' destination. The Load handler reads stTransferencia.operacao ("I", "A" or "P"), shows or hides
' controls to match, and either starts tb from the cleared typed table or fills it from the
' server. Products are added by typed code or through the model and color/size dialogs, and both
' routes merge into tb through consulta_modelo_produto. Saving checks the grid summary, sends a
' copy of tb to the server, stores the returned code and can print a report built from tb.
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Public Class frmTransferenciaIncluir
    ''' <summary>
    ''' Item table that every method here reads and changes. In "I" it is the typed dataset table,
    ''' and in "A" and "P" it is the table returned by the server. The grid sees it through
    ''' TransferenciaincluirBindingSource once Load succeeds.
    ''' </summary>
    Dim tb As DataTable
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' Adds the CS_NOCLOSE class style, so the title-bar close button is disabled and the form is
    ''' closed only through the Dispose calls in navCancelar and navSalvar.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmTransferenciaIncluir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkCompletar.Checked = marca_box_produto()

        ' The quantity column is read-only in the grid, so transferir changes only through
        ' consulta_modelo_produto (increase) and navExcluirLinha (decrease).
        GridView1.Columns.Item("transferir").OptionsColumn.AllowFocus = False
        GridView1.Columns.Item("transferir").OptionsColumn.AllowEdit = False

        Dim wl_ok As Boolean = True
        Select Case stTransferencia.operacao
            Case "I"
                fraProduto.Visible = True
                navSalvar.Visible = True
                navImprimirA4.Visible = False
                navImprimir80.Visible = False
                navExcluirLinha.Visible = True

                ' Clearing the typed table makes a new transfer start with no rows.
                DsTransferencia.transferencia_incluir.Rows.Clear()
                tb = DsTransferencia.transferencia_incluir

                navCancelar.Caption = "Cancelar"
                ' New transfers have no saved quantity to compare against, so qtde_original is
                ' hidden here and set to 0 on each added row.
                GridView1.Columns("qtde_original").Visible = False
            Case "A"
                fraProduto.Visible = True
                navSalvar.Visible = True
                navImprimirA4.Visible = False
                navImprimir80.Visible = False
                navExcluirLinha.Visible = True
                ' carregar_itens replaces tb with the server's table. If it fails, wl_ok is False
                ' and the form disposes itself further down.
                wl_ok = carregar_itens()
                navCancelar.Caption = "Cancelar"
                GridView1.Columns("qtde_original").Visible = True
            Case "P"
                fraProduto.Visible = False
                navSalvar.Visible = False
                navImprimirA4.Visible = True
                navImprimir80.Visible = True
                navExcluirLinha.Visible = False
                wl_ok = carregar_itens()
                navCancelar.Caption = "Fechar"
                GridView1.Columns("qtde_original").Visible = True
        End Select

        If wl_ok Then
            ' Binding happens only after tb has been assigned for the chosen operation.
            TransferenciaincluirBindingSource.DataSource = tb
            LabelControl1.Text = stOrigemDestino.origem_descr
            LabelControl2.Text = stOrigemDestino.destino_descr
            If stTransferencia.operacao = "I" Then
                LabelControl3.Text = "NOVA"
            Else
                LabelControl3.Text = stTransferencia.codigo
            End If
            txtProduto.Text = ""
            spQtd.Value = 1
        Else
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns False, after showing an error, when the call throws or when the returned table has
    ''' no columns. When wc_tipoacesso is "D" it calls WebServiceLocal. Otherwise it builds a SOAP
    ''' client pointed at wc_cnWeb and calls Close on success or Abort on failure, since closing a
    ''' faulted channel would throw again.
    ''' </summary>
    Public Function carregar_itens() As Boolean
        exibir_aguardando()

        Dim wl_ok As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.carregar_itens_transferencia_servidor(wn_wregcliente,
                                                                                stTransferencia.codigo)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Dim objwsNv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objwsNv = New webLordaNor.ServiceNVSoapClient
                objwsNv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tb = objwsNv.carregar_itens_transferencia_servidor(wn_wregcliente,
                                                                                stTransferencia.codigo)
                objwsNv.Close()
            Catch ex As Exception
                If objwsNv IsNot Nothing Then objwsNv.Abort()
                wl_ok = False
            End Try
        End If

        ' The wait indicator is closed before any error box is shown.
        fechar_aguardando()
        If Not wl_ok Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        Else
            ' A table with no columns is treated the same as a failed connection.
            If tb.Columns.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Two modal dialogs run in sequence and report through shared flags: stModelo.confirma for the
    ''' model and wl_confirma for the color/size. wc_nomeform tells the second dialog which form
    ''' called it. The product is then looked up by the numeric code in
    ''' stPedidoCliente.codigoproduto, with an empty text code.
    ''' </summary>
    Private Sub fraProduto_CustomButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraProduto.CustomButtonClick
        stModelo.confirma = False
        stModelo.somentelistagem = False
        frmModelos.ShowDialog()
        If Not stModelo.confirma Then Exit Sub

        wl_confirma = False
        wc_nomeform = Me.Name
        frmSelecionarCorTamanho.ShowDialog()
        If Not wl_confirma Then Exit Sub

        Dim wn_retorno = consulta_modelo_produto("", stPedidoCliente.codigoproduto, spQtd.Value)
        Select Case wn_retorno
            Case -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
            Case -1
                mensagem("Atenção!", "Produto não cadastrado.")
            Case Else
                txtProduto.Text = ""
                spQtd.Value = 1
                chkCompletar.Checked = marca_box_produto()
                txtProduto.Focus()
        End Select

    End Sub

    Private Sub txtProduto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProduto.KeyPress
        ' When codes may not contain letters, so_numeros_dev decides whether the key is swallowed.
        ' Enter still adds the trimmed code when it is not empty.
        If Not wl_codigoaceitaletra Then
            e.Handled = so_numeros_dev(e, txtProduto, False)
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtProduto.Text = Trim(txtProduto.Text)
            If txtProduto.Text <> "" Then
                incluir_produto_grid()
            End If
        End If
    End Sub

    Private Sub cmdIncluirProduto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIncluirProduto.Click
        incluir_produto_grid()
    End Sub

    ''' <summary>
    ''' Returns True only when the product was merged into tb. On -1 the code box is cleared. On -2
    ''' the typed code is kept so the user can try again.
    ''' </summary>
    Public Function incluir_produto_grid() As Boolean
        ' The typed text passes through completar_codigo using the store setting and the checkbox
        ' state before the lookup.
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)

        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If
        Dim wn_retorno = consulta_modelo_produto(txtProduto.Text,
                                                0,
                                                spQtd.Value)
        Select Case wn_retorno
            Case -1
                mensagem("Atenção!", "Produto não cadastrado.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case -3
                Return False
            Case Else
                txtProduto.Text = ""
                spQtd.Value = 1
                chkCompletar.Checked = marca_box_produto()
                txtProduto.Focus()
                Return True
        End Select
    End Function

    ''' <summary>
    ''' Returns 1 on success, -1 when the product query has no rows, and -2 when busca_produto gives
    ''' an empty result per tb_Vazia or when anything throws. The quantity added is read from
    ''' spQtd.Value.
    ''' </summary>
    Public Function consulta_modelo_produto(ByVal wc_codigoproduto As String,
                                            ByVal wn_codigo As Integer,
                                            ByVal wn_qtde As Integer) As Integer
        Dim tbProduto As New DataTable
        Try
            tbProduto = busca_produto(wn_codigo, wc_codigoproduto)
            If tb_Vazia(tbProduto) Then
                Return -2
            End If
            If tbProduto.Rows.Count = 0 Then
                Return -1
            End If

            Dim wn_linha As Integer = -1
            ' Linear search by cod_produto, so adding the same product twice merges into one row.
            ' For example, scanning it twice with quantity 1 leaves one row with transferir 2.
            For i = 0 To tb.Rows.Count - 1
                With tb.Rows(i)
                    If tbProduto.Rows(0)("cod_produto") = .Item("cod_produto") Then
                        wn_linha = i
                        Exit For
                    End If
                End With
            Next
            If wn_linha <> -1 Then
                With tb.Rows(wn_linha)
                    .Item("transferir") += spQtd.Value
                    ' Accepting the change leaves the row in the Unchanged state, as with new rows
                    ' below.
                    .AcceptChanges()
                End With
            Else
                tb.Rows.Add()
                wn_linha = tb.Rows.Count() - 1
                With tb.Rows(wn_linha)
                    .Item("codbarras") = tbProduto.Rows(0)("codbarras")
                    .Item("cod_modelo") = tbProduto.Rows(0)("cod_modelo")
                    .Item("descricao_modelo") = tbProduto.Rows(0)("descricao_modelo")
                    .Item("cor_aux") = tbProduto.Rows(0)("cor_aux")
                    .Item("precovenda") = tbProduto.Rows(0)("precovenda")
                    .Item("descricao_tamanho") = tbProduto.Rows(0)("descricao_tamanho")
                    .Item("descricao_categoria") = tbProduto.Rows(0)("descricao_categoria")
                    .Item("cod_produto") = tbProduto.Rows(0)("cod_produto")
                    .Item("transferir") = spQtd.Value
                    .Item("qtde_original") = 0
                    .Item("descricao_marca") = tbProduto.Rows(0)("descricao_marca")
                    ' Numbers the new line one above the highest existing seq. The grid sorts seq
                    ' descending, which puts the newest item on top.
                    Dim wo_maxseq = tb.Compute("Max(seq)", "seq IS NOT NULL")
                    ' With seq values 1, 3 and 4 the new row gets 5. On an empty table Compute
                    ' returns DBNull, so the first row gets 1.
                    .Item("seq") = If(IsDBNull(wo_maxseq), 0, CInt(wo_maxseq)) + 1
                End With
                tb.AcceptChanges()
            End If

            Return 1
        Catch ex As Exception
            Return -2
        End Try
    End Function

    ''' <summary>
    ''' Each click takes one unit off the focused row, whose index in tb comes from wn_linhadev. The
    ''' row is deleted when its quantity is 1. For example, quantity 3 becomes 2, then 1, then the
    ''' row is removed.
    ''' </summary>
    Private Sub navExcluirLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If tb.Rows(wn_linhadev(GridView1))("transferir") < 1 Then
            Exit Sub
        End If
        If tb.Rows(wn_linhadev(GridView1))("transferir") = 1 Then
            tb.Rows(wn_linhadev(GridView1)).Delete()
        Else
            tb.Rows(wn_linhadev(GridView1))("transferir") -= 1
        End If
        ' After a Delete, AcceptChanges removes the row from tb, so later loops and the report
        ' never see it.
        tb.AcceptChanges()


    End Sub

    ''' <summary>
    ''' Returns False if the user declines or the server returns 0. Otherwise the returned nonzero
    ''' code becomes stTransferencia.codigo. A copy of tb is sent along with the operation, the
    ''' current code, the user and both store codes.
    ''' </summary>
    Public Function efetivar_transferencia() As Boolean
        If Not confirma("Confirmar", "Pode salvar a(s) transferência(s) ?") Then Return False

        exibir_aguardando()
        Dim wn_codigo As Integer
        Dim tbtemp As New DataTable("transferencia")
        tbtemp = tb.Copy

        If wc_tipoacesso = "D" Then
            Try
                wn_codigo = WebServiceLocal.efetivar_transferencia_servidor(wn_wregcliente,
                                                          stTransferencia.operacao,
                                                          stTransferencia.codigo,
                                                          stUsuario.codigo,
                                                          stOrigemDestino.origem,
                                                          stOrigemDestino.destino,
                                                          tbtemp)
            Catch ex As Exception
                wn_codigo = 0
            End Try
        Else
            Dim objwsNv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                objwsNv = New webLordaNor.ServiceNVSoapClient
                objwsNv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wn_codigo = objwsNv.efetivar_transferencia_servidor(wn_wregcliente,
                                                          stTransferencia.operacao,
                                                          stTransferencia.codigo,
                                                          stUsuario.codigo,
                                                          stOrigemDestino.origem,
                                                          stOrigemDestino.destino,
                                                          tbtemp)
                objwsNv.Close()
            Catch ex As Exception
                If objwsNv IsNot Nothing Then objwsNv.Abort()
                ' Only the SOAP path shows the exception text, before the general failure message
                ' below.
                erro_comum(Err.Description)
                wn_codigo = 0
            End Try
        End If
        fechar_aguardando()
        If wn_codigo = 0 Then
            mensagem("Atenção ", "Não foi possível efetivar a transferência. " &
                     "Verifique sua conexão com a internet e tente novamente.")
            Return False
        End If

        ' The message about sending products appears only for new transfers.
        If stTransferencia.operacao = "I" Then
            mensagem("Transferência", "Transferência efetuada com sucesso." & vbNewLine &
                     "Envie o produtos para loja de destino.")
        End If

        ' For "I" this replaces the placeholder code with the one the server assigned, which the
        ' report title then uses.
        stTransferencia.codigo = wn_codigo

        Return True
    End Function

    Public Function consiste_campos() As Boolean
        ' Validation relies on the grid's footer summary of transferir, not on tb itself.
        If GridView1.Columns("transferir").SummaryItem.SummaryValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade a ser transferida.")
            Return False
        End If

        Return True
    End Function

    Private Sub navSalvar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits any pending edit in the binding source so the summary and tb are current before
        ' they are checked.
        TransferenciaincluirBindingSource.EndEdit()

        If Not consiste_campos() Then Exit Sub

        If efetivar_transferencia() Then
            ' stTransferencia.confirma tells the caller that a save happened. The form is disposed
            ' after saving whether or not the user prints.
            stTransferencia.confirma = True
            If confirma("Imprimir", "Pode imprimir transferência ?") Then
                Dim objds As New DataSet()
                objds = popular_pedido_relatorio()
                imprimir_transferencia(True, objds)
            End If
            Me.Dispose()
        End If

    End Sub

    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        ' The A4 output prints the grid itself, with a two-line title holding the code and the
        ' origin/destination names.
        Dim wc_titulo = "Transferência nº " & stTransferencia.codigo & vbNewLine
        wc_titulo += "Origem: " & stOrigemDestino.origem_descr & " - Destino: " & stOrigemDestino.destino_descr

        botao_imprimir(GridControl1, GridView1, wc_titulo, True)
    End Sub

    Private Sub navImprimir80_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir80.LinkClicked
        Dim objds As New DataSet()
        objds = popular_pedido_relatorio()
        imprimir_transferencia(True, objds)
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If stTransferencia.operacao = "P" Then
            Me.Dispose()
        Else
            If confirma("Cancelar", "Deseja cancelar o processo de transferência ?") Then
                Me.Dispose()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills one header row and one item row per row of tb. Item rows are addressed by i, which
    ''' depends on the fresh dsImpressao table starting empty. In the description, the color is cut
    ''' to 15 characters before the size is added: "AZUL MARINHO ESCURO" with size "M" becomes "AZUL
    ''' MARINHO ES M".
    ''' </summary>
    Public Function popular_pedido_relatorio() As DataSet
        Dim objds As New dsImpressao

        With objds.Tables("pedidocliente_cabec")
            .Rows.Add()
            With .Rows(0)
                .Item("titulo") = "Transferência Nº " & stTransferencia.codigo
                .Item("subtitulo") = stOrigemDestino.origem_descr
                .Item("cliente") = stOrigemDestino.destino_descr
                .Item("datahora") = data_completa()
                ' Marketplace transfers show the external order number and channel in the numero
                ' field. Other transfers leave it blank.
                If stTransferencia.transferenciamarketplace Then
                    .Item("numero") = "Marketplace/Site nº " & stTransferencia.cod_pedidomp & vbNewLine & stTransferencia.canal_marketplace
                Else
                    .Item("numero") = ""
                End If


            End With

        End With

        With objds.Tables("pedidocliente_item")
            For i = 0 To tb.Rows.Count - 1
                With tb.Rows(i)
                    objds.Tables("pedidocliente_item").Rows.Add()
                    objds.Tables("pedidocliente_item").Rows(i).Item("codigo") = .Item("codbarras")
                    objds.Tables("pedidocliente_item").Rows(i).Item("modelo") = Trim(.Item("descricao_modelo"))
                    objds.Tables("pedidocliente_item").Rows(i).Item("fornecedor") = .Item("descricao_marca")
                    objds.Tables("pedidocliente_item").Rows(i).Item("descricao") = Trim(Mid(Trim(.Item("cor_aux")), 1, 15) & " " &
                                                                                         Trim(.Item("descricao_tamanho")))
                    objds.Tables("pedidocliente_item").Rows(i).Item("qtd") = .Item("transferir")
                End With
            Next
        End With
        Return objds
    End Function


    ''' <summary>
    ''' With wl_visualizar True the report opens in a preview window. Otherwise it prints at once
    ''' and is disposed. Both callers in this form pass True, and the function always returns True.
    ''' </summary>
    Public Function imprimir_transferencia(ByVal wl_visualizar As Boolean, ByVal ds As DataSet) As Boolean
        Dim xrel As New rptPedidoTransferencia
        xrel.ShowPrintMarginsWarning = False

        xrel.DataSource = ds
        If wl_visualizar Then
            xrel.ShowPreview()
        Else
            xrel.Print("")
            xrel.Dispose()
        End If

        Return True
    End Function

    Private Sub fraProduto_Paint(sender As Object, e As PaintEventArgs) Handles fraProduto.Paint

    End Sub


End Class
End Namespace
