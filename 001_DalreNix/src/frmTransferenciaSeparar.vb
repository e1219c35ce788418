Namespace DalreNix
Public Class frmTransferenciaSeparar

    Dim tb As New DataTable

    ' stTransferencia.operacao: "S" separates and sends an outgoing transfer, "E" receives an
    ' incoming one (driver in stMotorista), "PS"/"PE" only show and print the items. Confirmed
    ' operations set stTransferencia.confirma, which frmTransferencias reads.
    Private Sub frmTransferenciaSeparar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wl_conferir As Boolean = (stTransferencia.operacao = "S" Or stTransferencia.operacao = "E")
        Select Case stTransferencia.operacao
            Case "S"
                Me.Text = "Separar Transferência (Saída)"
                navEfetivar.Caption = "Efetivar Saída"
            Case "E"
                Me.Text = "Receber Transferência (Entrada)"
                navEfetivar.Caption = "Efetivar Entrada"
            Case Else
                Me.Text = "Transferência"
        End Select
        fraProduto.Visible = wl_conferir
        navEfetivar.Visible = wl_conferir
        navConferirTudo.Visible = wl_conferir
        navRetirar.Visible = wl_conferir
        GridView1.Columns("conferido").Visible = wl_conferir
        ' Only the sending store of a marketplace transfer may refuse it, if the Retaguarda allows.
        navRecusar.Visible = stTransferencia.operacao = "S" And stTransferencia.transferenciamarketplace And stTransferencia.lojarecusatransferencia

        If carregar_itens() = False Then
            Me.Dispose()
            Exit Sub
        End If

        LabelControl1.Text = stOrigemDestino.origem_descr
        LabelControl2.Text = stOrigemDestino.destino_descr
        LabelControl3.Text = stTransferencia.codigo
        If stTransferencia.transferenciamarketplace Then
            LabelControl3.Text &= vbNewLine & "Marketplace/Site nº " & stTransferencia.cod_pedidomp & " " & stTransferencia.canal_marketplace
        End If
        chkCompletar.Checked = marca_box_produto()
        txtProduto.Text = ""
    End Sub

    Private Function carregar_itens() As Boolean
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.carregar_itens_transferencia_servidor(wn_wregcliente, stTransferencia.codigo)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = ws.carregar_itens_transferencia_servidor(wn_wregcliente, stTransferencia.codigo)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()
        If wl_ok = False OrElse tb_Vazia(tb) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        GridControl1.DataSource = tb
        Return True
    End Function

    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress
        If Not wl_codigoaceitaletra Then
            e.Handled = so_numeros_dev(e, txtProduto, False)
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtProduto.Text = Trim(txtProduto.Text)
            If txtProduto.Text <> "" Then conferir_produto()
        End If
    End Sub

    Private Sub cmdIncluirProduto_Click(sender As Object, e As EventArgs) Handles cmdIncluirProduto.Click
        conferir_produto()
    End Sub

    ' Each read of a product adds one to its line's checked quantity, up to the transfer quantity.
    Private Sub conferir_produto()
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)
        Dim wc_codigo As String = Trim(txtProduto.Text)
        If wc_codigo = "" Then
            txtProduto.Focus()
            Exit Sub
        End If

        Dim dr As DataRow = Nothing
        For Each r As DataRow In tb.Rows
            If Trim(r("codbarras").ToString) = wc_codigo OrElse Trim(r("codproprio").ToString) = wc_codigo Then
                dr = r
                Exit For
            End If
        Next
        If dr Is Nothing Then
            ' Other codes of the product (EAN) are resolved through the local product table.
            Try
                Dim tbProduto As DataTable = busca_produto(0, wc_codigo)
                If tbProduto.Rows.Count <> 0 Then
                    For Each r As DataRow In tb.Rows
                        If r("cod_produto") = tbProduto.Rows(0)("cod_produto") Then
                            dr = r
                            Exit For
                        End If
                    Next
                End If
            Catch ex As Exception
            End Try
        End If

        txtProduto.Text = ""
        txtProduto.Focus()
        If dr Is Nothing Then
            mensagem("Atenção!", "Produto não pertence a esta transferência.")
            Exit Sub
        End If
        If dr("conferido") >= dr("transferir") Then
            mensagem("Atenção!", "A quantidade deste produto já foi toda conferida.")
            Exit Sub
        End If
        dr("conferido") += 1
        tb.AcceptChanges()
    End Sub

    Private Sub navConferirTudo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConferirTudo.LinkClicked
        If confirma("Conferir", "Marcar todos os itens como conferidos ?") = False Then Exit Sub
        For Each r As DataRow In tb.Rows
            r("conferido") = r("transferir")
        Next
        tb.AcceptChanges()
    End Sub

    Private Sub navRetirar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRetirar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        With tb.Rows(wn_linhadev(GridView1))
            If .Item("conferido") > 0 Then .Item("conferido") -= 1
        End With
        tb.AcceptChanges()
    End Sub

    Private Function total_conferido() As Integer
        Dim wn_total As Integer = 0
        For Each r As DataRow In tb.Rows
            wn_total += r("conferido")
        Next
        Return wn_total
    End Function

    Private Function conferencia_completa() As Boolean
        For Each r As DataRow In tb.Rows
            If r("conferido") <> r("transferir") Then Return False
        Next
        Return True
    End Function

    Private Sub navEfetivar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEfetivar.LinkClicked
        If total_conferido() = 0 Then
            mensagem("Atenção!", "Nenhum produto foi conferido.")
            Exit Sub
        End If
        Dim wl_completa As Boolean = conferencia_completa()
        ' A marketplace order picked up in the store that holds it is a reservation, not a shipment.
        Dim wl_reserva As Boolean = stTransferencia.operacao = "S" And stTransferencia.transferenciamarketplace And stOrigemDestino.origem = stOrigemDestino.destino
        If wl_reserva And Not wl_completa Then
            mensagem("Atenção!", "Na reserva todos os itens devem ser conferidos.")
            Exit Sub
        End If
        If wl_completa Then
            If confirma("Confirmar", "Pode efetivar a " & IIf(stTransferencia.operacao = "S", "saída", "entrada") & " da transferência ?") = False Then Exit Sub
        Else
            If confirma("Atenção!", "A quantidade conferida é diferente da transferência. Efetivar com as quantidades conferidas ?") = False Then Exit Sub
        End If

        Dim tbItens As DataTable = tb.Copy()
        tbItens.TableName = "transferencia"
        Dim tbRetorno As New DataTable
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        Try
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                If wc_tipoacesso <> "D" Then
                    ws = New webLordaNor.ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                End If
                If wl_reserva Then
                    If ws Is Nothing Then
                        tbRetorno = WebServiceLocal.aceitar_reserva_marketplace_servidor(wn_wregcliente, stTransferencia.codigo, stLoja.codigo, stOrigemDestino.destino, stUsuario.codigo, stTransferencia.cod_pedidomp)
                    Else
                        tbRetorno = ws.aceitar_reserva_marketplace_servidor(wn_wregcliente, stTransferencia.codigo, stLoja.codigo, stOrigemDestino.destino, stUsuario.codigo, stTransferencia.cod_pedidomp)
                    End If
                ElseIf stTransferencia.operacao = "S" Then
                    If ws Is Nothing Then
                        tbRetorno = WebServiceLocal.efetivar_saida_transferencia_servidor(wn_wregcliente, stTransferencia.codigo, stLoja.codigo, stUsuario.codigo, wl_completa, tbItens, stTransferencia.cod_pedidomp, stOrigemDestino.destino)
                    Else
                        tbRetorno = ws.efetivar_saida_transferencia_servidor(wn_wregcliente, stTransferencia.codigo, stLoja.codigo, stUsuario.codigo, wl_completa, tbItens, stTransferencia.cod_pedidomp, stOrigemDestino.destino)
                    End If
                Else
                    If ws Is Nothing Then
                        tbRetorno = WebServiceLocal.efetivar_entrada_transferencia_servidor(wn_wregcliente, stTransferencia.codigo, stLoja.codigo, stUsuario.codigo, stMotorista.codigo, stOrigemDestino.origem, stOrigemDestino.destino, stTransferencia.procedencia, tbItens, stLoja.LojaMovEstoque, stTransferencia.cod_pedidomp)
                    Else
                        tbRetorno = ws.efetivar_entrada_transferencia_servidor(wn_wregcliente, stTransferencia.codigo, stLoja.codigo, stUsuario.codigo, stMotorista.codigo, stOrigemDestino.origem, stOrigemDestino.destino, stTransferencia.procedencia, tbItens, stLoja.LojaMovEstoque, stTransferencia.cod_pedidomp)
                    End If
                End If
            Finally
                If ws IsNot Nothing Then ws.Abort()
            End Try
        Catch ex As Exception
            wl_ok = False
        End Try
        fechar_aguardando()

        If resultado_ok(wl_ok, tbRetorno) = False Then Exit Sub
        stTransferencia.confirma = True
        mensagem("Transferência", "Transferência efetivada com sucesso.")
        If stTransferencia.operacao = "S" AndAlso confirma("Imprimir", "Pode imprimir transferência ?") Then imprimir()
        Me.Dispose()
    End Sub

    Private Function resultado_ok(wl_ok As Boolean, tbRetorno As DataTable) As Boolean
        If wl_ok = False OrElse tbRetorno.Rows.Count = 0 Then
            mensagem("Atenção ", "Não foi possível efetivar a transferência. Verifique sua conexão com a internet e tente novamente.")
            Return False
        End If
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Return False
        End If
        Return True
    End Function

    Private Sub navRecusar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRecusar.LinkClicked
        If confirma("Recusar", "Confirma a recusa de atendimento desta transferência ?") = False Then Exit Sub
        Dim wc_obs As String = "LOJA " & stLoja.descricao & " RECUSOU ATENDIMENTO"
        If stTransferencia.motivorecusa Then
            stTransferencia.motivorecusaatendimento = ""
            frmMP_MotivoRecusaLoja.ShowDialog()
            If stTransferencia.motivorecusaatendimento = "" Then Exit Sub
            wc_obs &= ": " & stTransferencia.motivorecusaatendimento
        End If

        Dim tbRetorno As New DataTable
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.recusar_saida_transferencia_servidor(wn_wregcliente, stTransferencia.codigo, stUsuario.codigo, stTransferencia.cod_pedidomp, wc_obs, stLoja.codigo)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRetorno = ws.recusar_saida_transferencia_servidor(wn_wregcliente, stTransferencia.codigo, stUsuario.codigo, stTransferencia.cod_pedidomp, wc_obs, stLoja.codigo)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        If resultado_ok(wl_ok, tbRetorno) = False Then Exit Sub
        stTransferencia.confirma = True
        mensagem("Transferência", "Atendimento recusado.")
        Me.Dispose()
    End Sub

    Private Sub imprimir()
        botao_imprimir(GridControl1, GridView1, "Transferência nº " & stTransferencia.codigo & vbNewLine & "Origem: " & stOrigemDestino.origem_descr & " - Destino: " & stOrigemDestino.destino_descr, True)
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        imprimir()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        If navEfetivar.Visible AndAlso total_conferido() > 0 Then
            If confirma("Sair", "Sair sem efetivar a transferência ?") = False Then Exit Sub
        End If
        Me.Dispose()
    End Sub

End Class
End Namespace
