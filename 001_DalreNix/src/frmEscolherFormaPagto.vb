' Lets the user choose a payment method and amount against a balance held in the shared
' stEscolherForma structure, and writes the choice back into that structure for the caller to
' read. Load fills tbFormas with payment methods and binds them to the grid. The group buttons
' filter the grid by cod_grupo, while calValor and spQtd drive the instalment preview. A choice is
' completed by escolher_forma (from the grid, Enter or cmdReceber), by the TEF button copying
' stTEF, or by the change panel recording cash. Each of these sets stEscolherForma.confirma to
' True and then disposes the form; nothing here sets it to False, so on cancel it keeps whatever
' the caller left in it.
Imports DevExpress.XtraBars

Namespace DalreNix
Public Class frmEscolherFormaPagto

    ''' <summary>
    ''' Payment-method rows bound to the grid. escolher_forma indexes its chosen row here, and the
    ''' TEF and change paths look up discount columns here by codigo.
    ''' </summary>
    Public tbFormas As New DataTable

    ''' <summary>
    ''' The table must load before the grid is filtered or any value is shown; if loading fails the
    ''' form is disposed before it appears.
    ''' </summary>
    Private Sub frmEscolherFormaPagto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Not carregar_tabelas_locais() Then
            Me.Dispose()
            Exit Sub
        End If
        ' Starts on group 1, the same filter cmdDinheiro applies. The amount is preset to the
        ' whole outstanding balance.
        GridView1.ActiveFilterString = "[cod_grupo] = 1"
        calValor.Value = stEscolherForma.valorsaldo
        spQtd.Value = 1
        mostrar_ocultar_botoes_oficial(True)
        cmdTroco.Enabled = stEscolherForma.mostrartroco
        ' Runs after the default filter, so a nonzero single-group code replaces it.
        mostrar_unico(stEscolherForma.codunico)

        cmdReceber.Text = stEscolherForma.captionbotao
        ' TEF is offered only when the global flag is exactly "S".
        If wc_usaTEF = "S" Then
            cmdTEF.Enabled = True
        Else
            cmdTEF.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Replaces tbFormas with the result of carrega_cadastro_padrao_int. It returns False when that
    ''' result is empty or an exception is raised, and Load then disposes the form.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean
        tbFormas.Rows.Clear()

        Try
            exibir_aguardando()
            tbFormas = carrega_cadastro_padrao_int("venda_pagto", "ativo", 1, "cod_grupo", "descricao")

            fechar_aguardando()

            If tb_Vazia(tbFormas) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                ' Bound only after a non-empty load, so the grid and tbFormas always refer to the
                ' same table.
                VendapagtoBindingSource.DataSource = tbFormas
                Return True
            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A nonzero code locks the form to one group: all six group buttons are disabled, the matching
    ''' one is re-enabled, and the grid is filtered to that cod_grupo. For example, 3 leaves only
    ''' cmdCredito active and shows rows with cod_grupo 3. Zero enables every button and leaves the
    ''' current filter alone. It always returns True.
    ''' </summary>
    Public Function mostrar_unico(ByVal wn_codunico As Integer) As Boolean
        If wn_codunico <> 0 Then
            cmdDinheiro.Enabled = False
            cmdCheque.Enabled = False
            cmdCredito.Enabled = False
            cmdDebito.Enabled = False
            cmdOutros.Enabled = False
            cmdFuncionario.Enabled = False
            Select Case wn_codunico
                Case 1
                    cmdDinheiro.Enabled = True
                Case 2
                    cmdCheque.Enabled = True
                Case 3
                    cmdCredito.Enabled = True
                Case 4
                    cmdDebito.Enabled = True
                Case 5
                    cmdOutros.Enabled = True
                Case 6
                    cmdFuncionario.Enabled = True
            End Select
            GridView1.ActiveFilterString = "[cod_grupo] = " & wn_codunico
        Else
            cmdDinheiro.Enabled = True
            cmdCheque.Enabled = True
            cmdCredito.Enabled = True
            cmdDebito.Enabled = True
            cmdOutros.Enabled = True
            cmdFuncionario.Enabled = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Each group button sets a fixed cod_grupo filter using the same codes as mostrar_unico: 1
    ''' cash, 2 cheque, 3 credit, 4 debit, 5 others, 6 employee. It then returns focus to the amount
    ''' field.
    ''' </summary>
    Private Sub cmdDinheiro_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDinheiro.ItemClick
        GridView1.ActiveFilterString = "[cod_grupo] = 1"
        calValor.Focus()
    End Sub

    Private Sub cmdCredito_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCredito.ItemClick
        GridView1.ActiveFilterString = "[cod_grupo] = 3"
        calValor.Focus()
    End Sub

    Private Sub cmdDebito_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDebito.ItemClick
        GridView1.ActiveFilterString = "[cod_grupo] = 4"
        calValor.Focus()
    End Sub

    Private Sub cmdCheque_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCheque.ItemClick
        GridView1.ActiveFilterString = "[cod_grupo] = 2"
        calValor.Focus()
    End Sub

    Private Sub cmdOutros_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOutros.ItemClick
        GridView1.ActiveFilterString = "[cod_grupo] = 5"
        calValor.Focus()
    End Sub

    Private Sub cmdFuncionario_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFuncionario.ItemClick
        GridView1.ActiveFilterString = "[cod_grupo] = 6"
        calValor.Focus()
    End Sub

    ''' <summary>
    ''' Changing either the amount or the instalment count refreshes the per-instalment preview.
    ''' </summary>
    Private Sub calValor_EditValueChanged(sender As Object, e As System.EventArgs) Handles calValor.EditValueChanged
        calcula_parcela()
    End Sub

    Private Sub spQtd_EditValueChanged(sender As Object, e As System.EventArgs) Handles spQtd.EditValueChanged
        calcula_parcela()
    End Sub

    ''' <summary>
    ''' Divides the amount by the instalment count and rounds to 2 decimals. For example, 100 with 3
    ''' instalments gives "3 x 33.33" in the current culture's number format. Any exception from the
    ''' division leaves the result at 0, and a zero result clears the label.
    ''' </summary>
    Public Function calcula_parcela() As Boolean
        Dim wn_parcela As Single = 0.0
        Try
            wn_parcela = calValor.Value / spQtd.Value
            wn_parcela = Math.Round(wn_parcela, 2)
        Catch ex As Exception
            wn_parcela = 0.0
        End Try
        If wn_parcela = 0.0 Then
            lblValorParcela.Text = ""
        Else
            lblValorParcela.Text = spQtd.Value & " x " & Format(wn_parcela, "n2")
        End If
        Return True
    End Function


    ''' <summary>
    ''' stTEF is prefilled with the rounded amount, 1 instalment and confirma False. Only a
    ''' completed TEF dialog sets confirma, so the handler returns unless that happens.
    ''' </summary>
    Private Sub cmdTEF_Click(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTEF.ItemClick
        stTEF.valor = Math.Round(calValor.Value, 2)
        stTEF.parcelas = 1
        stTEF.confirma = False
        ' Only tipo 2 opens a dialog. Every other type leaves stTEF.confirma False, so the handler
        ' returns without choosing anything.
        Select Case stParametrosTEF.tipo
            Case 0, 1, 3, 4
            Case 2
                frmTEFValoresVelmerex.ShowDialog()
            Case Else
        End Select
        If Not stTEF.confirma Then
            Exit Sub
        End If
        ' The TEF result is copied into stEscolherForma. IDforma is left empty and TEF is marked
        ' True, which separates this result from one made by escolher_forma.
        stEscolherForma.confirma = True
        stEscolherForma.IDforma = ""
        stEscolherForma.cod_forma = stTEF.codforma
        stEscolherForma.cod_grupo = stTEF.codgrupo
        stEscolherForma.NSU = stTEF.NSU
        stEscolherForma.valor = stTEF.valor
        stEscolherForma.parcelas = stTEF.parcelas
        stEscolherForma.TEF = True
        stEscolherForma.codigobandeira = stTEF.codigobandeira
        ' The discount fields are read from the row whose codigo is stTEF.codforma.
        stEscolherForma.descontoforma = find_dataset_dec(tbFormas, "codigo", "descontoforma", stTEF.codforma)
        stEscolherForma.descontoacumulado = find_dataset_bit(tbFormas, "codigo", "descontoacumulado", stTEF.codforma)
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Switches to the change panel on the cash group with 1 instalment. calTroco is prefilled with
    ''' the balance, so the change starts at 0.00.
    ''' </summary>
    Private Sub cmdTroco_Click(sender As System.Object, e As System.EventArgs) Handles cmdTroco.ItemClick
        GridView1.ActiveFilterString = "[cod_grupo] = 1"
        spQtd.Value = 1
        mostrar_ocultar_botoes_oficial(False)
        lblSaldo.Text = "R$ " & Format(stEscolherForma.valorsaldo, "n2")
        calTroco.Value = stEscolherForma.valorsaldo
        calTroco.Focus()
    End Sub

    ''' <summary>
    ''' Zero and negative tendered amounts are rejected before any comparison with the balance.
    ''' </summary>
    Private Sub cmdConfirmaTroco_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirmaTroco.Click
        If calTroco.Value = 0 Then
            mensagem("Atenção!", "Valor não pode ser ZERO.")
            calTroco.Focus()
            Exit Sub
        End If
        If calTroco.Value < 0 Then
            mensagem("Atenção!", "Valor não pode ser Negativo.")
            calTroco.Focus()
            Exit Sub
        End If
        ' When the tendered amount covers the balance, cash (codigo 1, group 1) is recorded for
        ' the balance itself. The change is only displayed: for a balance of 80, tendering 100
        ' stores valor 80 and shows R$ 20.00. A smaller amount, such as 50, becomes calValor and
        ' returns to the main panel, where the user must still confirm through the normal path.
        If calTroco.Value >= stEscolherForma.valorsaldo Then
            stEscolherForma.confirma = True
            stEscolherForma.IDforma = ""
            stEscolherForma.cod_forma = 1
            stEscolherForma.cod_grupo = 1
            stEscolherForma.valor = stEscolherForma.valorsaldo
            stEscolherForma.parcelas = 1
            ' Discounts come from the tbFormas row whose codigo is 1, matching the cod_forma set
            ' above.
            stEscolherForma.descontoforma = find_dataset_dec(tbFormas, "codigo", "descontoforma", 1)
            stEscolherForma.descontoacumulado = find_dataset_bit(tbFormas, "codigo", "descontoacumulado", 1)
            Me.Dispose()
        Else
            calValor.Value = calTroco.Value
            mostrar_ocultar_botoes_oficial(True)
        End If
    End Sub

    Private Sub cmdCancelaTroco_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancelaTroco.Click
        mostrar_ocultar_botoes_oficial(True)
    End Sub

    ''' <summary>
    ''' True shows the main panel and False shows the change panel. The two frames are always set
    ''' opposite, and the grid and tile bar are usable only on the main panel.
    ''' </summary>
    Public Function mostrar_ocultar_botoes_oficial(ByVal wl_bit As Boolean) As Boolean
        fraPadrao.Visible = wl_bit
        fraTroco.Visible = Not wl_bit
        tilPrincipal.Enabled = wl_bit
        GridControl1.Enabled = wl_bit
        Return True
    End Function

    ''' <summary>
    ''' Change is tendered minus balance, floored at zero: 100 against 80 shows 20.00, and 70 shows
    ''' 0.00. The return value is not used by its caller.
    ''' </summary>
    Public Function calcula_troco() As Boolean
        Dim wn_troco As Single = 0.0
        wn_troco = calTroco.Value - stEscolherForma.valorsaldo
        If wn_troco < 0.0 Then
            wn_troco = 0.0
        End If
        lblTroco.Text = "R$ " & Format(wn_troco, "n2")
        Return False
    End Function

    ''' <summary>
    ''' Closes without writing any result into stEscolherForma.
    ''' </summary>
    Private Sub cmdSair_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        Me.Dispose()
    End Sub

    Private Sub calTroco_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles calTroco.EditValueChanged
        calcula_troco()
    End Sub

    ''' <summary>
    ''' The Receber button, a grid double-click and Enter in the amount field share one path: a
    ''' valid grid row is required, then escolher_forma runs, and the form closes only when it
    ''' returns True.
    ''' </summary>
    Private Sub cmdReceber_Click(sender As System.Object, e As System.EventArgs) Handles cmdReceber.Click
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If escolher_forma() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub GridControl1_Click(sender As System.Object, e As System.EventArgs) Handles GridControl1.Click
        calValor.Focus()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If escolher_forma() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub calValor_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles calValor.KeyPress
        ' Only the Enter key triggers a choice; other keys pass through to the editor.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If Not linha_valida(GridView1) Then
                Exit Sub
            End If
            If escolher_forma() Then
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order: the amount is positive and no more than the balance; the row may
    ''' be selected; cash has no instalments; the caller allows the method; then any extra dialog.
    ''' It returns False, keeping the form open, on any failure or cancelled dialog.
    ''' </summary>
    Public Function escolher_forma() As Boolean

        If calValor.Value = 0 Then
            mensagem("Atenção!", "Valor recebido não pode ser ZERO.")
            calValor.Focus()
            Return False
        End If
        If calValor.Value < 0 Then
            mensagem("Atenção!", "Valor não pode ser Negativo.")
            calValor.Focus()
            Return False
        End If
        ' An amount equal to the balance is allowed. With a balance of 80, 80 passes and 80.01 is
        ' rejected.
        If calValor.Value > stEscolherForma.valorsaldo Then
            mensagem("Atenção!", "Valor não pode ser maior que " & Format(stEscolherForma.valorsaldo, "n2") & ".")
            calValor.Focus()
            Return False
        End If
        Dim wc_oficial As String = ""
        ' The row comes from tbFormas at the index wn_linhadev returns for GridView1.
        Dim dw_row As DataRow = tbFormas.Rows(wn_linhadev(GridView1))
        ' A description whose first character is "_" marks a row that is shown but cannot be
        ' chosen.
        If Mid(dw_row("descricao"), 1, 1) = "_" Then
            mensagem("Atenção!", "Esta forma não pode ser selecionada.")
            Return False
        End If
        If dw_row("cod_grupo") = 1 Then 'dinheiro
            If spQtd.Value > 1 Then
                mensagem("Atenção!", "Não pode haver parcelamento para esta forma de pagamento.")
                spQtd.Focus()
                Return False
            End If
        End If
        ' IDpagto decides both the caller restrictions and which extra dialog opens. It is
        ' compared with "" as the value for ordinary methods.
        wc_oficial = dw_row("IDpagto")
        ' frmMovimentoFinanceiroCorrigir and frmOperacoesCaixa accept only methods with an empty
        ' IDpagto. frmVP_Vender, frmVP_Recarga and frmCredReceberParcela reject VP and CI. Any
        ' other caller name has no restriction.
        Select Case stEscolherForma.nomeform
            Case "frmMovimentoFinanceiroCorrigir"
                If wc_oficial <> "" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
            Case "frmOperacoesCaixa"
                If wc_oficial <> "" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
            Case "frmVP_Vender"
                If wc_oficial = "VP" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
                If wc_oficial = "CI" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
            Case "frmVP_Recarga"
                If wc_oficial = "VP" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
                If wc_oficial = "CI" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
            Case "frmCredReceberParcela"
                If wc_oficial = "VP" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
                If wc_oficial = "CI" Then
                    mensagem("Atenção!", "Esta forma de pagamento não pode ser utilizada.")
                    Return False
                End If
        End Select
        ' Cleared so an NSU from an earlier choice is not returned with this one.
        stEscolherForma.NSU = ""
        ' For VP, VT, AD and CI, stFormasDiversas is seeded with the amount and confirma False.
        ' Its valor after the dialog replaces calValor, so the stored amount can differ from what
        ' was typed. CI also replaces the instalment count.
        Select Case wc_oficial
            Case "VP"
                stFormasDiversas.confirma = False
                stFormasDiversas.valor = calValor.Value
                frmVP_Usar.ShowDialog()
                If Not stFormasDiversas.confirma Then
                    Return False
                End If
                calValor.Value = stFormasDiversas.valor
            Case "VT"
                stFormasDiversas.confirma = False
                stFormasDiversas.valor = calValor.Value
                frmVT_Usar.ShowDialog()
                If Not stFormasDiversas.confirma Then
                    Return False
                End If
                calValor.Value = stFormasDiversas.valor
            Case "AD"
                stFormasDiversas.confirma = False
                stFormasDiversas.valor = calValor.Value
                frmAD_Usar.ShowDialog()
                If Not stFormasDiversas.confirma Then
                    Return False
                End If
                calValor.Value = stFormasDiversas.valor
            Case "CI"
                stFormasDiversas.confirma = False
                stFormasDiversas.valor = calValor.Value
                frmCI_Usar.ShowDialog()
                If Not stFormasDiversas.confirma Then
                    Return False
                End If
                calValor.Value = stFormasDiversas.valor
                spQtd.Value = stFormasDiversas.qtdparcelas
            Case Else
                ' Other methods open the NSU dialog only when the row's solicitaNSU is True.
                ' Cancelling that dialog aborts the choice.
                If dw_row("solicitaNSU") = True Then
                    stEscolherForma.confirmaNSU = False
                    frmSolicitarNSU.ShowDialog()
                    If Not stEscolherForma.confirmaNSU Then
                        Return False
                    End If
                End If
        End Select
        ' The result is written only after every check and dialog has passed. TEF False and an
        ' empty codigobandeira mark a non-TEF choice.
        stEscolherForma.confirma = True
        stEscolherForma.IDforma = wc_oficial

        stEscolherForma.cod_forma = dw_row("codigo")
        stEscolherForma.cod_grupo = dw_row("cod_grupo")
        stEscolherForma.valor = calValor.Value
        stEscolherForma.parcelas = spQtd.Value
        stEscolherForma.descontoforma = dw_row("descontoforma")
        stEscolherForma.descontoacumulado = dw_row("descontoacumulado")
        stEscolherForma.TEF = False
        stEscolherForma.codigobandeira = ""
        dw_row = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Trims the input and left-pads it with zeros to six characters: " 123 " becomes "000123" and
    ''' an empty value becomes "000000". A value already six or more characters long is returned
    ''' trimmed but not shortened.
    ''' </summary>
    Public Function retorna_NSU_6digitos(ByVal wc_nsu As String) As String
        Dim wc_nsu_retorno As String = Trim(wc_nsu)
        If Len(wc_nsu_retorno) < 6 Then
            Select Case Len(wc_nsu_retorno)
                Case 0
                    wc_nsu_retorno = "000000"
                Case 1
                    wc_nsu_retorno = "00000" & wc_nsu_retorno
                Case 2
                    wc_nsu_retorno = "0000" & wc_nsu_retorno
                Case 3
                    wc_nsu_retorno = "000" & wc_nsu_retorno
                Case 4
                    wc_nsu_retorno = "00" & wc_nsu_retorno
                Case 5
                    wc_nsu_retorno = "0" & wc_nsu_retorno
            End Select
        End If
        Return wc_nsu_retorno
    End Function


End Class
End Namespace
