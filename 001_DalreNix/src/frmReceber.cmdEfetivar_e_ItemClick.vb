' Handles the toolbar actions of a purchase-order receiving form whose grid is bound to the
' pedcompra_receber table of dsReceber. The confirm action validates the entered "receber"
' quantities and resets the shared stRecebimento structure. It runs a chain of checks and opens a
' detail dialog chosen by wc_recebimentocompleto. It then either posts the receipt to a web
' service or, in modes "I" and "C", only runs the local NCM/price update. The other buttons fill
' or clear "receber" for all rows or for one model/color, print labels, save or delete the grid
' layout, and close the form.
Imports System.ServiceModel
Imports DevExpress.XtraGrid.Views.Base

Namespace DalreNix
Partial Public Class frmReceber
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdEfetivar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEfetivar.ItemClick
        ' Pushes any value still being edited into the bound row and the grid, so the summary read
        ' next includes the last typed quantity.
        PedcomprareceberBindingSource.EndEdit()
        GridView1.PostEditor()

        ' The grid's sum of the receber column decides: a total of zero means nothing was entered,
        ' and the receipt stops here.
        If GridView1.Columns("receber").SummaryItem.SummaryValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade que foi recebida.")
            Exit Sub
        Else
            ' Null quantities become 0 so every row carries a number. AcceptChanges then marks all
            ' rows Unchanged, so later code cannot tell these rows from untouched ones by
            ' RowState.
            For Each wdrrecebimento_item As DataRow In dsReceber.Tables("pedcompra_receber").Rows
                If IsDBNull(wdrrecebimento_item("receber")) Then
                    wdrrecebimento_item("receber") = 0
                End If
            Next
            dsReceber.Tables("pedcompra_receber").AcceptChanges()
        End If

        ' confirma starts False and the note fields start blank, so the dialog opens with empty
        ' values and the method exits at the check below unless confirma has become True.
        stRecebimento.confirma = False
        stRecebimento.tituloformulario = "Receber Pedido"
        stRecebimento.perguntaformulario = "Confirma recebimento do pedido ?"
        stRecebimento.labelfornecedor = lblFornecedor.Text
        stRecebimento.labelpedido = lblPedido.Text
        stRecebimento.numeronota = ""
        stRecebimento.serienota = ""
        stRecebimento.valornota = 0
        stRecebimento.emissaonota = Today
        stRecebimento.chaveacesso = ""
        stRecebimento.chavefornecedor = 0
        stRecebimento.vicmsnota = 0
        stRecebimento.vicmspedido = 0
        stRecebimento.nomeform = Name

        'consistir modelos sem ncm
        If modelos_sem_ncm() = False Then
            Exit Sub
        End If

        ' Each check returns False to abort the receipt; they run in this order before any dialog
        ' is shown.
        If preparar_dataset_recebimento() = False Then
            Exit Sub
        End If

        ' Only these two client registrations run provisorio_atualizar_todas_cores before the
        ' margin check.
        If wn_registrocliente = 2054000 Or wn_registrocliente = 5001609 Then
            provisorio_atualizar_todas_cores()
        End If

        If verificar_margem_modelocor() = False Then
            Exit Sub
        End If

        ' "I" and "C" share the integrated dialog; any other value shows no dialog, so confirma
        ' keeps the False set above.
        Select Case wc_recebimentocompleto
            Case "N"
                frmReceberDetalhes.ShowDialog()
            Case "S"
                frmReceberDetalhesCompleto.ShowDialog()
            Case "I"
                frmReceberIntegrado.ShowDialog()
            Case "C"
                frmReceberIntegrado.ShowDialog()
        End Select

        If stRecebimento.confirma = False Then
            Exit Sub
        End If

        Dim wb_sucessonota As Boolean
        If wc_recebimentocompleto <> "I" And wc_recebimentocompleto <> "C" Then
            If consistencia_quantidades_alteradas() = False Then
                Exit Sub
            End If
            ' The note number from the dialog is copied into numeronotaint, which is the field the
            ' service call receives.
            stRecebimento.numeronotaint = stRecebimento.numeronota
            exibir_aguardando()
            Dim wb_baixaestoque As Boolean = True
            ' Stock is lowered only on a full receipt: colsaldo sum 10 with receber sum 10 sends
            ' True, while receber sum 6 sends False.
            If GridView1.Columns("colsaldo").SummaryItem.SummaryValue <> GridView1.Columns("receber").SummaryItem.SummaryValue Then
                wb_baixaestoque = False
            End If
            ' Mode "D" calls WebServiceLocal directly; any other mode builds a SOAP client pointed
            ' at wc_cnWeb. In both paths, any exception becomes False, so the user sees the
            ' generic connection error.
            If wc_tipoacesso = "D" Then
                Try
                    wb_sucessonota = WebServiceLocal.recebimento_pedido(wn_wregcliente, frmPedidos.wn_lojarecebimento, stPedido.codigo, stUsuario.codigo, stPedido.codigopedido, stRecebimento.numeronotaint, stRecebimento.valornota, stRecebimento.emissaonota, tbreceber_modelos, tbreceber_itens, tbmodelos_ncm, wb_baixaestoque, stRecebimento.outradatarecebimento, stRecebimento.datarecebimento, tbmarcas, stRecebimento.chaveacesso, stRecebimento.chavefornecedor, stRecebimento.serienota, frmPedidos.wn_lojaentradaestoque, stRecebimento.vicmsnota, stRecebimento.vicmspedido)
                Catch ex As Exception
                    wb_sucessonota = False
                End Try
            Else
                Dim clientew As webLordaNor.ServiceNVSoapClient = Nothing
                Try
                    clientew = New webLordaNor.ServiceNVSoapClient
                    clientew.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    wb_sucessonota = clientew.recebimento_pedido(wn_wregcliente, frmPedidos.wn_lojarecebimento, stPedido.codigo, stUsuario.codigo, stPedido.codigopedido, stRecebimento.numeronotaint, stRecebimento.valornota, stRecebimento.emissaonota, tbreceber_modelos, tbreceber_itens, tbmodelos_ncm, wb_baixaestoque, stRecebimento.outradatarecebimento, stRecebimento.datarecebimento, tbmarcas, stRecebimento.chaveacesso, stRecebimento.chavefornecedor, stRecebimento.serienota, frmPedidos.wn_lojaentradaestoque, stRecebimento.vicmsnota, stRecebimento.vicmspedido)
                Catch ex As Exception
                    wb_sucessonota = False
                Finally
                    ' Abort in Finally releases the channel whether the call succeeded or threw,
                    ' and Abort does not throw on a faulted channel the way Close can.
                    If clientew IsNot Nothing Then clientew.Abort()
                End Try
            End If

            ' This runs whatever the web result was, and its return value is ignored here, unlike
            ' in the integrated branch below.
            atualizar_ncm_preco_local()

            fechar_aguardando()
        Else
            ' Integrated modes report the result of the local update alone.
            wb_sucessonota = atualizar_ncm_preco_local()
        End If

        ' On success the form is disposed, which closes it.
        If wb_sucessonota = True Then
            mensagem("Atenção!", "Recebimento efetuado com sucesso.")
            Dispose()
        Else
            erro_comum("Não foi possível fazer o recebimento. Verifique sua conexão com a Internet e/ou tente mais tarde.")
        End If

    End Sub

    Private Sub cmdReceberTudo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceberTudo.ItemClick
        For Each wdrreceberpedido As DataRow In dsReceber.Tables("pedcompra_receber").Rows
            ' The remaining quantity is qtde minus recebido: qtde 12 and recebido 5 set receber to
            ' 7. Rows with nothing left keep their current receber value.
            If wdrreceberpedido("qtde") - wdrreceberpedido("recebido") > 0 Then
                wdrreceberpedido("receber") = wdrreceberpedido("qtde") - wdrreceberpedido("recebido")
            End If
        Next
    End Sub

    Private Sub cmdReceberCor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceberCor.ItemClick
        ' Guards against having no valid selected grid row before wn_linhadev is used to index the
        ' table.
        If linha_valida(GridView1) = False Then
            mensagem("Atenção!", "Selecione um Produto do Modelo/Cor que você quer receber.")
            Exit Sub
        End If

        Dim wc_modelo As String = Trim(dsReceber.Tables("pedcompra_receber").Rows(wn_linhadev(GridView1))("descricao") & " - " & dsReceber.Tables("pedcompra_receber").Rows(wn_linhadev(GridView1))("cor_aux"))
        ' Every row sharing the selected row's cod_modelocor gets its remaining quantity by the
        ' same rule as cmdReceberTudo.
        Dim wn_modelocor As Integer = dsReceber.Tables("pedcompra_receber").Rows(wn_linhadev(GridView1))("cod_modelocor")
        For Each wdrrecebimento_item As DataRow In dsReceber.Tables("pedcompra_receber").Rows
            If wn_modelocor = wdrrecebimento_item("cod_modelocor") Then
                If wdrrecebimento_item("qtde") - wdrrecebimento_item("recebido") > 0 Then
                    wdrrecebimento_item("receber") = wdrrecebimento_item("qtde") - wdrrecebimento_item("recebido")
                End If
            End If
        Next

    End Sub

    Private Sub cmdLimparTudo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLimparTudo.ItemClick
        ' Validating the same key again after this fills its XML quantities anew.
        wc_chavepreenchida = ""
        ' Every row is set to 0, including rows whose value was null.
        For Each wdrrecebimento_item As DataRow In dsReceber.Tables("pedcompra_receber").Rows
            wdrrecebimento_item("receber") = 0
        Next
    End Sub

    Private Sub cmdLimparCor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLimparCor.ItemClick
        ' Only rows with the selected row's cod_modelocor are cleared; rows of other model/colors
        ' keep their quantities.
        Dim wn_modelocor As Integer = dsReceber.Tables("pedcompra_receber").Rows(wn_linhadev(GridView1))("cod_modelocor")
        For Each wdrrecebimento_item As DataRow In dsReceber.Tables("pedcompra_receber").Rows
            If wn_modelocor = wdrrecebimento_item("cod_modelocor") Then
                wdrrecebimento_item("receber") = 0
            End If
        Next
    End Sub

    Private Sub cmdEtiquetas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEtiquetas.ItemClick
        ' When the store flag EtiquetaRecebimento is "S", labels are refused on this screen.
        If stLoja.EtiquetaRecebimento = "S" Then
            mensagem("Atenção!", "Impressão de etiquetas disponível apenas pela opção Histórico de Recebimento.")
            Exit Sub
        End If
        ' Passes the whole pedcompra_receber table with the receber and cod_produto column names
        ' to the shared label routine.
        concetrador_rotinas_etiqueta(dsReceber.Tables("pedcompra_receber"), "receber", "cod_produto", "P", False, "", "")
    End Sub

    Private Sub cmdSalvaL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaL.ItemClick
        ' The layout is stored under the form's Name, the same key that cmdExcluiL deletes.
        salvar_layout_grid(GridView1, Name)
    End Sub

    Private Sub cmdExcluiL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiL.ItemClick
        excluir_layout_grid(Name)
    End Sub

    Private Sub cmdSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        ' When lblAviso is showing, the form closes without asking; otherwise the user must
        ' confirm the cancellation.
        If lblAviso.Visible = True Then
            Dispose()
            Exit Sub
        End If
        If confirma("Cancelar", "Pode cancelar o recebimento ?") = True Then
            Dispose()
        End If
    End Sub

End Class
End Namespace
