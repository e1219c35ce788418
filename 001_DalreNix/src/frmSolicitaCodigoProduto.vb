' Implements a modal prompt that asks for a product code, looks the product up and tells its
' caller whether one was chosen, through the shared wl_confirma flag and the stModelo fields. The
' code can be typed and confirmed with Enter or the OK button, or picked through the model search
' form and, when enabled, a colour/size selector. Each path ends in consulta_modelo_produto, which
' fills stModelo from the first matching row. The form disposes itself after a successful choice,
' with wl_confirma set to True.
Namespace DalreNix
Public Class frmSolicitaCodigoProduto

    Private Sub frmSolicitaCodigoProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = stConfirma.textformularioproduto
        chkCompletar.Checked = marca_box_produto()
        txtProduto.Text = ""
        ' The search button appears only when stTelaConsultaEstoque.buscarproduto allows it, and
        ' its caption advertises F2 only when keyboard mode is on.
        fraProduto.CustomHeaderButtons(0).Properties.Visible = stTelaConsultaEstoque.buscarproduto
        If stLoja.usarteclado = 0 Then
            fraProduto.CustomHeaderButtons(0).Properties.Caption = "Buscar"
            lblFechar.Visible = False
        Else
            fraProduto.CustomHeaderButtons(0).Properties.Caption = "Buscar (F2)"
            lblFechar.Visible = True
        End If
    End Sub

    Private Sub frmPedidoCliente_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                chama_busca_produto()
            Case Keys.F6
                ' F6 closes the form without setting wl_confirma, so the caller sees no
                ' confirmation from this path.
                Me.Dispose()
        End Select
    End Sub

    Private Sub cmOk_Click(sender As Object, e As EventArgs) Handles cmOk.Click
        If incluir_produto_grid() Then
            wl_confirma = True
            Me.Dispose()
        End If
    End Sub

    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress
        If wl_codigoaceitaletra = False Then
            ' When letters are not accepted, so_numeros_dev decides whether the keystroke is
            ' suppressed.
            e.Handled = so_numeros_dev(e, txtProduto, False)
        End If
        ' An Enter on an empty or all-blank entry is ignored rather than reported as a missing
        ' product.
        If e.KeyChar = ChrW(ConsoleKey.Enter) Then
            txtProduto.Text = Trim(txtProduto.Text)
            If txtProduto.Text <> "" Then
                If incluir_produto_grid() Then
                    wl_confirma = True
                    Me.Dispose()
                End If
            End If
        End If
    End Sub
    Public Function incluir_produto_grid() As Boolean
        ' The typed code is rewritten in place before the lookup, according to the own-code
        ' setting and the completion checkbox, so the box shows the code that was actually
        ' searched.
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)
        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If

        ' Results map as follows: -2 is a read failure, -1 means no rows (the box is cleared for a
        ' new entry), and 1 means stModelo now holds the product.
        Select Case consulta_modelo_produto(txtProduto.Text, 0)
            Case -3
                Return False
            Case -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case -1
                mensagem("Atenção!", "Produto não cadastrado.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case 1
                Return True
            Case Else
                mensagem("Atenção!", "Verificar rotina de busca de produtos.")
                Return False
        End Select
    End Function

    Private Sub fraProduto_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraProduto.CustomButtonClick
        chama_busca_produto()
    End Sub
    Public Function chama_busca_produto()

        ' Both flags are reset before the dialog opens, so a stale confirmation from an earlier
        ' search cannot count as a choice.
        stModelo.confirma = False
        stModelo.somentelistagem = False
        frmModelos.ShowDialog()
        If stModelo.confirma Then
            If stTelaConsultaEstoque.escolhercortamanho Then
                wl_confirma = False
                ' The selector is told which form opened it; wl_confirma is cleared first so only
                ' the selector's confirmation counts.
                wc_nomeform = Me.Name
                frmSelecionarCorTamanho.ShowDialog()
                If wl_confirma Then
                    ' After the selection, the lookup is by numeric code from stPedidoCliente and
                    ' passes an empty text code.
                    Select Case consulta_modelo_produto("", stPedidoCliente.codigoproduto)
                        Case -2
                            mensagem("Atenção!", "Erro ao acessar arquivo.")
                        Case -1
                            mensagem("Atenção!", "Produto não cadastrado.")
                        Case 1
                            wl_confirma = True
                            Me.Dispose()
                        Case Else
                            mensagem("Atenção!", "Verificar rotina de busca de produtos.")
                    End Select
                End If
            Else
                wl_confirma = True
                Me.Dispose()
            End If
        End If
        ' Returns True whether or not a product was chosen; callers must read wl_confirma instead.
        Return True
    End Function
    Public Function consulta_modelo_produto(wc_codigoproduto As String, wn_codigo As Integer) As Integer
        Dim dt_produto As New DataTable
        Try
            dt_produto = busca_produto(wn_codigo, wc_codigoproduto)
            ' A result that tb_Vazia rejects is treated like an exception (-2), which is distinct
            ' from a valid table with no rows (-1).
            If tb_Vazia(dt_produto) Then
                Return -2
            End If
            If dt_produto.Rows.Count = 0 Then
                Return -1
            End If
            ' Only the first row is copied when several match.
            With dt_produto.Rows(0)
                stModelo.cod_modelo = .Item("cod_modelo")
                stModelo.descr_modelo = .Item("descricao_modelo")
                stModelo.descr_marca = .Item("descricao_marca")
                stModelo.cod_produto = .Item("cod_produto")
                stModelo.descr_cor = .Item("cor_aux")
                stModelo.descr_tamanho = .Item("descricao_tamanho")
            End With


            Return 1
        Catch ex As Exception
            Return -2
        End Try
    End Function
    Private Sub txtProduto_EditValueChanged(sender As Object, e As EventArgs) Handles txtProduto.EditValueChanged

    End Sub
End Class
End Namespace
