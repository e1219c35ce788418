' Shows promotional products for the current client and store in a grid, lets the user mark them
' by promotion start date, and prints either the grid or labels for the marked rows.
' filtrar_promocoes fills tbPromo, either from a direct call when wc_tipoacesso is "D" or from the
' SOAP service at wc_cnWeb, and binds it to the grid. The mark and unmark handlers and the label
' printer all read and write the "ok" column of that same table. Label printing copies the marked
' rows into a dsImpressao table, skipping repeats, and passes it to imprime_etiqueta_produto.
Namespace DalreNix
Public Class frmProdutosPromocao
    Dim tbPromo As New DataTable
    Private Sub frmProdutosPromocao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed or empty load disposes the form, so it never stays open with no data.
        If Not filtrar_promocoes() Then
            Dispose()
        End If
    End Sub
    Public Function filtrar_promocoes() As Boolean
        ' On any failure below, tbPromo keeps this now-emptied table rather than being replaced.
        tbPromo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPromo = buscar_produtos_promocao(wn_wregcliente, stLoja.codigo)
            Else
                Dim wxWebService As New webLordaNor.ServiceNVSoapClient()
                Try
                    wxWebService.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbPromo = wxWebService.buscar_produtos_promocao(wn_wregcliente, stLoja.codigo)
                Finally
                    ' Abort runs whether the call returns or throws; a thrown error still reaches
                    ' the outer Catch.
                    wxWebService.Abort()
                End Try
            End If
            ' The wait indicator is closed before each error message on every exit path, so it
            ' never stays over the message.
            If tb_Vazia(tbPromo) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            fechar_aguardando()
            ProdutospromocaoBindingSource.DataSource = tbPromo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Produtos em Promoção", True)
    End Sub
    Private Sub navOutrasEtiquetas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navOutrasEtiquetas.LinkClicked
        ' Only checks that at least one row is marked; the rows themselves are read again in
        ' imprimir_etiquetas_outras.
        If tbPromo.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim wlMarcado As Boolean = False
        For Each dtSelecionado As DataRow In tbPromo.Rows
            If dtSelecionado("ok") = True Then
                wlMarcado = True
                Exit For
            End If
        Next
        If Not wlMarcado Then
            mensagem("Atenção!", "Você deve selecionar o Modelo/Cor para impressão de etiquetas.")
            Exit Sub
        End If
        imprimir_etiquetas_outras()
    End Sub
    Public Function imprimir_etiquetas_outras() As Boolean
        Dim dtImpressao As New dsImpressao
        ' The flag is reset before the dialog, so closing it without confirming leaves False and
        ' nothing is printed.
        stEtiqueta.confirma_selecao = False
        stEtiqueta.padrao_outras = "O"
        frmSelecionarTipoEtiqueta.ShowDialog()
        If Not stEtiqueta.confirma_selecao Then
            Return False
        End If
        Try
            For Each dtSelecionado As DataRow In tbPromo.Rows
                If dtSelecionado("ok") = True Then
                    ' The brand and description pair acts as the key, so two marked rows with the
                    ' same trimmed brand and description give a single label.
                    If Not verificar_ja_incluido(dtImpressao.etiquetas_outras, Trim(dtSelecionado("marca")), dtSelecionado("descricao")) Then
                        dtImpressao.etiquetas_outras.Rows.Add()
                        ' Rows.Add() appends at the end, so the new row's index is Count - 1.
                        Dim wn_reg As Integer = dtImpressao.etiquetas_outras.Rows.Count - 1
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("modelo") = dtSelecionado("descricao")
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("modelocurto") = bloco_da_linha(CStr(dtSelecionado("descricao")), 1)
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("marca") = Trim(dtSelecionado("marca"))
                        ' preco_de takes the standard price, while the three fields after it all
                        ' take the net price, each formatted by "n2" with two decimals and the
                        ' current culture's separators.
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("preco_de") = Format(dtSelecionado("precopadrao"), "n2")
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("preco_por") = Format(dtSelecionado("precoliquido"), "n2")
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("precoatual") = Format(dtSelecionado("precoliquido"), "n2")
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("precoparcelado") = Format(dtSelecionado("precoliquido"), "n2")
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("grade_vitrine") = ""
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("prefixo_parcelamento") = stLoja.prefixoparcelamento
                        dtImpressao.etiquetas_outras.Rows(wn_reg)("parcela_zalbemex") = retorna_parcelamento_zalbemex(dtSelecionado("precoliquido"))
                    End If
                End If
            Next
            imprime_etiqueta_produto(dtImpressao)
            Return True
        Catch ex As Exception
            erro_comum(Err.Description)
            Return False
        End Try
    End Function
    Public Function verificar_ja_incluido(tbDestino As DataTable, wc_marca As String, wc_modelo As String) As Boolean
        Dim wn_reg As Integer
        Dim wl_retorno As Boolean = False
        For wn_reg = 0 To tbDestino.Rows.Count - 1
            With tbDestino.Rows(wn_reg)
                ' And is not short-circuiting, so both columns are always compared; a match on
                ' both ends the scan.
                If .Item("marca") = wc_marca And .Item("modelo") = wc_modelo Then
                    wl_retorno = True
                    Exit For
                End If
            End With
        Next
        Return wl_retorno
    End Function
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Only the start date of the chosen row is used; the change then spreads to every row
        ' sharing that date.
        Dim wd_data As Date = tbPromo.Rows(wn_linhadev(GridView1))("dtinicio")
        marcar_desmarcar(wd_data, True)
    End Sub
    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim wd_data As Date = tbPromo.Rows(wn_linhadev(GridView1))("dtinicio")
        marcar_desmarcar(wd_data, False)
    End Sub
    ''' <summary>
    ''' For example, if three rows start on the same date, all three get "ok" set to wl_tipo.
    ''' AcceptChanges then commits the edits so the rows are not left in a modified state. The
    ''' result is always True.
    ''' </summary>
    Public Function marcar_desmarcar(wd_data As Date, wl_tipo As Boolean) As Boolean
        Dim wn_registro As Integer
        For wn_registro = 0 To tbPromo.Rows.Count - 1
            If tbPromo.Rows(wn_registro)("dtinicio") = wd_data Then
                tbPromo.Rows(wn_registro)("ok") = wl_tipo
            End If
        Next
        tbPromo.AcceptChanges()
        Return True
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing is how this form closes, both from this link and after a failed load.
        Dispose()
    End Sub
End Class
End Namespace
