' Builds, edits, saves and prints a list of items returned as defective, kept in the DataTable tb
' that the grid's binding source shows. On load, VariaveisPublicas.stDefeito.operacao picks the
' mode: "I" starts an empty list, "A" loads an existing list for editing, and "P" loads it for
' printing only. Items come either from a typed code or from the model and colour/size dialogs,
' and both paths go through consulta_modelo_produto, which adds to the quantity of a product
' already listed. Saving checks the total, asks for a reason, sends a copy of tb to the server and
' can then print a report built from tb.
Imports DevExpress.XtraReports.UI

Namespace DalreNix
''' <summary>
''' Formulário de Inclusão de Itens em Defeito
''' </summary>
''' <remarks></remarks>
Public Class frmDefeitoIncluir

    ''' <summary>
    ''' Added to the window class style so the title bar close button is disabled, leaving the nav
    ''' bar links that call Dispose as the way to close the form.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200
    ''' <summary>
    ''' Read when the window handle is created, so the extra style is in place before the form is
    ''' shown.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' Item list shared by every method here: set to DsDefeito1.defeito_incluir for "I", replaced
    ''' by the server's table for "A" and "P", and bound to the grid at the end of Load.
    ''' </summary>
    Dim tb As DataTable

    Private Sub frmDefeitoIncluir_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' marca_box_produto gives the checkbox's starting state, and the same call resets it after
        ' each item is added.
        Me.chkCompletar.Checked = marca_box_produto()

        Dim ok As Boolean = True
        ' An operacao other than "I", "A" or "P" leaves ok True but never assigns tb.
        Select Case VariaveisPublicas.stDefeito.operacao

            Case "I" 'Incluir nova
                Me.fraProduto.Visible = True
                Me.navSalvar.Visible = True
                Me.navImprimirA4.Visible = False
                Me.navImprimir80.Visible = False
                Me.navExcluirLinha.Visible = True
                ' Rows left in the dataset table are cleared before tb points to it, so a new list
                ' starts empty.
                DsDefeito1.defeito_incluir.Rows.Clear()
                tb = DsDefeito1.defeito_incluir
                Me.navCancelar.Caption = "Cancelar"

            Case "A" 'Visualizar/Alterar
                Me.fraProduto.Visible = True
                Me.navSalvar.Visible = True
                Me.navImprimirA4.Visible = False
                Me.navImprimir80.Visible = False
                Me.navExcluirLinha.Visible = True
                ' carregar_itens replaces tb with the loaded table and returns False when loading
                ' failed.
                ok = carregar_itens()
                Me.navCancelar.Caption = "Cancelar"

            Case "P"
                Me.fraProduto.Visible = False
                Me.navSalvar.Visible = False
                Me.navImprimirA4.Visible = True
                Me.navImprimir80.Visible = True
                Me.navExcluirLinha.Visible = False
                ok = carregar_itens()
                Me.navCancelar.Caption = "Fechar"
        End Select

        ' The grid is bound only after tb has been set; when loading failed, the form disposes
        ' itself while still inside Load.
        If ok = True Then
            Me.DefeitoincluirBindingSource.DataSource = tb
            If VariaveisPublicas.stDefeito.operacao = "I" Then
                Me.LabelControl3.Text = "NOVA"
            Else
                Me.LabelControl3.Text = VariaveisPublicas.stDefeito.codigo
            End If
            Me.txtProduto.Text = ""
            Me.spQtd.Value = 1
        Else
            Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Loads the items of stDefeito.codigo for client wn_wregcliente. Access type "D" calls the
    ''' server routine directly, and any other value goes through the SOAP client at wc_cnWeb.
    ''' Exceptions on either path, or a returned table with no columns, show the same error and
    ''' return False.
    ''' </summary>
    Public Function carregar_itens() As Boolean

        exibir_aguardando()
        Dim ok As Boolean = True
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tb = carregar_itens_defeito_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stDefeito.codigo)
            Catch ex As Exception
                ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                ' On any failure the inner block aborts the client instead of closing it, since
                ' Close on a faulted WCF channel can throw again. It then rethrows, so the outer
                ' Catch sets ok to False.
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    tb = ws.carregar_itens_defeito_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stDefeito.codigo)
                    ws.Close()
                Catch
                    ws.Abort()
                    Throw
                End Try
            Catch ex As Exception
                ok = False
            End Try
        End If
        ' The wait indicator is closed before any error box is shown, so the two are never on
        ' screen together.
        fechar_aguardando()
        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A table with no columns counts as a failed access even when no exception was raised.
        If tb.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Second way to add an item: pick a model, then a colour and size. Each dialog signals cancel
    ''' through a flag that is reset before it opens. The chosen product arrives in
    ''' stPedidoCliente.codigoproduto and is looked up by that number with an empty text code.
    ''' </summary>
    Private Sub fraProduto_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraProduto.CustomButtonClick
        VariaveisPublicas.stModelo.confirma = False
        VariaveisPublicas.stModelo.somentelistagem = False
        frmModelos.ShowDialog()
        If VariaveisPublicas.stModelo.confirma = False Then
            Return
        End If
        VariaveisPublicas.wl_confirma = False
        VariaveisPublicas.wc_nomeform = Me.Name
        frmSelecionarCorTamanho.ShowDialog()
        If VariaveisPublicas.wl_confirma = False Then
            Return
        End If

        Select Case consulta_modelo_produto("", VariaveisPublicas.stPedidoCliente.codigoproduto, CInt(Me.spQtd.Value))
            Case -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
            Case -1
                mensagem("Atenção!", "Produto não cadastrado.")
            Case Else
                Me.txtProduto.Text = ""
                Me.spQtd.Value = 1
                Me.chkCompletar.Checked = marca_box_produto()
                Me.txtProduto.Focus()
        End Select

    End Sub

    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress
        ' When codes may not contain letters, so_numeros_dev decides whether the key is swallowed.
        If VariaveisPublicas.wl_codigoaceitaletra = False Then
            e.Handled = (so_numeros_dev(e, txtProduto, False))
        End If

        ' Enter trims the code and adds it; a code that is blank after trimming does nothing.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Me.txtProduto.Text = Trim(Me.txtProduto.Text)
            If Me.txtProduto.Text <> "" Then
                Me.incluir_produto_grid()
            End If
        End If

    End Sub

    Private Sub cmdIncluirProduto_Click(sender As Object, e As EventArgs) Handles cmdIncluirProduto.Click
        Me.incluir_produto_grid()
    End Sub

    ''' <summary>
    ''' The typed code first passes through completar_codigo with the store's own-code setting and
    ''' the checkbox. A blank result refocuses the box and stops. Returns True only when the item
    ''' was added, and clears the text when the product is unknown.
    ''' </summary>
    Public Function incluir_produto_grid() As Boolean

        Me.txtProduto.Text = completar_codigo(VariaveisPublicas.stLoja.usar_codigo_proprio, Me.chkCompletar.Checked, Me.txtProduto.Text)
        If Me.txtProduto.Text = "" Then
            Me.txtProduto.Focus()
            Return False
        End If

        Select Case consulta_modelo_produto(Me.txtProduto.Text, 0, CInt(Me.spQtd.Value))
            Case -3
                Return False
            Case -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case -1
                mensagem("Atenção!", "Produto não cadastrado.")
                Me.txtProduto.Text = ""
                Me.txtProduto.Focus()
                Return False
            Case Else
                Me.txtProduto.Text = ""
                Me.spQtd.Value = 1
                Me.chkCompletar.Checked = marca_box_produto()
                Me.txtProduto.Focus()
        End Select

        Return True

    End Function

    ''' <summary>
    ''' Looks the product up by number or by text code through busca_produto and uses only its first
    ''' row. Returns -2 when tb_Vazia flags the result or any exception occurs, -1 when no row is
    ''' found, and 1 after adding. The quantity added is read from spQtd.
    ''' </summary>
    Public Function consulta_modelo_produto(wc_codigoproduto As String, wn_codigo As Integer, wn_qtde As Integer) As Integer

        Dim tbProduto As New DataTable
        Try
            tbProduto = busca_produto(wn_codigo, wc_codigoproduto)

            ' tb_Vazia is checked before the row count, so a result it flags becomes -2 rather
            ' than -1.
            If tb_Vazia(tbProduto) Then
                Return -2
            End If

            If tbProduto.Rows.Count = 0 Then
                Return -1
            End If

            Dim wn_achei As Integer = -1
            Dim i As Integer
            ' Linear search of tb by cod_produto in which the first match wins. Example: with rows
            ' for products 10 and 25, scanning 25 sets wn_achei to 1, and with spQtd at 2 that
            ' row's qtde goes from 3 to 5.
            For i = 0 To tb.Rows.Count - 1
                With tb.Rows.Item(i)
                    If tbProduto.Rows(0).Item("cod_produto") = .Item("cod_produto") Then
                        wn_achei = i
                        Exit For
                    End If
                End With
            Next

            If wn_achei <> -1 Then
                With tb.Rows.Item(wn_achei)
                    .Item("qtde") = .Item("qtde") + Me.spQtd.Value
                    ' Every edit in this form ends with AcceptChanges, so the rows in tb stay in
                    ' the Unchanged state.
                    .AcceptChanges()
                End With
            Else
                ' Adds a row of default values; its index is Count - 1.
                tb.Rows.Add()
                wn_achei = tb.Rows.Count - 1
                ' The new row's seq is still null when max(seq) runs, so it is ignored. On an
                ' empty list, max gives DBNull, whose text Val reads as 0, so seq becomes 1. With
                ' seqs 1 to 3, the next is 4.
                With tb.Rows.Item(wn_achei)
                    .Item("codbarras") = tbProduto.Rows(0).Item("codbarras")
                    .Item("cod_modelo") = tbProduto.Rows(0).Item("cod_modelo")
                    .Item("descricao_modelo") = tbProduto.Rows(0).Item("descricao_modelo")
                    .Item("cor_aux") = tbProduto.Rows(0).Item("cor_aux")
                    .Item("descricao_tamanho") = tbProduto.Rows(0).Item("descricao_tamanho")
                    .Item("cod_produto") = tbProduto.Rows(0).Item("cod_produto")
                    .Item("qtde") = Me.spQtd.Value
                    .Item("descricao_marca") = tbProduto.Rows(0).Item("descricao_marca")
                    ' seq is one above the highest seq in the list, so a new row takes the next number.
                    ' GridView1 sorts seq descending, which puts the newest item on top.
                    .Item("seq") = Val(tb.Compute("max(seq)", "").ToString) + 1
                End With
                tb.AcceptChanges()
            End If


        Catch ex As Exception
            ' Any exception here, including a missing column, is reported as -2, the same as an
            ' access error.
            Return -2
        End Try

        Return 1

    End Function

    ''' <summary>
    ''' Removes one unit from the row indexed by wn_linhadev(GridView1): a qtde of 1 deletes the
    ''' row, a higher qtde drops by one (3 becomes 2), and a qtde below 1 is left alone.
    ''' </summary>
    Private Sub navExcluirLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked

        If linha_valida(Me.GridView1) = False Then
            Return
        End If

        If tb.Rows.Item(wn_linhadev(Me.GridView1)).Item("qtde") < 1 Then
            Return
        End If

        If (tb.Rows.Item(wn_linhadev(Me.GridView1)).Item("qtde")) = 1 Then
            tb.Rows.Item(wn_linhadev(Me.GridView1)).Delete()
        Else
            tb.Rows.Item(wn_linhadev(Me.GridView1)).Item("qtde") = (tb.Rows.Item(wn_linhadev(Me.GridView1)).Item("qtde") - 1)
        End If

        ' AcceptChanges after Delete takes the row out of tb for good; without it, the row would
        ' remain in a Deleted state and still be in the copy sent on save.
        tb.AcceptChanges()

    End Sub

    ''' <summary>
    ''' EndEdit pushes any pending grid edit into tb before the total is checked. The reason is
    ''' cleared and then filled by the reason dialog. On success confirma is set, a preview is
    ''' offered and the form closes; on failure the form stays open.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Me.DefeitoincluirBindingSource.EndEdit()
        If consiste_campos() = False Then
            Return
        End If
        VariaveisPublicas.stDefeito.motivo = ""
        frmDefeitoMotivo.ShowDialog()
        If efetivar_defeito() = True Then
            VariaveisPublicas.stDefeito.confirma = True
            If confirma("Imprimir", "Pode imprimir envio de defeito ?") = True Then
                Dim ds As New DataSet
                ds = popular_pedido_relatorio()
                imprimir_defeito(True, ds)
            End If
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Prints the grid itself. The title carries the code, the client name when one is set, and the
    ''' store's description on a second line.
    ''' </summary>
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        Dim wc_titulo As String = "Envio de Defeito nº " & VariaveisPublicas.stDefeito.codigo
        If VariaveisPublicas.stDefeito.nomecliente <> "" Then
            wc_titulo = wc_titulo & " - Análise de Defeito Cliente: " & VariaveisPublicas.stDefeito.nomecliente
        End If
        wc_titulo = wc_titulo & vbCrLf & "Origem: " & VariaveisPublicas.stLoja.descricao
        botao_imprimir(Me.GridControl1, Me.GridView1, wc_titulo, True)
    End Sub

    ''' <summary>
    ''' Uses the same report and dataset as the print offered after saving.
    ''' </summary>
    Private Sub navImprimir80_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir80.LinkClicked
        Dim ds As New DataSet
        ds = popular_pedido_relatorio()
        imprimir_defeito(True, ds)
    End Sub

    ''' <summary>
    ''' Print-only mode closes without asking; the other modes ask before discarding the list.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        If VariaveisPublicas.stDefeito.operacao = "P" Then
            Dispose()
        Else
            If confirma("Cancelar", "Deseja cancelar o processo de envio de defeitos ?") = True Then
                Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends a copy of tb with the operation, code, user, store and
    ''' reason. The first row of the reply carries vf, mensagem and codigo. A failed call shows its
    ''' error and leaves dt as an empty table, which the checks below then reject.
    ''' </summary>
    Public Function efetivar_defeito() As Boolean

        If confirma("Confirmar", "Pode salvar a Autorização de Envio de Defeito ?") = False Then
            Return False
        End If

        exibir_aguardando()

        Dim dt_wtabela As New DataTable("defeito")
        ' The sent table is a copy, so the call is never handed tb itself.
        dt_wtabela = tb.Copy

        Dim dt As New DataTable
        '-----------------------------------------------------------------------------------------------------------
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                dt = efetivar_defeito_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stDefeito.operacao, VariaveisPublicas.stDefeito.codigo, VariaveisPublicas.stUsuario.codigo, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stDefeito.motivo, dt_wtabela)
            Catch ex As Exception
                erro_comum(Err.Description)
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    dt = ws.efetivar_defeito_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stDefeito.operacao, VariaveisPublicas.stDefeito.codigo, VariaveisPublicas.stUsuario.codigo, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stDefeito.motivo, dt_wtabela)
                    ws.Close()
                Catch
                    ws.Abort()
                    Throw
                End Try
            Catch ex As Exception
                erro_comum(Err.Description)
            End Try
        End If

        '-----------------------------------------------------------------------------------------------------------

        fechar_aguardando()

        ' An empty reply and a reply with no rows get the same connection message.
        If tb_Vazia(dt) Then
            mensagem("Atenção ", "Não foi possível efetivar o envio de defeito. Verifique sua conexão com a internet e tente novamente.")
            Return False
        End If

        If dt.Rows.Count = 0 Then
            mensagem("Atenção ", "Não foi possível efetivar o envio de defeito. Verifique sua conexão com a internet e tente novamente.")
            Return False
        End If

        ' When vf is False, the server's own message is shown and nothing else changes.
        If dt.Rows(0).Item("vf") = False Then
            mensagem("Atenção ", dt.Rows(0).Item("mensagem"))
            Return False
        End If

        If VariaveisPublicas.stDefeito.operacao = "I" Then
            mensagem("Defeitos", "Autorização de Envio de Defeito efetuado com sucesso.")
        End If
        ' The server's code replaces stDefeito.codigo, so a new list prints with its assigned
        ' number.
        VariaveisPublicas.stDefeito.codigo = dt.Rows(0).Item("codigo")


        Return True  'Sucesso

    End Function

    Public Function consiste_campos() As Boolean
        ' The total comes from the grid's summary on the qtde column, so it relies on that summary
        ' being defined. A total of zero blocks saving.
        If GridView1.Columns.Item("qtde").SummaryItem.SummaryValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade a ser enviada.")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Builds a dsImpressao with one header row and one item row for each tb row, at the same index
    ''' i. The description is the trimmed colour cut to 15 characters plus the size. For example,
    ''' "AZUL MARINHO ESCURO" and "42" give "AZUL MARINHO ES 42".
    ''' </summary>
    Public Function popular_pedido_relatorio() As DataSet

        Dim ds As New dsImpressao

        ds.Tables("pedidocliente_cabec").Rows.Add()
        With ds.Tables("pedidocliente_cabec").Rows(0)
            .Item("titulo") = "Envio Defeito Nº " & VariaveisPublicas.stDefeito.codigo
            .Item("subtitulo") = VariaveisPublicas.stLoja.descricao
            .Item("cliente") = VariaveisPublicas.stDefeito.nomecliente
            .Item("datahora") = data_completa()
            .Item("motivo") = VariaveisPublicas.stDefeito.motivo
        End With

        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            With tb.Rows(i)
                ds.Tables("pedidocliente_item").Rows.Add()
                ds.Tables("pedidocliente_item").Rows(i).Item("codigo") = .Item("codbarras")
                ds.Tables("pedidocliente_item").Rows(i).Item("modelo") = Trim(.Item("descricao_modelo"))
                ds.Tables("pedidocliente_item").Rows(i).Item("fornecedor") = .Item("descricao_marca")
                ds.Tables("pedidocliente_item").Rows(i).Item("descricao") = Trim(Mid(Trim(.Item("cor_aux")), 1, 15) & " " & Trim(.Item("descricao_tamanho")))
                ds.Tables("pedidocliente_item").Rows(i).Item("qtd") = .Item("qtde")
            End With
        Next

        Return ds

    End Function

    ''' <summary>
    ''' True opens a preview, and False prints and then disposes the report. Both callers here pass
    ''' True. The destination label reads "Análise Cliente" only when a client name is set. The
    ''' method returns True in every case.
    ''' </summary>
    Public Function imprimir_defeito(wl_visualizar As Boolean, ds As DataSet) As Boolean

        Dim report As New rptPedidoDefeito
        report.ShowPrintMarginsWarning = False

        report.DataSource = ds

        If VariaveisPublicas.stDefeito.nomecliente = "" Then
            report.lblLojaDestino.Text = ""
        Else
            report.lblLojaDestino.Text = "Análise Cliente"
        End If

        If wl_visualizar Then
            report.ShowPreview()
        Else
            report.Print()
            report.Dispose()
        End If

        Return True

    End Function

End Class
End Namespace
